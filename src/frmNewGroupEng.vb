' Shows every row of the infogroup table in a grid laid out from a template file, and lets the
' user insert a new group, print the grid or export it to Excel. The load handler opens one
' connection and keeps it in a field; the reload and insert routines reuse it, and it is disposed
' when the form closes. After a successful insert, the grid is filled again from the table.
' Clicking a data row copies its cells into the text boxes, so an existing row can be edited and
' then inserted. If the connection cannot be opened, a message is shown and the grid stays
' unfilled.
Imports MySqlConnector
Public Class FrmNewGroupEng
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader

    Private Sub FrmNewGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Lod_Groupz()
    End Sub

    Sub Lod_Groupz()
        ' Sorting by GroupID makes grid rows follow ID order.
        Dim Mycmd As New MySqlCommand("SELECT GroupID, GrpName, GrpAddress, GrpLeader, GrpPhone, GrpNote FROM infogroup Order By GroupID", BimConn)
        Dim MyReader As MySqlDataReader
        MyReader = Mycmd.ExecuteReader()
        ' Data starts at row 5, below the template's four header rows. Column 1 gets R - 4, so the
        ' first record is numbered 1.
        Dim R As Long = 5
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportEn\GroupList.flx")
            ' The two header cells are copied from cells (3,2) and (4,2) of the main form's grid.
            .Cell(1, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            While MyReader.Read
                .Cell(R, 1).Text = (R - 4)
                .Cell(R, 2).Text = MyReader.Item(0)
                .Cell(R, 3).Text = MyReader.Item(1)
                .Cell(R, 4).Text = MyReader.Item(2)
                .Cell(R, 5).Text = MyReader.Item(3)
                .Cell(R, 6).Text = MyReader.Item(4)
                .Cell(R, 7).Text = MyReader.Item(5)
                R = R + 1
                ' R already points at the next row to write, so the row count is kept one above
                ' it.
                .Rows = R + 1
            End While
        End With
        MyReader.Close()
    End Sub

    Sub Thap_Group()
        Dim Sql As String = "INSERT INTO infogroup (GroupID, GrpName, GrpAddress, GrpLeader, GrpPhone, GrpNote) VALUES (@GroupID, @GrpName, @GrpAddress, @GrpLeader, @GrpPhone, @GrpNote)"
        Dim Mycmd As New MySqlCommand(Sql, BimConn)
        ' Val reads leading digits only: "12ab" gives 12, and "ab" or an empty box gives 0.
        Mycmd.Parameters.AddWithValue("@GroupID", Val(TxtGIDNo.Text))
        Mycmd.Parameters.AddWithValue("@GrpName", TxtGName.Text)
        Mycmd.Parameters.AddWithValue("@GrpAddress", TxtGAdd.Text)
        Mycmd.Parameters.AddWithValue("@GrpLeader", TxtGRep.Text)
        Mycmd.Parameters.AddWithValue("@GrpPhone", TxtGPhone.Text)
        Mycmd.Parameters.AddWithValue("@GrpNote", TxtGNote.Text)
        Try
            Mycmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' On failure the method returns here, so no success message appears and the grid is
            ' not reloaded.
            Exit Sub
        End Try
        MsgBox("New group has been created successfully.")
        Lod_Groupz()
    End Sub
    Private Sub ButtAddNew_Click(sender As Object, e As EventArgs) Handles ButtAddNew.Click
        Dim Msg As Integer = MsgBox("Are you sure to add new group?", vbYesNo)
        If Msg = vbYes Then
            Thap_Group()
        End If
    End Sub
    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub
    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub
    Private Sub FrmNewGroup_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If BimConn IsNot Nothing Then BimConn.Dispose()
    End Sub
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        With BimGrid
            ' Rows 1 to 4 hold the template's header, so clicks there copy nothing.
            Dim R As Long = .ActiveCell.Row
            If R < 5 Then Exit Sub
            TxtGIDNo.Text = .Cell(R, 2).Text
            TxtGName.Text = .Cell(R, 3).Text
            TxtGAdd.Text = .Cell(R, 4).Text
            TxtGRep.Text = .Cell(R, 5).Text
            TxtGPhone.Text = .Cell(R, 6).Text
            TxtGNote.Text = .Cell(R, 7).Text
        End With
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        With MuliFormNep.SVDlg
            ' The suggested file name comes from cell (40,2) of the main form's grid.
            .FileName = MuliFormNep.MainGrid.Cell(40, 2).Text
            If .ShowDialog() = DialogResult.OK AndAlso .FileName <> "" Then
                ' ".xls" is appended unless the chosen name already ends in it.
                Me.BimGrid.ExportToExcel(Xls_Name(.FileName), False, False)
                MsgBox("Report has been exported successfully." & vbCrLf & .FileName)
            End If
        End With
    End Sub

End Class
