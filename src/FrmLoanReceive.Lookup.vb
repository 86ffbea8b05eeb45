Imports MySqlConnector
Imports System.Media

Partial Public Class FrmLoanReceive

    ''' <summary>
    ''' One connection serves the whole form. It is opened in FrmLoanReceive_Load and closed in
    ''' FrmLoanReceive_Closed, and each method reopens it when it finds it closed.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim logmsg As String
    ''' <summary>
    ''' These narrations, and the three remarks below, are filled in ButtPost_Click just before
    ''' Lon_Post is called. Remark1 is "type-account" and Remark2 is "from date - up-to date".
    ''' </summary>
    Dim ExIntNarratStr, IntNarratStr, PnlNarratStr As String
    Dim Remark1, Remark2, Remark3 As String
    ''' <summary>
    ''' SMS flag, name and mobile of the member whose savings account pays the loan (TxtCrMID).
    ''' </summary>
    Dim SMSCode As Integer
    Dim MemName, MemMobile As String
    ''' <summary>
    ''' MsgNotF is shown both when Find_LonAcc finds no loan and when ButtPost_Click finds no member
    ''' or a total of zero or less.
    ''' </summary>
    Dim MsgNotF As String = "तपाईले खोज्नु भएको ऋण खाता भेटीएन ।"
    Dim MsgPostQ As String = "तपाई यो ऋण असुली पोष्ट गर्न चाहनुहुन्छ ?"
    Dim MsgPostA As String = "ऋण असुली पोष्ट गर्ने कार्य सम्पन्न भयो ।"
    Dim MsgBalN As String = "डेविट खातामा पर्याप्त मौज्दात छैन ।"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmLoanReceive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            ' LstGrid gets 7 rows and 7 columns. Find_LonAcc writes and clears cells 1 to 6 in
            ' each direction.
            LstGrid.Rows = 7 : LstGrid.Cols = 7
            ' The default up-to date is taken from MainGrid cell (30,2), the same cell
            ' FrmMilkCollRep uses for its default dates.
            TxtIntUpto.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            ' Loan types (110.xx) go to CmbAccType; savings (30.xx) and cash/bank (80-99) ledgers
            ' that can pay the loan go to CmbCredit. Each Lst holds the code at the same index.
            Dim Cmd As New MySqlCommand("SELECT TitleText, TitleNo FROM subledgers WHERE (TitleNo >= 110 AND TitleNo < 111) OR (TitleNo > 30 AND TitleNo < 31) OR (TitleNo >= 80 AND TitleNo < 100) ORDER BY TitleNo", BimConn)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            While Rdr.Read
                ' The split is by code. For example, 110.01 goes to the loan types, while 30.02 or
                ' 85 goes to the paying ledgers. Each combo gets "TitleText M TitleNo", and its
                ' Lst gets the bare code at the same index.
                If Rdr(1) >= 110 Then
                    CmbAccType.Items.Add(Rdr(0) & " M " & Rdr(1))
                    LstAccType.Items.Add(Rdr(1))
                Else
                    CmbCredit.Items.Add(Rdr(0) & " M " & Rdr(1))
                    LstCrd.Items.Add(Rdr(1))
                End If
            End While
            Rdr.Close()
            ' Only staff with StatCode 0 are listed, ordered by name. Each entry reads "name
            ' -IDNO_", and LstColl keeps the staff IDNO at the same index.
            Cmd = New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
            Rdr = Cmd.ExecuteReader
            While Rdr.Read
                CmbColl.Items.Add(Rdr(0) & " -" & Rdr(1).ToString & "_")
                LstColl.Items.Add(Rdr(1))
            End While
            Rdr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FrmLoanReceive_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        BimConn.Close()
    End Sub

    ''' <summary>
    ''' Debit minus credit on ledger LedgCode over the mainledger rows of account AccGroup/IDNO.
    ''' </summary>
    Function Ledg_Bal(LedgCode As Double, AccGroup As Double, IDNO As Double) As Double
        ' IFNULL turns the empty result of an account with no mainledger rows into 0. For example,
        ' debits of 5000 and credits of 1200 on that ledger give 3800, rounded to two decimals.
        Dim Cmd As New MySqlCommand("SELECT IFNULL(SUM(IF(DebLedgCode = @Ledg, DebAmtRs, 0)) - SUM(IF(CrdLedgCode = @Ledg, CrdAmtRs, 0)), 0) FROM mainledger WHERE (AccGroup = @AccGroup) AND (IDNO = @IDNO)", BimConn)
        Cmd.Parameters.AddWithValue("@Ledg", LedgCode)
        Cmd.Parameters.AddWithValue("@AccGroup", AccGroup)
        Cmd.Parameters.AddWithValue("@IDNO", IDNO)
        Return Math.Round(CDbl(Cmd.ExecuteScalar), 2)
    End Function

    ''' <summary>
    ''' Finds loan account LstAccType/TxtIDNO, fills LstGrid (name, address, mobile, member,
    ''' SMS flag, balance, overdue principal, rate), the past-due interest and the dues up to
    ''' TxtIntUpto, and enables posting. An unknown account leaves ButtPost disabled.
    ''' </summary>
    Public Sub Find_LonAcc()
        Try
            ButtPost.Enabled = False
            For r As Integer = 1 To 6
                For c As Integer = 1 To 6
                    LstGrid.Cell(r, c).Text = ""
                Next
            Next
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim Cmd As New MySqlCommand("SELECT l.MembIDNO, m.MemName, m.MemVDCMP, m.MemWardNo, m.MemTole, m.MemMobile, m.MemEngName, l.SMSCode, l.IntRate, l.InvestDate FROM infoloan l, infomember m WHERE (l.MembIDNO = m.MembIDNO) AND (l.AccGroup = @AccGroup) AND (l.IDNO = @IDNO)", BimConn)
            ' LstAccType.Text is the code that CmbAccType_SelectedIndexChanged selected at the
            ' same index.
            Cmd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
            Cmd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            If Not Rdr.Read Then
                Rdr.Close()
                lblInfoz.Text = MsgNotF
                Exit Sub
            End If
            lblInfoz.Text = ""
            ' Cell (1,6), the loan balance, is filled at 340. Cell (6,2), the overdue principal,
            ' is filled by Get_Interest.
            With LstGrid
                .Cell(1, 1).Text = "नाम" : .Cell(1, 2).Text = Rdr(1).ToString
                .Cell(2, 1).Text = "ठेगाना" : .Cell(2, 2).Text = Rdr(2).ToString & " " & Rdr(3).ToString & ", " & Rdr(4).ToString
                .Cell(3, 1).Text = "मोबाइल" : .Cell(3, 2).Text = Rdr(5).ToString : .Cell(3, 3).Text = Rdr(6).ToString
                .Cell(1, 3).Text = "सदस्य नं." : .Cell(1, 4).Text = Rdr(0).ToString
                .Cell(4, 3).Text = "SMS" : .Cell(4, 4).Text = Rdr(7).ToString
                .Cell(1, 5).Text = "बाँकी ऋण" : .Cell(6, 1).Text = "भाखा नाघेको साँवा"
                .Cell(6, 5).Text = "व्याज दर" : .Cell(6, 6).Text = Rdr(8).ToString
            End With
            ' Interest runs from the investment date until a receipt has posted some of it.
            txtDate.Text = Rdr(9).ToString
            Rdr.Close()
            ' The loan ledger code is the loan type code itself. Debits less credits on it give
            ' the principal still owed on this account.
            LstGrid.Cell(1, 6).Text = Ledg_Bal(Val(LstAccType.Text), Val(LstAccType.Text), Val(TxtIDNO.Text))
            ' Earlier interest still due is the balance, for this loan account, of the ledger
            ' whose code the main form keeps in MainGrid cell (18,6).
            TxtPrvInt.Text = Ledg_Bal(Val(MuliFormNep.MainGrid.Cell(18, 6).Text), Val(LstAccType.Text), Val(TxtIDNO.Text))
            ' Get_Interest must run before the next line, because it is what writes the overdue
            ' principal into LstGrid (6,2).
            Get_Interest()
            TxtPrnAmt.Text = LstGrid.Cell(6, 2).Text
            If ChkAtoRecp.Checked = True Then
                ' The receipt number is one more than the highest BillNo among AccType 5 rows;
                ' with no such rows the first receipt gets 1. It is filled only when ChkAtoRecp is
                ' ticked.
                Cmd = New MySqlCommand("SELECT IFNULL(MAX(BillNo), 0) + 1 FROM mainledger WHERE AccType = 5", BimConn)
                TxtBillNo.Text = Cmd.ExecuteScalar.ToString
            End If
            Lod_Cust_Photo()
            ButtPost.Enabled = True
            TxtPrnAmt.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the unposted intloan rows up to TxtIntUpto: interest into TxtRegInt (its Tag = the
    ''' number of days, posted as NumCode) and penalty into TxtPnlAmt. The overdue principal of
    ''' the last row goes to LstGrid (6,2); the last posted date to txtDate.
    ''' </summary>
    Public Sub Get_Interest()
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' This returns one aggregate row: the unposted interest, the unposted penalty, the
            ' count of unposted rows (summing PostCode = 0 counts 1 per row), and the latest
            ' posted date, or '' when none has posted. Dates are compared as text, so TxtIntUpto
            ' must be in the same fixed-width form as TheNepDate.
            Dim Cmd As New MySqlCommand("SELECT IFNULL(SUM(IF(PostCode = 0, IntAmt, 0)), 0), IFNULL(SUM(IF(PostCode = 0, PenalPrn + PenalInt, 0)), 0), IFNULL(SUM(PostCode = 0), 0), IFNULL(MAX(IF(PostCode = 1, TheNepDate, NULL)), '') FROM intloan WHERE (AccGroup = @AccGroup) AND (IDNO = @IDNO) AND (TheNepDate <= @IntUpto)", BimConn)
            Cmd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
            Cmd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
            Cmd.Parameters.AddWithValue("@IntUpto", TxtIntUpto.Text)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            If Rdr.Read Then
                ' For example, three unposted rows with IntAmt 100, 120 and 80 give TxtRegInt 300
                ' and Tag 3.
                TxtRegInt.Text = Math.Round(CDbl(Rdr(0)), 2)
                TxtPnlAmt.Text = Math.Round(CDbl(Rdr(1)), 2)
                TxtRegInt.Tag = Val(Rdr(2).ToString)
                ' With nothing posted yet, txtDate keeps the investment date that Find_LonAcc put
                ' there.
                If Rdr(3).ToString <> "" Then txtDate.Text = Rdr(3).ToString
            End If
            Rdr.Close()
            ' Current interest left for later: the schedule rows stay unposted.
            If ChkIntReg.Checked = True Then TxtRegInt.Text = "0"
            ' The command is reused with its three parameters still set. It takes ExpLoan from the
            ' latest schedule row on or before the up-to date.
            Cmd.CommandText = "SELECT ExpLoan FROM intloan WHERE (AccGroup = @AccGroup) AND (IDNO = @IDNO) AND (TheNepDate <= @IntUpto) ORDER BY TheNepDate DESC LIMIT 1"
            ' No row, or a NULL value, becomes "" through & "", and Val makes that 0.
            LstGrid.Cell(6, 2).Text = Val(Cmd.ExecuteScalar & "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub Cal_Total()
        ' Blank boxes count as 0. For example, principal 5000, interest 300, earlier interest 50
        ' and penalty 20, less a 10 discount, give 5360.
        TxtTotAmt.Text = Math.Round(Val(TxtPrnAmt.Text) + Val(TxtRegInt.Text) + Val(TxtPrvInt.Text) + Val(TxtPnlAmt.Text) - Val(TxtRegDisc.Text) - Val(TxtPrvDisc.Text) - Val(TxtPnlDisc.Text), 2)
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        ' Cell (1,4) holds the member number, which a successful Find_LonAcc writes.
        If Val(LstGrid.Cell(1, 4).Text) = 0 Or Val(TxtTotAmt.Text) <= 0 Then
            MsgBox(MsgNotF, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Paid from a savings account (ledger outside 80-99): the debit must leave the minimum balance.
        If Not (Val(TxtSLcode.Text) >= 80 And Val(TxtSLcode.Text) < 100) And (Val(TxtCrID.Text) = 0 Or Val(TxtTotAmt.Text) > Val(txtDepBal.Text) - Val(TxtMinBal.Text)) Then
            MsgBox(MsgBalN, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If MsgBox(MsgPostQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                If BimConn.State = ConnectionState.Closed Then BimConn.Open()
                Remark1 = LstAccType.Text & "-" & TxtIDNO.Text
                Remark2 = txtDate.Text & " - " & TxtIntUpto.Text
                Remark3 = TxtParticular.Text
                ' The narration for earlier interest comes from MainGrid cell (20,5). The interest
                ' narration reuses the date range, and the penalty narration reuses the account
                ' reference.
                ExIntNarratStr = MuliFormNep.MainGrid.Cell(20, 5).Text
                IntNarratStr = Remark2
                PnlNarratStr = Remark1
                Lon_Post()
                ' After a post, the button stays off until another Find_LonAcc enables it.
                ButtPost.Enabled = False
                MsgBox(MsgPostA, MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        LstGrid.PrintPreview()
    End Sub

    Private Sub ButtDeb_Click(sender As Object, e As EventArgs) Handles ButtDeb.Click
        GrpDeb.Visible = Not GrpDeb.Visible
        ' Hidden again means cash.
        If GrpDeb.Visible = False Then TxtSLcode.Text = "80"
    End Sub

    Private Sub BtnIntDely_Click(sender As Object, e As EventArgs) Handles BtnIntDely.Click
        Try
            ' Account, type and last-paid date are set before Get_Loan_Interest is called, and
            ' that call comes after Show.
            With FrmIntDaily
                .MdiParent = MuliFormNep
                .TxtAccGroup.Text = LstAccType.Text
                .TxtIDNO.Text = TxtIDNO.Text
                .TxtLastPaid.Text = MoreJOBs.DateSN(txtDate.Text)
                .RBLoan.Checked = True
                .Show()
                .Get_Loan_Interest()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnTalika_Click(sender As Object, e As EventArgs) Handles BtnTalika.Click
        With Frmpayback
            .MdiParent = MuliFormNep
            .Show()
            ' The type is found by its exact code in Frmpayback's LstCrd, and that index is used
            ' in its CmbAccType. A code that is not found gives -1, which leaves no type selected.
            .CmbAccType.SelectedIndex = .LstCrd.FindStringExact(LstAccType.Text)
            .TxtIDNO.Text = TxtIDNO.Text
        End With
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccType.SelectedIndexChanged
        ' Keeping the two indexes equal is what makes LstAccType.Text the code of the shown type.
        ' Only active accounts are listed until LabShowAll is clicked.
        LstAccType.SelectedIndex = CmbAccType.SelectedIndex
        Lod_LonAcc(False)
    End Sub

    Private Sub CmbAccType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccType.KeyDown
        If e.KeyCode = Keys.Enter Then TxtIDNO.Focus()
    End Sub

    ''' <summary>
    ''' Lists the loan accounts of the chosen type in CmbNameList ("name, account") with the
    ''' account numbers at the same index in LstAccNo: active ones, or all with AllStat.
    ''' </summary>
    Sub Lod_LonAcc(AllStat As Boolean)
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            CmbNameList.Items.Clear()
            LstAccNo.Items.Clear()
            ' The StatCode = 0 filter is appended only when AllStat is False. The names are
            ' ordered alphabetically.
            Dim Cmd As New MySqlCommand("SELECT m.MemName, l.IDNO FROM infomember m, infoloan l WHERE (l.MembIDNO = m.MembIDNO) AND (l.AccGroup = @AccGroup)" & If(AllStat, "", " AND (l.StatCode = 0)") & " ORDER BY m.MemName", BimConn)
            Cmd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            While Rdr.Read
                CmbNameList.Items.Add(Rdr(0) & ", " & Rdr(1))
                LstAccNo.Items.Add(Rdr(1))
            End While
            Rdr.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LabShowAll_Click(sender As Object, e As EventArgs) Handles LabShowAll.Click
        Lod_LonAcc(True)
    End Sub

    Private Sub CmbNameList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbNameList.SelectedIndexChanged
        ' Lod_LonAcc clears the list, which raises this event with index -1; the guard ignores
        ' that case.
        If CmbNameList.SelectedIndex < 0 Then Exit Sub
        ' Setting TxtIDNO first fires its TextChanged reset, and Find_LonAcc then refills the
        ' amounts. The other order would wipe the figures just found.
        TxtIDNO.Text = LstAccNo.Items(CmbNameList.SelectedIndex)
        Find_LonAcc()
    End Sub

    Private Sub CmbNameList_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbNameList.KeyDown
        If e.KeyCode = Keys.Enter Then TxtIDNO.Focus()
    End Sub

    Private Sub CmbColl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColl.SelectedIndexChanged
        LstColl.SelectedIndex = CmbColl.SelectedIndex
    End Sub

    Private Sub CmbCredit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbCredit.SelectedIndexChanged
        ' TxtSLcode becomes the chosen ledger code, and the ButtPost balance check reads it. The
        ' paying savings account is loaded only when TxtCrMID changes, so TxtCrMID must be entered
        ' after the ledger is picked.
        LstCrd.SelectedIndex = CmbCredit.SelectedIndex
        TxtSLcode.Text = LstCrd.Text
    End Sub

    Private Sub TxtCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' FindStringExact gives -1 when no code matches exactly, which clears CmbAccType. A
            ' match raises its SelectedIndexChanged, which reloads the account list.
            CmbAccType.SelectedIndex = LstAccType.FindStringExact(TxtCode.Text)
            TxtIDNO.Focus()
        End If
    End Sub

    Private Sub TxtIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyDown
        If e.KeyCode = Keys.Enter And Val(TxtIDNO.Text) > 0 Then Find_LonAcc()
    End Sub

    Private Sub TxtIDNO_TextChanged(sender As Object, e As EventArgs) Handles TxtIDNO.TextChanged
        ' A changed account must be looked up again before it can be posted.
        ButtPost.Enabled = False
        TxtPrnAmt.Text = "" : TxtRegInt.Text = "" : TxtPrvInt.Text = "" : TxtPnlAmt.Text = ""
        TxtRegDisc.Text = "" : TxtPrvDisc.Text = "" : TxtPnlDisc.Text = ""
    End Sub

    Private Sub TxtIntUpto_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtIntUpto.KeyUp
        ' Recomputes the interest and the overdue principal for the new up-to date without looking
        ' up the account again.
        If e.KeyCode = Keys.Enter Then
            Get_Interest()
            TxtPrnAmt.Focus()
        End If
    End Sub

    Private Sub TxtIntUpto_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtIntUpto.MaskInputRejected
        SystemSounds.Beep.Play()
    End Sub

    Private Sub lblRegInt_Click(sender As Object, e As EventArgs) Handles lblRegInt.Click
        Get_Interest()
    End Sub

    Private Sub lblPnlAmt_Click(sender As Object, e As EventArgs) Handles lblPnlAmt.Click
        FrmPenalSettNep.MdiParent = MuliFormNep
        FrmPenalSettNep.Show()
    End Sub

    Private Sub TxtPrnAmt_TextChanged(sender As Object, e As EventArgs) Handles TxtPrnAmt.TextChanged
        ' RegLon of the receipt: the principal beyond the overdue part that Lon_Post posts as MissLoan.
        TxtPrnAmt.Tag = Math.Max(0, Val(TxtPrnAmt.Text) - Math.Max(0, Val(LstGrid.Cell(6, 2).Text)))
        Cal_Total()
    End Sub

    Private Sub Amounts_TextChanged(sender As Object, e As EventArgs) Handles TxtRegInt.TextChanged, TxtPrvInt.TextChanged, TxtPnlAmt.TextChanged, TxtRegDisc.TextChanged, TxtPrvDisc.TextChanged
        Cal_Total()
    End Sub

    Private Sub TxtTotAmt_TextChanged(sender As Object, e As EventArgs) Handles TxtTotAmt.TextChanged
        ' Any change to the total replaces the not-found message in lblInfoz with Akchherupi's
        ' text for the new amount.
        lblInfoz.Text = Akchherupi(TxtTotAmt.Text)
    End Sub

    Private Sub TxtTotAmt_DoubleClick(sender As Object, e As EventArgs) Handles TxtTotAmt.DoubleClick
        Cal_Total()
    End Sub

    Private Sub TxtPrnAmt_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPrnAmt.KeyDown
        If e.KeyCode = Keys.Enter Then TxtRegInt.Focus()
    End Sub

    Private Sub TxtPrvInt_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtPrvInt.KeyUp
        If e.KeyCode = Keys.Enter Then TxtPnlAmt.Focus()
    End Sub

    Private Sub TxtBillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBillNo.KeyDown
        If e.KeyCode = Keys.Enter Then ButtPost.Focus()
    End Sub

    Private Sub TxtSLcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtSLcode.KeyDown
        If e.KeyCode = Keys.Enter Then TxtCrMID.Focus()
    End Sub

    ''' <summary>
    ''' Loads the member's active savings account of ledger TxtSLcode that will pay the loan:
    ''' account no, minimum and current balance, and the member's SMS details for Lon_Post.
    ''' </summary>
    Private Sub TxtCrMID_TextChanged(sender As Object, e As EventArgs) Handles TxtCrMID.TextChanged
        ' Everything is cleared first, so a blank or zero member number, or a failed lookup,
        ' leaves no old account, balance or SMS details behind.
        TxtCrID.Text = "" : txtDepBal.Text = "" : TxtMinBal.Text = ""
        SMSCode = 0 : MemName = "" : MemMobile = ""
        If Val(TxtCrMID.Text) = 0 Then Exit Sub
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Only an active deposit (StatCode 0) of this member in ledger TxtSLcode is taken; if
            ' there are several, the first row read is used.
            Dim Cmd As New MySqlCommand("SELECT d.IDNO, d.MinBal, d.SMSCode, m.MemName, m.MemMobile FROM infodeposit d, infomember m WHERE (d.MembIDNO = m.MembIDNO) AND (d.MembIDNO = @MembIDNO) AND (d.AccGroup = @AccGroup) AND (d.StatCode = 0)", BimConn)
            Cmd.Parameters.AddWithValue("@MembIDNO", Val(TxtCrMID.Text))
            Cmd.Parameters.AddWithValue("@AccGroup", Val(TxtSLcode.Text))
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            If Rdr.Read Then
                TxtCrID.Text = Rdr(0).ToString
                TxtMinBal.Text = Rdr(1).ToString
                SMSCode = Val(Rdr(2).ToString)
                MemName = Rdr(3).ToString
                MemMobile = Rdr(4).ToString
            End If
            Rdr.Close()
            ' On a savings ledger, credits exceed debits, so Ledg_Bal is negative and is negated.
            ' For example, credits of 12000 and debits of 2000 give -10000, which is shown as
            ' 10000.
            If Val(TxtCrID.Text) > 0 Then txtDepBal.Text = -Ledg_Bal(Val(TxtSLcode.Text), Val(TxtSLcode.Text), Val(TxtCrID.Text))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblAC_Click(sender As Object, e As EventArgs) Handles lblAC.Click
        If Val(TxtIDNO.Text) > 0 Then Find_LonAcc()
    End Sub

    Private Sub MemPhoto_Click(sender As Object, e As EventArgs) Handles MemPhoto.Click
        Dwnlod_Image()
    End Sub

    Private Sub MemPhoto_DoubleClick(sender As Object, e As EventArgs) Handles MemPhoto.DoubleClick
        Lod_Cust_Photo()
    End Sub

    Public Sub Lod_Cust_Photo()
        Try
            ' The error image is set first so that it stays shown when the file is missing or
            ' cannot be read.
            MemPhoto.Image = MemPhoto.ErrorImage
            ' The file name uses the member number from LstGrid (1,4); for example, member 42
            ' reads Pict_42.jpg. An empty cell gives Pict_0.jpg.
            MemPhoto.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Pict_" & Val(LstGrid.Cell(1, 4).Text) & ".jpg")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the member's photo from infophoto and keeps a copy as Photo\Pict_(member).jpg.
    ''' </summary>
    Sub Dwnlod_Image()
        Try
            MemPhoto.Image = MemPhoto.ErrorImage
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim Cmd As New MySqlCommand("Select PhotoIMG from infophoto where (MembIDNO = @MembIDNO)", BimConn)
            Cmd.Parameters.AddWithValue("@MembIDNO", Val(LstGrid.Cell(1, 4).Text))
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader()
            If Rdr.Read() Then
                MemPhoto.Image = Image.FromStream(New System.IO.MemoryStream(CType(Rdr(0), Byte())))
            End If
            Rdr.Close()
            Dim newimg As New Bitmap(MemPhoto.Image)
            ' The saved file is the one Lod_Cust_Photo reads for this member, so later lookups
            ' show the photo without querying infophoto.
            newimg.Save(Application.StartupPath & PhotoDir & "Pict_" & Val(LstGrid.Cell(1, 4).Text) & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Catch ex As Exception
            ' Any failure here, whether in the query, the decoding or the save, shows the same
            ' not-uploaded message.
            MsgBox("यो सदस्यको फोटो अपलोड गरिएको छैन।")
        End Try
    End Sub

End Class
