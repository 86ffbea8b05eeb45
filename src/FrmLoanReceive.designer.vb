Partial Class FrmLoanReceive
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoanReceive))
        Me.TxtCrID = New System.Windows.Forms.TextBox()
        Me.TxtCrMID = New System.Windows.Forms.TextBox()
        Me.ButtPost = New System.Windows.Forms.Button()
        Me.ButtDeb = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.GrdKista = New FlexCell.Grid()
        Me.ChkBrName = New System.Windows.Forms.CheckBox()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.BtnTalika = New System.Windows.Forms.Button()
        Me.BtnIntDely = New System.Windows.Forms.Button()
        Me.LstAccNo = New System.Windows.Forms.ListBox()
        Me.LstColl = New System.Windows.Forms.ListBox()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TxtPnlDiscPct = New System.Windows.Forms.TextBox()
        Me.TxtPrvDiscPct = New System.Windows.Forms.TextBox()
        Me.TxtRegDiscPct = New System.Windows.Forms.TextBox()
        Me.TxtParticular = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtPnlDisc = New System.Windows.Forms.TextBox()
        Me.TxtIntUpto = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChkIntReg = New System.Windows.Forms.CheckBox()
        Me.TxtNewInt = New System.Windows.Forms.TextBox()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtPrvDisc = New System.Windows.Forms.TextBox()
        Me.lblPrvDisc = New System.Windows.Forms.Label()
        Me.TxtRegDisc = New System.Windows.Forms.TextBox()
        Me.lblRegDisc = New System.Windows.Forms.Label()
        Me.TxtTotAmt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtPnlAmt = New System.Windows.Forms.TextBox()
        Me.lblPnlAmt = New System.Windows.Forms.Label()
        Me.TxtPrvInt = New System.Windows.Forms.TextBox()
        Me.lblPrvInt = New System.Windows.Forms.Label()
        Me.TxtRegInt = New System.Windows.Forms.TextBox()
        Me.TxtPrnAmt = New System.Windows.Forms.TextBox()
        Me.TxtBillNo = New System.Windows.Forms.TextBox()
        Me.lblPrn = New System.Windows.Forms.Label()
        Me.ChkAtoRecp = New System.Windows.Forms.CheckBox()
        Me.lblRegInt = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblNotej = New System.Windows.Forms.Label()
        Me.CmbColl = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCode = New System.Windows.Forms.TextBox()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.lblAC = New System.Windows.Forms.Label()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblInfoz = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CmbNameList = New System.Windows.Forms.ComboBox()
        Me.LabShowAll = New System.Windows.Forms.Label()
        Me.GrpDeb = New System.Windows.Forms.GroupBox()
        Me.TxtMinBal = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDepBal = New System.Windows.Forms.TextBox()
        Me.lblDepBal = New System.Windows.Forms.Label()
        Me.TxtSLcode = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbCredit = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LstCrd = New System.Windows.Forms.ListBox()
        Me.LstGrid = New FlexCell.Grid()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GrpDeb.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtCrID
        '
        Me.TxtCrID.BackColor = System.Drawing.Color.White
        Me.TxtCrID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCrID.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrID.ForeColor = System.Drawing.Color.Blue
        Me.TxtCrID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCrID.Location = New System.Drawing.Point(311, 80)
        Me.TxtCrID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCrID.Name = "TxtCrID"
        Me.TxtCrID.Size = New System.Drawing.Size(95, 23)
        Me.TxtCrID.TabIndex = 3
        '
        'TxtCrMID
        '
        Me.TxtCrMID.BackColor = System.Drawing.Color.White
        Me.TxtCrMID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCrMID.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrMID.ForeColor = System.Drawing.Color.Blue
        Me.TxtCrMID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCrMID.Location = New System.Drawing.Point(128, 80)
        Me.TxtCrMID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCrMID.Name = "TxtCrMID"
        Me.TxtCrMID.Size = New System.Drawing.Size(97, 23)
        Me.TxtCrMID.TabIndex = 2
        '
        'ButtPost
        '
        Me.ButtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtPost.BackColor = System.Drawing.Color.White
        Me.ButtPost.Enabled = False
        Me.ButtPost.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPost.FlatAppearance.BorderSize = 2
        Me.ButtPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPost.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPost.Image = CType(resources.GetObject("ButtPost.Image"), System.Drawing.Image)
        Me.ButtPost.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPost.Location = New System.Drawing.Point(10, 444)
        Me.ButtPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPost.Name = "ButtPost"
        Me.ButtPost.Size = New System.Drawing.Size(105, 35)
        Me.ButtPost.TabIndex = 0
        Me.ButtPost.Text = "पोष्ट गर्ने"
        Me.ButtPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPost.UseVisualStyleBackColor = False
        '
        'ButtDeb
        '
        Me.ButtDeb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDeb.BackColor = System.Drawing.Color.White
        Me.ButtDeb.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDeb.FlatAppearance.BorderSize = 2
        Me.ButtDeb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDeb.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDeb.Image = CType(resources.GetObject("ButtDeb.Image"), System.Drawing.Image)
        Me.ButtDeb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDeb.Location = New System.Drawing.Point(10, 42)
        Me.ButtDeb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDeb.Name = "ButtDeb"
        Me.ButtDeb.Size = New System.Drawing.Size(105, 35)
        Me.ButtDeb.TabIndex = 1
        Me.ButtDeb.Text = "डेविट खाता"
        Me.ButtDeb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDeb.UseVisualStyleBackColor = False
        '
        'ButtExit
        '
        Me.ButtExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtExit.BackColor = System.Drawing.Color.White
        Me.ButtExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtExit.FlatAppearance.BorderSize = 2
        Me.ButtExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExit.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExit.Image = CType(resources.GetObject("ButtExit.Image"), System.Drawing.Image)
        Me.ButtExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExit.Location = New System.Drawing.Point(10, 487)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 5
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(128, 31)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(232, 26)
        Me.CmbAccType.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.GrdKista)
        Me.Panel1.Controls.Add(Me.ChkBrName)
        Me.Panel1.Controls.Add(Me.LstAccType)
        Me.Panel1.Controls.Add(Me.BtnTalika)
        Me.Panel1.Controls.Add(Me.BtnIntDely)
        Me.Panel1.Controls.Add(Me.ButtPost)
        Me.Panel1.Controls.Add(Me.LstAccNo)
        Me.Panel1.Controls.Add(Me.LstColl)
        Me.Panel1.Controls.Add(Me.ButtDeb)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(820, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(124, 531)
        Me.Panel1.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel4.Controls.Add(Me.Label44)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(124, 30)
        Me.Panel4.TabIndex = 196
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(30, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 30)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Help"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(94, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(30, 30)
        Me.Panel5.TabIndex = 1
        '
        'BtnYouTube
        '
        Me.BtnYouTube.BackgroundImage = CType(resources.GetObject("BtnYouTube.BackgroundImage"), System.Drawing.Image)
        Me.BtnYouTube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnYouTube.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnYouTube.ForeColor = System.Drawing.Color.Transparent
        Me.BtnYouTube.Location = New System.Drawing.Point(0, 0)
        Me.BtnYouTube.Name = "BtnYouTube"
        Me.BtnYouTube.Size = New System.Drawing.Size(30, 30)
        Me.BtnYouTube.TabIndex = 0
        Me.BtnYouTube.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.BtnHlpBook)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(30, 30)
        Me.Panel6.TabIndex = 0
        '
        'BtnHlpBook
        '
        Me.BtnHlpBook.BackgroundImage = CType(resources.GetObject("BtnHlpBook.BackgroundImage"), System.Drawing.Image)
        Me.BtnHlpBook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHlpBook.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnHlpBook.Location = New System.Drawing.Point(0, 0)
        Me.BtnHlpBook.Name = "BtnHlpBook"
        Me.BtnHlpBook.Size = New System.Drawing.Size(30, 30)
        Me.BtnHlpBook.TabIndex = 0
        Me.BtnHlpBook.UseVisualStyleBackColor = True
        '
        'GrdKista
        '
        Me.GrdKista.CheckedImage = Nothing
        Me.GrdKista.Cols = 4
        Me.GrdKista.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdKista.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdKista.Location = New System.Drawing.Point(10, 298)
        Me.GrdKista.Name = "GrdKista"
        Me.GrdKista.Rows = 1500
        Me.GrdKista.Size = New System.Drawing.Size(85, 83)
        Me.GrdKista.TabIndex = 6
        Me.GrdKista.UncheckedImage = Nothing
        Me.GrdKista.Visible = False
        '
        'ChkBrName
        '
        Me.ChkBrName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChkBrName.AutoSize = True
        Me.ChkBrName.Enabled = False
        Me.ChkBrName.Location = New System.Drawing.Point(10, 416)
        Me.ChkBrName.Name = "ChkBrName"
        Me.ChkBrName.Size = New System.Drawing.Size(87, 21)
        Me.ChkBrName.TabIndex = 195
        Me.ChkBrName.Text = "अन्तर शाखा"
        Me.ChkBrName.UseVisualStyleBackColor = True
        '
        'LstAccType
        '
        Me.LstAccType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstAccType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAccType.Enabled = False
        Me.LstAccType.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccType.FormattingEnabled = True
        Me.LstAccType.ItemHeight = 15
        Me.LstAccType.Location = New System.Drawing.Point(10, 346)
        Me.LstAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccType.Name = "LstAccType"
        Me.LstAccType.Size = New System.Drawing.Size(58, 17)
        Me.LstAccType.TabIndex = 189
        Me.LstAccType.UseTabStops = False
        Me.LstAccType.Visible = False
        '
        'BtnTalika
        '
        Me.BtnTalika.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnTalika.BackColor = System.Drawing.Color.White
        Me.BtnTalika.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnTalika.FlatAppearance.BorderSize = 2
        Me.BtnTalika.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTalika.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTalika.Image = CType(resources.GetObject("BtnTalika.Image"), System.Drawing.Image)
        Me.BtnTalika.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTalika.Location = New System.Drawing.Point(10, 169)
        Me.BtnTalika.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnTalika.Name = "BtnTalika"
        Me.BtnTalika.Size = New System.Drawing.Size(105, 35)
        Me.BtnTalika.TabIndex = 4
        Me.BtnTalika.Text = "तालिका"
        Me.BtnTalika.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnTalika.UseVisualStyleBackColor = False
        '
        'BtnIntDely
        '
        Me.BtnIntDely.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnIntDely.BackColor = System.Drawing.Color.White
        Me.BtnIntDely.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnIntDely.FlatAppearance.BorderSize = 2
        Me.BtnIntDely.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIntDely.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIntDely.Image = CType(resources.GetObject("BtnIntDely.Image"), System.Drawing.Image)
        Me.BtnIntDely.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIntDely.Location = New System.Drawing.Point(10, 126)
        Me.BtnIntDely.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnIntDely.Name = "BtnIntDely"
        Me.BtnIntDely.Size = New System.Drawing.Size(105, 35)
        Me.BtnIntDely.TabIndex = 3
        Me.BtnIntDely.Text = "दैनिक व्याज"
        Me.BtnIntDely.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnIntDely.UseVisualStyleBackColor = False
        '
        'LstAccNo
        '
        Me.LstAccNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstAccNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAccNo.Enabled = False
        Me.LstAccNo.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccNo.FormattingEnabled = True
        Me.LstAccNo.ItemHeight = 15
        Me.LstAccNo.Location = New System.Drawing.Point(10, 312)
        Me.LstAccNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccNo.Name = "LstAccNo"
        Me.LstAccNo.Size = New System.Drawing.Size(58, 17)
        Me.LstAccNo.TabIndex = 192
        Me.LstAccNo.UseTabStops = False
        Me.LstAccNo.Visible = False
        '
        'LstColl
        '
        Me.LstColl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstColl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstColl.Enabled = False
        Me.LstColl.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstColl.FormattingEnabled = True
        Me.LstColl.ItemHeight = 15
        Me.LstColl.Location = New System.Drawing.Point(10, 329)
        Me.LstColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstColl.Name = "LstColl"
        Me.LstColl.Size = New System.Drawing.Size(58, 17)
        Me.LstColl.TabIndex = 191
        Me.LstColl.UseTabStops = False
        Me.LstColl.Visible = False
        '
        'ButtPrint
        '
        Me.ButtPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPrint.BackColor = System.Drawing.Color.White
        Me.ButtPrint.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPrint.FlatAppearance.BorderSize = 2
        Me.ButtPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPrint.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPrint.Image = CType(resources.GetObject("ButtPrint.Image"), System.Drawing.Image)
        Me.ButtPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPrint.Location = New System.Drawing.Point(10, 83)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
        Me.ButtPrint.TabIndex = 2
        Me.ButtPrint.Text = "रसिद प्रिन्ट"
        Me.ButtPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPrint.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TxtPnlDiscPct)
        Me.GroupBox1.Controls.Add(Me.TxtPrvDiscPct)
        Me.GroupBox1.Controls.Add(Me.TxtRegDiscPct)
        Me.GroupBox1.Controls.Add(Me.TxtParticular)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtPnlDisc)
        Me.GroupBox1.Controls.Add(Me.TxtIntUpto)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ChkIntReg)
        Me.GroupBox1.Controls.Add(Me.TxtNewInt)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtPrvDisc)
        Me.GroupBox1.Controls.Add(Me.lblPrvDisc)
        Me.GroupBox1.Controls.Add(Me.TxtRegDisc)
        Me.GroupBox1.Controls.Add(Me.lblRegDisc)
        Me.GroupBox1.Controls.Add(Me.TxtTotAmt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TxtPnlAmt)
        Me.GroupBox1.Controls.Add(Me.lblPnlAmt)
        Me.GroupBox1.Controls.Add(Me.TxtPrvInt)
        Me.GroupBox1.Controls.Add(Me.lblPrvInt)
        Me.GroupBox1.Controls.Add(Me.TxtRegInt)
        Me.GroupBox1.Controls.Add(Me.TxtPrnAmt)
        Me.GroupBox1.Controls.Add(Me.TxtBillNo)
        Me.GroupBox1.Controls.Add(Me.lblPrn)
        Me.GroupBox1.Controls.Add(Me.ChkAtoRecp)
        Me.GroupBox1.Controls.Add(Me.lblRegInt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 163)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(799, 211)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "कारोवारको विवरणः"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox1.Location = New System.Drawing.Point(470, 27)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(34, 26)
        Me.TextBox1.TabIndex = 206
        Me.TextBox1.Text = "%"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPnlDiscPct
        '
        Me.TxtPnlDiscPct.BackColor = System.Drawing.Color.White
        Me.TxtPnlDiscPct.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPnlDiscPct.ForeColor = System.Drawing.Color.Blue
        Me.TxtPnlDiscPct.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPnlDiscPct.Location = New System.Drawing.Point(470, 135)
        Me.TxtPnlDiscPct.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPnlDiscPct.Name = "TxtPnlDiscPct"
        Me.TxtPnlDiscPct.Size = New System.Drawing.Size(34, 29)
        Me.TxtPnlDiscPct.TabIndex = 205
        Me.TxtPnlDiscPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPrvDiscPct
        '
        Me.TxtPrvDiscPct.BackColor = System.Drawing.Color.White
        Me.TxtPrvDiscPct.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrvDiscPct.ForeColor = System.Drawing.Color.Blue
        Me.TxtPrvDiscPct.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPrvDiscPct.Location = New System.Drawing.Point(470, 98)
        Me.TxtPrvDiscPct.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPrvDiscPct.Name = "TxtPrvDiscPct"
        Me.TxtPrvDiscPct.Size = New System.Drawing.Size(34, 29)
        Me.TxtPrvDiscPct.TabIndex = 204
        Me.TxtPrvDiscPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRegDiscPct
        '
        Me.TxtRegDiscPct.BackColor = System.Drawing.Color.White
        Me.TxtRegDiscPct.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRegDiscPct.ForeColor = System.Drawing.Color.Blue
        Me.TxtRegDiscPct.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtRegDiscPct.Location = New System.Drawing.Point(470, 62)
        Me.TxtRegDiscPct.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtRegDiscPct.Name = "TxtRegDiscPct"
        Me.TxtRegDiscPct.Size = New System.Drawing.Size(34, 29)
        Me.TxtRegDiscPct.TabIndex = 203
        Me.TxtRegDiscPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtParticular
        '
        Me.TxtParticular.BackColor = System.Drawing.Color.White
        Me.TxtParticular.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtParticular.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParticular.ForeColor = System.Drawing.Color.Blue
        Me.TxtParticular.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtParticular.Location = New System.Drawing.Point(627, 28)
        Me.TxtParticular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtParticular.Name = "TxtParticular"
        Me.TxtParticular.Size = New System.Drawing.Size(161, 23)
        Me.TxtParticular.TabIndex = 201
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(517, 25)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(274, 28)
        Me.Label5.TabIndex = 202
        Me.Label5.Text = "असुली विवरणः"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPnlDisc
        '
        Me.TxtPnlDisc.BackColor = System.Drawing.Color.White
        Me.TxtPnlDisc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPnlDisc.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPnlDisc.ForeColor = System.Drawing.Color.Blue
        Me.TxtPnlDisc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPnlDisc.Location = New System.Drawing.Point(377, 138)
        Me.TxtPnlDisc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPnlDisc.Name = "TxtPnlDisc"
        Me.TxtPnlDisc.Size = New System.Drawing.Size(84, 23)
        Me.TxtPnlDisc.TabIndex = 199
        Me.TxtPnlDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIntUpto
        '
        Me.TxtIntUpto.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIntUpto.Location = New System.Drawing.Point(688, 61)
        Me.TxtIntUpto.Mask = "0000.00.00"
        Me.TxtIntUpto.Name = "TxtIntUpto"
        Me.TxtIntUpto.Size = New System.Drawing.Size(100, 26)
        Me.TxtIntUpto.TabIndex = 3
        Me.TxtIntUpto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(271, 135)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 28)
        Me.Label4.TabIndex = 200
        Me.Label4.Text = "हर्जानामा छुटः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkIntReg
        '
        Me.ChkIntReg.BackColor = System.Drawing.Color.Transparent
        Me.ChkIntReg.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkIntReg.ForeColor = System.Drawing.Color.Maroon
        Me.ChkIntReg.Location = New System.Drawing.Point(271, 174)
        Me.ChkIntReg.Name = "ChkIntReg"
        Me.ChkIntReg.Size = New System.Drawing.Size(503, 28)
        Me.ChkIntReg.TabIndex = 198
        Me.ChkIntReg.Text = "यस पटकको भुक्तानीमा चालु व्याज हिसाव नगर्ने (यो व्याज पछि लिन मिल्छ)"
        Me.ChkIntReg.UseVisualStyleBackColor = False
        '
        'TxtNewInt
        '
        Me.TxtNewInt.BackColor = System.Drawing.Color.White
        Me.TxtNewInt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNewInt.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewInt.ForeColor = System.Drawing.Color.Blue
        Me.TxtNewInt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNewInt.Location = New System.Drawing.Point(745, 100)
        Me.TxtNewInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNewInt.Name = "TxtNewInt"
        Me.TxtNewInt.Size = New System.Drawing.Size(43, 23)
        Me.TxtNewInt.TabIndex = 190
        Me.TxtNewInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDate
        '
        Me.txtDate.BackColor = System.Drawing.Color.White
        Me.txtDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDate.Enabled = False
        Me.txtDate.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.ForeColor = System.Drawing.Color.Blue
        Me.txtDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDate.Location = New System.Drawing.Point(688, 138)
        Me.txtDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(100, 23)
        Me.txtDate.TabIndex = 12
        Me.txtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(517, 135)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(274, 28)
        Me.Label2.TabIndex = 189
        Me.Label2.Text = "पछिल्लो व्याज प्राप्त मितिः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(517, 98)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(274, 28)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "थप गरी लिने दर मात्र (%)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPrvDisc
        '
        Me.TxtPrvDisc.BackColor = System.Drawing.Color.White
        Me.TxtPrvDisc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPrvDisc.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrvDisc.ForeColor = System.Drawing.Color.Blue
        Me.TxtPrvDisc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPrvDisc.Location = New System.Drawing.Point(377, 101)
        Me.TxtPrvDisc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPrvDisc.Name = "TxtPrvDisc"
        Me.TxtPrvDisc.Size = New System.Drawing.Size(84, 23)
        Me.TxtPrvDisc.TabIndex = 11
        Me.TxtPrvDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrvDisc
        '
        Me.lblPrvDisc.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPrvDisc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrvDisc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPrvDisc.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrvDisc.ForeColor = System.Drawing.Color.Maroon
        Me.lblPrvDisc.Location = New System.Drawing.Point(271, 98)
        Me.lblPrvDisc.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblPrvDisc.Name = "lblPrvDisc"
        Me.lblPrvDisc.Size = New System.Drawing.Size(193, 28)
        Me.lblPrvDisc.TabIndex = 186
        Me.lblPrvDisc.Text = "गत व्याज छुटः"
        Me.lblPrvDisc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRegDisc
        '
        Me.TxtRegDisc.BackColor = System.Drawing.Color.White
        Me.TxtRegDisc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRegDisc.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRegDisc.ForeColor = System.Drawing.Color.Blue
        Me.TxtRegDisc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtRegDisc.Location = New System.Drawing.Point(377, 65)
        Me.TxtRegDisc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtRegDisc.Name = "TxtRegDisc"
        Me.TxtRegDisc.Size = New System.Drawing.Size(84, 23)
        Me.TxtRegDisc.TabIndex = 10
        Me.TxtRegDisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRegDisc
        '
        Me.lblRegDisc.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRegDisc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegDisc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRegDisc.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegDisc.ForeColor = System.Drawing.Color.Maroon
        Me.lblRegDisc.Location = New System.Drawing.Point(271, 62)
        Me.lblRegDisc.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblRegDisc.Name = "lblRegDisc"
        Me.lblRegDisc.Size = New System.Drawing.Size(193, 28)
        Me.lblRegDisc.TabIndex = 184
        Me.lblRegDisc.Text = "चालु व्याज छुटः"
        Me.lblRegDisc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTotAmt
        '
        Me.TxtTotAmt.BackColor = System.Drawing.Color.White
        Me.TxtTotAmt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTotAmt.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotAmt.ForeColor = System.Drawing.Color.Blue
        Me.TxtTotAmt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtTotAmt.Location = New System.Drawing.Point(128, 175)
        Me.TxtTotAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTotAmt.Name = "TxtTotAmt"
        Me.TxtTotAmt.ReadOnly = True
        Me.TxtTotAmt.Size = New System.Drawing.Size(120, 23)
        Me.TxtTotAmt.TabIndex = 8
        Me.TxtTotAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(9, 173)
        Me.Label14.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(242, 28)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "कुल जम्मा प्राप्तः"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPnlAmt
        '
        Me.TxtPnlAmt.BackColor = System.Drawing.SystemColors.Menu
        Me.TxtPnlAmt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPnlAmt.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPnlAmt.ForeColor = System.Drawing.Color.Blue
        Me.TxtPnlAmt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPnlAmt.Location = New System.Drawing.Point(128, 137)
        Me.TxtPnlAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPnlAmt.Name = "TxtPnlAmt"
        Me.TxtPnlAmt.Size = New System.Drawing.Size(120, 23)
        Me.TxtPnlAmt.TabIndex = 6
        Me.TxtPnlAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPnlAmt
        '
        Me.lblPnlAmt.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPnlAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPnlAmt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPnlAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPnlAmt.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPnlAmt.ForeColor = System.Drawing.Color.Maroon
        Me.lblPnlAmt.Location = New System.Drawing.Point(9, 135)
        Me.lblPnlAmt.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblPnlAmt.Name = "lblPnlAmt"
        Me.lblPnlAmt.Size = New System.Drawing.Size(242, 28)
        Me.lblPnlAmt.TabIndex = 169
        Me.lblPnlAmt.Text = "हर्जाना रकम प्राप्तः"
        Me.lblPnlAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPrvInt
        '
        Me.TxtPrvInt.BackColor = System.Drawing.Color.White
        Me.TxtPrvInt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPrvInt.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrvInt.ForeColor = System.Drawing.Color.Blue
        Me.TxtPrvInt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPrvInt.Location = New System.Drawing.Point(128, 100)
        Me.TxtPrvInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPrvInt.Name = "TxtPrvInt"
        Me.TxtPrvInt.Size = New System.Drawing.Size(120, 23)
        Me.TxtPrvInt.TabIndex = 5
        Me.TxtPrvInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrvInt
        '
        Me.lblPrvInt.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPrvInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrvInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPrvInt.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrvInt.ForeColor = System.Drawing.Color.Maroon
        Me.lblPrvInt.Location = New System.Drawing.Point(9, 98)
        Me.lblPrvInt.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblPrvInt.Name = "lblPrvInt"
        Me.lblPrvInt.Size = New System.Drawing.Size(242, 28)
        Me.lblPrvInt.TabIndex = 167
        Me.lblPrvInt.Text = "गत व्याज प्राप्तः"
        Me.lblPrvInt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRegInt
        '
        Me.TxtRegInt.BackColor = System.Drawing.SystemColors.Menu
        Me.TxtRegInt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRegInt.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRegInt.ForeColor = System.Drawing.Color.Blue
        Me.TxtRegInt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtRegInt.Location = New System.Drawing.Point(128, 65)
        Me.TxtRegInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtRegInt.Name = "TxtRegInt"
        Me.TxtRegInt.Size = New System.Drawing.Size(91, 23)
        Me.TxtRegInt.TabIndex = 4
        Me.TxtRegInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPrnAmt
        '
        Me.TxtPrnAmt.BackColor = System.Drawing.Color.White
        Me.TxtPrnAmt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPrnAmt.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrnAmt.ForeColor = System.Drawing.Color.Blue
        Me.TxtPrnAmt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPrnAmt.Location = New System.Drawing.Point(128, 28)
        Me.TxtPrnAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPrnAmt.Name = "TxtPrnAmt"
        Me.TxtPrnAmt.Size = New System.Drawing.Size(120, 23)
        Me.TxtPrnAmt.TabIndex = 2
        Me.TxtPrnAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBillNo
        '
        Me.TxtBillNo.BackColor = System.Drawing.Color.White
        Me.TxtBillNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBillNo.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtBillNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtBillNo.Location = New System.Drawing.Point(377, 29)
        Me.TxtBillNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.Size = New System.Drawing.Size(84, 23)
        Me.TxtBillNo.TabIndex = 9
        '
        'lblPrn
        '
        Me.lblPrn.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPrn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPrn.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrn.ForeColor = System.Drawing.Color.Maroon
        Me.lblPrn.Location = New System.Drawing.Point(9, 26)
        Me.lblPrn.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblPrn.Name = "lblPrn"
        Me.lblPrn.Size = New System.Drawing.Size(242, 28)
        Me.lblPrn.TabIndex = 156
        Me.lblPrn.Text = "साँवा रकम प्राप्तः"
        Me.lblPrn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkAtoRecp
        '
        Me.ChkAtoRecp.BackColor = System.Drawing.Color.Gainsboro
        Me.ChkAtoRecp.Checked = True
        Me.ChkAtoRecp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAtoRecp.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAtoRecp.ForeColor = System.Drawing.Color.Maroon
        Me.ChkAtoRecp.Location = New System.Drawing.Point(271, 26)
        Me.ChkAtoRecp.Name = "ChkAtoRecp"
        Me.ChkAtoRecp.Size = New System.Drawing.Size(193, 28)
        Me.ChkAtoRecp.TabIndex = 187
        Me.ChkAtoRecp.Text = "रसिद नं. अटोः"
        Me.ChkAtoRecp.UseVisualStyleBackColor = False
        '
        'lblRegInt
        '
        Me.lblRegInt.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRegInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRegInt.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegInt.ForeColor = System.Drawing.Color.Maroon
        Me.lblRegInt.Image = CType(resources.GetObject("lblRegInt.Image"), System.Drawing.Image)
        Me.lblRegInt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRegInt.Location = New System.Drawing.Point(9, 62)
        Me.lblRegInt.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblRegInt.Name = "lblRegInt"
        Me.lblRegInt.Size = New System.Drawing.Size(242, 28)
        Me.lblRegInt.TabIndex = 165
        Me.lblRegInt.Text = "चालु व्याज प्राप्तः"
        Me.lblRegInt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(517, 61)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 28)
        Me.Label1.TabIndex = 193
        Me.Label1.Text = "कहिले सम्मको व्याजः"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNotej
        '
        Me.LblNotej.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNotej.Image = CType(resources.GetObject("LblNotej.Image"), System.Drawing.Image)
        Me.LblNotej.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblNotej.Location = New System.Drawing.Point(304, 108)
        Me.LblNotej.Name = "LblNotej"
        Me.LblNotej.Size = New System.Drawing.Size(59, 29)
        Me.LblNotej.TabIndex = 197
        Me.LblNotej.Text = "नोटः "
        Me.LblNotej.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbColl
        '
        Me.CmbColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColl.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColl.ForeColor = System.Drawing.Color.Blue
        Me.CmbColl.FormattingEnabled = True
        Me.CmbColl.Location = New System.Drawing.Point(128, 71)
        Me.CmbColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbColl.Name = "CmbColl"
        Me.CmbColl.Size = New System.Drawing.Size(232, 26)
        Me.CmbColl.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(9, 69)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(354, 30)
        Me.Label9.TabIndex = 183
        Me.Label9.Text = "संकलकको नामः"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCode
        '
        Me.TxtCode.BackColor = System.Drawing.Color.White
        Me.TxtCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCode.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCode.Location = New System.Drawing.Point(128, 111)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(78, 23)
        Me.TxtCode.TabIndex = 0
        '
        'TxtIDNO
        '
        Me.TxtIDNO.BackColor = System.Drawing.Color.White
        Me.TxtIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDNO.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIDNO.Location = New System.Drawing.Point(212, 111)
        Me.TxtIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(86, 23)
        Me.TxtIDNO.TabIndex = 1
        '
        'lblAC
        '
        Me.lblAC.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAC.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC.ForeColor = System.Drawing.Color.Maroon
        Me.lblAC.Location = New System.Drawing.Point(9, 108)
        Me.lblAC.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblAC.Name = "lblAC"
        Me.lblAC.Size = New System.Drawing.Size(354, 29)
        Me.lblAC.TabIndex = 147
        Me.lblAC.Text = "ऋण खाता नं."
        Me.lblAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MemPhoto
        '
        Me.MemPhoto.BackColor = System.Drawing.Color.White
        Me.MemPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemPhoto.ErrorImage = CType(resources.GetObject("MemPhoto.ErrorImage"), System.Drawing.Image)
        Me.MemPhoto.Image = CType(resources.GetObject("MemPhoto.Image"), System.Drawing.Image)
        Me.MemPhoto.Location = New System.Drawing.Point(690, 26)
        Me.MemPhoto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(101, 111)
        Me.MemPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemPhoto.TabIndex = 181
        Me.MemPhoto.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblInfoz)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 531)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(944, 30)
        Me.Panel3.TabIndex = 203
        '
        'lblInfoz
        '
        Me.lblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfoz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfoz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInfoz.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoz.ForeColor = System.Drawing.Color.Maroon
        Me.lblInfoz.Image = CType(resources.GetObject("lblInfoz.Image"), System.Drawing.Image)
        Me.lblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoz.Location = New System.Drawing.Point(0, 0)
        Me.lblInfoz.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblInfoz.Name = "lblInfoz"
        Me.lblInfoz.Size = New System.Drawing.Size(944, 30)
        Me.lblInfoz.TabIndex = 188
        Me.lblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GrpDeb)
        Me.Panel2.Controls.Add(Me.LstCrd)
        Me.Panel2.Controls.Add(Me.LstGrid)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(944, 561)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CmbNameList)
        Me.GroupBox2.Controls.Add(Me.CmbAccType)
        Me.GroupBox2.Controls.Add(Me.LblNotej)
        Me.GroupBox2.Controls.Add(Me.TxtIDNO)
        Me.GroupBox2.Controls.Add(Me.TxtCode)
        Me.GroupBox2.Controls.Add(Me.MemPhoto)
        Me.GroupBox2.Controls.Add(Me.LabShowAll)
        Me.GroupBox2.Controls.Add(Me.lblAC)
        Me.GroupBox2.Controls.Add(Me.CmbColl)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(799, 148)
        Me.GroupBox2.TabIndex = 196
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "खाता सम्वन्धी विवरणः"
        '
        'CmbNameList
        '
        Me.CmbNameList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbNameList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbNameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbNameList.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbNameList.FormattingEnabled = True
        Me.CmbNameList.Location = New System.Drawing.Point(380, 29)
        Me.CmbNameList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbNameList.Name = "CmbNameList"
        Me.CmbNameList.Size = New System.Drawing.Size(300, 116)
        Me.CmbNameList.TabIndex = 1
        Me.CmbNameList.Text = "नाम खोज्न यहाँ लेख्नुहोस"
        '
        'LabShowAll
        '
        Me.LabShowAll.BackColor = System.Drawing.Color.Gainsboro
        Me.LabShowAll.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabShowAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabShowAll.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabShowAll.ForeColor = System.Drawing.Color.Maroon
        Me.LabShowAll.Location = New System.Drawing.Point(9, 29)
        Me.LabShowAll.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LabShowAll.Name = "LabShowAll"
        Me.LabShowAll.Size = New System.Drawing.Size(354, 31)
        Me.LabShowAll.TabIndex = 180
        Me.LabShowAll.Text = "ऋणको प्रकारः"
        Me.LabShowAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrpDeb
        '
        Me.GrpDeb.BackColor = System.Drawing.Color.White
        Me.GrpDeb.Controls.Add(Me.TxtMinBal)
        Me.GrpDeb.Controls.Add(Me.Label10)
        Me.GrpDeb.Controls.Add(Me.txtDepBal)
        Me.GrpDeb.Controls.Add(Me.lblDepBal)
        Me.GrpDeb.Controls.Add(Me.TxtSLcode)
        Me.GrpDeb.Controls.Add(Me.TxtCrID)
        Me.GrpDeb.Controls.Add(Me.Label8)
        Me.GrpDeb.Controls.Add(Me.TxtCrMID)
        Me.GrpDeb.Controls.Add(Me.Label7)
        Me.GrpDeb.Controls.Add(Me.CmbCredit)
        Me.GrpDeb.Controls.Add(Me.Label6)
        Me.GrpDeb.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpDeb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrpDeb.Location = New System.Drawing.Point(12, 390)
        Me.GrpDeb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpDeb.Name = "GrpDeb"
        Me.GrpDeb.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpDeb.Size = New System.Drawing.Size(799, 129)
        Me.GrpDeb.TabIndex = 4
        Me.GrpDeb.TabStop = False
        Me.GrpDeb.Text = "डेविटको विवरणः"
        Me.GrpDeb.Visible = False
        '
        'TxtMinBal
        '
        Me.TxtMinBal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TxtMinBal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMinBal.Enabled = False
        Me.TxtMinBal.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMinBal.ForeColor = System.Drawing.Color.Blue
        Me.TxtMinBal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMinBal.Location = New System.Drawing.Point(586, 33)
        Me.TxtMinBal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMinBal.Name = "TxtMinBal"
        Me.TxtMinBal.ReadOnly = True
        Me.TxtMinBal.Size = New System.Drawing.Size(73, 22)
        Me.TxtMinBal.TabIndex = 181
        Me.TxtMinBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(481, 30)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(182, 28)
        Me.Label10.TabIndex = 182
        Me.Label10.Text = "न्युनतम मौज्दातः"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDepBal
        '
        Me.txtDepBal.BackColor = System.Drawing.Color.White
        Me.txtDepBal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDepBal.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepBal.ForeColor = System.Drawing.Color.Blue
        Me.txtDepBal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDepBal.Location = New System.Drawing.Point(531, 80)
        Me.txtDepBal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDepBal.Name = "txtDepBal"
        Me.txtDepBal.ReadOnly = True
        Me.txtDepBal.Size = New System.Drawing.Size(93, 23)
        Me.txtDepBal.TabIndex = 4
        Me.txtDepBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDepBal
        '
        Me.lblDepBal.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDepBal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDepBal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDepBal.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepBal.ForeColor = System.Drawing.Color.Maroon
        Me.lblDepBal.Location = New System.Drawing.Point(422, 77)
        Me.lblDepBal.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblDepBal.Name = "lblDepBal"
        Me.lblDepBal.Size = New System.Drawing.Size(205, 29)
        Me.lblDepBal.TabIndex = 176
        Me.lblDepBal.Text = "मौज्दात रकमः"
        Me.lblDepBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtSLcode
        '
        Me.TxtSLcode.BackColor = System.Drawing.Color.White
        Me.TxtSLcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSLcode.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSLcode.ForeColor = System.Drawing.Color.Blue
        Me.TxtSLcode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtSLcode.Location = New System.Drawing.Point(420, 34)
        Me.TxtSLcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtSLcode.Name = "TxtSLcode"
        Me.TxtSLcode.Size = New System.Drawing.Size(42, 23)
        Me.TxtSLcode.TabIndex = 172
        Me.TxtSLcode.Text = "80"
        Me.TxtSLcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(240, 77)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 29)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "खाता न" & ChrW(&H200C) & "ं."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 77)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(218, 29)
        Me.Label7.TabIndex = 167
        Me.Label7.Text = "सदस्यता खाता न" & ChrW(&H200C) & "ं."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbCredit
        '
        Me.CmbCredit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbCredit.Font = New System.Drawing.Font("Soldavo", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCredit.ForeColor = System.Drawing.Color.Blue
        Me.CmbCredit.FormattingEnabled = True
        Me.CmbCredit.Location = New System.Drawing.Point(128, 30)
        Me.CmbCredit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCredit.Name = "CmbCredit"
        Me.CmbCredit.Size = New System.Drawing.Size(269, 30)
        Me.CmbCredit.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 27)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(456, 36)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "सहायक खाताः"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LstCrd
        '
        Me.LstCrd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstCrd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstCrd.Enabled = False
        Me.LstCrd.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstCrd.FormattingEnabled = True
        Me.LstCrd.ItemHeight = 15
        Me.LstCrd.Location = New System.Drawing.Point(751, 533)
        Me.LstCrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstCrd.Name = "LstCrd"
        Me.LstCrd.Size = New System.Drawing.Size(58, 17)
        Me.LstCrd.TabIndex = 190
        Me.LstCrd.UseTabStops = False
        Me.LstCrd.Visible = False
        '
        'LstGrid
        '
        Me.LstGrid.CheckedImage = Nothing
        Me.LstGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LstGrid.Location = New System.Drawing.Point(12, 389)
        Me.LstGrid.Name = "LstGrid"
        Me.LstGrid.Size = New System.Drawing.Size(799, 129)
        Me.LstGrid.TabIndex = 187
        Me.LstGrid.TabStop = False
        Me.LstGrid.UncheckedImage = Nothing
        '
        'FrmLoanReceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(944, 561)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmLoanReceive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ऋण असुली"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GrpDeb.ResumeLayout(False)
        Me.GrpDeb.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
