Imports Soldavo

Public Class FrmRokkaTests
    ''' <summary>Member 101 with saving account 30.01-7 and share account 10.01-101; the hold form opened from
    ''' FrmDepWdw on the saving account chosen by name.</summary>
    Private Function Open_Form() As FrmRokka
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम')")
        TestApp.Scalar("INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, StatCode) VALUES (101, 30.01, 7, 0)")
        TestApp.Scalar("INSERT INTO infoshare (MembIDNO, AccGroup, IDNO, StatCode) VALUES (101, 10.01, 101, 0)")
        TestApp.Forms.MuliFormNep.mcDepWithdraw.PerformClick()
        Dim Dep As FrmDepWdw = TestApp.Forms.FrmDepWdw
        Dep.CmbNameList.SelectedIndex = Dep.CmbNameList.FindString("राम")
        Dep.ButtRokka.PerformClick()
        Return TestApp.Forms.FrmRokka
    End Function

    <Fact>
    Public Sub A_deposit_account_is_held_listed_and_released()
        TestApp.Start()
        Dim Frm As FrmRokka = Open_Form()
        ' The hold form arrives already carrying the member chosen in FrmDepWdw.
        Assert.Equal({"101", "राम"}, {Frm.TxtMembID.Text, Frm.CmbNameList.Text})
        Frm.TxtReson.Text = "ऋणको जमानी"
        Frm.ButtRokka.PerformClick()
        ' The hold is stored with date 2081.04.01, the saving account 30.01-7, the reason and user
        ' admin.
        Assert.Equal("2081.04.01|101|30.01|7|ऋणको जमानी|admin", TestApp.Scalar("SELECT CONCAT(TheDate, '|', MembIDNO, '|', AccGroup, '|', IDNO, '|', Reason, '|', EntryBy) FROM rokkalist"))

        Frm.ButtShow.PerformClick()
        Assert.Equal({"101", "30.01", "7", "राम"}, {Frm.BimGrid.Cell(3, 2).Text, Frm.BimGrid.Cell(3, 3).Text, Frm.BimGrid.Cell(3, 4).Text, Frm.BimGrid.Cell(3, 5).Text})
        ' One held account gives a single data row after the header rows, 4 rows in all.
        Assert.Equal(4, Frm.BimGrid.Rows)

        ' Selecting the listed row names the account that ButtFukuwa releases.
        FormDriver.Click_Cell(Frm.BimGrid, 3, 5)
        Frm.ButtFukuwa.PerformClick()
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM rokkalist")))
    End Sub

    <Fact>
    Public Sub An_unknown_share_account_cannot_be_held()
        TestApp.Start()
        Dim Frm As FrmRokka = Open_Form()
        ' Index 0 of each combo selects the share type 10.01.
        Frm.CmbFilter.SelectedIndex = 0
        Frm.CmbAccType.SelectedIndex = 0
        Assert.Equal("साधारण शेयर M 10.01", Frm.CmbAccType.Text)
        Frm.TxtIDNO.Text = "7"
        ' 7 is the saving account's number, not a share account, so holding stays disabled.
        FormDriver.Raise(Frm.TxtIDNO, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.False(Frm.ButtRokka.Enabled)
        Frm.TxtIDNO.Text = "101"
        ' 101 is the share account seeded by Open_Form, so holding becomes possible.
        FormDriver.Raise(Frm.TxtIDNO, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.True(Frm.ButtRokka.Enabled)
    End Sub

    <Fact>
    Public Sub A_user_without_the_release_right_cannot_release()
        TestApp.Start()
        ' The clerk row goes into userlist before the log-out so that it can be signed in as.
        TestApp.Scalar("INSERT INTO userlist (IDNO, UserName, UserPword, DepLevel, BrCode, StatCode) VALUES (2, 'clerk', 'pw', '111110000', 1, 0)")
        TestApp.SignInAs = {"clerk", "pw"}
        ' The forms opened after this log-out are expected to run under the clerk, with its
        ' DepLevel.
        TestApp.Forms.MuliFormNep.mcLogOut.PerformClick()
        Dim Frm As FrmRokka = Open_Form()
        Assert.True(Frm.ButtRokka.Enabled)
        ' The clerk may hold an account but not release one.
        Assert.False(Frm.ButtFukuwa.Enabled)
    End Sub

    <Fact>
    Public Sub Releasing_a_listed_account_releases_that_one()
        TestApp.Start()
        Dim Frm As FrmRokka = Open_Form()
        ' Two holds for member 101, on 30.01 and 30.02, are written straight into rokkalist.
        TestApp.Scalar("INSERT INTO rokkalist (TheDate, MembIDNO, AccGroup, IDNO, Reason) VALUES ('2081.04.01', 101, 30.01, 7, 'क'), ('2081.04.01', 101, 30.02, 7, 'ख')")
        Frm.ButtShow.PerformClick()
        ' The test does not assume a list order: it clicks whichever of rows 3 and 4 holds 30.02.
        FormDriver.Click_Cell(Frm.BimGrid, If(Frm.BimGrid.Cell(3, 3).Text = "30.02", 3, 4), 5)
        Frm.ButtFukuwa.PerformClick()
        ' Only the chosen hold is removed, leaving the 30.01 one.
        Assert.Equal("30.01", TestApp.Scalar("SELECT GROUP_CONCAT(AccGroup) FROM rokkalist").ToString)
    End Sub
End Class
