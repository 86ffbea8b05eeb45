Imports Soldavo

Public Class FrmUserSettingTests
    ''' <summary>
    ''' Opens the form from the menu and passes its check as admin.
    ''' </summary>
    Private Function Open_Checked(ByVal Main As MuliFormNep, ByVal Pass As String) As FrmUserSetting
        Main.mcUserSetting.PerformClick()
        Application.DoEvents()
        Dim Frm As FrmUserSetting = TestApp.Forms.FrmUserSetting
        ' The user is chosen by its text in the list, and txtXpass is then checked against that
        ' user. A wrong password leaves GrpUbox disabled, as the refusal test below shows.
        Frm.CmbUser.SelectedIndex = Frm.CmbUser.Items.IndexOf("admin")
        Frm.txtXpass.Text = Pass
        Frm.ButtCheck.PerformClick()
        Return Frm
    End Function

    <Fact>
    Public Sub A_new_user_signs_in_with_the_rights_ticked()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmUserSetting = Open_Checked(Main, "admin")
        Assert.True(Frm.GrpUbox.Enabled)
        ' Every right in GrpLevel is cleared first. The four ticked next then each land in a
        ' different rights string below.
        For Each Box As CheckBox In Frm.GrpLevel.Controls.OfType(Of CheckBox)()
            Box.Checked = False
        Next
        Frm.DepWdr.Checked = True : Frm.SetUser.Checked = True : Frm.SpcEditTrans.Checked = True : Frm.LonIntUpdate.Checked = True
        Frm.TxtUserName.Text = "ram"
        Frm.TxtPassword.Text = "ram123" : Frm.TxtRePw.Text = "ram123"
        Frm.ButtAddNew.PerformClick()

        ' Reselecting ram reads the stored rights back into the boxes, so the ticks show what was
        ' saved, not what was left on screen.
        Frm.CmbUser.SelectedIndex = Frm.CmbUser.Items.IndexOf("ram")
        Assert.True(Frm.DepWdr.Checked)
        Assert.False(Frm.DepAcc.Checked)

        ' After ram signs in, the settings grid holds one rights string per group, one character
        ' per box. For example, ticking SpcEditTrans makes the single 1 in row 26, and row 23
        ' stays all zeros because nothing there was ticked.
        Assert.True(Main.Sign_In("ram", "ram123"))
        Assert.Equal("ram", Main.MainGrid.Cell(20, 2).Text)
        Assert.Equal("0001000", Main.MainGrid.Cell(22, 2).Text)
        Assert.Equal("00000001", Main.MainGrid.Cell(27, 2).Text)
        Assert.Equal("00010", Main.MainGrid.Cell(26, 2).Text)
        Assert.Equal("00100", Main.MainGrid.Cell(24, 4).Text)
        Assert.Equal("00000", Main.MainGrid.Cell(23, 4).Text)
    End Sub

    <Fact>
    Public Sub A_right_no_user_can_set_is_not_passed_on_nor_taken_away()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmUserSetting = Open_Checked(Main, "admin")
        ' Admin's SpcDevlpr box shows ticked, yet the new user is stored as 11110. Updating admin
        ' still keeps 11111, so that fifth right is neither granted nor removed through the form.
        Assert.True(Frm.SpcDevlpr.Checked)
        Frm.TxtUserName.Text = "ram"
        Frm.TxtPassword.Text = "ram123" : Frm.TxtRePw.Text = "ram123"
        Frm.ButtAddNew.PerformClick()
        Assert.Equal("11110", TestApp.Scalar("SELECT SpcLevel FROM userlist WHERE UserName = 'ram'"))

        Frm.CmbUser.SelectedIndex = Frm.CmbUser.Items.IndexOf("admin")
        Frm.ButtUpdate.PerformClick()
        Assert.Equal("11111", TestApp.Scalar("SELECT SpcLevel FROM userlist WHERE UserName = 'admin'"))
    End Sub

    <Fact>
    Public Sub A_wrong_check_or_differing_passwords_are_refused()
        Dim Main As MuliFormNep = TestApp.Start()
        ' A wrong check password keeps the group disabled and ends with a message containing
        ' "भेटिएन".
        Dim Frm As FrmUserSetting = Open_Checked(Main, "wrong")
        Assert.False(Frm.GrpUbox.Enabled)
        Assert.Contains("भेटिएन", TestApp.Messages.Last())

        Frm.txtXpass.Text = "admin"
        Frm.ButtCheck.PerformClick()
        Frm.TxtUserName.Text = "sita"
        ' The two passwords differ only in the last digit. The add is refused, and userlist still
        ' holds just the seeded admin row.
        Frm.TxtPassword.Text = "sita123" : Frm.TxtRePw.Text = "sita124"
        Frm.ButtAddNew.PerformClick()
        Assert.Contains("मिलेन", TestApp.Messages.Last())
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM userlist")))
    End Sub
End Class
