' Shows a day-by-day interest schedule for one account in a grid built from a report template,
' reading rows from either the intloan or intdeposit table. The form opens one MySQL connection on
' load, which both query methods reuse, and closes it when the form closes. The date range is
' seeded from cells of MuliFormNep's main grid. Clicking LblDupto runs the loan or deposit query,
' which fills rows from row 1 and writes column totals into row 367.
Imports MySqlConnector
Imports System.IO
Public Class FrmIntDaily

    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader

    Private Sub FrmIntDaily_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection stays open for the form's whole life; FrmIntDaily_Closed is the only
        ' place that closes it.
        BimConn = New MySqlConnection : BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open() ' Database Open
            ' Cells (32,2) and (30,2) of the main grid give the start and end dates that bound
            ' TheNepDate in both queries.
            TxtStDate.Text = MuliFormNep.MainGrid.Cell(32, 2).Text : TxtEnDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        Dim Total As Double
        Dim average As Double
        Dim r As Long, c As Long
        Dim celltot As Long
        With BimGrid
            ' Val turns blank or non-numeric text into 0, but such cells are still counted. For
            ' example, selecting 10, 20 and a blank cell gives total 30, count 3 and average 10.
            For c = .Selection.FirstCol To .Selection.LastCol
                For r = .Selection.FirstRow To .Selection.LastRow
                    Total += Val(.Cell(r, c).Text)
                    celltot = celltot + 1
                    ' The average is recomputed for each cell, so after the loops it equals Total
                    ' divided by celltot.
                    average = Total / celltot
                Next r
            Next c
        End With

        ' Each figure is put after a caption taken from main grid cells (4,8), (5,8) and (6,8).
        ' The total and average are rounded to two decimals.
        MuliFormNep.LblJodJamma.Text = MuliFormNep.MainGrid.Cell(4, 8).Text & Math.Round(Total, 2) & ", " & MuliFormNep.MainGrid.Cell(5, 8).Text & Math.Round(average, 2) & ", " & MuliFormNep.MainGrid.Cell(6, 8).Text & celltot
    End Sub
    Public Sub Get_Loan_Interest()
        Try
            Me.Width = 600
            Dim LastPaidRs As Double = Val(TxtLastPaid.Text)
            ' AccGroup and IDNO pass through Val, so only numbers are placed in the SQL text,
            ' while the dates are bound as parameters. Ordering by TheNepDate keeps grid rows in
            ' date order.
            Dim BimCmnd As MySqlCommand = New MySqlCommand("SELECT TheNepDate, BalanceRs, IntRate, IntAmt, PenalPrn, PenalInt FROM intloan Where (AccGroup = " & Val(TxtAccGroup.Text) & ") AND (IDNO = " & Val(TxtIDNO.Text) & ") AND (TheNepDate >=@StDate AND TheNepDate <=@EnDate) Order By TheNepDate", BimConn)
            BimCmnd.Parameters.AddWithValue("@StDate", TxtStDate.Text)
            BimCmnd.Parameters.AddWithValue("@EnDate", TxtEnDate.Text)
            Using BimRdr As MySqlDataReader = BimCmnd.ExecuteReader

            With BimGrid
                ' Loading the template resets the grid's layout and contents before the rows are
                ' written.
                .OpenFile(Application.StartupPath & "\ReportNp\IntDailyLoan.flx")
                ' The template's name is stored in main grid cell (40,2) for use elsewhere.
                MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
                Dim r As Long = 1
                Dim IntAmt As Double, PenalPrn As Double, PenalInt As Double
                While BimRdr.Read
                    .Cell(r, 1).Text = BimRdr(0).ToString
                    .Cell(r, 2).Text = BimRdr(1).ToString
                    .Cell(r, 3).Text = BimRdr(2).ToString
                    .Cell(r, 4).Text = BimRdr(3).ToString  ' Interest 
                    .Cell(r, 5).Text = BimRdr(4).ToString  ' PenalPrn 
                    .Cell(r, 6).Text = BimRdr(5).ToString  ' PenalInt 

                    ' The date cell turns red when LastPaidRs is greater than the number that
                    ' MoreJOBs.DateSN gives for that row's date.
                    If LastPaidRs > MoreJOBs.DateSN(.Cell(r, 1).Text) Then .Cell(r, 1).ForeColor = Color.Red
                    IntAmt += Val(.Cell(r, 4).Text)
                    PenalPrn += Val(.Cell(r, 5).Text)
                    PenalInt += Val(.Cell(r, 6).Text)
                    r += 1
                End While
                ' Row 367 holds the totals, below the data rows.
                .Cell(367, 4).Text = IntAmt
                .Cell(367, 5).Text = PenalPrn
                .Cell(367, 6).Text = PenalInt
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub Get_Deposit_Interest()
        Try
            Me.Width = 400
            With BimGrid
                Dim BimCmnd As MySqlCommand = New MySqlCommand("SELECT TheNepDate, BalanceRs, IntRate, IntAmt, PostCode FROM intdeposit Where (AccGroup = " & Val(TxtAccGroup.Text) & ") AND (IDNO = " & Val(TxtIDNO.Text) & ") AND (TheNepDate >=@StDate AND TheNepDate <=@EnDate) Order By TheNepDate", BimConn)
                BimCmnd.Parameters.AddWithValue("@StDate", TxtStDate.Text)
                BimCmnd.Parameters.AddWithValue("@EnDate", TxtEnDate.Text)
                Using BimRdr As MySqlDataReader = BimCmnd.ExecuteReader
                With BimGrid
                    .OpenFile(Application.StartupPath & "\ReportNp\IntDailySave.flx")
                    MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)

                    Dim r As Long = 1
                    Dim IntAmt As Double
                    Dim PostCode As Double
                    While BimRdr.Read
                        .Cell(r, 1).Text = BimRdr.Item(0) ' for Sorting Date
                        .Cell(r, 2).Text = BimRdr.Item(1)
                        .Cell(r, 3).Text = BimRdr.Item(2)
                        .Cell(r, 4).Text = BimRdr.Item(3)
                        IntAmt += Val(.Cell(r, 4).Text)
                        PostCode = Val(BimRdr.Item(4).ToString)
                        ' A PostCode of 1 colours all four cells of the row red.
                        If PostCode = 1 Then .Range(r, 1, r, 4).BackColor = Color.Red
                        r += 1
                    End While
                    .Cell(367, 4).Text = IntAmt
                    ' The grid is unlocked only while unused template rows from r through 366 are
                    ' deleted. For example, after 30 rows r is 31, so rows 31 to 366 are removed
                    ' and the totals row sits just below the data.
                    .Locked = False
                    .Range(r, 1, 366, 4).DeleteByRow()
                    .Locked = True

                End With
                End Using
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LblDupto_Click(sender As Object, e As EventArgs) Handles LblDupto.Click
        ' Any state other than RBLoan checked runs the deposit query.
        If RBLoan.Checked = True Then
            Get_Loan_Interest()
        Else
            Get_Deposit_Interest()
        End If
    End Sub

    Private Sub FrmIntDaily_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        BimConn.Close()
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub

End Class
