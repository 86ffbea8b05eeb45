Imports Soldavo

Public Class DatabaseTests
    <Fact>
    Public Sub The_structure_update_runs_to_its_end_on_the_fresh_database()
        TestApp.Start()
        DBupdate.Upd_DB_Structre()
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'infoshare' AND COLUMN_NAME = 'CertNo'")))
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'milkcoll' AND COLUMN_NAME = 'MilkType'")))
        Assert.Equal(TestApp.Messages.Count, TestApp.Messages.Distinct().Count())
    End Sub
End Class
