' Builds trial-balance reports in a FlexCell grid from MySQL ledger tables, using one connection
' opened when the form loads. Each report reloads a .flx template from the ReportEn folder and
' copies header text from cells of MuliFormNep.MainGrid. It then either rebuilds the work table
' waslat from mainledger and subledgers with INSERT ... SELECT statements, or queries mainledger
' directly. Readers fill grid rows from a fixed starting row and add each value into a totals row
' whose position comes from the template. The button handlers fix the order of calls: the template
' is loaded before rows are written, waslat is filled before it is read, and the debit side is
' drawn before the credit side checks against its total.
Imports FlexCell
Imports MySqlConnector
Public Class FrmTrialBalEng
    ''' <summary>
    ''' Opened once in the Load handler and shared by every command on this form, so each query
    ''' below relies on it still being open.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    Private Sub FrmTrialBal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string comes from MuliFormNep, so this form reads the same database as
        ' the rest of the program.
        BimConn = New MySqlConnection With {
            .ConnectionString = MuliFormNep.ConnStr
        }
        ' Any exception here, such as a failed open, is only reported in a message box, and the
        ' form still opens.
        Try
            BimConn.Open()
            ' The default period is copied from MainGrid before Report_Design runs, because
            ' Report_Design writes both date boxes into the report header.
            TxtStDate.Text = MuliFormNep.MainGrid.Cell(32, 2).Text
            TxtEnDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            Report_Design()
            ' Index 0 is the choice that adds no opening-entry condition in Prep_TBData.
            CmbFilter.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Order matters here. Report_Design reloads the template, wiping earlier rows and totals.
    ''' Prep_TBData then rebuilds waslat. The debit side is drawn before the credit side because the
    ''' credit side compares its total with the debit total in row 108.
    ''' </summary>
    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Report_Design()
        Prep_TBData()
        Sho_Debit_Side()
        Sho_Credit_Side()

    End Sub
    ''' <summary>
    ''' Reloading the template discards everything on the grid, so each report starts from the
    ''' template's own blank rows and empty totals.
    ''' </summary>
    Private Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportEn\TrialBalance.flx")
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            ' MainGrid cell (12, 8) supplies the text placed between the start and end dates.
            .Cell(5, 1).Text = TxtStDate.Text & MuliFormNep.MainGrid.Cell(12, 8).Text & TxtEnDate.Text
            .Cell(1, 1).Text = MuliFormNep.MainGrid.Cell(50, 3).Text
        End With
    End Sub
    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        With MuliFormNep.SVDlg
            ' The suggested file name comes from MainGrid cell (40, 2).
            .FileName = MuliFormNep.MainGrid.Cell(40, 2).Text
            Dim Res As DialogResult = .ShowDialog()
            ' A cancelled dialog or an empty name exports nothing.
            If Res = DialogResult.OK AndAlso .FileName <> "" Then
                ' ".xls" is appended unless the name returned by the dialog already ends in it.
                BimGrid.ExportToExcel(Xls_Name(.FileName), False, False)
                MsgBox("Report has been exported successfully." & vbCrLf & .FileName)
            End If
        End With
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        ' Previews whichever report is currently on the grid.
        BimGrid.PrintPreview()
    End Sub

    ''' <summary>
    ''' Rebuilds waslat so that summing DebAmount per title gives each debit-side account's net
    ''' balance over the chosen period, and summing CrdAmount gives each credit-side account's net
    ''' balance.
    ''' </summary>
    Sub Prep_TBData()
        Dim Ft As String
        Dim Bd As Integer
        Dim Ed As Integer

        ' The range is widened by one serial on each side, and BETWEEN is inclusive. For example,
        ' a start serial of 100 and an end serial of 130 give Bd 99 and Ed 131, matching serials
        ' 99 through 131.
        Bd = MoreJOBs.DateSN(TxtStDate.Text) - 1
        Ed = MoreJOBs.DateSN(TxtEnDate.Text) + 1

        ' waslat is emptied first; otherwise rows from the previous run would be summed again by
        ' the display queries.
        Dim Stm As String = "Delete From waslat"
        Dim Cmd As New MySqlCommand(Stm, BimConn)
        Cmd.ExecuteNonQuery()
        ' Index 0 leaves Ft as Nothing, which concatenates as an empty string, so no IsOpening
        ' condition is added. Index 1 keeps only rows with IsOpening = 1, and index 2 only rows
        ' with IsOpening = 0. The trailing AND joins the condition to the date test.
        If CmbFilter.SelectedIndex = 1 Then
            Ft = "(IsOpening = 1) AND "
        ElseIf CmbFilter.SelectedIndex = 2 Then
            Ft = "(IsOpening = 0) AND "
        End If
        ' Debit postings on codes 150 to 160 and 79 to 141 are summed per title as positive
        ' DebAmount.
        Stm = "INSERT INTO waslat (TitleNo, TitleText, DebAmount) SELECT mainledger.DebLedgCode, subledgers.TitleText, SUM(mainledger.DebAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE " & Ft & " (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) AND ((mainledger.DebLedgCode BetWeen 150 AND 160) OR (mainledger.DebLedgCode BetWeen 79 AND 141)) GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"
        Dim C2 As New MySqlCommand(Stm, BimConn)
        C2.ExecuteNonQuery()
        ' Credit postings on the same codes go into the same DebAmount column but negated. A title
        ' debited 500 and credited 200 thus gets rows of 500 and -200, which Sho_Debit_Side sums
        ' to 300.
        Stm = "INSERT INTO waslat (TitleNo, TitleText, DebAmount) SELECT mainledger.CrdLedgCode, subledgers.TitleText, -SUM(mainledger.CrdAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE " & Ft & " (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) AND ((mainledger.CrdLedgCode BetWeen 150 AND 160) OR (mainledger.CrdLedgCode BetWeen 79 AND 141)) GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"
        Dim C3 As New MySqlCommand(Stm, BimConn)
        C3.ExecuteNonQuery()
        ' Credit side: credit postings on codes 160 to 161 and 9 to 71 are summed as positive
        ' CrdAmount.
        Stm = "INSERT INTO waslat (TitleNo, TitleText, CrdAmount) SELECT mainledger.CrdLedgCode, subledgers.TitleText, SUM(mainledger.CrdAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE " & Ft & " (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) AND ((mainledger.CrdLedgCode BetWeen 160 AND 161) OR (mainledger.CrdLedgCode BetWeen 9 AND 71)) GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"
        Dim C4 As New MySqlCommand(Stm, BimConn)
        C4.ExecuteNonQuery()
        ' Debit postings on code 160 and codes 9 to 71 are negated into CrdAmount, netting against
        ' the credits above. Code 160 also lies in the debit range, so it can appear on both
        ' sides.
        Stm = "INSERT INTO waslat (TitleNo, TitleText, CrdAmount) SELECT mainledger.DebLedgCode, subledgers.TitleText, -SUM(mainledger.DebAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE " & Ft & " (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) AND ((mainledger.DebLedgCode BetWeen 160 AND 160) OR (mainledger.DebLedgCode BetWeen 9 AND 71)) GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"
        Dim C5 As New MySqlCommand(Stm, BimConn)
        C5.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Lists one row per debit-side title from waslat, starting at grid row 10, and writes the
    ''' grand total into row 108. Rows 10 to 107 leave room for 98 titles before the totals row is
    ''' reached.
    ''' </summary>
    Sub Sho_Debit_Side()
        Dim DbBal As Double
        Dim Rc As Long = 10
        Dim Cmd As New MySqlCommand("SELECT TitleText, SUM(DebAmount) AS DebitBal, TitleNo FROM waslat Where (TitleNo Between 150 AND 160) OR (TitleNo Between 79 AND 141) GROUP BY TitleNo, TitleText ORDER BY TitleNo", BimConn)
        Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
        While Rdr.Read
            With BimGrid
                ' Each new row takes row 10's height, so rows beyond the template's preset ones
                ' match the first data row.
                .Row(Rc).Height = .Row(10).Height
                ' Serial number: row 10 shows 1 and row 11 shows 2.
                .Cell(Rc, 1).Text = Rc - 9
                .Cell(Rc, 2).Text = " " & Rdr.Item(0)
                .Cell(Rc, 4).Text = Rdr.Item(1)
                .Cell(Rc, 6).Text = Rdr.Item(2)
                ' The total is rebuilt from the cell text with Val, so it adds the value as
                ' displayed in the grid.
                DbBal += Val(.Cell(Rc, 4).Text)
            End With
            Rc = Rc + 1
        End While
        Rdr.Close()
        BimGrid.Cell(108, 4).Text = DbBal
    End Sub
    ''' <summary>
    ''' Mirrors Sho_Debit_Side in columns 7 to 12, with the total in cell (108, 10). It runs after
    ''' the debit side because it checks its total against cell (108, 4).
    ''' </summary>
    Sub Sho_Credit_Side()
        Dim CrBal As Double
        Dim Rc As Long = 10
        Dim Cmd As New MySqlCommand("SELECT TitleText, SUM(CrdAmount) AS CreditBal, TitleNo FROM waslat Where (TitleNo Between 160 AND 161) OR (TitleNo Between 9 AND 71) GROUP BY TitleNo, TitleText ORDER BY TitleNo", BimConn)
        Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
        While Rdr.Read
            With BimGrid
                .Row(Rc).Height = .Row(10).Height
                .Cell(Rc, 7).Text = Rc - 9
                .Cell(Rc, 8).Text = " " & Rdr.Item(0)
                .Cell(Rc, 10).Text = Rdr.Item(1)
                .Cell(Rc, 12).Text = Rdr.Item(2)
                CrBal += Val(.Cell(Rc, 10).Text)
            End With
            Rc = Rc + 1
        End While
        Rdr.Close()

        With BimGrid
            .Cell(108, 10).Text = CrBal
            ' Unequal totals only raise a message showing both sums and debit minus credit; for
            ' example, 1000 and 950 give a difference of 50. The report is still shown.
            If Val(.Cell(108, 10).Text) <> Val(.Cell(108, 4).Text) Then
                MsgBox("This trial report is incorrect. " & vbNewLine & "Debit amount = " & Val(.Cell(108, 4).Text) & vbNewLine & "Credit amount = " & Val(.Cell(108, 10).Text) & vbNewLine & "Different = " & Val(.Cell(108, 4).Text) - Val(.Cell(108, 10).Text))
            End If
            ' The amount in words is taken from the debit total.
            .Cell(109, 1).Text = "In words : " & NumToText.AmountInWords(.Cell(108, 4).Text, Nothing, Nothing)
        End With
    End Sub

    ''' <summary>
    ''' Sums every cell in the current selection, column by column. Empty or non-numeric cells count
    ''' as 0 through Val but still add to Cnt. Selecting 10, 20 and a blank cell therefore gives a
    ''' total of 30, a count of 3 and an average of 10.
    ''' </summary>
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        Dim Tot As Double
        Dim Amt As Double
        Dim J As Long
        Dim I As Long
        Dim Cnt As Long
        With BimGrid
            For I = .Selection.FirstCol To .Selection.LastCol
                For J = .Selection.FirstRow To .Selection.LastRow
                    Tot += Val(.Cell(J, I).Text)
                    Cnt += 1
                    ' Amt is recomputed for each cell, so after the loops it holds the mean of all
                    ' selected cells.
                    Amt = Tot / Cnt
                Next
            Next
        End With
        ' MainGrid cells (4, 8), (5, 8) and (6, 8) supply the prefix text before the total, the
        ' average and the count. Both numbers are rounded to two decimals.
        MuliFormNep.LblJodJamma.Text = MuliFormNep.MainGrid.Cell(4, 8).Text & Math.Round(Tot, 2) & ", " & MuliFormNep.MainGrid.Cell(5, 8).Text & Math.Round(Amt, 2) & ", " & MuliFormNep.MainGrid.Cell(6, 8).Text & Cnt
    End Sub

    ''' <summary>
    ''' Builds a daily summary over all of mainledger, with no date filter. Each date gets one row
    ''' with its lowest and highest voucher number, entry count, debit and credit sums, and their
    ''' difference.
    ''' </summary>
    Sub Sho_Daily_Trial()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportEn\DailyTrial.flx")
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            .Cell(1, 1).Text = MuliFormNep.MainGrid.Cell(50, 3).Text

            Dim Rc As Long = 9
            ' Rows are grouped by both TheDate and TheDateSN and ordered by TheDateSN, so days
            ' appear in serial order.
            Dim Cmd As New MySqlCommand("SELECT TheDate, Min(voucherno) As MinVch, Max(voucherno) As MaxVch, Count(*), Sum(DebAmtRs) As DrAmt, Sum(CrdAmtRs) As CrAmt FROM mainledger Group By TheDate, TheDateSN Order By TheDateSN", BimConn)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            While Rdr.Read
                .Row(Rc).Height = .Row(9).Height
                .Cell(Rc, 1).Text = Rc - 8
                .Cell(Rc, 2).Text = Rdr.Item(0)
                .Cell(Rc, 3).Text = Rdr.Item(1)
                .Cell(Rc, 4).Text = Rdr.Item(2)
                .Cell(Rc, 5).Text = Rdr.Item(3)
                .Cell(Rc, 6).Text = Rdr.Item(4)
                .Cell(Rc, 7).Text = Rdr.Item(5)
                ' The difference is debit minus credit, and any non-zero day is highlighted red;
                ' for example, a 1200 debit and a 1150 credit give 50.
                .Cell(Rc, 8).Text = Val(.Cell(Rc, 6).Text) - Val(.Cell(Rc, 7).Text)
                If Val(.Cell(Rc, 8).Text) <> 0 Then .Cell(Rc, 8).BackColor = Color.Red
                ' Row 379 holds running totals, each added onto its current cell text. The
                ' template load above leaves these cells empty, which Val reads as 0. Data rows
                ' run from row 9 up to row 378, leaving room for 370 days.
                .Cell(379, 5).Text = Val(.Cell(379, 5).Text) + Val(.Cell(Rc, 5).Text)
                .Cell(379, 6).Text = Val(.Cell(379, 6).Text) + Val(.Cell(Rc, 6).Text)
                .Cell(379, 7).Text = Val(.Cell(379, 7).Text) + Val(.Cell(Rc, 7).Text)
                .Cell(379, 8).Text = Val(.Cell(379, 8).Text) + Val(.Cell(Rc, 8).Text)
                Rc = Rc + 1
            End While
            Rdr.Close()
        End With
    End Sub

    ''' <summary>
    ''' Trial_Full fills waslat before Sho_Details_Hisab reads its LastFyBal and amount columns.
    ''' </summary>
    Private Sub ButtDetail_Click(sender As Object, e As EventArgs) Handles ButtDetail.Click
        Trial_Full()
        Sho_Details_Hisab()
    End Sub

    Private Sub BtnDaily_Click(sender As Object, e As EventArgs) Handles BtnDaily.Click
        Sho_Daily_Trial()
    End Sub

    Sub Pratishat()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportEn\TrialBalPct.flx")
            .Cell(2, 4).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 4).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            .Cell(5, 4).Text = TxtStDate.Text & " - " & TxtEnDate.Text
            Dim I As Long = 10
            Dim J As Long = 10
            Dim DrSide As Double
            Dim CrSide As Double
            Dim Cmd As New MySqlCommand("Select TitleNo, TitleText, Sum(DebAmount) as DDAmt, Sum(DebCrAmt) as DCAmt, TitleNo, TitleText, Sum(CrdCrAmt) as CCAmt, Sum(CrdDrAmt) as CDAmt From waslat Group BY TitleNo, TitleText, TitleNo, TitleText Order By TitleNo, TitleNo", BimConn)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            While Rdr.Read
                If IsDBNull(Rdr.Item(4)) Then
                    'Sum of debit side.
                    .Row(I).Height = .Row(10).Height
                    .Cell(I, 1).Text = I - 9
                    .Cell(I, 2).Text = Rdr.Item(0)
                    .Cell(I, 3).Text = Rdr.Item(1)
                    .Cell(I, 5).Text = Rdr.Item(2)
                    .Cell(I, 6).Text = Rdr.Item(3)
                    .Cell(I, 7).Text = Val(.Cell(I, 5).Text - Val(.Cell(I, 6).Text))
                    .Cell(108, 5).Text = Val(.Cell(108, 5).Text) + Val(.Cell(I, 5).Text)
                    .Cell(108, 6).Text = Val(.Cell(108, 6).Text) + Val(.Cell(I, 6).Text)
                    .Cell(108, 7).Text = Val(.Cell(108, 5).Text) - Val(.Cell(108, 6).Text)
                    I += +1
                ElseIf IsDBNull(Rdr.Item(0)) Then
                    .Row(J).Height = .Row(10).Height
                    .Cell(J, 10).Text = J - 9
                    .Cell(J, 11).Text = Rdr.Item(4)
                    .Cell(J, 12).Text = Rdr.Item(5)
                    .Cell(J, 14).Text = Rdr.Item(6)
                    .Cell(J, 15).Text = Rdr.Item(7)
                    .Cell(J, 16).Text = Val(.Cell(J, 14).Text - Val(.Cell(J, 15).Text))
                    .Cell(108, 14).Text = Val(.Cell(108, 14).Text) + Val(.Cell(J, 14).Text)
                    .Cell(108, 15).Text = Val(.Cell(108, 15).Text) + Val(.Cell(J, 15).Text)
                    .Cell(108, 16).Text = Val(.Cell(108, 14).Text) - Val(.Cell(108, 15).Text)
                    J += +1
                End If
            End While
            Rdr.Close()
        End With
    End Sub

    ''' <summary>
    ''' Spul_DrCr loads the template and fills the debit and credit columns 4 and 5. Design_PctMode
    ''' derives balances and percentages from those cells, so the two calls cannot be swapped.
    ''' </summary>
    Private Sub ButtPct_Click(sender As Object, e As EventArgs) Handles ButtPct.Click
        Spul_DrCr()
        Design_PctMode()
    End Sub
    ''' <summary>
    ''' Writes group titles beside the amounts placed by Spul_DrCr and derives a signed balance in
    ''' column 6 and a percentage of the section total in column 7.
    ''' </summary>
    Sub Design_PctMode()
        With BimGrid
            Dim Cmd As New MySqlCommand("Select LedgCode, LedgTitle From subledggroup Order By LedgCode", BimConn)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            ' Titles are written from row 6 in LedgCode order, and the jumps below skip the
            ' section total rows and gap rows. This gives rows 6-14, 18-26, 30-34 and 38 onward.
            ' These match Spul_DrCr's rows for group n (n+5, n+8, n+11, n+14) only when LedgCode
            ' runs 1, 2, 3 and so on with no gaps.
            Dim R As Long = 6

            While Rdr.Read
                .Cell(R, 2).Text = Rdr.Item(1)
                Dim GrpNo As Long = CLng(Rdr.Item(0))
                ' And binds tighter than Or in VB, so this reads GrpNo < 10 Or (GrpNo > 18 And
                ' GrpNo < 24). Those groups take debit minus credit, and all others take credit
                ' minus debit.
                If GrpNo < 10 Or GrpNo > 18 And GrpNo < 24 Then 'passive group
                    .Cell(R, 6).Text = Val(.Cell(R, 4).Text) - Val(.Cell(R, 5).Text)
                Else 'active group
                    .Cell(R, 6).Text = Val(.Cell(R, 5).Text) - Val(.Cell(R, 4).Text)
                End If
                If R = 14 Then
                    R = 18
                ElseIf R = 26 Then
                    R = 30
                ElseIf R = 34 Then
                    R = 38
                Else
                    R = R + 1
                End If
            End While
            Rdr.Close()
            ' Section totals use the same sign rule: rows 15 and 35 take debit minus credit, and
            ' rows 27 and 43 take credit minus debit.
            .Cell(15, 6).Text = Val(.Cell(15, 4).Text) - Val(.Cell(15, 5).Text)
            .Cell(27, 6).Text = Val(.Cell(27, 5).Text) - Val(.Cell(27, 4).Text)
            .Cell(35, 6).Text = Val(.Cell(35, 4).Text) - Val(.Cell(35, 5).Text)
            .Cell(43, 6).Text = Val(.Cell(43, 5).Text) - Val(.Cell(43, 4).Text)

            ' Each row's share of its section total is given in percent, rounded to two places; a
            ' balance of 250 in a section totalling 1000 gives 25. A zero section total makes the
            ' Double division give infinity or NaN rather than raise an error.
            For R = 6 To 14
                .Cell(R, 7).Text = Math.Round(Val(.Cell(R, 6).Text) / Val(.Cell(15, 6).Text) * 100, 2) 'theke
            Next
            For R = 18 To 26
                .Cell(R, 7).Text = Math.Round(Val(.Cell(R, 6).Text) / Val(.Cell(27, 6).Text) * 100, 2) 'bahakh
            Next
            For R = 30 To 34
                .Cell(R, 7).Text = Math.Round(Val(.Cell(R, 6).Text) / Val(.Cell(35, 6).Text) * 100, 2) 'purji
            Next
            For R = 38 To 42
                .Cell(R, 7).Text = Math.Round(Val(.Cell(R, 6).Text) / Val(.Cell(43, 6).Text) * 100, 2) 'naka
            Next
        End With
    End Sub
    ''' <summary>
    ''' Loads the percentage template and sums debit postings, then credit postings, per subledger
    ''' group. Each group goes on a fixed row and is added into its section total.
    ''' </summary>
    Sub Spul_DrCr()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportEn\TrialBalPct.flx")
            .Cell(1, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            ' Only postings with TheDateSN above 0 and below 80000 are counted, and the date boxes
            ' are not used here.
            Dim Cmd As New MySqlCommand("SELECT subledgers.GrpCode, Sum(mainledger.DebAmtRs) AS DrAmt FROM mainledger INNER JOIN subledgers ON mainledger.DebLedgCode = subledgers.TitleNo WHERE (mainledger.TheDateSN > 0 And mainledger.TheDateSN <80000) GROUP BY subledgers.GrpCode ORDER BY subledgers.GrpCode", BimConn)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            While Rdr.Read
                ' The group number selects the row. Below 10 goes to n+5 (total in row 15), 10 to
                ' 18 to n+8 (row 27), 19 to 23 to n+11 (row 35), and above 23 to n+14 (row 43).
                ' Group 12, for example, lands in row 20 and is added into row 27.
                Dim GrpNo As Long = CLng(Val(Rdr.Item(0)))
                If GrpNo < 10 Then 'Agreements
                    .Cell(GrpNo + 5, 4).Text = Rdr.Item(1)
                    .Cell(15, 4).Text = Val(.Cell(15, 4).Text) + Val(.Cell(GrpNo + 5, 4).Text)
                ElseIf GrpNo > 9 And GrpNo < 19 Then 'Liabilities (passive group)
                    .Cell(GrpNo + 8, 4).Text = Rdr.Item(1)
                    .Cell(27, 4).Text = Val(.Cell(27, 4).Text) + Val(.Cell(GrpNo + 8, 4).Text)
                ElseIf GrpNo > 18 And GrpNo < 24 Then 'Assets (active group)
                    .Cell(GrpNo + 11, 4).Text = Rdr.Item(1)
                    .Cell(35, 4).Text = Val(.Cell(35, 4).Text) + Val(.Cell(GrpNo + 11, 4).Text)
                ElseIf GrpNo > 23 Then 'expense
                    .Cell(GrpNo + 14, 4).Text = Rdr.Item(1)
                    .Cell(43, 4).Text = Val(.Cell(43, 4).Text) + Val(.Cell(GrpNo + 14, 4).Text)
                End If
            End While
            ' The first reader is closed before the second command runs, because a MySQL
            ' connection serves only one open reader at a time.
            Rdr.Close()
            ' The same mapping is applied to credit postings, written into column 5.
            Cmd = New MySqlCommand("SELECT subledgers.GrpCode, Sum(mainledger.CrdAmtRs) AS DrAmt FROM mainledger INNER JOIN subledgers ON mainledger.CrdLedgCode = subledgers.TitleNo WHERE (mainledger.TheDateSN > 0 And mainledger.TheDateSN <80000) GROUP BY subledgers.GrpCode ORDER BY subledgers.GrpCode", BimConn)
            Dim Rdr1 As MySqlDataReader = Cmd.ExecuteReader
            While Rdr1.Read
                Dim GrpNo1 As Long = CLng(Val(Rdr1.Item(0)))
                If GrpNo1 < 10 Then 'Agreements
                    .Cell(GrpNo1 + 5, 5).Text = Rdr1.Item(1)
                    .Cell(15, 5).Text = Val(.Cell(15, 5).Text) + Val(.Cell(GrpNo1 + 5, 5).Text)
                ElseIf GrpNo1 > 9 And GrpNo1 < 19 Then 'Liabilities (passive group)
                    .Cell(GrpNo1 + 8, 5).Text = Rdr1.Item(1)
                    .Cell(27, 5).Text = Val(.Cell(27, 5).Text) + Val(.Cell(GrpNo1 + 8, 5).Text)
                ElseIf GrpNo1 > 18 And GrpNo1 < 24 Then 'Assets (active group)
                    .Cell(GrpNo1 + 11, 5).Text = Rdr1.Item(1)
                    .Cell(35, 5).Text = Val(.Cell(35, 5).Text) + Val(.Cell(GrpNo1 + 11, 5).Text)
                ElseIf GrpNo1 > 23 Then 'expense
                    .Cell(GrpNo1 + 14, 5).Text = Rdr1.Item(1)
                    .Cell(43, 5).Text = Val(.Cell(43, 5).Text) + Val(.Cell(GrpNo1 + 14, 5).Text)
                End If
            End While
            Rdr1.Close()
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds waslat for the detailed trial. Sums within the period stay positive in separate
    ''' DebAmount and CrdAmount columns, and sums from before the period go into CurDebAmt and
    ''' CurCrdAmt. Every row also copies the title's LastFyBal from subledgers.
    ''' </summary>
    Sub Trial_Full()
        Dim Bd As Integer
        Dim Ed As Integer

        ' The period uses the same widened range as Prep_TBData, and the earlier-movement queries
        ' below use TheDateSN < Bd. With a start serial of 100, the period covers 99 onward and
        ' the earlier part covers everything below 99, with no overlap.
        Bd = MoreJOBs.DateSN(TxtStDate.Text) - 1
        Ed = MoreJOBs.DateSN(TxtEnDate.Text) + 1

        Dim Stm As String = "Delete From waslat"
        Dim Cmd As New MySqlCommand(Stm, BimConn)
        Cmd.ExecuteNonQuery()

        ' Unlike Prep_TBData, none of these sums is negated: debit and credit stay in their own
        ' columns, and Sho_Details_Hisab nets them.
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, DebAmount) SELECT mainledger.DebLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.DebAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) AND ((mainledger.DebLedgCode BetWeen 150 AND 160) OR (mainledger.DebLedgCode BetWeen 79 AND 141)) GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"
        Dim C2 As New MySqlCommand(Stm, BimConn)
        C2.ExecuteNonQuery()
        'Passive : Loans
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, CrdAmount) SELECT mainledger.CrdLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.CrdAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) AND ((mainledger.CrdLedgCode BetWeen 150 AND 160) OR (mainledger.CrdLedgCode BetWeen 79 AND 141)) GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"
        Dim C3 As New MySqlCommand(Stm, BimConn)
        C3.ExecuteNonQuery()
        'Active
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, CrdAmount) SELECT mainledger.CrdLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.CrdAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) AND ((mainledger.CrdLedgCode BetWeen 160 AND 161) OR (mainledger.CrdLedgCode BetWeen 9 AND 71)) GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"
        Dim C4 As New MySqlCommand(Stm, BimConn)
        C4.ExecuteNonQuery()
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, DebAmount) SELECT mainledger.DebLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.DebAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN Between " & Bd & " AND " & Ed & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) AND ((mainledger.DebLedgCode BetWeen 160 AND 160) OR (mainledger.DebLedgCode BetWeen 9 AND 71)) GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"
        Dim C5 As New MySqlCommand(Stm, BimConn)
        C5.ExecuteNonQuery()
        'lastregular
        'Agreements
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, CurDebAmt) SELECT mainledger.DebLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.DebAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN < " & Bd & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) AND ((mainledger.DebLedgCode BetWeen 150 AND 160) OR (mainledger.DebLedgCode BetWeen 79 AND 141)) GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"
        ' The statement above and the three after it repeat the four period inserts for postings
        ' dated before Bd, filling CurDebAmt and CurCrdAmt instead.
        Dim C6 As New MySqlCommand(Stm, BimConn)
        C6.ExecuteNonQuery()
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, CurCrdAmt) SELECT mainledger.CrdLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.CrdAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN < " & Bd & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) AND ((mainledger.CrdLedgCode BetWeen 150 AND 160) OR (mainledger.CrdLedgCode BetWeen 79 AND 141)) GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"
        Dim C7 As New MySqlCommand(Stm, BimConn)
        C7.ExecuteNonQuery()
        'Passive 'Active
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, CurCrdAmt) SELECT mainledger.CrdLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.CrdAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN < " & Bd & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) AND ((mainledger.CrdLedgCode BetWeen 160 AND 161) OR (mainledger.CrdLedgCode BetWeen 9 AND 71)) GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"
        Dim C8 As New MySqlCommand(Stm, BimConn)
        C8.ExecuteNonQuery()
        Stm = "INSERT INTO waslat (TitleNo, TitleText, LastFyBal, CurDebAmt) SELECT mainledger.DebLedgCode, subledgers.TitleText, subledgers.LastFyBal, SUM(mainledger.DebAmtRs) AS EXPR1 FROM mainledger, subledgers WHERE (mainledger.TheDateSN < " & Bd & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) AND ((mainledger.DebLedgCode BetWeen 160 AND 160) OR (mainledger.DebLedgCode BetWeen 9 AND 71)) GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"
        Dim C9 As New MySqlCommand(Stm, BimConn)
        C9.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Lists each title with last year's balance, earlier movement, period debit and credit, period
    ''' movement and closing balance. The first section covers titles 80 to 159 from row 11, with
    ''' totals in row 200. The second covers titles below 80 or above 160 from row 204, with totals
    ''' in row 400. Title 160 matches neither filter.
    ''' </summary>
    Public Sub Sho_Details_Hisab()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportEn\TrialFull.flx")
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            .Cell(5, 3).Text = TxtStDate.Text & MuliFormNep.MainGrid.Cell(12, 8).Text & TxtEnDate.Text
            Dim Rc As Long = 11
            ' Avg(LastFyBal) is used because every waslat row for a title copies the same
            ' LastFyBal, so a sum would multiply it by the number of rows.
            Dim Cmd As New MySqlCommand("SELECT TitleNo, TitleText, Avg(LastFyBal) as LFB, Sum(CurDebAmt-CurCrdAmt) as CBal, Sum(DebAmount) as Dr, Sum(CrdAmount) as Cr FROM waslat Where TitleNo > 79 AND TitleNo < 160 Group By TitleNo, TitleText Order By TitleNo", BimConn)
            Dim Rdr As MySqlDataReader = Cmd.ExecuteReader
            While Rdr.Read
                .Row(Rc).Height = .Row(11).Height
                .Cell(Rc, 1).Text = Rc - 10
                .Cell(Rc, 2).Text = Rdr.Item(0)
                .Cell(Rc, 3).Text = Rdr.Item(1)
                .Cell(Rc, 4).Text = Rdr.Item(2)
                .Cell(Rc, 5).Text = Rdr.Item(3)
                .Cell(Rc, 6).Text = Rdr.Item(4)
                .Cell(Rc, 7).Text = Rdr.Item(5)
                ' Column 8 is the earlier balance plus period debit minus credit, and column 9
                ' adds last year's balance. With 500, 200, 300 and 100 in columns 4 to 7, they
                ' give 400 and 900.
                .Cell(Rc, 8).Text = Val(.Cell(Rc, 5).Text) + Val(.Cell(Rc, 6).Text) - Val(.Cell(Rc, 7).Text)
                .Cell(Rc, 9).Text = Val(.Cell(Rc, 4).Text) + Val(.Cell(Rc, 8).Text)
                ' Row 200 totals are added cell by cell onto the freshly loaded template, whose
                ' empty cells Val reads as 0.
                .Cell(200, 4).Text = Val(.Cell(200, 4).Text) + Val(.Cell(Rc, 4).Text)
                .Cell(200, 5).Text = Val(.Cell(200, 5).Text) + Val(.Cell(Rc, 5).Text)
                .Cell(200, 6).Text = Val(.Cell(200, 6).Text) + Val(.Cell(Rc, 6).Text)
                .Cell(200, 7).Text = Val(.Cell(200, 7).Text) + Val(.Cell(Rc, 7).Text)
                .Cell(200, 8).Text = Val(.Cell(200, 8).Text) + Val(.Cell(Rc, 8).Text)
                .Cell(200, 9).Text = Val(.Cell(200, 9).Text) + Val(.Cell(Rc, 9).Text)
                Rc = Rc + 1
            End While
            Rdr.Close()
            ' The second section starts at the fixed row 204, so the first section fits in rows 11
            ' to 199 before its totals row.
            Rc = 204
            ' Credit-nature titles reverse the signs, so the earlier balance is CurCrdAmt minus
            ' CurDebAmt.
            Cmd = New MySqlCommand("SELECT TitleNo, TitleText, Avg(LastFyBal) as LFB, Sum(CurCrdAmt-CurDebAmt) as CBal, Sum(DebAmount) as Dr, Sum(CrdAmount) as Cr FROM waslat Where TitleNo < 80 OR TitleNo > 160 Group By TitleNo, TitleText Order By TitleNo", BimConn)
            Dim Rdr1 As MySqlDataReader = Cmd.ExecuteReader

            While Rdr1.Read
                .Row(Rc).Height = .Row(11).Height
                .Cell(Rc, 1).Text = Rc - 203
                .Cell(Rc, 2).Text = Rdr1.Item(0)
                .Cell(Rc, 3).Text = Rdr1.Item(1)
                .Cell(Rc, 4).Text = Rdr1.Item(2)
                .Cell(Rc, 5).Text = Rdr1.Item(3)
                .Cell(Rc, 6).Text = Rdr1.Item(4)
                .Cell(Rc, 7).Text = Rdr1.Item(5)
                ' Here column 8 is the earlier balance plus credit minus debit, so a credit
                ' balance shows as positive.
                .Cell(Rc, 8).Text = Val(.Cell(Rc, 5).Text) + Val(.Cell(Rc, 7).Text) - Val(.Cell(Rc, 6).Text)
                .Cell(Rc, 9).Text = Val(.Cell(Rc, 4).Text) + Val(.Cell(Rc, 8).Text)
                .Cell(400, 4).Text = Val(.Cell(400, 4).Text) + Val(.Cell(Rc, 4).Text)
                .Cell(400, 5).Text = Val(.Cell(400, 5).Text) + Val(.Cell(Rc, 5).Text)
                .Cell(400, 6).Text = Val(.Cell(400, 6).Text) + Val(.Cell(Rc, 6).Text)
                .Cell(400, 7).Text = Val(.Cell(400, 7).Text) + Val(.Cell(Rc, 7).Text)
                .Cell(400, 8).Text = Val(.Cell(400, 8).Text) + Val(.Cell(Rc, 8).Text)
                .Cell(400, 9).Text = Val(.Cell(400, 9).Text) + Val(.Cell(Rc, 9).Text)

                Rc = Rc + 1
            End While
            Rdr1.Close()
        End With
    End Sub
End Class
