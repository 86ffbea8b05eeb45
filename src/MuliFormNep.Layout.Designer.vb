Partial Class MuliFormNep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MuliFormNep))
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(175, 6)
        '
        'mcFixAset
        '
        Me.mcFixAset.Image = CType(resources.GetObject("mcFixAset.Image"), System.Drawing.Image)
        Me.mcFixAset.Name = "mcFixAset"
        Me.mcFixAset.Size = New System.Drawing.Size(178, 24)
        Me.mcFixAset.Text = "स्थिर सम्पत्ती"
        '
        'mcEOD
        '
        Me.mcEOD.Image = CType(resources.GetObject("mcEOD.Image"), System.Drawing.Image)
        Me.mcEOD.Name = "mcEOD"
        Me.mcEOD.Size = New System.Drawing.Size(178, 24)
        Me.mcEOD.Text = "दैनिक खातावन्दी"
        '
        'mcEOY
        '
        Me.mcEOY.Image = CType(resources.GetObject("mcEOY.Image"), System.Drawing.Image)
        Me.mcEOY.Name = "mcEOY"
        Me.mcEOY.Size = New System.Drawing.Size(178, 24)
        Me.mcEOY.Text = "वार्षिक खातावन्दी"
        '
        'MenuOthTrans
        '
        Me.MenuOthTrans.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcCoopShop, Me.mcCoopMilk, Me.mcCoopElect, Me.mcCoopTea, Me.फरमहउसToolStripMenuItem})
        Me.MenuOthTrans.Image = CType(resources.GetObject("MenuOthTrans.Image"), System.Drawing.Image)
        Me.MenuOthTrans.Name = "MenuOthTrans"
        Me.MenuOthTrans.Size = New System.Drawing.Size(115, 24)
        Me.MenuOthTrans.Text = "अन्य कारोवार"
        '
        'mcCoopShop
        '
        Me.mcCoopShop.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcItemServiceReg, Me.mcPurchaseBill, Me.mcSalesBill, Me.mcStockDetail, Me.mcShopBills})
        Me.mcCoopShop.Image = CType(resources.GetObject("mcCoopShop.Image"), System.Drawing.Image)
        Me.mcCoopShop.Name = "mcCoopShop"
        Me.mcCoopShop.Size = New System.Drawing.Size(170, 24)
        Me.mcCoopShop.Text = "सहकारी पसल"
        '
        'mcItemServiceReg
        '
        Me.mcItemServiceReg.Image = CType(resources.GetObject("mcItemServiceReg.Image"), System.Drawing.Image)
        Me.mcItemServiceReg.Name = "mcItemServiceReg"
        Me.mcItemServiceReg.Size = New System.Drawing.Size(176, 24)
        Me.mcItemServiceReg.Text = "सामान/सेवा दर्ता"
        '
        'mcPurchaseBill
        '
        Me.mcPurchaseBill.Image = CType(resources.GetObject("mcPurchaseBill.Image"), System.Drawing.Image)
        Me.mcPurchaseBill.Name = "mcPurchaseBill"
        Me.mcPurchaseBill.Size = New System.Drawing.Size(176, 24)
        Me.mcPurchaseBill.Text = "खरिद विल"
        '
        'mcSalesBill
        '
        Me.mcSalesBill.Image = CType(resources.GetObject("mcSalesBill.Image"), System.Drawing.Image)
        Me.mcSalesBill.Name = "mcSalesBill"
        Me.mcSalesBill.Size = New System.Drawing.Size(176, 24)
        Me.mcSalesBill.Text = "विक्री विल"
        '
        'mcStockDetail
        '
        Me.mcStockDetail.Image = CType(resources.GetObject("mcStockDetail.Image"), System.Drawing.Image)
        Me.mcStockDetail.Name = "mcStockDetail"
        Me.mcStockDetail.Size = New System.Drawing.Size(176, 24)
        Me.mcStockDetail.Text = "गोदामको अवस्था"
        '
        'mcShopBills
        '
        Me.mcShopBills.Image = CType(resources.GetObject("mcShopBills.Image"), System.Drawing.Image)
        Me.mcShopBills.Name = "mcShopBills"
        Me.mcShopBills.Size = New System.Drawing.Size(176, 24)
        Me.mcShopBills.Text = "पुराना विल संग्रह"
        '
        'mcCoopMilk
        '
        Me.mcCoopMilk.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcMilkAcc, Me.mcMilkColl, Me.mcMilkSales, Me.समनसवदरतToolStripMenuItem, Me.mcMilkProduction, Me.mcMilkMarket})
        Me.mcCoopMilk.Image = CType(resources.GetObject("mcCoopMilk.Image"), System.Drawing.Image)
        Me.mcCoopMilk.Name = "mcCoopMilk"
        Me.mcCoopMilk.Size = New System.Drawing.Size(170, 24)
        Me.mcCoopMilk.Text = "दुग्ध कारोवार"
        '
        'mcMilkAcc
        '
        Me.mcMilkAcc.Image = CType(resources.GetObject("mcMilkAcc.Image"), System.Drawing.Image)
        Me.mcMilkAcc.Name = "mcMilkAcc"
        Me.mcMilkAcc.Size = New System.Drawing.Size(209, 24)
        Me.mcMilkAcc.Text = "कृषक/उपभोक्ता खाता"
        '
        'mcMilkColl
        '
        Me.mcMilkColl.Image = CType(resources.GetObject("mcMilkColl.Image"), System.Drawing.Image)
        Me.mcMilkColl.Name = "mcMilkColl"
        Me.mcMilkColl.Size = New System.Drawing.Size(209, 24)
        Me.mcMilkColl.Text = "दुग्ध सङ्कलन"
        '
        'mcMilkSales
        '
        Me.mcMilkSales.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RetailToolStripMenuItem, Me.WholeSaleToolStripMenuItem})
        Me.mcMilkSales.Image = CType(resources.GetObject("mcMilkSales.Image"), System.Drawing.Image)
        Me.mcMilkSales.Name = "mcMilkSales"
        Me.mcMilkSales.Size = New System.Drawing.Size(209, 24)
        Me.mcMilkSales.Text = "दुग्ध विक्री"
        '
        'RetailToolStripMenuItem
        '
        Me.RetailToolStripMenuItem.Image = CType(resources.GetObject("RetailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RetailToolStripMenuItem.Name = "RetailToolStripMenuItem"
        Me.RetailToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.RetailToolStripMenuItem.Text = "खुद्रा विक्री"
        '
        'WholeSaleToolStripMenuItem
        '
        Me.WholeSaleToolStripMenuItem.Image = CType(resources.GetObject("WholeSaleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WholeSaleToolStripMenuItem.Name = "WholeSaleToolStripMenuItem"
        Me.WholeSaleToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.WholeSaleToolStripMenuItem.Text = "होलसेल विक्री"
        '
        'समनसवदरतToolStripMenuItem
        '
        Me.समनसवदरतToolStripMenuItem.Image = CType(resources.GetObject("समनसवदरतToolStripMenuItem.Image"), System.Drawing.Image)
        Me.समनसवदरतToolStripMenuItem.Name = "समनसवदरतToolStripMenuItem"
        Me.समनसवदरतToolStripMenuItem.Size = New System.Drawing.Size(209, 24)
        Me.समनसवदरतToolStripMenuItem.Text = "सामान/सेवा दर्ता"
        '
        'mcMilkProduction
        '
        Me.mcMilkProduction.Image = CType(resources.GetObject("mcMilkProduction.Image"), System.Drawing.Image)
        Me.mcMilkProduction.Name = "mcMilkProduction"
        Me.mcMilkProduction.Size = New System.Drawing.Size(209, 24)
        Me.mcMilkProduction.Text = "दुग्ध उत्पादन"
        '
        'mcMilkMarket
        '
        Me.mcMilkMarket.Image = CType(resources.GetObject("mcMilkMarket.Image"), System.Drawing.Image)
        Me.mcMilkMarket.Name = "mcMilkMarket"
        Me.mcMilkMarket.Size = New System.Drawing.Size(209, 24)
        Me.mcMilkMarket.Text = "बजार व्यवस्था"
        '
        'mcCoopElect
        '
        Me.mcCoopElect.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcNewEleAcc, Me.mcEleRead, Me.mcEleReceive, Me.mcEleReport, Me.mcEleSetting})
        Me.mcCoopElect.Image = CType(resources.GetObject("mcCoopElect.Image"), System.Drawing.Image)
        Me.mcCoopElect.Name = "mcCoopElect"
        Me.mcCoopElect.Size = New System.Drawing.Size(170, 24)
        Me.mcCoopElect.Text = "विद्युत कारोवार"
        '
        'mcNewEleAcc
        '
        Me.mcNewEleAcc.Image = CType(resources.GetObject("mcNewEleAcc.Image"), System.Drawing.Image)
        Me.mcNewEleAcc.Name = "mcNewEleAcc"
        Me.mcNewEleAcc.Size = New System.Drawing.Size(162, 24)
        Me.mcNewEleAcc.Text = "विद्युत खाता"
        '
        'mcEleRead
        '
        Me.mcEleRead.Image = CType(resources.GetObject("mcEleRead.Image"), System.Drawing.Image)
        Me.mcEleRead.Name = "mcEleRead"
        Me.mcEleRead.Size = New System.Drawing.Size(162, 24)
        Me.mcEleRead.Text = "मिटर रिडीङ्ग"
        '
        'mcEleReceive
        '
        Me.mcEleReceive.Image = CType(resources.GetObject("mcEleReceive.Image"), System.Drawing.Image)
        Me.mcEleReceive.Name = "mcEleReceive"
        Me.mcEleReceive.Size = New System.Drawing.Size(162, 24)
        Me.mcEleReceive.Text = "महशुल असुली"
        '
        'mcEleReport
        '
        Me.mcEleReport.Image = CType(resources.GetObject("mcEleReport.Image"), System.Drawing.Image)
        Me.mcEleReport.Name = "mcEleReport"
        Me.mcEleReport.Size = New System.Drawing.Size(162, 24)
        Me.mcEleReport.Text = "प्रतिवेदन"
        '
        'mcEleSetting
        '
        Me.mcEleSetting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smcEleRate, Me.smcElePenal})
        Me.mcEleSetting.Image = CType(resources.GetObject("mcEleSetting.Image"), System.Drawing.Image)
        Me.mcEleSetting.Name = "mcEleSetting"
        Me.mcEleSetting.Size = New System.Drawing.Size(162, 24)
        Me.mcEleSetting.Text = "सेटीङ्ग"
        '
        'smcEleRate
        '
        Me.smcEleRate.Image = CType(resources.GetObject("smcEleRate.Image"), System.Drawing.Image)
        Me.smcEleRate.Name = "smcEleRate"
        Me.smcEleRate.Size = New System.Drawing.Size(155, 24)
        Me.smcEleRate.Text = "दररेट सेटीङ्ग"
        '
        'smcElePenal
        '
        Me.smcElePenal.Image = CType(resources.GetObject("smcElePenal.Image"), System.Drawing.Image)
        Me.smcElePenal.Name = "smcElePenal"
        Me.smcElePenal.Size = New System.Drawing.Size(155, 24)
        Me.smcElePenal.Text = "हर्जाना सेटीङ्ग"
        '
        'mcCoopTea
        '
        Me.mcCoopTea.Enabled = False
        Me.mcCoopTea.Image = CType(resources.GetObject("mcCoopTea.Image"), System.Drawing.Image)
        Me.mcCoopTea.Name = "mcCoopTea"
        Me.mcCoopTea.Size = New System.Drawing.Size(170, 24)
        Me.mcCoopTea.Text = "चिया कारोवार"
        '
        'फरमहउसToolStripMenuItem
        '
        Me.फरमहउसToolStripMenuItem.Image = CType(resources.GetObject("फरमहउसToolStripMenuItem.Image"), System.Drawing.Image)
        Me.फरमहउसToolStripMenuItem.Name = "फरमहउसToolStripMenuItem"
        Me.फरमहउसToolStripMenuItem.Size = New System.Drawing.Size(170, 24)
        Me.फरमहउसToolStripMenuItem.Text = "फार्म हाउस"
        '
        'MenuEdit
        '
        Me.MenuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcEditTrans, Me.mcOpnImport, Me.mcPhotoSign, Me.mcErrChecking, Me.करवरपरमणतगरनToolStripMenuItem, Me.mcDayCountz, Me.mcAuditAdjustment, Me.mcReverse})
        Me.MenuEdit.Image = CType(resources.GetObject("MenuEdit.Image"), System.Drawing.Image)
        Me.MenuEdit.Name = "MenuEdit"
        Me.MenuEdit.Size = New System.Drawing.Size(85, 24)
        Me.MenuEdit.Text = "सम्पादन"
        '
        'mcEditTrans
        '
        Me.mcEditTrans.Image = CType(resources.GetObject("mcEditTrans.Image"), System.Drawing.Image)
        Me.mcEditTrans.Name = "mcEditTrans"
        Me.mcEditTrans.Size = New System.Drawing.Size(199, 24)
        Me.mcEditTrans.Text = "कारोवार संशोधन"
        '
        'mcOpnImport
        '
        Me.mcOpnImport.Image = CType(resources.GetObject("mcOpnImport.Image"), System.Drawing.Image)
        Me.mcOpnImport.Name = "mcOpnImport"
        Me.mcOpnImport.Size = New System.Drawing.Size(199, 24)
        Me.mcOpnImport.Text = "डाटा माईग्रेशन"
        '
        'mcPhotoSign
        '
        Me.mcPhotoSign.Image = CType(resources.GetObject("mcPhotoSign.Image"), System.Drawing.Image)
        Me.mcPhotoSign.Name = "mcPhotoSign"
        Me.mcPhotoSign.Size = New System.Drawing.Size(199, 24)
        Me.mcPhotoSign.Text = "तस्विर तथा दस्तखत"
        '
        'mcErrChecking
        '
        Me.mcErrChecking.Image = CType(resources.GetObject("mcErrChecking.Image"), System.Drawing.Image)
        Me.mcErrChecking.Name = "mcErrChecking"
        Me.mcErrChecking.Size = New System.Drawing.Size(199, 24)
        Me.mcErrChecking.Text = "कारोवार चेकिङ्ग"
        '
        'करवरपरमणतगरनToolStripMenuItem
        '
        Me.करवरपरमणतगरनToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcMobilePost, Me.mccCollPost})
        Me.करवरपरमणतगरनToolStripMenuItem.Image = CType(resources.GetObject("करवरपरमणतगरनToolStripMenuItem.Image"), System.Drawing.Image)
        Me.करवरपरमणतगरनToolStripMenuItem.Name = "करवरपरमणतगरनToolStripMenuItem"
        Me.करवरपरमणतगरनToolStripMenuItem.Size = New System.Drawing.Size(199, 24)
        Me.करवरपरमणतगरनToolStripMenuItem.Text = "कारोवार प्रमाणित गर्ने"
        '
        'mcMobilePost
        '
        Me.mcMobilePost.Image = CType(resources.GetObject("mcMobilePost.Image"), System.Drawing.Image)
        Me.mcMobilePost.Name = "mcMobilePost"
        Me.mcMobilePost.Size = New System.Drawing.Size(167, 24)
        Me.mcMobilePost.Text = "मोवाईल पोष्टीङ्ग"
        '
        'mccCollPost
        '
        Me.mccCollPost.Image = CType(resources.GetObject("mccCollPost.Image"), System.Drawing.Image)
        Me.mccCollPost.Name = "mccCollPost"
        Me.mccCollPost.Size = New System.Drawing.Size(167, 24)
        Me.mccCollPost.Text = "संकलन पोष्टीङ्ग"
        '
        'mcDayCountz
        '
        Me.mcDayCountz.Image = CType(resources.GetObject("mcDayCountz.Image"), System.Drawing.Image)
        Me.mcDayCountz.Name = "mcDayCountz"
        Me.mcDayCountz.Size = New System.Drawing.Size(199, 24)
        Me.mcDayCountz.Text = "दिन गणना"
        '
        'mcAuditAdjustment
        '
        Me.mcAuditAdjustment.Image = CType(resources.GetObject("mcAuditAdjustment.Image"), System.Drawing.Image)
        Me.mcAuditAdjustment.Name = "mcAuditAdjustment"
        Me.mcAuditAdjustment.Size = New System.Drawing.Size(199, 24)
        Me.mcAuditAdjustment.Text = "अडिट एडजस्टमेन्ट"
        '
        'mcReverse
        '
        Me.mcReverse.Enabled = False
        Me.mcReverse.Image = CType(resources.GetObject("mcReverse.Image"), System.Drawing.Image)
        Me.mcReverse.Name = "mcReverse"
        Me.mcReverse.Size = New System.Drawing.Size(199, 24)
        Me.mcReverse.Text = "रिभर्स कारोवार"
        '
        'MenuReport
        '
        Me.MenuReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcDayBook, Me.mcJournal, Me.ToolStripSeparator8, Me.MenuMoreReports, Me.mcCashFlow, Me.mcIncExp, Me.mcProfitLoss, Me.mcBalSheet, Me.mcTrialBal, Me.mcSpreadRate, Me.mcPEARLS})
        Me.MenuReport.Image = CType(resources.GetObject("MenuReport.Image"), System.Drawing.Image)
        Me.MenuReport.Name = "MenuReport"
        Me.MenuReport.Size = New System.Drawing.Size(86, 24)
        Me.MenuReport.Text = "प्रतिवेदन"
        '
        'mcDayBook
        '
        Me.mcDayBook.Image = CType(resources.GetObject("mcDayBook.Image"), System.Drawing.Image)
        Me.mcDayBook.Name = "mcDayBook"
        Me.mcDayBook.Size = New System.Drawing.Size(187, 24)
        Me.mcDayBook.Text = "नगदी किताव"
        '
        'mcJournal
        '
        Me.mcJournal.Image = CType(resources.GetObject("mcJournal.Image"), System.Drawing.Image)
        Me.mcJournal.Name = "mcJournal"
        Me.mcJournal.Size = New System.Drawing.Size(187, 24)
        Me.mcJournal.Text = "गोश्वारा भौचर"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(184, 6)
        '
        'MenuMoreReports
        '
        Me.MenuMoreReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.चरटपरतवदनToolStripMenuItem, Me.mcSamabesi, Me.mcMfinRep, Me.mcMembStmnt, Me.mcFatbari, Me.mcTopTen, Me.mcBrnchConsi, Me.mcSMSReport})
        Me.MenuMoreReports.Name = "MenuMoreReports"
        Me.MenuMoreReports.Size = New System.Drawing.Size(187, 24)
        Me.MenuMoreReports.Text = "विभिन्न प्रतिवेदनहरु"
        '
        'चरटपरतवदनToolStripMenuItem
        '
        Me.चरटपरतवदनToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcmForex})
        Me.चरटपरतवदनToolStripMenuItem.Image = CType(resources.GetObject("चरटपरतवदनToolStripMenuItem.Image"), System.Drawing.Image)
        Me.चरटपरतवदनToolStripMenuItem.Name = "चरटपरतवदनToolStripMenuItem"
        Me.चरटपरतवदनToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.चरटपरतवदनToolStripMenuItem.Text = "अन्य प्रतिवेदन"
        '
        'mcmForex
        '
        Me.mcmForex.Image = CType(resources.GetObject("mcmForex.Image"), System.Drawing.Image)
        Me.mcmForex.Name = "mcmForex"
        Me.mcmForex.Size = New System.Drawing.Size(200, 24)
        Me.mcmForex.Text = "विदेशी मुद्रा सटही दर"
        '
        'mcSamabesi
        '
        Me.mcSamabesi.Image = CType(resources.GetObject("mcSamabesi.Image"), System.Drawing.Image)
        Me.mcSamabesi.Name = "mcSamabesi"
        Me.mcSamabesi.Size = New System.Drawing.Size(196, 24)
        Me.mcSamabesi.Text = "समावेशी विवरण"
        '
        'mcMfinRep
        '
        Me.mcMfinRep.Image = CType(resources.GetObject("mcMfinRep.Image"), System.Drawing.Image)
        Me.mcMfinRep.Name = "mcMfinRep"
        Me.mcMfinRep.Size = New System.Drawing.Size(196, 24)
        Me.mcMfinRep.Text = "लघुवित्त विवरण"
        '
        'mcMembStmnt
        '
        Me.mcMembStmnt.Image = CType(resources.GetObject("mcMembStmnt.Image"), System.Drawing.Image)
        Me.mcMembStmnt.Name = "mcMembStmnt"
        Me.mcMembStmnt.Size = New System.Drawing.Size(196, 24)
        Me.mcMembStmnt.Text = "सदस्यको विवरण"
        '
        'mcFatbari
        '
        Me.mcFatbari.Image = CType(resources.GetObject("mcFatbari.Image"), System.Drawing.Image)
        Me.mcFatbari.Name = "mcFatbari"
        Me.mcFatbari.Size = New System.Drawing.Size(196, 24)
        Me.mcFatbari.Text = "मासिक फाँटवारी"
        '
        'mcTopTen
        '
        Me.mcTopTen.Image = CType(resources.GetObject("mcTopTen.Image"), System.Drawing.Image)
        Me.mcTopTen.Name = "mcTopTen"
        Me.mcTopTen.Size = New System.Drawing.Size(196, 24)
        Me.mcTopTen.Text = "उच्च कारोवार"
        '
        'mcBrnchConsi
        '
        Me.mcBrnchConsi.Image = CType(resources.GetObject("mcBrnchConsi.Image"), System.Drawing.Image)
        Me.mcBrnchConsi.Name = "mcBrnchConsi"
        Me.mcBrnchConsi.Size = New System.Drawing.Size(196, 24)
        Me.mcBrnchConsi.Text = "अन्तरशाखा कारोवार"
        '
        'mcSMSReport
        '
        Me.mcSMSReport.Image = CType(resources.GetObject("mcSMSReport.Image"), System.Drawing.Image)
        Me.mcSMSReport.Name = "mcSMSReport"
        Me.mcSMSReport.Size = New System.Drawing.Size(196, 24)
        Me.mcSMSReport.Text = "SMS प्रतिवेदन"
        '
        'mcCashFlow
        '
        Me.mcCashFlow.Image = CType(resources.GetObject("mcCashFlow.Image"), System.Drawing.Image)
        Me.mcCashFlow.Name = "mcCashFlow"
        Me.mcCashFlow.Size = New System.Drawing.Size(187, 24)
        Me.mcCashFlow.Text = "नगद प्रवाह"
        '
        'mcIncExp
        '
        Me.mcIncExp.Image = CType(resources.GetObject("mcIncExp.Image"), System.Drawing.Image)
        Me.mcIncExp.Name = "mcIncExp"
        Me.mcIncExp.Size = New System.Drawing.Size(187, 24)
        Me.mcIncExp.Text = "आय व्यय"
        '
        'mcProfitLoss
        '
        Me.mcProfitLoss.Image = CType(resources.GetObject("mcProfitLoss.Image"), System.Drawing.Image)
        Me.mcProfitLoss.Name = "mcProfitLoss"
        Me.mcProfitLoss.Size = New System.Drawing.Size(187, 24)
        Me.mcProfitLoss.Text = "नाफा नोक्सान"
        '
        'mcBalSheet
        '
        Me.mcBalSheet.Image = CType(resources.GetObject("mcBalSheet.Image"), System.Drawing.Image)
        Me.mcBalSheet.Name = "mcBalSheet"
        Me.mcBalSheet.Size = New System.Drawing.Size(187, 24)
        Me.mcBalSheet.Text = "वासलात"
        '
        'mcTrialBal
        '
        Me.mcTrialBal.Image = CType(resources.GetObject("mcTrialBal.Image"), System.Drawing.Image)
        Me.mcTrialBal.Name = "mcTrialBal"
        Me.mcTrialBal.Size = New System.Drawing.Size(187, 24)
        Me.mcTrialBal.Text = "सन्तुलन परिक्षण"
        '
        'mcSpreadRate
        '
        Me.mcSpreadRate.Image = CType(resources.GetObject("mcSpreadRate.Image"), System.Drawing.Image)
        Me.mcSpreadRate.Name = "mcSpreadRate"
        Me.mcSpreadRate.Size = New System.Drawing.Size(187, 24)
        Me.mcSpreadRate.Text = "स्प्रीड दर"
        '
        'mcPEARLS
        '
        Me.mcPEARLS.Image = CType(resources.GetObject("mcPEARLS.Image"), System.Drawing.Image)
        Me.mcPEARLS.Name = "mcPEARLS"
        Me.mcPEARLS.Size = New System.Drawing.Size(187, 24)
        Me.mcPEARLS.Text = "PEARLS प्रतिवेदन"
        '
        'MenuSetting
        '
        Me.MenuSetting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcSQL, Me.mcSubLedg, Me.mcUserSetting, Me.mcDBkUP, Me.mcBasicSett, Me.mcRegister, Me.mcRptDgnr, Me.mnuSoftUpdate})
        Me.MenuSetting.Image = CType(resources.GetObject("MenuSetting.Image"), System.Drawing.Image)
        Me.MenuSetting.Name = "MenuSetting"
        Me.MenuSetting.Size = New System.Drawing.Size(73, 24)
        Me.MenuSetting.Text = "सेटीङ्ग"
        '
        'mcSQL
        '
        Me.mcSQL.Image = CType(resources.GetObject("mcSQL.Image"), System.Drawing.Image)
        Me.mcSQL.Name = "mcSQL"
        Me.mcSQL.Size = New System.Drawing.Size(192, 24)
        Me.mcSQL.Text = "SQL चलाउने"
        '
        'mcSubLedg
        '
        Me.mcSubLedg.Image = CType(resources.GetObject("mcSubLedg.Image"), System.Drawing.Image)
        Me.mcSubLedg.Name = "mcSubLedg"
        Me.mcSubLedg.Size = New System.Drawing.Size(192, 24)
        Me.mcSubLedg.Text = "सहायक खाता"
        '
        'mcUserSetting
        '
        Me.mcUserSetting.Image = CType(resources.GetObject("mcUserSetting.Image"), System.Drawing.Image)
        Me.mcUserSetting.Name = "mcUserSetting"
        Me.mcUserSetting.Size = New System.Drawing.Size(192, 24)
        Me.mcUserSetting.Text = "युजर सेटिङ्ग"
        '
        'mcDBkUP
        '
        Me.mcDBkUP.Image = CType(resources.GetObject("mcDBkUP.Image"), System.Drawing.Image)
        Me.mcDBkUP.Name = "mcDBkUP"
        Me.mcDBkUP.Size = New System.Drawing.Size(192, 24)
        Me.mcDBkUP.Text = "डाटावेस व्यवस्थापन"
        '
        'mcBasicSett
        '
        Me.mcBasicSett.Image = CType(resources.GetObject("mcBasicSett.Image"), System.Drawing.Image)
        Me.mcBasicSett.Name = "mcBasicSett"
        Me.mcBasicSett.Size = New System.Drawing.Size(192, 24)
        Me.mcBasicSett.Text = "आधारभुत सेटीङ्ग"
        '
        'mcRegister
        '
        Me.mcRegister.Image = CType(resources.GetObject("mcRegister.Image"), System.Drawing.Image)
        Me.mcRegister.Name = "mcRegister"
        Me.mcRegister.Size = New System.Drawing.Size(192, 24)
        Me.mcRegister.Text = "सफ्टवयर रजिष्ट्रेशन"
        Me.mcRegister.Visible = False
        '
        'mcRptDgnr
        '
        Me.mcRptDgnr.Image = CType(resources.GetObject("mcRptDgnr.Image"), System.Drawing.Image)
        Me.mcRptDgnr.Name = "mcRptDgnr"
        Me.mcRptDgnr.Size = New System.Drawing.Size(192, 24)
        Me.mcRptDgnr.Text = "रिपोर्ट डिजाईनर"
        '
        'mnuSoftUpdate
        '
        Me.mnuSoftUpdate.Image = CType(resources.GetObject("mnuSoftUpdate.Image"), System.Drawing.Image)
        Me.mnuSoftUpdate.Name = "mnuSoftUpdate"
        Me.mnuSoftUpdate.Size = New System.Drawing.Size(192, 24)
        Me.mnuSoftUpdate.Text = "सफ्टवयर अपडेट"
        '
        'mcWindows
        '
        Me.mcWindows.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mcVertFrm, Me.mcHorzFrm, Me.mcClozFrm, Me.ToolStripSeparator5, Me.mcTulbar, Me.mcStbar, Me.msBanerz, Me.msSMSform, Me.ToolStripSeparator1, Me.mcAboutGSD, Me.mcHelpNew})
        Me.mcWindows.Image = CType(resources.GetObject("mcWindows.Image"), System.Drawing.Image)
        Me.mcWindows.Name = "mcWindows"
        Me.mcWindows.Size = New System.Drawing.Size(79, 24)
        Me.mcWindows.Text = "सहयोग"
        '
        'mcVertFrm
        '
        Me.mcVertFrm.Image = CType(resources.GetObject("mcVertFrm.Image"), System.Drawing.Image)
        Me.mcVertFrm.Name = "mcVertFrm"
        Me.mcVertFrm.Size = New System.Drawing.Size(187, 24)
        Me.mcVertFrm.Text = "ठाडोमा मिलाउने"
        '
        'mcHorzFrm
        '
        Me.mcHorzFrm.Image = CType(resources.GetObject("mcHorzFrm.Image"), System.Drawing.Image)
        Me.mcHorzFrm.Name = "mcHorzFrm"
        Me.mcHorzFrm.Size = New System.Drawing.Size(187, 24)
        Me.mcHorzFrm.Text = "तेर्सोमा मिलाउने"
        '
        'mcClozFrm
        '
        Me.mcClozFrm.Image = CType(resources.GetObject("mcClozFrm.Image"), System.Drawing.Image)
        Me.mcClozFrm.Name = "mcClozFrm"
        Me.mcClozFrm.Size = New System.Drawing.Size(187, 24)
        Me.mcClozFrm.Text = "फर्महरु बन्द गर्ने"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(184, 6)
        '
        'mcTulbar
        '
        Me.mcTulbar.CheckOnClick = True
        Me.mcTulbar.Image = CType(resources.GetObject("mcTulbar.Image"), System.Drawing.Image)
        Me.mcTulbar.Name = "mcTulbar"
        Me.mcTulbar.Size = New System.Drawing.Size(187, 24)
        Me.mcTulbar.Text = "टुलबार देखाउने"
        Me.mcTulbar.Visible = False
        '
        'mcStbar
        '
        Me.mcStbar.Checked = True
        Me.mcStbar.CheckOnClick = True
        Me.mcStbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mcStbar.Image = CType(resources.GetObject("mcStbar.Image"), System.Drawing.Image)
        Me.mcStbar.Name = "mcStbar"
        Me.mcStbar.Size = New System.Drawing.Size(187, 24)
        Me.mcStbar.Text = "स्टाटसबार देखाउने"
        '
        'msBanerz
        '
        Me.msBanerz.Checked = True
        Me.msBanerz.CheckState = System.Windows.Forms.CheckState.Checked
        Me.msBanerz.Image = CType(resources.GetObject("msBanerz.Image"), System.Drawing.Image)
        Me.msBanerz.Name = "msBanerz"
        Me.msBanerz.Size = New System.Drawing.Size(187, 24)
        Me.msBanerz.Text = "ब्यानर देखाउने"
        '
        'msSMSform
        '
        Me.msSMSform.Image = CType(resources.GetObject("msSMSform.Image"), System.Drawing.Image)
        Me.msSMSform.Name = "msSMSform"
        Me.msSMSform.Size = New System.Drawing.Size(187, 24)
        Me.msSMSform.Text = "SMS फर्म देखाउने"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(184, 6)
        '
        'mcAboutGSD
        '
        Me.mcAboutGSD.Image = CType(resources.GetObject("mcAboutGSD.Image"), System.Drawing.Image)
        Me.mcAboutGSD.Name = "mcAboutGSD"
        Me.mcAboutGSD.Size = New System.Drawing.Size(187, 24)
        Me.mcAboutGSD.Text = "हाम्रो बारेमा"
        '
        'mcHelpNew
        '
        Me.mcHelpNew.Image = CType(resources.GetObject("mcHelpNew.Image"), System.Drawing.Image)
        Me.mcHelpNew.Name = "mcHelpNew"
        Me.mcHelpNew.Size = New System.Drawing.Size(187, 24)
        Me.mcHelpNew.Text = "सहयोग"
        '
        'ToolStrip
        '
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TulMainGrid, Me.HelpSave, Me.ToolHelp})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(107, 684)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        Me.ToolStrip.Visible = False
        '
        'TulMainGrid
        '
        Me.TulMainGrid.Image = CType(resources.GetObject("TulMainGrid.Image"), System.Drawing.Image)
        Me.TulMainGrid.ImageTransparentColor = System.Drawing.Color.Black
        Me.TulMainGrid.Name = "TulMainGrid"
        Me.TulMainGrid.Size = New System.Drawing.Size(104, 20)
        Me.TulMainGrid.Text = "Loaded Setting"
        '
        'HelpSave
        '
        Me.HelpSave.Image = CType(resources.GetObject("HelpSave.Image"), System.Drawing.Image)
        Me.HelpSave.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpSave.Name = "HelpSave"
        Me.HelpSave.Size = New System.Drawing.Size(104, 20)
        Me.HelpSave.Text = "Save help file"
        Me.HelpSave.ToolTipText = "Save help file"
        '
        'ToolHelp
        '
        Me.ToolHelp.Image = CType(resources.GetObject("ToolHelp.Image"), System.Drawing.Image)
        Me.ToolHelp.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolHelp.Name = "ToolHelp"
        Me.ToolHelp.Size = New System.Drawing.Size(104, 20)
        Me.ToolHelp.Text = "Show Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblMode, Me.TSSLblUser, Me.lblDayStrt, Me.LblJodJamma, Me.ToolStripProgressBar1, Me.lblWord, Me.lblLastVch})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1370, 30)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'lblMode
        '
        Me.lblMode.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lblMode.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Image = CType(resources.GetObject("lblMode.Image"), System.Drawing.Image)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(39, 25)
        Me.lblMode.Text = ">>"
        '
        'TSSLblUser
        '
        Me.TSSLblUser.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSSLblUser.Image = CType(resources.GetObject("TSSLblUser.Image"), System.Drawing.Image)
        Me.TSSLblUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TSSLblUser.Name = "TSSLblUser"
        Me.TSSLblUser.Size = New System.Drawing.Size(362, 25)
        Me.TSSLblUser.Spring = True
        Me.TSSLblUser.Text = "User"
        Me.TSSLblUser.ToolTipText = "शाखा परिवर्तन गर्न Click गर्नुहोस ।"
        '
        'lblDayStrt
        '
        Me.lblDayStrt.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDayStrt.Image = CType(resources.GetObject("lblDayStrt.Image"), System.Drawing.Image)
        Me.lblDayStrt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDayStrt.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDayStrt.Name = "lblDayStrt"
        Me.lblDayStrt.Size = New System.Drawing.Size(35, 25)
        Me.lblDayStrt.Text = "..."
        Me.lblDayStrt.ToolTipText = "Transaction date"
        '
        'LblJodJamma
        '
        Me.LblJodJamma.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblJodJamma.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblJodJamma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblJodJamma.Image = CType(resources.GetObject("LblJodJamma.Image"), System.Drawing.Image)
        Me.LblJodJamma.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblJodJamma.Name = "LblJodJamma"
        Me.LblJodJamma.Size = New System.Drawing.Size(362, 25)
        Me.LblJodJamma.Spring = True
        Me.LblJodJamma.Text = "..."
        Me.LblJodJamma.ToolTipText = "Calculation tips"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 24)
        '
        'lblWord
        '
        Me.lblWord.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblWord.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.lblWord.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWord.Image = CType(resources.GetObject("lblWord.Image"), System.Drawing.Image)
        Me.lblWord.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWord.Name = "lblWord"
        Me.lblWord.Size = New System.Drawing.Size(362, 25)
        Me.lblWord.Spring = True
        Me.lblWord.Text = "अक्षरेपीः"
        Me.lblWord.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblWord.ToolTipText = "Amounts in words"
        '
        'lblLastVch
        '
        Me.lblLastVch.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblLastVch.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastVch.Image = CType(resources.GetObject("lblLastVch.Image"), System.Drawing.Image)
        Me.lblLastVch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblLastVch.Name = "lblLastVch"
        Me.lblLastVch.Size = New System.Drawing.Size(60, 25)
        Me.lblLastVch.Text = "000"
        Me.lblLastVch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblLastVch.ToolTipText = "Last Voucher No"
        '
        'ToolTip
        '
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ToolTipTitle = "Soldavo"
        '
        'MainGrid
        '
        Me.MainGrid.CheckedImage = Nothing
        Me.MainGrid.Dock = System.Windows.Forms.DockStyle.Right
        Me.MainGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MainGrid.Location = New System.Drawing.Point(1054, 28)
        Me.MainGrid.Name = "MainGrid"
        Me.MainGrid.Size = New System.Drawing.Size(316, 684)
        Me.MainGrid.TabIndex = 13
        Me.MainGrid.UncheckedImage = Nothing
        Me.MainGrid.Visible = False
        '
        'RtfHelp
        '
        Me.RtfHelp.BackColor = System.Drawing.Color.Beige
        Me.RtfHelp.ContextMenuStrip = Me.ConHlpMenu
        Me.RtfHelp.Dock = System.Windows.Forms.DockStyle.Right
        Me.RtfHelp.Location = New System.Drawing.Point(766, 28)
        Me.RtfHelp.Name = "RtfHelp"
        Me.RtfHelp.Size = New System.Drawing.Size(288, 684)
        Me.RtfHelp.TabIndex = 16
        Me.RtfHelp.Text = ""
        Me.RtfHelp.Visible = False
        '
        'ConHlpMenu
        '
        Me.ConHlpMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHlpCreator, Me.mnuHelpClose})
        Me.ConHlpMenu.Name = "ConHlpMenu"
        Me.ConHlpMenu.Size = New System.Drawing.Size(114, 48)
        '
        'mnuHlpCreator
        '
        Me.mnuHlpCreator.Image = CType(resources.GetObject("mnuHlpCreator.Image"), System.Drawing.Image)
        Me.mnuHlpCreator.Name = "mnuHlpCreator"
        Me.mnuHlpCreator.Size = New System.Drawing.Size(113, 22)
        Me.mnuHlpCreator.Text = "सच्याउने"
        '
        'mnuHelpClose
        '
        Me.mnuHelpClose.Image = CType(resources.GetObject("mnuHelpClose.Image"), System.Drawing.Image)
        Me.mnuHelpClose.Name = "mnuHelpClose"
        Me.mnuHelpClose.Size = New System.Drawing.Size(113, 22)
        Me.mnuHelpClose.Text = "बन्द गर्ने"
        '
        'GrpNameList
        '
        Me.GrpNameList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GrpNameList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GrpNameList.Controls.Add(Me.TxtFrm)
        Me.GrpNameList.Controls.Add(Me.LstCustAcc)
        Me.GrpNameList.Controls.Add(Me.CmbNameFind)
        Me.GrpNameList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GrpNameList.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpNameList.Location = New System.Drawing.Point(55, 525)
        Me.GrpNameList.Name = "GrpNameList"
        Me.GrpNameList.Size = New System.Drawing.Size(304, 184)
        Me.GrpNameList.TabIndex = 18
        Me.GrpNameList.TabStop = False
        Me.GrpNameList.Text = "सदस्यता खाता खोज्नको लागी"
        Me.GrpNameList.Visible = False
        '
        'TxtFrm
        '
        Me.TxtFrm.Location = New System.Drawing.Point(316, 153)
        Me.TxtFrm.Name = "TxtFrm"
        Me.TxtFrm.Size = New System.Drawing.Size(102, 26)
        Me.TxtFrm.TabIndex = 95
        '
        'LstCustAcc
        '
        Me.LstCustAcc.FormattingEnabled = True
        Me.LstCustAcc.ItemHeight = 18
        Me.LstCustAcc.Location = New System.Drawing.Point(316, 24)
        Me.LstCustAcc.Name = "LstCustAcc"
        Me.LstCustAcc.Size = New System.Drawing.Size(102, 94)
        Me.LstCustAcc.TabIndex = 94
        '
        'CmbNameFind
        '
        Me.CmbNameFind.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbNameFind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbNameFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbNameFind.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbNameFind.ForeColor = System.Drawing.Color.Blue
        Me.CmbNameFind.FormattingEnabled = True
        Me.CmbNameFind.Location = New System.Drawing.Point(6, 29)
        Me.CmbNameFind.Name = "CmbNameFind"
        Me.CmbNameFind.Size = New System.Drawing.Size(287, 151)
        Me.CmbNameFind.TabIndex = 93
        '
        'ConMenu
        '
        Me.ConMenu.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMRefresh, Me.ToolStripSeparator14, Me.SMAcnts, Me.SMmainLedg, Me.SMTrans, Me.SMDayBook, Me.SMJournal, Me.SMCashDep, Me.SMCashWD, Me.SMClose})
        Me.ConMenu.Name = "ConMenu"
        Me.ConMenu.Size = New System.Drawing.Size(153, 226)
        Me.ConMenu.Text = "छोटकरी मेन्यु"
        '
        'SMRefresh
        '
        Me.SMRefresh.Image = CType(resources.GetObject("SMRefresh.Image"), System.Drawing.Image)
        Me.SMRefresh.Name = "SMRefresh"
        Me.SMRefresh.Size = New System.Drawing.Size(152, 24)
        Me.SMRefresh.Text = "ताजा गर्ने"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(149, 6)
        '
        'SMAcnts
        '
        Me.SMAcnts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSMCstmrAc, Me.SSMDepAc, Me.SSMLonAc, Me.SSMShrAc, Me.SSMEmpAc})
        Me.SMAcnts.Image = CType(resources.GetObject("SMAcnts.Image"), System.Drawing.Image)
        Me.SMAcnts.Name = "SMAcnts"
        Me.SMAcnts.Size = New System.Drawing.Size(152, 24)
        Me.SMAcnts.Text = "नयाँ खाता"
        '
        'SSMCstmrAc
        '
        Me.SSMCstmrAc.Image = CType(resources.GetObject("SSMCstmrAc.Image"), System.Drawing.Image)
        Me.SSMCstmrAc.Name = "SSMCstmrAc"
        Me.SSMCstmrAc.Size = New System.Drawing.Size(161, 24)
        Me.SSMCstmrAc.Text = "सदस्यता खाता"
        '
        'SSMDepAc
        '
        Me.SSMDepAc.Image = CType(resources.GetObject("SSMDepAc.Image"), System.Drawing.Image)
        Me.SSMDepAc.Name = "SSMDepAc"
        Me.SSMDepAc.Size = New System.Drawing.Size(161, 24)
        Me.SSMDepAc.Text = "निक्षेप खाता"
        '
        'SSMLonAc
        '
        Me.SSMLonAc.Image = CType(resources.GetObject("SSMLonAc.Image"), System.Drawing.Image)
        Me.SSMLonAc.Name = "SSMLonAc"
        Me.SSMLonAc.Size = New System.Drawing.Size(161, 24)
        Me.SSMLonAc.Text = "ऋण खाता"
        '
        'SSMShrAc
        '
        Me.SSMShrAc.Image = CType(resources.GetObject("SSMShrAc.Image"), System.Drawing.Image)
        Me.SSMShrAc.Name = "SSMShrAc"
        Me.SSMShrAc.Size = New System.Drawing.Size(161, 24)
        Me.SSMShrAc.Text = "शेयर खाता"
        '
        'SSMEmpAc
        '
        Me.SSMEmpAc.Image = CType(resources.GetObject("SSMEmpAc.Image"), System.Drawing.Image)
        Me.SSMEmpAc.Name = "SSMEmpAc"
        Me.SSMEmpAc.Size = New System.Drawing.Size(161, 24)
        Me.SSMEmpAc.Text = "कर्मचारी खाता"
        '
        'SMmainLedg
        '
        Me.SMmainLedg.Image = CType(resources.GetObject("SMmainLedg.Image"), System.Drawing.Image)
        Me.SMmainLedg.Name = "SMmainLedg"
        Me.SMmainLedg.Size = New System.Drawing.Size(152, 24)
        Me.SMmainLedg.Text = "चार खाता"
        '
        'SMTrans
        '
        Me.SMTrans.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSMNewTrans, Me.SsmJournalVch, Me.SSMInrBrTrans, Me.SSMVchPrn, Me.SSMBilPrnt, Me.SsMColSheet})
        Me.SMTrans.Image = CType(resources.GetObject("SMTrans.Image"), System.Drawing.Image)
        Me.SMTrans.Name = "SMTrans"
        Me.SMTrans.Size = New System.Drawing.Size(152, 24)
        Me.SMTrans.Text = "कारोवार"
        '
        'SSMNewTrans
        '
        Me.SSMNewTrans.Image = CType(resources.GetObject("SSMNewTrans.Image"), System.Drawing.Image)
        Me.SSMNewTrans.Name = "SSMNewTrans"
        Me.SSMNewTrans.Size = New System.Drawing.Size(196, 24)
        Me.SSMNewTrans.Text = "नयाँ कारोवार"
        '
        'SsmJournalVch
        '
        Me.SsmJournalVch.Image = My.Resources.Resources._Report2
        Me.SsmJournalVch.Name = "SsmJournalVch"
        Me.SsmJournalVch.Size = New System.Drawing.Size(196, 24)
        Me.SsmJournalVch.Text = "जरनल भौचर"
        '
        'SSMInrBrTrans
        '
        Me.SSMInrBrTrans.Image = CType(resources.GetObject("SSMInrBrTrans.Image"), System.Drawing.Image)
        Me.SSMInrBrTrans.Name = "SSMInrBrTrans"
        Me.SSMInrBrTrans.Size = New System.Drawing.Size(196, 24)
        Me.SSMInrBrTrans.Text = "अन्तरशाखा कारोवार"
        '
        'SSMVchPrn
        '
        Me.SSMVchPrn.Image = CType(resources.GetObject("SSMVchPrn.Image"), System.Drawing.Image)
        Me.SSMVchPrn.Name = "SSMVchPrn"
        Me.SSMVchPrn.Size = New System.Drawing.Size(196, 24)
        Me.SSMVchPrn.Text = "भौचर प्रिन्ट"
        '
        'SSMBilPrnt
        '
        Me.SSMBilPrnt.Image = CType(resources.GetObject("SSMBilPrnt.Image"), System.Drawing.Image)
        Me.SSMBilPrnt.Name = "SSMBilPrnt"
        Me.SSMBilPrnt.Size = New System.Drawing.Size(196, 24)
        Me.SSMBilPrnt.Text = "रसिद प्रिन्ट"
        '
        'SsMColSheet
        '
        Me.SsMColSheet.Image = CType(resources.GetObject("SsMColSheet.Image"), System.Drawing.Image)
        Me.SsMColSheet.Name = "SsMColSheet"
        Me.SsMColSheet.Size = New System.Drawing.Size(196, 24)
        Me.SsMColSheet.Text = "संकलन सिट"
        '
        'SMDayBook
        '
        Me.SMDayBook.Image = CType(resources.GetObject("SMDayBook.Image"), System.Drawing.Image)
        Me.SMDayBook.Name = "SMDayBook"
        Me.SMDayBook.Size = New System.Drawing.Size(152, 24)
        Me.SMDayBook.Text = "नगदी किताव"
        '
        'SMJournal
        '
        Me.SMJournal.Image = CType(resources.GetObject("SMJournal.Image"), System.Drawing.Image)
        Me.SMJournal.Name = "SMJournal"
        Me.SMJournal.Size = New System.Drawing.Size(152, 24)
        Me.SMJournal.Text = "गोश्वारा भौचर"
        '
        'SMCashDep
        '
        Me.SMCashDep.Image = CType(resources.GetObject("SMCashDep.Image"), System.Drawing.Image)
        Me.SMCashDep.Name = "SMCashDep"
        Me.SMCashDep.Size = New System.Drawing.Size(152, 24)
        Me.SMCashDep.Text = "निक्षेप जम्मा"
        '
        'SMCashWD
        '
        Me.SMCashWD.Image = CType(resources.GetObject("SMCashWD.Image"), System.Drawing.Image)
        Me.SMCashWD.Name = "SMCashWD"
        Me.SMCashWD.Size = New System.Drawing.Size(152, 24)
        Me.SMCashWD.Text = "निक्षेप फिर्ता"
        '
        'SMClose
        '
        Me.SMClose.Image = CType(resources.GetObject("SMClose.Image"), System.Drawing.Image)
        Me.SMClose.Name = "SMClose"
        Me.SMClose.Size = New System.Drawing.Size(152, 24)
        Me.SMClose.Text = "बन्द गर्ने"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "_Home.png")
        Me.ImageList1.Images.SetKeyName(1, "_Network.png")
        '
        'BimTimer
        '
        Me.BimTimer.Enabled = True
        Me.BimTimer.Interval = 300000
        '
        'GrpBrCode
        '
        Me.GrpBrCode.Controls.Add(Me.CmbFiscalYear)
        Me.GrpBrCode.Controls.Add(Me.CmbStafz)
        Me.GrpBrCode.Controls.Add(Me.LstStafz)
        Me.GrpBrCode.Controls.Add(Me.CmbAccType)
        Me.GrpBrCode.Controls.Add(Me.LstLedgCode)
        Me.GrpBrCode.Controls.Add(Me.lblBranz)
        Me.GrpBrCode.Controls.Add(Me.cmbBranch)
        Me.GrpBrCode.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpBrCode.Location = New System.Drawing.Point(371, 525)
        Me.GrpBrCode.Name = "GrpBrCode"
        Me.GrpBrCode.Size = New System.Drawing.Size(300, 179)
        Me.GrpBrCode.TabIndex = 20
        Me.GrpBrCode.TabStop = False
        Me.GrpBrCode.Text = "शाखा छनौट गर्नुहोस"
        Me.GrpBrCode.Visible = False
        '
        'CmbFiscalYear
        '
        Me.CmbFiscalYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFiscalYear.FormattingEnabled = True
        Me.CmbFiscalYear.Location = New System.Drawing.Point(164, 97)
        Me.CmbFiscalYear.Name = "CmbFiscalYear"
        Me.CmbFiscalYear.Size = New System.Drawing.Size(124, 25)
        Me.CmbFiscalYear.TabIndex = 26
        Me.CmbFiscalYear.Visible = False
        '
        'CmbStafz
        '
        Me.CmbStafz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbStafz.FormattingEnabled = True
        Me.CmbStafz.Location = New System.Drawing.Point(6, 426)
        Me.CmbStafz.Name = "CmbStafz"
        Me.CmbStafz.Size = New System.Drawing.Size(209, 25)
        Me.CmbStafz.TabIndex = 167
        Me.CmbStafz.Visible = False
        '
        'LstStafz
        '
        Me.LstStafz.FormattingEnabled = True
        Me.LstStafz.ItemHeight = 17
        Me.LstStafz.Location = New System.Drawing.Point(234, 426)
        Me.LstStafz.Name = "LstStafz"
        Me.LstStafz.Size = New System.Drawing.Size(54, 21)
        Me.LstStafz.TabIndex = 166
        Me.LstStafz.Visible = False
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(6, 457)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(209, 25)
        Me.CmbAccType.TabIndex = 165
        Me.CmbAccType.Visible = False
        '
        'LstLedgCode
        '
        Me.LstLedgCode.FormattingEnabled = True
        Me.LstLedgCode.ItemHeight = 17
        Me.LstLedgCode.Location = New System.Drawing.Point(234, 457)
        Me.LstLedgCode.Name = "LstLedgCode"
        Me.LstLedgCode.Size = New System.Drawing.Size(54, 21)
        Me.LstLedgCode.TabIndex = 164
        Me.LstLedgCode.Visible = False
        '
        'lblBranz
        '
        Me.lblBranz.AutoSize = True
        Me.lblBranz.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranz.Location = New System.Drawing.Point(16, 39)
        Me.lblBranz.Name = "lblBranz"
        Me.lblBranz.Size = New System.Drawing.Size(81, 17)
        Me.lblBranz.TabIndex = 159
        Me.lblBranz.Text = "शाखाको नामः-"
        '
        'cmbBranch
        '
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.FormattingEnabled = True
        Me.cmbBranch.Location = New System.Drawing.Point(19, 59)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(269, 25)
        Me.cmbBranch.TabIndex = 158
        '
        'LstEng
        '
        Me.LstEng.FormattingEnabled = True
    End Sub

End Class
