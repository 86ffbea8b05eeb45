' Builds, edits and posts collectors' collection sheets for deposit or share accounts, and prints
' collection and commission reports, all on the grid BimGrid. Load fills the collector, branch and
' account-type lists from MySQL. Sheet rows come from Lod_Accounts, from ButtLoad_Click or from a
' saved XML file, and Post_Sheet writes each row as a pair of ledger entries. Every layout starts
' with Report_Design, which resets IdChk, and ends with Fnd_Total. IdChk must be True before rows
' can be deleted, recalled, saved or posted. All queries share one connection and one reader
' field, and each reader is closed before the next command runs.
Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmDepColl
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChkAprv As System.Windows.Forms.CheckBox
    Friend WithEvents TxtComPct As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RBTotals As System.Windows.Forms.RadioButton
    Friend WithEvents RBSavings As System.Windows.Forms.RadioButton
    Friend WithEvents BtnFastPost As System.Windows.Forms.Button
    Friend WithEvents TxtPassWord As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnShoBal As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ChkShareOnly As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Opened in Load and reopened by any method that finds it closed; it is closed only in
    ''' FormClosed.
    ''' </summary>
    Private BimConn As MySqlConnection
    Private BimCmnd As MySqlCommand
    ''' <summary>
    ''' Shared by every query; MySQL allows one open reader per connection, so each loop closes it
    ''' before the next command.
    ''' </summary>
    Private BimRdr As MySqlDataReader
    ''' <summary>
    ''' True while the grid holds a postable sheet: after a mode 0 load, a manual entry or an XML
    ''' open. Any Report_Design call and a completed post set it False.
    ''' </summary>
    Private IdChk As Boolean
    ''' <summary>
    ''' Built by Post_Sheet with one bracketed group per posted row, then written to the log once.
    ''' </summary>
    Private logmsg As String

    ''' <summary>
    ''' Set only at the end of Load, so TxtDate_TextChanged does not copy TxtDate into txtDateUpto
    ''' before Load has finished.
    ''' </summary>
    Private Property pageready As Boolean = False

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub FrmDepColl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection(MuliFormNep.ConnStr)
        Try
            BimConn.Open()
            ' Only staff with StatCode 0, ordered by name. LstColl keeps the staff IDNO at the
            ' same index as the CmbColl text, so CmbColl_SelectedIndexChanged can mirror the
            ' selection by index.
            BimCmnd = New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
            BimRdr = BimCmnd.ExecuteReader
            While BimRdr.Read
                ' A staff member with IDNO 12 is shown as "Name -12_".
                CmbColl.Items.Add(BimRdr(0).ToString & " -" & BimRdr(1).ToString & "_")
                LstColl.Items.Add(BimRdr(1).ToString)
            End While
            BimRdr.Close()
            ' Elsewhere SelectedIndex + 1 is used as the branch code (@Br), so list positions
            ' match brcode order counted from 1.
            BimCmnd = New MySqlCommand("Select brname From branches order by brcode", BimConn)
            BimRdr = BimCmnd.ExecuteReader
            While BimRdr.Read
                cmbBranch.Items.Add(BimRdr(0).ToString)
            End While
            BimRdr.Close()
            ' MainGrid (19,2) holds a branch code. With 3 there and five branches, index 2 is
            ' selected. A value of 0 gives index -1, which leaves no branch selected, and a value
            ' above the count is ignored.
            If Val(MuliFormNep.MainGrid.Cell(19, 2).Text) <= cmbBranch.Items.Count Then cmbBranch.SelectedIndex = CInt(Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1)
            Call Lod_Crd()
            ' Both period boxes start at the working date, so reports cover a single day until
            ' changed.
            TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            txtDateUpto.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            ' The contra ledger code is taken only when the stored value is positive; otherwise
            ' TxtDrCode keeps its designer value.
            If Val(MuliFormNep.MainGrid.Cell(17, 6).Text) > 0 Then TxtDrCode.Text = MuliFormNep.MainGrid.Cell(17, 6).Text
            ' Matches the default deposit direction; RBDep_CheckedChanged switches it for
            ' withdrawals.
            TxtParticular.Text = "बचत जम्मा"
            MuliFormNep.MainGrid.Cell(40, 2).Text = BimGrid.Tag
            Call Sheet_Design()
            pageready = True
        Catch ex As Exception
            ' A failure here leaves pageready False, so the two date boxes stay unlinked.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CmbCrd shows the share types (10.xx) when ChkShareOnly is ticked, else the deposit types
    ''' (30.xx); LstCrd keeps the code at the same index.
    ''' </summary>
    Private Sub Lod_Crd()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        CmbCrd.Items.Clear()
        LstCrd.Items.Clear()
        ' The bounds are strict. With @Lo = 30 the list takes codes such as 30.01 to 30.99, but
        ' not 30 or 31.
        BimCmnd = New MySqlCommand("Select TitleText, TitleNo From subledgers where TitleNo > @Lo and TitleNo < @Lo + 1 Order by TitleNo", BimConn)
        BimCmnd.Parameters.AddWithValue("@Lo", If(ChkShareOnly.Checked, 10, 30))
        BimRdr = BimCmnd.ExecuteReader
        While BimRdr.Read
            CmbCrd.Items.Add(BimRdr(0).ToString & " M " & BimRdr(1).ToString)
            LstCrd.Items.Add(BimRdr(1).ToString)
        End While
        BimRdr.Close()
        ' Selecting the first type also sets LstCrd through CmbCrd_SelectedIndexChanged. When no
        ' type exists, both stay at -1 and Val(LstCrd.Text) later gives 0.
        If CmbCrd.Items.Count > 0 Then CmbCrd.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Lays out an empty grid: header rows 1-4 (company, address, title, captions), data from row 5
    ''' and one totals row at Rows - 1.
    ''' </summary>
    Private Sub Report_Design(ByVal Title As String, ByVal ParamArray Caps() As String)
        Dim c As Integer
        With BimGrid
            .Rows = 1
            .Cols = 1
            .Cols = 10
            ' Rows = 6 gives rows 0-5, so the totals row is row 5 and there is no data row.
            ' Loaders add data rows by setting Rows = r + 2. For example, with data rows 5-7, Rows
            ' is 9 and the totals row is 8.
            .Rows = 6
            ' Company name and address come from MainGrid cells (3,2) and (4,2).
            .Cell(1, 2).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(2, 2).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            .Cell(3, 2).Text = Title
            ' Captions start at column 1 in row 4. An empty caption leaves that column untitled,
            ' as in the commission report.
            For c = 0 To Caps.Length - 1
                .Cell(4, c + 1).Text = Caps(c)
            Next
        End With
        ' Every fresh layout is a report until a loader sets IdChk again, so posting is switched
        ' off here.
        IdChk = False
        ButtPost.Enabled = False
    End Sub

    Private Sub Sheet_Design()
        ' The title uses the working date from MainGrid (30,2), not the period boxes.
        Call Report_Design("संकलन सिट: " & CmbColl.Text & " " & MuliFormNep.MainGrid.Cell(30, 2).Text, "क्र.सं.", "प्रकार", "सदस्य नं.", "खाता नं.", "नाम", "ठेगाना", "रकम", "मौज्दात", "मोवाईल")
        Call Fnd_Total()
    End Sub

    Private Sub Fnd_Total()
        Dim r As Integer, Totalz As Double
        ' Renumbers column 1 from 1 and sums column 7 over the data rows only; text that is not
        ' numeric counts as 0. Amounts of 100 and 250 put 350 in the totals row. On an empty sheet
        ' the loop runs from 5 to 4 and the total is 0.
        For r = 5 To BimGrid.Rows - 2
            BimGrid.Cell(r, 1).Text = r - 4
            Totalz = Totalz + Val(BimGrid.Cell(r, 7).Text)
        Next
        BimGrid.Cell(BimGrid.Rows - 1, 5).Text = "जम्मा"
        BimGrid.Cell(BimGrid.Rows - 1, 7).Text = Totalz
    End Sub

    ''' <summary>
    ''' Account query shared by the sheet, the blank form, the balance list and the challan sheet.
    ''' Bal is the balance up to @D2, Coll the net amount between @D1 and @D2; column 5 holds the
    ''' mobile number only for accounts with SMS on.
    ''' </summary>
    Private Function Acc_Cmd(ByVal Cond As String, ByVal D1 As String, ByVal D2 As String) As MySqlCommand
        ' Net credit minus debit on the account's own ledger code, limited to the same group and
        ' IDNO. The trailing "m.TheDate " is finished by the text that follows it. For example,
        ' credits of 500 and a debit of 200 give 300. IFNULL turns an account with no entries into
        ' 0.
        Dim Amt As String = "IFNULL(SUM(IF(m.CrdLedgCode = d.AccGroup, m.CrdAmtRs, 0) - IF(m.DebLedgCode = d.AccGroup, m.DebAmtRs, 0)), 0) FROM mainledger m WHERE m.AccGroup = d.AccGroup AND m.IDNO = d.IDNO AND m.TheDate "
        ' Callers read the columns by position: 0 group, 1 member, 2 account IDNO, 3 name, 4
        ' address (CONCAT_WS skips NULL parts), 5 mobile, 6 Bal, 7 Coll. Cond is placed after the
        ' fixed WHERE terms and before ORDER BY, so it can add AND terms or a HAVING clause.
        Dim Cmd As New MySqlCommand("SELECT d.AccGroup, d.MembIDNO, d.IDNO, i.MemName, CONCAT_WS('-', i.MemVDCMP, i.MemWardNo, i.MemTole), IF(d.SMSCode = 1, i.MemMobile, ''), " &
            "(SELECT " & Amt & "<= @D2) AS Bal, (SELECT " & Amt & "BETWEEN @D1 AND @D2) AS Coll FROM " & If(ChkShareOnly.Checked, "infoshare", "infodeposit") &
            " d JOIN infomember i ON i.MembIDNO = d.MembIDNO WHERE d.StatCode = 0 AND d.AccGroup = @Grp " & Cond & " ORDER BY d.IDNO", BimConn)
        ' The same command serves every Cond. Every parameter that Cond may reference is added
        ' here, so callers pass only the condition text and the dates. @Grp becomes 0 when no type
        ' is selected.
        Cmd.Parameters.AddWithValue("@Grp", Val(LstCrd.Text))
        Cmd.Parameters.AddWithValue("@D1", D1)
        Cmd.Parameters.AddWithValue("@D2", D2)
        Cmd.Parameters.AddWithValue("@ID", Val(TxtAccNo.Text))
        Cmd.Parameters.AddWithValue("@Coll", Val(LstColl.Text))
        ' The branch code is the list position plus one, matching the branch list order filled in
        ' Load.
        Cmd.Parameters.AddWithValue("@Br", cmbBranch.SelectedIndex + 1)
        Return Cmd
    End Function

    ''' <summary>
    ''' Mode 0 loads the collector's accounts for posting, 1 the blank collection form, 2 the
    ''' balances only, 3 the challan sheet (accounts with a collection in the period, with balances).
    ''' </summary>
    Private Sub Lod_Accounts(ByVal Mode As Integer)
        Dim Cond As String = "", r As Integer, BalTot As Double
        Dim Titles() As String = {"संकलन सिट", "संकलन फाराम", "मौज्दात", "मौज्दात सहितको चलान सिट"}
        If LstColl.SelectedIndex >= 0 Then
            ' Deposit accounts carry the collector in StaffCode. A share account is taken when its
            ' member has any deposit account with that collector.
            Cond = If(ChkShareOnly.Checked, " AND d.MembIDNO IN (SELECT MembIDNO FROM infodeposit WHERE StaffCode = @Coll)", " AND d.StaffCode = @Coll")
        End If
        If cmbBranch.SelectedIndex >= 0 Then Cond = Cond & " AND d.BrCode = @Br"
        ' MySQL accepts HAVING on a select alias without GROUP BY. This drops accounts whose net
        ' movement in the period is zero.
        If Mode = 3 Then Cond = Cond & " HAVING Coll <> 0"
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Only mode 3 shows the period in the title; the other modes show the working date.
        Call Report_Design(Titles(Mode) & ": " & CmbColl.Text & " " & CmbCrd.Text & " " & If(Mode = 3, TxtDate.Text & " - " & txtDateUpto.Text, MuliFormNep.MainGrid.Cell(30, 2).Text), "क्र.सं.", "प्रकार", "सदस्य नं.", "खाता नं.", "नाम", "ठेगाना", "रकम", "मौज्दात", "मोवाईल")
        ' Modes 0-2 pass "9999.99.99" as both bounds, so Bal takes every entry dated up to that
        ' string and the Coll column is not used. Mode 3 uses the period boxes, so Bal is the
        ' balance at txtDateUpto and Coll is the net movement in the period.
        BimRdr = Acc_Cmd(Cond, If(Mode = 3, TxtDate.Text, "9999.99.99"), If(Mode = 3, txtDateUpto.Text, "9999.99.99")).ExecuteReader
        r = 5
        While BimRdr.Read
            ' Growing to r + 2 keeps exactly one totals row below the row being filled.
            BimGrid.Rows = r + 2
            BimGrid.Cell(r, 2).Text = BimRdr(0).ToString
            BimGrid.Cell(r, 3).Text = BimRdr(1).ToString
            BimGrid.Cell(r, 4).Text = BimRdr(2).ToString
            BimGrid.Cell(r, 5).Text = BimRdr(3).ToString
            BimGrid.Cell(r, 6).Text = BimRdr(4).ToString
            BimGrid.Cell(r, 9).Text = BimRdr(5).ToString
            ' Mode 1 leaves the balance blank because the form is filled in by hand. Only mode 3
            ' fills the amount column, with the period's collection. Mode 0 leaves amounts empty
            ' for entry.
            If Mode <> 1 Then BimGrid.Cell(r, 8).Text = Val(BimRdr(6).ToString)
            If Mode = 3 Then BimGrid.Cell(r, 7).Text = Val(BimRdr(7).ToString)
            ' A blank balance (mode 1) adds 0.
            BalTot = BalTot + Val(BimGrid.Cell(r, 8).Text)
            r = r + 1
        End While
        BimRdr.Close()
        Call Fnd_Total()
        ' Fnd_Total fills only the amount total, so the balance total is written into the same
        ' totals row afterwards.
        If Mode <> 1 Then BimGrid.Cell(BimGrid.Rows - 1, 8).Text = BalTot
        IdChk = (Mode = 0)
        ' Posting needs a mode 0 sheet and at least one loaded row, which is when r has moved past
        ' 5.
        ButtPost.Enabled = IdChk And r > 5
    End Sub

    ''' <summary>
    ''' Looks up the account TxtAccNo of type LstCrd and fills the name, address, member number and
    ''' mobile boxes; the balance goes to TxtAccNo.Tag. False when no active account has that number.
    ''' </summary>
    Private Function Fnd_Account() As Boolean
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Reuses the sheet query for one account number of the selected type. Column 6 then gives
        ' the balance of all entries dated up to the fixed bound. Only the first matching row is
        ' read.
        BimRdr = Acc_Cmd(" AND d.IDNO = @ID", "9999.99.99", "9999.99.99").ExecuteReader
        If BimRdr.Read Then
            TxtMemID.Text = BimRdr(1).ToString
            TxtName.Text = BimRdr(3).ToString
            TxtAddress.Text = BimRdr(4).ToString
            TxtMobNo.Text = BimRdr(5).ToString
            ' Kept in Tag for the withdrawal check in ButtLoad_Click and copied into the sheet's
            ' balance column.
            TxtAccNo.Tag = Val(BimRdr(6).ToString)
            ' With no row the function keeps its default value, False.
            Fnd_Account = True
        End If
        BimRdr.Close()
    End Function

    ''' <summary>
    ''' Puts the amount for TxtAccNo on the sheet: an account already on it gets the new amount,
    ''' any other is appended above the totals row.
    ''' </summary>
    Private Sub ButtLoad_Click(sender As Object, e As EventArgs) Handles ButtLoad.Click
        Dim r As Integer
        Try
            ' An amount of zero or less, or one that is not numeric, returns the focus to the
            ' amount box.
            If Val(TxtAmount.Text) <= 0 Then TxtAmount.Focus() : Exit Sub
            ' An empty TxtMemID means no lookup has run since the account number last changed
            ' (TxtAccNo_TextChanged clears it). The lookup then runs here; after an Enter lookup
            ' it is skipped.
            If TxtMemID.Text = "" AndAlso Not Fnd_Account() Then
                MsgBox("यो खाता नम्वर भेटिएन ।", MsgBoxStyle.Exclamation)
                TxtAccNo.Focus()
                Exit Sub
            End If
            ' A withdrawal may not exceed the balance found by the lookup. With a balance of 1000,
            ' a withdrawal of 1200 is refused.
            If RBRet.Checked And Val(TxtAmount.Text) > Val(TxtAccNo.Tag) Then
                MsgBox("मौज्दात रकम अपर्याप्त भयो ।", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' If the grid holds a report, a fresh empty sheet is laid out first.
            If Not IdChk Then Call Sheet_Design()
            ' Exit For leaves r on a row with the same type and account number. Without a match
            ' the loop ends with r = Rows - 1, which is the totals row.
            For r = 5 To BimGrid.Rows - 2
                If Val(BimGrid.Cell(r, 2).Text) = Val(LstCrd.Text) And Val(BimGrid.Cell(r, 4).Text) = Val(TxtAccNo.Text) Then Exit For
            Next
            ' The totals row becomes the new data row and a new totals row is added below it. With
            ' data in rows 5-6 (Rows = 8), r ends at 7, Rows becomes 9 and the totals move to row
            ' 8. On an empty sheet r is 5 and Rows becomes 7.
            If r = BimGrid.Rows - 1 Then BimGrid.Rows = r + 2
            BimGrid.Cell(r, 2).Text = LstCrd.Text
            BimGrid.Cell(r, 3).Text = TxtMemID.Text
            BimGrid.Cell(r, 4).Text = Val(TxtAccNo.Text)
            BimGrid.Cell(r, 5).Text = TxtName.Text
            BimGrid.Cell(r, 6).Text = TxtAddress.Text
            BimGrid.Cell(r, 7).Text = Val(TxtAmount.Text)
            BimGrid.Cell(r, 8).Text = TxtAccNo.Tag
            BimGrid.Cell(r, 9).Text = TxtMobNo.Text
            Call Fnd_Total()
            IdChk = True
            ButtPost.Enabled = True
            ' Clearing the account number also fires TxtAccNo_TextChanged, which drops the
            ' looked-up details before the next entry.
            TxtAccNo.Clear()
            TxtAmount.Clear()
            TxtAccNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Posts every sheet row with an amount under one voucher: the account is credited (RBDep) or
    ''' debited (RBRet) and the contra ledger TxtDrCode takes the other side. Each row takes the bill
    ''' number TxtBillNo, which steps by one per row when ChkAuto is ticked. Fast posting sends all
    ''' rows in one batch and sends no SMS. A ticked ChkAprv (verified) posts without two-step approval.
    ''' </summary>
    Private Sub Post_Sheet(ByVal Fast As Boolean)
        Dim r As Integer, Amt, BillNo, Vch, Crd, Deb As Double
        Dim Tbl, ApCol, ApVal, Sql, Body As String
        Dim Cmd As MySqlCommand
        ' Only a sheet marked by IdChk is posted; reports never are.
        If Not IdChk Then Exit Sub
        ' When ChkAprv is not ticked, the table name, extra column list and extra values come from
        ' Approval. ApCol and ApVal are spliced directly after EntryBy and @EntryBy, so when not
        ' empty they carry their own leading comma.
        If ChkAprv.Checked Then
            Tbl = "mainledger" : ApCol = "" : ApVal = ""
        Else
            Tbl = Approval.TblForMainledger : ApCol = Approval.AddApproveCol : ApVal = Approval.AddApproveCode
        End If
        Me.Cursor = Cursors.WaitCursor
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' One new voucher number is fetched, and every row of this post shares it.
        Call MuliFormNep.Get_New_Vch()
        Vch = Val(MuliFormNep.lblLastVch.Text)
        BillNo = Val(TxtBillNo.Text)
        Sql = ""
        logmsg = ""
        ' In fast mode this single command collects the parameters of every row; the row number in
        ' @Name keeps the names apart within the batch. In per-row mode it is replaced for each
        ' row.
        Cmd = New MySqlCommand("", BimConn)
        For r = 5 To BimGrid.Rows - 2
            Amt = Val(BimGrid.Cell(r, 7).Text)
            If Amt > 0 Then
                If RBDep.Checked Then
                    Crd = Amt : Deb = 0
                Else
                    Crd = 0 : Deb = Amt
                End If
                If Not Fast Then Cmd = New MySqlCommand("", BimConn)
                Cmd.Parameters.AddWithValue("@Name" & r, BimGrid.Cell(r, 5).Text)
                ' Each row gives two inserts. The first is the account line, with the group code
                ' on the credit or debit side. The second is the contra line, with member fields
                ' 0, TxtDrCode on the opposite side and the amounts swapped. A deposit of 500 on
                ' group 30.01 gives CrdLedgCode 30.01 with CrdAmtRs 500, plus a contra line with
                ' DebLedgCode TxtDrCode and DebAmtRs 500. The branch comes from MainGrid (19,2),
                ' not from cmbBranch.
                Sql = Sql & "INSERT INTO " & Tbl & " (AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & ApCol & ") VALUES " &
                    "(3, " & Val(BimGrid.Cell(r, 3).Text) & ", " & Val(BimGrid.Cell(r, 2).Text) & ", " & Val(BimGrid.Cell(r, 4).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Vch & ", " & If(Deb > 0, Val(BimGrid.Cell(r, 2).Text), 0) & ", " & If(Crd > 0, Val(BimGrid.Cell(r, 2).Text), 0) & ", @Particular, " & Deb & ", " & Crd & ", 0, @Name" & r & ", @Name" & r & ", " & Val(LstColl.Text) & ", " & BillNo & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & ApVal & "), " &
                    "(3, 0, 0, 0, @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Vch & ", " & If(Crd > 0, Val(TxtDrCode.Text), 0) & ", " & If(Deb > 0, Val(TxtDrCode.Text), 0) & ", @Particular, " & Crd & ", " & Deb & ", 0, @Name" & r & ", @Name" & r & ", " & Val(LstColl.Text) & ", " & BillNo & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & ApVal & ");"
                logmsg = logmsg & "[ " & Val(BimGrid.Cell(r, 3).Text) & ", " & Val(BimGrid.Cell(r, 2).Text) & ", " & Val(BimGrid.Cell(r, 4).Text) & ", " & Deb & ", " & Crd & ", " & BillNo & " ] "
                ' Only rows with an amount use up a bill number. Starting at 100 with three such
                ' rows gives 100, 101 and 102, and 103 is left in the box.
                If ChkAuto.Checked Then BillNo = BillNo + 1
                If Not Fast Then
                    ' In per-row mode each row runs on its own command and Sql is emptied. If a
                    ' row fails, the rows before it stay posted and IdChk stays True.
                    Call Run_Post(Cmd, Sql)
                    Sql = ""
                    ' A message is sent only when the mobile cell holds exactly 10 characters and
                    ' the amount reaches the threshold in MainGrid (17,8). The sheet loaders fill
                    ' the mobile column only for accounts with SMS on.
                    If Len(BimGrid.Cell(r, 9).Text) = 10 And Amt >= Val(MuliFormNep.MainGrid.Cell(17, 8).Text) Then
                        ' The new balance is the sheet's balance plus the credit minus the debit;
                        ' a balance of 1000 and a deposit of 500 give 1500. Column 8 holds the
                        ' balance as it was when the row was loaded.
                        Body = " Dear " & BimGrid.Cell(r, 5).Text & ", Your saving account " & BimGrid.Cell(r, 4).Text & " has been " & If(Crd > 0, "credited", "debited") & " by NPR " & Amt & " and Current balance is NPR " & Val(BimGrid.Cell(r, 8).Text) + Crd - Deb & ", " & MuliFormNep.MainGrid.Cell(3, 8).Text & "."
                        ' Under two-step approval, an unverified post queues the message with its
                        ' voucher instead of sending it.
                        If Approval.TwoStepVer = True And Not ChkAprv.Checked Then
                            Call Approval.Save_SMS_For_Approval(Body, BimGrid.Cell(r, 9).Text, Vch)
                        Else
                            SMSBulk.SendMessage(Body, BimGrid.Cell(r, 9).Text)
                        End If
                    End If
                End If
            End If
        Next
        ' Runs the whole fast batch at once. Nothing runs when Sql is empty, either in per-row
        ' mode or when no row had an amount.
        If Sql <> "" Then Call Run_Post(Cmd, Sql)
        MoreJOBs.Write_Logs("Collection sheet posted, voucher " & Vch & ": " & logmsg)
        If ChkAuto.Checked Then TxtBillNo.Text = BillNo
        ' A posted sheet cannot be posted again. The title row is replaced by the completion
        ' message with the voucher number.
        IdChk = False
        ButtPost.Enabled = False
        BimGrid.Cell(3, 2).Text = "संकलन सिटको कारोवार सम्वन्धित खाताहरुमा चढाउने काम सम्पन्न भयो । भौ.नं. " & Vch
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Run_Post(ByVal Cmd As MySqlCommand, ByVal Sql As String)
        ' Run_Post is called once per command, so the three shared parameters are added exactly
        ' once to each.
        Cmd.CommandText = Sql
        Cmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        Cmd.Parameters.AddWithValue("@Particular", TxtParticular.Text)
        Cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        Cmd.ExecuteNonQuery()
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click, BtnFastPost.Click
        Try
            ' Both post buttons share this handler; the sender decides between per-row and batch
            ' posting.
            If MsgBox("तपाई यो संकलन सिटको कारोवार सम्वन्धित खाताहरुमा चढाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo) = vbYes Then Call Post_Sheet(sender Is BtnFastPost)
        Catch ex As Exception
            ' Post_Sheet leaves the wait cursor on when it throws, so the cursor is reset here.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The password that unlocks fast posting and the verified tick is the supervisor password kept
    ''' in MainGrid (47,6), the same cell FrmOpnImportEng checks.
    ''' </summary>
    Private Sub TxtPassWord_TextChanged(sender As Object, e As EventArgs) Handles TxtPassWord.TextChanged
        ' An empty box never unlocks, even when the stored cell is empty.
        BtnFastPost.Enabled = TxtPassWord.Text <> "" And TxtPassWord.Text = MuliFormNep.MainGrid.Cell(47, 6).Text
        ChkAprv.Enabled = BtnFastPost.Enabled
        ' Locking the tick also clears it, so posting goes through approval again.
        If Not ChkAprv.Enabled Then ChkAprv.Checked = False
    End Sub

    ''' <summary>
    ''' Collections of the period (by collector, type and branch when chosen): amount = credit minus
    ''' debit on the account, with voucher and bill number.
    ''' </summary>
    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Dim Cmd As MySqlCommand, r As Integer
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Call Report_Design("संकलन प्रतिवेदन: " & CmbColl.Text & " " & CmbCrd.Text & " " & TxtDate.Text & " - " & txtDateUpto.Text, "क्र.सं.", "प्रकार", "सदस्य नं.", "खाता नं.", "नाम", "मिति", "रकम", "भौ.नं.", "बिल नं.")
            ' The amount is credit minus debit, so deposits show positive and withdrawals
            ' negative. Without a collector, CollCode > 0 keeps only entries posted with a
            ' collector. The name comes from the first matching member.
            Cmd = New MySqlCommand("SELECT m.AccGroup, m.MembIDNO, m.IDNO, (SELECT MemName FROM infomember WHERE MembIDNO = m.MembIDNO LIMIT 1), m.TheDate, m.CrdAmtRs - m.DebAmtRs, m.voucherno, m.BillNo FROM mainledger m " &
                "WHERE (m.CrdLedgCode = m.AccGroup OR m.DebLedgCode = m.AccGroup) AND m.TheDate BETWEEN @D1 AND @D2" &
                If(LstColl.SelectedIndex >= 0, " AND m.CollCode = @Coll", " AND m.CollCode > 0") & If(LstCrd.SelectedIndex >= 0, " AND m.AccGroup = @Grp", "") &
                If(cmbBranch.SelectedIndex >= 0, " AND m.BrCode = @Br", "") & " ORDER BY m.TheDate, m.voucherno, m.IDNO", BimConn)
            Cmd.Parameters.AddWithValue("@D1", TxtDate.Text)
            Cmd.Parameters.AddWithValue("@D2", txtDateUpto.Text)
            Cmd.Parameters.AddWithValue("@Coll", Val(LstColl.Text))
            Cmd.Parameters.AddWithValue("@Grp", Val(LstCrd.Text))
            Cmd.Parameters.AddWithValue("@Br", cmbBranch.SelectedIndex + 1)
            BimRdr = Cmd.ExecuteReader
            r = 5
            While BimRdr.Read
                BimGrid.Rows = r + 2
                BimGrid.Cell(r, 2).Text = BimRdr(0).ToString
                BimGrid.Cell(r, 3).Text = BimRdr(1).ToString
                BimGrid.Cell(r, 4).Text = BimRdr(2).ToString
                BimGrid.Cell(r, 5).Text = BimRdr(3).ToString
                BimGrid.Cell(r, 6).Text = BimRdr(4).ToString
                BimGrid.Cell(r, 7).Text = Val(BimRdr(5).ToString)
                BimGrid.Cell(r, 8).Text = BimRdr(6).ToString
                BimGrid.Cell(r, 9).Text = BimRdr(7).ToString
                r = r + 1
            End While
            BimRdr.Close()
            Call Fnd_Total()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Commission per collector on the credits collected in the period: savings types only
    ''' (RBSavings) or every account type (RBTotals), times TxtComPct percent.
    ''' </summary>
    Private Sub ButtKamisan_Click(sender As Object, e As EventArgs) Handles ButtKamisan.Click
        Dim Cmd As MySqlCommand, r As Integer, ComTot As Double
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Only columns 3, 5, 7 and 8 are filled, so the other captions are blank.
            Call Report_Design("संकलक कमिशन (" & Val(TxtComPct.Text) & " %): " & TxtDate.Text & " - " & txtDateUpto.Text, "क्र.सं.", "", "संकलक नं.", "", "नाम", "", "संकलन रकम", "कमिशन", "")
            ' Sums only the credit side of the accounts' own ledger codes, per collector. The
            ' savings option keeps groups strictly between 30 and 31.
            Cmd = New MySqlCommand("SELECT m.CollCode, (SELECT i.MemName FROM infostaff s JOIN infomember i ON i.MembIDNO = s.MembIDNO WHERE s.IDNO = m.CollCode LIMIT 1), SUM(m.CrdAmtRs) FROM mainledger m " &
                "WHERE m.CollCode > 0 AND m.CrdLedgCode = m.AccGroup AND m.TheDate BETWEEN @D1 AND @D2" & If(RBSavings.Checked, " AND m.AccGroup > 30 AND m.AccGroup < 31", "") &
                If(cmbBranch.SelectedIndex >= 0, " AND m.BrCode = @Br", "") & " GROUP BY m.CollCode ORDER BY m.CollCode", BimConn)
            Cmd.Parameters.AddWithValue("@D1", TxtDate.Text)
            Cmd.Parameters.AddWithValue("@D2", txtDateUpto.Text)
            Cmd.Parameters.AddWithValue("@Br", cmbBranch.SelectedIndex + 1)
            BimRdr = Cmd.ExecuteReader
            r = 5
            While BimRdr.Read
                BimGrid.Rows = r + 2
                BimGrid.Cell(r, 3).Text = BimRdr(0).ToString
                BimGrid.Cell(r, 5).Text = BimRdr(1).ToString
                BimGrid.Cell(r, 7).Text = Val(BimRdr(2).ToString)
                ' Collections of 20000 at 2 % give 400. Each collector's figure is rounded to 2
                ' places, and the total adds the rounded figures.
                BimGrid.Cell(r, 8).Text = Math.Round(Val(BimRdr(2).ToString) * Val(TxtComPct.Text) / 100, 2)
                ComTot = ComTot + Val(BimGrid.Cell(r, 8).Text)
                r = r + 1
            End While
            BimRdr.Close()
            Call Fnd_Total()
            BimGrid.Cell(BimGrid.Rows - 1, 8).Text = ComTot
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ButtLodAll loads the sheet for posting, btnForm the blank form, BtnShoBal the balances and
    ''' btnShoDepBal the challan sheet (see Lod_Accounts).
    ''' </summary>
    Private Sub ButtLodAll_Click(sender As Object, e As EventArgs) Handles ButtLodAll.Click, btnForm.Click, BtnShoBal.Click, btnShoDepBal.Click
        Try
            ' The position of the sender in this array is the Lod_Accounts mode.
            Call Lod_Accounts(Array.IndexOf(New Object() {ButtLodAll, btnForm, BtnShoBal, btnShoDepBal}, sender))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The parked sheet goes to one XML file per collector in the program folder: a DataSet with
    ''' the sheet's data rows, columns 1-9.
    ''' </summary>
    Private Function Xml_File() As String
        ' With no collector selected, Val gives 0 and the file is CollSheet0.xml. Opening uses the
        ' collector selected at that time, not the one the file was saved under.
        Return IO.Path.Combine(Application.StartupPath, "CollSheet" & Val(LstColl.Text) & ".xml")
    End Function

    Private Sub btnSaveXML_Click(sender As Object, e As EventArgs) Handles btnSaveXML.Click
        Dim Ds As New DataSet("CollSheet"), Tb As DataTable, Dr As DataRow, r, c As Integer
        Try
            ' Only a postable sheet is saved.
            If Not IdChk Then Exit Sub
            Tb = Ds.Tables.Add("Row")
            For c = 1 To 9
                Tb.Columns.Add("C" & c)
            Next
            ' Data rows only, serial column included; the totals row is not saved.
            For r = 5 To BimGrid.Rows - 2
                Dr = Tb.NewRow
                For c = 1 To 9
                    Dr(c - 1) = BimGrid.Cell(r, c).Text
                Next
                Tb.Rows.Add(Dr)
            Next
            ' The schema is written with the data so ReadXml rebuilds the C1-C9 columns.
            Ds.WriteXml(Xml_File, XmlWriteMode.WriteSchema)
            MsgBox("संकलन सिट सेभ भयो ।", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOpnXML_Click(sender As Object, e As EventArgs) Handles btnOpnXML.Click
        Dim Ds As New DataSet, r, c As Integer
        Try
            If Not IO.File.Exists(Xml_File) Then
                MsgBox("सेभ गरिएको संकलन सिट भेटिएन ।", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Ds.ReadXml(Xml_File)
            ' Starts from an empty sheet; Fnd_Total then renumbers and re-totals from the loaded
            ' amounts.
            Call Sheet_Design()
            r = 5
            For Each Dr As DataRow In Ds.Tables(0).Rows
                BimGrid.Rows = r + 2
                For c = 1 To 9
                    BimGrid.Cell(r, c).Text = Dr(c - 1).ToString
                Next
                r = r + 1
            Next
            Call Fnd_Total()
            ' The balances in column 8 are the saved ones, not re-read from the ledger. Posting is
            ' enabled only when at least one row was read.
            IdChk = True
            ButtPost.Enabled = r > 5
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Call Sheet_Design()
        TxtAccNo.Clear()
        TxtAmount.Clear()
        TxtAccNo.Focus()
    End Sub

    ''' <summary>
    ''' Delete removes the sheet row under the cursor; the serial numbers and the total are redone.
    ''' </summary>
    Private Sub BimGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles BimGrid.KeyDown
        Dim r As Integer = BimGrid.ActiveCell.Row
        ' Only data rows are deleted, never the header rows or the totals row.
        If e.KeyCode = Keys.Delete And IdChk And r > 4 And r < BimGrid.Rows - 1 Then
            BimGrid.Range(r, 1, r, BimGrid.Cols - 1).DeleteByRow()
            Call Fnd_Total()
            ' An empty sheet has 6 rows, so more than 6 means at least one data row is left.
            ButtPost.Enabled = BimGrid.Rows > 6
        End If
    End Sub

    ''' <summary>
    ''' A click on a sheet row brings its account and amount back into the boxes for correction.
    ''' </summary>
    Private Sub BimGrid_Click(sender As Object, e As EventArgs) Handles BimGrid.Click
        Dim r As Integer = BimGrid.ActiveCell.Row
        If IdChk And r > 4 And r < BimGrid.Rows - 1 Then
            ' Setting the account number clears the old details. ButtLoad_Click then looks the
            ' account up again and overwrites the same row, because it matches on type and
            ' account.
            TxtAccNo.Text = BimGrid.Cell(r, 4).Text
            TxtAmount.Text = BimGrid.Cell(r, 7).Text
            TxtAmount.Focus()
        End If
    End Sub

    Private Sub TxtAccNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAccNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                If Fnd_Account() Then
                    TxtAmount.Focus()
                Else
                    MsgBox("यो खाता नम्वर भेटिएन ।", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A changed account number drops the details looked up for the previous one.
    ''' </summary>
    Private Sub TxtAccNo_TextChanged(sender As Object, e As EventArgs) Handles TxtAccNo.TextChanged
        TxtName.Clear()
        TxtAddress.Clear()
        TxtMemID.Clear()
        TxtMobNo.Clear()
        ' Without a Tag, ButtLoad_Click cannot use a balance until a new lookup has run.
        TxtAccNo.Tag = Nothing
    End Sub

    Private Sub TxtAmount_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAmount.KeyDown
        ' Enter in the amount box works like the add button.
        If e.KeyCode = Keys.Enter Then ButtLoad.PerformClick()
    End Sub

    Private Sub TxtAmount_TextChanged(sender As Object, e As EventArgs) Handles TxtAmount.TextChanged
        ' Text that is not numeric is cut to its leading number: "12a" becomes 12 and "abc"
        ' becomes 0. The new text is numeric, so the event fired again by the assignment stops.
        If TxtAmount.Text <> "" And Not IsNumeric(TxtAmount.Text) Then TxtAmount.Text = Val(TxtAmount.Text)
    End Sub

    Private Sub TxtDate_TextChanged(sender As Object, e As EventArgs) Handles TxtDate.TextChanged
        ' The period end follows the start date, so a single-day period needs one edit.
        If pageready Then txtDateUpto.Text = TxtDate.Text
    End Sub

    Private Sub CmbColl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColl.SelectedIndexChanged
        ' A CmbColl index of -1 also clears LstColl, which removes the collector filter from the
        ' queries.
        LstColl.SelectedIndex = CmbColl.SelectedIndex
    End Sub

    Private Sub CmbCrd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbCrd.SelectedIndexChanged
        LstCrd.SelectedIndex = CmbCrd.SelectedIndex
    End Sub

    Private Sub ChkShareOnly_CheckedChanged(sender As Object, e As EventArgs) Handles ChkShareOnly.CheckedChanged
        Try
            Call Lod_Crd()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RBDep_CheckedChanged(sender As Object, e As EventArgs) Handles RBDep.CheckedChanged, RBRet.CheckedChanged
        TxtParticular.Text = If(RBDep.Checked, "बचत जम्मा", "बचत फिर्ता")
    End Sub

    Private Sub LblCollName_Click(sender As Object, e As EventArgs) Handles LblCollName.Click
        ' Clears the collector, so loads and reports cover all collectors.
        CmbColl.SelectedIndex = -1
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Clears the type, so the collection report drops its type filter.
        CmbCrd.SelectedIndex = -1
    End Sub

    Private Sub lblBranch_Click(sender As Object, e As EventArgs) Handles lblBranch.Click
        ' Clears the branch, so the branch filters are left out of the queries.
        cmbBranch.Enabled = True
        cmbBranch.SelectedIndex = -1
    End Sub

    Private Sub ButtDeb_Click(sender As Object, e As EventArgs) Handles ButtDeb.Click
        GrpBox.Visible = Not GrpBox.Visible
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        MoreJOBs.Excel_Dump(BimGrid)
    End Sub

    Private Sub FrmDepColl_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The shared connection is closed here.
        If BimConn IsNot Nothing Then BimConn.Close()
    End Sub
End Class
