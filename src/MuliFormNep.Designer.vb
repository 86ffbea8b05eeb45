Partial Class MuliFormNep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MuliFormNep))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MenuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewCustomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewSaving = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewLoan = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewShare = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewEmployee = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOffice = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLetterRec = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNepCal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMembIDCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewMicroGrp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCommittee = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcLogOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSaving = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepStmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepSaving = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepWithdraw = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcDepDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMatDeps = New System.Windows.Forms.ToolStripMenuItem()
        Me.mdDepositDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepSavReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcWithdrRpt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcRegulation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDepInt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepInt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepTalika = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepIntFastPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcDepCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDepAmtList = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLoan = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLonStmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLoanInvest = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLoanReceive = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLonDetailz = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLoanSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLoanMat = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLonList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcAutoRec = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcJamani = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLonInt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mdLoanInt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPenalRate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcRecvIntPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcpayback = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcLonAmtList = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuShare = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShrStmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShareSale = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShareRet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcDvdnt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcShrDivdnt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcShrDivdnd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSbShr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShrKitta = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShrMasterList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShrCertficate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcShrAmtList = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInventory = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcInvSamanDarta = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcInvPurchaseBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcInvSalesBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcInvStock = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcInvPrvBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMulKhata = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSingleLedg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFixAset = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewFAreg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFaMagform = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFaOrder = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFaDakhila = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuJinsiRep = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcNewTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcNewTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcJournalVch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcBrTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcVchPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcBillPrnt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcExpPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.mmcIncPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBanka = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcBankDep = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcBankWdl = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcBankCheq = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBankStmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdBankIntRate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaybl = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPayStmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPayable = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSalSheet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPayAmtList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecvl = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcRecStmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcReceivable = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcRecAmtList = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcFixAset = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEOD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEOY = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuOthTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcCoopShop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcItemServiceReg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPurchaseBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSalesBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcStockDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcShopBills = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcCoopMilk = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMilkAcc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMilkColl = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMilkSales = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WholeSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.समनसवदरतToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMilkProduction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMilkMarket = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcCoopElect = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcNewEleAcc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEleRead = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEleReceive = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEleReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEleSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.smcEleRate = New System.Windows.Forms.ToolStripMenuItem()
        Me.smcElePenal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcCoopTea = New System.Windows.Forms.ToolStripMenuItem()
        Me.फरमहउसToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcEditTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcOpnImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPhotoSign = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcErrChecking = New System.Windows.Forms.ToolStripMenuItem()
        Me.करवरपरमणतगरनToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMobilePost = New System.Windows.Forms.ToolStripMenuItem()
        Me.mccCollPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDayCountz = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcAuditAdjustment = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcReverse = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDayBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcJournal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuMoreReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.चरटपरतवदनToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcmForex = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSamabesi = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMfinRep = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcMembStmnt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcFatbari = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcTopTen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcBrnchConsi = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSMSReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcCashFlow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcIncExp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcProfitLoss = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcBalSheet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcTrialBal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSpreadRate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcPEARLS = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSQL = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcSubLedg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcUserSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcDBkUP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcBasicSett = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcRptDgnr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSoftUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcWindows = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcVertFrm = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcHorzFrm = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcClozFrm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcTulbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcStbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.msBanerz = New System.Windows.Forms.ToolStripMenuItem()
        Me.msSMSform = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mcAboutGSD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mcHelpNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TulMainGrid = New System.Windows.Forms.ToolStripButton()
        Me.HelpSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolHelp = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblMode = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSLblUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDayStrt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblJodJamma = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblWord = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblLastVch = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainGrid = New FlexCell.Grid()
        Me.RtfHelp = New System.Windows.Forms.RichTextBox()
        Me.ConHlpMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuHlpCreator = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.OPDlg = New System.Windows.Forms.OpenFileDialog()
        Me.SVDlg = New System.Windows.Forms.SaveFileDialog()
        Me.GrpNameList = New System.Windows.Forms.GroupBox()
        Me.TxtFrm = New System.Windows.Forms.TextBox()
        Me.LstCustAcc = New System.Windows.Forms.ListBox()
        Me.CmbNameFind = New System.Windows.Forms.ComboBox()
        Me.ConMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SMRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.SMAcnts = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMCstmrAc = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMDepAc = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMLonAc = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMShrAc = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMEmpAc = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMmainLedg = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMNewTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.SsmJournalVch = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMInrBrTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMVchPrn = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMBilPrnt = New System.Windows.Forms.ToolStripMenuItem()
        Me.SsMColSheet = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMDayBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMJournal = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMCashDep = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMCashWD = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BimTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GrpBrCode = New System.Windows.Forms.GroupBox()
        Me.CmbFiscalYear = New System.Windows.Forms.ComboBox()
        Me.CmbStafz = New System.Windows.Forms.ComboBox()
        Me.LstStafz = New System.Windows.Forms.ListBox()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.LstLedgCode = New System.Windows.Forms.ListBox()
        Me.lblBranz = New System.Windows.Forms.Label()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.LstEng = New System.Windows.Forms.ListBox()
        Me.LstNep = New System.Windows.Forms.ListBox()
        Me.LstFont = New System.Windows.Forms.ListBox()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ConHlpMenu.SuspendLayout()
        Me.GrpNameList.SuspendLayout()
        Me.ConMenu.SuspendLayout()
        Me.GrpBrCode.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNew, Me.MenuSaving, Me.MenuLoan, Me.MenuShare, Me.MenuInventory, Me.MenuLedger, Me.MenuOthTrans, Me.MenuEdit, Me.MenuReport, Me.MenuSetting, Me.mcWindows})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.mcWindows
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1370, 28)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'MenuNew
        '
        Me.MenuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcNewCustomer, Me.mcNewSaving, Me.mcNewLoan, Me.mcNewShare, Me.mcNewEmployee, Me.mnuOffice, Me.mcNewMicroGrp, Me.mnuCommittee, Me.ToolStripSeparator4, Me.mcLogOut, Me.mcExit})
        Me.MenuNew.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuNew.Image = CType(resources.GetObject("MenuNew.Image"), System.Drawing.Image)
        Me.MenuNew.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.MenuNew.Name = "MenuNew"
        Me.MenuNew.Size = New System.Drawing.Size(59, 24)
        Me.MenuNew.Text = "नयाँ"
        '
        'mcNewCustomer
        '
        Me.mcNewCustomer.Image = CType(resources.GetObject("mcNewCustomer.Image"), System.Drawing.Image)
        Me.mcNewCustomer.ImageTransparentColor = System.Drawing.Color.Black
        Me.mcNewCustomer.Name = "mcNewCustomer"
        Me.mcNewCustomer.Size = New System.Drawing.Size(177, 24)
        Me.mcNewCustomer.Text = "सदस्यता खाता"
        '
        'mcNewSaving
        '
        Me.mcNewSaving.Image = CType(resources.GetObject("mcNewSaving.Image"), System.Drawing.Image)
        Me.mcNewSaving.ImageTransparentColor = System.Drawing.Color.Black
        Me.mcNewSaving.Name = "mcNewSaving"
        Me.mcNewSaving.Size = New System.Drawing.Size(177, 24)
        Me.mcNewSaving.Text = "बचत खाता"
        '
        'mcNewLoan
        '
        Me.mcNewLoan.Image = CType(resources.GetObject("mcNewLoan.Image"), System.Drawing.Image)
        Me.mcNewLoan.ImageTransparentColor = System.Drawing.Color.Black
        Me.mcNewLoan.Name = "mcNewLoan"
        Me.mcNewLoan.Size = New System.Drawing.Size(177, 24)
        Me.mcNewLoan.Text = "ऋण खाता"
        '
        'mcNewShare
        '
        Me.mcNewShare.Image = CType(resources.GetObject("mcNewShare.Image"), System.Drawing.Image)
        Me.mcNewShare.Name = "mcNewShare"
        Me.mcNewShare.Size = New System.Drawing.Size(177, 24)
        Me.mcNewShare.Text = "शेयर खाता"
        '
        'mcNewEmployee
        '
        Me.mcNewEmployee.Image = CType(resources.GetObject("mcNewEmployee.Image"), System.Drawing.Image)
        Me.mcNewEmployee.ImageTransparentColor = System.Drawing.Color.Black
        Me.mcNewEmployee.Name = "mcNewEmployee"
        Me.mcNewEmployee.Size = New System.Drawing.Size(177, 24)
        Me.mcNewEmployee.Text = "कर्मचारी खाता"
        '
        'mnuOffice
        '
        Me.mnuOffice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcLetterRec, Me.mcNepCal, Me.mcMembIDCard})
        Me.mnuOffice.Enabled = False
        Me.mnuOffice.Image = CType(resources.GetObject("mnuOffice.Image"), System.Drawing.Image)
        Me.mnuOffice.Name = "mnuOffice"
        Me.mnuOffice.Size = New System.Drawing.Size(177, 24)
        Me.mnuOffice.Text = "कार्यालय प्रशासन"
        '
        'mcLetterRec
        '
        Me.mcLetterRec.Name = "mcLetterRec"
        Me.mcLetterRec.Size = New System.Drawing.Size(184, 24)
        Me.mcLetterRec.Text = "चिठी दर्ता / चलानी"
        '
        'mcNepCal
        '
        Me.mcNepCal.Name = "mcNepCal"
        Me.mcNepCal.Size = New System.Drawing.Size(184, 24)
        Me.mcNepCal.Text = "नेपाली क्यालेण्डर"
        '
        'mcMembIDCard
        '
        Me.mcMembIDCard.Name = "mcMembIDCard"
        Me.mcMembIDCard.Size = New System.Drawing.Size(184, 24)
        Me.mcMembIDCard.Text = "सदस्य परिचय पत्र"
        '
        'mcNewMicroGrp
        '
        Me.mcNewMicroGrp.Image = CType(resources.GetObject("mcNewMicroGrp.Image"), System.Drawing.Image)
        Me.mcNewMicroGrp.Name = "mcNewMicroGrp"
        Me.mcNewMicroGrp.Size = New System.Drawing.Size(177, 24)
        Me.mcNewMicroGrp.Text = "लघुवित्त समुह"
        '
        'mnuCommittee
        '
        Me.mnuCommittee.Image = CType(resources.GetObject("mnuCommittee.Image"), System.Drawing.Image)
        Me.mnuCommittee.Name = "mnuCommittee"
        Me.mnuCommittee.Size = New System.Drawing.Size(177, 24)
        Me.mnuCommittee.Text = "पदाधिकारी"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(174, 6)
        '
        'mcLogOut
        '
        Me.mcLogOut.Image = CType(resources.GetObject("mcLogOut.Image"), System.Drawing.Image)
        Me.mcLogOut.Name = "mcLogOut"
        Me.mcLogOut.Size = New System.Drawing.Size(177, 24)
        Me.mcLogOut.Text = "लग आउट गर्ने"
        '
        'mcExit
        '
        Me.mcExit.Image = CType(resources.GetObject("mcExit.Image"), System.Drawing.Image)
        Me.mcExit.Name = "mcExit"
        Me.mcExit.Size = New System.Drawing.Size(177, 24)
        Me.mcExit.Text = "बन्द गर्ने"
        '
        'MenuSaving
        '
        Me.MenuSaving.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcDepStmt, Me.mcDepSaving, Me.mcDepWithdraw, Me.ToolStripSeparator6, Me.mcDepDetail, Me.mnuDepInt, Me.ToolStripSeparator9, Me.mcDepCheck, Me.mcDepAmtList})
        Me.MenuSaving.Image = CType(resources.GetObject("MenuSaving.Image"), System.Drawing.Image)
        Me.MenuSaving.Name = "MenuSaving"
        Me.MenuSaving.Size = New System.Drawing.Size(65, 24)
        Me.MenuSaving.Text = "बचत"
        '
        'mcDepStmt
        '
        Me.mcDepStmt.Image = CType(resources.GetObject("mcDepStmt.Image"), System.Drawing.Image)
        Me.mcDepStmt.ImageTransparentColor = System.Drawing.Color.Black
        Me.mcDepStmt.Name = "mcDepStmt"
        Me.mcDepStmt.Size = New System.Drawing.Size(200, 24)
        Me.mcDepStmt.Text = "बचत खाता"
        '
        'mcDepSaving
        '
        Me.mcDepSaving.Image = CType(resources.GetObject("mcDepSaving.Image"), System.Drawing.Image)
        Me.mcDepSaving.ImageTransparentColor = System.Drawing.Color.Black
        Me.mcDepSaving.Name = "mcDepSaving"
        Me.mcDepSaving.Size = New System.Drawing.Size(200, 24)
        Me.mcDepSaving.Text = "बचत जम्मा"
        '
        'mcDepWithdraw
        '
        Me.mcDepWithdraw.Image = CType(resources.GetObject("mcDepWithdraw.Image"), System.Drawing.Image)
        Me.mcDepWithdraw.Name = "mcDepWithdraw"
        Me.mcDepWithdraw.Size = New System.Drawing.Size(200, 24)
        Me.mcDepWithdraw.Text = "बचत फिर्ता"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(197, 6)
        '
        'mcDepDetail
        '
        Me.mcDepDetail.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcMatDeps, Me.mdDepositDetail, Me.mcDepSavReport, Me.mcWithdrRpt, Me.mcRegulation})
        Me.mcDepDetail.Image = CType(resources.GetObject("mcDepDetail.Image"), System.Drawing.Image)
        Me.mcDepDetail.Name = "mcDepDetail"
        Me.mcDepDetail.Size = New System.Drawing.Size(200, 24)
        Me.mcDepDetail.Text = "बचत विवरण"
        '
        'mcMatDeps
        '
        Me.mcMatDeps.Image = CType(resources.GetObject("mcMatDeps.Image"), System.Drawing.Image)
        Me.mcMatDeps.Name = "mcMatDeps"
        Me.mcMatDeps.Size = New System.Drawing.Size(193, 24)
        Me.mcMatDeps.Text = "अवधि पुगेको बचत"
        '
        'mdDepositDetail
        '
        Me.mdDepositDetail.Image = CType(resources.GetObject("mdDepositDetail.Image"), System.Drawing.Image)
        Me.mdDepositDetail.Name = "mdDepositDetail"
        Me.mdDepositDetail.Size = New System.Drawing.Size(193, 24)
        Me.mdDepositDetail.Text = "विस्तृत बचत सुची"
        '
        'mcDepSavReport
        '
        Me.mcDepSavReport.Image = CType(resources.GetObject("mcDepSavReport.Image"), System.Drawing.Image)
        Me.mcDepSavReport.Name = "mcDepSavReport"
        Me.mcDepSavReport.Size = New System.Drawing.Size(193, 24)
        Me.mcDepSavReport.Text = "बचत जम्मा प्रतिवेदन"
        '
        'mcWithdrRpt
        '
        Me.mcWithdrRpt.Image = CType(resources.GetObject("mcWithdrRpt.Image"), System.Drawing.Image)
        Me.mcWithdrRpt.Name = "mcWithdrRpt"
        Me.mcWithdrRpt.Size = New System.Drawing.Size(193, 24)
        Me.mcWithdrRpt.Text = "बचत फिर्ता प्रतिवेदन"
        '
        'mcRegulation
        '
        Me.mcRegulation.Image = CType(resources.GetObject("mcRegulation.Image"), System.Drawing.Image)
        Me.mcRegulation.Name = "mcRegulation"
        Me.mcRegulation.Size = New System.Drawing.Size(193, 24)
        Me.mcRegulation.Text = "बचतको नियमितता"
        '
        'mnuDepInt
        '
        Me.mnuDepInt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcDepInt, Me.mcDepTalika, Me.mcDepIntFastPost})
        Me.mnuDepInt.Image = CType(resources.GetObject("mnuDepInt.Image"), System.Drawing.Image)
        Me.mnuDepInt.Name = "mnuDepInt"
        Me.mnuDepInt.Size = New System.Drawing.Size(200, 24)
        Me.mnuDepInt.Text = "व्याज हिसाव"
        '
        'mcDepInt
        '
        Me.mcDepInt.Image = CType(resources.GetObject("mcDepInt.Image"), System.Drawing.Image)
        Me.mcDepInt.Name = "mcDepInt"
        Me.mcDepInt.Size = New System.Drawing.Size(206, 24)
        Me.mcDepInt.Text = "व्याज सुची"
        '
        'mcDepTalika
        '
        Me.mcDepTalika.Image = CType(resources.GetObject("mcDepTalika.Image"), System.Drawing.Image)
        Me.mcDepTalika.Name = "mcDepTalika"
        Me.mcDepTalika.Size = New System.Drawing.Size(206, 24)
        Me.mcDepTalika.Text = "व्याज भुक्तानी तालिका"
        '
        'mcDepIntFastPost
        '
        Me.mcDepIntFastPost.Image = CType(resources.GetObject("mcDepIntFastPost.Image"), System.Drawing.Image)
        Me.mcDepIntFastPost.Name = "mcDepIntFastPost"
        Me.mcDepIntFastPost.Size = New System.Drawing.Size(206, 24)
        Me.mcDepIntFastPost.Text = "ब्याज पोष्टीङ्ग"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(197, 6)
        '
        'mcDepCheck
        '
        Me.mcDepCheck.Image = CType(resources.GetObject("mcDepCheck.Image"), System.Drawing.Image)
        Me.mcDepCheck.Name = "mcDepCheck"
        Me.mcDepCheck.Size = New System.Drawing.Size(200, 24)
        Me.mcDepCheck.Text = "चेकबुक"
        '
        'mcDepAmtList
        '
        Me.mcDepAmtList.Image = CType(resources.GetObject("mcDepAmtList.Image"), System.Drawing.Image)
        Me.mcDepAmtList.Name = "mcDepAmtList"
        Me.mcDepAmtList.Size = New System.Drawing.Size(200, 24)
        Me.mcDepAmtList.Text = "रकम सहित नामावली"
        '
        'MenuLoan
        '
        Me.MenuLoan.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcLonStmt, Me.mcLoanInvest, Me.mcLoanReceive, Me.ToolStripSeparator3, Me.mnuLonDetailz, Me.mnuLonInt, Me.ToolStripSeparator7, Me.mcpayback, Me.mcLonAmtList})
        Me.MenuLoan.Image = CType(resources.GetObject("MenuLoan.Image"), System.Drawing.Image)
        Me.MenuLoan.Name = "MenuLoan"
        Me.MenuLoan.Size = New System.Drawing.Size(62, 24)
        Me.MenuLoan.Text = "ऋण"
        '
        'mcLonStmt
        '
        Me.mcLonStmt.Image = CType(resources.GetObject("mcLonStmt.Image"), System.Drawing.Image)
        Me.mcLonStmt.Name = "mcLonStmt"
        Me.mcLonStmt.Size = New System.Drawing.Size(200, 24)
        Me.mcLonStmt.Text = "ऋण खाता"
        '
        'mcLoanInvest
        '
        Me.mcLoanInvest.Image = CType(resources.GetObject("mcLoanInvest.Image"), System.Drawing.Image)
        Me.mcLoanInvest.Name = "mcLoanInvest"
        Me.mcLoanInvest.Size = New System.Drawing.Size(200, 24)
        Me.mcLoanInvest.Text = "ऋण लगानी"
        '
        'mcLoanReceive
        '
        Me.mcLoanReceive.Image = CType(resources.GetObject("mcLoanReceive.Image"), System.Drawing.Image)
        Me.mcLoanReceive.Name = "mcLoanReceive"
        Me.mcLoanReceive.Size = New System.Drawing.Size(200, 24)
        Me.mcLoanReceive.Text = "ऋण/व्याज असुली"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(197, 6)
        '
        'mnuLonDetailz
        '
        Me.mnuLonDetailz.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcLoanSummary, Me.mcLoanMat, Me.mcLonList, Me.mcAutoRec, Me.mcJamani})
        Me.mnuLonDetailz.Image = CType(resources.GetObject("mnuLonDetailz.Image"), System.Drawing.Image)
        Me.mnuLonDetailz.Name = "mnuLonDetailz"
        Me.mnuLonDetailz.Size = New System.Drawing.Size(200, 24)
        Me.mnuLonDetailz.Text = "ऋण विवरण"
        '
        'mcLoanSummary
        '
        Me.mcLoanSummary.Image = CType(resources.GetObject("mcLoanSummary.Image"), System.Drawing.Image)
        Me.mcLoanSummary.Name = "mcLoanSummary"
        Me.mcLoanSummary.Size = New System.Drawing.Size(196, 24)
        Me.mcLoanSummary.Text = "समष्टिगत प्रतिवेदन"
        '
        'mcLoanMat
        '
        Me.mcLoanMat.Image = CType(resources.GetObject("mcLoanMat.Image"), System.Drawing.Image)
        Me.mcLoanMat.Name = "mcLoanMat"
        Me.mcLoanMat.Size = New System.Drawing.Size(196, 24)
        Me.mcLoanMat.Text = "ऋण एजिङ्ग प्रतिवेदन"
        '
        'mcLonList
        '
        Me.mcLonList.Image = CType(resources.GetObject("mcLonList.Image"), System.Drawing.Image)
        Me.mcLonList.Name = "mcLonList"
        Me.mcLonList.Size = New System.Drawing.Size(196, 24)
        Me.mcLonList.Text = "विस्तृत ऋण सुची"
        '
        'mcAutoRec
        '
        Me.mcAutoRec.Image = CType(resources.GetObject("mcAutoRec.Image"), System.Drawing.Image)
        Me.mcAutoRec.Name = "mcAutoRec"
        Me.mcAutoRec.Size = New System.Drawing.Size(196, 24)
        Me.mcAutoRec.Text = "स्वतः असुली"
        '
        'mcJamani
        '
        Me.mcJamani.Image = CType(resources.GetObject("mcJamani.Image"), System.Drawing.Image)
        Me.mcJamani.Name = "mcJamani"
        Me.mcJamani.Size = New System.Drawing.Size(196, 24)
        Me.mcJamani.Text = "जमानीको विवरण"
        '
        'mnuLonInt
        '
        Me.mnuLonInt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mdLoanInt, Me.mcPenalRate, Me.mcRecvIntPost})
        Me.mnuLonInt.Image = CType(resources.GetObject("mnuLonInt.Image"), System.Drawing.Image)
        Me.mnuLonInt.Name = "mnuLonInt"
        Me.mnuLonInt.Size = New System.Drawing.Size(200, 24)
        Me.mnuLonInt.Text = "व्याज हिसाव"
        '
        'mdLoanInt
        '
        Me.mdLoanInt.Image = CType(resources.GetObject("mdLoanInt.Image"), System.Drawing.Image)
        Me.mdLoanInt.Name = "mdLoanInt"
        Me.mdLoanInt.Size = New System.Drawing.Size(180, 24)
        Me.mdLoanInt.Text = "व्याज/हर्जाना सुची"
        '
        'mcPenalRate
        '
        Me.mcPenalRate.Image = CType(resources.GetObject("mcPenalRate.Image"), System.Drawing.Image)
        Me.mcPenalRate.Name = "mcPenalRate"
        Me.mcPenalRate.Size = New System.Drawing.Size(180, 24)
        Me.mcPenalRate.Text = "हर्जाना सेटीङ्ग"
        '
        'mcRecvIntPost
        '
        Me.mcRecvIntPost.Image = CType(resources.GetObject("mcRecvIntPost.Image"), System.Drawing.Image)
        Me.mcRecvIntPost.Name = "mcRecvIntPost"
        Me.mcRecvIntPost.Size = New System.Drawing.Size(180, 24)
        Me.mcRecvIntPost.Text = "पाउनुपर्ने व्याज"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(197, 6)
        '
        'mcpayback
        '
        Me.mcpayback.Image = CType(resources.GetObject("mcpayback.Image"), System.Drawing.Image)
        Me.mcpayback.Name = "mcpayback"
        Me.mcpayback.Size = New System.Drawing.Size(200, 24)
        Me.mcpayback.Text = "असुली तालिका"
        '
        'mcLonAmtList
        '
        Me.mcLonAmtList.Image = CType(resources.GetObject("mcLonAmtList.Image"), System.Drawing.Image)
        Me.mcLonAmtList.Name = "mcLonAmtList"
        Me.mcLonAmtList.Size = New System.Drawing.Size(200, 24)
        Me.mcLonAmtList.Text = "रकम सहित नामावली"
        '
        'MenuShare
        '
        Me.MenuShare.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcShrStmt, Me.mcShareSale, Me.mcShareRet, Me.ToolStripSeparator11, Me.mcDvdnt, Me.mnuSbShr, Me.ToolStripSeparator10, Me.mcShrAmtList})
        Me.MenuShare.Image = CType(resources.GetObject("MenuShare.Image"), System.Drawing.Image)
        Me.MenuShare.Name = "MenuShare"
        Me.MenuShare.Size = New System.Drawing.Size(65, 24)
        Me.MenuShare.Text = "शेयर"
        '
        'mcShrStmt
        '
        Me.mcShrStmt.Image = CType(resources.GetObject("mcShrStmt.Image"), System.Drawing.Image)
        Me.mcShrStmt.Name = "mcShrStmt"
        Me.mcShrStmt.Size = New System.Drawing.Size(200, 24)
        Me.mcShrStmt.Text = "शेयर खाता"
        '
        'mcShareSale
        '
        Me.mcShareSale.Image = CType(resources.GetObject("mcShareSale.Image"), System.Drawing.Image)
        Me.mcShareSale.Name = "mcShareSale"
        Me.mcShareSale.Size = New System.Drawing.Size(200, 24)
        Me.mcShareSale.Text = "शेयर विक्री"
        '
        'mcShareRet
        '
        Me.mcShareRet.Image = CType(resources.GetObject("mcShareRet.Image"), System.Drawing.Image)
        Me.mcShareRet.Name = "mcShareRet"
        Me.mcShareRet.Size = New System.Drawing.Size(200, 24)
        Me.mcShareRet.Text = "शेयर फिर्ता"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(197, 6)
        '
        'mcDvdnt
        '
        Me.mcDvdnt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mmcShrDivdnt, Me.mmcShrDivdnd})
        Me.mcDvdnt.Image = CType(resources.GetObject("mcDvdnt.Image"), System.Drawing.Image)
        Me.mcDvdnt.Name = "mcDvdnt"
        Me.mcDvdnt.Size = New System.Drawing.Size(200, 24)
        Me.mcDvdnt.Text = "लाभांश वितरण"
        '
        'mmcShrDivdnt
        '
        Me.mmcShrDivdnt.Image = CType(resources.GetObject("mmcShrDivdnt.Image"), System.Drawing.Image)
        Me.mmcShrDivdnt.Name = "mmcShrDivdnt"
        Me.mmcShrDivdnt.Size = New System.Drawing.Size(168, 24)
        Me.mmcShrDivdnt.Text = "शेयर लाभांश"
        '
        'mmcShrDivdnd
        '
        Me.mmcShrDivdnd.Image = CType(resources.GetObject("mmcShrDivdnd.Image"), System.Drawing.Image)
        Me.mmcShrDivdnd.Name = "mmcShrDivdnd"
        Me.mmcShrDivdnd.Size = New System.Drawing.Size(168, 24)
        Me.mmcShrDivdnd.Text = "योगदान लाभांश"
        '
        'mnuSbShr
        '
        Me.mnuSbShr.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcShrKitta, Me.mcShrMasterList, Me.mcShrCertficate})
        Me.mnuSbShr.Image = CType(resources.GetObject("mnuSbShr.Image"), System.Drawing.Image)
        Me.mnuSbShr.Name = "mnuSbShr"
        Me.mnuSbShr.Size = New System.Drawing.Size(200, 24)
        Me.mnuSbShr.Text = "शेयर विवरण"
        '
        'mcShrKitta
        '
        Me.mcShrKitta.Image = CType(resources.GetObject("mcShrKitta.Image"), System.Drawing.Image)
        Me.mcShrKitta.Name = "mcShrKitta"
        Me.mcShrKitta.Size = New System.Drawing.Size(162, 24)
        Me.mcShrKitta.Text = "कित्ता विवरण"
        '
        'mcShrMasterList
        '
        Me.mcShrMasterList.Image = CType(resources.GetObject("mcShrMasterList.Image"), System.Drawing.Image)
        Me.mcShrMasterList.Name = "mcShrMasterList"
        Me.mcShrMasterList.Size = New System.Drawing.Size(162, 24)
        Me.mcShrMasterList.Text = "विस्तृत सुची"
        '
        'mcShrCertficate
        '
        Me.mcShrCertficate.Image = CType(resources.GetObject("mcShrCertficate.Image"), System.Drawing.Image)
        Me.mcShrCertficate.Name = "mcShrCertficate"
        Me.mcShrCertficate.Size = New System.Drawing.Size(162, 24)
        Me.mcShrCertficate.Text = "शेयर प्रमाणपत्र"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(197, 6)
        '
        'mcShrAmtList
        '
        Me.mcShrAmtList.Image = CType(resources.GetObject("mcShrAmtList.Image"), System.Drawing.Image)
        Me.mcShrAmtList.Name = "mcShrAmtList"
        Me.mcShrAmtList.Size = New System.Drawing.Size(200, 24)
        Me.mcShrAmtList.Text = "रकम सहित नामावली"
        '
        'MenuInventory
        '
        Me.MenuInventory.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcInvSamanDarta, Me.mcInvPurchaseBill, Me.mcInvSalesBill, Me.mcInvStock, Me.mcInvPrvBill})
        Me.MenuInventory.Image = CType(resources.GetObject("MenuInventory.Image"), System.Drawing.Image)
        Me.MenuInventory.Name = "MenuInventory"
        Me.MenuInventory.Size = New System.Drawing.Size(126, 24)
        Me.MenuInventory.Text = "इन्भेट्री कारोवार"
        Me.MenuInventory.Visible = False
        '
        'mcInvSamanDarta
        '
        Me.mcInvSamanDarta.Image = CType(resources.GetObject("mcInvSamanDarta.Image"), System.Drawing.Image)
        Me.mcInvSamanDarta.Name = "mcInvSamanDarta"
        Me.mcInvSamanDarta.Size = New System.Drawing.Size(176, 24)
        Me.mcInvSamanDarta.Text = "सामान/सेवा दर्ता"
        '
        'mcInvPurchaseBill
        '
        Me.mcInvPurchaseBill.Image = CType(resources.GetObject("mcInvPurchaseBill.Image"), System.Drawing.Image)
        Me.mcInvPurchaseBill.Name = "mcInvPurchaseBill"
        Me.mcInvPurchaseBill.Size = New System.Drawing.Size(176, 24)
        Me.mcInvPurchaseBill.Text = "खरिद बिल"
        '
        'mcInvSalesBill
        '
        Me.mcInvSalesBill.Image = CType(resources.GetObject("mcInvSalesBill.Image"), System.Drawing.Image)
        Me.mcInvSalesBill.Name = "mcInvSalesBill"
        Me.mcInvSalesBill.Size = New System.Drawing.Size(176, 24)
        Me.mcInvSalesBill.Text = "बिक्री बिल"
        '
        'mcInvStock
        '
        Me.mcInvStock.Image = CType(resources.GetObject("mcInvStock.Image"), System.Drawing.Image)
        Me.mcInvStock.Name = "mcInvStock"
        Me.mcInvStock.Size = New System.Drawing.Size(176, 24)
        Me.mcInvStock.Text = "गोदामको अवस्था"
        '
        'mcInvPrvBill
        '
        Me.mcInvPrvBill.Image = CType(resources.GetObject("mcInvPrvBill.Image"), System.Drawing.Image)
        Me.mcInvPrvBill.Name = "mcInvPrvBill"
        Me.mcInvPrvBill.Size = New System.Drawing.Size(176, 24)
        Me.mcInvPrvBill.Text = "पुराना विल संग्रह"
        '
        'MenuLedger
        '
        Me.MenuLedger.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcMulKhata, Me.mcSingleLedg, Me.mnuFixAset, Me.ToolStripSeparator13, Me.mcNewTrans, Me.mnuBanka, Me.mnuPaybl, Me.mnuRecvl, Me.ToolStripSeparator12, Me.mcFixAset, Me.mcEOD, Me.mcEOY})
        Me.MenuLedger.Image = CType(resources.GetObject("MenuLedger.Image"), System.Drawing.Image)
        Me.MenuLedger.Name = "MenuLedger"
        Me.MenuLedger.Size = New System.Drawing.Size(67, 24)
        Me.MenuLedger.Text = "खाता"
        '
        'mcMulKhata
        '
        Me.mcMulKhata.Image = CType(resources.GetObject("mcMulKhata.Image"), System.Drawing.Image)
        Me.mcMulKhata.Name = "mcMulKhata"
        Me.mcMulKhata.Size = New System.Drawing.Size(178, 24)
        Me.mcMulKhata.Text = "मुलखाता"
        '
        'mcSingleLedg
        '
        Me.mcSingleLedg.Image = CType(resources.GetObject("mcSingleLedg.Image"), System.Drawing.Image)
        Me.mcSingleLedg.Name = "mcSingleLedg"
        Me.mcSingleLedg.ShortcutKeyDisplayString = ""
        Me.mcSingleLedg.Size = New System.Drawing.Size(178, 24)
        Me.mcSingleLedg.Text = "सहायक खाता"
        '
        'mnuFixAset
        '
        Me.mnuFixAset.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewFAreg, Me.mnuFaMagform, Me.mnuFaOrder, Me.mnuFaDakhila, Me.mnuJinsiRep})
        Me.mnuFixAset.Image = CType(resources.GetObject("mnuFixAset.Image"), System.Drawing.Image)
        Me.mnuFixAset.Name = "mnuFixAset"
        Me.mnuFixAset.Size = New System.Drawing.Size(178, 24)
        Me.mnuFixAset.Text = "स्थिर सम्पत्ति"
        Me.mnuFixAset.Visible = False
        '
        'mnuNewFAreg
        '
        Me.mnuNewFAreg.Image = CType(resources.GetObject("mnuNewFAreg.Image"), System.Drawing.Image)
        Me.mnuNewFAreg.Name = "mnuNewFAreg"
        Me.mnuNewFAreg.Size = New System.Drawing.Size(176, 24)
        Me.mnuNewFAreg.Text = "नयाँ सामान दर्ता"
        '
        'mnuFaMagform
        '
        Me.mnuFaMagform.Image = CType(resources.GetObject("mnuFaMagform.Image"), System.Drawing.Image)
        Me.mnuFaMagform.Name = "mnuFaMagform"
        Me.mnuFaMagform.Size = New System.Drawing.Size(176, 24)
        Me.mnuFaMagform.Text = "माग फाराम"
        '
        'mnuFaOrder
        '
        Me.mnuFaOrder.Image = CType(resources.GetObject("mnuFaOrder.Image"), System.Drawing.Image)
        Me.mnuFaOrder.Name = "mnuFaOrder"
        Me.mnuFaOrder.Size = New System.Drawing.Size(176, 24)
        Me.mnuFaOrder.Text = "खरिद आदेश"
        '
        'mnuFaDakhila
        '
        Me.mnuFaDakhila.Image = CType(resources.GetObject("mnuFaDakhila.Image"), System.Drawing.Image)
        Me.mnuFaDakhila.Name = "mnuFaDakhila"
        Me.mnuFaDakhila.Size = New System.Drawing.Size(176, 24)
        Me.mnuFaDakhila.Text = "दाखिला प्रतिवेदन"
        '
        'mnuJinsiRep
        '
        Me.mnuJinsiRep.Image = CType(resources.GetObject("mnuJinsiRep.Image"), System.Drawing.Image)
        Me.mnuJinsiRep.Name = "mnuJinsiRep"
        Me.mnuJinsiRep.Size = New System.Drawing.Size(176, 24)
        Me.mnuJinsiRep.Text = "जिन्सी मौज्दात"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(175, 6)
        '
        'mcNewTrans
        '
        Me.mcNewTrans.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mmcNewTrans, Me.mmcJournalVch, Me.mmcBrTrans, Me.mmcVchPrint, Me.mmcBillPrnt, Me.mmcExpPost, Me.mmcIncPost})
        Me.mcNewTrans.Image = CType(resources.GetObject("mcNewTrans.Image"), System.Drawing.Image)
        Me.mcNewTrans.Name = "mcNewTrans"
        Me.mcNewTrans.Size = New System.Drawing.Size(178, 24)
        Me.mcNewTrans.Text = "कारोवार"
        '
        'mmcNewTrans
        '
        Me.mmcNewTrans.Image = CType(resources.GetObject("mmcNewTrans.Image"), System.Drawing.Image)
        Me.mmcNewTrans.Name = "mmcNewTrans"
        Me.mmcNewTrans.Size = New System.Drawing.Size(196, 24)
        Me.mmcNewTrans.Text = "नयाँ कारोवार"
        '
        'mmcJournalVch
        '
        Me.mmcJournalVch.Image = Global.Soldavo.My.Resources.Resources._Report2
        Me.mmcJournalVch.Name = "mmcJournalVch"
        Me.mmcJournalVch.Size = New System.Drawing.Size(196, 24)
        Me.mmcJournalVch.Text = "जरनल भौचर"
        '
        'mmcBrTrans
        '
        Me.mmcBrTrans.Image = CType(resources.GetObject("mmcBrTrans.Image"), System.Drawing.Image)
        Me.mmcBrTrans.Name = "mmcBrTrans"
        Me.mmcBrTrans.Size = New System.Drawing.Size(196, 24)
        Me.mmcBrTrans.Text = "अन्तरशाखा कारोवार"
        '
        'mmcVchPrint
        '
        Me.mmcVchPrint.Image = CType(resources.GetObject("mmcVchPrint.Image"), System.Drawing.Image)
        Me.mmcVchPrint.Name = "mmcVchPrint"
        Me.mmcVchPrint.Size = New System.Drawing.Size(196, 24)
        Me.mmcVchPrint.Text = "भौचर प्रिन्ट"
        '
        'mmcBillPrnt
        '
        Me.mmcBillPrnt.Image = CType(resources.GetObject("mmcBillPrnt.Image"), System.Drawing.Image)
        Me.mmcBillPrnt.Name = "mmcBillPrnt"
        Me.mmcBillPrnt.Size = New System.Drawing.Size(196, 24)
        Me.mmcBillPrnt.Text = "रसिद प्रिन्ट"
        '
        'mmcExpPost
        '
        Me.mmcExpPost.Image = CType(resources.GetObject("mmcExpPost.Image"), System.Drawing.Image)
        Me.mmcExpPost.Name = "mmcExpPost"
        Me.mmcExpPost.Size = New System.Drawing.Size(196, 24)
        Me.mmcExpPost.Text = "खर्च पोष्टीङ्ग"
        '
        'mmcIncPost
        '
        Me.mmcIncPost.Image = CType(resources.GetObject("mmcIncPost.Image"), System.Drawing.Image)
        Me.mmcIncPost.Name = "mmcIncPost"
        Me.mmcIncPost.Size = New System.Drawing.Size(196, 24)
        Me.mmcIncPost.Text = "आम्दानी पोष्टीङ्ग"
        '
        'mnuBanka
        '
        Me.mnuBanka.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcBankDep, Me.mcBankWdl, Me.mcBankCheq, Me.mnuBankStmt, Me.CmdBankIntRate})
        Me.mnuBanka.Image = CType(resources.GetObject("mnuBanka.Image"), System.Drawing.Image)
        Me.mnuBanka.Name = "mnuBanka"
        Me.mnuBanka.Size = New System.Drawing.Size(178, 24)
        Me.mnuBanka.Text = "बैंक हिसाव"
        '
        'mcBankDep
        '
        Me.mcBankDep.Image = CType(resources.GetObject("mcBankDep.Image"), System.Drawing.Image)
        Me.mcBankDep.Name = "mcBankDep"
        Me.mcBankDep.Size = New System.Drawing.Size(151, 24)
        Me.mcBankDep.Text = "बैंक दाखिला"
        '
        'mcBankWdl
        '
        Me.mcBankWdl.Image = CType(resources.GetObject("mcBankWdl.Image"), System.Drawing.Image)
        Me.mcBankWdl.Name = "mcBankWdl"
        Me.mcBankWdl.Size = New System.Drawing.Size(151, 24)
        Me.mcBankWdl.Text = "बैंक आम्दानी"
        '
        'mcBankCheq
        '
        Me.mcBankCheq.Image = CType(resources.GetObject("mcBankCheq.Image"), System.Drawing.Image)
        Me.mcBankCheq.Name = "mcBankCheq"
        Me.mcBankCheq.Size = New System.Drawing.Size(151, 24)
        Me.mcBankCheq.Text = "चेकबुक"
        '
        'mnuBankStmt
        '
        Me.mnuBankStmt.Image = CType(resources.GetObject("mnuBankStmt.Image"), System.Drawing.Image)
        Me.mnuBankStmt.Name = "mnuBankStmt"
        Me.mnuBankStmt.Size = New System.Drawing.Size(151, 24)
        Me.mnuBankStmt.Text = "बैंक स्टेटमेन्ट"
        '
        'CmdBankIntRate
        '
        Me.CmdBankIntRate.Image = CType(resources.GetObject("CmdBankIntRate.Image"), System.Drawing.Image)
        Me.CmdBankIntRate.Name = "CmdBankIntRate"
        Me.CmdBankIntRate.Size = New System.Drawing.Size(151, 24)
        Me.CmdBankIntRate.Text = "ब्याज दर"
        '
        'mnuPaybl
        '
        Me.mnuPaybl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcPayStmt, Me.mcPayable, Me.mcSalSheet, Me.mcPayAmtList})
        Me.mnuPaybl.Image = CType(resources.GetObject("mnuPaybl.Image"), System.Drawing.Image)
        Me.mnuPaybl.Name = "mnuPaybl"
        Me.mnuPaybl.Size = New System.Drawing.Size(178, 24)
        Me.mnuPaybl.Text = "भुक्तानी दिनुपर्ने"
        '
        'mcPayStmt
        '
        Me.mcPayStmt.Image = CType(resources.GetObject("mcPayStmt.Image"), System.Drawing.Image)
        Me.mcPayStmt.Name = "mcPayStmt"
        Me.mcPayStmt.Size = New System.Drawing.Size(200, 24)
        Me.mcPayStmt.Text = "व्यक्तिगत खाता"
        '
        'mcPayable
        '
        Me.mcPayable.Image = CType(resources.GetObject("mcPayable.Image"), System.Drawing.Image)
        Me.mcPayable.Name = "mcPayable"
        Me.mcPayable.Size = New System.Drawing.Size(200, 24)
        Me.mcPayable.Text = "कारोवार पोष्टिङ्ग"
        '
        'mcSalSheet
        '
        Me.mcSalSheet.Image = CType(resources.GetObject("mcSalSheet.Image"), System.Drawing.Image)
        Me.mcSalSheet.Name = "mcSalSheet"
        Me.mcSalSheet.Size = New System.Drawing.Size(200, 24)
        Me.mcSalSheet.Text = "तलवी भरपाई"
        '
        'mcPayAmtList
        '
        Me.mcPayAmtList.Image = CType(resources.GetObject("mcPayAmtList.Image"), System.Drawing.Image)
        Me.mcPayAmtList.Name = "mcPayAmtList"
        Me.mcPayAmtList.Size = New System.Drawing.Size(200, 24)
        Me.mcPayAmtList.Text = "रकम सहित नामावली"
        '
        'mnuRecvl
        '
        Me.mnuRecvl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcRecStmt, Me.mcReceivable, Me.mcRecAmtList})
        Me.mnuRecvl.Image = CType(resources.GetObject("mnuRecvl.Image"), System.Drawing.Image)
        Me.mnuRecvl.Name = "mnuRecvl"
        Me.mnuRecvl.Size = New System.Drawing.Size(178, 24)
        Me.mnuRecvl.Text = "भुक्तानी पाउनुपर्ने"
        '
        'mcRecStmt
        '
        Me.mcRecStmt.Image = CType(resources.GetObject("mcRecStmt.Image"), System.Drawing.Image)
        Me.mcRecStmt.Name = "mcRecStmt"
        Me.mcRecStmt.Size = New System.Drawing.Size(200, 24)
        Me.mcRecStmt.Text = "व्यक्तिगत खाता"
        '
        'mcReceivable
        '
        Me.mcReceivable.Image = CType(resources.GetObject("mcReceivable.Image"), System.Drawing.Image)
        Me.mcReceivable.Name = "mcReceivable"
        Me.mcReceivable.Size = New System.Drawing.Size(200, 24)
        Me.mcReceivable.Text = "कारोवार पोष्टिङ्ग"
        '
        'mcRecAmtList
        '
        Me.mcRecAmtList.Image = CType(resources.GetObject("mcRecAmtList.Image"), System.Drawing.Image)
        Me.mcRecAmtList.Name = "mcRecAmtList"
        Me.mcRecAmtList.Size = New System.Drawing.Size(200, 24)
        Me.mcRecAmtList.Text = "रकम सहित नामावली"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
