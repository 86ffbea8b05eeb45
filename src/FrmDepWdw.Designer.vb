Partial Class FrmDepWdw
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDepWdw))
        Me.TxtCode = New System.Windows.Forms.TextBox()
        Me.TxtAmount = New System.Windows.Forms.TextBox()
        Me.TxtBillNo = New System.Windows.Forms.TextBox()
        Me.MemSign = New System.Windows.Forms.PictureBox()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.LstCrd = New System.Windows.Forms.ListBox()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.TxtWdBy = New System.Windows.Forms.TextBox()
        Me.lblAC = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GrpDeb = New System.Windows.Forms.GroupBox()
        Me.OptNoCheck = New System.Windows.Forms.CheckBox()
        Me.TxtChequeNo = New System.Windows.Forms.TextBox()
        Me.lblChequeNo = New System.Windows.Forms.Label()
        Me.TxtOvrPmnt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtSLcode = New System.Windows.Forms.TextBox()
        Me.TxtCrID = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCrMID = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbCredit = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtPost = New System.Windows.Forms.Button()
        Me.ButtCheque = New System.Windows.Forms.Button()
        Me.TxtParticular = New System.Windows.Forms.TextBox()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.CmbColl = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblInfoz = New System.Windows.Forms.Label()
        Me.ImLst = New System.Windows.Forms.ImageList(Me.components)
        Me.CmbNameList = New System.Windows.Forms.ComboBox()
        Me.LstColl = New System.Windows.Forms.ListBox()
        Me.LstAccNo = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GrpMore = New System.Windows.Forms.GroupBox()
        Me.AmtTotal = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtAcClose = New System.Windows.Forms.Button()
        Me.AmtIntFD = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AmtAcClose = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AmtTaxCut = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AmtRegInt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AmtSavWD = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GrpNames = New System.Windows.Forms.GroupBox()
        Me.LblNotej = New System.Windows.Forms.Label()
        Me.LstGrid = New FlexCell.Grid()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GrpJamani = New System.Windows.Forms.GroupBox()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.BtnShowJamani = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ChkNo = New System.Windows.Forms.CheckBox()
        Me.ChkBrName = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.BtnWDSlip = New System.Windows.Forms.Button()
        Me.ButtRokka = New System.Windows.Forms.Button()
        Me.ButtMore = New System.Windows.Forms.Button()
        Me.ButtCard = New System.Windows.Forms.Button()
        Me.ButtCrd = New System.Windows.Forms.Button()
        CType(Me.MemSign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpDeb.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GrpMore.SuspendLayout()
        Me.GrpNames.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GrpJamani.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtCode
        '
        Me.TxtCode.BackColor = System.Drawing.Color.White
        Me.TxtCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCode.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCode.Location = New System.Drawing.Point(118, 123)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(66, 22)
        Me.TxtCode.TabIndex = 0
        '
        'TxtAmount
        '
        Me.TxtAmount.BackColor = System.Drawing.Color.White
        Me.TxtAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAmount.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmount.ForeColor = System.Drawing.Color.Blue
        Me.TxtAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtAmount.Location = New System.Drawing.Point(118, 29)
        Me.TxtAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtAmount.Name = "TxtAmount"
        Me.TxtAmount.Size = New System.Drawing.Size(126, 22)
        Me.TxtAmount.TabIndex = 1
        '
        'TxtBillNo
        '
        Me.TxtBillNo.BackColor = System.Drawing.Color.White
        Me.TxtBillNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBillNo.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtBillNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtBillNo.Location = New System.Drawing.Point(119, 71)
        Me.TxtBillNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.Size = New System.Drawing.Size(124, 22)
        Me.TxtBillNo.TabIndex = 2
        '
        'MemSign
        '
        Me.MemSign.BackColor = System.Drawing.Color.White
        Me.MemSign.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemSign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MemSign.ErrorImage = CType(resources.GetObject("MemSign.ErrorImage"), System.Drawing.Image)
        Me.MemSign.Image = CType(resources.GetObject("MemSign.Image"), System.Drawing.Image)
        Me.MemSign.Location = New System.Drawing.Point(551, 25)
        Me.MemSign.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemSign.Name = "MemSign"
        Me.MemSign.Size = New System.Drawing.Size(131, 151)
        Me.MemSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemSign.TabIndex = 193
        Me.MemSign.TabStop = False
        '
        'LstAccType
        '
        Me.LstAccType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstAccType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAccType.Enabled = False
        Me.LstAccType.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccType.FormattingEnabled = True
        Me.LstAccType.ItemHeight = 15
        Me.LstAccType.Location = New System.Drawing.Point(576, 616)
        Me.LstAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccType.Name = "LstAccType"
        Me.LstAccType.Size = New System.Drawing.Size(128, 17)
        Me.LstAccType.TabIndex = 189
        Me.LstAccType.UseTabStops = False
        Me.LstAccType.Visible = False
        '
        'LstCrd
        '
        Me.LstCrd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstCrd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstCrd.Enabled = False
        Me.LstCrd.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstCrd.FormattingEnabled = True
        Me.LstCrd.ItemHeight = 15
        Me.LstCrd.Location = New System.Drawing.Point(576, 641)
        Me.LstCrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstCrd.Name = "LstCrd"
        Me.LstCrd.Size = New System.Drawing.Size(128, 17)
        Me.LstCrd.TabIndex = 190
        Me.LstCrd.UseTabStops = False
        Me.LstCrd.Visible = False
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(118, 30)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(255, 26)
        Me.CmbAccType.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(12, 27)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(364, 33)
        Me.Label11.TabIndex = 180
        Me.Label11.Text = "निक्षेपको प्रकारः"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MemPhoto
        '
        Me.MemPhoto.BackColor = System.Drawing.Color.White
        Me.MemPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MemPhoto.ErrorImage = CType(resources.GetObject("MemPhoto.ErrorImage"), System.Drawing.Image)
        Me.MemPhoto.Image = CType(resources.GetObject("MemPhoto.Image"), System.Drawing.Image)
        Me.MemPhoto.Location = New System.Drawing.Point(396, 25)
        Me.MemPhoto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(140, 154)
        Me.MemPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemPhoto.TabIndex = 181
        Me.MemPhoto.TabStop = False
        '
        'TxtIDNO
        '
        Me.TxtIDNO.BackColor = System.Drawing.Color.White
        Me.TxtIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDNO.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIDNO.Location = New System.Drawing.Point(190, 123)
        Me.TxtIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(128, 22)
        Me.TxtIDNO.TabIndex = 0
        '
        'TxtWdBy
        '
        Me.TxtWdBy.BackColor = System.Drawing.Color.White
        Me.TxtWdBy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtWdBy.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWdBy.ForeColor = System.Drawing.Color.Blue
        Me.TxtWdBy.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtWdBy.Location = New System.Drawing.Point(118, 154)
        Me.TxtWdBy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtWdBy.Name = "TxtWdBy"
        Me.TxtWdBy.Size = New System.Drawing.Size(256, 22)
        Me.TxtWdBy.TabIndex = 5
        '
        'lblAC
        '
        Me.lblAC.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAC.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC.ForeColor = System.Drawing.Color.Maroon
        Me.lblAC.Location = New System.Drawing.Point(12, 119)
        Me.lblAC.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblAC.Name = "lblAC"
        Me.lblAC.Size = New System.Drawing.Size(351, 30)
        Me.lblAC.TabIndex = 147
        Me.lblAC.Text = "निक्षेप खाता नं."
        Me.lblAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(9, 110)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 28)
        Me.Label4.TabIndex = 160
        Me.Label4.Text = "विवरणः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 29)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "फिर्ता रकमः"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(9, 67)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 30)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "चेक नम्वरः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrpDeb
        '
        Me.GrpDeb.BackColor = System.Drawing.Color.White
        Me.GrpDeb.Controls.Add(Me.OptNoCheck)
        Me.GrpDeb.Controls.Add(Me.TxtChequeNo)
        Me.GrpDeb.Controls.Add(Me.lblChequeNo)
        Me.GrpDeb.Controls.Add(Me.TxtOvrPmnt)
        Me.GrpDeb.Controls.Add(Me.Label18)
        Me.GrpDeb.Controls.Add(Me.TxtSLcode)
        Me.GrpDeb.Controls.Add(Me.TxtCrID)
        Me.GrpDeb.Controls.Add(Me.Label8)
        Me.GrpDeb.Controls.Add(Me.TxtCrMID)
        Me.GrpDeb.Controls.Add(Me.Label7)
        Me.GrpDeb.Controls.Add(Me.CmbCredit)
        Me.GrpDeb.Controls.Add(Me.Label6)
        Me.GrpDeb.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpDeb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrpDeb.Location = New System.Drawing.Point(9, 390)
        Me.GrpDeb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpDeb.Name = "GrpDeb"
        Me.GrpDeb.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpDeb.Size = New System.Drawing.Size(695, 133)
        Me.GrpDeb.TabIndex = 4
        Me.GrpDeb.TabStop = False
        Me.GrpDeb.Text = "क्रेडिटको विवरणः"
        Me.GrpDeb.Visible = False
        '
        'OptNoCheck
        '
        Me.OptNoCheck.AutoSize = True
        Me.OptNoCheck.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptNoCheck.Location = New System.Drawing.Point(491, 102)
        Me.OptNoCheck.Name = "OptNoCheck"
        Me.OptNoCheck.Size = New System.Drawing.Size(183, 21)
        Me.OptNoCheck.TabIndex = 177
        Me.OptNoCheck.Text = "मोवाईल कारोवार हो, चेक छैन..."
        Me.OptNoCheck.UseVisualStyleBackColor = True
        Me.OptNoCheck.Visible = False
        '
        'TxtChequeNo
        '
        Me.TxtChequeNo.BackColor = System.Drawing.Color.White
        Me.TxtChequeNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtChequeNo.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtChequeNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtChequeNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtChequeNo.Location = New System.Drawing.Point(542, 76)
        Me.TxtChequeNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtChequeNo.Name = "TxtChequeNo"
        Me.TxtChequeNo.Size = New System.Drawing.Size(140, 22)
        Me.TxtChequeNo.TabIndex = 175
        Me.TxtChequeNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtChequeNo.Visible = False
        '
        'lblChequeNo
        '
        Me.lblChequeNo.BackColor = System.Drawing.Color.Gainsboro
        Me.lblChequeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChequeNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblChequeNo.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChequeNo.ForeColor = System.Drawing.Color.Maroon
        Me.lblChequeNo.Location = New System.Drawing.Point(491, 73)
        Me.lblChequeNo.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblChequeNo.Name = "lblChequeNo"
        Me.lblChequeNo.Size = New System.Drawing.Size(194, 26)
        Me.lblChequeNo.TabIndex = 176
        Me.lblChequeNo.Text = "चेक नं."
        Me.lblChequeNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChequeNo.Visible = False
        '
        'TxtOvrPmnt
        '
        Me.TxtOvrPmnt.BackColor = System.Drawing.Color.White
        Me.TxtOvrPmnt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtOvrPmnt.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOvrPmnt.ForeColor = System.Drawing.Color.Blue
        Me.TxtOvrPmnt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtOvrPmnt.Location = New System.Drawing.Point(598, 31)
        Me.TxtOvrPmnt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtOvrPmnt.Name = "TxtOvrPmnt"
        Me.TxtOvrPmnt.Size = New System.Drawing.Size(84, 22)
        Me.TxtOvrPmnt.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(432, 28)
        Me.Label18.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(253, 28)
        Me.Label18.TabIndex = 174
        Me.Label18.Text = "अतिरिक्त भुक्तानी शुल्कः"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtSLcode
        '
        Me.TxtSLcode.BackColor = System.Drawing.Color.White
        Me.TxtSLcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSLcode.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSLcode.ForeColor = System.Drawing.Color.Blue
        Me.TxtSLcode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtSLcode.Location = New System.Drawing.Point(357, 34)
        Me.TxtSLcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtSLcode.Name = "TxtSLcode"
        Me.TxtSLcode.ReadOnly = True
        Me.TxtSLcode.Size = New System.Drawing.Size(58, 22)
        Me.TxtSLcode.TabIndex = 1
        '
        'TxtCrID
        '
        Me.TxtCrID.BackColor = System.Drawing.Color.White
        Me.TxtCrID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCrID.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrID.ForeColor = System.Drawing.Color.Blue
        Me.TxtCrID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCrID.Location = New System.Drawing.Point(353, 76)
        Me.TxtCrID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCrID.Name = "TxtCrID"
        Me.TxtCrID.Size = New System.Drawing.Size(127, 22)
        Me.TxtCrID.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(254, 73)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(229, 26)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "खाता न‌ं."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCrMID
        '
        Me.TxtCrMID.BackColor = System.Drawing.Color.White
        Me.TxtCrMID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCrMID.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrMID.ForeColor = System.Drawing.Color.Blue
        Me.TxtCrMID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCrMID.Location = New System.Drawing.Point(109, 76)
        Me.TxtCrMID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCrMID.Name = "TxtCrMID"
        Me.TxtCrMID.Size = New System.Drawing.Size(127, 22)
        Me.TxtCrMID.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 73)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(229, 26)
        Me.Label7.TabIndex = 167
        Me.Label7.Text = "स.खाता न‌."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbCredit
        '
        Me.CmbCredit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbCredit.Font = New System.Drawing.Font("Soldavo", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCredit.ForeColor = System.Drawing.Color.Blue
        Me.CmbCredit.FormattingEnabled = True
        Me.CmbCredit.Location = New System.Drawing.Point(109, 31)
        Me.CmbCredit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCredit.Name = "CmbCredit"
        Me.CmbCredit.Size = New System.Drawing.Size(242, 25)
        Me.CmbCredit.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 28)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(411, 32)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "सहायक खाताः"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(9, 151)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(368, 28)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "चेक बाहकः"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ButtPost.Location = New System.Drawing.Point(10, 472)
        Me.ButtPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPost.Name = "ButtPost"
        Me.ButtPost.Size = New System.Drawing.Size(105, 35)
        Me.ButtPost.TabIndex = 0
        Me.ButtPost.Text = "पोष्ट गर्ने"
        Me.ButtPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPost.UseVisualStyleBackColor = False
        '
        'ButtCheque
        '
        Me.ButtCheque.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtCheque.BackColor = System.Drawing.Color.White
        Me.ButtCheque.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtCheque.FlatAppearance.BorderSize = 2
        Me.ButtCheque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtCheque.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtCheque.Image = CType(resources.GetObject("ButtCheque.Image"), System.Drawing.Image)
        Me.ButtCheque.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtCheque.Location = New System.Drawing.Point(10, 83)
        Me.ButtCheque.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtCheque.Name = "ButtCheque"
        Me.ButtCheque.Size = New System.Drawing.Size(105, 35)
        Me.ButtCheque.TabIndex = 2
        Me.ButtCheque.Text = "चेक बुक"
        Me.ButtCheque.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtCheque.UseVisualStyleBackColor = False
        '
        'TxtParticular
        '
        Me.TxtParticular.BackColor = System.Drawing.Color.White
        Me.TxtParticular.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtParticular.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParticular.ForeColor = System.Drawing.Color.Blue
        Me.TxtParticular.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtParticular.Location = New System.Drawing.Point(118, 113)
        Me.TxtParticular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtParticular.Name = "TxtParticular"
        Me.TxtParticular.Size = New System.Drawing.Size(256, 22)
        Me.TxtParticular.TabIndex = 4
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
        Me.ButtExit.Location = New System.Drawing.Point(10, 515)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 5
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'CmbColl
        '
        Me.CmbColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColl.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColl.ForeColor = System.Drawing.Color.Blue
        Me.CmbColl.FormattingEnabled = True
        Me.CmbColl.Location = New System.Drawing.Point(118, 75)
        Me.CmbColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbColl.Name = "CmbColl"
        Me.CmbColl.Size = New System.Drawing.Size(255, 26)
        Me.CmbColl.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(12, 72)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(364, 33)
        Me.Label9.TabIndex = 183
        Me.Label9.Text = "संकलकको नामः"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblInfoz)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 529)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(710, 30)
        Me.Panel3.TabIndex = 200
        '
        'lblInfoz
        '
        Me.lblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfoz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfoz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInfoz.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoz.ForeColor = System.Drawing.Color.Maroon
        Me.lblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoz.ImageIndex = 2
        Me.lblInfoz.ImageList = Me.ImLst
        Me.lblInfoz.Location = New System.Drawing.Point(0, 0)
        Me.lblInfoz.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblInfoz.Name = "lblInfoz"
        Me.lblInfoz.Size = New System.Drawing.Size(710, 30)
        Me.lblInfoz.TabIndex = 188
        Me.lblInfoz.Text = "..."
        Me.lblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImLst
        '
        Me.ImLst.ImageStream = CType(resources.GetObject("ImLst.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImLst.TransparentColor = System.Drawing.Color.Transparent
        Me.ImLst.Images.SetKeyName(0, "_Coin.png")
        Me.ImLst.Images.SetKeyName(1, "_Stop.png")
        Me.ImLst.Images.SetKeyName(2, "_Blog.png")
        Me.ImLst.Images.SetKeyName(3, "_OK.png")
        '
        'CmbNameList
        '
        Me.CmbNameList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbNameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbNameList.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbNameList.FormattingEnabled = True
        Me.CmbNameList.Location = New System.Drawing.Point(393, 27)
        Me.CmbNameList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbNameList.Name = "CmbNameList"
        Me.CmbNameList.Size = New System.Drawing.Size(292, 134)
        Me.CmbNameList.TabIndex = 1
        Me.CmbNameList.Text = "नाम खोज्न यहाँ लेख्नुहोस"
        '
        'LstColl
        '
        Me.LstColl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstColl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstColl.Enabled = False
        Me.LstColl.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstColl.FormattingEnabled = True
        Me.LstColl.ItemHeight = 15
        Me.LstColl.Location = New System.Drawing.Point(576, 666)
        Me.LstColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstColl.Name = "LstColl"
        Me.LstColl.Size = New System.Drawing.Size(128, 17)
        Me.LstColl.TabIndex = 191
        Me.LstColl.UseTabStops = False
        Me.LstColl.Visible = False
        '
        'LstAccNo
        '
        Me.LstAccNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstAccNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAccNo.Enabled = False
        Me.LstAccNo.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccNo.FormattingEnabled = True
        Me.LstAccNo.ItemHeight = 15
        Me.LstAccNo.Location = New System.Drawing.Point(576, 691)
        Me.LstAccNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccNo.Name = "LstAccNo"
        Me.LstAccNo.Size = New System.Drawing.Size(128, 17)
        Me.LstAccNo.TabIndex = 192
        Me.LstAccNo.UseTabStops = False
        Me.LstAccNo.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GrpMore)
        Me.Panel2.Controls.Add(Me.GrpNames)
        Me.Panel2.Controls.Add(Me.GrpDeb)
        Me.Panel2.Controls.Add(Me.LstAccType)
        Me.Panel2.Controls.Add(Me.LstCrd)
        Me.Panel2.Controls.Add(Me.LstGrid)
        Me.Panel2.Controls.Add(Me.LstColl)
        Me.Panel2.Controls.Add(Me.LstAccNo)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(710, 559)
        Me.Panel2.TabIndex = 0
        '
        'GrpMore
        '
        Me.GrpMore.BackColor = System.Drawing.Color.Gainsboro
        Me.GrpMore.Controls.Add(Me.AmtTotal)
        Me.GrpMore.Controls.Add(Me.Label17)
        Me.GrpMore.Controls.Add(Me.Label16)
        Me.GrpMore.Controls.Add(Me.ButtAcClose)
        Me.GrpMore.Controls.Add(Me.AmtIntFD)
        Me.GrpMore.Controls.Add(Me.Label15)
        Me.GrpMore.Controls.Add(Me.AmtAcClose)
        Me.GrpMore.Controls.Add(Me.Label13)
        Me.GrpMore.Controls.Add(Me.AmtTaxCut)
        Me.GrpMore.Controls.Add(Me.Label14)
        Me.GrpMore.Controls.Add(Me.AmtRegInt)
        Me.GrpMore.Controls.Add(Me.Label10)
        Me.GrpMore.Controls.Add(Me.AmtSavWD)
        Me.GrpMore.Controls.Add(Me.Label12)
        Me.GrpMore.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpMore.Location = New System.Drawing.Point(10, 9)
        Me.GrpMore.Name = "GrpMore"
        Me.GrpMore.Size = New System.Drawing.Size(253, 514)
        Me.GrpMore.TabIndex = 3
        Me.GrpMore.TabStop = False
        Me.GrpMore.Text = "निक्षेपको खातावन्दी सम्वन्धि विवरणः"
        Me.GrpMore.Visible = False
        '
        'AmtTotal
        '
        Me.AmtTotal.BackColor = System.Drawing.Color.White
        Me.AmtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmtTotal.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtTotal.ForeColor = System.Drawing.Color.Blue
        Me.AmtTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmtTotal.Location = New System.Drawing.Point(122, 199)
        Me.AmtTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmtTotal.Name = "AmtTotal"
        Me.AmtTotal.Size = New System.Drawing.Size(114, 19)
        Me.AmtTotal.TabIndex = 196
        Me.AmtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 196)
        Me.Label17.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(229, 26)
        Me.Label17.TabIndex = 197
        Me.Label17.Text = "जम्मा भुक्तानीः"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(7, 295)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(232, 108)
        Me.Label16.TabIndex = 195
        Me.Label16.Text = "यहाँबाट खातावन्द गर्दा उक्त निक्षेप खाता निस्क्रिय मात्र हुन्छ, पुरै Delete हुँदैन । यसलाई पुनः प्रयोगमा ल्याउनको लागी निक्षेपको नयाँ खाता खोल्ने फर्मबाट सक्रिय बनाउन सकिन्छ ।"
        '
        'ButtAcClose
        '
        Me.ButtAcClose.BackColor = System.Drawing.Color.White
        Me.ButtAcClose.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtAcClose.FlatAppearance.BorderSize = 2
        Me.ButtAcClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtAcClose.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtAcClose.Image = CType(resources.GetObject("ButtAcClose.Image"), System.Drawing.Image)
        Me.ButtAcClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtAcClose.Location = New System.Drawing.Point(10, 232)
        Me.ButtAcClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtAcClose.Name = "ButtAcClose"
        Me.ButtAcClose.Size = New System.Drawing.Size(229, 35)
        Me.ButtAcClose.TabIndex = 182
        Me.ButtAcClose.Text = "उपरोक्त बमोजिम खाता वन्द गर्ने"
        Me.ButtAcClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtAcClose.UseVisualStyleBackColor = False
        '
        'AmtIntFD
        '
        Me.AmtIntFD.BackColor = System.Drawing.Color.White
        Me.AmtIntFD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmtIntFD.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtIntFD.ForeColor = System.Drawing.Color.Blue
        Me.AmtIntFD.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmtIntFD.Location = New System.Drawing.Point(122, 166)
        Me.AmtIntFD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmtIntFD.Name = "AmtIntFD"
        Me.AmtIntFD.Size = New System.Drawing.Size(114, 19)
        Me.AmtIntFD.TabIndex = 179
        Me.AmtIntFD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(10, 163)
        Me.Label15.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(229, 26)
        Me.Label15.TabIndex = 181
        Me.Label15.Text = "मुद्दतीको व्याजः"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmtAcClose
        '
        Me.AmtAcClose.BackColor = System.Drawing.Color.White
        Me.AmtAcClose.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmtAcClose.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtAcClose.ForeColor = System.Drawing.Color.Blue
        Me.AmtAcClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmtAcClose.Location = New System.Drawing.Point(122, 135)
        Me.AmtAcClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmtAcClose.Name = "AmtAcClose"
        Me.AmtAcClose.Size = New System.Drawing.Size(114, 19)
        Me.AmtAcClose.TabIndex = 0
        Me.AmtAcClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 132)
        Me.Label13.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(229, 26)
        Me.Label13.TabIndex = 177
        Me.Label13.Text = "खाता वन्द शुल्कः"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmtTaxCut
        '
        Me.AmtTaxCut.BackColor = System.Drawing.Color.White
        Me.AmtTaxCut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmtTaxCut.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtTaxCut.ForeColor = System.Drawing.Color.Blue
        Me.AmtTaxCut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmtTaxCut.Location = New System.Drawing.Point(122, 104)
        Me.AmtTaxCut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmtTaxCut.Name = "AmtTaxCut"
        Me.AmtTaxCut.Size = New System.Drawing.Size(114, 19)
        Me.AmtTaxCut.TabIndex = 174
        Me.AmtTaxCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 101)
        Me.Label14.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(229, 26)
        Me.Label14.TabIndex = 176
        Me.Label14.Text = "व्याजमा करकट्टीः"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmtRegInt
        '
        Me.AmtRegInt.BackColor = System.Drawing.Color.White
        Me.AmtRegInt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmtRegInt.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtRegInt.ForeColor = System.Drawing.Color.Blue
        Me.AmtRegInt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmtRegInt.Location = New System.Drawing.Point(122, 73)
        Me.AmtRegInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmtRegInt.Name = "AmtRegInt"
        Me.AmtRegInt.Size = New System.Drawing.Size(114, 19)
        Me.AmtRegInt.TabIndex = 171
        Me.AmtRegInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 70)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(229, 26)
        Me.Label10.TabIndex = 173
        Me.Label10.Text = "चालु व्याजः"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmtSavWD
        '
        Me.AmtSavWD.BackColor = System.Drawing.Color.White
        Me.AmtSavWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmtSavWD.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtSavWD.ForeColor = System.Drawing.Color.Blue
        Me.AmtSavWD.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmtSavWD.Location = New System.Drawing.Point(122, 42)
        Me.AmtSavWD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmtSavWD.Name = "AmtSavWD"
        Me.AmtSavWD.Size = New System.Drawing.Size(114, 19)
        Me.AmtSavWD.TabIndex = 170
        Me.AmtSavWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 39)
        Me.Label12.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(229, 26)
        Me.Label12.TabIndex = 172
        Me.Label12.Text = "बचत फिर्ताः"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrpNames
        '
        Me.GrpNames.Controls.Add(Me.LblNotej)
        Me.GrpNames.Controls.Add(Me.CmbNameList)
        Me.GrpNames.Controls.Add(Me.CmbColl)
        Me.GrpNames.Controls.Add(Me.TxtCode)
        Me.GrpNames.Controls.Add(Me.TxtIDNO)
        Me.GrpNames.Controls.Add(Me.CmbAccType)
        Me.GrpNames.Controls.Add(Me.Label11)
        Me.GrpNames.Controls.Add(Me.Label9)
        Me.GrpNames.Controls.Add(Me.lblAC)
        Me.GrpNames.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpNames.ForeColor = System.Drawing.Color.Blue
        Me.GrpNames.Location = New System.Drawing.Point(9, 8)
        Me.GrpNames.Name = "GrpNames"
        Me.GrpNames.Size = New System.Drawing.Size(695, 163)
        Me.GrpNames.TabIndex = 197
        Me.GrpNames.TabStop = False
        Me.GrpNames.Text = "खाता नम्वर सम्वन्धी विवरणः"
        '
        'LblNotej
        '
        Me.LblNotej.BackColor = System.Drawing.Color.Transparent
        Me.LblNotej.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNotej.Cursor = System.Windows.Forms.Cursors.Help
        Me.LblNotej.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNotej.Image = CType(resources.GetObject("LblNotej.Image"), System.Drawing.Image)
        Me.LblNotej.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblNotej.Location = New System.Drawing.Point(322, 119)
        Me.LblNotej.Name = "LblNotej"
        Me.LblNotej.Size = New System.Drawing.Size(54, 30)
        Me.LblNotej.TabIndex = 196
        Me.LblNotej.Text = "नोटः"
        Me.LblNotej.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LstGrid
        '
        Me.LstGrid.CheckedImage = Nothing
        Me.LstGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LstGrid.Location = New System.Drawing.Point(9, 391)
        Me.LstGrid.Name = "LstGrid"
        Me.LstGrid.Size = New System.Drawing.Size(686, 133)
        Me.LstGrid.TabIndex = 187
        Me.LstGrid.UncheckedImage = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GrpJamani)
        Me.GroupBox1.Controls.Add(Me.ChkNo)
        Me.GroupBox1.Controls.Add(Me.TxtAmount)
        Me.GroupBox1.Controls.Add(Me.TxtBillNo)
        Me.GroupBox1.Controls.Add(Me.TxtWdBy)
        Me.GroupBox1.Controls.Add(Me.MemSign)
        Me.GroupBox1.Controls.Add(Me.TxtParticular)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.MemPhoto)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 178)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(695, 193)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "कारोवारको विवरणः"
        '
        'GrpJamani
        '
        Me.GrpJamani.Controls.Add(Me.BtnOk)
        Me.GrpJamani.Controls.Add(Me.BtnShowJamani)
        Me.GrpJamani.Controls.Add(Me.Label3)
        Me.GrpJamani.Location = New System.Drawing.Point(260, 23)
        Me.GrpJamani.Name = "GrpJamani"
        Me.GrpJamani.Size = New System.Drawing.Size(370, 170)
        Me.GrpJamani.TabIndex = 194
        Me.GrpJamani.TabStop = False
        Me.GrpJamani.Text = "जमानी भेटियो"
        Me.GrpJamani.Visible = False
        '
        'BtnOk
        '
        Me.BtnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOk.BackColor = System.Drawing.Color.White
        Me.BtnOk.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnOk.FlatAppearance.BorderSize = 2
        Me.BtnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOk.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Image = CType(resources.GetObject("BtnOk.Image"), System.Drawing.Image)
        Me.BtnOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOk.Location = New System.Drawing.Point(69, 121)
        Me.BtnOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(61, 35)
        Me.BtnOk.TabIndex = 2
        Me.BtnOk.Text = "OK"
        Me.BtnOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'BtnShowJamani
        '
        Me.BtnShowJamani.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnShowJamani.BackColor = System.Drawing.Color.White
        Me.BtnShowJamani.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnShowJamani.FlatAppearance.BorderSize = 2
        Me.BtnShowJamani.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnShowJamani.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnShowJamani.Image = CType(resources.GetObject("BtnShowJamani.Image"), System.Drawing.Image)
        Me.BtnShowJamani.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnShowJamani.Location = New System.Drawing.Point(136, 121)
        Me.BtnShowJamani.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnShowJamani.Name = "BtnShowJamani"
        Me.BtnShowJamani.Size = New System.Drawing.Size(140, 35)
        Me.BtnShowJamani.TabIndex = 1
        Me.BtnShowJamani.Text = "जमानी विवरण"
        Me.BtnShowJamani.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnShowJamani.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(346, 87)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "यो सदस्य अन्य ऋण खातामा जमानी बसेको भेटियो, जमानी बसेको विवरण हेर्नको लागि तल रहेको जमानी विवरणमा क्लिक गर्नुहोस्, काम अगाडि बढाउनको लागि " &
    "Enter थिच्नुहोस् वा OK मा क्लिक गर्नुहोस्।"
        '
        'ChkNo
        '
        Me.ChkNo.AutoSize = True
        Me.ChkNo.Location = New System.Drawing.Point(274, 70)
        Me.ChkNo.Name = "ChkNo"
        Me.ChkNo.Size = New System.Drawing.Size(103, 25)
        Me.ChkNo.TabIndex = 3
        Me.ChkNo.Text = "उपलब्ध छैन"
        Me.ChkNo.UseVisualStyleBackColor = True
        '
        'ChkBrName
        '
        Me.ChkBrName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChkBrName.AutoSize = True
        Me.ChkBrName.Enabled = False
        Me.ChkBrName.Location = New System.Drawing.Point(10, 444)
        Me.ChkBrName.Name = "ChkBrName"
        Me.ChkBrName.Size = New System.Drawing.Size(83, 21)
        Me.ChkBrName.TabIndex = 195
        Me.ChkBrName.Text = "अन्तरशाखा"
        Me.ChkBrName.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.ChkBrName)
        Me.Panel1.Controls.Add(Me.BtnWDSlip)
        Me.Panel1.Controls.Add(Me.ButtRokka)
        Me.Panel1.Controls.Add(Me.ButtMore)
        Me.Panel1.Controls.Add(Me.ButtCard)
        Me.Panel1.Controls.Add(Me.ButtPost)
        Me.Panel1.Controls.Add(Me.ButtCrd)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtCheque)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(710, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(124, 559)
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
        Me.BtnYouTube.TabIndex = 81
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
        Me.BtnHlpBook.TabIndex = 82
        Me.BtnHlpBook.UseVisualStyleBackColor = True
        '
        'BtnWDSlip
        '
        Me.BtnWDSlip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnWDSlip.BackColor = System.Drawing.Color.White
        Me.BtnWDSlip.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnWDSlip.FlatAppearance.BorderSize = 2
        Me.BtnWDSlip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWDSlip.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWDSlip.Image = CType(resources.GetObject("BtnWDSlip.Image"), System.Drawing.Image)
        Me.BtnWDSlip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnWDSlip.Location = New System.Drawing.Point(10, 255)
        Me.BtnWDSlip.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnWDSlip.Name = "BtnWDSlip"
        Me.BtnWDSlip.Size = New System.Drawing.Size(105, 35)
        Me.BtnWDSlip.TabIndex = 8
        Me.BtnWDSlip.Text = "फिर्ता स्लिप"
        Me.BtnWDSlip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnWDSlip.UseVisualStyleBackColor = False
        '
        'ButtRokka
        '
        Me.ButtRokka.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtRokka.BackColor = System.Drawing.Color.White
        Me.ButtRokka.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtRokka.FlatAppearance.BorderSize = 2
        Me.ButtRokka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtRokka.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtRokka.Image = CType(resources.GetObject("ButtRokka.Image"), System.Drawing.Image)
        Me.ButtRokka.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtRokka.Location = New System.Drawing.Point(10, 212)
        Me.ButtRokka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtRokka.Name = "ButtRokka"
        Me.ButtRokka.Size = New System.Drawing.Size(105, 35)
        Me.ButtRokka.TabIndex = 6
        Me.ButtRokka.Text = "रोक्का गर्ने"
        Me.ButtRokka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtRokka.UseVisualStyleBackColor = False
        '
        'ButtMore
        '
        Me.ButtMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtMore.BackColor = System.Drawing.Color.White
        Me.ButtMore.Enabled = False
        Me.ButtMore.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtMore.FlatAppearance.BorderSize = 2
        Me.ButtMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtMore.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtMore.Image = CType(resources.GetObject("ButtMore.Image"), System.Drawing.Image)
        Me.ButtMore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtMore.Location = New System.Drawing.Point(10, 169)
        Me.ButtMore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtMore.Name = "ButtMore"
        Me.ButtMore.Size = New System.Drawing.Size(105, 35)
        Me.ButtMore.TabIndex = 4
        Me.ButtMore.Text = "खातावन्दी"
        Me.ButtMore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtMore.UseVisualStyleBackColor = False
        '
        'ButtCard
        '
        Me.ButtCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtCard.BackColor = System.Drawing.Color.White
        Me.ButtCard.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtCard.FlatAppearance.BorderSize = 2
        Me.ButtCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtCard.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtCard.Image = CType(resources.GetObject("ButtCard.Image"), System.Drawing.Image)
        Me.ButtCard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtCard.Location = New System.Drawing.Point(10, 126)
        Me.ButtCard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtCard.Name = "ButtCard"
        Me.ButtCard.Size = New System.Drawing.Size(105, 35)
        Me.ButtCard.TabIndex = 3
        Me.ButtCard.Text = "नमुना कार्ड"
        Me.ButtCard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtCard.UseVisualStyleBackColor = False
        '
        'ButtCrd
        '
        Me.ButtCrd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtCrd.BackColor = System.Drawing.Color.White
        Me.ButtCrd.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtCrd.FlatAppearance.BorderSize = 2
        Me.ButtCrd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtCrd.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtCrd.Image = CType(resources.GetObject("ButtCrd.Image"), System.Drawing.Image)
        Me.ButtCrd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtCrd.Location = New System.Drawing.Point(10, 42)
        Me.ButtCrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtCrd.Name = "ButtCrd"
        Me.ButtCrd.Size = New System.Drawing.Size(105, 35)
        Me.ButtCrd.TabIndex = 1
        Me.ButtCrd.Text = "क्रेडिट खाता"
        Me.ButtCrd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtCrd.UseVisualStyleBackColor = False
        '
        'FrmDepWdw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(834, 559)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmDepWdw"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "निक्षेप फिर्ता"
        CType(Me.MemSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpDeb.ResumeLayout(False)
        Me.GrpDeb.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GrpMore.ResumeLayout(False)
        Me.GrpMore.PerformLayout()
        Me.GrpNames.ResumeLayout(False)
        Me.GrpNames.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrpJamani.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
