' Builds a monthly salary sheet in a grid loaded from a report template, fills it with active
' staff from MySQL, and posts its amounts to the mainledger table as rows that each carry a debit
' and a credit ledger code. The Load handler opens one connection that the staff query and every
' insert share. Report_Design reloads the template, then Show_Employee writes one row per employee
' from row 7, with running totals in row 100. Posting reads rows 7 to 99 of the same grid, so it
' sends whatever the grid holds when the button is pressed. Ledger codes, rates, dates and the
' user name all come from cells of MuliFormNep.MainGrid.
Imports MySqlConnector

Public Class FrmSalSheetEng
    ''' <summary>
    ''' Opened in the Load handler and then used by both Show_Employee and Post_Tranjeksan, which
    ''' rely on it being open.
    ''' </summary>
    Dim PrivivikConn As MySqlConnection
    Dim PrivivikCmnd As MySqlCommand
    Dim PrivivikRdr As MySqlDataReader

    Dim MsgAddQ As String = "Are you sure to post this transaction(s)?"
    Dim MsgAddA As String = "Transaction has been submitted."

    ''' <summary>
    ''' Prefix of the title in cell (4,3); Post_Tranjeksan reuses that title as the Particular of
    ''' each basic-amount entry.
    ''' </summary>
    Dim MsgSal As String = "Salary-Sheet for the month of "

    Private Sub FrmSalSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrivivikConn = New MySqlConnection
        PrivivikConn.ConnectionString = MuliFormNep.ConnStr
        ' If opening the connection fails, the message is shown and the form stays open with the
        ' connection closed.
        Try
            PrivivikConn.Open()

            Report_Design()
            ' Characters 5 and 6 of MainGrid cell (24,2) give the month number less one, so "03"
            ' selects index 2; Math.Abs turns "00" into 1. Text shorter than five characters
            ' yields "", which fails to convert and lands in the Catch.
            CmbMonth.SelectedIndex = Math.Abs(Mid(MuliFormNep.MainGrid.Cell(24, 2).Text, 5, 2) - 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        ' The template is reloaded first so that the data rows and the totals in row 100 start
        ' again from the file instead of adding onto the previous run.
        Report_Design()
        Show_Employee()
    End Sub

    Private Sub Report_Design()
        With PrivivikGrid
            ' Opening the file replaces the whole grid, including any rows and totals written
            ' earlier.
            .OpenFile(Application.StartupPath & "\ReportEn\SalarySheet.flx")
            ' Stored in MainGrid cell (40,2) so that ButtExport can offer it as the default file
            ' name.
            MuliFormNep.MainGrid.Cell(40, 2).Text = System.IO.Path.GetFileNameWithoutExtension(PrivivikGrid.Filename)

            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            ' The title takes the month selected when this runs, so changing CmbMonth updates the
            ' title only at the next Show, while the ledger notes read CmbMonth directly.
            .Cell(4, 3).Text = MsgSal & CmbMonth.Text
        End With
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Close()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Dim PrivivikSV = MuliFormNep.SVDlg
        ' The dialog belongs to MuliFormNep, so its settings are shared with other forms.
        PrivivikSV.FileName = MuliFormNep.MainGrid.Cell(40, 2).Text
        If PrivivikSV.ShowDialog() = DialogResult.OK AndAlso PrivivikSV.FileName <> "" Then
            ' ".xls" is appended unless the name the dialog returns already ends in it.
            PrivivikGrid.ExportToExcel(Xls_Name(PrivivikSV.FileName), False, False)
            MsgBox("Report has been exported successfully." & vbCrLf & PrivivikSV.FileName)
        End If
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        PrivivikGrid.PrintPreview()
    End Sub

    Sub Show_Employee()
        ' Employee rows start at 7. Posting reads rows 7 to 99 and row 100 holds the totals, so 93
        ' employees fill the available rows.
        Dim PrivivikCnt As Long = 7
        ' These locals hide the class fields of the same names.
        Dim PrivivikCmnd As MySqlCommand
        Dim PrivivikRdr As MySqlDataReader
        ' Lists only staff with accStat 0, joined to infomember for the name and ordered by
        ' BasicScale from highest to lowest.
        PrivivikCmnd = New MySqlCommand("Select infostaff.MembIDNO, infomember.FullName, infostaff.EmpPost, infostaff.EmpLevel, infostaff.BasicScale, infostaff.AllowRs, infostaff.PFAdd, infostaff.PFCut From infostaff, infomember Where (infostaff.accStat = 0) AND (infostaff.MembIDNO = infomember.MembIDNO) Order By infostaff.BasicScale Desc", PrivivikConn)
        PrivivikRdr = PrivivikCmnd.ExecuteReader
        Do While PrivivikRdr.Read
            With PrivivikGrid
                ' Each new row copies the height of row 7 and is made visible, so rows the
                ' template leaves hidden show only when filled.
                .Row(PrivivikCnt).Height = .Row(7).Height
                .Row(PrivivikCnt).Visible = True

                ' Serial number counted from 1, since row 7 is the first data row.
                .Cell(PrivivikCnt, 1).Text = PrivivikCnt - 6
                ' Reader columns 0 to 7 fill grid columns 2 to 9 in query order: ID, name, post,
                ' level, basic scale, allowance, PFAdd, PFCut.
                .Cell(PrivivikCnt, 2).Text = PrivivikRdr(0)
                .Cell(PrivivikCnt, 3).Text = PrivivikRdr(1)
                .Cell(PrivivikCnt, 4).Text = PrivivikRdr(2)
                .Cell(PrivivikCnt, 5).Text = PrivivikRdr(3)
                .Cell(PrivivikCnt, 6).Text = PrivivikRdr(4)
                .Cell(PrivivikCnt, 7).Text = PrivivikRdr(5)
                .Cell(PrivivikCnt, 8).Text = PrivivikRdr(6)
                .Cell(PrivivikCnt, 9).Text = PrivivikRdr(7)

                ' Column 10 applies the percentage rates in MainGrid cells (4,6), (5,6) and (6,6)
                ' to columns 6, 7 and 8. For example, basic 20000 at 1 with the other rates 0
                ' gives 200.
                .Cell(PrivivikCnt, 10).Text = Val(.Cell(PrivivikCnt, 6).Text) / 100 * Val(MuliFormNep.MainGrid.Cell(4, 6).Text) + Val(.Cell(PrivivikCnt, 7).Text) / 100 * Val(MuliFormNep.MainGrid.Cell(5, 6).Text) + Val(.Cell(PrivivikCnt, 8).Text) / 100 * Val(MuliFormNep.MainGrid.Cell(6, 6).Text)

                ' Net equals basic plus allowance minus PFCut and column 10; column 8 is neither
                ' added nor subtracted. For example, 20000 + 5000 - (2000 + 200) = 22800.
                .Cell(PrivivikCnt, 11).Text = Val(.Cell(PrivivikCnt, 6).Text) + Val(.Cell(PrivivikCnt, 7).Text) - (Val(.Cell(PrivivikCnt, 9).Text) + Val(.Cell(PrivivikCnt, 10).Text))

                ' Row 100 keeps a running sum per column, read back through Val, so blank template
                ' cells count as 0.
                .Cell(100, 6).Text = Val(.Cell(100, 6).Text) + Val(.Cell(PrivivikCnt, 6).Text)
                .Cell(100, 7).Text = Val(.Cell(100, 7).Text) + Val(.Cell(PrivivikCnt, 7).Text)
                .Cell(100, 8).Text = Val(.Cell(100, 8).Text) + Val(.Cell(PrivivikCnt, 8).Text)
                .Cell(100, 9).Text = Val(.Cell(100, 9).Text) + Val(.Cell(PrivivikCnt, 9).Text)
                .Cell(100, 10).Text = Val(.Cell(100, 10).Text) + Val(.Cell(PrivivikCnt, 10).Text)
                .Cell(100, 11).Text = Val(.Cell(100, 11).Text) + Val(.Cell(PrivivikCnt, 11).Text)

            End With
            PrivivikCnt = PrivivikCnt + 1
        Loop
        ' Closed here because the shared connection cannot run the posting inserts while a reader
        ' is still open on it.
        PrivivikRdr.Close()

    End Sub

    Private Sub PrivivikGrid_Click(Sender As Object, e As EventArgs) Handles PrivivikGrid.Click
        Dim PrivivikSum As Double, PrivivikAvg As Double, PrivivikX As Long, PrivivikY As Long, PrivivikCnt As Long

        With PrivivikGrid.Selection
            For PrivivikX = .FirstCol To .LastCol
                For PrivivikY = .FirstRow To .LastRow
                    ' Val turns non-numeric cells into 0, but they still count toward the average.
                    ' For example, "100", "200" and "abc" give a sum of 300, a count of 3 and an
                    ' average of 100.
                    PrivivikSum = PrivivikSum + Val(PrivivikGrid.Cell(PrivivikY, PrivivikX).Text)
                    PrivivikCnt = PrivivikCnt + 1
                    PrivivikAvg = PrivivikSum / PrivivikCnt
                Next
            Next
        End With

        ' Each figure is prefixed by a caption taken from MainGrid cells (4,8), (5,8) and (6,8).
        MuliFormNep.LblJodJamma.Text = MuliFormNep.MainGrid.Cell(4, 8).Text & Math.Round(PrivivikSum, 2) & ", " & MuliFormNep.MainGrid.Cell(5, 8).Text & Math.Round(PrivivikAvg, 2) & ", " & MuliFormNep.MainGrid.Cell(6, 8).Text & PrivivikCnt
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        ' Nothing is posted unless the user answers Yes.
        Dim MSG As Integer = MsgBox(MsgAddQ, vbYesNo)
        If MSG = vbYes Then Post_Tranjeksan()
    End Sub

    Sub Post_Tranjeksan()
        ' Every insert below reads lblLastVch after this call, so all entries of one posting share
        ' a voucher number.
        MuliFormNep.Get_New_Vch()
        Dim PrivivikCnt As Long = 7
        Dim PrivivikCmnd As MySqlCommand, PrivivikQuery As String
        ' Checks rows 7 through 99. Blank or hidden rows give Val 0 and fail every test below, so
        ' they produce no entries, and the totals row 100 is never posted.
        Do
            With PrivivikGrid
                ' The basic amount debits the ledger in MainGrid cell (3,12) and credits the one
                ' in cell (28,4), with the same figure in DebAmtRs and CrdAmtRs and BalAmtRs set
                ' to 0. Each insert is sent on its own, so if one throws, the entries already
                ' written stay in place.
                If Val(.Cell(PrivivikCnt, 6).Text) > 0 Then
                    PrivivikQuery = "INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, EntryBy, ModiBy) VALUES (" & Val(.Cell(PrivivikCnt, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 12).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(28, 4).Text) & ", @Particular, " & Val(.Cell(PrivivikCnt, 6).Text) & ", " & Val(.Cell(PrivivikCnt, 6).Text) & ", 0, @DebNote, @CrdNote, 0, 0, @EntryBy,'-')"
                    PrivivikCmnd = New MySqlCommand(PrivivikQuery, PrivivikConn)
                    PrivivikCmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@Particular", .Cell(4, 3).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@DebNote", .Cell(PrivivikCnt, 3).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@CrdNote", .Cell(6, 6).Text & ", " & CmbMonth.Text)
                    PrivivikCmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    PrivivikCmnd.ExecuteNonQuery()
                End If
                ' The allowance debits the ledger in cell (5,4) against cell (28,4), labelled with
                ' the row 6 heading of column 7 and the month.
                If Val(.Cell(PrivivikCnt, 7).Text) > 0 Then
                    PrivivikQuery = "INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, EntryBy, ModiBy) VALUES (" & Val(.Cell(PrivivikCnt, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(5, 4).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(28, 4).Text) & ", @Particular, " & Val(.Cell(PrivivikCnt, 7).Text) & ", " & Val(.Cell(PrivivikCnt, 7).Text) & ", 0, @DebNote, @CrdNote, 0, 0, @EntryBy,'-')"
                    PrivivikCmnd = New MySqlCommand(PrivivikQuery, PrivivikConn)
                    PrivivikCmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@Particular", .Cell(6, 7).Text & " [" & CmbMonth.Text & "]")
                    PrivivikCmnd.Parameters.AddWithValue("@DebNote", .Cell(PrivivikCnt, 3).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@CrdNote", .Cell(6, 7).Text & ", " & CmbMonth.Text)
                    PrivivikCmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    PrivivikCmnd.ExecuteNonQuery()
                End If
                ' PFAdd debits the ledger in cell (6,4) against cell (28,4).
                If Val(.Cell(PrivivikCnt, 8).Text) > 0 Then
                    PrivivikQuery = "INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, EntryBy, ModiBy) VALUES (" & Val(.Cell(PrivivikCnt, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 4).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(28, 4).Text) & ", @Particular, " & Val(.Cell(PrivivikCnt, 8).Text) & ", " & Val(.Cell(PrivivikCnt, 8).Text) & ", 0, @DebNote, @CrdNote, 0, 0, @EntryBy,'-')"
                    PrivivikCmnd = New MySqlCommand(PrivivikQuery, PrivivikConn)
                    PrivivikCmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@Particular", .Cell(6, 8).Text & " [" & CmbMonth.Text & "]")
                    PrivivikCmnd.Parameters.AddWithValue("@DebNote", .Cell(PrivivikCnt, 3).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@CrdNote", .Cell(6, 8).Text & ", " & CmbMonth.Text)
                    PrivivikCmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    PrivivikCmnd.ExecuteNonQuery()
                End If
                ' PFAdd plus PFCut goes in one entry that debits cell (28,4) and credits cell
                ' (7,4). For example, 2000 + 2000 posts 4000. The entry is made when the sum is
                ' above 0, even if one part is 0.
                If Val(.Cell(PrivivikCnt, 8).Text) + Val(.Cell(PrivivikCnt, 9).Text) > 0 Then
                    PrivivikQuery = "INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, EntryBy, ModiBy) VALUES (" & Val(.Cell(PrivivikCnt, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(28, 4).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(7, 4).Text) & ", @Particular, " & Val(.Cell(PrivivikCnt, 8).Text) + Val(.Cell(PrivivikCnt, 9).Text) & ", " & Val(.Cell(PrivivikCnt, 8).Text) + Val(.Cell(PrivivikCnt, 9).Text) & ", 0, @DebNote, @CrdNote, 0, 0, @EntryBy,'-')"
                    PrivivikCmnd = New MySqlCommand(PrivivikQuery, PrivivikConn)
                    PrivivikCmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@Particular", .Cell(6, 9).Text & " [" & CmbMonth.Text & "]")
                    PrivivikCmnd.Parameters.AddWithValue("@DebNote", .Cell(PrivivikCnt, 3).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@CrdNote", .Cell(6, 9).Text & ", " & CmbMonth.Text)
                    PrivivikCmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    PrivivikCmnd.ExecuteNonQuery()
                End If
                ' The column 10 amount also debits the ledger in cell (28,4), crediting the one in
                ' cell (16,12).
                If Val(.Cell(PrivivikCnt, 10).Text) > 0 Then
                    PrivivikQuery = "INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, EntryBy, ModiBy) VALUES (" & Val(.Cell(PrivivikCnt, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(28, 4).Text) & ", " & Val(MuliFormNep.MainGrid.Cell(16, 12).Text) & ", @Particular, " & Val(.Cell(PrivivikCnt, 10).Text) & ", " & Val(.Cell(PrivivikCnt, 10).Text) & ", 0, @DebNote, @CrdNote, 0, 0, @EntryBy,'-')"
                    PrivivikCmnd = New MySqlCommand(PrivivikQuery, PrivivikConn)
                    PrivivikCmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@Particular", .Cell(6, 10).Text & " [" & CmbMonth.Text & "]")
                    PrivivikCmnd.Parameters.AddWithValue("@DebNote", .Cell(PrivivikCnt, 3).Text)
                    PrivivikCmnd.Parameters.AddWithValue("@CrdNote", .Cell(6, 10).Text & ", " & CmbMonth.Text)
                    PrivivikCmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    PrivivikCmnd.ExecuteNonQuery()
                End If
            End With
            PrivivikCnt = PrivivikCnt + 1
        Loop Until PrivivikCnt > 99
        ' Shown after the loop ends, even when no row had an amount to post.
        MessageBox.Show(MsgAddA)
    End Sub
End Class
