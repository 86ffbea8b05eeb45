' Closes the business day. On load it opens a connection, copies the last and current day-end
' dates from the main form's grid, and disables closing if any repayment failures are recorded for
' the current date. After a yes/no confirmation, the closing button runs EOD_Today on the
' connection opened at load.
Imports System.Windows.Forms
Imports MySqlConnector
Imports FlexCell.Grid
Public Class FrmDayEndEng
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    Private Sub FrmDayEnd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            TxtLastDE.Text = MuliFormNep.MainGrid.Cell(29, 2).Text
            TxtDE.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            ' Loans whose repayment schedule failed today are listed in FrmPBUpdates (column 4 the
            ' type, 5 the account); its ButtPost enables closing again.
            Dim PbCmd As New MySqlCommand("SELECT * FROM paybackfail WHERE TheDate = @TheDate", BimConn)
            PbCmd.Parameters.AddWithValue("@TheDate", TxtDE.Text)
            Dim PbTbl As New DataTable
            Dim PbAdptr As New MySqlDataAdapter(PbCmd)
            PbAdptr.Fill(PbTbl)
            If PbTbl.Rows.Count > 0 Then
                ' This check runs only once, at load.
                ButtClosing.Enabled = False
                FrmPBUpdates.BimGrid.DataSource = PbTbl
                FrmPBUpdates.MdiParent = MuliFormNep
                ' Shown once this form is up, so that the list comes in front of it.
                BeginInvoke(New MethodInvoker(AddressOf FrmPBUpdates.Show))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' A failed open or query also keeps closing off, since EOD_Today needs BimConn open.
            ButtClosing.Enabled = False
        End Try
    End Sub
    Sub EOD_Today()
        ' Only rows with daystart 1 change, so a second run updates nothing. CloseBy takes the
        ' text of cell (20, 2) of the main grid.
        Dim MysqlQry As String = "UPDATE daystart Set daystart = 2, CloseBy = @CloseBy Where daystart = 1"
        Dim Cmnd As MySqlCommand = New MySqlCommand(MysqlQry, BimConn)
        Cmnd.Parameters.AddWithValue("@CloseBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        Cmnd.ExecuteNonQuery()

        ' With no WHERE clause, every voucherno row gets DayOpen 0. The two updates are not in a
        ' transaction, so the first can commit while this one fails.
        MysqlQry = "UPDATE voucherno Set DayOpen = 0"
        Cmnd = New MySqlCommand(MysqlQry, BimConn)
        Cmnd.ExecuteNonQuery()
    End Sub
    Private Sub ButtClosing_Click(sender As Object, e As EventArgs) Handles ButtClosing.Click
        Dim msg As Integer = MsgBox("Are you sure to day close?" & vbNewLine _
                                    & "Be sure all the transaction for today has been posted." & vbNewLine _
                                    & "And Soldavo is not running in any of the client(s) computer.", _
                                    MsgBoxStyle.YesNo)
        ' Any answer other than Yes leaves the data untouched.
        If msg = vbYes Then
            EOD_Today()
            MsgBox("Day close has been completed." & vbNewLine & "Shutdown this software please.")
        End If
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub
End Class
