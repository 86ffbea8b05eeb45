Imports Soldavo

Public Class FrmPenalSettNepTests
    Private Function Open_Form() As FrmPenalSettNep
        TestApp.Start().mcPenalRate.PerformClick()
        Return TestApp.Forms.FrmPenalSettNep
    End Function

    <Fact>
    Public Sub A_penalty_rate_is_added_to_its_loan_type_and_changed_from_the_list()
        Dim Frm As FrmPenalSettNep = Open_Form()
        ' In these tests, combo index 1 is stored as pnttype 2 and index 2 as pnttype 3.
        Frm.cmbHarjana.SelectedIndex = 1
        Frm.txtStDay.Text = "1" : Frm.txtEnDay.Text = "30" : Frm.txtRate.Text = "2" : Frm.txtNote.Text = "एक महिना"
        Frm.ButtAddNew.PerformClick()
        ' The new range appears as grid row 3, with its four values in columns 1 to 4.
        Assert.Equal({"1", "30", "2", "एक महिना"}, Enumerable.Range(1, 4).Select(Function(C) Frm.BimGrid.Cell(3, C).Text).ToArray())
        ' Rows 0 to 2 come before the single data row 3, giving 4 rows.
        Assert.Equal(4, Frm.BimGrid.Rows)

        ' The rate box is cleared so that the grid click below has to refill it.
        Frm.txtRate.Clear()
        Frm.BimGrid.Cell(3, 2).SetFocus()
        ' OnClick is protected, so reflection raises it on the grid as a user click on the focused
        ' cell, which loads that row back into the boxes.
        Frm.BimGrid.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Frm.BimGrid, {EventArgs.Empty})
        Assert.Equal("2", Frm.txtRate.Text)
        Frm.txtEnDay.Text = "60" : Frm.txtRate.Text = "3"
        Frm.ButtUpdate.PerformClick()
        ' The update rewrote the existing row instead of adding a second one: the table holds just
        ' 1,60,3,2.
        Assert.Equal("1,60,3,2", TestApp.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(',', Exceeddays, dayupto, pntrate, pnttype)) FROM penaltylist"))
        Assert.Equal("60", Frm.BimGrid.Cell(3, 2).Text)
    End Sub

    <Fact>
    Public Sub The_overdue_interest_type_takes_one_fixed_range_only()
        Dim Frm As FrmPenalSettNep = Open_Form()
        Frm.cmbHarjana.SelectedIndex = 2
        ' This type has a fixed range, so its start day cannot be typed.
        Assert.False(Frm.txtStDay.Enabled)
        Frm.txtRate.Text = "5"
        Frm.ButtAddNew.PerformClick()
        ' The range is stored as 1 to 365 without being typed.
        Assert.Equal("1-365", TestApp.Scalar("SELECT CONCAT(Exceeddays, '-', dayupto) FROM penaltylist WHERE pnttype = 3"))
        ' Once this type has its range, Add New is disabled for it.
        Assert.False(Frm.ButtAddNew.Enabled)
    End Sub
End Class
