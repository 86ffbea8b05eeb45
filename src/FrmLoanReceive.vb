' Posts a loan repayment as one voucher. It takes a new voucher number and builds up to eleven SQL
' statements from the form's amounts and the main grid's ledger codes. It runs them as a single
' batched MySqlCommand, logs the posted values, and may queue or send SMS receipts. Lon_Post reads
' the voucher number and date from MuliFormNep after Get_New_Vch, so every ledger row and the
' receipt row share that voucher. Approval.TwoStepVer decides whether the interest-posting update
' and the SMS messages run now or are stored for approval.
Imports System.Data.OleDb
Imports FlexCell
Imports MySqlConnector
Imports System.Media
Partial Public Class FrmLoanReceive
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects the account, grid and amount fields to be filled before it is called; amounts are
    ''' read through Val, which turns non-numeric text into 0 rather than raising an error.
    ''' </summary>
    Sub Lon_Post()

        ' Must run first, because every statement below embeds the voucher number in lblLastVch,
        ' and that label is read only after this call.
        Call MuliFormNep.Get_New_Vch()

        Dim VchDate2 As String
        Dim VchDateSn, LogVchno, LoanSLcode, OpType2 As Double
        Dim SlcLoanPrn As Double
        Dim QuerryStr1, QuerryStr2, QuerryStr3, QuerryStr4, QuerryStr5, QuerryStr6, QuerryStr7, QuerryStr8, QuerryStr9, QuerryStr10, QuerryStr1wa As String
        Dim cmd As MySqlCommand

        VchDate2 = MuliFormNep.MainGrid.Cell(30, 2).Text
        VchDateSn = Val(MuliFormNep.MainGrid.Cell(31, 2).Text)
        LogVchno = Val(MuliFormNep.lblLastVch.Text)


        LoanSLcode = Val(TxtSLcode.Text)

        OpType2 = 0
        SlcLoanPrn = 0
        QuerryStr1 = ""
        QuerryStr2 = ""
        QuerryStr3 = ""
        QuerryStr4 = ""
        QuerryStr5 = ""
        QuerryStr6 = ""
        QuerryStr7 = ""
        QuerryStr8 = ""
        QuerryStr9 = ""
        QuerryStr10 = ""
        QuerryStr1wa = ""

        ' logmsg is held outside this method and is reset here; each row that is built appends a
        ' bracketed list of its key values, and two full SQL statements are appended as they are.
        logmsg = ""

        ' SL codes from 80 up to but not including 100 set OpType2 to 1, so each receipt row
        ' debits that SL ledger with the collected amount. Any other code sets it to 0, which
        ' zeroes those debit amounts and the debit ledger code, and the money is debited instead
        ' from the account in the row built near the end. Example: code 85 gives DebLedgCode 85,
        ' while code 30 gives 0.
        If Val(TxtSLcode.Text) >= 80 And Val(TxtSLcode.Text) < 100 Then
            OpType2 = 1
            LoanSLcode = Val(TxtSLcode.Text)
        Else
            OpType2 = 0
            LoanSLcode = 0
        End If

        ''''''For Principal Amt Only Servicecode =1 Entry
        If Val(TxtPrnAmt.Text) > 0 Then

            ' SlcLoanPrn is the principal capped at the amount in LstGrid cell (6,2), or 0 when
            ' that cell is not positive. Example: paying 7000 against 5000 stores 5000, and paying
            ' 3000 stores 3000. It goes into MissLoan here and into MatLon in the receipt row.
            If Val(LstGrid.Cell(6, 2).Text) > 0 Then

                If Val(TxtPrnAmt.Text) > Val(LstGrid.Cell(6, 2).Text) Then
                    SlcLoanPrn = Val(LstGrid.Cell(6, 2).Text)
                Else
                    SlcLoanPrn = Val(TxtPrnAmt.Text)
                End If

            Else
                SlcLoanPrn = 0
            End If

            ' The principal row credits the account group with the full principal and debits
            ' OpType2 times that amount. The TheDate, Particular, CustName and EntryBy
            ' placeholders are bound once on the shared command further down.
            QuerryStr1 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, MissLoan, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & LoanSLcode & ", " & Val(LstAccType.Text) & ", @Particular, " & Val(TxtPrnAmt.Text) * OpType2 & ", " & Val(TxtPrnAmt.Text) & ", 0, @CustName, 'C)fsf] ;f+jf /sd k|fKt', " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & SlcLoanPrn & ", " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");" ''''''Principal Amt Of Customer

            logmsg = "[ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & LoanSLcode & ", " & Val(LstAccType.Text) & ", " & Val(TxtPrnAmt.Text) * OpType2 & ", " & Val(TxtPrnAmt.Text) & " ]"

        End If


        ''''''Regular Interest
        If Val(TxtRegInt.Text) > 0 Then

            ' Regular interest is credited in full to the ledger from main-grid cell (20,6), while
            ' the debit is the amount net of the discount. Example: interest 1200 with discount
            ' 200 and OpType2 1 gives a debit of 1000 and a credit of 1200, and the 200 is debited
            ' by the discount row below. IntUpto stores the typed interest-upto date.
            QuerryStr2 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IntMiti, IsOpening, TxtCode, NumCode, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & LoanSLcode & ", " & Val(MuliFormNep.MainGrid.Cell(20, 6).Text) & ", @ExIntNarrat, " & (Val(TxtRegInt.Text) - Val(TxtRegDisc.Text)) * OpType2 & ", " & Val(TxtRegInt.Text) & ", 0, @CustName, @IntNarrat, " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", @IntUpto, 0, @TxtCode, " & Val(TxtRegInt.Tag) & ", " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"

            logmsg = logmsg & ", [" & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & LoanSLcode & ", " & Val(MuliFormNep.MainGrid.Cell(20, 6).Text) & ", " & (Val(TxtRegInt.Text) - Val(TxtRegDisc.Text)) * OpType2 & ", " & Val(TxtRegInt.Text) & " ]"

            ' Marks accrued interest rows for this account group and ID, up to the TxtIntUpto
            ' date, as posted. EscapeString escapes the typed date before it is placed inside
            ' quotes.
            QuerryStr9 = "Update intloan set PostCode = 1 Where (TheNepDate <='" & MySqlHelper.EscapeString(TxtIntUpto.Text) & "') AND (AccGroup = " & Val(LstAccType.Text) & ") And (IDNO = " & Val(TxtIDNO.Text) & ");"
            logmsg = logmsg & ", " & QuerryStr9

            ' A discount gets its own debit-only row to the ledger in main-grid cell (23,6), so
            ' the net debit plus the discount equals the credited interest.
            If Val(TxtRegDisc.Text) > 0 Then
                QuerryStr3 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(23, 6).Text) & ", 0, @DiscParticular, " & Val(TxtRegDisc.Text) & ", 0, 0, @CustName, 'lgoldt Jofhdf l*:sfp)^', " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"
                logmsg = logmsg & ", [ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(23, 6).Text) & ", 0, " & Val(TxtRegDisc.Text) & ", 0, ]"
            End If

        End If


        'CAPPING CHECKING
        If Val(TxtPrvInt.Text) <> 0 Then

            ' Any nonzero previous interest first posts that amount with equal debit and credit
            ' between ledgers (19,6) and (18,6). A negative value produces negative amounts here
            ' and skips the receipt row below.
            QuerryStr4 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(19, 6).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(18, 6).Text) & ", @PrvParticular, " & Val(TxtPrvInt.Text) & ", " & Val(TxtPrvInt.Text) & ", 0, @CustName, 'utsf] Jofh k|fKt', " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"
            logmsg = logmsg & ", [ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(19, 6).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(18, 6).Text) & ", " & Val(TxtPrvInt.Text) & ", " & Val(TxtPrvInt.Text) & " ]"

            If Val(TxtPrvInt.Text) > 0 Then
                ' The previous-interest receipt mirrors the regular-interest row: the credit is
                ' the full amount to ledger (20,6), and the debit is (amount − TxtPrvDisc) ×
                ' OpType2.
                QuerryStr5 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & LoanSLcode & ", " & Val(MuliFormNep.MainGrid.Cell(20, 6).Text) & ", @PrvIntParticular, " & (Val(TxtPrvInt.Text) - Val(TxtPrvDisc.Text)) * OpType2 & ", " & Val(TxtPrvInt.Text) & ", 0, @CustName, 'utJofh cfDbfgLdf k|fKt', " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"
                logmsg = logmsg & ", [ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & LoanSLcode & ", " & Val(MuliFormNep.MainGrid.Cell(20, 6).Text) & ", " & (Val(TxtPrvInt.Text) - Val(TxtPrvDisc.Text)) * OpType2 & ", " & Val(TxtPrvInt.Text) & " ]"

            End If

            ' This discount row is built only inside the nonzero previous-interest block, so
            ' TxtPrvDisc is not posted when TxtPrvInt is 0.
            If Val(TxtPrvDisc.Text) > 0 Then
                QuerryStr6 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(23, 6).Text) & ", 0, @DiscParticular, " & Val(TxtPrvDisc.Text) & ", 0, 0, @CustName, 'ut Jofhdf l*:sfp)^', " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"
                logmsg = logmsg & ", [ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(23, 6).Text) & ", 0,  " & Val(TxtPrvDisc.Text) & ", 0 ]"
            End If

        End If


        ''''''''+++++++++++++++++Fine++++++++++++++++++++++++
        If Val(TxtPnlAmt.Text) > 0 Then


            ' The fine is credited in full to ledger (22,6) and debited net of TxtPnlDisc, times
            ' OpType2; the fine discount is posted by the row below. Example: fine 300 with
            ' discount 50 and OpType2 0 gives a debit of 0 and a credit of 300.
            QuerryStr7 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & LoanSLcode & ", " & Val(MuliFormNep.MainGrid.Cell(22, 6).Text) & ", @PnlParticular, " & (Val(TxtPnlAmt.Text) - Val(TxtPnlDisc.Text)) * OpType2 & ", " & Val(TxtPnlAmt.Text) & ", 0, @CustName, @PnlNarrat, " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");" ''''''Fine Charge Of Customer
            logmsg = logmsg & ", [ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", " & LoanSLcode & ", " & Val(MuliFormNep.MainGrid.Cell(22, 6).Text) & ", " & (Val(TxtPnlAmt.Text) - Val(TxtPnlDisc.Text)) * OpType2 & ", " & Val(TxtPnlAmt.Text) & " ]"

            If Val(TxtPnlDisc.Text) > 0 Then
                ' The fine discount row uses a fixed particular and puts PnlDiscNote, built from
                ' the customer name, where the other rows put CustName.
                QuerryStr8 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(23, 6).Text) & ", 0, 'l*:sfp)^ lbOPsf]', " & Val(TxtPnlDisc.Text) & ", 0, 0, @PnlDiscNote, 'xhf{gf /sddf l*:sfp)^', " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"
                logmsg = logmsg & ", [ " & Val(LstGrid.Cell(1, 4).Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ",  " & Val(MuliFormNep.MainGrid.Cell(23, 6).Text) & ", 0, " & Val(TxtPnlDisc.Text) & ", 0 ]"
            End If
        End If


        ''''''Credit Amt to Saving Account
        If OpType2 = 0 Then
            ' Only when OpType2 is 0, one row debits the whole TxtTotAmt under ledger TxtSLcode
            ' for the member and account in TxtCrMID and TxtCrID. This takes the place of the
            ' debits zeroed in the rows above.
            QuerryStr10 = "INSERT INTO " & Approval.TblForMainledger & "(AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy " & Approval.AddApproveCol & ") VALUES (5, " & Val(TxtCrMID.Text) & ", " & Val(TxtSLcode.Text) & ", " & Val(TxtCrID.Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(TxtSLcode.Text) & ", 0, @Particular, " & Val(TxtTotAmt.Text) & ", 0, 0, @CustName, @PnlNarrat, " & Val(LstColl.Text) & ", " & Val(TxtBillNo.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy " & Approval.AddApproveCode & ");"  ''''''Balance Amt to Saving A/C

            logmsg = logmsg & ", [ " & Val(TxtCrMID.Text) & ", " & Val(TxtSLcode.Text) & ", " & Val(TxtCrID.Text) & "," & Val(TxtSLcode.Text) & ", 0, " & Val(TxtTotAmt.Text) & ", 0 ]"
        End If


        'Principal Amt And Intrest Customer
        QuerryStr1wa = "INSERT INTO " & Approval.TblForLoanRecp & " (BillNo, voucherno, TheDate, CustName, CustAdd, IntRate, LonAim, DuePrv, MatLon, RegLon, RegInt, PrvInt, PnlAmt, OthAmt, DiscAmt, TotAmt, Note1, Note2, Note3, EntryBy " & Approval.AddApproveCol & ") VALUES (" & Val(TxtBillNo.Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", @TheDate, @CustName, @CustAdd, " & Val(LstGrid.Cell(6, 6).Text) & ", '-', " & Val(LstGrid.Cell(1, 6).Text) & ", " & SlcLoanPrn & ", " & Val(TxtPrnAmt.Tag) & ", " & Val(TxtRegInt.Text) & ", " & Val(TxtPrvInt.Text) & ", " & Val(TxtPnlAmt.Text) & ", 0, " & Val(TxtRegDisc.Text) + Val(TxtPrvDisc.Text) & ", " & Val(TxtTotAmt.Text) & ", @Remark1, @Remark2, @Remark3, @EntryBy " & Approval.AddApproveCode & ");"
        ' The receipt row built above is always part of the batch, even when every amount is 0.
        ' Its DiscAmt adds only the regular and previous interest discounts, so the fine discount
        ' is not included in it.
        logmsg = logmsg & ", " & QuerryStr1wa


        Dim FullQuery As String
        ' Under two-step approval the intloan update is left out of the batch and stored with the
        ' voucher number for approval, so those rows are marked only later. Otherwise it runs
        ' inside the batch, right after the regular interest rows. Empty statements add only
        ' spaces to the batch.
        If Approval.TwoStepVer = True Then

            FullQuery = QuerryStr1 & " " & QuerryStr2 & " " & QuerryStr3 & " " & QuerryStr4 & " " & QuerryStr5 & " " & QuerryStr6 & " " & QuerryStr7 & " " & QuerryStr8 & " " & QuerryStr10 & " " & QuerryStr1wa

            Call Approval.Save_Query_For_Approval(QuerryStr9, Val(MuliFormNep.lblLastVch.Text))


        Else

            FullQuery = QuerryStr1 & " " & QuerryStr2 & " " & QuerryStr9 & " " & QuerryStr3 & " " & QuerryStr4 & " " & QuerryStr5 & " " & QuerryStr6 & " " & QuerryStr7 & " " & QuerryStr8 & " " & QuerryStr10 & " " & QuerryStr1wa

        End If

        ' All statements go as one multi-statement command on BimConn, which must already be open.
        ' A failure throws out of this method before logging or any SMS.
        cmd = New MySqlCommand(FullQuery, BimConn)
        ' Every placeholder is bound, whether or not the statements in this batch use it. The
        ' narration and remark strings are concatenated with "" so that Nothing becomes an empty
        ' string.
        cmd.Parameters.AddWithValue("@Particular", TxtParticular.Text)
        cmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        cmd.Parameters.AddWithValue("@CustName", LstGrid.Cell(1, 2).Text)
        cmd.Parameters.AddWithValue("@CustAdd", LstGrid.Cell(2, 2).Text)
        cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        cmd.Parameters.AddWithValue("@ExIntNarrat", ExIntNarratStr & "")
        cmd.Parameters.AddWithValue("@IntNarrat", IntNarratStr & "")
        cmd.Parameters.AddWithValue("@IntUpto", TxtIntUpto.Text)
        cmd.Parameters.AddWithValue("@TxtCode", LstAccType.Text)
        cmd.Parameters.AddWithValue("@DiscParticular", MuliFormNep.MainGrid.Cell(23, 5).Text)
        cmd.Parameters.AddWithValue("@PrvParticular", MuliFormNep.MainGrid.Cell(18, 5).Text)
        cmd.Parameters.AddWithValue("@PrvIntParticular", MuliFormNep.MainGrid.Cell(19, 5).Text)
        cmd.Parameters.AddWithValue("@PnlParticular", MuliFormNep.MainGrid.Cell(22, 5).Text)
        cmd.Parameters.AddWithValue("@PnlNarrat", PnlNarratStr & "")
        cmd.Parameters.AddWithValue("@PnlDiscNote", "xhf{gf l*:sfp)^ " & LstGrid.Cell(1, 2).Text)
        cmd.Parameters.AddWithValue("@Remark1", Remark1 & "")
        cmd.Parameters.AddWithValue("@Remark2", Remark2 & "")
        cmd.Parameters.AddWithValue("@Remark3", Remark3 & "")
        cmd.ExecuteNonQuery()


        ' Runs only after ExecuteNonQuery returned, so only a batch that succeeded is logged.
        MoreJOBs.Write_Logs(logmsg)

        Dim SMSBody, SMSbody2 As String
        ' A customer SMS needs LstGrid cell (4,4) equal to 1, a total at least the threshold in
        ' main-grid cell (19,8), and exactly 10 characters in the mobile cell (3,2).
        If Val(LstGrid.Cell(4, 4).Text) = 1 And Val(TxtTotAmt.Text) >= Val(MuliFormNep.MainGrid.Cell(19, 8).Text) And Len(LstGrid.Cell(3, 2).Text) = 10 Then

            ' The message form depends on net interest (regular plus previous, less both
            ' discounts) and on whether a fine was paid. Example: interest 1200, discount 200 and
            ' fine 0 give the second form with Int-1000. Due loan is LstGrid cell (1,6) minus the
            ' principal paid, for example 50000 − 5000 = 45000.
            If Val(TxtRegInt.Text) + Val(TxtPrvInt.Text) - (Val(TxtRegDisc.Text) + Val(TxtPrvDisc.Text)) > 0 And Val(TxtPnlAmt.Text) > 0 Then
                SMSBody = "Dear " & LstGrid.Cell(3, 3).Text & ", payment as Principle-" & Val(TxtPrnAmt.Text) & ", Int-" & Val(TxtRegInt.Text) + Val(TxtPrvInt.Text) - (Val(TxtRegDisc.Text) + Val(TxtPrvDisc.Text)) & ", Fine-" & Val(TxtPnlAmt.Text) & " successful on " & MuliFormNep.MainGrid.Cell(30, 2).Text & ". Due loan:" & Val(LstGrid.Cell(1, 6).Text) - Val(TxtPrnAmt.Text) & ". Thank you, Soldavo for " & MuliFormNep.MainGrid.Cell(3, 8).Text
            ElseIf Val(TxtRegInt.Text) + Val(TxtPrvInt.Text) - (Val(TxtRegDisc.Text) + Val(TxtPrvDisc.Text)) > 0 And Val(TxtPnlAmt.Text) = 0 Then
                SMSBody = "Dear " & LstGrid.Cell(3, 3).Text & ", payment as Principle-" & Val(TxtPrnAmt.Text) & ", Int-" & Val(TxtRegInt.Text) + Val(TxtPrvInt.Text) - (Val(TxtRegDisc.Text) + Val(TxtPrvDisc.Text)) & " successful on " & MuliFormNep.MainGrid.Cell(30, 2).Text & ". Due loan:" & Val(LstGrid.Cell(1, 6).Text) - Val(TxtPrnAmt.Text) & ". Thank you, Soldavo for " & MuliFormNep.MainGrid.Cell(3, 8).Text
            ElseIf Val(TxtRegInt.Text) + Val(TxtPrvInt.Text) - (Val(TxtRegDisc.Text) + Val(TxtPrvDisc.Text)) <= 0 And Val(TxtPnlAmt.Text) > 0 Then
                SMSBody = "Dear " & LstGrid.Cell(3, 3).Text & ", payment as Principle-" & Val(TxtPrnAmt.Text) & ", Fine-" & Val(TxtPnlAmt.Text) & " successful on " & MuliFormNep.MainGrid.Cell(30, 2).Text & ". Due loan:" & Val(LstGrid.Cell(1, 6).Text) - Val(TxtPrnAmt.Text) & ". Thank you, Soldavo for " & MuliFormNep.MainGrid.Cell(3, 8).Text
            Else
                SMSBody = "Dear " & LstGrid.Cell(3, 3).Text & ", payment as Principle-" & Val(TxtPrnAmt.Text) & " successful on " & MuliFormNep.MainGrid.Cell(30, 2).Text & ". Due loan:" & Val(LstGrid.Cell(1, 6).Text) - Val(TxtPrnAmt.Text) & ". Thank you, Soldavo for " & MuliFormNep.MainGrid.Cell(3, 8).Text
            End If

            ' Under two-step approval the text is stored with the recipient and the voucher
            ' number; otherwise it is sent at once and the service's reply is shown in a message
            ' box.
            If Approval.TwoStepVer = True Then
                Call Approval.Save_SMS_For_Approval(SMSBody, LstGrid.Cell(3, 2).Text, Val(MuliFormNep.lblLastVch.Text))
            Else
                Dim apiResponse As String = SMSBulk.SendMessage(SMSBody, LstGrid.Cell(3, 2).Text)
                MsgBox(apiResponse, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "API Response")
            End If
        End If


        ' The second SMS tells the member that their account was debited. It also requires a
        ' positive TxtCrMID, a total reaching main-grid cell (17,8), SMSCode equal to 1 and a
        ' 10-character MemMobile, all of which are set outside this method.
        If Val(TxtSLcode.Text) > 30 And Val(TxtSLcode.Text) < 31 And Val(TxtCrMID.Text) > 0 And Val(TxtTotAmt.Text) >= Val(MuliFormNep.MainGrid.Cell(17, 8).Text) And SMSCode = 1 And Len(MemMobile) = 10 Then
            ' The balance shown is txtDepBal minus the total, for example 8000 − 6250 = 1750. The
            ' amount and account number are inserted as typed, not through Val.
            SMSbody2 = " Dear " & MemName & ", Your saving account " & TxtCrID.Text & " has been debited by NPR " & TxtTotAmt.Text & " for Loan Settlement and Current balance is NPR " & Val(txtDepBal.Text) - Val(TxtTotAmt.Text) & ", " & MuliFormNep.MainGrid.Cell(3, 8).Text & "."

            If Approval.TwoStepVer = True Then
                Call Approval.Save_SMS_For_Approval(SMSbody2, MemMobile, Val(MuliFormNep.lblLastVch.Text))
            Else
                Dim apiResponse As String = SMSBulk.SendMessage(SMSbody2, MemMobile)
                MsgBox(apiResponse, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "API Response")
            End If
        End If


        ' Focus returns to the account type list, ready for the next entry.
        CmbAccType.Focus()

    End Sub

End Class
