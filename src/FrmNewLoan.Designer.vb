Partial Class FrmNewLoan
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtPrint As System.Windows.Forms.Button
    Friend WithEvents ButtExport As System.Windows.Forms.Button
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtAddNew As System.Windows.Forms.Button
    Friend WithEvents ButtUpdate As System.Windows.Forms.Button
    Friend WithEvents ButtSearch As System.Windows.Forms.Button
    Friend WithEvents LstDetail As System.Windows.Forms.ListBox
    Friend WithEvents LstAccType As System.Windows.Forms.ListBox
    Friend WithEvents MemPhoto As System.Windows.Forms.PictureBox
    Friend WithEvents TxtIDNO As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmbAccType As System.Windows.Forms.ComboBox
    Friend WithEvents TxtMembIDNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblFind As System.Windows.Forms.Label
    Friend WithEvents LblInfoz As System.Windows.Forms.Label
    Friend WithEvents TabLoan As System.Windows.Forms.TabControl
    Friend WithEvents TabMore As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbSMS As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtPassAmt As System.Windows.Forms.TextBox
    Friend WithEvents TxtIntRate As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtLonAim As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtSetlDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtInvstDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtPasvDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtAccDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CmbAccStat As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDh2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDh1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtJamani1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtJamani2 As System.Windows.Forms.TextBox
    Friend WithEvents lblJam1 As System.Windows.Forms.Label
    Friend WithEvents lblJam2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbNomini As System.Windows.Forms.ComboBox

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
        Me.TabLoan = New System.Windows.Forms.TabControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.LblFind = New System.Windows.Forms.Label()
        Me.TxtMembIDNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.lblBranch = New System.Windows.Forms.Label()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CmbOrder = New System.Windows.Forms.ComboBox()
        Me.LstDetail = New System.Windows.Forms.ListBox()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.LstColl = New System.Windows.Forms.ListBox()
        Me.LstNomini = New System.Windows.Forms.ListBox()
        Me.lstDefInt = New System.Windows.Forms.ListBox()
        Me.TabMore = New System.Windows.Forms.TabPage()
        Me.TabSaving = New System.Windows.Forms.TabPage()
        Me.BimGrid = New FlexCell.Grid()
        Me.LblInfoz = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtAccDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtInvstDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtSetlDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CmbAccStat = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtPasvDate = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtPassAmt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtIntRate = New System.Windows.Forms.TextBox()
        Me.txtDefInt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtLonAim = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbSMS = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtSmsUpto = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtDh1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtDh2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.lblJam1 = New System.Windows.Forms.Label()
        Me.TxtJamani1 = New System.Windows.Forms.TextBox()
        Me.lblJam2 = New System.Windows.Forms.Label()
        Me.TxtJamani2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CmbNomini = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNomGrp = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtNomMID = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtNomID = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CmbColl = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbMembBranch = New System.Windows.Forms.ComboBox()
        Me.TxtBrCode = New System.Windows.Forms.TextBox()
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
        'TabLoan
        '
        Me.TabLoan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabLoan.Size = New System.Drawing.Size(854, 420)
        Me.TabLoan.Name = "TabLoan"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 24)
        Me.Label11.Text = "ऋणको किसिमः"
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.Location = New System.Drawing.Point(145, 10)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(250, 24)
        '
        'LblFind
        '
        Me.LblFind.Location = New System.Drawing.Point(10, 40)
        Me.LblFind.Name = "LblFind"
        Me.LblFind.Size = New System.Drawing.Size(130, 24)
        Me.LblFind.Text = "सदस्यता खाता नं."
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
        Me.LstDetail.Size = New System.Drawing.Size(330, 120)
        '
        'MemPhoto
        '
        Me.MemPhoto.Location = New System.Drawing.Point(745, 10)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(95, 120)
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
        'LstNomini
        '
        Me.LstNomini.Visible = False
        Me.LstNomini.Location = New System.Drawing.Point(0, 0)
        Me.LstNomini.Name = "LstNomini"
        Me.LstNomini.Size = New System.Drawing.Size(10, 10)
        '
        'lstDefInt
        '
        Me.lstDefInt.Visible = False
        Me.lstDefInt.Location = New System.Drawing.Point(0, 0)
        Me.lstDefInt.Name = "lstDefInt"
        Me.lstDefInt.Size = New System.Drawing.Size(10, 10)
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
        Me.GroupBox3.Size = New System.Drawing.Size(270, 180)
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
        Me.Label10.Text = "लगानी मितिः"
        '
        'TxtInvstDate
        '
        Me.TxtInvstDate.Mask = "0000.00.00"
        Me.TxtInvstDate.Location = New System.Drawing.Point(145, 52)
        Me.TxtInvstDate.Name = "TxtInvstDate"
        Me.TxtInvstDate.Size = New System.Drawing.Size(110, 24)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 24)
        Me.Label20.Text = "भुक्तानी मितिः"
        '
        'TxtSetlDate
        '
        Me.TxtSetlDate.Mask = "0000.00.00"
        Me.TxtSetlDate.Location = New System.Drawing.Point(145, 82)
        Me.TxtSetlDate.Name = "TxtSetlDate"
        Me.TxtSetlDate.Size = New System.Drawing.Size(110, 24)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 24)
        Me.Label14.Text = "खाताको अवस्थाः"
        '
        'CmbAccStat
        '
        Me.CmbAccStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccStat.Items.AddRange(New Object() {"सक्रिय", "निस्क्रिय"})
        Me.CmbAccStat.Location = New System.Drawing.Point(145, 112)
        Me.CmbAccStat.Name = "CmbAccStat"
        Me.CmbAccStat.Size = New System.Drawing.Size(110, 24)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 142)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 24)
        Me.Label12.Text = "निस्क्रिय भएको मितिः"
        '
        'TxtPasvDate
        '
        Me.TxtPasvDate.Mask = "0000.00.00"
        Me.TxtPasvDate.Location = New System.Drawing.Point(145, 142)
        Me.TxtPasvDate.Name = "TxtPasvDate"
        Me.TxtPasvDate.Size = New System.Drawing.Size(110, 24)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(280, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 180)
        Me.GroupBox4.Text = "ऋण रकम/ब्याजदरः"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 24)
        Me.Label23.Text = "स्वीकृत रकमः"
        '
        'TxtPassAmt
        '
        Me.TxtPassAmt.Location = New System.Drawing.Point(145, 22)
        Me.TxtPassAmt.Name = "TxtPassAmt"
        Me.TxtPassAmt.Size = New System.Drawing.Size(125, 24)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 24)
        Me.Label13.Text = "ब्याजदर %ः"
        '
        'TxtIntRate
        '
        Me.TxtIntRate.Location = New System.Drawing.Point(145, 52)
        Me.TxtIntRate.Name = "TxtIntRate"
        Me.TxtIntRate.Size = New System.Drawing.Size(60, 24)
        '
        'txtDefInt
        '
        Me.txtDefInt.ReadOnly = True
        Me.txtDefInt.Location = New System.Drawing.Point(210, 52)
        Me.txtDefInt.Name = "txtDefInt"
        Me.txtDefInt.Size = New System.Drawing.Size(60, 24)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 82)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 24)
        Me.Label21.Text = "ऋणको उद्देश्यः"
        '
        'TxtLonAim
        '
        Me.TxtLonAim.Location = New System.Drawing.Point(145, 82)
        Me.TxtLonAim.Name = "TxtLonAim"
        Me.TxtLonAim.Size = New System.Drawing.Size(125, 24)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 24)
        Me.Label5.Text = "एस.एम.एस. सेवाः"
        '
        'CmbSMS
        '
        Me.CmbSMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSMS.Items.AddRange(New Object() {"नलिएको", "लिएको"})
        Me.CmbSMS.Location = New System.Drawing.Point(145, 112)
        Me.CmbSMS.Name = "CmbSMS"
        Me.CmbSMS.Size = New System.Drawing.Size(125, 24)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 142)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 24)
        Me.Label22.Text = "एस.एम.एस. मितिसम्मः"
        '
        'TxtSmsUpto
        '
        Me.TxtSmsUpto.Mask = "0000.00.00"
        Me.TxtSmsUpto.Location = New System.Drawing.Point(145, 142)
        Me.TxtSmsUpto.Name = "TxtSmsUpto"
        Me.TxtSmsUpto.Size = New System.Drawing.Size(125, 24)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(565, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(275, 180)
        Me.GroupBox2.Text = "धितो तथा जमानीको विवरणः"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 24)
        Me.Label18.Text = "धितो १ः"
        '
        'TxtDh1
        '
        Me.TxtDh1.Location = New System.Drawing.Point(95, 22)
        Me.TxtDh1.Name = "TxtDh1"
        Me.TxtDh1.Size = New System.Drawing.Size(110, 24)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(210, 22)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(55, 24)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.Text = "धितो २ः"
        '
        'TxtDh2
        '
        Me.TxtDh2.Location = New System.Drawing.Point(95, 52)
        Me.TxtDh2.Name = "TxtDh2"
        Me.TxtDh2.Size = New System.Drawing.Size(110, 24)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(210, 52)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(55, 24)
        '
        'lblJam1
        '
        Me.lblJam1.Location = New System.Drawing.Point(10, 82)
        Me.lblJam1.Name = "lblJam1"
        Me.lblJam1.Size = New System.Drawing.Size(80, 24)
        Me.lblJam1.Text = "जमानी १ः"
        '
        'TxtJamani1
        '
        Me.TxtJamani1.Location = New System.Drawing.Point(95, 82)
        Me.TxtJamani1.Name = "TxtJamani1"
        Me.TxtJamani1.Size = New System.Drawing.Size(110, 24)
        '
        'lblJam2
        '
        Me.lblJam2.Location = New System.Drawing.Point(10, 112)
        Me.lblJam2.Name = "lblJam2"
        Me.lblJam2.Size = New System.Drawing.Size(80, 24)
        Me.lblJam2.Text = "जमानी २ः"
        '
        'TxtJamani2
        '
        Me.TxtJamani2.Location = New System.Drawing.Point(95, 112)
        Me.TxtJamani2.Name = "TxtJamani2"
        Me.TxtJamani2.Size = New System.Drawing.Size(110, 24)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(5, 190)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(835, 150)
        Me.GroupBox1.Text = "असुली हुने खाता तथा संकलकको विवरणः"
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
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.Text = "शीर्षक नं."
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
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(420, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 24)
        Me.Label17.Text = "संकलकः"
        '
        'CmbColl
        '
        Me.CmbColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColl.Location = New System.Drawing.Point(535, 22)
        Me.CmbColl.Name = "CmbColl"
        Me.CmbColl.Size = New System.Drawing.Size(280, 24)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(420, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 24)
        Me.Label7.Text = "शाखा कोडः"
        '
        'CmbMembBranch
        '
        Me.CmbMembBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMembBranch.Location = New System.Drawing.Point(535, 52)
        Me.CmbMembBranch.Name = "CmbMembBranch"
        Me.CmbMembBranch.Size = New System.Drawing.Size(180, 24)
        '
        'TxtBrCode
        '
        Me.TxtBrCode.Location = New System.Drawing.Point(720, 52)
        Me.TxtBrCode.Name = "TxtBrCode"
        Me.TxtBrCode.Size = New System.Drawing.Size(95, 24)
        '
        'FrmNewLoan
        '
        Me.ClientSize = New System.Drawing.Size(984, 580)
        Me.Name = "FrmNewLoan"
        Me.Text = "ऋण खाता"
        Me.Controls.Add(Me.lstDefInt)
        Me.Controls.Add(Me.LstNomini)
        Me.Controls.Add(Me.LstColl)
        Me.Controls.Add(Me.LstAccType)
        Me.Controls.Add(Me.MemPhoto)
        Me.Controls.Add(Me.LstDetail)
        Me.Controls.Add(Me.CmbOrder)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.cmbBranch)
        Me.Controls.Add(Me.lblBranch)
        Me.Controls.Add(Me.TxtIDNO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtMembIDNo)
        Me.Controls.Add(Me.LblFind)
        Me.Controls.Add(Me.CmbAccType)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TabLoan)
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
        Me.TabLoan.Controls.Add(Me.TabMore)
        Me.TabLoan.Controls.Add(Me.TabSaving)
        Me.TabSaving.Controls.Add(Me.BimGrid)
        Me.TabMore.Controls.Add(Me.GroupBox1)
        Me.TabMore.Controls.Add(Me.GroupBox2)
        Me.TabMore.Controls.Add(Me.GroupBox4)
        Me.TabMore.Controls.Add(Me.GroupBox3)
        Me.TabMore.Controls.Add(Me.LblInfoz)
        Me.GroupBox3.Controls.Add(Me.TxtPasvDate)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.CmbAccStat)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TxtSetlDate)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TxtInvstDate)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TxtAccDate)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.TxtSmsUpto)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.CmbSMS)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.TxtLonAim)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.txtDefInt)
        Me.GroupBox4.Controls.Add(Me.TxtIntRate)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TxtPassAmt)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TxtJamani2)
        Me.GroupBox2.Controls.Add(Me.lblJam2)
        Me.GroupBox2.Controls.Add(Me.TxtJamani1)
        Me.GroupBox2.Controls.Add(Me.lblJam1)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TxtDh2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TxtDh1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TxtBrCode)
        Me.GroupBox1.Controls.Add(Me.CmbMembBranch)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CmbColl)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TxtNomID)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TxtNomMID)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TxtNomGrp)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CmbNomini)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.ResumeLayout(False)
    End Sub
End Class
