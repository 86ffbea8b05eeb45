<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmShopSales
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BimGrid = New FlexCell.Grid()
        Me.BillGrid = New FlexCell.Grid()
        Me.txtBillNo = New System.Windows.Forms.TextBox()
        Me.lblInvNo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMembIDNO = New System.Windows.Forms.TextBox()
        Me.lblPatName = New System.Windows.Forms.Label()
        Me.cmbFullName = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtProdCode = New System.Windows.Forms.TextBox()
        Me.lblProducts = New System.Windows.Forms.Label()
        Me.cmbProducts = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBrand = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbUnit = New System.Windows.Forms.ComboBox()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPurRate = New System.Windows.Forms.TextBox()
        Me.txtDiscAmt = New System.Windows.Forms.TextBox()
        Me.ChkPCT = New System.Windows.Forms.CheckBox()
        Me.ChkVAT = New System.Windows.Forms.CheckBox()
        Me.LblCalc = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRem = New System.Windows.Forms.TextBox()
        Me.ButtLoad = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.TxtRowNo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtAmt = New System.Windows.Forms.TextBox()
        Me.ChkTotPCT = New System.Windows.Forms.CheckBox()
        Me.TxtTotDiscAmt = New System.Windows.Forms.TextBox()
        Me.lblInfoz = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.BtnNewBill = New System.Windows.Forms.Button()
        Me.ButtPost = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ChkKlear = New System.Windows.Forms.CheckBox()
        Me.lstIDNO = New System.Windows.Forms.ListBox()
        Me.lstPCode = New System.Windows.Forms.ListBox()
        Me.LstUnit = New System.Windows.Forms.ListBox()
        '
        'GroupBox3: bill number
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(200, 60)
        Me.GroupBox3.Text = "विलको विवरणः"
        Me.lblInvNo.Location = New System.Drawing.Point(10, 25)
        Me.lblInvNo.Size = New System.Drawing.Size(85, 20)
        Me.lblInvNo.Text = "बिल नम्वरः"
        Me.txtBillNo.Location = New System.Drawing.Point(100, 22)
        Me.txtBillNo.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInvNo, Me.txtBillNo})
        '
        'GroupBox2: buyer
        '
        Me.GroupBox2.Location = New System.Drawing.Point(220, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(640, 60)
        Me.GroupBox2.Text = "सदस्यता (Customer) को विवरणः"
        Me.Label11.Location = New System.Drawing.Point(10, 25)
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.Text = "खाता नम्वरः"
        Me.txtMembIDNO.Location = New System.Drawing.Point(90, 22)
        Me.txtMembIDNO.Size = New System.Drawing.Size(70, 20)
        Me.lblPatName.Location = New System.Drawing.Point(170, 25)
        Me.lblPatName.Size = New System.Drawing.Size(60, 20)
        Me.lblPatName.Text = "नामः"
        Me.cmbFullName.Location = New System.Drawing.Point(230, 21)
        Me.cmbFullName.Size = New System.Drawing.Size(200, 21)
        Me.Label1.Location = New System.Drawing.Point(440, 25)
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "ठेगानाः"
        Me.txtAddress.Location = New System.Drawing.Point(500, 22)
        Me.txtAddress.Size = New System.Drawing.Size(130, 20)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label11, Me.txtMembIDNO, Me.lblPatName, Me.cmbFullName, Me.Label1, Me.txtAddress})
        '
        'GroupBox4: one bill line
        '
        Me.GroupBox4.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox4.Size = New System.Drawing.Size(850, 125)
        Me.GroupBox4.Text = "सामानको विवरणः"
        Me.Label8.Location = New System.Drawing.Point(10, 25)
        Me.Label8.Size = New System.Drawing.Size(50, 20)
        Me.Label8.Text = "कोडः"
        Me.txtProdCode.Location = New System.Drawing.Point(60, 22)
        Me.txtProdCode.Size = New System.Drawing.Size(60, 20)
        Me.lblProducts.Location = New System.Drawing.Point(130, 25)
        Me.lblProducts.Size = New System.Drawing.Size(60, 20)
        Me.lblProducts.Text = "सामानः"
        Me.cmbProducts.Location = New System.Drawing.Point(190, 21)
        Me.cmbProducts.Size = New System.Drawing.Size(220, 21)
        Me.Label2.Location = New System.Drawing.Point(420, 25)
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "ब्राण्डः"
        Me.txtBrand.Location = New System.Drawing.Point(480, 22)
        Me.txtBrand.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Location = New System.Drawing.Point(610, 25)
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.Text = "एकाइः"
        Me.CmbUnit.Location = New System.Drawing.Point(660, 21)
        Me.CmbUnit.Size = New System.Drawing.Size(90, 21)
        Me.lblQty.Location = New System.Drawing.Point(10, 60)
        Me.lblQty.Size = New System.Drawing.Size(60, 20)
        Me.lblQty.Text = "परिमाणः"
        Me.txtQty.Location = New System.Drawing.Point(70, 57)
        Me.txtQty.Size = New System.Drawing.Size(60, 20)
        Me.Label4.Location = New System.Drawing.Point(140, 60)
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.Text = "बिक्री दरः"
        Me.txtRate.Location = New System.Drawing.Point(210, 57)
        Me.txtRate.Size = New System.Drawing.Size(70, 20)
        Me.Label5.Location = New System.Drawing.Point(290, 60)
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.Text = "खरिद दरः"
        Me.txtPurRate.Location = New System.Drawing.Point(360, 57)
        Me.txtPurRate.Size = New System.Drawing.Size(70, 20)
        Me.ChkPCT.Location = New System.Drawing.Point(440, 57)
        Me.ChkPCT.Size = New System.Drawing.Size(70, 20)
        Me.ChkPCT.Text = "छुट %"
        Me.txtDiscAmt.Location = New System.Drawing.Point(510, 57)
        Me.txtDiscAmt.Size = New System.Drawing.Size(60, 20)
        Me.ChkVAT.Location = New System.Drawing.Point(580, 57)
        Me.ChkVAT.Size = New System.Drawing.Size(80, 20)
        Me.ChkVAT.Text = "मु.अ.कर"
        Me.LblCalc.Location = New System.Drawing.Point(670, 60)
        Me.LblCalc.Size = New System.Drawing.Size(170, 20)
        Me.Label6.Location = New System.Drawing.Point(10, 95)
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.Text = "विवरणः"
        Me.txtRem.Location = New System.Drawing.Point(70, 92)
        Me.txtRem.Size = New System.Drawing.Size(400, 20)
        Me.ButtLoad.Location = New System.Drawing.Point(480, 89)
        Me.ButtLoad.Size = New System.Drawing.Size(85, 27)
        Me.ButtLoad.Text = "थप्ने"
        Me.btnClear.Location = New System.Drawing.Point(570, 89)
        Me.btnClear.Size = New System.Drawing.Size(85, 27)
        Me.btnClear.Text = "सफा गर्ने"
        Me.ButtDelete.Location = New System.Drawing.Point(660, 89)
        Me.ButtDelete.Size = New System.Drawing.Size(85, 27)
        Me.ButtDelete.Text = "हटाउने"
        Me.TxtRowNo.Location = New System.Drawing.Point(750, 92)
        Me.TxtRowNo.Size = New System.Drawing.Size(40, 20)
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.txtProdCode, Me.lblProducts, Me.cmbProducts, Me.Label2, Me.txtBrand, Me.Label3, Me.CmbUnit, Me.lblQty, Me.txtQty, Me.Label4, Me.txtRate, Me.Label5, Me.txtPurRate, Me.ChkPCT, Me.txtDiscAmt, Me.ChkVAT, Me.LblCalc, Me.Label6, Me.txtRem, Me.ButtLoad, Me.btnClear, Me.ButtDelete, Me.TxtRowNo})
        '
        'Panel3: top part
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Size = New System.Drawing.Size(870, 200)
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.GroupBox2, Me.GroupBox4})
        '
        'Panel2: the bill grid (BillGrid is the print copy, kept hidden)
        '
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BillGrid.Visible = False
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.BimGrid, Me.BillGrid})
        '
        'Panel7: cash received, bill discount, messages
        '
        Me.Label7.Location = New System.Drawing.Point(10, 12)
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.Text = "नगद प्राप्त :"
        Me.TxtAmt.Location = New System.Drawing.Point(100, 9)
        Me.TxtAmt.Size = New System.Drawing.Size(90, 20)
        Me.ChkTotPCT.Location = New System.Drawing.Point(210, 9)
        Me.ChkTotPCT.Size = New System.Drawing.Size(100, 20)
        Me.ChkTotPCT.Text = "विल छुट %"
        Me.TxtTotDiscAmt.Location = New System.Drawing.Point(310, 9)
        Me.TxtTotDiscAmt.Size = New System.Drawing.Size(70, 20)
        Me.lblInfoz.Location = New System.Drawing.Point(400, 12)
        Me.lblInfoz.Size = New System.Drawing.Size(450, 20)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Size = New System.Drawing.Size(870, 40)
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label7, Me.TxtAmt, Me.ChkTotPCT, Me.TxtTotDiscAmt, Me.lblInfoz})
        '
        'Panel1: buttons, help, hidden code lists
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Text = "Help"
        Me.BtnYouTube.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Size = New System.Drawing.Size(30, 30)
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.BtnHlpBook.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Size = New System.Drawing.Size(30, 30)
        Me.Panel6.Controls.Add(Me.BtnHlpBook)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Size = New System.Drawing.Size(130, 30)
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label44, Me.Panel5, Me.Panel6})
        Me.BtnNewBill.Location = New System.Drawing.Point(10, 40)
        Me.BtnNewBill.Size = New System.Drawing.Size(110, 35)
        Me.BtnNewBill.Text = "नयाँ विल"
        Me.ButtPost.Location = New System.Drawing.Point(10, 80)
        Me.ButtPost.Size = New System.Drawing.Size(110, 35)
        Me.ButtPost.Text = "पोष्ट गर्ने"
        Me.ButtPrint.Location = New System.Drawing.Point(10, 120)
        Me.ButtPrint.Size = New System.Drawing.Size(110, 35)
        Me.ButtPrint.Text = "प्रिन्ट गर्ने"
        Me.ButtExport.Location = New System.Drawing.Point(10, 160)
        Me.ButtExport.Size = New System.Drawing.Size(110, 35)
        Me.ButtExport.Text = "Export"
        Me.ButtExit.Location = New System.Drawing.Point(10, 200)
        Me.ButtExit.Size = New System.Drawing.Size(110, 35)
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ChkKlear.Location = New System.Drawing.Point(10, 245)
        Me.ChkKlear.Size = New System.Drawing.Size(110, 20)
        Me.ChkKlear.Text = "फिल्ड क्लियर"
        Me.lstIDNO.Visible = False
        Me.lstPCode.Visible = False
        Me.LstUnit.Visible = False
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Size = New System.Drawing.Size(130, 660)
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel4, Me.BtnNewBill, Me.ButtPost, Me.ButtPrint, Me.ButtExport, Me.ButtExit, Me.ChkKlear, Me.lstIDNO, Me.lstPCode, Me.LstUnit})
        '
        'FrmShopSales
        '
        Me.ClientSize = New System.Drawing.Size(1000, 660)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel2, Me.Panel7, Me.Panel3, Me.Panel1})
        Me.Name = "FrmShopSales"
        Me.Text = "सामान विक्री विल"
    End Sub


    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBillNo As System.Windows.Forms.TextBox
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMembIDNO As System.Windows.Forms.TextBox
    Friend WithEvents cmbFullName As System.Windows.Forms.ComboBox
    Friend WithEvents lblPatName As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lstPCode As System.Windows.Forms.ListBox
    Friend WithEvents lstIDNO As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtPost As System.Windows.Forms.Button
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtPrint As System.Windows.Forms.Button
    Friend WithEvents ButtExport As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents ButtLoad As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents ButtDelete As System.Windows.Forms.Button
    Friend WithEvents BillGrid As FlexCell.Grid
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BtnYouTube As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents BtnHlpBook As System.Windows.Forms.Button
    Friend WithEvents LstUnit As System.Windows.Forms.ListBox
    Friend WithEvents txtProdCode As System.Windows.Forms.TextBox
    Friend WithEvents ChkPCT As System.Windows.Forms.CheckBox
    Friend WithEvents txtDiscAmt As System.Windows.Forms.TextBox
    Friend WithEvents LblCalc As System.Windows.Forms.Label
    Friend WithEvents txtPurRate As System.Windows.Forms.TextBox
    Friend WithEvents ChkVAT As System.Windows.Forms.CheckBox
    Friend WithEvents CmbUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtRem As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents cmbProducts As System.Windows.Forms.ComboBox
    Friend WithEvents txtBrand As System.Windows.Forms.TextBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblProducts As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblQty As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtRowNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChkKlear As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblInfoz As System.Windows.Forms.Label
    Friend WithEvents BtnNewBill As System.Windows.Forms.Button
    Friend WithEvents TxtTotDiscAmt As System.Windows.Forms.TextBox
    Friend WithEvents ChkTotPCT As System.Windows.Forms.CheckBox
End Class
