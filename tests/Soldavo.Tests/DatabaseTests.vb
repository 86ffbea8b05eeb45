Imports Soldavo

Public Class DatabaseTests
    <Fact>
    Public Sub The_structure_update_finds_the_fresh_database_whole_and_changes_nothing()
        TestApp.Start()
        ' Shape folds every column of the current schema into one sorted string of table.column,
        ' type, default (or '-') and position. The session limit is raised first so that
        ' GROUP_CONCAT does not cut a long schema short.
        Dim Shape As String = "SET SESSION group_concat_max_len = 1000000; SELECT GROUP_CONCAT(TABLE_NAME, '.', COLUMN_NAME, ' ', COLUMN_TYPE, ' ', IFNULL(COLUMN_DEFAULT, '-'), ' ', ORDINAL_POSITION ORDER BY TABLE_NAME, ORDINAL_POSITION SEPARATOR ';') FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE()"
        Dim Before As String = TestApp.Scalar(Shape).ToString
        Assert.Contains("milkcoll.MilkType", Before)
        DBupdate.Upd_DB_Structre()
        Assert.Equal(Before, TestApp.Scalar(Shape).ToString)
        ' No message may appear twice among those shown during start and update.
        Assert.Equal(TestApp.Messages.Count, TestApp.Messages.Distinct().Count())
    End Sub
End Class
