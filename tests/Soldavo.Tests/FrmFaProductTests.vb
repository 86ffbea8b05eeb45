Imports Soldavo

Public Class FrmFaProductTests
    <Fact>
    Public Sub An_asset_is_added_listed_and_edited_by_its_code()
        TestApp.Start().mcFixAset.PerformClick()
        Dim Frm As FrmFaProduct = TestApp.Forms.FrmFaProduct
        ' Only the fields filled here are needed to add an asset, and group index 3 is the one
        ' listed back.
        Frm.TxtItemName.Text = "कम्प्युटर" : Frm.CmbGroup.SelectedIndex = 3 : Frm.TxtUnit.Text = "थान"
        Frm.TxtLedgNo.Text = "130.01" : Frm.TxtFstPrice.Text = "80000" : Frm.TxtCurPrice.Text = "80000" : Frm.TxtDepRate.Text = "25"
        Frm.ButtPost.PerformClick()
        Frm.ButtShow.PerformClick()
        With Frm.BimGrid
            Assert.Equal(6, .Rows)
            ' Row 5 is the first asset: code 1, the working date from main grid cell (30, 2), then
            ' the entered fields in order.
            Assert.Equal({"1", TestApp.Forms.MuliFormNep.MainGrid.Cell(30, 2).Text, "1", "कम्प्युटर", Frm.CmbGroup.Items(3), "130.01", "थान", "80000", "80000", "25"},
                         Enumerable.Range(1, 10).Select(Function(C) .Cell(5, C).Text).ToArray())
        End With

        ' The update finds the asset by TxtCode, so only the current price in column 9 changes, to
        ' 60000.
        Frm.TxtCode.Text = "1" : Frm.TxtCurPrice.Text = "60000"
        Frm.ButtUpdate.PerformClick()
        Frm.ButtShow.PerformClick()
        Assert.Equal("60000", Frm.BimGrid.Cell(5, 9).Text)
        ' Answering No to posting the same fields again leaves faproducts with one asset.
        TestApp.Answer = MsgBoxResult.No
        Frm.ButtPost.PerformClick()
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM faproducts")))
    End Sub

    <Fact>
    Public Sub An_edit_changes_the_listed_date()
        TestApp.Start().mcFixAset.PerformClick()
        Dim Frm As FrmFaProduct = TestApp.Forms.FrmFaProduct
        Frm.TxtItemName.Text = "टेबल" : Frm.CmbGroup.SelectedIndex = 0
        Frm.ButtPost.PerformClick()
        Frm.TxtCode.Text = "1" : Frm.TxtDate.Text = "2081.03.15"
        Frm.ButtUpdate.PerformClick()
        Frm.ButtShow.PerformClick()
        ' The date edited through TxtCode 1 replaces the listed date in column 2.
        Assert.Equal("2081.03.15", Frm.BimGrid.Cell(5, 2).Text)
    End Sub
End Class
