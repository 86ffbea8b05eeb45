Imports Soldavo

Public Class FrmNewGroupEngTests
    <Fact>
    Public Sub A_group_is_added_and_listed_when_the_form_opens_again()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcNewMicroGrp.PerformClick()
        Dim Frm As FrmNewGroupEng = TestApp.Forms.FrmNewGroupEng
        Frm.TxtGIDNo.Text = "7" : Frm.TxtGName.Text = "Laligurans" : Frm.TxtGAdd.Text = "Dhading" : Frm.TxtGRep.Text = "Sita" : Frm.TxtGPhone.Text = "9800000000"
        Frm.ButtAddNew.PerformClick()
        TestApp.Answer = MsgBoxResult.No
        ' The second click meets a question that is answered No.
        Frm.ButtAddNew.PerformClick()
        Assert.Contains("New group has been created successfully.", TestApp.Messages)
        Frm.Close()
        Main.mcNewMicroGrp.PerformClick()
        With TestApp.Forms.FrmNewGroupEng.BimGrid
            ' After reopening, the grid lists the new group on row 5 with serial 1 and an empty
            ' last column.
            Assert.Equal({"1", "7", "Laligurans", "Dhading", "Sita", "9800000000", ""}, Enumerable.Range(1, 7).Select(Function(C) .Cell(5, C).Text).ToArray())
            Assert.Equal(7, .Rows)
        End With
    End Sub
End Class
