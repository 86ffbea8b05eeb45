Partial Class FrmNewMilk
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNewMilk))
        Me.TabSaving = New System.Windows.Forms.TabPage()
        Me.BimGrid = New FlexCell.Grid()
        Me.TxtBrCode = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtSMSDate = New System.Windows.Forms.MaskedTextBox()
        Me.TxtPasDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtAccDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CmbAccStat = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CmbMilkType = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbCollCenter = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbSMS = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LstCollCenter = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtCmmitQty = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtChRate = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtTpRate = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtTsRate = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtSnfRate = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtFatRate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabMore = New System.Windows.Forms.TabPage()
        Me.TabShare = New System.Windows.Forms.TabControl()
        Me.ImgLst = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmbOrder = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.lblBranch = New System.Windows.Forms.Label()
        Me.ChkDouble = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.ChkKlear = New System.Windows.Forms.CheckBox()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtAddNew = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.ButtSearch = New System.Windows.Forms.Button()
        Me.LstDetail = New System.Windows.Forms.ListBox()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.TxtMembIDNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblInfoz = New System.Windows.Forms.Label()
        Me.GrpMilkType = New System.Windows.Forms.GroupBox()
        Me.LstMilkId = New System.Windows.Forms.ListBox()
        Me.lstCurMilkTypes = New System.Windows.Forms.ListBox()
        Me.BtnDelNewMilk = New System.Windows.Forms.Button()
        Me.BtnUpdNewMilk = New System.Windows.Forms.Button()
        Me.CmbProdType = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.BtnAddNewMilk = New System.Windows.Forms.Button()
        Me.TxtMilkParticular = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtMilkRate = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtMilkSource = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabSaving.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabMore.SuspendLayout()
        Me.TabShare.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpMilkType.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabSaving
        '
        Me.TabSaving.Controls.Add(Me.BimGrid)
        Me.TabSaving.ImageIndex = 1
        Me.TabSaving.Location = New System.Drawing.Point(4, 31)
        Me.TabSaving.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabSaving.Name = "TabSaving"
        Me.TabSaving.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabSaving.Size = New System.Drawing.Size(848, 316)
        Me.TabSaving.TabIndex = 0
        Me.TabSaving.Text = "नामावली सुची"
        Me.TabSaving.UseVisualStyleBackColor = True
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(3, 4)
        Me.BimGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(842, 308)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'TxtBrCode
        '
        Me.TxtBrCode.BackColor = System.Drawing.Color.White
        Me.TxtBrCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBrCode.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBrCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtBrCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtBrCode.Location = New System.Drawing.Point(150, 89)
        Me.TxtBrCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtBrCode.Name = "TxtBrCode"
        Me.TxtBrCode.Size = New System.Drawing.Size(28, 19)
        Me.TxtBrCode.TabIndex = 2
        Me.TxtBrCode.Text = "1"
        Me.TxtBrCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(15, 84)
        Me.Label21.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(167, 29)
        Me.Label21.TabIndex = 152
        Me.Label21.Text = "खाता रहेको शाखा कोडः"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.TxtSMSDate)
        Me.GroupBox3.Controls.Add(Me.TxtPasDate)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TxtAccDate)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 24)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(258, 143)
        Me.GroupBox3.TabIndex = 146
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "विभिन्न मितिहरुः"
        '
        'TxtSMSDate
        '
        Me.TxtSMSDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSMSDate.Location = New System.Drawing.Point(134, 101)
        Me.TxtSMSDate.Mask = "0000.00.00"
        Me.TxtSMSDate.Name = "TxtSMSDate"
        Me.TxtSMSDate.Size = New System.Drawing.Size(107, 26)
        Me.TxtSMSDate.TabIndex = 2
        '
        'TxtPasDate
        '
        Me.TxtPasDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPasDate.Location = New System.Drawing.Point(134, 66)
        Me.TxtPasDate.Mask = "0000.00.00"
        Me.TxtPasDate.Name = "TxtPasDate"
        Me.TxtPasDate.Size = New System.Drawing.Size(107, 26)
        Me.TxtPasDate.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(15, 99)
        Me.Label22.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(230, 32)
        Me.Label22.TabIndex = 505
        Me.Label22.Text = "SMS समाप्त मितिः"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAccDate
        '
        Me.TxtAccDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAccDate.Location = New System.Drawing.Point(134, 31)
        Me.TxtAccDate.Mask = "0000.00.00"
        Me.TxtAccDate.Name = "TxtAccDate"
        Me.TxtAccDate.Size = New System.Drawing.Size(107, 26)
        Me.TxtAccDate.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(15, 29)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(230, 28)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "खाता खोलेको मितिः"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(15, 65)
        Me.Label12.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 27)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "निस्क्रिय भएको मितिः"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbAccStat
        '
        Me.CmbAccStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccStat.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccStat.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccStat.FormattingEnabled = True
        Me.CmbAccStat.Items.AddRange(New Object() {";lj|mo", "lgl:j|mo"})
        Me.CmbAccStat.Location = New System.Drawing.Point(297, 37)
        Me.CmbAccStat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccStat.Name = "CmbAccStat"
        Me.CmbAccStat.Size = New System.Drawing.Size(106, 26)
        Me.CmbAccStat.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(196, 36)
        Me.Label14.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(210, 29)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "खाताको अवस्थाः"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CmbMilkType)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CmbCollCenter)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CmbSMS)
        Me.GroupBox2.Controls.Add(Me.TxtBrCode)
        Me.GroupBox2.Controls.Add(Me.CmbAccStat)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 179)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(663, 127)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "अन्य थप विवरणः"
        '
        'CmbMilkType
        '
        Me.CmbMilkType.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMilkType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMilkType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbMilkType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMilkType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbMilkType.FormattingEnabled = True
        Me.CmbMilkType.Location = New System.Drawing.Point(484, 37)
        Me.CmbMilkType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbMilkType.Name = "CmbMilkType"
        Me.CmbMilkType.Size = New System.Drawing.Size(108, 26)
        Me.CmbMilkType.TabIndex = 191
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(415, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 30)
        Me.Label5.TabIndex = 192
        Me.Label5.Text = "दुग्ध प्रकार:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseMnemonic = False
        '
        'CmbCollCenter
        '
        Me.CmbCollCenter.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCollCenter.FormattingEnabled = True
        Me.CmbCollCenter.Location = New System.Drawing.Point(280, 85)
        Me.CmbCollCenter.Name = "CmbCollCenter"
        Me.CmbCollCenter.Size = New System.Drawing.Size(237, 26)
        Me.CmbCollCenter.TabIndex = 179
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(196, 84)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(325, 29)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "सङ्कलन केन्द्रः"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbSMS
        '
        Me.CmbSMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbSMS.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSMS.ForeColor = System.Drawing.Color.Blue
        Me.CmbSMS.FormattingEnabled = True
        Me.CmbSMS.Items.AddRange(New Object() {"glnPsf]", "lnPsf]"})
        Me.CmbSMS.Location = New System.Drawing.Point(88, 37)
        Me.CmbSMS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbSMS.Name = "CmbSMS"
        Me.CmbSMS.Size = New System.Drawing.Size(89, 26)
        Me.CmbSMS.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(15, 35)
        Me.Label20.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(166, 30)
        Me.Label20.TabIndex = 150
        Me.Label20.Text = "SMS सेवाः"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LstCollCenter
        '
        Me.LstCollCenter.FormattingEnabled = True
        Me.LstCollCenter.ItemHeight = 17
        Me.LstCollCenter.Location = New System.Drawing.Point(676, 151)
        Me.LstCollCenter.Name = "LstCollCenter"
        Me.LstCollCenter.Size = New System.Drawing.Size(44, 21)
        Me.LstCollCenter.TabIndex = 178
        Me.LstCollCenter.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TxtCmmitQty)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtChRate)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TxtTpRate)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TxtTsRate)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TxtSnfRate)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtFatRate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(349, 24)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(493, 146)
        Me.GroupBox1.TabIndex = 144
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ढुवानी, चिलिङ्ग र T. S. विवरण"
        '
        'TxtCmmitQty
        '
        Me.TxtCmmitQty.BackColor = System.Drawing.Color.White
        Me.TxtCmmitQty.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCmmitQty.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCmmitQty.ForeColor = System.Drawing.Color.Blue
        Me.TxtCmmitQty.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCmmitQty.Location = New System.Drawing.Point(407, 102)
        Me.TxtCmmitQty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCmmitQty.Name = "TxtCmmitQty"
        Me.TxtCmmitQty.Size = New System.Drawing.Size(67, 19)
        Me.TxtCmmitQty.TabIndex = 5
        Me.TxtCmmitQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(279, 99)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(199, 25)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "दुध लिटर प्रतिवद्दताः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtChRate
        '
        Me.TxtChRate.BackColor = System.Drawing.Color.White
        Me.TxtChRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtChRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtChRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtChRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtChRate.Location = New System.Drawing.Point(407, 69)
        Me.TxtChRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtChRate.Name = "TxtChRate"
        Me.TxtChRate.Size = New System.Drawing.Size(67, 19)
        Me.TxtChRate.TabIndex = 4
        Me.TxtChRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(279, 66)
        Me.Label15.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(199, 25)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "चिस्यान दर प्रति लिटरः"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTpRate
        '
        Me.TxtTpRate.BackColor = System.Drawing.Color.White
        Me.TxtTpRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTpRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTpRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtTpRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtTpRate.Location = New System.Drawing.Point(407, 32)
        Me.TxtTpRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTpRate.Name = "TxtTpRate"
        Me.TxtTpRate.Size = New System.Drawing.Size(67, 19)
        Me.TxtTpRate.TabIndex = 3
        Me.TxtTpRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(279, 29)
        Me.Label13.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(199, 25)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "ढुवानी दर प्रति लिटरः"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTsRate
        '
        Me.TxtTsRate.BackColor = System.Drawing.Color.White
        Me.TxtTsRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTsRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTsRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtTsRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtTsRate.Location = New System.Drawing.Point(143, 102)
        Me.TxtTsRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTsRate.Name = "TxtTsRate"
        Me.TxtTsRate.Size = New System.Drawing.Size(67, 19)
        Me.TxtTsRate.TabIndex = 2
        Me.TxtTsRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(15, 99)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(199, 25)
        Me.Label10.TabIndex = 121
        Me.Label10.Text = "TS दर प्रति लिटरः"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtSnfRate
        '
        Me.TxtSnfRate.BackColor = System.Drawing.Color.White
        Me.TxtSnfRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSnfRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSnfRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtSnfRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtSnfRate.Location = New System.Drawing.Point(143, 68)
        Me.TxtSnfRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtSnfRate.Name = "TxtSnfRate"
        Me.TxtSnfRate.Size = New System.Drawing.Size(67, 19)
        Me.TxtSnfRate.TabIndex = 1
        Me.TxtSnfRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(15, 65)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(199, 25)
        Me.Label8.TabIndex = 119
        Me.Label8.Text = "SNF दर प्रति KG :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFatRate
        '
        Me.TxtFatRate.BackColor = System.Drawing.Color.White
        Me.TxtFatRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFatRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFatRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtFatRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtFatRate.Location = New System.Drawing.Point(143, 32)
        Me.TxtFatRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtFatRate.Name = "TxtFatRate"
        Me.TxtFatRate.Size = New System.Drawing.Size(67, 19)
        Me.TxtFatRate.TabIndex = 0
        Me.TxtFatRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(15, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 25)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "FAT दर प्रति KG :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabMore
        '
        Me.TabMore.BackColor = System.Drawing.Color.White
        Me.TabMore.Controls.Add(Me.GroupBox2)
        Me.TabMore.Controls.Add(Me.GroupBox1)
        Me.TabMore.Controls.Add(Me.GroupBox3)
        Me.TabMore.ImageIndex = 0
        Me.TabMore.Location = New System.Drawing.Point(4, 31)
        Me.TabMore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabMore.Name = "TabMore"
        Me.TabMore.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabMore.Size = New System.Drawing.Size(848, 316)
        Me.TabMore.TabIndex = 1
        Me.TabMore.Text = "अन्य विवरणः"
        '
        'TabShare
        '
        Me.TabShare.Controls.Add(Me.TabMore)
        Me.TabShare.Controls.Add(Me.TabSaving)
        Me.TabShare.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabShare.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabShare.ImageList = Me.ImgLst
        Me.TabShare.Location = New System.Drawing.Point(0, 183)
        Me.TabShare.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabShare.Name = "TabShare"
        Me.TabShare.SelectedIndex = 0
        Me.TabShare.Size = New System.Drawing.Size(856, 351)
        Me.TabShare.TabIndex = 3
        '
        'ImgLst
        '
        Me.ImgLst.ImageStream = CType(resources.GetObject("ImgLst.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgLst.Images.SetKeyName(0, "_Report6.png")
        Me.ImgLst.Images.SetKeyName(1, "_User3.png")
        Me.ImgLst.Images.SetKeyName(2, "GreenStar.png")
        Me.ImgLst.Images.SetKeyName(3, "RedStar.png")
        Me.ImgLst.Images.SetKeyName(4, "_OK.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.CmbOrder)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.cmbBranch)
        Me.Panel1.Controls.Add(Me.lblBranch)
        Me.Panel1.Controls.Add(Me.ChkDouble)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.ChkKlear)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtAddNew)
        Me.Panel1.Controls.Add(Me.ButtDelete)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.ButtSearch)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(856, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(128, 534)
        Me.Panel1.TabIndex = 4
        '
        'CmbOrder
        '
        Me.CmbOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbOrder.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbOrder.FormattingEnabled = True
        Me.CmbOrder.Items.AddRange(New Object() {"बढ्दोक्रम", "घट्दोक्रम"})
        Me.CmbOrder.Location = New System.Drawing.Point(18, 298)
        Me.CmbOrder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbOrder.Name = "CmbOrder"
        Me.CmbOrder.Size = New System.Drawing.Size(89, 26)
        Me.CmbOrder.TabIndex = 5
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(11, 272)
        Me.Label45.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(103, 54)
        Me.Label45.TabIndex = 150
        Me.Label45.Text = "क्रम मिलाउने"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbBranch
        '
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.Enabled = False
        Me.cmbBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBranch.FormattingEnabled = True
        Me.cmbBranch.Location = New System.Drawing.Point(16, 236)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(103, 25)
        Me.cmbBranch.TabIndex = 4
        '
        'lblBranch
        '
        Me.lblBranch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBranch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranch.ForeColor = System.Drawing.Color.Maroon
        Me.lblBranch.Location = New System.Drawing.Point(11, 212)
        Me.lblBranch.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(113, 50)
        Me.lblBranch.TabIndex = 141
        Me.lblBranch.Text = "शाखा रोज्नुहोस"
        Me.lblBranch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ChkDouble
        '
        Me.ChkDouble.AutoSize = True
        Me.ChkDouble.Location = New System.Drawing.Point(11, 367)
        Me.ChkDouble.Name = "ChkDouble"
        Me.ChkDouble.Size = New System.Drawing.Size(98, 21)
        Me.ChkDouble.TabIndex = 7
        Me.ChkDouble.Text = "दोहोरो हटाउने"
        Me.ChkDouble.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(128, 30)
        Me.Panel3.TabIndex = 84
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(30, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(68, 30)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Help"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(98, 0)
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
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.BtnHlpBook)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(30, 30)
        Me.Panel4.TabIndex = 0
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
        'ChkKlear
        '
        Me.ChkKlear.AutoSize = True
        Me.ChkKlear.Location = New System.Drawing.Point(11, 340)
        Me.ChkKlear.Name = "ChkKlear"
        Me.ChkKlear.Size = New System.Drawing.Size(93, 21)
        Me.ChkKlear.TabIndex = 6
        Me.ChkKlear.Text = "फिल्ड क्लियर"
        Me.ChkKlear.UseVisualStyleBackColor = True
        '
        'ButtPrint
        '
        Me.ButtPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPrint.BackColor = System.Drawing.Color.White
        Me.ButtPrint.Enabled = False
        Me.ButtPrint.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPrint.FlatAppearance.BorderSize = 2
        Me.ButtPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPrint.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPrint.Image = CType(resources.GetObject("ButtPrint.Image"), System.Drawing.Image)
        Me.ButtPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPrint.Location = New System.Drawing.Point(11, 397)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
        Me.ButtPrint.TabIndex = 8
        Me.ButtPrint.Text = "प्रिन्ट गर्ने"
        Me.ButtPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPrint.UseVisualStyleBackColor = False
        '
        'ButtExport
        '
        Me.ButtExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExport.BackColor = System.Drawing.Color.White
        Me.ButtExport.Enabled = False
        Me.ButtExport.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtExport.FlatAppearance.BorderSize = 2
        Me.ButtExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExport.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExport.Image = CType(resources.GetObject("ButtExport.Image"), System.Drawing.Image)
        Me.ButtExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExport.Location = New System.Drawing.Point(11, 441)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 9
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'ButtExit
        '
        Me.ButtExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExit.BackColor = System.Drawing.Color.White
        Me.ButtExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtExit.FlatAppearance.BorderSize = 2
        Me.ButtExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExit.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExit.Image = CType(resources.GetObject("ButtExit.Image"), System.Drawing.Image)
        Me.ButtExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExit.Location = New System.Drawing.Point(11, 485)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 10
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ButtAddNew
        '
        Me.ButtAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtAddNew.BackColor = System.Drawing.Color.White
        Me.ButtAddNew.Enabled = False
        Me.ButtAddNew.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtAddNew.FlatAppearance.BorderSize = 2
        Me.ButtAddNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtAddNew.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtAddNew.Image = CType(resources.GetObject("ButtAddNew.Image"), System.Drawing.Image)
        Me.ButtAddNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtAddNew.Location = New System.Drawing.Point(11, 80)
        Me.ButtAddNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtAddNew.Name = "ButtAddNew"
        Me.ButtAddNew.Size = New System.Drawing.Size(105, 35)
        Me.ButtAddNew.TabIndex = 1
        Me.ButtAddNew.Text = "नयाँ थप्ने"
        Me.ButtAddNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtAddNew.UseVisualStyleBackColor = False
        '
        'ButtDelete
        '
        Me.ButtDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDelete.BackColor = System.Drawing.Color.White
        Me.ButtDelete.Enabled = False
        Me.ButtDelete.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDelete.FlatAppearance.BorderSize = 2
        Me.ButtDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDelete.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDelete.Image = CType(resources.GetObject("ButtDelete.Image"), System.Drawing.Image)
        Me.ButtDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDelete.Location = New System.Drawing.Point(11, 166)
        Me.ButtDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(105, 35)
        Me.ButtDelete.TabIndex = 3
        Me.ButtDelete.Text = "हटाउने"
        Me.ButtDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDelete.UseVisualStyleBackColor = False
        '
        'ButtUpdate
        '
        Me.ButtUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtUpdate.BackColor = System.Drawing.Color.White
        Me.ButtUpdate.Enabled = False
        Me.ButtUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtUpdate.FlatAppearance.BorderSize = 2
        Me.ButtUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtUpdate.Image = CType(resources.GetObject("ButtUpdate.Image"), System.Drawing.Image)
        Me.ButtUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtUpdate.Location = New System.Drawing.Point(11, 123)
        Me.ButtUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 35)
        Me.ButtUpdate.TabIndex = 2
        Me.ButtUpdate.Text = "सच्याउने"
        Me.ButtUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtUpdate.UseVisualStyleBackColor = False
        '
        'ButtSearch
        '
        Me.ButtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtSearch.BackColor = System.Drawing.Color.White
        Me.ButtSearch.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtSearch.FlatAppearance.BorderSize = 2
        Me.ButtSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtSearch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtSearch.Image = CType(resources.GetObject("ButtSearch.Image"), System.Drawing.Image)
        Me.ButtSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtSearch.Location = New System.Drawing.Point(11, 37)
        Me.ButtSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtSearch.Name = "ButtSearch"
        Me.ButtSearch.Size = New System.Drawing.Size(105, 35)
        Me.ButtSearch.TabIndex = 0
        Me.ButtSearch.Text = "ताजा गर्ने"
        Me.ButtSearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtSearch.UseVisualStyleBackColor = False
        '
        'LstDetail
        '
        Me.LstDetail.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstDetail.FormattingEnabled = True
        Me.LstDetail.ItemHeight = 18
        Me.LstDetail.Location = New System.Drawing.Point(386, 14)
        Me.LstDetail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstDetail.Name = "LstDetail"
        Me.LstDetail.Size = New System.Drawing.Size(334, 130)
        Me.LstDetail.TabIndex = 166
        '
        'LstAccType
        '
        Me.LstAccType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LstAccType.Enabled = False
        Me.LstAccType.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccType.FormattingEnabled = True
        Me.LstAccType.ItemHeight = 15
        Me.LstAccType.Location = New System.Drawing.Point(517, 12)
        Me.LstAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccType.Name = "LstAccType"
        Me.LstAccType.Size = New System.Drawing.Size(71, 30)
        Me.LstAccType.TabIndex = 162
        Me.LstAccType.UseTabStops = False
        Me.LstAccType.Visible = False
        '
        'MemPhoto
        '
        Me.MemPhoto.BackColor = System.Drawing.Color.Transparent
        Me.MemPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MemPhoto.ErrorImage = CType(resources.GetObject("MemPhoto.ErrorImage"), System.Drawing.Image)
        Me.MemPhoto.Image = CType(resources.GetObject("MemPhoto.Image"), System.Drawing.Image)
        Me.MemPhoto.Location = New System.Drawing.Point(726, 13)
        Me.MemPhoto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(127, 144)
        Me.MemPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemPhoto.TabIndex = 165
        Me.MemPhoto.TabStop = False
        '
        'TxtIDNO
        '
        Me.TxtIDNO.BackColor = System.Drawing.Color.White
        Me.TxtIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDNO.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIDNO.Location = New System.Drawing.Point(147, 97)
        Me.TxtIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(133, 19)
        Me.TxtIDNO.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 94)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(273, 27)
        Me.Label3.TabIndex = 164
        Me.Label3.Text = "कृषक खाता नम्वरः"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Items.AddRange(New Object() {"कृषक खाता (विक्रेता)", "उपभोक्ता खाता (क्रेता)"})
        Me.CmbAccType.Location = New System.Drawing.Point(147, 18)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(228, 26)
        Me.CmbAccType.TabIndex = 0
        '
        'TxtMembIDNo
        '
        Me.TxtMembIDNo.BackColor = System.Drawing.Color.White
        Me.TxtMembIDNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMembIDNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMembIDNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtMembIDNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMembIDNo.Location = New System.Drawing.Point(147, 62)
        Me.TxtMembIDNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMembIDNo.Name = "TxtMembIDNo"
        Me.TxtMembIDNo.Size = New System.Drawing.Size(133, 19)
        Me.TxtMembIDNo.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 14)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(367, 35)
        Me.Label11.TabIndex = 161
        Me.Label11.Text = "खाताको प्रकारः"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 58)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 27)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "सदस्यता खाता नम्वरः"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblInfoz
        '
        Me.LblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblInfoz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblInfoz.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblInfoz.ImageList = Me.ImgLst
        Me.LblInfoz.Location = New System.Drawing.Point(0, 534)
        Me.LblInfoz.Name = "LblInfoz"
        Me.LblInfoz.Size = New System.Drawing.Size(984, 27)
        Me.LblInfoz.TabIndex = 167
        Me.LblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrpMilkType
        '
        Me.GrpMilkType.Controls.Add(Me.LstMilkId)
        Me.GrpMilkType.Controls.Add(Me.lstCurMilkTypes)
        Me.GrpMilkType.Controls.Add(Me.BtnDelNewMilk)
        Me.GrpMilkType.Controls.Add(Me.BtnUpdNewMilk)
        Me.GrpMilkType.Controls.Add(Me.CmbProdType)
        Me.GrpMilkType.Controls.Add(Me.Label18)
        Me.GrpMilkType.Controls.Add(Me.BtnAddNewMilk)
        Me.GrpMilkType.Controls.Add(Me.TxtMilkParticular)
        Me.GrpMilkType.Controls.Add(Me.Label17)
        Me.GrpMilkType.Controls.Add(Me.TxtMilkRate)
        Me.GrpMilkType.Controls.Add(Me.Label16)
        Me.GrpMilkType.Controls.Add(Me.TxtMilkSource)
        Me.GrpMilkType.Controls.Add(Me.Label6)
        Me.GrpMilkType.Location = New System.Drawing.Point(237, 154)
        Me.GrpMilkType.Name = "GrpMilkType"
        Me.GrpMilkType.Size = New System.Drawing.Size(433, 255)
        Me.GrpMilkType.TabIndex = 147
        Me.GrpMilkType.TabStop = False
        Me.GrpMilkType.Text = "दुग्ध प्रकार सेटिङ"
        Me.GrpMilkType.Visible = False
        '
        'LstMilkId
        '
        Me.LstMilkId.FormattingEnabled = True
        Me.LstMilkId.ItemHeight = 17
        Me.LstMilkId.Location = New System.Drawing.Point(346, 228)
        Me.LstMilkId.Name = "LstMilkId"
        Me.LstMilkId.Size = New System.Drawing.Size(67, 21)
        Me.LstMilkId.TabIndex = 156
        Me.LstMilkId.Visible = False
        '
        'lstCurMilkTypes
        '
        Me.lstCurMilkTypes.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCurMilkTypes.FormattingEnabled = True
        Me.lstCurMilkTypes.ItemHeight = 18
        Me.lstCurMilkTypes.Location = New System.Drawing.Point(168, 116)
        Me.lstCurMilkTypes.Name = "lstCurMilkTypes"
        Me.lstCurMilkTypes.Size = New System.Drawing.Size(245, 94)
        Me.lstCurMilkTypes.TabIndex = 155
        '
        'BtnDelNewMilk
        '
        Me.BtnDelNewMilk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelNewMilk.BackColor = System.Drawing.Color.White
        Me.BtnDelNewMilk.Enabled = False
        Me.BtnDelNewMilk.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnDelNewMilk.FlatAppearance.BorderSize = 2
        Me.BtnDelNewMilk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDelNewMilk.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelNewMilk.Image = CType(resources.GetObject("BtnDelNewMilk.Image"), System.Drawing.Image)
        Me.BtnDelNewMilk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDelNewMilk.Location = New System.Drawing.Point(13, 191)
        Me.BtnDelNewMilk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnDelNewMilk.Name = "BtnDelNewMilk"
        Me.BtnDelNewMilk.Size = New System.Drawing.Size(118, 29)
        Me.BtnDelNewMilk.TabIndex = 154
        Me.BtnDelNewMilk.Text = "प्रकार हटाउने"
        Me.BtnDelNewMilk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDelNewMilk.UseVisualStyleBackColor = False
        '
        'BtnUpdNewMilk
        '
        Me.BtnUpdNewMilk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdNewMilk.BackColor = System.Drawing.Color.White
        Me.BtnUpdNewMilk.Enabled = False
        Me.BtnUpdNewMilk.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnUpdNewMilk.FlatAppearance.BorderSize = 2
        Me.BtnUpdNewMilk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdNewMilk.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdNewMilk.Image = CType(resources.GetObject("BtnUpdNewMilk.Image"), System.Drawing.Image)
        Me.BtnUpdNewMilk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdNewMilk.Location = New System.Drawing.Point(13, 154)
        Me.BtnUpdNewMilk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnUpdNewMilk.Name = "BtnUpdNewMilk"
        Me.BtnUpdNewMilk.Size = New System.Drawing.Size(118, 29)
        Me.BtnUpdNewMilk.TabIndex = 153
        Me.BtnUpdNewMilk.Text = "प्रकार सच्याउने"
        Me.BtnUpdNewMilk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUpdNewMilk.UseVisualStyleBackColor = False
        '
        'CmbProdType
        '
        Me.CmbProdType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbProdType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbProdType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbProdType.ForeColor = System.Drawing.Color.Blue
        Me.CmbProdType.FormattingEnabled = True
        Me.CmbProdType.Items.AddRange(New Object() {"प्राकृतिक", "कृत्रिम"})
        Me.CmbProdType.Location = New System.Drawing.Point(255, 36)
        Me.CmbProdType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbProdType.Name = "CmbProdType"
        Me.CmbProdType.Size = New System.Drawing.Size(153, 26)
        Me.CmbProdType.TabIndex = 151
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(168, 34)
        Me.Label18.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(245, 28)
        Me.Label18.TabIndex = 152
        Me.Label18.Text = "बनाउने आधार:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnAddNewMilk
        '
        Me.BtnAddNewMilk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddNewMilk.BackColor = System.Drawing.Color.White
        Me.BtnAddNewMilk.Enabled = False
        Me.BtnAddNewMilk.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnAddNewMilk.FlatAppearance.BorderSize = 2
        Me.BtnAddNewMilk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddNewMilk.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddNewMilk.Image = CType(resources.GetObject("BtnAddNewMilk.Image"), System.Drawing.Image)
        Me.BtnAddNewMilk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAddNewMilk.Location = New System.Drawing.Point(13, 118)
        Me.BtnAddNewMilk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAddNewMilk.Name = "BtnAddNewMilk"
        Me.BtnAddNewMilk.Size = New System.Drawing.Size(118, 28)
        Me.BtnAddNewMilk.TabIndex = 130
        Me.BtnAddNewMilk.Text = " प्रकार थप्ने"
        Me.BtnAddNewMilk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnAddNewMilk.UseVisualStyleBackColor = False
        '
        'TxtMilkParticular
        '
        Me.TxtMilkParticular.BackColor = System.Drawing.Color.White
        Me.TxtMilkParticular.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMilkParticular.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMilkParticular.ForeColor = System.Drawing.Color.Blue
        Me.TxtMilkParticular.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMilkParticular.Location = New System.Drawing.Point(225, 78)
        Me.TxtMilkParticular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMilkParticular.Name = "TxtMilkParticular"
        Me.TxtMilkParticular.Size = New System.Drawing.Size(183, 19)
        Me.TxtMilkParticular.TabIndex = 128
        Me.TxtMilkParticular.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(168, 75)
        Me.Label17.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(245, 26)
        Me.Label17.TabIndex = 129
        Me.Label17.Text = "विवरण:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMilkRate
        '
        Me.TxtMilkRate.BackColor = System.Drawing.Color.White
        Me.TxtMilkRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMilkRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMilkRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtMilkRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMilkRate.Location = New System.Drawing.Point(70, 78)
        Me.TxtMilkRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMilkRate.Name = "TxtMilkRate"
        Me.TxtMilkRate.Size = New System.Drawing.Size(67, 19)
        Me.TxtMilkRate.TabIndex = 126
        Me.TxtMilkRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(13, 75)
        Me.Label16.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 26)
        Me.Label16.TabIndex = 127
        Me.Label16.Text = " दर:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMilkSource
        '
        Me.TxtMilkSource.BackColor = System.Drawing.Color.White
        Me.TxtMilkSource.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMilkSource.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMilkSource.ForeColor = System.Drawing.Color.Blue
        Me.TxtMilkSource.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMilkSource.Location = New System.Drawing.Point(70, 38)
        Me.TxtMilkSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMilkSource.Name = "TxtMilkSource"
        Me.TxtMilkSource.Size = New System.Drawing.Size(67, 19)
        Me.TxtMilkSource.TabIndex = 124
        Me.TxtMilkSource.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(13, 34)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 28)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "स्रोत:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmNewMilk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.GrpMilkType)
        Me.Controls.Add(Me.TabShare)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LstDetail)
        Me.Controls.Add(Me.LstAccType)
        Me.Controls.Add(Me.MemPhoto)
        Me.Controls.Add(Me.LstCollCenter)
        Me.Controls.Add(Me.TxtIDNO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CmbAccType)
        Me.Controls.Add(Me.TxtMembIDNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblInfoz)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmNewMilk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "कृषक खाता"
        Me.TabSaving.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabMore.ResumeLayout(False)
        Me.TabShare.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpMilkType.ResumeLayout(False)
        Me.GrpMilkType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
