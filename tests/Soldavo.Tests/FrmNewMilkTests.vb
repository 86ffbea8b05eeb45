Imports System.Reflection
Imports Soldavo

Public Class FrmNewMilkTests
    ''' <summary>On the fresh database, member 101 exists.</summary>
    Private Function Open_Form() As FrmNewMilk
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम')")
        Main.mcMilkAcc.PerformClick()
        Return TestApp.Forms.FrmNewMilk
    End Function

    Private Sub Raise(ByVal Ctl As Control, ByVal Handler As String, ByVal Args As EventArgs)
        GetType(Control).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl, {Args})
    End Sub

    <Fact>
    Public Sub A_milk_type_is_added_its_rate_changed_and_deleted()
        Dim Frm As FrmNewMilk = Open_Form()
        Raise(Frm.Label5, "OnClick", EventArgs.Empty)
        Frm.TxtMilkSource.Text = "गाई"
        Frm.TxtMilkRate.Text = "60"
        ' The added type appears both in the list and in the milk type combo.
        Frm.BtnAddNewMilk.PerformClick()
        Assert.Equal("गाई", Frm.lstCurMilkTypes.Items(0))
        Assert.Equal(1, Frm.CmbMilkType.Items.Count)

        Frm.lstCurMilkTypes.SelectedIndex = 0
        ' Selecting a type loads its stored rate.
        Assert.Equal("60", Frm.TxtMilkRate.Text)
        Frm.TxtMilkRate.Text = "65"
        Frm.BtnUpdNewMilk.PerformClick()
        Assert.Equal(65.0, CDbl(TestApp.Scalar("SELECT MilkRate FROM milkcategory WHERE MilkSource = 'गाई'")))
        ' Updating the rate leaves one list entry, so the change does not add a duplicate type.
        Assert.Equal(1, Frm.lstCurMilkTypes.Items.Count)

        Frm.lstCurMilkTypes.SelectedIndex = 0
        Frm.BtnDelNewMilk.PerformClick()
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM milkcategory")))
        Assert.Equal(0, Frm.lstCurMilkTypes.Items.Count)
    End Sub

    <Fact>
    Public Sub A_milk_account_is_opened_for_a_member_and_found_again()
        Dim Frm As FrmNewMilk = Open_Form()
        Frm.TxtMembIDNo.Text = "101"
        Raise(Frm.TxtMembIDNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' The lookup proposes the member number as the milk account number.
        Assert.Equal("101", Frm.TxtIDNO.Text)
        Frm.TxtFatRate.Text = "12"
        Frm.ButtAddNew.PerformClick()
        ' The account is stored with AccType 0 under member 101 and account 101.
        Assert.Equal(12.0, CDbl(TestApp.Scalar("SELECT FatRate FROM infomilk WHERE MembIDNO = 101 AND IDNO = 101 AND AccType = 0")))
        Assert.Equal("101", Frm.BimGrid.Cell(2, 3).Text)

        ' The fat rate is cleared so that the grid click must reload 12 from the stored account.
        Frm.TxtFatRate.Clear()
        Frm.BimGrid.Cell(2, 3).SetFocus()
        Raise(Frm.BimGrid, "OnClick", EventArgs.Empty)
        Assert.Equal("12", Frm.TxtFatRate.Text)
        Assert.True(Frm.ButtUpdate.Enabled)
    End Sub

    <Fact>
    Public Sub A_member_number_that_does_not_exist_is_refused()
        Dim Frm As FrmNewMilk = Open_Form()
        Frm.TxtMembIDNo.Text = "999"
        Raise(Frm.TxtMembIDNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Frm.ButtAddNew.PerformClick()
        ' Member 999 does not exist, so add writes no infomilk row.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infomilk")))
    End Sub
End Class
