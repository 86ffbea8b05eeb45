Partial Class FrmNewSaving
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtPrint As System.Windows.Forms.Button
    Friend WithEvents ButtExport As System.Windows.Forms.Button
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtAddNew As System.Windows.Forms.Button
    Friend WithEvents ButtUpdate As System.Windows.Forms.Button
    Friend WithEvents CmbAccType As System.Windows.Forms.ComboBox
    Friend WithEvents TxtMembIDNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtIntRate As System.Windows.Forms.TextBox
    Friend WithEvents LblFinder As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabDeposit As System.Windows.Forms.TabControl
    Friend WithEvents TabSaving As System.Windows.Forms.TabPage
    Friend WithEvents TabMore As System.Windows.Forms.TabPage
    Friend WithEvents LstAccType As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtIDNO As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtGname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtGrel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtNomName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtNomRel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txtminbal As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtNomGrp As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtNomMID As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtNomID As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CmbColl As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAccStat As System.Windows.Forms.ComboBox
    Friend WithEvents MemPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents MemSign As System.Windows.Forms.PictureBox
    Friend WithEvents TxtCommit As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbNomini As System.Windows.Forms.ComboBox
    Friend WithEvents LstDetail As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtSearch = New System.Windows.Forms.Button()
        Me.ButtAddNew = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.BtnEditList = New System.Windows.Forms.Button()
        Me.ChkKlear = New System.Windows.Forms.CheckBox()
        Me.ChkDouble = New System.Windows.Forms.CheckBox()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.TabDeposit = New System.Windows.Forms.TabControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.LblFinder = New System.Windows.Forms.Label()
        Me.TxtMembIDNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.lblBranch = New System.Windows.Forms.Label()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CmbOrder = New System.Windows.Forms.ComboBox()
        Me.LstDetail = New System.Windows.Forms.ListBox()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.MemSign = New System.Windows.Forms.PictureBox()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.LstColl = New System.Windows.Forms.ListBox()
        Me.lstDefInt = New System.Windows.Forms.ListBox()
        Me.LstDefMinBal = New System.Windows.Forms.ListBox()
        Me.TabMore = New System.Windows.Forms.TabPage()
        Me.TabSaving = New System.Windows.Forms.TabPage()
        Me.BimGrid = New FlexCell.Grid()
        Me.LblInfoz = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtAccDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtRetDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CmbAccStat = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtPasDate = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmbNature = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txtminbal = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtCommit = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtIntRate = New System.Windows.Forms.TextBox()
        Me.txtDefInt = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CmbSMS = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtSMSDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CmbMembBranch = New System.Windows.Forms.ComboBox()
        Me.TxtBrCode = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CmbColl = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtNomName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtNomRel = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtGname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtGrel = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CmbNomini = New System.Windows.Forms.ComboBox()
        Me.TxtNomGrp = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtNomMID = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtNomID = New System.Windows.Forms.TextBox()
        Me.ImgLst = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(130, 580)
        '
        'ButtSearch
        '
        Me.ButtSearch.Location = New System.Drawing.Point(10, 40)
        Me.ButtSearch.Name = "ButtSearch"
        Me.ButtSearch.Size = New System.Drawing.Size(110, 32)
        Me.ButtSearch.Text = "ताजा गर्ने"
        '
        'ButtAddNew
        '
        Me.ButtAddNew.Location = New System.Drawing.Point(10, 80)
        Me.ButtAddNew.Name = "ButtAddNew"
        Me.ButtAddNew.Size = New System.Drawing.Size(110, 32)
        Me.ButtAddNew.Text = "नयाँ थप्ने"
        '
        'ButtUpdate
        '
        Me.ButtUpdate.Location = New System.Drawing.Point(10, 120)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(110, 32)
        Me.ButtUpdate.Text = "सच्याउने"
        '
        'BtnEditList
        '
        Me.BtnEditList.Location = New System.Drawing.Point(10, 160)
        Me.BtnEditList.Name = "BtnEditList"
        Me.BtnEditList.Size = New System.Drawing.Size(110, 32)
        Me.BtnEditList.Text = "सच्याएको विवरण"
        '
        'ChkKlear
        '
        Me.ChkKlear.Location = New System.Drawing.Point(10, 200)
        Me.ChkKlear.Name = "ChkKlear"
        Me.ChkKlear.Size = New System.Drawing.Size(110, 24)
        Me.ChkKlear.Text = "फिल्ड क्लियर"
        '
        'ChkDouble
        '
        Me.ChkDouble.Location = New System.Drawing.Point(10, 228)
        Me.ChkDouble.Name = "ChkDouble"
        Me.ChkDouble.Size = New System.Drawing.Size(110, 24)
        Me.ChkDouble.Text = "खाता मर्ज गर्ने"
        '
        'ButtPrint
        '
        Me.ButtPrint.Location = New System.Drawing.Point(10, 440)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(110, 32)
        Me.ButtPrint.Text = "प्रिन्ट गर्ने"
        '
        'ButtExport
        '
        Me.ButtExport.Location = New System.Drawing.Point(10, 480)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(110, 32)
        Me.ButtExport.Text = "Export"
        '
        'ButtExit
        '
        Me.ButtExit.Location = New System.Drawing.Point(10, 520)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(110, 32)
        Me.ButtExit.Text = "बन्द गर्ने"
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(130, 30)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(30, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(68, 30)
        Me.Label44.Text = "Help"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(30, 30)
        '
        'BtnYouTube
        '
        Me.BtnYouTube.Location = New System.Drawing.Point(0, 0)
        Me.BtnYouTube.Name = "BtnYouTube"
        Me.BtnYouTube.Size = New System.Drawing.Size(30, 30)
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(98, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(30, 30)
        '
        'BtnHlpBook
        '
        Me.BtnHlpBook.Location = New System.Drawing.Point(0, 0)
        Me.BtnHlpBook.Name = "BtnHlpBook"
        Me.BtnHlpBook.Size = New System.Drawing.Size(30, 30)
        '
        'TabDeposit
        '
        Me.TabDeposit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabDeposit.Size = New System.Drawing.Size(854, 420)
        Me.TabDeposit.Name = "TabDeposit"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 24)
        Me.Label11.Text = "खाताको किसिमः"
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.Location = New System.Drawing.Point(145, 10)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(250, 24)
        '
        'LblFinder
        '
        Me.LblFinder.Location = New System.Drawing.Point(10, 40)
        Me.LblFinder.Name = "LblFinder"
        Me.LblFinder.Size = New System.Drawing.Size(130, 24)
        Me.LblFinder.Text = "सदस्यता खाता नं."
        '
        'TxtMembIDNo
        '
        Me.TxtMembIDNo.Location = New System.Drawing.Point(145, 40)
        Me.TxtMembIDNo.Name = "TxtMembIDNo"
        Me.TxtMembIDNo.Size = New System.Drawing.Size(90, 24)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(240, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 24)
        Me.Label3.Text = "खाता नं."
        '
        'TxtIDNO
        '
        Me.TxtIDNO.Location = New System.Drawing.Point(315, 40)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(80, 24)
        '
        'lblBranch
        '
        Me.lblBranch.Location = New System.Drawing.Point(10, 70)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(130, 24)
        Me.lblBranch.Text = "शाखा रोज्नुहोस"
        '
        'cmbBranch
        '
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.Location = New System.Drawing.Point(145, 70)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(250, 24)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(130, 24)
        Me.Label45.Text = "क्रमः"
        '
        'CmbOrder
        '
        Me.CmbOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbOrder.Items.AddRange(New Object() {"बढ्दोक्रम", "घट्दोक्रम"})
        Me.CmbOrder.Location = New System.Drawing.Point(145, 100)
        Me.CmbOrder.Name = "CmbOrder"
        Me.CmbOrder.Size = New System.Drawing.Size(120, 24)
        '
        'LstDetail
        '
        Me.LstDetail.Location = New System.Drawing.Point(405, 10)
        Me.LstDetail.Name = "LstDetail"
        Me.LstDetail.Size = New System.Drawing.Size(270, 120)
        '
        'MemPhoto
        '
        Me.MemPhoto.Location = New System.Drawing.Point(685, 10)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(75, 100)
        '
        'MemSign
        '
        Me.MemSign.Location = New System.Drawing.Point(765, 10)
        Me.MemSign.Name = "MemSign"
        Me.MemSign.Size = New System.Drawing.Size(75, 100)
        '
        'LstAccType
        '
        Me.LstAccType.Visible = False
        Me.LstAccType.Location = New System.Drawing.Point(0, 0)
        Me.LstAccType.Name = "LstAccType"
        Me.LstAccType.Size = New System.Drawing.Size(10, 10)
        '
        'LstColl
        '
        Me.LstColl.Visible = False
        Me.LstColl.Location = New System.Drawing.Point(0, 0)
        Me.LstColl.Name = "LstColl"
        Me.LstColl.Size = New System.Drawing.Size(10, 10)
        '
        'lstDefInt
        '
        Me.lstDefInt.Visible = False
        Me.lstDefInt.Location = New System.Drawing.Point(0, 0)
        Me.lstDefInt.Name = "lstDefInt"
        Me.lstDefInt.Size = New System.Drawing.Size(10, 10)
        '
        'LstDefMinBal
        '
        Me.LstDefMinBal.Visible = False
        Me.LstDefMinBal.Location = New System.Drawing.Point(0, 0)
        Me.LstDefMinBal.Name = "LstDefMinBal"
        Me.LstDefMinBal.Size = New System.Drawing.Size(10, 10)
        '
        'TabMore
        '
        Me.TabMore.Name = "TabMore"
        Me.TabMore.Text = "अन्य विवरणः"
        '
        'TabSaving
        '
        Me.TabSaving.Name = "TabSaving"
        Me.TabSaving.Text = "नामावली सुची"
        '
        'BimGrid
        '
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Name = "BimGrid"
        '
        'LblInfoz
        '
        Me.LblInfoz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblInfoz.Size = New System.Drawing.Size(846, 27)
        Me.LblInfoz.Name = "LblInfoz"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(270, 150)
        Me.GroupBox3.Text = "विभिन्न मितिहरुः"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 24)
        Me.Label9.Text = "खाता खोलेको मितिः"
        '
        'TxtAccDate
        '
        Me.TxtAccDate.Mask = "0000.00.00"
        Me.TxtAccDate.Location = New System.Drawing.Point(145, 22)
        Me.TxtAccDate.Name = "TxtAccDate"
        Me.TxtAccDate.Size = New System.Drawing.Size(110, 24)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 24)
        Me.Label10.Text = "भुक्तानी मितिः"
        '
        'TxtRetDate
        '
        Me.TxtRetDate.Mask = "0000.00.00"
        Me.TxtRetDate.Location = New System.Drawing.Point(145, 52)
        Me.TxtRetDate.Name = "TxtRetDate"
        Me.TxtRetDate.Size = New System.Drawing.Size(110, 24)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 24)
        Me.Label14.Text = "खाताको अवस्थाः"
        '
        'CmbAccStat
        '
        Me.CmbAccStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccStat.Items.AddRange(New Object() {"सक्रिय", "निस्क्रिय"})
        Me.CmbAccStat.Location = New System.Drawing.Point(145, 82)
        Me.CmbAccStat.Name = "CmbAccStat"
        Me.CmbAccStat.Size = New System.Drawing.Size(110, 24)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 24)
        Me.Label12.Text = "निस्क्रिय भएको मितिः"
        '
        'TxtPasDate
        '
        Me.TxtPasDate.Mask = "0000.00.00"
        Me.TxtPasDate.Location = New System.Drawing.Point(145, 112)
        Me.TxtPasDate.Name = "TxtPasDate"
        Me.TxtPasDate.Size = New System.Drawing.Size(110, 24)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(280, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 150)
        Me.GroupBox4.Text = "न्युनतम मौज्दात/ब्याजदरः"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 24)
        Me.Label2.Text = "खाताको अवधिः"
        '
        'CmbNature
        '
        Me.CmbNature.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNature.Items.AddRange(New Object() {"अवधि नभएको", "१ वर्ष", "२ वर्ष", "३ वर्ष", "४ वर्ष", "५ वर्ष", "६ वर्ष", "७ वर्ष", "८ वर्ष", "३० दिन", "६० दिन", "९० दिन", "१८० दिन", "२७० दिन"})
        Me.CmbNature.Location = New System.Drawing.Point(145, 22)
        Me.CmbNature.Name = "CmbNature"
        Me.CmbNature.Size = New System.Drawing.Size(125, 24)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 24)
        Me.Label8.Text = "न्युनतम मौज्दातः"
        '
        'Txtminbal
        '
        Me.Txtminbal.Location = New System.Drawing.Point(145, 52)
        Me.Txtminbal.Name = "Txtminbal"
        Me.Txtminbal.Size = New System.Drawing.Size(125, 24)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 24)
        Me.Label18.Text = "प्रतिवद्ध बचत रकमः"
        '
        'TxtCommit
        '
        Me.TxtCommit.Location = New System.Drawing.Point(145, 82)
        Me.TxtCommit.Name = "TxtCommit"
        Me.TxtCommit.Size = New System.Drawing.Size(125, 24)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 24)
        Me.Label13.Text = "ब्याजदर %ः"
        '
        'TxtIntRate
        '
        Me.TxtIntRate.Location = New System.Drawing.Point(145, 112)
        Me.TxtIntRate.Name = "TxtIntRate"
        Me.TxtIntRate.Size = New System.Drawing.Size(60, 24)
        '
        'txtDefInt
        '
        Me.txtDefInt.ReadOnly = True
        Me.txtDefInt.Location = New System.Drawing.Point(210, 112)
        Me.txtDefInt.Name = "txtDefInt"
        Me.txtDefInt.Size = New System.Drawing.Size(60, 24)
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(565, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(275, 150)
        Me.GroupBox5.Text = "अन्य विवरणः"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 24)
        Me.Label20.Text = "एस.एम.एस. सेवाः"
        '
        'CmbSMS
        '
        Me.CmbSMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSMS.Items.AddRange(New Object() {"नलिएको", "लिएको"})
        Me.CmbSMS.Location = New System.Drawing.Point(135, 22)
        Me.CmbSMS.Name = "CmbSMS"
        Me.CmbSMS.Size = New System.Drawing.Size(130, 24)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 24)
        Me.Label22.Text = "एस.एम.एस. मितिसम्मः"
        '
        'TxtSMSDate
        '
        Me.TxtSMSDate.Mask = "0000.00.00"
        Me.TxtSMSDate.Location = New System.Drawing.Point(135, 52)
        Me.TxtSMSDate.Name = "TxtSMSDate"
        Me.TxtSMSDate.Size = New System.Drawing.Size(130, 24)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 82)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 24)
        Me.Label21.Text = "शाखा कोडः"
        '
        'CmbMembBranch
        '
        Me.CmbMembBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMembBranch.Location = New System.Drawing.Point(135, 82)
        Me.CmbMembBranch.Name = "CmbMembBranch"
        Me.CmbMembBranch.Size = New System.Drawing.Size(130, 24)
        '
        'TxtBrCode
        '
        Me.TxtBrCode.Location = New System.Drawing.Point(135, 112)
        Me.TxtBrCode.Name = "TxtBrCode"
        Me.TxtBrCode.Size = New System.Drawing.Size(130, 24)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(5, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(415, 170)
        Me.GroupBox2.Text = "संकलक तथा हकवालाको विवरणः"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 24)
        Me.Label17.Text = "संकलकः"
        '
        'CmbColl
        '
        Me.CmbColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColl.Location = New System.Drawing.Point(125, 22)
        Me.CmbColl.Name = "CmbColl"
        Me.CmbColl.Size = New System.Drawing.Size(280, 24)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.Text = "हकवालाः"
        '
        'TxtNomName
        '
        Me.TxtNomName.Location = New System.Drawing.Point(125, 52)
        Me.TxtNomName.Name = "TxtNomName"
        Me.TxtNomName.Size = New System.Drawing.Size(280, 24)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 24)
        Me.Label7.Text = "नाताः"
        '
        'TxtNomRel
        '
        Me.TxtNomRel.Location = New System.Drawing.Point(125, 82)
        Me.TxtNomRel.Name = "TxtNomRel"
        Me.TxtNomRel.Size = New System.Drawing.Size(280, 24)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.Text = "संरक्षकः"
        '
        'TxtGname
        '
        Me.TxtGname.Location = New System.Drawing.Point(125, 112)
        Me.TxtGname.Name = "TxtGname"
        Me.TxtGname.Size = New System.Drawing.Size(280, 24)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 24)
        Me.Label5.Text = "नाताः"
        '
        'TxtGrel
        '
        Me.TxtGrel.Location = New System.Drawing.Point(125, 142)
        Me.TxtGrel.Name = "TxtGrel"
        Me.TxtGrel.Size = New System.Drawing.Size(280, 24)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(425, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 170)
        Me.GroupBox1.Text = "ब्याज जम्मा हुने खाताको विवरणः"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 24)
        Me.Label15.Text = "खाताको किसिमः"
        '
        'CmbNomini
        '
        Me.CmbNomini.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNomini.Location = New System.Drawing.Point(125, 22)
        Me.CmbNomini.Name = "CmbNomini"
        Me.CmbNomini.Size = New System.Drawing.Size(280, 24)
        '
        'TxtNomGrp
        '
        Me.TxtNomGrp.Location = New System.Drawing.Point(125, 52)
        Me.TxtNomGrp.Name = "TxtNomGrp"
        Me.TxtNomGrp.Size = New System.Drawing.Size(100, 24)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 24)
        Me.Label16.Text = "सदस्यता खाता नं."
        '
        'TxtNomMID
        '
        Me.TxtNomMID.Location = New System.Drawing.Point(125, 82)
        Me.TxtNomMID.Name = "TxtNomMID"
        Me.TxtNomMID.Size = New System.Drawing.Size(100, 24)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 24)
        Me.Label19.Text = "खाता नं."
        '
        'TxtNomID
        '
        Me.TxtNomID.Location = New System.Drawing.Point(125, 112)
        Me.TxtNomID.Name = "TxtNomID"
        Me.TxtNomID.Size = New System.Drawing.Size(100, 24)
        '
        'FrmNewSaving
        '
        Me.ClientSize = New System.Drawing.Size(984, 580)
        Me.Name = "FrmNewSaving"
        Me.Text = "निक्षेप खाता"
        Me.Controls.Add(Me.LstDefMinBal)
        Me.Controls.Add(Me.lstDefInt)
        Me.Controls.Add(Me.LstColl)
        Me.Controls.Add(Me.LstAccType)
        Me.Controls.Add(Me.MemSign)
        Me.Controls.Add(Me.MemPhoto)
        Me.Controls.Add(Me.LstDetail)
        Me.Controls.Add(Me.CmbOrder)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.cmbBranch)
        Me.Controls.Add(Me.lblBranch)
        Me.Controls.Add(Me.TxtIDNO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtMembIDNo)
        Me.Controls.Add(Me.LblFinder)
        Me.Controls.Add(Me.CmbAccType)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TabDeposit)
        Me.Controls.Add(Me.Panel1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ChkDouble)
        Me.Panel1.Controls.Add(Me.ChkKlear)
        Me.Panel1.Controls.Add(Me.BtnEditList)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.ButtAddNew)
        Me.Panel1.Controls.Add(Me.ButtSearch)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.Panel4.Controls.Add(Me.BtnHlpBook)
        Me.TabDeposit.Controls.Add(Me.TabMore)
        Me.TabDeposit.Controls.Add(Me.TabSaving)
        Me.TabSaving.Controls.Add(Me.BimGrid)
        Me.TabMore.Controls.Add(Me.GroupBox1)
        Me.TabMore.Controls.Add(Me.GroupBox2)
        Me.TabMore.Controls.Add(Me.GroupBox5)
        Me.TabMore.Controls.Add(Me.GroupBox4)
        Me.TabMore.Controls.Add(Me.GroupBox3)
        Me.TabMore.Controls.Add(Me.LblInfoz)
        Me.GroupBox3.Controls.Add(Me.TxtPasDate)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.CmbAccStat)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TxtRetDate)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TxtAccDate)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtDefInt)
        Me.GroupBox4.Controls.Add(Me.TxtIntRate)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TxtCommit)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Txtminbal)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.CmbNature)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.TxtBrCode)
        Me.GroupBox5.Controls.Add(Me.CmbMembBranch)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TxtSMSDate)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.CmbSMS)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.TxtGrel)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TxtGname)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TxtNomRel)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TxtNomName)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CmbColl)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TxtNomID)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TxtNomMID)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TxtNomGrp)
        Me.GroupBox1.Controls.Add(Me.CmbNomini)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.ResumeLayout(False)
    End Sub
End Class
