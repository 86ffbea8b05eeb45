' Main MDI window of the application. After the form is shown it asks for a user name, password
' and language, checks them against userlist over one MySqlConnector connection, and stores the
' user's branch and rights strings in cells of MainGrid. Load_Settings then copies settings,
' organisation details, working-day dates, the last voucher number, branches and member names into
' MainGrid and the status bar, and every later rights check reads those cells back. Menu and
' toolbar handlers give Open_Form a child form and a row, column and position in MainGrid, and
' Open_Form opens the form only when that character of the rights string is non-zero. Every query
' shares the one connection, so each reader is closed before the next query starts. The other
' handlers cover logout, window layout, help files, branch switching and a member-name finder that
' writes into a child form.
Imports MySqlConnector
Imports FlexCell

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MuliFormNep
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and it keeps ticking while a modal
    ''' dialog's message loop runs. A Tick handler can therefore start while code that opened that
    ''' dialog is still using PrivivikConn or PrivivikRdr. It also blocks the window for as long as
    ''' any query it runs takes.
    ''' </summary>
    Friend WithEvents PrivivikTimer As System.Windows.Forms.Timer
    Friend WithEvents mcDepIntFastPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCommittee As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcBillPrnt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LstEng As System.Windows.Forms.ListBox
    Friend WithEvents LstNep As System.Windows.Forms.ListBox
    Friend WithEvents LstFont As System.Windows.Forms.ListBox
    Friend WithEvents SSMBilPrnt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOffice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcNepCal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcMembIDCard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLetterRec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsMColSheet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WholeSaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents समनसवदरतToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsmJournalVch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcJournalVch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcExpPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mmcIncPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepSavReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcRegulation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcReverse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcEleSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smcEleRate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smcElePenal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents करवरपरमणतगरनToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcMobilePost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mccCollPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcmForex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuInventory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvSamanDarta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvPurchaseBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvSalesBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvStock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcInvPrvBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmbFiscalYear As System.Windows.Forms.ComboBox
    Friend WithEvents फरमहउसToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Created and opened on the first Sign_In, then kept open and shared by every query in this
    ''' form until the Closed handler closes it. Because it is created only once, changing ConnStr
    ''' after the first sign-in has no effect on it.
    ''' </summary>
    Dim PrivivikConn As MySqlConnection
    ''' <summary>
    ''' Sign_In, Load_Settings and Load_NameList each assign a new command to this field;
    ''' Load_Settings then runs several queries on one command by changing only its CommandText.
    ''' </summary>
    Dim PrivivikCmnd As MySqlCommand
    ''' <summary>
    ''' While this reader is open, MySqlConnector does not let PrivivikConn run any other command;
    ''' it throws until the reader is closed. Close or dispose the reader before reusing
    ''' PrivivikCmnd or starting another query on the same connection.
    ''' </summary>
    Dim PrivivikRdr As MySqlDataReader
    ''' <summary>
    ''' This command is separate from PrivivikCmnd. Which connection it runs on is set by its own
    ''' Connection property when it executes, not by its position next to the Privivik fields.
    ''' </summary>
    Dim mysc As MySqlCommand

    Public ImgKey As String
    ''' <summary>
    ''' ConnStr is Public, so a value set before the form loads is kept; only an empty value is
    ''' replaced from the SoldavoDb entry in the configuration file.
    ''' </summary>
    Public ConnStr, SupUser, SupPw As String
    ''' <summary>
    ''' True when the user signed in with English: menu items whose form has an English twin open the twin.
    ''' </summary>
    Public EngMode As Boolean

    Private Sub MuliFormNep_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The same fallback is repeated in Sign_In, so Sign_In also works when it is called before
        ' this form has loaded.
        If ConnStr = "" Then ConnStr = Configuration.ConfigurationManager.ConnectionStrings("SoldavoDb").ConnectionString
    End Sub

    Private Sub MuliFormNep_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Sign-in runs on Shown rather than Load so that the main window is already on screen and
        ' can be the dialog's owner. Cancelling the sign-in closes this form, and the Closed
        ' handler then ends the application.
        If Not Ask_SignIn() Then Close()
    End Sub

    Private Sub MuliFormNep_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If PrivivikConn IsNot Nothing Then PrivivikConn.Close()
        ' Application.Exit ends the message loops of every open form, so closing the main window
        ' also ends any child forms.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The sign-in dialog: user name, password and language, asked again until a user signs in or it is cancelled.
    ''' </summary>
    Private Function Ask_SignIn() As Boolean
        ' The Using block disposes the dialog and its controls when the function returns, whether
        ' a user signed in or the dialog was cancelled.
        Using Dlg As New Form, TxtUser As New TextBox, TxtPw As New TextBox, CmbLang As New ComboBox, BtnOK As New Button
            Dlg.Text = "लग ईन" : Dlg.FormBorderStyle = FormBorderStyle.FixedDialog : Dlg.StartPosition = FormStartPosition.CenterScreen
            ' AcceptButton lets Enter act as the OK button from either text box.
            Dlg.ClientSize = New Size(260, 110) : Dlg.AcceptButton = BtnOK
            TxtUser.SetBounds(20, 10, 220, 25) : TxtPw.SetBounds(20, 40, 220, 25) : TxtPw.PasswordChar = "*"c
            CmbLang.SetBounds(20, 72, 120, 25) : CmbLang.DropDownStyle = ComboBoxStyle.DropDownList
            ' Index 0 is the default language; index 1 is the one that Sign_In receives as English
            ' = True.
            CmbLang.Items.AddRange(New Object() {"नेपाली", "English"}) : CmbLang.SelectedIndex = 0
            BtnOK.SetBounds(160, 70, 80, 28) : BtnOK.Text = "ठिक छ" : BtnOK.DialogResult = DialogResult.OK
            Dlg.Controls.AddRange(New Control() {TxtUser, TxtPw, CmbLang, BtnOK})
            ' The same dialog is shown again after each failed attempt, and the typed user name
            ' and password stay in it. Closing or cancelling gives a result other than OK, which
            ' ends the loop and returns False.
            Do While Dlg.ShowDialog(Me) = DialogResult.OK
                If Sign_In(TxtUser.Text, TxtPw.Text, CmbLang.SelectedIndex = 1) Then Return True
                MsgBox("युजर वा पासवर्ड मिलेन ।", MsgBoxStyle.Exclamation)
            Loop
        End Using
        Return False
    End Function

    ''' <summary>
    ''' Signs an active user of userlist in: fills MainGrid with the user, branch and rights, then the settings.
    ''' </summary>
    Public Function Sign_In(ByVal UserName As String, ByVal PassWord As String, Optional ByVal English As Boolean = False) As Boolean
        If ConnStr = "" Then ConnStr = Configuration.ConfigurationManager.ConnectionStrings("SoldavoDb").ConnectionString
        If PrivivikConn Is Nothing Then PrivivikConn = New MySqlConnection(ConnStr)
        ' The connection is opened only when it is not already open, so calling Sign_In again at
        ' logout reuses it.
        If PrivivikConn.State <> ConnectionState.Open Then PrivivikConn.Open()
        PrivivikCmnd = New MySqlCommand("SELECT UserName, BrCode, DepLevel, LonLevel, ShrLevel, RepLevel, SetLevel, OthLevel, AdmLevel, SpcLevel FROM userlist WHERE UserName = @UserName AND UserPword = @UserPword AND StatCode = 0", PrivivikConn)
        PrivivikCmnd.Parameters.AddWithValue("@UserName", UserName)
        PrivivikCmnd.Parameters.AddWithValue("@UserPword", PassWord)
        ' The password is passed as a parameter and compared for equality in SQL. Only rows with
        ' StatCode 0 match, so a user with any other StatCode cannot sign in.
        PrivivikRdr = PrivivikCmnd.ExecuteReader()
        Dim Found As Boolean = PrivivikRdr.Read()
        If Found Then
            ' Each level column is stored as text. Later checks read one character of it by
            ' position, for example Mid(DepLevel, 4, 1) for withdrawals.
            With MainGrid
                .Cell(20, 2).Text = PrivivikRdr("UserName").ToString
                ' A BrCode of 0, NULL or non-numeric text gives Val 0, which Math.Max raises to
                ' branch 1. Load_Settings turns this number into an index in cmbBranch.
                .Cell(19, 2).Text = Math.Max(1, Val(PrivivikRdr("BrCode").ToString))
                .Cell(22, 2).Text = PrivivikRdr("DepLevel").ToString
                .Cell(27, 2).Text = PrivivikRdr("LonLevel").ToString
                .Cell(28, 2).Text = PrivivikRdr("ShrLevel").ToString
                .Cell(25, 2).Text = PrivivikRdr("RepLevel").ToString
                .Cell(26, 2).Text = PrivivikRdr("SetLevel").ToString
                .Cell(22, 4).Text = PrivivikRdr("OthLevel").ToString
                .Cell(23, 4).Text = PrivivikRdr("AdmLevel").ToString
                .Cell(24, 4).Text = PrivivikRdr("SpcLevel").ToString
            End With
        End If
        ' The reader is closed before Load_Settings runs its own queries, because the shared
        ' connection cannot start another query while this reader is open. Found keeps the result
        ' of Read so it can still be checked after the close.
        PrivivikRdr.Close()
        If Not Found Then Return False
        ' EngMode is set only after a successful match, so a failed attempt leaves the previous
        ' language in place.
        EngMode = English
        Load_Settings()
        ' Hidden or disabled in the designer until a user who may use them has signed in.
        mcRegister.Visible = Val(Mid(MainGrid.Cell(26, 2).Text, 1, 1)) <> 0
        ' The first character of SetLevel (row 26) controls the Register menu item, and the first
        ' character of RepLevel (row 25) controls the Office menu. An empty string gives Val("") =
        ' 0, which hides or disables them.
        mnuOffice.Enabled = Val(Mid(MainGrid.Cell(25, 2).Text, 1, 1)) <> 0
        mcTulbar.Visible = True
        Return True
    End Function

    ''' <summary>
    ''' Fills the settings cells of MainGrid (autonarration), the organisation, working day, voucher number,
    ''' branches and the member name finder, and shows them in the status bar.
    ''' </summary>
    Private Sub Load_Settings()
        ' Each autonarration row names a grid cell by RowNo and ColNo and puts NarratText into it.
        ' These rows are loaded first, so the companyinfo and daystart values written afterwards
        ' replace any autonarration text in the same cells.
        PrivivikCmnd = New MySqlCommand("SELECT RowNo, ColNo, NarratText FROM autonarration", PrivivikConn)
        PrivivikRdr = PrivivikCmnd.ExecuteReader()
        Do While PrivivikRdr.Read()
            MainGrid.Cell(Val(PrivivikRdr(0).ToString), Val(PrivivikRdr(1).ToString)).Text = PrivivikRdr(2).ToString
        Loop
        PrivivikRdr.Close()
        PrivivikCmnd.CommandText = "SELECT CName, CAdd, EngName, phploc FROM companyinfo LIMIT 1"
        PrivivikRdr = PrivivikCmnd.ExecuteReader()
        If PrivivikRdr.Read() Then
            MainGrid.Cell(3, 2).Text = PrivivikRdr("CName").ToString
            MainGrid.Cell(4, 2).Text = PrivivikRdr("CAdd").ToString
            MainGrid.Cell(3, 8).Text = PrivivikRdr("EngName").ToString
            ' An empty phploc leaves cell (41, 2) unchanged, so a value already in that cell is
            ' kept.
            If PrivivikRdr("phploc").ToString <> "" Then MainGrid.Cell(41, 2).Text = PrivivikRdr("phploc").ToString
        End If
        PrivivikRdr.Close()
        ' All three values come back in one row. MIN and MAX with no matching rows give NULL,
        ' which ToString turns into an empty string; for the voucher number, Val then turns it
        ' into 0.
        PrivivikCmnd.CommandText = "SELECT (SELECT MIN(TheDate) FROM daystart WHERE daystart = 1), (SELECT MAX(TheDate) FROM daystart WHERE daystart = 2), (SELECT MAX(voucherno) - 1 FROM voucherno)"
        PrivivikRdr = PrivivikCmnd.ExecuteReader()
        PrivivikRdr.Read()
        Dim DayStrt As String = PrivivikRdr(0).ToString
        MainGrid.Cell(29, 2).Text = PrivivikRdr(1).ToString
        ' The label shows one less than the largest number in voucherno; for example, 125 there
        ' gives 124.
        lblLastVch.Text = Val(PrivivikRdr(2).ToString)
        PrivivikRdr.Close()
        With MainGrid
            .Cell(30, 2).Text = DayStrt
            ' The working-day start is stored in three forms. For example, "2080.02.15" is stored
            ' as is in (30, 2), converted by DateSN into (31, 2), and stored without dots as
            ' "20800215" in (24, 2).
            .Cell(31, 2).Text = If(DayStrt = "", "", DateSN(DayStrt))
            .Cell(24, 2).Text = Replace(DayStrt, ".", "")
            ' The fiscal year starts on Shrawan (month 04) 1.
            .Cell(32, 2).Text = If(DayStrt = "", "", (Val(Mid(DayStrt, 1, 4)) - If(Val(Mid(DayStrt, 6, 2)) < 4, 1, 0)) & ".04.01")
        End With
        lblDayStrt.Text = If(DayStrt = "", "...", DayStrt)
        cmbBranch.Items.Clear()
        PrivivikCmnd.CommandText = "Select brname From branches order by brcode"
        PrivivikRdr = PrivivikCmnd.ExecuteReader()
        Do While PrivivikRdr.Read()
            cmbBranch.Items.Add(PrivivikRdr(0).ToString)
        Loop
        PrivivikRdr.Close()
        ' Branches are listed in brcode order, so stored branch N selects the Nth entry (index N -
        ' 1). When N is larger than the number of branches, no index is set here. Setting an index
        ' raises cmbBranch_SelectedIndexChanged, which writes the index + 1 back to (19, 2).
        If Val(MainGrid.Cell(19, 2).Text) <= cmbBranch.Items.Count Then cmbBranch.SelectedIndex = Val(MainGrid.Cell(19, 2).Text) - 1
        GrpBrCode.Visible = False
        TSSLblUser.Text = MainGrid.Cell(20, 2).Text & " @ " & cmbBranch.Text
        ' Load_Settings ends by reloading the member finder, so a refresh also picks up newly
        ' added members.
        Load_NameList()
    End Sub

    Private Sub Load_NameList()
        ' The two lists are filled in the same order, one entry per member, so index i of
        ' CmbNameFind and index i of LstCustAcc refer to the same member.
        ' CmbNameFind_SelectedIndexChanged depends on this pairing.
        CmbNameFind.Items.Clear() : LstCustAcc.Items.Clear()
        PrivivikCmnd = New MySqlCommand("SELECT MemName, MembIDNO FROM infomember ORDER BY MemName", PrivivikConn)
        PrivivikRdr = PrivivikCmnd.ExecuteReader()
        Do While PrivivikRdr.Read()
            CmbNameFind.Items.Add(PrivivikRdr(0).ToString) : LstCustAcc.Items.Add(PrivivikRdr(1).ToString)
        Loop
        PrivivikRdr.Close()
    End Sub

    ''' <summary>
    ''' Opens a child form when character Pos of the rights string in MainGrid(RightRow, RightCol) is set.
    ''' </summary>
    Private Sub Open_Form(ByVal Frm As Form, ByVal RightRow As Integer, ByVal RightCol As Integer, ByVal Pos As Integer)
        ' A Pos beyond the end of the rights string gives an empty Mid result and Val 0, so that
        ' right counts as not granted. For example, with DepLevel "1101", position 3 is "0" and
        ' the form is refused, while position 4 is "1" and the form opens.
        If Val(Mid(MainGrid.Cell(RightRow, RightCol).Text, Pos, 1)) = 0 Then
            MsgBox(NotAuth, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Frm.MdiParent = Me
        ' Show followed by BringToFront also raises a form that is already open, behind other
        ' child windows, to the front.
        Frm.Show()
        Frm.BringToFront()
    End Sub

    ''' <summary>
    ''' One handler can serve several menu or toolbar items; every item it handles opens the same
    ''' form with the same rights check.
    ''' </summary>
    Private Sub mcNewCustomer_Click(sender As Object, e As EventArgs) Handles mcNewCustomer.Click, SSMCstmrAc.Click
        Open_Form(FrmNewCustomer, 22, 4, 1)
    End Sub

    Private Sub mcNewSaving_Click(sender As Object, e As EventArgs) Handles mcNewSaving.Click, SSMDepAc.Click
        ' CType to Form gives both branches of If the same type, because the two form classes
        ' cannot be converted to each other.
        Open_Form(If(EngMode, CType(FrmNewSavingEng, Form), FrmNewSaving), 22, 2, 1)
    End Sub

    Private Sub mcNewLoan_Click(sender As Object, e As EventArgs) Handles mcNewLoan.Click, SSMLonAc.Click
        Open_Form(FrmNewLoan, 27, 2, 1)
    End Sub

    Private Sub mcNewEmployee_Click(sender As Object, e As EventArgs) Handles mcNewEmployee.Click, SSMEmpAc.Click
        Open_Form(FrmNewStaff, 22, 4, 3)
    End Sub

    Private Sub mcNewMicroGrp_Click(sender As Object, e As EventArgs) Handles mcNewMicroGrp.Click
        Open_Form(FrmNewGroupEng, 22, 4, 2)
    End Sub

    Private Sub mcNepCal_Click(sender As Object, e As EventArgs) Handles mcNepCal.Click
        ' The date is written to the calendar form before the rights check, so it is set even when
        ' the form is then refused.
        FrmNepCal.TxtNepDate.Text = MainGrid.Cell(30, 2).Text
        Open_Form(FrmNepCal, 25, 2, 1)
    End Sub

    Private Sub mcDepWithdraw_Click(sender As Object, e As EventArgs) Handles mcDepWithdraw.Click, SMCashWD.Click
        Open_Form(FrmDepWdw, 22, 2, 4)
    End Sub

    Private Sub SsMColSheet_Click(sender As Object, e As EventArgs) Handles SsMColSheet.Click, mccCollPost.Click
        Open_Form(FrmDepColl, 22, 2, 3)
    End Sub

    Private Sub mcRegulation_Click(sender As Object, e As EventArgs) Handles mcRegulation.Click
        Open_Form(FrmDepActPas, 22, 2, 2)
    End Sub

    Private Sub mcLoanReceive_Click(sender As Object, e As EventArgs) Handles mcLoanReceive.Click
        Open_Form(FrmLoanReceive, 27, 2, 4)
    End Sub

    Private Sub mcPenalRate_Click(sender As Object, e As EventArgs) Handles mcPenalRate.Click
        Open_Form(FrmPenalSettNep, 27, 2, 6)
    End Sub

    Private Sub mcpayback_Click(sender As Object, e As EventArgs) Handles mcpayback.Click
        Open_Form(Frmpayback, 27, 2, 2)
    End Sub

    Private Sub mcJamani_Click(sender As Object, e As EventArgs) Handles mcJamani.Click
        Open_Form(FrmJamaniNep, 27, 2, 2)
    End Sub

    Private Sub mcFixAset_Click(sender As Object, e As EventArgs) Handles mcFixAset.Click, mnuNewFAreg.Click
        Open_Form(FrmFaProduct, 22, 4, 5)
    End Sub

    Private Sub mcSalSheet_Click(sender As Object, e As EventArgs) Handles mcSalSheet.Click
        Open_Form(If(EngMode, CType(FrmSalSheetEng, Form), FrmSalSheet), 22, 4, 3)
    End Sub

    Private Sub mcEOD_Click(sender As Object, e As EventArgs) Handles mcEOD.Click
        Open_Form(FrmDayEndEng, 23, 4, 1)
    End Sub

    Private Sub mcSalesBill_Click(sender As Object, e As EventArgs) Handles mcSalesBill.Click, mcInvSalesBill.Click
        Open_Form(FrmShopSales, 22, 4, 5)
    End Sub

    Private Sub mcMilkAcc_Click(sender As Object, e As EventArgs) Handles mcMilkAcc.Click
        Open_Form(FrmNewMilk, 22, 4, 1)
    End Sub

    Private Sub mcMilkColl_Click(sender As Object, e As EventArgs) Handles mcMilkColl.Click
        Open_Form(FrmMilkCollRep, 22, 4, 5)
        ' The Visible test skips setting the index when Open_Form refused to show the form.
        If FrmMilkCollRep.Visible Then FrmMilkCollRep.CmbInType.SelectedIndex = 0
    End Sub

    Private Sub RetailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetailToolStripMenuItem.Click
        Open_Form(FrmMilkSalesRet, 22, 4, 5)
    End Sub

    Private Sub mmcNewTrans_Click(sender As Object, e As EventArgs) Handles mmcNewTrans.Click, SSMNewTrans.Click
        Open_Form(FrmRakamantar, 22, 4, 5)
    End Sub

    Private Sub mcEditTrans_Click(sender As Object, e As EventArgs) Handles mcEditTrans.Click
        Open_Form(FrmEditTrans, 24, 4, 3)
    End Sub

    Private Sub mcOpnImport_Click(sender As Object, e As EventArgs) Handles mcOpnImport.Click
        Open_Form(If(EngMode, CType(FrmOpnImportEng, Form), FrmOpnImport), 24, 4, 1)
    End Sub

    Private Sub mcProfitLoss_Click(sender As Object, e As EventArgs) Handles mcProfitLoss.Click
        Open_Form(FrmProfitLossEng, 25, 2, 1)
    End Sub

    Private Sub mcTrialBal_Click(sender As Object, e As EventArgs) Handles mcTrialBal.Click
        Open_Form(FrmTrialBalEng, 25, 2, 1)
    End Sub

    Private Sub mcPEARLS_Click(sender As Object, e As EventArgs) Handles mcPEARLS.Click
        Open_Form(FrmPearls, 25, 2, 2)
    End Sub

    Private Sub mcSQL_Click(sender As Object, e As EventArgs) Handles mcSQL.Click
        Open_Form(FrmSQLEng, 26, 2, 5)
    End Sub

    Private Sub mcSubLedg_Click(sender As Object, e As EventArgs) Handles mcSubLedg.Click
        Open_Form(If(EngMode, CType(FrmsubledgerEng, Form), Frmsubledger), 26, 2, 3)
    End Sub

    Private Sub mcUserSetting_Click(sender As Object, e As EventArgs) Handles mcUserSetting.Click
        Open_Form(FrmUserSetting, 26, 2, 4)
    End Sub

    Private Sub mcBasicSett_Click(sender As Object, e As EventArgs) Handles mcBasicSett.Click
        Open_Form(FrmBasicSettNep, 26, 2, 1)
    End Sub

    Private Sub mcRegister_Click(sender As Object, e As EventArgs) Handles mcRegister.Click
        Open_Form(FrmRegister, 26, 2, 1)
    End Sub

    Private Sub mnuSoftUpdate_Click(sender As Object, e As EventArgs) Handles mnuSoftUpdate.Click
        ' The software update is allowed only when character 5 of SpcLevel (row 24, column 4) is
        ' non-zero.
        If Val(Mid(MainGrid.Cell(24, 4).Text, 5, 1)) = 0 Then MsgBox(NotAuth, MsgBoxStyle.Exclamation) : Exit Sub
        DBupdate.Upd_DB_Structre()
    End Sub

    Private Sub mcLogOut_Click(sender As Object, e As EventArgs) Handles mcLogOut.Click
        ' Every child form is closed before the next sign-in, so no form stays open with the
        ' previous user's rights. The user cell is then cleared, and a successful sign-in refills
        ' the user, branch, rights and settings cells.
        For Each Frm As Form In MdiChildren
            Frm.Close()
        Next
        MainGrid.Cell(20, 2).Text = ""
        TSSLblUser.Text = "User"
        ' Cancelling the new sign-in closes the main window and ends the application.
        If Not Ask_SignIn() Then Close()
    End Sub

    Private Sub mcExit_Click(sender As Object, e As EventArgs) Handles mcExit.Click
        Close()
    End Sub

    Private Sub mcVertFrm_Click(sender As Object, e As EventArgs) Handles mcVertFrm.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub mcHorzFrm_Click(sender As Object, e As EventArgs) Handles mcHorzFrm.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub mcClozFrm_Click(sender As Object, e As EventArgs) Handles mcClozFrm.Click
        For Each Frm As Form In MdiChildren
            Frm.Close()
        Next
    End Sub

    Private Sub SMClose_Click(sender As Object, e As EventArgs) Handles SMClose.Click
        If ActiveMdiChild IsNot Nothing Then ActiveMdiChild.Close()
    End Sub

    Private Sub mcTulbar_Click(sender As Object, e As EventArgs) Handles mcTulbar.Click
        ToolStrip.Visible = mcTulbar.Checked
    End Sub

    Private Sub mcStbar_Click(sender As Object, e As EventArgs) Handles mcStbar.Click
        StatusStrip.Visible = mcStbar.Checked
    End Sub

    Private Sub TulMainGrid_Click(sender As Object, e As EventArgs) Handles TulMainGrid.Click
        MainGrid.Visible = Not MainGrid.Visible
    End Sub

    ''' <summary>
    ''' The help pane shows Help\(name of the active form).rtf; HelpSave writes it back.
    ''' </summary>
    Private Function Help_File() As String
        ' The path is built again on every call, so it always follows whichever child is active at
        ' that moment; with no active child it uses this form's Name. For example, a child named
        ' FrmDepWdw maps to Help\FrmDepWdw.rtf under the startup folder.
        Return Application.StartupPath & "\Help\" & If(ActiveMdiChild Is Nothing, Name, ActiveMdiChild.Name) & ".rtf"
    End Function

    Private Sub ToolHelp_Click(sender As Object, e As EventArgs) Handles ToolHelp.Click, mcHelpNew.Click
        RtfHelp.Visible = Not RtfHelp.Visible
        ' When no help file exists, the pane opens empty.
        If RtfHelp.Visible Then RtfHelp.Text = If(IO.File.Exists(Help_File()), IO.File.ReadAllText(Help_File()), "")
    End Sub

    Private Sub HelpSave_Click(sender As Object, e As EventArgs) Handles HelpSave.Click
        ' The Help folder is created first because WriteAllText fails when the folder does not
        ' exist; CreateDirectory does nothing when the folder is already there.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Help_File()))
        IO.File.WriteAllText(Help_File(), RtfHelp.Text)
    End Sub

    Private Sub mnuHlpCreator_Click(sender As Object, e As EventArgs) Handles mnuHlpCreator.Click
        ' The pane stays read-only until this item is used, and HelpSave then stores the edited
        ' text.
        RtfHelp.ReadOnly = False
    End Sub

    Private Sub mnuHelpClose_Click(sender As Object, e As EventArgs) Handles mnuHelpClose.Click
        RtfHelp.Visible = False
    End Sub

    Private Sub SMRefresh_Click(sender As Object, e As EventArgs) Handles SMRefresh.Click, lblLastVch.Click
        ' A refresh repeats every step of Load_Settings: it reloads the grid settings and the
        ' branch list, resets the branch selection and reloads the member list.
        Load_Settings()
    End Sub

    Private Sub lblDayStrt_Click(sender As Object, e As EventArgs) Handles lblDayStrt.Click
        ' The day-start form is shown as an MDI child directly, without going through Open_Form.
        Frmdaystart.MdiParent = Me
        Frmdaystart.Show()
    End Sub

    Private Sub TSSLblUser_Click(sender As Object, e As EventArgs) Handles TSSLblUser.Click
        ' Changing the branch requires character 3 of AdmLevel (row 23, column 4).
        If Val(Mid(MainGrid.Cell(23, 4).Text, 3, 1)) = 0 Then MsgBox(NotAuth, MsgBoxStyle.Exclamation) : Exit Sub
        GrpBrCode.Visible = True
        GrpBrCode.BringToFront()
    End Sub

    Private Sub cmbBranch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBranch.SelectedIndexChanged
        ' The grid keeps the branch as the list index plus one, in the same numbering that
        ' Load_Settings reads back.
        MainGrid.Cell(19, 2).Text = cmbBranch.SelectedIndex + 1
        TSSLblUser.Text = MainGrid.Cell(20, 2).Text & " @ " & cmbBranch.Text
        GrpBrCode.Visible = False
    End Sub

    Private Sub GrpNameList_Click(sender As Object, e As EventArgs) Handles GrpNameList.Click
        ' Clicking the finder's group box reloads the member list from infomember.
        Load_NameList()
    End Sub

    ''' <summary>
    ''' Hands the chosen member's number to TxtMembIDNo of the form named in TxtFrm and hides the finder.
    ''' </summary>
    Private Sub CmbNameFind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbNameFind.SelectedIndexChanged
        ' An index of -1, from no selection or from Enter with text that has no exact match, ends
        ' the handler without sending anything.
        If CmbNameFind.SelectedIndex < 0 Then Exit Sub
        LstCustAcc.SelectedIndex = CmbNameFind.SelectedIndex
        For Each Frm As Form In MdiChildren
            If Frm.Name = TxtFrm.Text Then
                ' The search includes nested containers, and only the first control named
                ' TxtMembIDNo in each matching form receives the member number.
                Dim Found() As Control = Frm.Controls.Find("TxtMembIDNo", True)
                If Found.Length > 0 Then Found(0).Text = LstCustAcc.Text
            End If
        Next
        GrpNameList.Visible = False
    End Sub

    Private Sub CmbNameFind_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbNameFind.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' FindStringExact returns -1 when no item matches the typed text exactly, and the
            ' SelectedIndexChanged handler then ignores it.
            CmbNameFind.SelectedIndex = CmbNameFind.FindStringExact(CmbNameFind.Text)
        ElseIf e.KeyCode = Keys.Escape Then
            GrpNameList.Visible = False
        End If
    End Sub
End Class
