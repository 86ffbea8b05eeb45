Imports Soldavo

Public Class FrmSQLEngTests
    Private Function Open_Form() As FrmSQLEng
        TestApp.Start().mcSQL.PerformClick()
        Return TestApp.Forms.FrmSQLEng
    End Function

    <Fact>
    Public Sub A_query_shows_its_rows_and_a_table_its_columns()
        Dim Frm As FrmSQLEng = Open_Form()
        ' ButtTble fills CmbTable, and choosing a table writes a select for it into TxtSQL.
        Frm.ButtTble.PerformClick()
        Frm.CmbTable.SelectedItem = "branches"
        Assert.Equal("Select * From branches", Frm.TxtSQL.Text)
        Frm.ButtShow.PerformClick()
        With Frm.BimGrid
            ' Row 0 holds the column names and rows 1 and 2 the two branches, so the grid has 3
            ' rows.
            Assert.Equal({"brcode", "brname", "1", "प्रधान कार्यालय", "2", "शाखा कार्यालय"}, {.Cell(0, 1).Text, .Cell(0, 2).Text, .Cell(1, 1).Text, .Cell(1, 2).Text, .Cell(2, 1).Text, .Cell(2, 2).Text})
            Assert.Equal(3, .Rows)
            ' ButtStru reuses the same grid to list the table's columns under a ColumnName header.
            Frm.ButtStru.PerformClick()
            Assert.Equal({"ColumnName", "brcode", "brname"}, {.Cell(0, 1).Text, .Cell(1, 1).Text, .Cell(2, 1).Text})
        End With
    End Sub

    <Fact>
    Public Sub A_faulty_query_is_reported()
        Dim Frm As FrmSQLEng = Open_Form()
        Frm.TxtSQL.Text = "Select * From nosuchtable"
        Frm.ButtShow.PerformClick()
        ' The error appears as a single message that names the missing table.
        Assert.Single(TestApp.Messages, Function(M) M.Contains("nosuchtable"))
    End Sub
End Class
