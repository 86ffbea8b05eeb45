Partial Class FrmUserSetting
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUserSetting))
        Panel1 = New Panel()
        Panel3 = New Panel()
        Label44 = New Label()
        Panel5 = New Panel()
        BtnYouTube = New Button()
        Panel4 = New Panel()
        BtnHlpBook = New Button()
        ButtEncrypt = New Button()
        GrpXbox = New GroupBox()
        CmbUser = New ComboBox()
        txtXpass = New TextBox()
        ButtCheck = New Button()
        lblUserList = New Label()
        txtXuser = New TextBox()
        Label7 = New Label()
        Label14 = New Label()
        lstEmpNo = New ListBox()
        ButtSelfPW = New Button()
        ButtUpdate = New Button()
        ButtDelete = New Button()
        ButtAddNew = New Button()
        ButtExit = New Button()
        TxtPassword = New TextBox()
        Label3 = New Label()
        TxtUserName = New TextBox()
        Label2 = New Label()
        DepAcc = New CheckBox()
        DepReport = New CheckBox()
        DepAmt = New CheckBox()
        DepWdr = New CheckBox()
        DepChk = New CheckBox()
        Label9 = New Label()
        Label10 = New Label()
        LonDis = New CheckBox()
        LonAcc = New CheckBox()
        LonRec = New CheckBox()
        LonReport = New CheckBox()
        LonInv = New CheckBox()
        Label11 = New Label()
        ShrDivident = New CheckBox()
        ShrAcc = New CheckBox()
        ShrWdr = New CheckBox()
        ShrReport = New CheckBox()
        ShrSal = New CheckBox()
        Label12 = New Label()
        RepNormal = New CheckBox()
        RepMainLedg = New CheckBox()
        RepAudit = New CheckBox()
        RepAnu = New CheckBox()
        Label13 = New Label()
        SetSql = New CheckBox()
        SetBasic = New CheckBox()
        SetUser = New CheckBox()
        SetInt = New CheckBox()
        SetSLCode = New CheckBox()
        TxtRePw = New TextBox()
        Label4 = New Label()
        CmbStaff = New ComboBox()
        Label8 = New Label()
        TxtEmpNo = New TextBox()
        OthNewTrans = New CheckBox()
        SpcEditTrans = New CheckBox()
        TxtPWHint = New TextBox()
        Label5 = New Label()
        GrpLevel = New GroupBox()
        AdmPYtrans = New CheckBox()
        DepAdmin = New CheckBox()
        OthMobiTrans = New CheckBox()
        LonAdmin = New CheckBox()
        SpcDelTrans = New CheckBox()
        AdmBrTrans = New CheckBox()
        OthMembAc = New CheckBox()
        ShrShare = New CheckBox()
        OthMFAc = New CheckBox()
        LonSett = New CheckBox()
        OthEmpAc = New CheckBox()
        RepBranch = New CheckBox()
        Label16 = New Label()
        SpcDBMigrate = New CheckBox()
        OthGrpInt = New CheckBox()
        Label15 = New Label()
        AdmBranch = New CheckBox()
        SpcDevlpr = New CheckBox()
        SpcOthTrans = New CheckBox()
        Label6 = New Label()
        AdmEOD = New CheckBox()
        AdmEOY = New CheckBox()
        RepSubLedg = New CheckBox()
        GrpUbox = New GroupBox()
        CmbStat = New ComboBox()
        Label17 = New Label()
        cmbBranch = New ComboBox()
        lblBranch = New Label()
        DepIntUpdate = New CheckBox()
        LonIntUpdate = New CheckBox()
        Panel1.SuspendLayout()
        Panel3.SuspendLayout()
        Panel5.SuspendLayout()
        Panel4.SuspendLayout()
        GrpXbox.SuspendLayout()
        GrpLevel.SuspendLayout()
        GrpUbox.SuspendLayout()
        SuspendLayout()
        ' Panel1
        Panel1.BackColor = Color.WhiteSmoke
        Panel1.Controls.Add(Panel3)
        Panel1.Controls.Add(ButtEncrypt)
        Panel1.Controls.Add(GrpXbox)
        Panel1.Controls.Add(lstEmpNo)
        Panel1.Controls.Add(ButtSelfPW)
        Panel1.Controls.Add(ButtUpdate)
        Panel1.Controls.Add(ButtDelete)
        Panel1.Controls.Add(ButtAddNew)
        Panel1.Controls.Add(ButtExit)
        Panel1.Dock = DockStyle.Right
        Panel1.Location = New Point(746, 0)
        Panel1.Margin = New Padding(3, 4, 3, 4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(238, 561)
        Panel1.TabIndex = 2
        ' Panel3
        Panel3.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        Panel3.BackgroundImageLayout = ImageLayout.Center
        Panel3.Controls.Add(Label44)
        Panel3.Controls.Add(Panel5)
        Panel3.Controls.Add(Panel4)
        Panel3.Dock = DockStyle.Top
        Panel3.Location = New Point(0, 0)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(238, 30)
        Panel3.TabIndex = 178
        ' Label44
        Label44.Dock = DockStyle.Fill
        Label44.Font = New Font("Nirmala UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label44.Location = New Point(30, 0)
        Label44.Name = "Label44"
        Label44.Size = New Size(178, 30)
        Label44.TabIndex = 2
        Label44.Text = "Help"
        Label44.TextAlign = ContentAlignment.MiddleCenter
        ' Panel5
        Panel5.Controls.Add(BtnYouTube)
        Panel5.Dock = DockStyle.Right
        Panel5.Location = New Point(208, 0)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(30, 30)
        Panel5.TabIndex = 1
        ' BtnYouTube
        BtnYouTube.BackgroundImage = CType(resources.GetObject("BtnYouTube.BackgroundImage"), Image)
        BtnYouTube.BackgroundImageLayout = ImageLayout.Stretch
        BtnYouTube.Dock = DockStyle.Fill
        BtnYouTube.ForeColor = Color.Transparent
        BtnYouTube.Location = New Point(0, 0)
        BtnYouTube.Name = "BtnYouTube"
        BtnYouTube.Size = New Size(30, 30)
        BtnYouTube.TabIndex = 81
        BtnYouTube.UseVisualStyleBackColor = True
        ' Panel4
        Panel4.Controls.Add(BtnHlpBook)
        Panel4.Dock = DockStyle.Left
        Panel4.Location = New Point(0, 0)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(30, 30)
        Panel4.TabIndex = 0
        ' BtnHlpBook
        BtnHlpBook.BackgroundImage = CType(resources.GetObject("BtnHlpBook.BackgroundImage"), Image)
        BtnHlpBook.BackgroundImageLayout = ImageLayout.Stretch
        BtnHlpBook.Dock = DockStyle.Fill
        BtnHlpBook.Location = New Point(0, 0)
        BtnHlpBook.Name = "BtnHlpBook"
        BtnHlpBook.Size = New Size(30, 30)
        BtnHlpBook.TabIndex = 82
        BtnHlpBook.UseVisualStyleBackColor = True
        ' ButtEncrypt
        ButtEncrypt.BackColor = Color.White
        ButtEncrypt.FlatAppearance.BorderColor = Color.Green
        ButtEncrypt.FlatAppearance.BorderSize = 2
        ButtEncrypt.FlatStyle = FlatStyle.Flat
        ButtEncrypt.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtEncrypt.Image = CType(resources.GetObject("ButtEncrypt.Image"), Image)
        ButtEncrypt.ImageAlign = ContentAlignment.MiddleLeft
        ButtEncrypt.Location = New Point(10, 372)
        ButtEncrypt.Margin = New Padding(3, 4, 3, 4)
        ButtEncrypt.Name = "ButtEncrypt"
        ButtEncrypt.Size = New Size(216, 35)
        ButtEncrypt.TabIndex = 177
        ButtEncrypt.Text = "सवै युजरको पासवर्ड Encrypt गर्ने"
        ButtEncrypt.TextAlign = ContentAlignment.MiddleRight
        ButtEncrypt.UseVisualStyleBackColor = False
        ButtEncrypt.Visible = False
        ' GrpXbox
        GrpXbox.Controls.Add(CmbUser)
        GrpXbox.Controls.Add(txtXpass)
        GrpXbox.Controls.Add(ButtCheck)
        GrpXbox.Controls.Add(lblUserList)
        GrpXbox.Controls.Add(txtXuser)
        GrpXbox.Controls.Add(Label7)
        GrpXbox.Controls.Add(Label14)
        GrpXbox.Location = New Point(13, 48)
        GrpXbox.Name = "GrpXbox"
        GrpXbox.Size = New Size(212, 182)
        GrpXbox.TabIndex = 0
        GrpXbox.TabStop = False
        GrpXbox.Text = "हाल भैरहेको युजर विवरणः"
        ' CmbUser
        CmbUser.DropDownStyle = ComboBoxStyle.DropDownList
        CmbUser.FormattingEnabled = True
        CmbUser.Location = New Point(102, 31)
        CmbUser.Name = "CmbUser"
        CmbUser.Size = New Size(101, 25)
        CmbUser.TabIndex = 0
        ' txtXpass
        txtXpass.BackColor = Color.White
        txtXpass.BorderStyle = BorderStyle.None
        txtXpass.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtXpass.ForeColor = Color.Blue
        txtXpass.Location = New Point(102, 109)
        txtXpass.Margin = New Padding(3, 4, 3, 4)
        txtXpass.Name = "txtXpass"
        txtXpass.Size = New Size(97, 15)
        txtXpass.TabIndex = 2
        txtXpass.UseSystemPasswordChar = True
        ' ButtCheck
        ButtCheck.BackColor = Color.White
        ButtCheck.FlatAppearance.BorderColor = Color.Green
        ButtCheck.FlatAppearance.BorderSize = 2
        ButtCheck.FlatStyle = FlatStyle.Flat
        ButtCheck.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtCheck.Image = CType(resources.GetObject("ButtCheck.Image"), Image)
        ButtCheck.ImageAlign = ContentAlignment.MiddleLeft
        ButtCheck.Location = New Point(98, 140)
        ButtCheck.Margin = New Padding(3, 4, 3, 4)
        ButtCheck.Name = "ButtCheck"
        ButtCheck.Size = New Size(105, 35)
        ButtCheck.TabIndex = 3
        ButtCheck.Text = "चेक गर्नुहोस"
        ButtCheck.TextAlign = ContentAlignment.MiddleRight
        ButtCheck.UseVisualStyleBackColor = False
        ' lblUserList
        lblUserList.AutoSize = True
        lblUserList.Font = New Font("Nirmala UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblUserList.Location = New Point(8, 33)
        lblUserList.Name = "lblUserList"
        lblUserList.Size = New Size(85, 17)
        lblUserList.TabIndex = 154
        lblUserList.Text = "युजर रोज्नुहोसः"
        ' txtXuser
        txtXuser.BackColor = Color.White
        txtXuser.BorderStyle = BorderStyle.None
        txtXuser.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtXuser.ForeColor = Color.Blue
        txtXuser.Location = New Point(102, 82)
        txtXuser.Margin = New Padding(3, 4, 3, 4)
        txtXuser.Name = "txtXuser"
        txtXuser.Size = New Size(97, 15)
        txtXuser.TabIndex = 1
        ' Label7
        Label7.BackColor = Color.WhiteSmoke
        Label7.BorderStyle = BorderStyle.Fixed3D
        Label7.FlatStyle = FlatStyle.Flat
        Label7.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.Maroon
        Label7.Location = New Point(15, 106)
        Label7.Margin = New Padding(12, 65, 3, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(188, 22)
        Label7.TabIndex = 157
        Label7.Text = "Password:-"
        Label7.TextAlign = ContentAlignment.MiddleLeft
        ' Label14
        Label14.BackColor = Color.WhiteSmoke
        Label14.BorderStyle = BorderStyle.Fixed3D
        Label14.FlatStyle = FlatStyle.Flat
        Label14.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label14.ForeColor = Color.Maroon
        Label14.Location = New Point(15, 76)
        Label14.Margin = New Padding(12, 65, 3, 0)
        Label14.Name = "Label14"
        Label14.Size = New Size(188, 22)
        Label14.TabIndex = 156
        Label14.Text = "Username:-"
        Label14.TextAlign = ContentAlignment.MiddleLeft
        ' lstEmpNo
        lstEmpNo.FormattingEnabled = True
        lstEmpNo.ItemHeight = 17
        lstEmpNo.Location = New Point(13, 241)
        lstEmpNo.Name = "lstEmpNo"
        lstEmpNo.Size = New Size(47, 38)
        lstEmpNo.TabIndex = 176
        lstEmpNo.Visible = False
        ' ButtSelfPW
        ButtSelfPW.BackColor = Color.White
        ButtSelfPW.Enabled = False
        ButtSelfPW.FlatAppearance.BorderColor = Color.Green
        ButtSelfPW.FlatAppearance.BorderSize = 2
        ButtSelfPW.FlatStyle = FlatStyle.Flat
        ButtSelfPW.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtSelfPW.Image = CType(resources.GetObject("ButtSelfPW.Image"), Image)
        ButtSelfPW.ImageAlign = ContentAlignment.MiddleLeft
        ButtSelfPW.Location = New Point(10, 415)
        ButtSelfPW.Margin = New Padding(3, 4, 3, 4)
        ButtSelfPW.Name = "ButtSelfPW"
        ButtSelfPW.Size = New Size(216, 35)
        ButtSelfPW.TabIndex = 1
        ButtSelfPW.Text = "पासवर्ड मात्र सच्याउने"
        ButtSelfPW.TextAlign = ContentAlignment.MiddleRight
        ButtSelfPW.UseVisualStyleBackColor = False
        ' ButtUpdate
        ButtUpdate.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        ButtUpdate.BackColor = Color.White
        ButtUpdate.Enabled = False
        ButtUpdate.FlatAppearance.BorderColor = Color.Green
        ButtUpdate.FlatAppearance.BorderSize = 2
        ButtUpdate.FlatStyle = FlatStyle.Flat
        ButtUpdate.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtUpdate.Image = CType(resources.GetObject("ButtUpdate.Image"), Image)
        ButtUpdate.ImageAlign = ContentAlignment.MiddleLeft
        ButtUpdate.Location = New Point(121, 470)
        ButtUpdate.Margin = New Padding(3, 4, 3, 4)
        ButtUpdate.Name = "ButtUpdate"
        ButtUpdate.Size = New Size(105, 35)
        ButtUpdate.TabIndex = 3
        ButtUpdate.Text = "सच्याउने"
        ButtUpdate.TextAlign = ContentAlignment.MiddleRight
        ButtUpdate.UseVisualStyleBackColor = False
        ' ButtDelete
        ButtDelete.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        ButtDelete.BackColor = Color.White
        ButtDelete.Enabled = False
        ButtDelete.FlatAppearance.BorderColor = Color.Green
        ButtDelete.FlatAppearance.BorderSize = 2
        ButtDelete.FlatStyle = FlatStyle.Flat
        ButtDelete.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtDelete.Image = CType(resources.GetObject("ButtDelete.Image"), Image)
        ButtDelete.ImageAlign = ContentAlignment.MiddleLeft
        ButtDelete.Location = New Point(10, 514)
        ButtDelete.Margin = New Padding(3, 4, 3, 4)
        ButtDelete.Name = "ButtDelete"
        ButtDelete.Size = New Size(105, 35)
        ButtDelete.TabIndex = 4
        ButtDelete.Text = "हटाउने"
        ButtDelete.TextAlign = ContentAlignment.MiddleRight
        ButtDelete.UseVisualStyleBackColor = False
        ' ButtAddNew
        ButtAddNew.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        ButtAddNew.BackColor = Color.White
        ButtAddNew.Enabled = False
        ButtAddNew.FlatAppearance.BorderColor = Color.Green
        ButtAddNew.FlatAppearance.BorderSize = 2
        ButtAddNew.FlatStyle = FlatStyle.Flat
        ButtAddNew.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtAddNew.Image = CType(resources.GetObject("ButtAddNew.Image"), Image)
        ButtAddNew.ImageAlign = ContentAlignment.MiddleLeft
        ButtAddNew.Location = New Point(10, 471)
        ButtAddNew.Margin = New Padding(3, 4, 3, 4)
        ButtAddNew.Name = "ButtAddNew"
        ButtAddNew.Size = New Size(105, 35)
        ButtAddNew.TabIndex = 2
        ButtAddNew.Text = "नयाँ थप गर्ने"
        ButtAddNew.TextAlign = ContentAlignment.MiddleRight
        ButtAddNew.UseVisualStyleBackColor = False
        ' ButtExit
        ButtExit.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        ButtExit.BackColor = Color.White
        ButtExit.DialogResult = DialogResult.Cancel
        ButtExit.FlatAppearance.BorderColor = Color.FromArgb(CByte(192), CByte(64), CByte(0))
        ButtExit.FlatAppearance.BorderSize = 2
        ButtExit.FlatStyle = FlatStyle.Flat
        ButtExit.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ButtExit.Image = CType(resources.GetObject("ButtExit.Image"), Image)
        ButtExit.ImageAlign = ContentAlignment.MiddleLeft
        ButtExit.Location = New Point(121, 513)
        ButtExit.Margin = New Padding(3, 4, 3, 4)
        ButtExit.Name = "ButtExit"
        ButtExit.Size = New Size(105, 35)
        ButtExit.TabIndex = 5
        ButtExit.Text = "बन्द गर्ने"
        ButtExit.TextAlign = ContentAlignment.MiddleRight
        ButtExit.UseVisualStyleBackColor = False
        ' TxtPassword
        TxtPassword.BackColor = Color.White
        TxtPassword.BorderStyle = BorderStyle.None
        TxtPassword.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtPassword.ForeColor = Color.Blue
        TxtPassword.Location = New Point(402, 35)
        TxtPassword.Margin = New Padding(3, 4, 3, 4)
        TxtPassword.Name = "TxtPassword"
        TxtPassword.Size = New Size(140, 15)
        TxtPassword.TabIndex = 1
        TxtPassword.UseSystemPasswordChar = True
        ' Label3
        Label3.BackColor = Color.WhiteSmoke
        Label3.BorderStyle = BorderStyle.Fixed3D
        Label3.FlatStyle = FlatStyle.Flat
        Label3.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.Maroon
        Label3.Location = New Point(293, 32)
        Label3.Margin = New Padding(12, 65, 3, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(253, 22)
        Label3.TabIndex = 153
        Label3.Text = "Password:-"
        Label3.TextAlign = ContentAlignment.MiddleLeft
        ' TxtUserName
        TxtUserName.BackColor = Color.White
        TxtUserName.BorderStyle = BorderStyle.None
        TxtUserName.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtUserName.ForeColor = Color.Blue
        TxtUserName.Location = New Point(121, 36)
        TxtUserName.Margin = New Padding(3, 4, 3, 4)
        TxtUserName.Name = "TxtUserName"
        TxtUserName.Size = New Size(116, 15)
        TxtUserName.TabIndex = 0
        ' Label2
        Label2.BackColor = Color.WhiteSmoke
        Label2.BorderStyle = BorderStyle.Fixed3D
        Label2.FlatStyle = FlatStyle.Flat
        Label2.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.Maroon
        Label2.Location = New Point(11, 32)
        Label2.Margin = New Padding(12, 65, 3, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(230, 22)
        Label2.TabIndex = 149
        Label2.Text = "Username:-"
        Label2.TextAlign = ContentAlignment.MiddleLeft
        ' DepAcc
        DepAcc.AutoSize = True
        DepAcc.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepAcc.Location = New Point(11, 47)
        DepAcc.Margin = New Padding(3, 4, 3, 4)
        DepAcc.Name = "DepAcc"
        DepAcc.Size = New Size(131, 21)
        DepAcc.TabIndex = 0
        DepAcc.Text = "खाता खोल्ने/सच्याउने"
        DepAcc.UseVisualStyleBackColor = True
        ' DepReport
        DepReport.AutoSize = True
        DepReport.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepReport.Location = New Point(11, 68)
        DepReport.Margin = New Padding(3, 4, 3, 4)
        DepReport.Name = "DepReport"
        DepReport.Size = New Size(122, 21)
        DepReport.TabIndex = 1
        DepReport.Text = "निक्षेप प्रतिवेदन हेर्ने"
        DepReport.UseVisualStyleBackColor = True
        ' DepAmt
        DepAmt.AutoSize = True
        DepAmt.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepAmt.Location = New Point(11, 89)
        DepAmt.Margin = New Padding(3, 4, 3, 4)
        DepAmt.Name = "DepAmt"
        DepAmt.Size = New Size(105, 21)
        DepAmt.TabIndex = 2
        DepAmt.Text = "निक्षेप जम्मा गर्ने"
        DepAmt.UseVisualStyleBackColor = True
        ' DepWdr
        DepWdr.AutoSize = True
        DepWdr.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepWdr.Location = New Point(11, 110)
        DepWdr.Margin = New Padding(3, 4, 3, 4)
        DepWdr.Name = "DepWdr"
        DepWdr.Size = New Size(105, 21)
        DepWdr.TabIndex = 3
        DepWdr.Text = "निक्षेप फिर्ता गर्ने"
        DepWdr.UseVisualStyleBackColor = True
        ' DepChk
        DepChk.AutoSize = True
        DepChk.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepChk.Location = New Point(11, 131)
        DepChk.Margin = New Padding(3, 4, 3, 4)
        DepChk.Name = "DepChk"
        DepChk.Size = New Size(105, 21)
        DepChk.TabIndex = 4
        DepChk.Text = "चेकबुक वितरण"
        DepChk.UseVisualStyleBackColor = True
        ' Label9
        Label9.AutoSize = True
        Label9.Cursor = Cursors.Hand
        Label9.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label9.ForeColor = Color.Blue
        Label9.Location = New Point(11, 27)
        Label9.Name = "Label9"
        Label9.Size = New Size(138, 17)
        Label9.TabIndex = 8
        Label9.Text = "निक्षेप कारोवारमा अधिकार"
        ' Label10
        Label10.AutoSize = True
        Label10.Cursor = Cursors.Hand
        Label10.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label10.ForeColor = Color.Blue
        Label10.Location = New Point(190, 27)
        Label10.Name = "Label10"
        Label10.Size = New Size(132, 17)
        Label10.TabIndex = 14
        Label10.Text = "ऋण कारोवारमा अधिकार"
        ' LonDis
        LonDis.AutoSize = True
        LonDis.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonDis.Location = New Point(190, 131)
        LonDis.Margin = New Padding(3, 4, 3, 4)
        LonDis.Name = "LonDis"
        LonDis.Size = New Size(112, 21)
        LonDis.TabIndex = 15
        LonDis.Text = "व्याज/हर्जाना छुट"
        LonDis.UseVisualStyleBackColor = True
        ' LonAcc
        LonAcc.AutoSize = True
        LonAcc.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonAcc.Location = New Point(190, 47)
        LonAcc.Margin = New Padding(3, 4, 3, 4)
        LonAcc.Name = "LonAcc"
        LonAcc.Size = New Size(131, 21)
        LonAcc.TabIndex = 11
        LonAcc.Text = "खाता खोल्ने/सच्याउने"
        LonAcc.UseVisualStyleBackColor = True
        ' LonRec
        LonRec.AutoSize = True
        LonRec.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonRec.Location = New Point(190, 110)
        LonRec.Margin = New Padding(3, 4, 3, 4)
        LonRec.Name = "LonRec"
        LonRec.Size = New Size(153, 21)
        LonRec.TabIndex = 14
        LonRec.Text = "ऋण/व्याज/हर्जाना असुली"
        LonRec.UseVisualStyleBackColor = True
        ' LonReport
        LonReport.AutoSize = True
        LonReport.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonReport.Location = New Point(190, 68)
        LonReport.Margin = New Padding(3, 4, 3, 4)
        LonReport.Name = "LonReport"
        LonReport.Size = New Size(116, 21)
        LonReport.TabIndex = 12
        LonReport.Text = "ऋण प्रतिवेदन हेर्ने"
        LonReport.UseVisualStyleBackColor = True
        ' LonInv
        LonInv.AutoSize = True
        LonInv.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonInv.Location = New Point(190, 89)
        LonInv.Margin = New Padding(3, 4, 3, 4)
        LonInv.Name = "LonInv"
        LonInv.Size = New Size(104, 21)
        LonInv.TabIndex = 13
        LonInv.Text = "ऋण लगानी गर्ने"
        LonInv.UseVisualStyleBackColor = True
        ' Label11
        Label11.AutoSize = True
        Label11.Cursor = Cursors.Hand
        Label11.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label11.ForeColor = Color.Blue
        Label11.Location = New Point(386, 27)
        Label11.Name = "Label11"
        Label11.Size = New Size(134, 17)
        Label11.TabIndex = 20
        Label11.Text = "शेयर कारोवारमा अधिकार"
        ' ShrDivident
        ShrDivident.AutoSize = True
        ShrDivident.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ShrDivident.Location = New Point(386, 131)
        ShrDivident.Margin = New Padding(3, 4, 3, 4)
        ShrDivident.Name = "ShrDivident"
        ShrDivident.Size = New Size(112, 21)
        ShrDivident.TabIndex = 26
        ShrDivident.Text = "शेयर लाभांश दिने"
        ShrDivident.UseVisualStyleBackColor = True
        ' ShrAcc
        ShrAcc.AutoSize = True
        ShrAcc.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ShrAcc.Location = New Point(386, 47)
        ShrAcc.Margin = New Padding(3, 4, 3, 4)
        ShrAcc.Name = "ShrAcc"
        ShrAcc.Size = New Size(131, 21)
        ShrAcc.TabIndex = 22
        ShrAcc.Text = "खाता खोल्ने/सच्याउने"
        ShrAcc.UseVisualStyleBackColor = True
        ' ShrWdr
        ShrWdr.AutoSize = True
        ShrWdr.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ShrWdr.Location = New Point(386, 110)
        ShrWdr.Margin = New Padding(3, 4, 3, 4)
        ShrWdr.Name = "ShrWdr"
        ShrWdr.Size = New Size(101, 21)
        ShrWdr.TabIndex = 25
        ShrWdr.Text = "शेयर फिर्ता गर्ने"
        ShrWdr.UseVisualStyleBackColor = True
        ' ShrReport
        ShrReport.AutoSize = True
        ShrReport.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ShrReport.Location = New Point(386, 68)
        ShrReport.Margin = New Padding(3, 4, 3, 4)
        ShrReport.Name = "ShrReport"
        ShrReport.Size = New Size(118, 21)
        ShrReport.TabIndex = 23
        ShrReport.Text = "शेयर प्रतिवेदन हेर्ने"
        ShrReport.UseVisualStyleBackColor = True
        ' ShrSal
        ShrSal.AutoSize = True
        ShrSal.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ShrSal.Location = New Point(386, 89)
        ShrSal.Margin = New Padding(3, 4, 3, 4)
        ShrSal.Name = "ShrSal"
        ShrSal.Size = New Size(100, 21)
        ShrSal.TabIndex = 24
        ShrSal.Text = "शेयर विक्री गर्ने"
        ShrSal.UseVisualStyleBackColor = True
        ' Label12
        Label12.AutoSize = True
        Label12.Cursor = Cursors.Hand
        Label12.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label12.ForeColor = Color.Blue
        Label12.Location = New Point(11, 235)
        Label12.Name = "Label12"
        Label12.Size = New Size(117, 17)
        Label12.TabIndex = 26
        Label12.Text = "प्रतिवेदन हेर्ने अधिकार"
        ' RepNormal
        RepNormal.AutoSize = True
        RepNormal.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RepNormal.Location = New Point(11, 254)
        RepNormal.Margin = New Padding(3, 4, 3, 4)
        RepNormal.Name = "RepNormal"
        RepNormal.Size = New Size(130, 21)
        RepNormal.TabIndex = 5
        RepNormal.Text = "सामान्य प्रतिवेदन हेर्ने"
        RepNormal.UseVisualStyleBackColor = True
        ' RepMainLedg
        RepMainLedg.AutoSize = True
        RepMainLedg.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RepMainLedg.Location = New Point(11, 317)
        RepMainLedg.Margin = New Padding(3, 4, 3, 4)
        RepMainLedg.Name = "RepMainLedg"
        RepMainLedg.Size = New Size(145, 21)
        RepMainLedg.TabIndex = 8
        RepMainLedg.Text = "चारखाता (मूलखाता) हेर्ने"
        RepMainLedg.UseVisualStyleBackColor = True
        ' RepAudit
        RepAudit.AutoSize = True
        RepAudit.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RepAudit.Location = New Point(11, 275)
        RepAudit.Margin = New Padding(3, 4, 3, 4)
        RepAudit.Name = "RepAudit"
        RepAudit.Size = New Size(125, 21)
        RepAudit.TabIndex = 6
        RepAudit.Text = "अडिट प्रतिवेदन हेर्ने"
        RepAudit.UseVisualStyleBackColor = True
        ' RepAnu
        RepAnu.AutoSize = True
        RepAnu.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RepAnu.Location = New Point(11, 296)
        RepAnu.Margin = New Padding(3, 4, 3, 4)
        RepAnu.Name = "RepAnu"
        RepAnu.Size = New Size(138, 21)
        RepAnu.TabIndex = 7
        RepAnu.Text = "अनुगमन प्रतिवेदन हेर्ने"
        RepAnu.UseVisualStyleBackColor = True
        ' Label13
        Label13.AutoSize = True
        Label13.Cursor = Cursors.Hand
        Label13.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label13.ForeColor = Color.Blue
        Label13.Location = New Point(190, 235)
        Label13.Name = "Label13"
        Label13.Size = New Size(131, 17)
        Label13.TabIndex = 32
        Label13.Text = "सेटीङ्ग सच्याउने अधिकार"
        ' SetSql
        SetSql.AutoSize = True
        SetSql.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SetSql.Location = New Point(190, 338)
        SetSql.Margin = New Padding(3, 4, 3, 4)
        SetSql.Name = "SetSql"
        SetSql.Size = New Size(115, 21)
        SetSql.TabIndex = 21
        SetSql.Text = "कोडको प्रयोग गर्न"
        SetSql.UseVisualStyleBackColor = True
        ' SetBasic
        SetBasic.AutoSize = True
        SetBasic.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SetBasic.Location = New Point(190, 254)
        SetBasic.Margin = New Padding(3, 4, 3, 4)
        SetBasic.Name = "SetBasic"
        SetBasic.Size = New Size(110, 21)
        SetBasic.TabIndex = 17
        SetBasic.Text = "आधारभुत सेटिङ्ग"
        SetBasic.UseVisualStyleBackColor = True
        ' SetUser
        SetUser.AutoSize = True
        SetUser.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SetUser.Location = New Point(190, 317)
        SetUser.Margin = New Padding(3, 4, 3, 4)
        SetUser.Name = "SetUser"
        SetUser.Size = New Size(134, 21)
        SetUser.TabIndex = 20
        SetUser.Text = "प्रयोगकर्ता व्यवस्थापन"
        SetUser.UseVisualStyleBackColor = True
        ' SetInt
        SetInt.AutoSize = True
        SetInt.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SetInt.Location = New Point(190, 275)
        SetInt.Margin = New Padding(3, 4, 3, 4)
        SetInt.Name = "SetInt"
        SetInt.Size = New Size(112, 21)
        SetInt.TabIndex = 18
        SetInt.Text = "व्याजदर परिवर्तन"
        SetInt.UseVisualStyleBackColor = True
        ' SetSLCode
        SetSLCode.AutoSize = True
        SetSLCode.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SetSLCode.Location = New Point(190, 296)
        SetSLCode.Margin = New Padding(3, 4, 3, 4)
        SetSLCode.Name = "SetSLCode"
        SetSLCode.Size = New Size(153, 21)
        SetSLCode.TabIndex = 19
        SetSLCode.Text = "सहायक खाता व्यवस्थापन"
        SetSLCode.UseVisualStyleBackColor = True
        ' TxtRePw
        TxtRePw.BackColor = Color.White
        TxtRePw.BorderStyle = BorderStyle.None
        TxtRePw.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtRePw.ForeColor = Color.Blue
        TxtRePw.Location = New Point(402, 64)
        TxtRePw.Margin = New Padding(3, 4, 3, 4)
        TxtRePw.Name = "TxtRePw"
        TxtRePw.Size = New Size(140, 15)
        TxtRePw.TabIndex = 3
        TxtRePw.UseSystemPasswordChar = True
        ' Label4
        Label4.BackColor = Color.WhiteSmoke
        Label4.BorderStyle = BorderStyle.Fixed3D
        Label4.FlatStyle = FlatStyle.Flat
        Label4.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = Color.Maroon
        Label4.Location = New Point(293, 61)
        Label4.Margin = New Padding(12, 65, 3, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(253, 22)
        Label4.TabIndex = 156
        Label4.Text = "Re-Password:-"
        Label4.TextAlign = ContentAlignment.MiddleLeft
        ' CmbStaff
        CmbStaff.BackColor = Color.White
        CmbStaff.Font = New Font("Soldavo", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CmbStaff.FormattingEnabled = True
        CmbStaff.Location = New Point(293, 98)
        CmbStaff.Margin = New Padding(3, 4, 3, 4)
        CmbStaff.Name = "CmbStaff"
        CmbStaff.Size = New Size(253, 26)
        CmbStaff.TabIndex = 5
        ' Label8
        Label8.BackColor = Color.WhiteSmoke
        Label8.BorderStyle = BorderStyle.Fixed3D
        Label8.FlatStyle = FlatStyle.Flat
        Label8.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = Color.Maroon
        Label8.Location = New Point(11, 99)
        Label8.Margin = New Padding(12, 65, 3, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(230, 25)
        Label8.TabIndex = 166
        Label8.Text = "कर्मचारी स.खा.नं."
        Label8.TextAlign = ContentAlignment.MiddleLeft
        ' TxtEmpNo
        TxtEmpNo.BackColor = Color.White
        TxtEmpNo.BorderStyle = BorderStyle.None
        TxtEmpNo.Font = New Font("Soldavo", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtEmpNo.ForeColor = Color.Blue
        TxtEmpNo.Location = New Point(121, 103)
        TxtEmpNo.Margin = New Padding(3, 4, 3, 4)
        TxtEmpNo.Name = "TxtEmpNo"
        TxtEmpNo.ReadOnly = True
        TxtEmpNo.Size = New Size(116, 19)
        TxtEmpNo.TabIndex = 4
        ' OthNewTrans
        OthNewTrans.AutoSize = True
        OthNewTrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OthNewTrans.Location = New Point(386, 338)
        OthNewTrans.Margin = New Padding(3, 4, 3, 4)
        OthNewTrans.Name = "OthNewTrans"
        OthNewTrans.Size = New Size(110, 21)
        OthNewTrans.TabIndex = 32
        OthNewTrans.Text = "नयाँ कारोवार गर्न"
        OthNewTrans.UseVisualStyleBackColor = True
        ' SpcEditTrans
        SpcEditTrans.AutoSize = True
        SpcEditTrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SpcEditTrans.Location = New Point(560, 297)
        SpcEditTrans.Margin = New Padding(3, 4, 3, 4)
        SpcEditTrans.Name = "SpcEditTrans"
        SpcEditTrans.Size = New Size(113, 21)
        SpcEditTrans.TabIndex = 38
        SpcEditTrans.Text = "कारोवार सच्याउन"
        SpcEditTrans.UseVisualStyleBackColor = True
        ' TxtPWHint
        TxtPWHint.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        TxtPWHint.AutoCompleteMode = AutoCompleteMode.Append
        TxtPWHint.AutoCompleteSource = AutoCompleteSource.CustomSource
        TxtPWHint.BackColor = Color.White
        TxtPWHint.BorderStyle = BorderStyle.None
        TxtPWHint.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtPWHint.ForeColor = Color.Blue
        TxtPWHint.Location = New Point(121, 65)
        TxtPWHint.Margin = New Padding(3, 4, 3, 4)
        TxtPWHint.Name = "TxtPWHint"
        TxtPWHint.Size = New Size(116, 15)
        TxtPWHint.TabIndex = 2
        ' Label5
        Label5.BackColor = Color.WhiteSmoke
        Label5.BorderStyle = BorderStyle.Fixed3D
        Label5.FlatStyle = FlatStyle.Flat
        Label5.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = Color.Maroon
        Label5.Location = New Point(11, 61)
        Label5.Margin = New Padding(12, 65, 3, 0)
        Label5.Name = "Label5"
        Label5.Size = New Size(230, 22)
        Label5.TabIndex = 175
        Label5.Text = "Password Hint:-"
        Label5.TextAlign = ContentAlignment.MiddleLeft
        ' GrpLevel
        GrpLevel.Controls.Add(LonIntUpdate)
        GrpLevel.Controls.Add(DepIntUpdate)
        GrpLevel.Controls.Add(AdmPYtrans)
        GrpLevel.Controls.Add(DepAdmin)
        GrpLevel.Controls.Add(OthMobiTrans)
        GrpLevel.Controls.Add(LonAdmin)
        GrpLevel.Controls.Add(SpcDelTrans)
        GrpLevel.Controls.Add(AdmBrTrans)
        GrpLevel.Controls.Add(OthMembAc)
        GrpLevel.Controls.Add(ShrShare)
        GrpLevel.Controls.Add(OthMFAc)
        GrpLevel.Controls.Add(LonSett)
        GrpLevel.Controls.Add(OthEmpAc)
        GrpLevel.Controls.Add(RepBranch)
        GrpLevel.Controls.Add(Label16)
        GrpLevel.Controls.Add(SpcDBMigrate)
        GrpLevel.Controls.Add(OthGrpInt)
        GrpLevel.Controls.Add(Label15)
        GrpLevel.Controls.Add(AdmBranch)
        GrpLevel.Controls.Add(SpcDevlpr)
        GrpLevel.Controls.Add(SpcOthTrans)
        GrpLevel.Controls.Add(Label6)
        GrpLevel.Controls.Add(AdmEOD)
        GrpLevel.Controls.Add(AdmEOY)
        GrpLevel.Controls.Add(RepSubLedg)
        GrpLevel.Controls.Add(Label9)
        GrpLevel.Controls.Add(DepAmt)
        GrpLevel.Controls.Add(DepReport)
        GrpLevel.Controls.Add(DepWdr)
        GrpLevel.Controls.Add(DepAcc)
        GrpLevel.Controls.Add(SpcEditTrans)
        GrpLevel.Controls.Add(DepChk)
        GrpLevel.Controls.Add(OthNewTrans)
        GrpLevel.Controls.Add(LonInv)
        GrpLevel.Controls.Add(LonReport)
        GrpLevel.Controls.Add(LonRec)
        GrpLevel.Controls.Add(LonAcc)
        GrpLevel.Controls.Add(LonDis)
        GrpLevel.Controls.Add(Label10)
        GrpLevel.Controls.Add(ShrSal)
        GrpLevel.Controls.Add(ShrReport)
        GrpLevel.Controls.Add(Label13)
        GrpLevel.Controls.Add(ShrWdr)
        GrpLevel.Controls.Add(ShrAcc)
        GrpLevel.Controls.Add(SetSql)
        GrpLevel.Controls.Add(ShrDivident)
        GrpLevel.Controls.Add(Label11)
        GrpLevel.Controls.Add(SetBasic)
        GrpLevel.Controls.Add(Label12)
        GrpLevel.Controls.Add(RepAnu)
        GrpLevel.Controls.Add(SetUser)
        GrpLevel.Controls.Add(RepAudit)
        GrpLevel.Controls.Add(SetInt)
        GrpLevel.Controls.Add(RepMainLedg)
        GrpLevel.Controls.Add(SetSLCode)
        GrpLevel.Controls.Add(RepNormal)
        GrpLevel.Font = New Font("Nirmala UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GrpLevel.Location = New Point(12, 159)
        GrpLevel.Margin = New Padding(3, 4, 3, 4)
        GrpLevel.Name = "GrpLevel"
        GrpLevel.Padding = New Padding(3, 4, 3, 4)
        GrpLevel.Size = New Size(725, 389)
        GrpLevel.TabIndex = 1
        GrpLevel.TabStop = False
        GrpLevel.Text = "अधिकारहरु छनौट गर्नुहोस ।"
        ' AdmPYtrans
        AdmPYtrans.AutoSize = True
        AdmPYtrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AdmPYtrans.Location = New Point(560, 131)
        AdmPYtrans.Margin = New Padding(3, 4, 3, 4)
        AdmPYtrans.Name = "AdmPYtrans"
        AdmPYtrans.Size = New Size(117, 21)
        AdmPYtrans.TabIndex = 187
        AdmPYtrans.Text = "गतवर्षको कारोवार"
        AdmPYtrans.UseVisualStyleBackColor = True
        ' DepAdmin
        DepAdmin.AutoSize = True
        DepAdmin.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepAdmin.Location = New Point(11, 152)
        DepAdmin.Margin = New Padding(3, 4, 3, 4)
        DepAdmin.Name = "DepAdmin"
        DepAdmin.Size = New Size(97, 21)
        DepAdmin.TabIndex = 186
        DepAdmin.Text = "निक्षेप प्रशासन"
        DepAdmin.UseVisualStyleBackColor = True
        ' OthMobiTrans
        OthMobiTrans.AutoSize = True
        OthMobiTrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OthMobiTrans.Location = New Point(386, 359)
        OthMobiTrans.Margin = New Padding(3, 4, 3, 4)
        OthMobiTrans.Name = "OthMobiTrans"
        OthMobiTrans.Size = New Size(133, 21)
        OthMobiTrans.TabIndex = 185
        OthMobiTrans.Text = "मोवाईल कारोवार पोष्ट"
        OthMobiTrans.UseVisualStyleBackColor = True
        ' LonAdmin
        LonAdmin.AutoSize = True
        LonAdmin.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonAdmin.Location = New Point(190, 173)
        LonAdmin.Margin = New Padding(3, 4, 3, 4)
        LonAdmin.Name = "LonAdmin"
        LonAdmin.Size = New Size(91, 21)
        LonAdmin.TabIndex = 184
        LonAdmin.Text = "ऋण प्रशासन"
        LonAdmin.UseVisualStyleBackColor = True
        ' SpcDelTrans
        SpcDelTrans.AutoSize = True
        SpcDelTrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        SpcDelTrans.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        SpcDelTrans.Location = New Point(560, 317)
        SpcDelTrans.Margin = New Padding(3, 4, 3, 4)
        SpcDelTrans.Name = "SpcDelTrans"
        SpcDelTrans.Size = New Size(115, 21)
        SpcDelTrans.TabIndex = 183
        SpcDelTrans.Text = "कारोवार हटाउन"
        SpcDelTrans.UseVisualStyleBackColor = True
        ' AdmBrTrans
        AdmBrTrans.AutoSize = True
        AdmBrTrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AdmBrTrans.Location = New Point(560, 110)
        AdmBrTrans.Margin = New Padding(3, 4, 3, 4)
        AdmBrTrans.Name = "AdmBrTrans"
        AdmBrTrans.Size = New Size(127, 21)
        AdmBrTrans.TabIndex = 182
        AdmBrTrans.Text = "अन्तरशाखा कारोवार"
        AdmBrTrans.UseVisualStyleBackColor = True
        ' OthMembAc
        OthMembAc.AutoSize = True
        OthMembAc.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OthMembAc.Location = New Point(386, 254)
        OthMembAc.Margin = New Padding(3, 4, 3, 4)
        OthMembAc.Name = "OthMembAc"
        OthMembAc.Size = New Size(98, 21)
        OthMembAc.TabIndex = 28
        OthMembAc.Text = "सदस्यता खाता"
        OthMembAc.UseVisualStyleBackColor = True
        ' ShrShare
        ShrShare.AutoSize = True
        ShrShare.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ShrShare.Location = New Point(386, 152)
        ShrShare.Margin = New Padding(3, 4, 3, 4)
        ShrShare.Name = "ShrShare"
        ShrShare.Size = New Size(93, 21)
        ShrShare.TabIndex = 27
        ShrShare.Text = "शेयर प्रशासन"
        ShrShare.UseVisualStyleBackColor = True
        ' OthMFAc
        OthMFAc.AutoSize = True
        OthMFAc.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OthMFAc.Location = New Point(386, 275)
        OthMFAc.Margin = New Padding(3, 4, 3, 4)
        OthMFAc.Name = "OthMFAc"
        OthMFAc.Size = New Size(93, 21)
        OthMFAc.TabIndex = 29
        OthMFAc.Text = "लघुवित्त खाता"
        OthMFAc.UseVisualStyleBackColor = True
        ' LonSett
        LonSett.AutoSize = True
        LonSett.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonSett.Location = New Point(190, 152)
        LonSett.Margin = New Padding(3, 4, 3, 4)
        LonSett.Name = "LonSett"
        LonSett.Size = New Size(134, 21)
        LonSett.TabIndex = 16
        LonSett.Text = "ऋणको हर्जाना सेटीङ्ग"
        LonSett.UseVisualStyleBackColor = True
        ' OthEmpAc
        OthEmpAc.AutoSize = True
        OthEmpAc.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OthEmpAc.Location = New Point(386, 296)
        OthEmpAc.Margin = New Padding(3, 4, 3, 4)
        OthEmpAc.Name = "OthEmpAc"
        OthEmpAc.Size = New Size(97, 21)
        OthEmpAc.TabIndex = 30
        OthEmpAc.Text = "कर्मचारी खाता"
        OthEmpAc.UseVisualStyleBackColor = True
        ' RepBranch
        RepBranch.AutoSize = True
        RepBranch.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RepBranch.Location = New Point(11, 359)
        RepBranch.Margin = New Padding(3, 4, 3, 4)
        RepBranch.Name = "RepBranch"
        RepBranch.Size = New Size(130, 21)
        RepBranch.TabIndex = 10
        RepBranch.Text = "अन्य शाखाको अडिट"
        RepBranch.UseVisualStyleBackColor = True
        ' Label16
        Label16.AutoSize = True
        Label16.Cursor = Cursors.Hand
        Label16.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label16.ForeColor = Color.Blue
        Label16.Location = New Point(560, 26)
        Label16.Name = "Label16"
        Label16.Size = New Size(106, 17)
        Label16.TabIndex = 181
        Label16.Text = "प्रशासनिक अधिकार"
        ' SpcDBMigrate
        SpcDBMigrate.AutoSize = True
        SpcDBMigrate.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SpcDBMigrate.Location = New Point(560, 255)
        SpcDBMigrate.Margin = New Padding(3, 4, 3, 4)
        SpcDBMigrate.Name = "SpcDBMigrate"
        SpcDBMigrate.Size = New Size(98, 21)
        SpcDBMigrate.TabIndex = 36
        SpcDBMigrate.Text = "डाटा माईग्रेसन"
        SpcDBMigrate.UseVisualStyleBackColor = True
        ' OthGrpInt
        OthGrpInt.AutoSize = True
        OthGrpInt.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OthGrpInt.Location = New Point(386, 317)
        OthGrpInt.Margin = New Padding(3, 4, 3, 4)
        OthGrpInt.Name = "OthGrpInt"
        OthGrpInt.Size = New Size(115, 21)
        OthGrpInt.TabIndex = 31
        OthGrpInt.Text = "एकमुष्ठ व्याज पोष्ट"
        OthGrpInt.UseVisualStyleBackColor = True
        ' Label15
        Label15.AutoSize = True
        Label15.Cursor = Cursors.Hand
        Label15.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = Color.Blue
        Label15.Location = New Point(560, 234)
        Label15.Name = "Label15"
        Label15.Size = New Size(83, 17)
        Label15.TabIndex = 178
        Label15.Text = "विशेष अधिकार"
        ' AdmBranch
        AdmBranch.AutoSize = True
        AdmBranch.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AdmBranch.Location = New Point(560, 89)
        AdmBranch.Margin = New Padding(3, 4, 3, 4)
        AdmBranch.Name = "AdmBranch"
        AdmBranch.Size = New Size(112, 21)
        AdmBranch.TabIndex = 35
        AdmBranch.Text = "अन्तरशाखा खाता"
        AdmBranch.UseVisualStyleBackColor = True
        ' SpcDevlpr
        SpcDevlpr.AutoSize = True
        SpcDevlpr.Enabled = False
        SpcDevlpr.Font = New Font("Nirmala UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        SpcDevlpr.ForeColor = Color.Red
        SpcDevlpr.Location = New Point(560, 338)
        SpcDevlpr.Margin = New Padding(3, 4, 3, 4)
        SpcDevlpr.Name = "SpcDevlpr"
        SpcDevlpr.Size = New Size(90, 21)
        SpcDevlpr.TabIndex = 39
        SpcDevlpr.Text = "Developer"
        SpcDevlpr.UseVisualStyleBackColor = True
        ' SpcOthTrans
        SpcOthTrans.AutoSize = True
        SpcOthTrans.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SpcOthTrans.Location = New Point(560, 276)
        SpcOthTrans.Margin = New Padding(3, 4, 3, 4)
        SpcOthTrans.Name = "SpcOthTrans"
        SpcOthTrans.Size = New Size(102, 21)
        SpcOthTrans.TabIndex = 37
        SpcOthTrans.Text = "विभिन्न कारोवार"
        SpcOthTrans.UseVisualStyleBackColor = True
        ' Label6
        Label6.AutoSize = True
        Label6.Cursor = Cursors.Hand
        Label6.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = Color.Blue
        Label6.Location = New Point(386, 235)
        Label6.Name = "Label6"
        Label6.Size = New Size(77, 17)
        Label6.TabIndex = 175
        Label6.Text = "अन्य अधिकार"
        ' AdmEOD
        AdmEOD.AutoSize = True
        AdmEOD.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AdmEOD.Location = New Point(560, 47)
        AdmEOD.Margin = New Padding(3, 4, 3, 4)
        AdmEOD.Name = "AdmEOD"
        AdmEOD.Size = New Size(109, 21)
        AdmEOD.TabIndex = 33
        AdmEOD.Text = "दैनिक खातावन्दी"
        AdmEOD.UseVisualStyleBackColor = True
        ' AdmEOY
        AdmEOY.AutoSize = True
        AdmEOY.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AdmEOY.Location = New Point(560, 68)
        AdmEOY.Margin = New Padding(3, 4, 3, 4)
        AdmEOY.Name = "AdmEOY"
        AdmEOY.Size = New Size(112, 21)
        AdmEOY.TabIndex = 34
        AdmEOY.Text = "वार्षिक खातावन्दी"
        AdmEOY.UseVisualStyleBackColor = True
        ' RepSubLedg
        RepSubLedg.AutoSize = True
        RepSubLedg.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RepSubLedg.Location = New Point(11, 338)
        RepSubLedg.Margin = New Padding(3, 4, 3, 4)
        RepSubLedg.Name = "RepSubLedg"
        RepSubLedg.Size = New Size(115, 21)
        RepSubLedg.TabIndex = 9
        RepSubLedg.Text = "सहायक खाता हेर्ने"
        RepSubLedg.UseVisualStyleBackColor = True
        ' GrpUbox
        GrpUbox.Controls.Add(CmbStat)
        GrpUbox.Controls.Add(Label17)
        GrpUbox.Controls.Add(cmbBranch)
        GrpUbox.Controls.Add(lblBranch)
        GrpUbox.Controls.Add(TxtUserName)
        GrpUbox.Controls.Add(TxtPWHint)
        GrpUbox.Controls.Add(TxtPassword)
        GrpUbox.Controls.Add(TxtRePw)
        GrpUbox.Controls.Add(TxtEmpNo)
        GrpUbox.Controls.Add(Label2)
        GrpUbox.Controls.Add(Label8)
        GrpUbox.Controls.Add(Label5)
        GrpUbox.Controls.Add(Label3)
        GrpUbox.Controls.Add(Label4)
        GrpUbox.Controls.Add(CmbStaff)
        GrpUbox.Enabled = False
        GrpUbox.Location = New Point(12, 12)
        GrpUbox.Name = "GrpUbox"
        GrpUbox.Size = New Size(725, 140)
        GrpUbox.TabIndex = 0
        GrpUbox.TabStop = False
        GrpUbox.Text = "परिवर्तन गर्न वा नयाँ युजर थप गर्न तलका महलहरु भर्नुहोस ।"
        ' CmbStat
        CmbStat.DropDownStyle = ComboBoxStyle.DropDownList
        CmbStat.FormattingEnabled = True
        CmbStat.Items.AddRange(New Object() {"सक्रिय", "निस्क्रिय"})
        CmbStat.Location = New Point(647, 97)
        CmbStat.Name = "CmbStat"
        CmbStat.Size = New Size(67, 25)
        CmbStat.TabIndex = 177
        ' Label17
        Label17.AutoSize = True
        Label17.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label17.Location = New Point(591, 99)
        Label17.Name = "Label17"
        Label17.Size = New Size(47, 17)
        Label17.TabIndex = 178
        Label17.Text = "अवस्थाः"
        ' cmbBranch
        cmbBranch.DropDownStyle = ComboBoxStyle.DropDownList
        cmbBranch.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmbBranch.FormattingEnabled = True
        cmbBranch.Location = New Point(611, 56)
        cmbBranch.Name = "cmbBranch"
        cmbBranch.Size = New Size(103, 25)
        cmbBranch.TabIndex = 177
        ' lblBranch
        lblBranch.BackColor = Color.WhiteSmoke
        lblBranch.BorderStyle = BorderStyle.Fixed3D
        lblBranch.FlatStyle = FlatStyle.Flat
        lblBranch.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblBranch.ForeColor = Color.Maroon
        lblBranch.Location = New Point(606, 32)
        lblBranch.Margin = New Padding(10, 50, 3, 0)
        lblBranch.Name = "lblBranch"
        lblBranch.Size = New Size(113, 50)
        lblBranch.TabIndex = 176
        lblBranch.Text = "शाखा रोज्नुहोस"
        lblBranch.TextAlign = ContentAlignment.TopCenter
        ' DepIntUpdate
        DepIntUpdate.AutoSize = True
        DepIntUpdate.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DepIntUpdate.Location = New Point(11, 173)
        DepIntUpdate.Margin = New Padding(3, 4, 3, 4)
        DepIntUpdate.Name = "DepIntUpdate"
        DepIntUpdate.Size = New Size(112, 21)
        DepIntUpdate.TabIndex = 188
        DepIntUpdate.Text = "व्याजदर परिवर्तन"
        DepIntUpdate.UseVisualStyleBackColor = True
        ' LonIntUpdate
        LonIntUpdate.AutoSize = True
        LonIntUpdate.Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LonIntUpdate.Location = New Point(190, 194)
        LonIntUpdate.Margin = New Padding(3, 4, 3, 4)
        LonIntUpdate.Name = "LonIntUpdate"
        LonIntUpdate.Size = New Size(112, 21)
        LonIntUpdate.TabIndex = 189
        LonIntUpdate.Text = "व्याजदर परिवर्तन"
        LonIntUpdate.UseVisualStyleBackColor = True
        ' FrmUserSetting
        AutoScaleDimensions = New SizeF(7F, 17F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(984, 561)
        Controls.Add(GrpUbox)
        Controls.Add(GrpLevel)
        Controls.Add(Panel1)
        Font = New Font("Nirmala UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(3, 4, 3, 4)
        Name = "FrmUserSetting"
        StartPosition = FormStartPosition.Manual
        Text = "प्रयोगकर्ताको व्यवस्थापन"
        Panel1.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        Panel4.ResumeLayout(False)
        GrpXbox.ResumeLayout(False)
        GrpXbox.PerformLayout()
        GrpLevel.ResumeLayout(False)
        GrpLevel.PerformLayout()
        GrpUbox.ResumeLayout(False)
        GrpUbox.PerformLayout()
        ResumeLayout(False)
    End Sub

End Class
