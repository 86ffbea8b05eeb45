Imports MySqlConnector

Partial Public Class FrmDepWdw

    ''' <summary>
    ''' BimConn is the form's one shared connection and stays open until the Closed handler, so
    ''' every later query and transaction on this form runs on it. The lists are filled first.
    ''' Clr_Detail and Cash_Credit then leave the form with no account loaded and the default credit
    ''' ledger chosen. Any failure is only shown, so the form can stay open with empty lists.
    ''' </summary>
    Private Sub FrmDepWdw_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            Call Load_subledgers()
            Call Lod_Colectr()
            With LstGrid
                ' Columns 1 and 3 hold captions and columns 2 and 4 the values. Rows 1 to 6 are
                ' the ones Get_DepAcc fills, Clr_Detail clears and BtnWDSlip uses for the slip.
                .Rows = 7 : .Cols = 5
                .Cell(1, 1).Text = "नाम" : .Cell(1, 3).Text = "सदस्य नं."
                .Cell(2, 1).Text = "ठेगाना" : .Cell(2, 3).Text = "मोबाईल"
                .Cell(3, 1).Text = "मौज्दात" : .Cell(3, 3).Text = "न्युनतम मौज्दात"
                .Cell(4, 1).Text = "व्याजदर" : .Cell(4, 3).Text = "SMS"
                .Cell(5, 1).Text = "Name" : .Cell(5, 3).Text = ButtCheque.Text
                .Cell(6, 1).Text = Label1.Text : .Cell(6, 3).Text = Label5.Text
            End With
            Call Clr_Detail()
            Call Cash_Credit()
            ' Setting index 0 fires CmbAccType_SelectedIndexChanged, which loads the account list
            ' of the first deposit type.
            If CmbAccType.Items.Count > 0 Then CmbAccType.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deposit types (30.x) go to CmbAccType; they and the cash/bank ledgers (80 to 99) are the
    ''' credit side's choices. The Lst at the same index holds the code.
    ''' </summary>
    Sub Load_subledgers()
        ' The range above 30 and below 31 picks fractional type codes such as 30.1. Rows come back
        ' in TitleNo order, so deposit types come before the 80 to 99 ledgers. Each combo item and
        ' its Lst twin share an index. Example: rows 30.1 and 80 give CmbAccType one item and
        ' CmbCredit two.
        BimCmnd = New MySqlCommand("SELECT TitleText, TitleNo FROM subledgers WHERE (TitleNo > 30 AND TitleNo < 31) OR (TitleNo >= 80 AND TitleNo < 100) ORDER BY TitleNo", BimConn)
        BimRdr = BimCmnd.ExecuteReader
        While BimRdr.Read
            ' Only deposit types become account types, but every row goes to the credit list, so a
            ' withdrawal can also be paid into another deposit account.
            If BimRdr(1) < 31 Then
                CmbAccType.Items.Add(BimRdr(0).ToString & " M " & BimRdr(1).ToString)
                LstAccType.Items.Add(BimRdr(1).ToString)
            End If
            CmbCredit.Items.Add(BimRdr(0).ToString & " M " & BimRdr(1).ToString)
            LstCrd.Items.Add(BimRdr(1).ToString)
        End While
        BimRdr.Close()
    End Sub

    ''' <summary>
    ''' Only staff with StatCode 0 are listed. The staff IDNO kept in LstColl at the same index
    ''' becomes CollCode in Ledg_Row.
    ''' </summary>
    Sub Lod_Colectr()
        BimCmnd = New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
        BimRdr = BimCmnd.ExecuteReader
        While BimRdr.Read
            CmbColl.Items.Add(BimRdr(0).ToString & " -" & BimRdr(1).ToString & "_")
            LstColl.Items.Add(BimRdr(1).ToString)
        End While
        BimRdr.Close()
    End Sub

    ''' <summary>
    ''' The list is rebuilt on each type change, so it holds only active accounts of the chosen
    ''' type. CmbNameList_SelectedIndexChanged depends on CmbNameList and LstAccNo staying
    ''' index-aligned.
    ''' </summary>
    Sub Lod_DepAcc()
        CmbNameList.Items.Clear() : LstAccNo.Items.Clear()
        BimCmnd = New MySqlCommand("SELECT m.MemName, d.IDNO FROM infomember m, infodeposit d WHERE (d.MembIDNO = m.MembIDNO) AND (d.StatCode = 0) AND (d.AccGroup = @AccGroup) ORDER BY m.MemName", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        BimRdr = BimCmnd.ExecuteReader
        While BimRdr.Read
            CmbNameList.Items.Add(BimRdr(0).ToString & ", " & BimRdr(1).ToString)
            LstAccNo.Items.Add(BimRdr(1).ToString)
        End While
        BimRdr.Close()
    End Sub

    ''' <summary>
    ''' Loads the account of type LstAccType and number TxtIDNO into LstGrid. The balance is taken
    ''' per ledger side as in FrmRakamantar.Lod_Dataz. TxtIDNO.Tag = 1 marks an account that may
    ''' be drawn on: found, active (StatCode 0) and not held in rokkalist.
    ''' </summary>
    Sub Get_DepAcc()
        ' Clearing first means a failed lookup leaves no data from an earlier account and leaves
        ' Tag at 0, so posting stays disabled. Every query below uses the shared connection, so it
        ' is reopened here if it has been closed.
        Call Clr_Detail()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' The reader is read by column position: 0 to 11 are account and member fields, 12 the
        ' ledger balance, 13 the member's infojamani count, and 14 the largest rokkalist reason
        ' (NULL when none). Example: credits of 5000 and debits of 1200 under code 30.1 give a
        ' balance of 3800.
        BimCmnd = New MySqlCommand("SELECT d.MembIDNO, m.MemName, m.MemVDCMP, m.MemWardNo, m.MemTole, m.MemMobile, m.MemEngName, d.MinBal, d.IntRate, d.SMSCode, d.StatCode, d.ChekDate, " &
            "(SELECT SUM(CASE WHEN l.CrdLedgCode = d.AccGroup THEN l.CrdAmtRs ELSE 0 END) - SUM(CASE WHEN l.DebLedgCode = d.AccGroup THEN l.DebAmtRs ELSE 0 END) FROM mainledger l WHERE l.AccGroup = d.AccGroup AND l.IDNO = d.IDNO), " &
            "(SELECT COUNT(*) FROM infojamani j WHERE j.MembIDNO = d.MembIDNO), (SELECT MAX(r.Reason) FROM rokkalist r WHERE r.AccGroup = d.AccGroup AND r.IDNO = d.IDNO) " &
            "FROM infodeposit d, infomember m WHERE (m.MembIDNO = d.MembIDNO) AND (d.AccGroup = @AccGroup) AND (d.IDNO = @IDNO)", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        BimCmnd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
        BimRdr = BimCmnd.ExecuteReader
        ' With no row the form stays cleared and Tag stays 0.
        If Not BimRdr.Read Then
            BimRdr.Close()
            MsgBox(MsgNfnd)
            Exit Sub
        End If
        With LstGrid
            .Cell(1, 2).Text = BimRdr(1).ToString : .Cell(1, 4).Text = BimRdr(0).ToString
            .Cell(2, 2).Text = BimRdr(2).ToString & "-" & BimRdr(3).ToString & ", " & BimRdr(4).ToString : .Cell(2, 4).Text = BimRdr(5).ToString
            ' Val turns the NULL sum of an account with no ledger rows into 0. Chk_Amount compares
            ' the two values of row 3.
            .Cell(3, 2).Text = Val(BimRdr(12).ToString) : .Cell(3, 4).Text = Val(BimRdr(7).ToString)
            .Cell(4, 2).Text = BimRdr(8).ToString : .Cell(4, 4).Text = BimRdr(9).ToString
            ' The SMS text uses this cell, so an empty English name falls back to the member name.
            .Cell(5, 2).Text = If(BimRdr(6).ToString = "", BimRdr(1).ToString, BimRdr(6).ToString)
            bnkchq = BimRdr(11).ToString : .Cell(5, 4).Text = bnkchq
        End With
        ' These values must be taken before the reader is closed on the next lines.
        Dim StatCode As Integer = Val(BimRdr(10).ToString)
        Dim Rokka As String = BimRdr(14).ToString
        GrpJamani.Visible = Val(BimRdr(13).ToString) > 0
        BimRdr.Close()
        ' The photo file names use the member number in row 1 column 4, so this call must come
        ' after the grid is filled.
        Call Lod_Cust_Photo()
        ' A passive account shows MsgPasA even if it is also held. Only an account that passes
        ' both checks gets Tag 1 and enabled buttons, which Chk_Amount, ButtAcClose and ButtCheque
        ' test.
        If StatCode <> 0 Then
            lblInfoz.Text = MsgPasA
        ElseIf Rokka <> "" Then
            lblInfoz.Text = "खाता रोक्का: " & Rokka
        Else
            TxtIDNO.Tag = 1
            ButtPost.Enabled = True : ButtMore.Enabled = True
            ' Any amount already typed is checked against the newly loaded balance.
            Call Chk_Amount()
            TxtAmount.Focus()
        End If
    End Sub

    ''' <summary>
    ''' TxtIDNO_TextChanged calls this method, so any edit to the account number discards the loaded
    ''' account until Get_DepAcc succeeds again.
    ''' </summary>
    Sub Clr_Detail()
        TxtIDNO.Tag = 0
        ButtPost.Enabled = False : ButtMore.Enabled = False
        GrpMore.Visible = False : GrpJamani.Visible = False
        For r As Integer = 1 To 6
            LstGrid.Cell(r, 2).Text = "" : LstGrid.Cell(r, 4).Text = ""
        Next
        bnkchq = ""
        lblInfoz.Text = ""
        ' ErrorImage serves as the blank picture.
        MemPhoto.Image = MemPhoto.ErrorImage : MemSign.Image = MemSign.ErrorImage
    End Sub

    Sub Lod_Cust_Photo()
        Try
            ' A missing file throws at that line and the rest is skipped. If the photo loads but
            ' the signature file is missing, the signature keeps its earlier image.
            MemPhoto.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Pict_" & Val(LstGrid.Cell(1, 4).Text) & ".jpg")
            MemSign.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Sign_" & Val(LstGrid.Cell(1, 4).Text) & ".jpg")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The amount may take the balance down to the minimum balance and no further. A refusal is
    ''' left in lblInfoz.
    ''' </summary>
    Function Chk_Amount() As Boolean
        ' A passing check leaves lblInfoz empty, which TxtAmount_KeyUp uses to show its own text
        ' instead.
        lblInfoz.Text = ""
        ' A missing account, or an amount that is zero, negative or not numeric, returns False
        ' with no message. ButtPost_Click then shows Label1.Text.
        If Val(TxtIDNO.Tag) = 0 Or Val(TxtAmount.Text) <= 0 Then Return False
        ' Example: a balance of 3800 with a minimum of 500 allows up to 3300, and 3300.01 is
        ' refused.
        If Val(TxtAmount.Text) > Val(LstGrid.Cell(3, 2).Text) - Val(LstGrid.Cell(3, 4).Text) Then
            lblInfoz.Text = "मौज्दात रकम अपर्याप्त भयो ।"
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A cheque number is needed unless ChkNo says there is none; it must be new for the account.
    ''' </summary>
    Function Chq_OK() As Boolean
        ' When ChkNo is checked, ChkNo_CheckedChanged has cleared and disabled TxtBillNo, so
        ' BillNo is posted as 0.
        If ChkNo.Checked Then Return True
        If Val(TxtBillNo.Text) <= 0 Then Return False
        ' A number counts as used when an earlier debit row of this account in mainledger carries
        ' it. Only mainledger is searched.
        BimCmnd = New MySqlCommand("SELECT COUNT(*) FROM mainledger WHERE AccGroup = @AccGroup AND IDNO = @IDNO AND BillNo = @BillNo AND DebAmtRs > 0", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        BimCmnd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
        BimCmnd.Parameters.AddWithValue("@BillNo", Val(TxtBillNo.Text))
        Return Val(BimCmnd.ExecuteScalar().ToString) = 0
    End Function

    ''' <summary>
    ''' The credit side: cash or bank (TxtSLcode 80 to 99) needs nothing more; a deposit ledger
    ''' needs an active account TxtCrID of member TxtCrMID.
    ''' </summary>
    Function Cr_Found() As Boolean
        ' Any positive non-deposit code, such as 80, passes, while an empty code (0) fails.
        ' Example: code 30.2 passes only if account TxtCrID of that type belongs to member
        ' TxtCrMID and is active.
        If Not (Val(TxtSLcode.Text) > 30 And Val(TxtSLcode.Text) < 31) Then Return Val(TxtSLcode.Text) > 0
        BimCmnd = New MySqlCommand("SELECT COUNT(*) FROM infodeposit WHERE AccGroup = @AccGroup AND IDNO = @IDNO AND MembIDNO = @MembIDNO AND StatCode = 0", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(TxtSLcode.Text))
        BimCmnd.Parameters.AddWithValue("@IDNO", Val(TxtCrID.Text))
        BimCmnd.Parameters.AddWithValue("@MembIDNO", Val(TxtCrMID.Text))
        Return Val(BimCmnd.ExecuteScalar().ToString) > 0
    End Function

    Sub Cash_Credit()
        ' Setting -1 fires CmbCredit_SelectedIndexChanged, which blanks TxtSLcode. The next line
        ' must therefore come after it to restore the default code from MainGrid cell 17,6.
        CmbCredit.SelectedIndex = -1
        TxtSLcode.Text = Val(MuliFormNep.MainGrid.Cell(17, 6).Text)
        ' A cash or bank side carries no member or account, so Ledg_Row posts 0 for both.
        TxtCrMID.Clear() : TxtCrID.Clear()
    End Sub

    ''' <summary>
    ''' One side of a voucher: the row carries only the debit or only the credit ledger, as in
    ''' FrmRakamantar.Pos_Dep. Runs inside Transaction under the voucher from Get_New_Vch.
    ''' </summary>
    Sub Ledg_Row(ByVal MembID As Double, ByVal AccGrp As Double, ByVal IDNO As Double, ByVal DrCode As Double, ByVal CrCode As Double, ByVal Amt As Double, ByVal Particular As String)
        ' Under two-step verification the row goes to templedger with ApproveCode 0. Because the
        ' command is bound to Transaction, this method may only be called between BeginTransaction
        ' and Commit.
        Dim Cmd As New MySqlCommand("INSERT INTO " & Approval.TblForMainledger & " (AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (2, @MembIDNO, @AccGroup, @IDNo, @TheDate, @TheDateSN, @voucherno, @DebLedgCode, @CrdLedgCode, @Particular, @DebAmtRs, @CrdAmtRs, 0, @DebNote, @CrdNote, @CollCode, @BillNo, 0, @BrCode, @EntryBy " & Approval.AddApproveCode & ")", BimConn, Transaction)
        With Cmd.Parameters
            .AddWithValue("@MembIDNO", MembID) : .AddWithValue("@AccGroup", AccGrp) : .AddWithValue("@IDNo", IDNO)
            .AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            .AddWithValue("@TheDateSN", Val(MuliFormNep.MainGrid.Cell(31, 2).Text))
            ' The voucher number comes from lblLastVch, refreshed by Get_New_Vch before the
            ' transaction, so both rows of a voucher share it.
            .AddWithValue("@voucherno", Val(MuliFormNep.lblLastVch.Text))
            .AddWithValue("@DebLedgCode", DrCode) : .AddWithValue("@CrdLedgCode", CrCode)
            .AddWithValue("@Particular", Particular)
            ' A zero code zeroes that side's amount. Example: DrCode 30.1, CrCode 0 and Amt 500
            ' write debit 500 and credit 0.
            .AddWithValue("@DebAmtRs", If(DrCode = 0, 0, Amt)) : .AddWithValue("@CrdAmtRs", If(CrCode = 0, 0, Amt))
            .AddWithValue("@DebNote", LstGrid.Cell(1, 2).Text) : .AddWithValue("@CrdNote", TxtWdBy.Text)
            .AddWithValue("@CollCode", Val(LstColl.Text)) : .AddWithValue("@BillNo", Val(TxtBillNo.Text))
            .AddWithValue("@BrCode", Val(MuliFormNep.MainGrid.Cell(19, 2).Text))
            .AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        End With
        Cmd.ExecuteNonQuery()
        ' logmsg gains one bracket per row. Callers reset it before the transaction and write it
        ' only after the commit.
        logmsg = logmsg & "[ " & MembID & ", " & AccGrp & ", " & IDNO & ", " & DrCode & ", " & CrCode & ", " & Amt & " ] "
    End Sub

    ''' <summary>
    ''' Debits the deposit account and credits the credit side (cash unless ButtCrd chose another
    ''' ledger) with TxtAmount, in one transaction; then the log and the SMS.
    ''' </summary>
    Sub Dep_Post()
        ' The amount is read once, so both rows, the balance update and the SMS use the same
        ' value.
        Dim Amt As Double = Val(TxtAmount.Text)
        Call MuliFormNep.Get_New_Vch()
        logmsg = ""
        ' If the second insert fails, the first is rolled back too, and the method exits before
        ' the log, the balance update and the SMS.
        Transaction = BimConn.BeginTransaction()
        Try
            ' The debit row uses the loaded account, with the account type as the debit code. The
            ' credit row uses the credit-side fields, which are 0 for member and account when cash
            ' is chosen.
            Ledg_Row(Val(LstGrid.Cell(1, 4).Text), Val(LstAccType.Text), Val(TxtIDNO.Text), Val(LstAccType.Text), 0, Amt, TxtParticular.Text)
            Ledg_Row(Val(TxtCrMID.Text), Val(TxtSLcode.Text), Val(TxtCrID.Text), 0, Val(TxtSLcode.Text), Amt, TxtParticular.Text)
            Transaction.Commit()
        Catch ex As Exception
            Transaction.Rollback()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MoreJOBs.Write_Logs(logmsg)
        ' The shown balance is lowered without re-reading the ledger, so the SMS reports the new
        ' figure. Example: 3800 minus 1000 gives 2800.
        LstGrid.Cell(3, 2).Text = Val(LstGrid.Cell(3, 2).Text) - Amt
        Call Send_SMS(Amt)
        ' Clearing TxtAmount runs Chk_Amount, which empties lblInfoz, so the success message has
        ' to be set afterwards.
        TxtAmount.Clear() : TxtBillNo.Clear()
        lblInfoz.Text = MsgAddA
        CmbAccType.Focus()
    End Sub

    Sub Send_SMS(ByVal Amt As Double)
        Dim Mobile As String = LstGrid.Cell(2, 4).Text
        ' A message goes out only when row 4 column 4 is 1, the amount is at least MainGrid cell
        ' 17,8, and the mobile number has exactly 10 characters. Example: with a limit of 500, a
        ' withdrawal of 400 sends nothing.
        If Val(LstGrid.Cell(4, 4).Text) = 1 And Amt >= Val(MuliFormNep.MainGrid.Cell(17, 8).Text) And Len(Mobile) = 10 Then
            Dim SMSBody As String = "Dear " & LstGrid.Cell(5, 2).Text & ", Your saving account " & TxtIDNO.Text & " has been debited by NPR " & Amt & " on " & MuliFormNep.MainGrid.Cell(30, 2).Text & " and Current balance is NPR " & LstGrid.Cell(3, 2).Text & ", " & MuliFormNep.MainGrid.Cell(3, 8).Text & "."
            ' The queued message carries the same voucher number as the ledger rows just posted.
            If Approval.TwoStepVer = True Then
                Call Approval.Save_SMS_For_Approval(SMSBody, Mobile, Val(MuliFormNep.lblLastVch.Text))
            Else
                MsgBox(SMSBulk.SendMessage(SMSBody, Mobile), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "API Response")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing: the interest due is credited to the account (debit: interest expense, MainGrid
    ''' 21,6), the tax (credit 24,6) and the closing fee (credit 25,6) are debited, the rest is paid
    ''' out to the credit side; the daily interest is marked posted and the account made passive.
    ''' </summary>
    Sub Dep_Close()
        ' These values are read before posting, because Clr_Detail at the end blanks the grid and
        ' Tag.
        Dim MembID As Double = Val(LstGrid.Cell(1, 4).Text), Grp As Double = Val(LstAccType.Text), ID As Double = Val(TxtIDNO.Text)
        ' Worked example: balance 10000, interest 250, tax 12.5 and fee 100 give AmtTotal 10137.5.
        ' The rows are then +250, -12.5, -100 and -10137.5, which brings the account to 0.
        Dim IntAmt As Double = Val(AmtRegInt.Text) + Val(AmtIntFD.Text)
        Dim IntCode As Double = Val(MuliFormNep.MainGrid.Cell(21, 6).Text), TaxCode As Double = Val(MuliFormNep.MainGrid.Cell(24, 6).Text), FeeCode As Double = Val(MuliFormNep.MainGrid.Cell(25, 6).Text)
        Call MuliFormNep.Get_New_Vch()
        logmsg = ""
        Transaction = BimConn.BeginTransaction()
        Try
            ' Each pair is skipped when its amount is 0, so no zero rows are written. The
            ' interest-expense row uses the expense code as its group with account 0.
            If IntAmt > 0 Then
                Ledg_Row(MembID, IntCode, 0, IntCode, 0, IntAmt, Label10.Text)
                Ledg_Row(MembID, Grp, ID, 0, Grp, IntAmt, Label10.Text)
            End If
            If Val(AmtTaxCut.Text) > 0 Then
                Ledg_Row(MembID, Grp, ID, Grp, 0, Val(AmtTaxCut.Text), Label14.Text)
                Ledg_Row(MembID, TaxCode, 0, 0, TaxCode, Val(AmtTaxCut.Text), Label14.Text)
            End If
            If Val(AmtAcClose.Text) > 0 Then
                Ledg_Row(MembID, Grp, ID, Grp, 0, Val(AmtAcClose.Text), Label13.Text)
                Ledg_Row(MembID, FeeCode, 0, 0, FeeCode, Val(AmtAcClose.Text), Label13.Text)
            End If
            ' The payout pair debits the account and credits the chosen credit side, as in
            ' Dep_Post.
            If Val(AmtTotal.Text) > 0 Then
                Ledg_Row(MembID, Grp, ID, Grp, 0, Val(AmtTotal.Text), Label12.Text)
                Ledg_Row(Val(TxtCrMID.Text), Val(TxtSLcode.Text), Val(TxtCrID.Text), 0, Val(TxtSLcode.Text), Val(AmtTotal.Text), Label12.Text)
            End If
            ' These updates run in the same transaction as the rows above. Marking interest
            ' PostCode 1 makes Get_IntDue return 0 afterwards, and StatCode 1 makes Get_DepAcc
            ' treat the account as passive.
            Dim Cmd As New MySqlCommand("UPDATE intdeposit SET PostCode = 1 WHERE AccGroup = @AccGroup AND IDNO = @IDNO AND PostCode = 0; UPDATE infodeposit SET StatCode = 1, ActvDate = @TheDate, ModiBy = @ModiBy WHERE AccGroup = @AccGroup AND IDNO = @IDNO", BimConn, Transaction)
            Cmd.Parameters.AddWithValue("@AccGroup", Grp) : Cmd.Parameters.AddWithValue("@IDNO", ID)
            Cmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            Cmd.Parameters.AddWithValue("@ModiBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            Cmd.ExecuteNonQuery()
            Transaction.Commit()
        Catch ex As Exception
            Transaction.Rollback()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MoreJOBs.Write_Logs(logmsg & "closed " & Grp & "-" & ID)
        ' Clearing resets Tag, so nothing more can be posted until the account is reloaded. A
        ' reload then shows MsgPasA.
        Call Clr_Detail()
        lblInfoz.Text = MsgAddA
    End Sub

    Function Get_IntDue() As Double
        ' Only interest with PostCode 0 is summed. IFNULL gives 0 when there are no such rows, and
        ' the result is rounded to 2 decimals.
        BimCmnd = New MySqlCommand("SELECT IFNULL(SUM(IntAmt), 0) FROM intdeposit WHERE AccGroup = @AccGroup AND IDNO = @IDNO AND PostCode = 0", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        BimCmnd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
        Return Math.Round(Val(BimCmnd.ExecuteScalar().ToString), 2)
    End Function

    Sub Sum_Total()
        ' The total is the balance plus interest, minus tax and fee, rounded to 2 decimals. It is
        ' recomputed from each amount field's TextChanged.
        AmtTotal.Text = Math.Round(Val(AmtSavWD.Text) + Val(AmtRegInt.Text) + Val(AmtIntFD.Text) - Val(AmtTaxCut.Text) - Val(AmtAcClose.Text), 2)
    End Sub

    ''' <summary>
    ''' When no row is found the images stay unchanged. A NULL image column makes the cast throw,
    ''' which shows the message.
    ''' </summary>
    Sub Dwnlod_Image()
        Try
            BimCmnd = New MySqlCommand("SELECT PhotoIMG, SignIMG FROM infophoto WHERE MembIDNO = @MembIDNO", BimConn)
            BimCmnd.Parameters.AddWithValue("@MembIDNO", Val(LstGrid.Cell(1, 4).Text))
            BimRdr = BimCmnd.ExecuteReader
            If BimRdr.Read Then
                MemPhoto.Image = Image.FromStream(New IO.MemoryStream(CType(BimRdr(0), Byte())))
                MemSign.Image = Image.FromStream(New IO.MemoryStream(CType(BimRdr(1), Byte())))
            End If
            BimRdr.Close()
        Catch ex As Exception
            ' The reader is closed here as well, since the shared connection cannot run another
            ' command while a reader is open.
            If BimRdr IsNot Nothing Then BimRdr.Close()
            MsgBox("यो सदस्यको फोटो वा साइन अपलोड गरिएको छैन।")
        End Try
    End Sub

    Sub Sho_Image(ByVal Img As Image)
        ' Each call opens a new MDI child window with the image zoomed to fit.
        Dim Frm As New Form With {.Text = Me.Text & " - " & LstGrid.Cell(1, 2).Text, .Size = New Size(600, 600), .MdiParent = MuliFormNep}
        Frm.Controls.Add(New PictureBox With {.Image = Img, .Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom})
        Frm.Show()
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccType.SelectedIndexChanged
        ' Setting TxtIDNO to empty runs Clr_Detail through its TextChanged, and the name list is
        ' then rebuilt for the new type.
        LstAccType.SelectedIndex = CmbAccType.SelectedIndex
        TxtCode.Text = LstAccType.Text
        TxtIDNO.Clear()
        Call Lod_DepAcc()
    End Sub

    Private Sub CmbAccType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccType.KeyDown
        If e.KeyCode = Keys.Enter Then TxtIDNO.Focus()
    End Sub

    Private Sub TxtCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The typed code is matched by numeric value. The last match wins, and no match leaves
            ' the selection unchanged.
            For i As Integer = 0 To LstAccType.Items.Count - 1
                If Val(LstAccType.Items(i)) = Val(TxtCode.Text) Then CmbAccType.SelectedIndex = i
            Next
            TxtIDNO.Focus()
        End If
    End Sub

    Private Sub TxtIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyDown
        ' By the time Enter is pressed, typing has already cleared the details through
        ' TextChanged.
        If e.KeyCode = Keys.Enter And Val(TxtIDNO.Text) > 0 Then Call Get_DepAcc()
    End Sub

    Private Sub TxtIDNO_TextChanged(sender As Object, e As EventArgs) Handles TxtIDNO.TextChanged
        Call Clr_Detail()
    End Sub

    ''' <summary>
    ''' The number in TxtIDNO is read as a member number: that member's active account of the
    ''' chosen type is loaded.
    ''' </summary>
    Private Sub lblAC_Click(sender As Object, e As EventArgs) Handles lblAC.Click
        BimCmnd = New MySqlCommand("SELECT IDNO FROM infodeposit WHERE AccGroup = @AccGroup AND MembIDNO = @MembIDNO AND StatCode = 0 ORDER BY IDNO", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        BimCmnd.Parameters.AddWithValue("@MembIDNO", Val(TxtIDNO.Text))
        ' ExecuteScalar returns the lowest active IDNO, or Nothing when the member has no such
        ' account.
        Dim Found As Object = BimCmnd.ExecuteScalar()
        If Found Is Nothing Then MsgBox(MsgNfnd) : Exit Sub
        TxtIDNO.Text = Found.ToString
        Call Get_DepAcc()
    End Sub

    Private Sub CmbNameList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbNameList.SelectedIndexChanged
        ' The index becomes -1 when the list is cleared in Lod_DepAcc.
        If CmbNameList.SelectedIndex < 0 Then Exit Sub
        ' Setting the number first clears the details, and then the account is loaded.
        TxtIDNO.Text = LstAccNo.Items(CmbNameList.SelectedIndex)
        Call Get_DepAcc()
    End Sub

    Private Sub CmbNameList_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbNameList.KeyDown
        If e.KeyCode = Keys.Enter Then TxtAmount.Focus()
    End Sub

    Private Sub CmbColl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColl.SelectedIndexChanged
        LstColl.SelectedIndex = CmbColl.SelectedIndex
    End Sub

    Private Sub TxtAmount_TextChanged(sender As Object, e As EventArgs) Handles TxtAmount.TextChanged
        ' The amount is rechecked on every change, so a refusal shows while the user is typing.
        Call Chk_Amount()
    End Sub

    Private Sub TxtAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtAmount.KeyUp
        ' Akchherupi's text is shown only when no refusal message is present.
        If lblInfoz.Text = "" Then lblInfoz.Text = Akchherupi(TxtAmount.Text)
    End Sub

    Private Sub TxtAmount_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAmount.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The cheque field is skipped when no cheque is used.
            If ChkNo.Checked Then TxtParticular.Focus() Else TxtBillNo.Focus()
        End If
    End Sub

    Private Sub TxtBillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBillNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Chq_OK() Then TxtParticular.Focus() Else MsgBox(MsgChkN)
        End If
    End Sub

    Private Sub ChkNo_CheckedChanged(sender As Object, e As EventArgs) Handles ChkNo.CheckedChanged
        If ChkNo.Checked Then TxtBillNo.Clear()
        TxtBillNo.Enabled = Not ChkNo.Checked
    End Sub

    Private Sub ChkNo_KeyDown(sender As Object, e As KeyEventArgs) Handles ChkNo.KeyDown
        If e.KeyCode = Keys.Enter Then TxtParticular.Focus()
    End Sub

    Private Sub TxtParticular_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtParticular.KeyDown
        If e.KeyCode = Keys.Enter Then TxtWdBy.Focus()
    End Sub

    Private Sub TxtParticular_TextChanged(sender As Object, e As EventArgs) Handles TxtParticular.TextChanged
        ' Single quotes are stripped as the user types. Setting Text fires the event again, but
        ' the second pass changes nothing.
        TxtParticular.Text = TxtParticular.Text.Replace("'", "")
    End Sub

    Private Sub TxtWdBy_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtWdBy.KeyDown
        If e.KeyCode = Keys.Enter Then ButtPost.Focus()
    End Sub

    Private Sub TxtWdBy_TextChanged(sender As Object, e As EventArgs) Handles TxtWdBy.TextChanged
        TxtWdBy.Text = TxtWdBy.Text.Replace("'", "")
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        ' The checks run in this order: amount, cheque, credit side, then confirmation. Each
        ' failure puts focus on the field to correct. An empty lblInfoz means Chk_Amount gave no
        ' reason.
        If Not Chk_Amount() Then MsgBox(If(lblInfoz.Text = "", Label1.Text, lblInfoz.Text)) : TxtAmount.Focus() : Exit Sub
        If Not Chq_OK() Then MsgBox(MsgChkN) : TxtBillNo.Focus() : Exit Sub
        If Not Cr_Found() Then MsgBox(MsgNfnd) : TxtCrID.Focus() : Exit Sub
        If MsgBox(MsgAddQ, MsgBoxStyle.YesNo) = vbYes Then Call Dep_Post()
    End Sub

    Private Sub ButtCrd_Click(sender As Object, e As EventArgs) Handles ButtCrd.Click
        GrpDeb.Visible = Not GrpDeb.Visible
        ' Hiding the group restores the default ledger, so a hidden choice is never posted.
        If GrpDeb.Visible Then CmbCredit.Focus() Else Call Cash_Credit()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Call Cash_Credit()
    End Sub

    Private Sub CmbCredit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbCredit.SelectedIndexChanged
        ' An index of -1 leaves TxtSLcode empty.
        LstCrd.SelectedIndex = CmbCredit.SelectedIndex
        TxtSLcode.Text = LstCrd.Text
    End Sub

    Private Sub CmbCredit_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbCredit.KeyDown
        If e.KeyCode = Keys.Enter Then TxtCrMID.Focus()
    End Sub

    ''' <summary>
    ''' The member's active account in the credit ledger fills TxtCrID (the Ato_AC pattern).
    ''' </summary>
    Private Sub TxtCrMID_TextChanged(sender As Object, e As EventArgs) Handles TxtCrMID.TextChanged
        ' This lookup runs on every keystroke. TxtCrID gets the lowest active account of that
        ' member in the credit ledger, or stays blank when none is found.
        BimCmnd = New MySqlCommand("SELECT IDNO FROM infodeposit WHERE AccGroup = @AccGroup AND MembIDNO = @MembIDNO AND StatCode = 0 ORDER BY IDNO", BimConn)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(TxtSLcode.Text))
        BimCmnd.Parameters.AddWithValue("@MembIDNO", Val(TxtCrMID.Text))
        Dim Found As Object = BimCmnd.ExecuteScalar()
        TxtCrID.Text = If(Found Is Nothing, "", Found.ToString)
    End Sub

    Private Sub TxtCrMID_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCrMID.KeyDown
        If e.KeyCode = Keys.Enter Then TxtCrID.Focus()
    End Sub

    Private Sub TxtCrID_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCrID.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Cr_Found() Then ButtPost.Focus() Else MsgBox(MsgNfnd)
        End If
    End Sub

    Private Sub ButtMore_Click(sender As Object, e As EventArgs) Handles ButtMore.Click
        GrpMore.Visible = Not GrpMore.Visible
        If GrpMore.Visible Then
            ' Opening the group fills defaults: the full balance, the interest due, and zeros for
            ' the rest. Each assignment fires Sum_Total through TextChanged.
            AmtSavWD.Text = Val(LstGrid.Cell(3, 2).Text)
            AmtRegInt.Text = Get_IntDue()
            AmtIntFD.Text = 0 : AmtTaxCut.Text = 0 : AmtAcClose.Text = 0
            Call Sum_Total()
        End If
    End Sub

    Private Sub AmtRegInt_TextChanged(sender As Object, e As EventArgs) Handles AmtRegInt.TextChanged, AmtIntFD.TextChanged, AmtTaxCut.TextChanged, AmtAcClose.TextChanged
        Call Sum_Total()
    End Sub

    Private Sub ButtAcClose_Click(sender As Object, e As EventArgs) Handles ButtAcClose.Click
        ' Closing needs a loaded, usable account and a valid credit side, but Chk_Amount is not
        ' checked here.
        If Val(TxtIDNO.Tag) = 0 Then Exit Sub
        If Not Cr_Found() Then MsgBox(MsgNfnd) : Exit Sub
        If MsgBox(MsgAddQ, MsgBoxStyle.YesNo) = vbYes Then Call Dep_Close()
    End Sub

    ''' <summary>
    ''' Issues a cheque book: its date is kept in infodeposit.ChekDate.
    ''' </summary>
    Private Sub ButtCheque_Click(sender As Object, e As EventArgs) Handles ButtCheque.Click
        If Val(TxtIDNO.Tag) = 0 Then Exit Sub
        If MsgBox(MsgAddQ, MsgBoxStyle.YesNo) <> vbYes Then Exit Sub
        BimCmnd = New MySqlCommand("UPDATE infodeposit SET ChekDate = @TheDate WHERE AccGroup = @AccGroup AND IDNO = @IDNO", BimConn)
        BimCmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        BimCmnd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        BimCmnd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
        BimCmnd.ExecuteNonQuery()
        MoreJOBs.Write_Logs("ChekDate " & Val(LstAccType.Text) & "-" & Val(TxtIDNO.Text))
        ' The new date is shown without reloading the account.
        bnkchq = MuliFormNep.MainGrid.Cell(30, 2).Text : LstGrid.Cell(5, 4).Text = bnkchq
        lblInfoz.Text = MsgAddA
    End Sub

    ''' <summary>
    ''' The specimen card kept in infophoto.CardIMG, else the signature shown.
    ''' </summary>
    Private Sub ButtCard_Click(sender As Object, e As EventArgs) Handles ButtCard.Click
        Dim Card As Object = Nothing
        Try
            BimCmnd = New MySqlCommand("SELECT CardIMG FROM infophoto WHERE MembIDNO = @MembIDNO", BimConn)
            BimCmnd.Parameters.AddWithValue("@MembIDNO", Val(LstGrid.Cell(1, 4).Text))
            Card = BimCmnd.ExecuteScalar()
        Catch ex As Exception
        End Try
        ' When the query fails, finds no row or returns something other than bytes, the signature
        ' image is shown instead.
        If TypeOf Card Is Byte() Then Sho_Image(Image.FromStream(New IO.MemoryStream(CType(Card, Byte())))) Else Sho_Image(MemSign.Image)
    End Sub

    Private Sub MemPhoto_Click(sender As Object, e As EventArgs) Handles MemPhoto.Click, MemSign.Click
        Call Dwnlod_Image()
    End Sub

    Private Sub MemPhoto_DoubleClick(sender As Object, e As EventArgs) Handles MemPhoto.DoubleClick, MemSign.DoubleClick
        Sho_Image(CType(sender, PictureBox).Image)
    End Sub

    Private Sub ButtRokka_Click(sender As Object, e As EventArgs) Handles ButtRokka.Click
        With FrmRokka
            .MdiParent = MuliFormNep
            .Show()
            .CmbFilter.SelectedIndex = 1
            ' The type is passed by index, so it lands on the same type only if FrmRokka's list
            ' has the same order.
            .CmbAccType.SelectedIndex = CmbAccType.SelectedIndex
            .TxtIDNO.Text = TxtIDNO.Text
            .Accnt_Find()
        End With
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        GrpJamani.Visible = False
        TxtAmount.Focus()
    End Sub

    ''' <summary>
    ''' The first loan this member stands guarantor for, shown in FrmJamaniNep.
    ''' </summary>
    Private Sub BtnShowJamani_Click(sender As Object, e As EventArgs) Handles BtnShowJamani.Click
        BimCmnd = New MySqlCommand("SELECT JamMIDNo, AccGroup, IDNO FROM infojamani WHERE MembIDNO = @MembIDNO ORDER BY RecNo LIMIT 1", BimConn)
        BimCmnd.Parameters.AddWithValue("@MembIDNO", Val(LstGrid.Cell(1, 4).Text))
        BimRdr = BimCmnd.ExecuteReader
        ' When the member guarantees nothing, no form is opened.
        If Not BimRdr.Read Then BimRdr.Close() : Exit Sub
        Dim LonMID As String = BimRdr(0).ToString, LonGrp As Object = BimRdr(1), LonID As String = BimRdr(2).ToString
        BimRdr.Close()
        With FrmJamaniNep
            .MdiParent = MuliFormNep
            .Show()
            .TxtMembIDNo.Text = LstGrid.Cell(1, 4).Text
            .TxtLonMID.Text = LonMID
            ' The type is located with IndexOf using the reader's value as an object.
            .CmbAccType.SelectedIndex = .LstAccType.Items.IndexOf(LonGrp)
            .TxtIDNO.Text = LonID
        End With
    End Sub

    Private Sub BtnWDSlip_Click(sender As Object, e As EventArgs) Handles BtnWDSlip.Click
        ' Row 6 carries the amount with Akchherupi's text and the withdrawer's name for the slip
        ' preview. It stays there until Clr_Detail runs.
        LstGrid.Cell(6, 2).Text = TxtAmount.Text & " " & Akchherupi(TxtAmount.Text)
        LstGrid.Cell(6, 4).Text = TxtWdBy.Text
        LstGrid.PrintPreview()
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub FrmDepWdw_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' The connection opened in Load is closed here, when the form closes.
        BimConn.Close()
    End Sub
End Class
