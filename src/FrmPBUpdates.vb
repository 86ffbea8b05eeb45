' Clicking a grid row opens Frmpayback with the account type and ID taken from that row's columns
' 4 and 5, and records the row as reviewed. When enough distinct rows are reviewed, ButtPost is
' enabled, and pressing it shows a message and enables FrmDayEndEng's ButtClosing.
Imports MySqlConnector
Public Class FrmPBUpdates
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    Public Kntr As Long
    ''' <summary>
    ''' Row numbers are held as a set, so the count grows once per row.
    ''' </summary>
    Private ReviewedRows As New System.Collections.Generic.HashSet(Of Long)
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        With Frmpayback
            ' If column 4's text has no exact match in LstCrd, FindStringExact gives -1 and the
            ' combo is left with no selection.
            .CmbAccType.SelectedIndex = .LstCrd.FindStringExact(BimGrid.Cell(BimGrid.ActiveCell.Row, 4).Text)
            .TxtIDNO.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 5).Text
            .MdiParent = MuliFormNep
            .Show()
            ReviewedRows.Add(BimGrid.ActiveCell.Row)
            Kntr = ReviewedRows.Count
            ' Only the first click on each row counts; with Rows = 5 (a heading and four listed
            ' rows), the fourth distinct row enables the button.
            If Kntr >= (BimGrid.Rows - 1) Then
                ButtPost.Enabled = True
            End If
        End With
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        Try
            MsgBox("अभिलेख हटाउने कार्य सम्पन्न भयो अव दैनिक खातावन्दी गर्न सक्नुहुनेछ ।")
            FrmDayEndEng.ButtClosing.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmPBUpdates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub
End Class
