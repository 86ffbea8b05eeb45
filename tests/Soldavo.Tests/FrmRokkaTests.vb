Imports Soldavo

Public Class FrmRokkaTests
    ''' <summary>Opens the form as FrmDepWdw's hold button does, for account IDNO of the first type of the filter.</summary>
    Private Function Open_Form(ByVal Filter As Integer, ByVal IDNO As String) As FrmRokka
        Dim Main As MuliFormNep = TestApp.Forms.MuliFormNep
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम')")
        TestApp.Scalar("INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, StatCode) VALUES (101, 30.01, 7, 0)")
        TestApp.Scalar("INSERT INTO infoshare (MembIDNO, AccGroup, IDNO, StatCode) VALUES (101, 10.01, 101, 0)")
        Dim Frm As FrmRokka = TestApp.Forms.FrmRokka
        With Frm
            .MdiParent = Main
            .Show()
            .CmbFilter.SelectedIndex = Filter
            .CmbAccType.SelectedIndex = 0
            .TxtIDNO.Text = IDNO
            .Accnt_Find()
        End With
        Return Frm
    End Function

    <Fact>
    Public Sub A_deposit_account_is_held_listed_and_released()
        TestApp.Start()
        Dim Frm As FrmRokka = Open_Form(1, "7")
        Assert.Equal({"101", "राम"}, {Frm.TxtMembID.Text, Frm.CmbNameList.Text})
        Frm.TxtReson.Text = "ऋणको जमानी"
        Frm.ButtRokka.PerformClick()
        Assert.Equal("2081.04.01|101|30.01|7|ऋणको जमानी|admin", TestApp.Scalar("SELECT CONCAT(TheDate, '|', MembIDNO, '|', AccGroup, '|', IDNO, '|', Reason, '|', EntryBy) FROM rokkalist"))

        Frm.ButtShow.PerformClick()
        Assert.Equal({"101", "30.01", "7", "राम"}, {Frm.BimGrid.Cell(3, 2).Text, Frm.BimGrid.Cell(3, 3).Text, Frm.BimGrid.Cell(3, 4).Text, Frm.BimGrid.Cell(3, 5).Text})
        Assert.Equal(4, Frm.BimGrid.Rows)

        FormDriver.Click_Cell(Frm.BimGrid, 3, 5)
        Frm.ButtFukuwa.PerformClick()
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM rokkalist")))
    End Sub

    <Fact>
    Public Sub An_unknown_share_account_cannot_be_held()
        TestApp.Start()
        Dim Frm As FrmRokka = Open_Form(0, "7")
        Assert.Equal("साधारण शेयर M 10.01", Frm.CmbAccType.Text)
        Assert.False(Frm.ButtRokka.Enabled)
        Frm.TxtIDNO.Text = "101"
        Frm.Accnt_Find()
        Assert.True(Frm.ButtRokka.Enabled)
    End Sub

    <Fact>
    Public Sub A_user_without_the_release_right_cannot_release()
        TestApp.Start()
        TestApp.Scalar("INSERT INTO userlist (IDNO, UserName, UserPword, DepLevel, BrCode, StatCode) VALUES (2, 'clerk', 'pw', '111110000', 1, 0)")
        TestApp.SignInAs = {"clerk", "pw"}
        TestApp.Forms.MuliFormNep.mcLogOut.PerformClick()
        Dim Frm As FrmRokka = Open_Form(1, "7")
        Assert.True(Frm.ButtRokka.Enabled)
        Assert.False(Frm.ButtFukuwa.Enabled)
    End Sub
End Class
