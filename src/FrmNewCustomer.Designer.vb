Partial Class FrmNewCustomer
    Inherits System.Windows.Forms.Form

    Friend WithEvents TxtHouseNo As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents MemPhoto As PictureBox
    Friend WithEvents TxtEmail As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TxtMobile As TextBox
    Friend WithEvents LblMobile As Label
    Friend WithEvents TxtPhone As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtArea As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtWardNo As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ButtSearch As Button
    Friend WithEvents ButtUpdate As Button
    Friend WithEvents ButtDelete As Button
    Friend WithEvents ButtAddNew As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents TxtCity As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtDistrict As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtProvince As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtFullName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtMembIDNo As TextBox
    Friend WithEvents LblFind As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents TxtCtzNo As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TxtCtzBy As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TxtMother As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TxtFather As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TxtSPName As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents CmbMStat As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents CmbFamType As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TxtNxtMem As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents CmbSPInc As ComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImLst = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblFind = New System.Windows.Forms.Label()
        Me.TxtMembIDNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtDate = New System.Windows.Forms.MaskedTextBox()
        Me.lblBrChange = New System.Windows.Forms.Label()
        Me.CmbMemBranch = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtFullName = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TxtEngName = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CmbSex = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TxtDOB = New System.Windows.Forms.MaskedTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.CmbJati = New System.Windows.Forms.ComboBox()
        Me.lblGroupz = New System.Windows.Forms.Label()
        Me.CmbGroup = New System.Windows.Forms.ComboBox()
        Me.LstGrp = New System.Windows.Forms.ListBox()
        Me.LblInfoz = New System.Windows.Forms.Label()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.TabCustomer = New System.Windows.Forms.TabControl()
        Me.TbAdres = New System.Windows.Forms.TabPage()
        Me.TbFamily = New System.Windows.Forms.TabPage()
        Me.TBPesha = New System.Windows.Forms.TabPage()
        Me.TbOthInfo = New System.Windows.Forms.TabPage()
        Me.TbNameList = New System.Windows.Forms.TabPage()
        Me.TbAnxTwo = New System.Windows.Forms.TabPage()
        Me.TbKarobar = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtProvince = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtDistrict = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtCity = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtWardNo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtArea = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtHouseNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtTAddress = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPhone = New System.Windows.Forms.TextBox()
        Me.LblMobile = New System.Windows.Forms.Label()
        Me.TxtMobile = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.BtnMail = New System.Windows.Forms.Button()
        Me.BtnSMS = New System.Windows.Forms.Button()
        Me.BtnCopToEng = New System.Windows.Forms.Button()
        Me.BtnCopToNep = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtCtzNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtCtzBy = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCtzDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CmbMStat = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtSPName = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TxtNxtMem = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CmbNxtInc = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtFather = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtMother = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtGFather = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CmbFamType = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CmbSPInc = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtNxtRel = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CmbPesha = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TxtOffice = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CmbHiPrf = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtHPRel = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CmbIncome = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtPAN = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtHPName = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtHPPost = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CmbResID = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TxtVoteNo = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtPPNo = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtMemPW = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TxtResYr = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtVoteLoc = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtCnfrmPW = New System.Windows.Forms.TextBox()
        Me.GrdNameList = New FlexCell.Grid()
        Me.GrdSmry = New FlexCell.Grid()
        Me.BimGrid = New FlexCell.Grid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.ButtSearch = New System.Windows.Forms.Button()
        Me.ButtAddNew = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.BtnUploadPhoto = New System.Windows.Forms.Button()
        Me.BtnEditList = New System.Windows.Forms.Button()
        Me.ChkKlear = New System.Windows.Forms.CheckBox()
        Me.lblBranch = New System.Windows.Forms.Label()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CmbOrder = New System.Windows.Forms.ComboBox()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 150)
        Me.Panel1.TabIndex = 0
        Me.Controls.Add(Me.Panel1)
        Me.LblFind.AutoSize = True
        Me.LblFind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblFind.Location = New System.Drawing.Point(10, 13)
        Me.LblFind.Name = "LblFind"
        Me.LblFind.Text = "सदस्य नं."
        Me.Panel1.Controls.Add(Me.LblFind)
        Me.TxtMembIDNo.Location = New System.Drawing.Point(110, 10)
        Me.TxtMembIDNo.Name = "TxtMembIDNo"
        Me.TxtMembIDNo.Size = New System.Drawing.Size(100, 25)
        Me.TxtMembIDNo.TabIndex = 0
        Me.Panel1.Controls.Add(Me.TxtMembIDNo)
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Location = New System.Drawing.Point(230, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "सदस्यता मिति"
        Me.Panel1.Controls.Add(Me.Label13)
        Me.TxtDate.Mask = "0000.00.00"
        Me.TxtDate.Location = New System.Drawing.Point(330, 10)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(100, 25)
        Me.TxtDate.TabIndex = 1
        Me.Panel1.Controls.Add(Me.TxtDate)
        Me.lblBrChange.AutoSize = True
        Me.lblBrChange.Location = New System.Drawing.Point(450, 13)
        Me.lblBrChange.Name = "lblBrChange"
        Me.lblBrChange.Text = "सदस्यको शाखा"
        Me.Panel1.Controls.Add(Me.lblBrChange)
        Me.CmbMemBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMemBranch.Enabled = False
        Me.CmbMemBranch.Location = New System.Drawing.Point(560, 10)
        Me.CmbMemBranch.Name = "CmbMemBranch"
        Me.CmbMemBranch.Size = New System.Drawing.Size(200, 25)
        Me.CmbMemBranch.TabIndex = 2
        Me.Panel1.Controls.Add(Me.CmbMemBranch)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "पुरा नाम"
        Me.Panel1.Controls.Add(Me.Label2)
        Me.TxtFullName.Location = New System.Drawing.Point(110, 45)
        Me.TxtFullName.Name = "TxtFullName"
        Me.TxtFullName.Size = New System.Drawing.Size(300, 25)
        Me.TxtFullName.TabIndex = 3
        Me.Panel1.Controls.Add(Me.TxtFullName)
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(430, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "नाम (अंग्रेजीमा)"
        Me.Panel1.Controls.Add(Me.Label43)
        Me.TxtEngName.Location = New System.Drawing.Point(560, 45)
        Me.TxtEngName.Name = "TxtEngName"
        Me.TxtEngName.Size = New System.Drawing.Size(200, 25)
        Me.TxtEngName.TabIndex = 4
        Me.Panel1.Controls.Add(Me.TxtEngName)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 83)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "लिङ्ग"
        Me.Panel1.Controls.Add(Me.Label35)
        Me.CmbSex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSex.Items.AddRange(New Object() {"पुरुष", "महिला", "अन्य"})
        Me.CmbSex.Location = New System.Drawing.Point(110, 80)
        Me.CmbSex.Name = "CmbSex"
        Me.CmbSex.Size = New System.Drawing.Size(100, 25)
        Me.CmbSex.TabIndex = 5
        Me.Panel1.Controls.Add(Me.CmbSex)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(230, 83)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "जन्म मिति"
        Me.Panel1.Controls.Add(Me.Label41)
        Me.TxtDOB.Mask = "0000.00.00"
        Me.TxtDOB.Location = New System.Drawing.Point(330, 80)
        Me.TxtDOB.Name = "TxtDOB"
        Me.TxtDOB.Size = New System.Drawing.Size(100, 25)
        Me.TxtDOB.TabIndex = 6
        Me.Panel1.Controls.Add(Me.TxtDOB)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(450, 83)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "जाति"
        Me.Panel1.Controls.Add(Me.Label40)
        Me.CmbJati.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbJati.Items.AddRange(New Object() {"ब्राह्मण", "क्षेत्री", "जनजाति", "दलित", "मधेसी", "मुस्लिम", "अन्य"})
        Me.CmbJati.Location = New System.Drawing.Point(560, 80)
        Me.CmbJati.Name = "CmbJati"
        Me.CmbJati.Size = New System.Drawing.Size(200, 25)
        Me.CmbJati.TabIndex = 7
        Me.Panel1.Controls.Add(Me.CmbJati)
        Me.lblGroupz.AutoSize = True
        Me.lblGroupz.Location = New System.Drawing.Point(10, 118)
        Me.lblGroupz.Name = "lblGroupz"
        Me.lblGroupz.Text = "समूह"
        Me.Panel1.Controls.Add(Me.lblGroupz)
        Me.CmbGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGroup.Location = New System.Drawing.Point(110, 115)
        Me.CmbGroup.Name = "CmbGroup"
        Me.CmbGroup.Size = New System.Drawing.Size(300, 25)
        Me.CmbGroup.TabIndex = 8
        Me.Panel1.Controls.Add(Me.CmbGroup)
        Me.LstGrp.Visible = False
        Me.LstGrp.Location = New System.Drawing.Point(415, 115)
        Me.LstGrp.Name = "LstGrp"
        Me.LstGrp.Size = New System.Drawing.Size(20, 20)
        Me.LstGrp.TabIndex = 9
        Me.Panel1.Controls.Add(Me.LstGrp)
        Me.LblInfoz.AutoSize = False
        Me.LblInfoz.ImageList = Me.ImLst
        Me.LblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblInfoz.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblInfoz.Location = New System.Drawing.Point(450, 113)
        Me.LblInfoz.Name = "LblInfoz"
        Me.LblInfoz.Size = New System.Drawing.Size(410, 30)
        Me.Panel1.Controls.Add(Me.LblInfoz)
        Me.MemPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MemPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MemPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MemPhoto.Location = New System.Drawing.Point(870, 5)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(120, 140)
        Me.MemPhoto.TabIndex = 10
        Me.Panel1.Controls.Add(Me.MemPhoto)
        Me.TabCustomer.Location = New System.Drawing.Point(5, 155)
        Me.TabCustomer.Name = "TabCustomer"
        Me.TabCustomer.Size = New System.Drawing.Size(860, 480)
        Me.TabCustomer.TabIndex = 1
        Me.Controls.Add(Me.TabCustomer)
        Me.TbAdres.Name = "TbAdres"
        Me.TbAdres.TabIndex = 0
        Me.TbAdres.Text = "ठेगाना"
        Me.TabCustomer.Controls.Add(Me.TbAdres)
        Me.TbFamily.Name = "TbFamily"
        Me.TbFamily.TabIndex = 1
        Me.TbFamily.Text = "परिवार"
        Me.TabCustomer.Controls.Add(Me.TbFamily)
        Me.TBPesha.Name = "TBPesha"
        Me.TBPesha.TabIndex = 2
        Me.TBPesha.Text = "पेशा"
        Me.TabCustomer.Controls.Add(Me.TBPesha)
        Me.TbOthInfo.Name = "TbOthInfo"
        Me.TbOthInfo.TabIndex = 3
        Me.TbOthInfo.Text = "अन्य विवरण"
        Me.TabCustomer.Controls.Add(Me.TbOthInfo)
        Me.TbNameList.Name = "TbNameList"
        Me.TbNameList.TabIndex = 4
        Me.TbNameList.Text = "नामावली"
        Me.TabCustomer.Controls.Add(Me.TbNameList)
        Me.TbAnxTwo.Name = "TbAnxTwo"
        Me.TbAnxTwo.TabIndex = 5
        Me.TbAnxTwo.Text = "सारांश"
        Me.TabCustomer.Controls.Add(Me.TbAnxTwo)
        Me.TbKarobar.Name = "TbKarobar"
        Me.TbKarobar.TabIndex = 6
        Me.TbKarobar.Text = "कारोवार"
        Me.TabCustomer.Controls.Add(Me.TbKarobar)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "प्रदेश"
        Me.TbAdres.Controls.Add(Me.Label3)
        Me.TxtProvince.Location = New System.Drawing.Point(150, 15)
        Me.TxtProvince.Name = "TxtProvince"
        Me.TxtProvince.Size = New System.Drawing.Size(220, 25)
        Me.TxtProvince.TabIndex = 0
        Me.TbAdres.Controls.Add(Me.TxtProvince)
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Location = New System.Drawing.Point(10, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "जिल्ला"
        Me.TbAdres.Controls.Add(Me.Label4)
        Me.TxtDistrict.Location = New System.Drawing.Point(150, 50)
        Me.TxtDistrict.Name = "TxtDistrict"
        Me.TxtDistrict.Size = New System.Drawing.Size(220, 25)
        Me.TxtDistrict.TabIndex = 1
        Me.TbAdres.Controls.Add(Me.TxtDistrict)
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(10, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "गा.पा./न.पा."
        Me.TbAdres.Controls.Add(Me.Label5)
        Me.TxtCity.Location = New System.Drawing.Point(150, 85)
        Me.TxtCity.Name = "TxtCity"
        Me.TxtCity.Size = New System.Drawing.Size(220, 25)
        Me.TxtCity.TabIndex = 2
        Me.TbAdres.Controls.Add(Me.TxtCity)
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(10, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "वडा नं."
        Me.TbAdres.Controls.Add(Me.Label6)
        Me.TxtWardNo.Location = New System.Drawing.Point(150, 120)
        Me.TxtWardNo.Name = "TxtWardNo"
        Me.TxtWardNo.Size = New System.Drawing.Size(220, 25)
        Me.TxtWardNo.TabIndex = 3
        Me.TbAdres.Controls.Add(Me.TxtWardNo)
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(10, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "टोल"
        Me.TbAdres.Controls.Add(Me.Label7)
        Me.TxtArea.Location = New System.Drawing.Point(150, 155)
        Me.TxtArea.Name = "TxtArea"
        Me.TxtArea.Size = New System.Drawing.Size(220, 25)
        Me.TxtArea.TabIndex = 4
        Me.TbAdres.Controls.Add(Me.TxtArea)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "घर नं."
        Me.TbAdres.Controls.Add(Me.Label12)
        Me.TxtHouseNo.Location = New System.Drawing.Point(150, 190)
        Me.TxtHouseNo.Name = "TxtHouseNo"
        Me.TxtHouseNo.Size = New System.Drawing.Size(220, 25)
        Me.TxtHouseNo.TabIndex = 5
        Me.TbAdres.Controls.Add(Me.TxtHouseNo)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 228)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "अस्थायी ठेगाना"
        Me.TbAdres.Controls.Add(Me.Label1)
        Me.TxtTAddress.Location = New System.Drawing.Point(150, 225)
        Me.TxtTAddress.Name = "TxtTAddress"
        Me.TxtTAddress.Size = New System.Drawing.Size(620, 25)
        Me.TxtTAddress.TabIndex = 6
        Me.TbAdres.Controls.Add(Me.TxtTAddress)
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Location = New System.Drawing.Point(400, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "फोन नं."
        Me.TbAdres.Controls.Add(Me.Label8)
        Me.TxtPhone.Location = New System.Drawing.Point(550, 15)
        Me.TxtPhone.Name = "TxtPhone"
        Me.TxtPhone.Size = New System.Drawing.Size(220, 25)
        Me.TxtPhone.TabIndex = 7
        Me.TbAdres.Controls.Add(Me.TxtPhone)
        Me.LblMobile.AutoSize = True
        Me.LblMobile.Location = New System.Drawing.Point(400, 53)
        Me.LblMobile.Name = "LblMobile"
        Me.LblMobile.Text = "मोवाईल नं."
        Me.TbAdres.Controls.Add(Me.LblMobile)
        Me.TxtMobile.Location = New System.Drawing.Point(550, 50)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Size = New System.Drawing.Size(220, 25)
        Me.TxtMobile.TabIndex = 8
        Me.TbAdres.Controls.Add(Me.TxtMobile)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(400, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "इमेल"
        Me.TbAdres.Controls.Add(Me.Label10)
        Me.TxtEmail.Location = New System.Drawing.Point(550, 85)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(220, 25)
        Me.TxtEmail.TabIndex = 9
        Me.TbAdres.Controls.Add(Me.TxtEmail)
        Me.BtnMail.Location = New System.Drawing.Point(550, 120)
        Me.BtnMail.Name = "BtnMail"
        Me.BtnMail.Size = New System.Drawing.Size(105, 30)
        Me.BtnMail.TabIndex = 10
        Me.BtnMail.Text = "इमेल पठाउने"
        Me.TbAdres.Controls.Add(Me.BtnMail)
        Me.BtnSMS.Location = New System.Drawing.Point(665, 120)
        Me.BtnSMS.Name = "BtnSMS"
        Me.BtnSMS.Size = New System.Drawing.Size(105, 30)
        Me.BtnSMS.TabIndex = 11
        Me.BtnSMS.Text = "एसएमएस पठाउने"
        Me.TbAdres.Controls.Add(Me.BtnSMS)
        Me.BtnCopToEng.Location = New System.Drawing.Point(150, 265)
        Me.BtnCopToEng.Name = "BtnCopToEng"
        Me.BtnCopToEng.Size = New System.Drawing.Size(140, 30)
        Me.BtnCopToEng.TabIndex = 12
        Me.BtnCopToEng.Text = "अंग्रेजीमा सार्ने"
        Me.TbAdres.Controls.Add(Me.BtnCopToEng)
        Me.BtnCopToNep.Location = New System.Drawing.Point(300, 265)
        Me.BtnCopToNep.Name = "BtnCopToNep"
        Me.BtnCopToNep.Size = New System.Drawing.Size(140, 30)
        Me.BtnCopToNep.TabIndex = 13
        Me.BtnCopToNep.Text = "नेपालीमा सार्ने"
        Me.TbAdres.Controls.Add(Me.BtnCopToNep)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "नागरिकता नं."
        Me.TbFamily.Controls.Add(Me.Label14)
        Me.TxtCtzNo.Location = New System.Drawing.Point(150, 15)
        Me.TxtCtzNo.Name = "TxtCtzNo"
        Me.TxtCtzNo.Size = New System.Drawing.Size(220, 25)
        Me.TxtCtzNo.TabIndex = 0
        Me.TbFamily.Controls.Add(Me.TxtCtzNo)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "जारी गर्ने कार्यालय"
        Me.TbFamily.Controls.Add(Me.Label15)
        Me.TxtCtzBy.Location = New System.Drawing.Point(150, 50)
        Me.TxtCtzBy.Name = "TxtCtzBy"
        Me.TxtCtzBy.Size = New System.Drawing.Size(220, 25)
        Me.TxtCtzBy.TabIndex = 1
        Me.TbFamily.Controls.Add(Me.TxtCtzBy)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "जारी मिति"
        Me.TbFamily.Controls.Add(Me.Label9)
        Me.TxtCtzDate.Mask = "0000.00.00"
        Me.TxtCtzDate.Location = New System.Drawing.Point(150, 85)
        Me.TxtCtzDate.Name = "TxtCtzDate"
        Me.TxtCtzDate.Size = New System.Drawing.Size(100, 25)
        Me.TxtCtzDate.TabIndex = 2
        Me.TbFamily.Controls.Add(Me.TxtCtzDate)
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.Location = New System.Drawing.Point(10, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "वैवाहिक स्थिति"
        Me.TbFamily.Controls.Add(Me.Label19)
        Me.CmbMStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMStat.Items.AddRange(New Object() {"विवाहित", "अविवाहित", "एकल"})
        Me.CmbMStat.Location = New System.Drawing.Point(150, 120)
        Me.CmbMStat.Name = "CmbMStat"
        Me.CmbMStat.Size = New System.Drawing.Size(220, 25)
        Me.CmbMStat.TabIndex = 3
        Me.TbFamily.Controls.Add(Me.CmbMStat)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 158)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "पति/पत्नीको नाम"
        Me.TbFamily.Controls.Add(Me.Label18)
        Me.TxtSPName.Location = New System.Drawing.Point(150, 155)
        Me.TxtSPName.Name = "TxtSPName"
        Me.TxtSPName.Size = New System.Drawing.Size(220, 25)
        Me.TxtSPName.TabIndex = 4
        Me.TbFamily.Controls.Add(Me.TxtSPName)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 193)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "हकवालाको नाम"
        Me.TbFamily.Controls.Add(Me.Label36)
        Me.TxtNxtMem.Location = New System.Drawing.Point(150, 190)
        Me.TxtNxtMem.Name = "TxtNxtMem"
        Me.TxtNxtMem.Size = New System.Drawing.Size(220, 25)
        Me.TxtNxtMem.TabIndex = 5
        Me.TbFamily.Controls.Add(Me.TxtNxtMem)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 228)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "हकवालाको पेशा"
        Me.TbFamily.Controls.Add(Me.Label26)
        Me.CmbNxtInc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNxtInc.Items.AddRange(New Object() {"कृषि", "व्यापार", "नोकरी", "वैदेशिक रोजगार", "गृहिणी", "विद्यार्थी", "अन्य"})
        Me.CmbNxtInc.Location = New System.Drawing.Point(150, 225)
        Me.CmbNxtInc.Name = "CmbNxtInc"
        Me.CmbNxtInc.Size = New System.Drawing.Size(220, 25)
        Me.CmbNxtInc.TabIndex = 6
        Me.TbFamily.Controls.Add(Me.CmbNxtInc)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(400, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "बुवाको नाम"
        Me.TbFamily.Controls.Add(Me.Label17)
        Me.TxtFather.Location = New System.Drawing.Point(550, 15)
        Me.TxtFather.Name = "TxtFather"
        Me.TxtFather.Size = New System.Drawing.Size(220, 25)
        Me.TxtFather.TabIndex = 7
        Me.TbFamily.Controls.Add(Me.TxtFather)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(400, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "आमाको नाम"
        Me.TbFamily.Controls.Add(Me.Label16)
        Me.TxtMother.Location = New System.Drawing.Point(550, 50)
        Me.TxtMother.Name = "TxtMother"
        Me.TxtMother.Size = New System.Drawing.Size(220, 25)
        Me.TxtMother.TabIndex = 8
        Me.TbFamily.Controls.Add(Me.TxtMother)
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(400, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "बाजेको नाम"
        Me.TbFamily.Controls.Add(Me.Label11)
        Me.TxtGFather.Location = New System.Drawing.Point(550, 85)
        Me.TxtGFather.Name = "TxtGFather"
        Me.TxtGFather.Size = New System.Drawing.Size(220, 25)
        Me.TxtGFather.TabIndex = 9
        Me.TbFamily.Controls.Add(Me.TxtGFather)
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label20.Location = New System.Drawing.Point(400, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "परिवारको किसिम"
        Me.TbFamily.Controls.Add(Me.Label20)
        Me.CmbFamType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFamType.Items.AddRange(New Object() {"संयुक्त", "एकल"})
        Me.CmbFamType.Location = New System.Drawing.Point(550, 120)
        Me.CmbFamType.Name = "CmbFamType"
        Me.CmbFamType.Size = New System.Drawing.Size(220, 25)
        Me.CmbFamType.TabIndex = 10
        Me.TbFamily.Controls.Add(Me.CmbFamType)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(400, 158)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "पति/पत्नीको पेशा"
        Me.TbFamily.Controls.Add(Me.Label24)
        Me.CmbSPInc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSPInc.Items.AddRange(New Object() {"कृषि", "व्यापार", "नोकरी", "वैदेशिक रोजगार", "गृहिणी", "विद्यार्थी", "अन्य"})
        Me.CmbSPInc.Location = New System.Drawing.Point(550, 155)
        Me.CmbSPInc.Name = "CmbSPInc"
        Me.CmbSPInc.Size = New System.Drawing.Size(220, 25)
        Me.CmbSPInc.TabIndex = 11
        Me.TbFamily.Controls.Add(Me.CmbSPInc)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(400, 193)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "हकवालासंगको नाता"
        Me.TbFamily.Controls.Add(Me.Label25)
        Me.TxtNxtRel.Location = New System.Drawing.Point(550, 190)
        Me.TxtNxtRel.Name = "TxtNxtRel"
        Me.TxtNxtRel.Size = New System.Drawing.Size(220, 25)
        Me.TxtNxtRel.TabIndex = 12
        Me.TbFamily.Controls.Add(Me.TxtNxtRel)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "पेशा"
        Me.TBPesha.Controls.Add(Me.Label21)
        Me.CmbPesha.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPesha.Items.AddRange(New Object() {"कृषि", "व्यापार", "नोकरी", "वैदेशिक रोजगार", "गृहिणी", "विद्यार्थी", "अन्य"})
        Me.CmbPesha.Location = New System.Drawing.Point(150, 15)
        Me.CmbPesha.Name = "CmbPesha"
        Me.CmbPesha.Size = New System.Drawing.Size(220, 25)
        Me.CmbPesha.TabIndex = 0
        Me.TBPesha.Controls.Add(Me.CmbPesha)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 53)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "कार्यालय/संस्था"
        Me.TBPesha.Controls.Add(Me.Label38)
        Me.TxtOffice.Location = New System.Drawing.Point(150, 50)
        Me.TxtOffice.Name = "TxtOffice"
        Me.TxtOffice.Size = New System.Drawing.Size(220, 25)
        Me.TxtOffice.TabIndex = 1
        Me.TBPesha.Controls.Add(Me.TxtOffice)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "उच्च पदस्थसंग सम्बन्ध"
        Me.TBPesha.Controls.Add(Me.Label22)
        Me.CmbHiPrf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbHiPrf.Items.AddRange(New Object() {"छैन", "छ"})
        Me.CmbHiPrf.Location = New System.Drawing.Point(150, 85)
        Me.CmbHiPrf.Name = "CmbHiPrf"
        Me.CmbHiPrf.Size = New System.Drawing.Size(220, 25)
        Me.CmbHiPrf.TabIndex = 2
        Me.TBPesha.Controls.Add(Me.CmbHiPrf)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 123)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "नाता"
        Me.TBPesha.Controls.Add(Me.Label28)
        Me.TxtHPRel.Location = New System.Drawing.Point(150, 120)
        Me.TxtHPRel.Name = "TxtHPRel"
        Me.TxtHPRel.Size = New System.Drawing.Size(220, 25)
        Me.TxtHPRel.TabIndex = 3
        Me.TBPesha.Controls.Add(Me.TxtHPRel)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(400, 18)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "वार्षिक आम्दानी"
        Me.TBPesha.Controls.Add(Me.Label37)
        Me.CmbIncome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbIncome.Items.AddRange(New Object() {"१ लाखसम्म", "१ देखि ५ लाखसम्म", "५ देखि १० लाखसम्म", "१० लाखभन्दा माथि"})
        Me.CmbIncome.Location = New System.Drawing.Point(550, 15)
        Me.CmbIncome.Name = "CmbIncome"
        Me.CmbIncome.Size = New System.Drawing.Size(220, 25)
        Me.CmbIncome.TabIndex = 4
        Me.TBPesha.Controls.Add(Me.CmbIncome)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(400, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "प्यान नं."
        Me.TBPesha.Controls.Add(Me.Label30)
        Me.TxtPAN.Location = New System.Drawing.Point(550, 50)
        Me.TxtPAN.Name = "TxtPAN"
        Me.TxtPAN.Size = New System.Drawing.Size(220, 25)
        Me.TxtPAN.TabIndex = 5
        Me.TBPesha.Controls.Add(Me.TxtPAN)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(400, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "उक्त व्यक्तिको नाम"
        Me.TBPesha.Controls.Add(Me.Label23)
        Me.TxtHPName.Location = New System.Drawing.Point(550, 85)
        Me.TxtHPName.Name = "TxtHPName"
        Me.TxtHPName.Size = New System.Drawing.Size(220, 25)
        Me.TxtHPName.TabIndex = 6
        Me.TBPesha.Controls.Add(Me.TxtHPName)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(400, 123)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "पद"
        Me.TBPesha.Controls.Add(Me.Label29)
        Me.TxtHPPost.Location = New System.Drawing.Point(550, 120)
        Me.TxtHPPost.Name = "TxtHPPost"
        Me.TxtHPPost.Size = New System.Drawing.Size(220, 25)
        Me.TxtHPPost.TabIndex = 7
        Me.TBPesha.Controls.Add(Me.TxtHPPost)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "बसोबासको किसिम"
        Me.TbOthInfo.Controls.Add(Me.Label27)
        Me.CmbResID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbResID.Items.AddRange(New Object() {"स्थायी", "अस्थायी"})
        Me.CmbResID.Location = New System.Drawing.Point(150, 15)
        Me.CmbResID.Name = "CmbResID"
        Me.CmbResID.Size = New System.Drawing.Size(220, 25)
        Me.CmbResID.TabIndex = 0
        Me.TbOthInfo.Controls.Add(Me.CmbResID)
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 53)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "मतदाता परिचयपत्र नं."
        Me.TbOthInfo.Controls.Add(Me.Label33)
        Me.TxtVoteNo.Location = New System.Drawing.Point(150, 50)
        Me.TxtVoteNo.Name = "TxtVoteNo"
        Me.TxtVoteNo.Size = New System.Drawing.Size(220, 25)
        Me.TxtVoteNo.TabIndex = 1
        Me.TbOthInfo.Controls.Add(Me.TxtVoteNo)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "राहदानी नं."
        Me.TbOthInfo.Controls.Add(Me.Label34)
        Me.TxtPPNo.Location = New System.Drawing.Point(150, 85)
        Me.TxtPPNo.Name = "TxtPPNo"
        Me.TxtPPNo.Size = New System.Drawing.Size(220, 25)
        Me.TxtPPNo.TabIndex = 2
        Me.TbOthInfo.Controls.Add(Me.TxtPPNo)
        Me.Label39.AutoSize = True
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label39.Location = New System.Drawing.Point(10, 123)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "पासवर्ड"
        Me.TbOthInfo.Controls.Add(Me.Label39)
        Me.txtMemPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMemPW.Location = New System.Drawing.Point(150, 120)
        Me.txtMemPW.Name = "txtMemPW"
        Me.txtMemPW.Size = New System.Drawing.Size(220, 25)
        Me.txtMemPW.TabIndex = 3
        Me.TbOthInfo.Controls.Add(Me.txtMemPW)
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(400, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "बसोबास गरेको वर्ष"
        Me.TbOthInfo.Controls.Add(Me.Label31)
        Me.TxtResYr.Location = New System.Drawing.Point(550, 15)
        Me.TxtResYr.Name = "TxtResYr"
        Me.TxtResYr.Size = New System.Drawing.Size(220, 25)
        Me.TxtResYr.TabIndex = 4
        Me.TbOthInfo.Controls.Add(Me.TxtResYr)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(400, 53)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "मतदान स्थल"
        Me.TbOthInfo.Controls.Add(Me.Label32)
        Me.TxtVoteLoc.Location = New System.Drawing.Point(550, 50)
        Me.TxtVoteLoc.Name = "TxtVoteLoc"
        Me.TxtVoteLoc.Size = New System.Drawing.Size(220, 25)
        Me.TxtVoteLoc.TabIndex = 5
        Me.TbOthInfo.Controls.Add(Me.TxtVoteLoc)
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(400, 123)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "पासवर्ड पुनः"
        Me.TbOthInfo.Controls.Add(Me.Label42)
        Me.txtCnfrmPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCnfrmPW.Location = New System.Drawing.Point(550, 120)
        Me.txtCnfrmPW.Name = "txtCnfrmPW"
        Me.txtCnfrmPW.Size = New System.Drawing.Size(220, 25)
        Me.txtCnfrmPW.TabIndex = 6
        Me.TbOthInfo.Controls.Add(Me.txtCnfrmPW)
        Me.GrdNameList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdNameList.Cols = 8
        Me.GrdNameList.Rows = 2
        Me.GrdNameList.Location = New System.Drawing.Point(0, 0)
        Me.GrdNameList.Name = "GrdNameList"
        Me.GrdNameList.Size = New System.Drawing.Size(850, 445)
        Me.GrdNameList.TabIndex = 0
        Me.TbNameList.Controls.Add(Me.GrdNameList)
        Me.GrdSmry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdSmry.Cols = 4
        Me.GrdSmry.Rows = 2
        Me.GrdSmry.Location = New System.Drawing.Point(0, 0)
        Me.GrdSmry.Name = "GrdSmry"
        Me.GrdSmry.Size = New System.Drawing.Size(850, 445)
        Me.GrdSmry.TabIndex = 0
        Me.TbAnxTwo.Controls.Add(Me.GrdSmry)
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Cols = 8
        Me.BimGrid.Rows = 2
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(850, 445)
        Me.BimGrid.TabIndex = 0
        Me.TbKarobar.Controls.Add(Me.BimGrid)
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Location = New System.Drawing.Point(870, 155)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(125, 480)
        Me.Panel2.TabIndex = 2
        Me.Controls.Add(Me.Panel2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(125, 30)
        Me.Panel3.TabIndex = 0
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Label44.AutoSize = False
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.Location = New System.Drawing.Point(30, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 30)
        Me.Label44.Text = "Help"
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(30, 30)
        Me.Panel4.TabIndex = 0
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.BtnHlpBook.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnHlpBook.Location = New System.Drawing.Point(0, 0)
        Me.BtnHlpBook.Name = "BtnHlpBook"
        Me.BtnHlpBook.Size = New System.Drawing.Size(30, 30)
        Me.BtnHlpBook.TabIndex = 0
        Me.Panel4.Controls.Add(Me.BtnHlpBook)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(95, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(30, 30)
        Me.Panel5.TabIndex = 1
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.BtnYouTube.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnYouTube.Location = New System.Drawing.Point(0, 0)
        Me.BtnYouTube.Name = "BtnYouTube"
        Me.BtnYouTube.Size = New System.Drawing.Size(30, 30)
        Me.BtnYouTube.TabIndex = 0
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.ButtSearch.Location = New System.Drawing.Point(10, 35)
        Me.ButtSearch.Name = "ButtSearch"
        Me.ButtSearch.Size = New System.Drawing.Size(105, 30)
        Me.ButtSearch.TabIndex = 1
        Me.ButtSearch.Text = "खोज्ने"
        Me.Panel2.Controls.Add(Me.ButtSearch)
        Me.ButtAddNew.Location = New System.Drawing.Point(10, 70)
        Me.ButtAddNew.Name = "ButtAddNew"
        Me.ButtAddNew.Size = New System.Drawing.Size(105, 30)
        Me.ButtAddNew.TabIndex = 2
        Me.ButtAddNew.Text = "नयाँ थप्ने"
        Me.Panel2.Controls.Add(Me.ButtAddNew)
        Me.ButtUpdate.Enabled = False
        Me.ButtUpdate.Location = New System.Drawing.Point(10, 105)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 30)
        Me.ButtUpdate.TabIndex = 3
        Me.ButtUpdate.Text = "सच्याउने"
        Me.Panel2.Controls.Add(Me.ButtUpdate)
        Me.ButtDelete.Enabled = False
        Me.ButtDelete.Location = New System.Drawing.Point(10, 140)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(105, 30)
        Me.ButtDelete.TabIndex = 4
        Me.ButtDelete.Text = "हटाउने"
        Me.Panel2.Controls.Add(Me.ButtDelete)
        Me.BtnUploadPhoto.Location = New System.Drawing.Point(10, 175)
        Me.BtnUploadPhoto.Name = "BtnUploadPhoto"
        Me.BtnUploadPhoto.Size = New System.Drawing.Size(105, 30)
        Me.BtnUploadPhoto.TabIndex = 5
        Me.BtnUploadPhoto.Text = "फोटो अपलोड"
        Me.Panel2.Controls.Add(Me.BtnUploadPhoto)
        Me.BtnEditList.Location = New System.Drawing.Point(10, 210)
        Me.BtnEditList.Name = "BtnEditList"
        Me.BtnEditList.Size = New System.Drawing.Size(105, 30)
        Me.BtnEditList.TabIndex = 6
        Me.BtnEditList.Text = "सच्याएको विवरण"
        Me.Panel2.Controls.Add(Me.BtnEditList)
        Me.ChkKlear.Location = New System.Drawing.Point(10, 245)
        Me.ChkKlear.Name = "ChkKlear"
        Me.ChkKlear.Size = New System.Drawing.Size(105, 25)
        Me.ChkKlear.TabIndex = 7
        Me.ChkKlear.Text = "फिल्ड क्लियर"
        Me.Panel2.Controls.Add(Me.ChkKlear)
        Me.lblBranch.AutoSize = True
        Me.lblBranch.Location = New System.Drawing.Point(10, 275)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Text = "शाखा"
        Me.Panel2.Controls.Add(Me.lblBranch)
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.Enabled = False
        Me.cmbBranch.Location = New System.Drawing.Point(10, 295)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(105, 25)
        Me.cmbBranch.TabIndex = 8
        Me.Panel2.Controls.Add(Me.cmbBranch)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 325)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "क्रम मिलाउने"
        Me.Panel2.Controls.Add(Me.Label45)
        Me.CmbOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbOrder.Items.AddRange(New Object() {"बढ्दोक्रम", "घट्दोक्रम"})
        Me.CmbOrder.Location = New System.Drawing.Point(10, 345)
        Me.CmbOrder.Name = "CmbOrder"
        Me.CmbOrder.Size = New System.Drawing.Size(105, 25)
        Me.CmbOrder.TabIndex = 9
        Me.Panel2.Controls.Add(Me.CmbOrder)
        Me.ButtPrint.Enabled = False
        Me.ButtPrint.Location = New System.Drawing.Point(10, 375)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 30)
        Me.ButtPrint.TabIndex = 10
        Me.ButtPrint.Text = "प्रिन्ट गर्ने"
        Me.Panel2.Controls.Add(Me.ButtPrint)
        Me.ButtExport.Enabled = False
        Me.ButtExport.Location = New System.Drawing.Point(10, 410)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 30)
        Me.ButtExport.TabIndex = 11
        Me.ButtExport.Text = "Export"
        Me.Panel2.Controls.Add(Me.ButtExport)
        Me.ButtExit.Location = New System.Drawing.Point(10, 445)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 30)
        Me.ButtExit.TabIndex = 12
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.Panel2.Controls.Add(Me.ButtExit)
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmNewCustomer"
        Me.Text = "सदस्यता खाता"
        Me.ResumeLayout(False)
    End Sub

End Class
