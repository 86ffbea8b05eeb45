' Looks up rows of the mainledger table by transaction code, voucher number or date and shows them
' in a FlexCell grid with debit and credit totals, then lets the user edit, delete or bulk-change
' them. Report_Design reloads the grid template before each load. Load_Transaction and
' Filter_Transaction then fill rows from grid row 6 down, with a totals row under them. Each
' change routine first copies the affected mainledger rows into deletedtrans and passes every
' executed statement to Write_Logs. One connection, opened on form load and closed when the form
' closes, serves every query, while user rights and dates are read from cells of
' MuliFormNep.MainGrid.
Imports MySqlConnector

Public Class FrmEditTrans
    ''' <summary>
    ''' Opened in the load handler and reopened by each change routine if it is found closed.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader

    ''' <summary>
    ''' Question shown with Yes/No by ButtUpdate_Click; only a Yes answer runs Modi_Trans.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई साँच्चै नै यो कारोवार सच्याउन चाहनुहुन्छ ?"
    ''' <summary>
    ''' Holds each statement's CommandText just before it goes to Write_Logs, so the logged text
    ''' keeps its @ placeholders rather than the bound values.
    ''' </summary>
    Dim logmsg As String

    ''' <summary>
    ''' Button visibility comes from single characters of MainGrid cell (24,4): the third controls
    ''' ButtUpdate and the fourth controls the three delete and bulk-update buttons. Val of one
    ''' character is 0 for "0" or a non-digit, so with "1110" update is shown and the other three
    ''' are hidden. If anything throws, including the connection failing to open, only the message
    ''' is shown and the grid is left undrawn.
    ''' </summary>
    Private Sub FrmEditTrans_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Width = Screen.PrimaryScreen.Bounds.Width - 20
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            ' Default date comes from MainGrid cell (30,2), the same cell the change routines
            ' stamp into UpdtDate.
            TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            ButtUpdate.Visible = If(Val(Mid(MuliFormNep.MainGrid.Cell(24, 4).Text, 3, 1)) = 0, False, True)
            ButtDelete.Visible = If(Val(Mid(MuliFormNep.MainGrid.Cell(24, 4).Text, 4, 1)) = 0, False, True)
            BtnDelAll.Visible = If(Val(Mid(MuliFormNep.MainGrid.Cell(24, 4).Text, 4, 1)) = 0, False, True)
            BtnUpdAll.Visible = If(Val(Mid(MuliFormNep.MainGrid.Cell(24, 4).Text, 4, 1)) = 0, False, True)
            Report_Design()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs at the start of every load so the grid begins from the FullTransaction.flx template
    ''' under ReportNp. It records the template name in MainGrid cell (40,2), copies two header
    ''' texts from MainGrid and puts TxtDate into header cell (4,12).
    ''' </summary>
    Private Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNp\FullTransaction.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = IO.Path.GetFileNameWithoutExtension(.Filename)
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            .Cell(4, 12).Text = TxtDate.Text
            ' For any user other than "GSD", columns 15 to 17 (branch code, ledger number, opening
            ' flag in the loaders' layout) and 21 are locked. Modi_Trans writes columns 15 and 16
            ' back, so this keeps those values as loaded.
            If Not MuliFormNep.SupUser = "GSD" Then
                .Column(15).Locked = True
                .Column(16).Locked = True
                .Column(17).Locked = True
                .Column(21).Locked = True
            End If
        End With
    End Sub
    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    ''' <summary>
    ''' Loads the rows and hides the bulk-change panel.
    ''' </summary>
    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Call Load_Transaction()
        GrpBox.Visible = False
    End Sub
    Sub Load_Transaction()
        Report_Design()
        Dim SQLStr As String
        Dim LoanFlag As Boolean = False
        Dim RecRow As Long
        Dim Dr As Double = 0
        Dim Cr As Double = 0
        Dim SubCode As String

        ' Val reads non-numeric text as 0, so a box holding letters falls through to the next
        ' choice.
        If Val(TxtTC.Text) > 0 Then
            SubCode = " Where (TransCode = " & Val(TxtTC.Text) & ")"
        ElseIf Val(TxtVoucher.Text) > 0 Then
            SubCode = " Where (VoucherNo = " & Val(TxtVoucher.Text) & ")"
        Else
            SubCode = " Where (TheDate = @TheDate)"
        End If
        ' Data starts at grid row 6 and column 1 shows a serial number RecRow - 5, so the first
        ' record is numbered 1.
        RecRow = 6
        SQLStr = "SELECT TransCode, voucherno, MembIDNO, AccGroup, IDNO, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, BillNo, BrCode, LedgerNo, IsOpening, EntryBy, ModiBy, HwIp, TheDate, AccType FROM mainledger" & SubCode & " Order By TransCode"
        Dim BimReport As FlexCell.Grid

        BimReport = BimGrid
        Dim BimCmnd As New MySqlCommand(SQLStr, BimConn)
        BimCmnd.Parameters.AddWithValue("@TheDate", TxtDate.Text)
        Dim BimRdr As MySqlDataReader = BimCmnd.ExecuteReader
        Do While BimRdr.Read

            BimReport.Cell(RecRow, 1).Text = RecRow - 5
            BimReport.Cell(RecRow, 2).Text = BimRdr(0).ToString 'Trans.Code
            BimReport.Cell(RecRow, 3).Text = BimRdr(1).ToString 'voucher
            BimReport.Cell(RecRow, 4).Text = BimRdr(2).ToString 'Member
            BimReport.Cell(RecRow, 5).Text = BimRdr(3).ToString 'Account Group
            BimReport.Cell(RecRow, 6).Text = BimRdr(4).ToString 'ID No
            BimReport.Cell(RecRow, 7).Text = BimRdr(5).ToString 'Debit Ledger
            BimReport.Cell(RecRow, 8).Text = BimRdr(6).ToString 'Credit Ledger
            BimReport.Cell(RecRow, 9).Text = BimRdr(7).ToString 'Particular
            BimReport.Cell(RecRow, 10).Text = BimRdr(8).ToString 'Debit Amount
            BimReport.Cell(RecRow, 11).Text = BimRdr(9).ToString 'Credit Amount
            BimReport.Cell(RecRow, 12).Text = BimRdr(10).ToString 'Debit Note
            BimReport.Cell(RecRow, 13).Text = BimRdr(11).ToString 'Credit Note
            BimReport.Cell(RecRow, 14).Text = BimRdr(12).ToString 'Bill
            BimReport.Cell(RecRow, 15).Text = BimRdr(13).ToString 'Branch Code
            BimReport.Cell(RecRow, 16).Text = BimRdr(14).ToString 'Ledger No
            BimReport.Cell(RecRow, 17).Text = BimRdr(15).ToString 'Is Opening
            ' A single row with IsOpening 1 sets LoanFlag, which can later disable updating for
            ' the whole load.
            If Val(BimRdr(15).ToString) = 1 Then LoanFlag = True
            BimReport.Cell(RecRow, 18).Text = BimRdr(16).ToString 'Enter By
            BimReport.Cell(RecRow, 19).Text = BimRdr(17).ToString 'Modified By
            BimReport.Cell(RecRow, 20).Text = BimRdr(18).ToString 'HW - IP
            ' Header cell (4,12) is overwritten by each row's date, so after a code or voucher
            ' search it shows the date of the last row read.
            BimReport.Cell(4, 12).Text = BimRdr(19).ToString 'Date
            If Val(BimRdr(20).ToString) = 18 Then BimReport.Cell(RecRow, 9).Font = New Font("Arial", 10)
            ' Totals add Val of the displayed text, so a blank or non-numeric amount counts as 0.
            DR = DR + Val(BimReport.Cell(RecRow, 10).Text)
            CR = CR + Val(BimReport.Cell(RecRow, 11).Text)
            RecRow = RecRow + 1
        Loop
        BimRdr.Close()
        ' Three records fill rows 6 to 8; the totals go on row 9 and the grid is sized to 10 rows.
        BimReport.Rows = RecRow + 1
        BimReport.Cell(RecRow, 10).Text = DR
        BimReport.Cell(RecRow, 11).Text = CR
        BimReport = Nothing
        ' Updating is disabled when the override digit, the eighth character of MainGrid cell
        ' (26,2), is 0 or a non-digit and either DateSN of TxtDate is below MainGrid cell (31,2)
        ' or a loaded row is an opening entry. An override digit of 1 or more always leaves
        ' updating enabled.
        If ((DateSN(TxtDate.Text) < Val(MuliFormNep.MainGrid.Cell(31, 2).Text) And Val(Mid(MuliFormNep.MainGrid.Cell(26, 2).Text, 8, 1)) < 1) Or (LoanFlag = True And Val(Mid(MuliFormNep.MainGrid.Cell(26, 2).Text, 8, 1)) < 1)) Then
            ButtUpdate.Enabled = False
        Else
            ButtUpdate.Enabled = True
        End If
        ' Deleting a loaded row is held to the same limits as updating it.
        ButtDelete.Enabled = ButtUpdate.Enabled
        ' Unequal debit and credit totals turn ButtShow red; otherwise it takes ButtDelete's
        ' colour as its normal colour.
        If Not DR = Cr Then ButtShow.BackColor = Color.Red Else ButtShow.BackColor = ButtDelete.BackColor
    End Sub

    Private Sub ButtUpdate_Click(sender As Object, e As EventArgs) Handles ButtUpdate.Click
        Dim MyAns1 As Integer
        MyAns1 = MsgBox(MsgAddQ, MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If MyAns1 = vbYes Then Call Modi_Trans()
    End Sub
    ''' <summary>
    ''' Acts only on the grid's active row, keyed by the TransCode in column 2. Grid edits reach the
    ''' database only through this routine, one row at a time.
    ''' </summary>
    Sub Modi_Trans()
        Dim BimRpt As FlexCell.Grid
        Dim Repstr As String
        Dim Str As String
        Dim MyRow As Long
        BimRpt = BimGrid
        If (BimConn.State = ConnectionState.Closed) Then BimConn.Open()
        MyRow = BimRpt.ActiveCell.Row
        ' The archive copy runs before the UPDATE, so deletedtrans keeps the row's values from
        ' before the edit, stamped with the date in MainGrid cell (30,2).
        Str = "INSERT INTO deletedtrans (TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, UpdtDate) SELECT TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, @UpdtDate FROM mainledger Where TransCode = " & Val(BimRpt.Cell(MyRow, 2).Text)
        Dim UpdtCmnDe As New MySqlCommand(Str, BimConn)
        UpdtCmnDe.Parameters.AddWithValue("@UpdtDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        UpdtCmnDe.ExecuteNonQuery()

        logmsg = UpdtCmnDe.CommandText
        Write_Logs(logmsg)


        ' Writes back columns 4 to 8, 10 and 11 as numbers through Val, so a blank cell becomes 0.
        ' Text columns 9, 12 and 13 are bound as parameters, and columns 17 to 20 are not written.
        ' LIMIT 1 changes at most one row for the code.
        Repstr = "UPDATE mainledger SET MembIDNO = " & Val(BimRpt.Cell(MyRow, 4).Text) & ", AccGroup = " & Val(BimRpt.Cell(MyRow, 5).Text) & ", IDNO = " & Val(BimRpt.Cell(MyRow, 6).Text) & ", DebLedgCode = " & Val(BimRpt.Cell(MyRow, 7).Text) & ", CrdLedgCode = " & Val(BimRpt.Cell(MyRow, 8).Text) & ", Particular = @Particular, DebAmtRs = " & Val(BimRpt.Cell(MyRow, 10).Text) & ", CrdAmtRs = " & Val(BimRpt.Cell(MyRow, 11).Text) & ", DebNote = @DebNote, CrdNote = @CrdNote, BillNo = @BillNo, ModiBy = @ModiBy, LedgerNo = @LedgCode, BrCode = @BrCode Where TransCode = " & Val(BimRpt.Cell(MyRow, 2).Text) & " LIMIT 1"
        Dim SaveCmnd As New MySqlCommand(Repstr, BimConn)
        SaveCmnd.Parameters.AddWithValue("@Particular", BimRpt.Cell(MyRow, 9).Text)
        SaveCmnd.Parameters.AddWithValue("@DebNote", BimRpt.Cell(MyRow, 12).Text)
        SaveCmnd.Parameters.AddWithValue("@CrdNote", BimRpt.Cell(MyRow, 13).Text)
        SaveCmnd.Parameters.AddWithValue("@BillNo", Val(BimRpt.Cell(MyRow, 14).Text))
        ' ModiBy is taken from MainGrid cell (20,2).
        SaveCmnd.Parameters.AddWithValue("@ModiBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        SaveCmnd.Parameters.AddWithValue("@LedgCode", Val(BimRpt.Cell(MyRow, 16).Text))
        SaveCmnd.Parameters.AddWithValue("@BrCode", Val(BimRpt.Cell(MyRow, 15).Text))
        SaveCmnd.ExecuteNonQuery()

        logmsg = SaveCmnd.CommandText
        Write_Logs(logmsg)

        MsgBox("उक्त कारोवार सच्याउने कार्य सम्पन्न भयो ।")
        BimRpt = Nothing
    End Sub

    ''' <summary>
    ''' Clicking a row puts its TransCode into TxtTC, so the next load fetches only that
    ''' transaction.
    ''' </summary>
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        TxtTC.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 2).Text
    End Sub

    ''' <summary>
    ''' Clearing both code and voucher makes the next load select by date.
    ''' </summary>
    Private Sub TxtDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtTC.Text = ""
            TxtVoucher.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Editing the voucher disables updating until a new load decides it again.
    ''' </summary>
    Private Sub TxtVoucher_TextChanged(sender As Object, e As EventArgs) Handles TxtVoucher.TextChanged
        ButtUpdate.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens FrmSQLEng with a query for this voucher and runs it there; a voucher of 0 or
    ''' non-numeric text does nothing.
    ''' </summary>
    Private Sub TxtVoucher_DoubleClick(sender As Object, e As EventArgs) Handles TxtVoucher.DoubleClick
        If Val(TxtVoucher.Text) > 0 Then
            FrmSQLEng.MdiParent = MuliFormNep
            FrmSQLEng.Show()
            FrmSQLEng.TxtSQL.Text = "SELECT * FROM mainledger Where voucherno = " & Val(TxtVoucher.Text) & ""
            FrmSQLEng.Disply_Rec()
        End If
    End Sub

    ''' <summary>
    ''' Any key clears TxtTC so the voucher takes precedence, and Enter loads at once. Exceptions
    ''' are caught with no message, so a failed query here shows nothing.
    ''' </summary>
    Private Sub TxtVoucher_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtVoucher.KeyDown
        Try
            TxtTC.Text = ""


            If e.KeyCode = Keys.Enter Then
                Call Load_Transaction()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens FrmNepCal seeded with the current date and LblCode 8.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtDate.Text
        FrmNepCal.LblCode.Text = 8
        FrmNepCal.Show()
    End Sub

    ''' <summary>
    ''' Only data rows (row 6 on) react: a double-click in column 2 selects by transaction code and
    ''' one in column 3 selects by voucher, each clearing the other box; other columns do nothing.
    ''' </summary>
    Private Sub BimGrid_DoubleClick(Sender As Object, e As EventArgs) Handles BimGrid.DoubleClick
        Try
            Dim MyRow As Long = 0
            Dim MyCol As Long = 0

            With BimGrid
                MyRow = .ActiveCell.Row
                MyCol = .ActiveCell.Col
                If MyRow > 5 Then
                    If MyCol = 2 Then
                        TxtTC.Text = .ActiveCell.Text
                        TxtVoucher.Text = ""
                    ElseIf MyCol = 3 Then
                        TxtVoucher.Text = .ActiveCell.Text
                        TxtTC.Text = ""
                    End If
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes the connection shared by every query on the form.
    ''' </summary>
    Private Sub FrmEditTrans_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        BimConn.Close()
    End Sub

    ''' <summary>
    ''' Showing the bulk panel disables single-row update and delete; only Load_Transaction enables
    ''' them again.
    ''' </summary>
    Private Sub BtnMore_Click(sender As Object, e As EventArgs) Handles BtnMore.Click
        If GrpBox.Visible = True Then
            GrpBox.Visible = False
        Else
            GrpBox.Visible = True
            ButtDelete.Enabled = False
            ButtUpdate.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every key released in the date box clears both code and voucher, so after editing the date
    ''' the next load always goes by date.
    ''' </summary>
    Private Sub TxtDate_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtDate.KeyUp
        TxtVoucher.Text = ""
        TxtTC.Text = ""
    End Sub

    Private Sub ButtDelete_Click(sender As Object, e As EventArgs) Handles ButtDelete.Click
        Dim MyAns As Integer
        MyAns = MsgBox("तपाई यो कारोवार हटाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If MyAns = vbYes Then Call Dele_Trans()
    End Sub
    ''' <summary>
    ''' Archives the active row into deletedtrans with DeleteBy and UpdtDate, deletes that
    ''' mainledger row, then deletes one milkcoll row with the voucher number from column 3. The
    ''' statements run one after another with no transaction, so if a later one throws the earlier
    ''' ones stay applied. The grid is not reloaded and still shows the row.
    ''' </summary>
    Sub Dele_Trans()
        Dim BimRpt As FlexCell.Grid
        Dim Repstr As String
        Dim Str As String
        Dim MyRow As Long
        BimRpt = BimGrid
        If (BimConn.State = ConnectionState.Closed) Then BimConn.Open()
        MyRow = BimRpt.ActiveCell.Row
        Str = "INSERT INTO deletedtrans (TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, DeleteBy, UpdtDate) SELECT TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, @DeleteBy, @UpdtDate FROM mainledger Where TransCode = " & Val(BimRpt.Cell(MyRow, 2).Text)
        Dim UpdtCmnDe As New MySqlCommand(Str, BimConn)
        UpdtCmnDe.Parameters.AddWithValue("@DeleteBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        UpdtCmnDe.Parameters.AddWithValue("@UpdtDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        UpdtCmnDe.ExecuteNonQuery()

        logmsg = UpdtCmnDe.CommandText
        Write_Logs(logmsg)

        Repstr = "DELETE From mainledger Where TransCode = " & Val(BimRpt.Cell(MyRow, 2).Text) & " LIMIT 1"
        Dim SaveCmnd As New MySqlCommand(Repstr, BimConn)
        SaveCmnd.ExecuteNonQuery()

        logmsg = SaveCmnd.CommandText
        Write_Logs(logmsg)

        ' LIMIT 1 removes at most one milkcoll row, even when several share the voucher.
        Repstr = "DELETE From milkcoll Where VoucherNo = " & Val(BimRpt.Cell(MyRow, 3).Text) & " LIMIT 1"
        Dim SaveCmnd1 As New MySqlCommand(Repstr, BimConn)
        SaveCmnd1.ExecuteNonQuery()

        logmsg = SaveCmnd1.CommandText
        Write_Logs(logmsg)

        MsgBox("उक्त कारोवार हटाउने कार्य सम्पन्न भयो ।")

        BimRpt = Nothing
    End Sub

    ''' <summary>
    ''' CheckState converts to Boolean, so Unchecked (0) disables the box and any other state
    ''' enables it.
    ''' </summary>
    Private Sub ChkNewMiti_CheckedChanged(sender As Object, e As EventArgs) Handles ChkNewMiti.CheckedChanged
        TxtNewDate.Enabled = ChkNewMiti.CheckState
    End Sub

    Private Sub ChkNewBrCode_CheckedChanged(sender As Object, e As EventArgs) Handles ChkNewBrCode.CheckedChanged
        TxtNewBrCode.Enabled = ChkNewBrCode.CheckState
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub

    Private Sub BimGrid_KeyDown(Sender As Object, e As KeyEventArgs) Handles BimGrid.KeyDown
    End Sub

    ''' <summary>
    ''' Restores white on columns 1 to 20 of the row being left, but only while the active row is a
    ''' data row. With three records the grid has 10 rows, so rows 6 to 8 qualify and the totals row
    ''' 9 fails the test below Rows - 1.
    ''' </summary>
    Private Sub BimGrid_LeaveRow(Sender As Object, e As FlexCell.Grid.LeaveRowEventArgs) Handles BimGrid.LeaveRow

        With BimGrid
            If .ActiveCell.Row > 5 And .ActiveCell.Row < .Rows - 1 Then
                For i As Long = 1 To 20
                    .Cell(e.Row, i).BackColor = Color.White

                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same data-row test as LeaveRow, so the highlight never lands on the header or totals rows.
    ''' </summary>
    Private Sub BimGrid_EnterRow(Sender As Object, e As FlexCell.Grid.EnterRowEventArgs) Handles BimGrid.EnterRow

        With BimGrid
            If .ActiveCell.Row > 5 And .ActiveCell.Row < .Rows - 1 Then
                For i As Long = 1 To 20
                    .Cell(.ActiveCell.Row, i).BackColor = Color.Aqua
                Next
            End If
        End With
    End Sub

    Private Sub BtnFilter_Click(sender As Object, e As EventArgs) Handles BtnFilter.Click
        Call Filter_Transaction()
    End Sub
    ''' <summary>
    ''' Loads the rows on TxtDate whose TransCode lies in the inclusive From to End range, e.g. 100
    ''' to 105, using the same columns and totals row as Load_Transaction. It neither sets the
    ''' update rules nor recolours ButtShow. Errors are shown as a message.
    ''' </summary>
    Sub Filter_Transaction()
        Report_Design()
        Try
            Dim SQLStr As String
            Dim RecRow As Long = 6
            Dim DrTotal As Double = 0
            Dim CrTotal As Double = 0
            With BimGrid
                SQLStr = "SELECT TransCode, voucherno, MembIDNO, AccGroup, IDNO, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, BillNo, BrCode, LedgerNo, IsOpening, EntryBy, ModiBy, HwIp, TheDate FROM mainledger Where (TheDate = @TheDate) AND (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") Order By TransCode"
                Dim GetCmnd As New MySqlCommand(SQLStr, BimConn)
                GetCmnd.Parameters.AddWithValue("@TheDate", TxtDate.Text)
                Using DetRdr As MySqlDataReader = GetCmnd.ExecuteReader()
                Do While DetRdr.Read()
                    .Cell(RecRow, 1).Text = RecRow - 5
                    .Cell(RecRow, 2).Text = DetRdr(0).ToString 'Trans.Code
                    .Cell(RecRow, 3).Text = DetRdr(1).ToString 'voucher
                    .Cell(RecRow, 4).Text = DetRdr(2).ToString 'Member
                    .Cell(RecRow, 5).Text = DetRdr(3).ToString 'Account Group
                    .Cell(RecRow, 6).Text = DetRdr(4).ToString 'ID No
                    .Cell(RecRow, 7).Text = DetRdr(5).ToString 'Debit Ledger
                    .Cell(RecRow, 8).Text = DetRdr(6).ToString 'Credit Ledger
                    .Cell(RecRow, 9).Text = DetRdr(7).ToString 'Particular
                    .Cell(RecRow, 10).Text = DetRdr(8).ToString 'Debit Amount
                    .Cell(RecRow, 11).Text = DetRdr(9).ToString 'Credit Amount
                    .Cell(RecRow, 12).Text = DetRdr(10).ToString 'Debit Note
                    .Cell(RecRow, 13).Text = DetRdr(11).ToString 'Credit Note
                    .Cell(RecRow, 14).Text = DetRdr(12).ToString 'Bill
                    .Cell(RecRow, 15).Text = DetRdr(13).ToString 'Branch Code
                    .Cell(RecRow, 16).Text = DetRdr(14).ToString 'Ledger No
                    .Cell(RecRow, 17).Text = DetRdr(15).ToString 'Is Opening
                    .Cell(RecRow, 18).Text = DetRdr(16).ToString 'Enter By
                    .Cell(RecRow, 19).Text = DetRdr(17).ToString 'Modified By
                    .Cell(RecRow, 20).Text = DetRdr(18).ToString 'HW - IP
                    ' Each row's date goes into TxtNewDate, so the new-date box starts from the
                    ' loaded date, the last row's if dates differ.
                    TxtNewDate.Text = DetRdr(19).ToString 'Date
                    DrTotal = DrTotal + Val(.Cell(RecRow, 10).Text)
                    CrTotal = CrTotal + Val(.Cell(RecRow, 11).Text)
                    RecRow = RecRow + 1
                Loop
                End Using
                .Rows = RecRow + 1
                .Cell(RecRow, 10).Text = DrTotal
                .Cell(RecRow, 11).Text = CrTotal
            End With
            ' Reached after any successful query, even one returning no rows.
            BtnDelAll.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BtnFrmClose_Click(sender As Object, e As EventArgs) Handles BtnFrmClose.Click
        GrpBox.Visible = False
    End Sub

    Private Sub BtnDelAll_Click(sender As Object, e As EventArgs) Handles BtnDelAll.Click
        Dim MyAns As Integer
        MyAns = MsgBox("तपाई यो सवै कारोवार हटाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If MyAns = vbYes Then Call Dele_All()
    End Sub
    ''' <summary>
    ''' Archives, then deletes, every mainledger row on TxtDate within the range. The range boxes
    ''' are read as they are now, not as they were when filtered, and if both are empty Val gives 0
    ''' to 0. Unlike Dele_Trans, milkcoll is left as it is.
    ''' </summary>
    Sub Dele_All()
        If (BimConn.State = ConnectionState.Closed) Then BimConn.Open()
        Dim Repstr As String
        Dim Str As String
        Str = "INSERT INTO deletedtrans (TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, DeleteBy, UpdtDate) SELECT TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, @DeleteBy, @UpdtDate FROM mainledger Where (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") AND (TheDate = @TheDate)"
        Dim UpdtCmnDe As New MySqlCommand(Str, BimConn)
        UpdtCmnDe.Parameters.AddWithValue("@DeleteBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        UpdtCmnDe.Parameters.AddWithValue("@UpdtDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        UpdtCmnDe.Parameters.AddWithValue("@TheDate", TxtDate.Text)
        UpdtCmnDe.ExecuteNonQuery()

        logmsg = UpdtCmnDe.CommandText
        Write_Logs(logmsg)

        Repstr = "DELETE From mainledger Where (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") AND (TheDate = @TheDate)"
        Dim SaveCmnd As New MySqlCommand(Repstr, BimConn)
        SaveCmnd.Parameters.AddWithValue("@TheDate", TxtDate.Text)
        SaveCmnd.ExecuteNonQuery()

        logmsg = SaveCmnd.CommandText
        Write_Logs(logmsg)

        MsgBox("उल्लेखित सवै कारोवार हटाउने कार्य सम्पन्न भयो ।")
    End Sub
    ''' <summary>
    ''' The two checkboxes choose the statement: both set date, TheDateSN and branch, one sets only
    ''' its own field, and neither leaves the string empty so nothing runs and no message appears.
    ''' Rows are matched by the same date and range as Dele_All, and are archived first with
    ''' DeleteBy set.
    ''' </summary>
    Sub Update_All()
        Dim Str As String
        If ChkNewMiti.Checked = True And ChkNewBrCode.Checked = True Then
            ' TheDateSN is computed from TxtNewDate through DateSN and placed in the SQL text,
            ' while the new date itself is bound as @NewDate.
            Str = "UPDATE mainledger SET TheDate = @NewDate, TheDateSN = " & DateSN(TxtNewDate.Text) & ", BrCode = " & Val(TxtNewBrCode.Text) & " Where (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") AND (TheDate = @TheDate)"
        ElseIf ChkNewMiti.Checked = True And ChkNewBrCode.Checked = False Then
            Str = "UPDATE mainledger SET TheDate = @NewDate, TheDateSN = " & DateSN(TxtNewDate.Text) & " Where (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") AND (TheDate = @TheDate)"
        ElseIf ChkNewMiti.Checked = False And ChkNewBrCode.Checked = True Then
            Str = "UPDATE mainledger SET BrCode = " & Val(TxtNewBrCode.Text) & " Where (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") AND (TheDate = @TheDate)"
        Else
            Str = ""
        End If
        If (BimConn.State = ConnectionState.Closed) Then BimConn.Open()
        If Not Str = "" Then
            Dim Repstr As String
            Repstr = "INSERT INTO deletedtrans (TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, DeleteBy, UpdtDate) SELECT TransCode, AccType, MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, LedgerNo, VoucherNo, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, NumCode, TxtCode, IsOpening, IntMiti, MissLoan, BrCode, EntryBy, ModiBy, @DeleteBy, @UpdtDate FROM mainledger Where (TransCode >= " & Val(TxtTrnFrm.Text) & ") AND (TransCode <= " & Val(TxtTrnEnd.Text) & ") AND (TheDate = @TheDate)"
            Dim UpdtCmnDe As New MySqlCommand(Repstr, BimConn)
            UpdtCmnDe.Parameters.AddWithValue("@DeleteBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            UpdtCmnDe.Parameters.AddWithValue("@UpdtDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            UpdtCmnDe.Parameters.AddWithValue("@TheDate", TxtDate.Text)
            UpdtCmnDe.ExecuteNonQuery()
            logmsg = UpdtCmnDe.CommandText
            Write_Logs(logmsg)
            Dim SaveCmnd As New MySqlCommand(Str, BimConn)
            ' @NewDate is bound even in the branch-only case, where the statement does not use it.
            SaveCmnd.Parameters.AddWithValue("@NewDate", TxtNewDate.Text)
            SaveCmnd.Parameters.AddWithValue("@TheDate", TxtDate.Text)
            SaveCmnd.ExecuteNonQuery()

            logmsg = SaveCmnd.CommandText
            Write_Logs(logmsg)
            MsgBox("उल्लेखित सवै कारोवारको मिति तोकिए बमोजिम सच्याउने कार्य सम्पन्न भयो ।")
        End If

    End Sub
    ''' <summary>
    ''' DateSN of TxtNewDate must exceed 6000 before the question is asked, even when only the
    ''' branch is being changed.
    ''' </summary>
    Private Sub BtnUpdAll_Click(sender As Object, e As EventArgs) Handles BtnUpdAll.Click
        If Not DateSN(TxtNewDate.Text) > 6000 Then
            MsgBox("कायम गर्न खोज्नुभएको मिति मिलेन ।")
            Exit Sub
        End If
        Dim MyAns As Integer
        MyAns = MsgBox("तपाई यो सवै कारोवारको मिति " & TxtNewDate.Text & " बनाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If MyAns = vbYes Then Call Update_All()

    End Sub

    ''' <summary>
    ''' Any key disables bulk update until Enter passes the checks in Btns_Enabled again.
    ''' </summary>
    Private Sub TxtNewDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNewDate.KeyDown
        Try
            BtnUpdAll.Enabled = False
            If e.KeyCode = Keys.Enter Then Call Btns_Enabled()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TxtNewBrCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNewBrCode.KeyDown
        Try
            BtnUpdAll.Enabled = False
            If e.KeyCode = Keys.Enter Then Call Btns_Enabled()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enables bulk update only when the new-date box is checked, its mask is complete, DateSN is
    ''' positive and the new branch is above 0, so a branch is needed even for a date-only change.
    ''' It never disables the button; its callers do that first.
    ''' </summary>
    Sub Btns_Enabled()
        If ChkNewMiti.Checked And TxtNewDate.MaskCompleted And DateSN(TxtNewDate.Text) > 0 And Val(TxtNewBrCode.Text) > 0 Then
            BtnUpdAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copying From into End makes a single code a one-item range, e.g. typing 120 sets both to
    ''' 120, so End must be edited after From.
    ''' </summary>
    Private Sub TxtTrnFrm_TextChanged(sender As Object, e As EventArgs) Handles TxtTrnFrm.TextChanged
        Try
            TxtTrnEnd.Text = TxtTrnFrm.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Enter selects the End text so that typing replaces it.
    ''' </summary>
    Private Sub TxtTrnFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtTrnFrm.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then TxtTrnEnd.SelectAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TxtTC_TextChanged(sender As Object, e As EventArgs) Handles TxtTC.TextChanged

    End Sub
End Class
