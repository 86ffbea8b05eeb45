' Posts a finished shop sale from the grid BimGrid into the database as one MySQL transaction.
' Add_Purchase first takes a fresh voucher number from MuliFormNep. It then inserts one tblsales
' row per priced grid line, and after that the mainledger rows for receivable, stock, tax, cash
' and discount. Bill-level amounts come from grid row 70. Ledger codes, branch, user and date come
' from fixed cells of MuliFormNep.MainGrid. The shared logmsg text gathers a summary of what was
' written and is logged only after a successful commit.
Imports FlexCell
Imports MySqlConnector
Imports Newtonsoft.Json

Partial Public Class FrmShopSales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves each sold grid line to tblsales, then writes the ledger rows to mainledger. Every row
    ''' uses AccType 12 and the voucher number in MuliFormNep.lblLastVch. If any insert throws, rows
    ''' already written are rolled back, and the log, message and Close at the end are not reached.
    ''' </summary>
    Sub Add_Purchase()

        ' The connection is opened only when it is closed, so an already open BimConn is reused as
        ' it is. It is closed again at the end, but only on the success path.
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()

        ' The new voucher number has to be in MuliFormNep.lblLastVch before any insert runs. Every
        ' tblsales and mainledger row reads that label, so all rows of this bill share one
        ' voucher.
        MuliFormNep.Get_New_Vch()
        Dim Trans As MySqlTransaction = BimConn.BeginTransaction()

        ' VchQty counts the saved lines. PrdDesc builds the short goods description reused in
        ' every ledger note below.
        Dim VchQty As Long
        Dim PrdDesc As String
        ' TheGrid is only a local alias for BimGrid, so cells read through either name come from
        ' the same grid.
        Dim TheGrid As FlexCell.Grid = BimGrid
        Try

        ' Grid rows 2 to 69 are the candidate sale lines. Row 70 is not part of the loop; its
        ' cells are read separately below as the bill-level amounts.
        For vch As Long = 2 To 69
            ' A line is saved only when column 7, stored as SalesRate, parses to a positive
            ' number. Blank, non-numeric, zero or negative rates make Val return 0 or less, so
            ' those rows are skipped.
            If Val(TheGrid.Cell(vch, 7).Text) > 0 Then

                ' Numeric fields are inlined through Val, so bad text becomes 0 rather than an
                ' error. The grid columns map as 2 to PrdCode, 14 to PrdQty, 15 to OrgRate, 7 to
                ' SalesRate, 9 to DiscAmt and 8 to TotalAmt. Text fields go in as parameters.
                ' OutType is fixed at 1 and IsOpening at 0.
                Dim cmd7 As MySqlCommand = New MySqlCommand("INSERT INTO tblsales (VoucherNo, InvNo, TheDate, MembIDNO, MemName, MemAdd, PrdCode, PrdName, PrdBrand, PrdUnit, PrdQty, OrgRate, SalesRate, DiscAmt, TotalAmt, PrdRem, IsOpening, BrCode, EntryBy, ModiBy, OutType) VALUES (" & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(txtBillNo.Text) & ", @TheDate, " & Val(txtMembIDNO.Text) & ", @MemName, @MemAdd, " & Val(TheGrid.Cell(vch, 2).Text) & ", @PrdName, @PrdBrand, @PrdUnit, " & Val(TheGrid.Cell(vch, 14).Text) & ", " & Val(TheGrid.Cell(vch, 15).Text) & ", " & Val(TheGrid.Cell(vch, 7).Text) & ", " & Val(TheGrid.Cell(vch, 9).Text) & ", " & Val(TheGrid.Cell(vch, 8).Text) & ", @PrdRem, 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-', 1)", BimConn)
                cmd7.Parameters.AddWithValue("@MemAdd", txtAddress.Text)
                cmd7.Parameters.AddWithValue("@PrdName", TheGrid.Cell(vch, 3).Text)
                cmd7.Parameters.AddWithValue("@PrdBrand", TheGrid.Cell(vch, 4).Text)
                cmd7.Parameters.AddWithValue("@PrdUnit", TheGrid.Cell(vch, 5).Text)
                cmd7.Parameters.AddWithValue("@PrdRem", TheGrid.Cell(vch, 13).Text)
                ' TheDate is the raw text of MainGrid cell (30,2). The same cell feeds every
                ' ledger row, which also stores a DateSN-converted copy in TheDateSN.
                cmd7.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                cmd7.Parameters.AddWithValue("@MemName", cmbFullName.Text)
                cmd7.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                cmd7.Transaction = Trans
                Dim cmdrecok7 = cmd7.ExecuteNonQuery
                ' This is an assignment, not an append, so after the loop logmsg holds only the
                ' text of the last tblsales insert.
                logmsg = cmd7.CommandText
                VchQty = VchQty + 1
                ' The first two saved lines are appended by name. For example, names A and B give
                ' ", A, B". From the third line on, PrdDesc is replaced with the count followed by
                ' a fixed phrase, so 5 lines give "5" plus that phrase.
                If VchQty < 3 Then
                    PrdDesc = PrdDesc + ", " + TheGrid.Cell(vch, 3).Text
                Else
                    PrdDesc = VchQty & " प्रकारका सामान"
                End If

            End If

        Next vch
        ' The marker is appended even when no line was saved.
        logmsg = logmsg + " (bulk) "

        ' The sale-related ledger rows are written only when row 70 column 8 is positive. The
        ' discount block further down sits outside this check.
        If Val(TheGrid.Cell(70, 8).Text) > 0 Then
            ' For a non-member, a receivable row is written only when the cash entered is below
            ' the net bill. For example, if total is 1000, row-70 discount is 50 and Bill_Disc()
            ' is 20, the net is 930. A TxtAmt of 900 then writes the row, while 930 or more skips
            ' it.
            If membfound = False And Val(TxtAmt.Text) < Val(BimGrid.Cell(70, 8).Text) - (Val(BimGrid.Cell(70, 9).Text) + Bill_Disc()) Then
                ' A single row carries both sides: debit ledger MainGrid (3,10) and credit ledger
                ' (4,10). DebAmtRs and CrdAmtRs both get column 8 plus column 10 of row 70, for
                ' example 1000 + 130 = 1130.
                Dim cmd4 As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(4, 10).Text) & ", 'सामान विक्री आम्दानी विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & ", " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
                cmd4.Parameters.AddWithValue("@DebNote", PrdDesc & " विक्री")
                cmd4.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                cmd4.Parameters.AddWithValue("@MemName", cmbFullName.Text)
                cmd4.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                cmd4.Transaction = Trans
                Dim cmdrecok4 As Integer = cmd4.ExecuteNonQuery
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ",  " & Val(MuliFormNep.MainGrid.Cell(3, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(4, 10).Text) & ", " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & ", " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & " ]"

            End If
            ' For a member the same ledger pair and amount are always written, whatever cash was
            ' paid. Only the Particular text differs from the non-member row.
            If membfound = True Then
                Dim cmd5 As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(4, 10).Text) & ", 'सामान विक्री पाउनुपर्ने विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & ", " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
                cmd5.Parameters.AddWithValue("@DebNote", PrdDesc & " विक्री")
                cmd5.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                cmd5.Parameters.AddWithValue("@MemName", cmbFullName.Text)
                cmd5.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                cmd5.Transaction = Trans
                Dim cmdrecok5 As Integer = cmd5.ExecuteNonQuery
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(4, 10).Text) & ", " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & ", " & Val(TheGrid.Cell(70, 8).Text) + Val(TheGrid.Cell(70, 10).Text) & " ]"
            End If
            ' The stock row is skipped when MainGrid cell (14,10) parses to exactly 1. Its amount,
            ' used on both sides, is row 70 column 12, between ledgers (6,10) and (11,10).
            If Val(MuliFormNep.MainGrid.Cell(14, 10).Text) <> 1 Then
                Dim cmd6 As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(11, 10).Text) & ", 'स्टक घटको विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TheGrid.Cell(70, 12).Text) & ", " & Val(TheGrid.Cell(70, 12).Text) & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
                cmd6.Parameters.AddWithValue("@DebNote", PrdDesc & " स्टक घटेको")
                cmd6.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                cmd6.Parameters.AddWithValue("@MemName", cmbFullName.Text)
                cmd6.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                cmd6.Transaction = Trans
                Dim cmdrecok6 As Integer = cmd6.ExecuteNonQuery
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & "," & Val(MuliFormNep.MainGrid.Cell(6, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(11, 10).Text) & ", " & Val(TheGrid.Cell(70, 12).Text) & ", " & Val(TheGrid.Cell(70, 12).Text) & " ]"
            End If

            ' The tax row fills only the credit side. It sets CrdLedgCode from (10,10), CrdAmtRs
            ' from row 70 column 10, and BalAmtRs to 0. DebLedgCode, DebAmtRs and the member-name
            ' parameter are not set here.
            If Val(TheGrid.Cell(70, 10).Text) > 0 Then
                Dim cmd9 As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, CrdLedgCode, Particular, CrdAmtRs, BalAmtRs, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(10, 10).Text) & ", @Particular, " & Val(TheGrid.Cell(70, 10).Text) & ", 0, @CrdNote, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
                cmd9.Parameters.AddWithValue("@CrdNote", PrdDesc & " विक्रीमा मु.अ. कर")
                cmd9.Parameters.AddWithValue("@Particular", "भ्याट काटिएको विल नं. " & txtBillNo.Text & " बाट")
                cmd9.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                cmd9.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                cmd9.Transaction = Trans
                Dim cmdrecok9 As Integer = cmd9.ExecuteNonQuery
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(10, 10).Text) & ", 0, " & Val(TheGrid.Cell(70, 10).Text) & " ]"
            End If

            ' Any positive cash amount writes a row debiting MainGrid (17,6) and crediting (7,10)
            ' for TxtAmt on both sides.
            If Val(TxtAmt.Text) > 0 Then
                Dim cmd10 As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(17, 6).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(7, 10).Text) & ", 'नगद आम्दानी विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TxtAmt.Text) & ", " & Val(TxtAmt.Text) & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
                cmd10.Parameters.AddWithValue("@DebNote", PrdDesc & " विक्री")
                cmd10.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                cmd10.Parameters.AddWithValue("@MemName", cmbFullName.Text)
                cmd10.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                cmd10.Transaction = Trans
                Dim cmdrecok10 As Integer = cmd10.ExecuteNonQuery
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(17, 6).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(7, 10).Text) & ", " & Val(TxtAmt.Text) & ", " & Val(TxtAmt.Text) & "]"
                ' For a member, a second row reverses the pair used earlier, debiting (4,10) and
                ' crediting (3,10) for the cash amount. For example, a member paying 500 on a 1130
                ' bill has 1130 posted one way and 500 posted back.
                If membfound = True Then
                    Dim cmd11 As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(4, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 10).Text) & ", 'नगद आम्दानी विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TxtAmt.Text) & ", " & Val(TxtAmt.Text) & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
                    cmd11.Parameters.AddWithValue("@DebNote", PrdDesc & " विक्री")
                    cmd11.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    cmd11.Parameters.AddWithValue("@MemName", cmbFullName.Text)
                    cmd11.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    cmd11.Transaction = Trans
                    Dim cmdrecok11 As Integer = cmd11.ExecuteNonQuery
                    logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & "," & Val(MuliFormNep.MainGrid.Cell(4, 10).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 10).Text) & ", " & Val(TxtAmt.Text) & ", " & Val(TxtAmt.Text) & "]"
                End If
            End If

        End If


        ' The block runs when either the row-70 discount or TxtTotDiscAmt is positive. The amount
        ' itself comes from Bill_Disc() plus the row-70 discount, not from TxtTotDiscAmt.
        If Val(TheGrid.Cell(70, 9).Text) > 0 Or Val(TxtTotDiscAmt.Text) > 0 Then

            Dim MyDiscAmt As Double

            ' For example, Bill_Disc() of 20 with a row discount of 50 gives MyDiscAmt 70.
            MyDiscAmt = Bill_Disc() + Val(TheGrid.Cell(70, 9).Text)

            Dim MyDebLedgCode As Double = 0
            Dim MyCrdLedgCode As Double = 0
            Dim MyCrdAmtRs As Double = 0

            ' Only members get ledger codes and a credit amount. For non-members all three stay 0,
            ' so the rows below carry 0 in those places.
            If membfound = True Then
                MyDebLedgCode = Val(MuliFormNep.MainGrid.Cell(3, 10).Text)
                MyCrdLedgCode = Val(MuliFormNep.MainGrid.Cell(4, 10).Text)
                MyCrdAmtRs = MyDiscAmt
            Else
                MyDebLedgCode = 0
                MyCrdLedgCode = 0
                MyCrdAmtRs = 0
            End If

            ' Debit ledger is MainGrid (8,10) for MyDiscAmt. The CrdledgCode column receives
            ' MyDebLedgCode and CrdAmtRs receives MyCrdAmtRs. With 70 as the discount, a member
            ' gets 70 and 70, and a non-member gets 70 and 0.
            Dim cmdDisc As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdledgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(8, 10).Text) & ", " & MyDebLedgCode & ", 'छुट दिएको विल नं. " & Val(txtBillNo.Text) & " लाई', " & MyDiscAmt & ", " & MyCrdAmtRs & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
            cmdDisc.Parameters.AddWithValue("@DebNote", PrdDesc & " विक्रीमा छुट")
            cmdDisc.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            cmdDisc.Parameters.AddWithValue("@MemName", cmbFullName.Text)
            cmdDisc.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            cmdDisc.Transaction = Trans
            Dim cmdDiscResult As Integer = cmdDisc.ExecuteNonQuery
            logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & "," & Val(MuliFormNep.MainGrid.Cell(8, 10).Text) & ", " & MyDebLedgCode & ", " & MyDiscAmt & ", " & MyCrdAmtRs & "]"

            ' The second discount row puts MyCrdLedgCode and MyCrdAmtRs on the debit side and
            ' (7,10) with MyDiscAmt on the credit side. A non-member with a discount of 70
            ' therefore gets debit 0 and credit 70.
            Dim cmdPLAcctDb As MySqlCommand = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, CrdledgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (12, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", @TheDate, " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & MyCrdLedgCode & ", " & Val(MuliFormNep.MainGrid.Cell(7, 10).Text) & ", 'छुट दिएको विल नं. " & Val(txtBillNo.Text) & " लाई', " & MyCrdAmtRs & ", " & MyDiscAmt & ", @DebNote, @MemName, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", @EntryBy, '-')", BimConn)
            cmdPLAcctDb.Parameters.AddWithValue("@DebNote", PrdDesc & " विक्रीमा छुट")
            cmdPLAcctDb.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            cmdPLAcctDb.Parameters.AddWithValue("@MemName", cmbFullName.Text)
            cmdPLAcctDb.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            cmdPLAcctDb.Transaction = Trans
            Dim cmdPLAcctDbResult As Integer = cmdPLAcctDb.ExecuteNonQuery
            logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & "," & MyCrdLedgCode & ", " & Val(MuliFormNep.MainGrid.Cell(7, 10).Text) & ", " & MyCrdAmtRs & ", " & MyDiscAmt & "]"


        End If

            ' All tblsales and mainledger inserts become visible together only at this commit.
            Trans.Commit()
        Catch
            ' A bare Catch catches any exception, undoes every insert made on Trans, then rethrows
            ' the original exception to the caller.
            Trans.Rollback()
            Throw
        End Try

        ' Reached only after a commit, so the log records only bills that were actually saved.
        MoreJOBs.Write_Logs(logmsg)
        ' This clears only the local alias. BimGrid and its contents are unchanged.
        TheGrid = Nothing

        MsgBox("यो विक्री विल सफलतापुर्वक मुलखातामा पोष्ट भयो ।")
        ' The connection is closed here whether or not it was open on entry.
        BimConn.Close()

    End Sub
End Class
