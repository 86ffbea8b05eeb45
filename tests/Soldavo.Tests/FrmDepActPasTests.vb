Imports Soldavo

Public Class FrmDepActPasTests
    ''' <summary>Regular saving 30.01: account 7 of member 101 saved 500 and took out 100 today; account 8 of
    ''' member 102 saved 300 on 2081.01.10 only.</summary>
    Private Function Show_List(ByVal Irregular As Boolean) As FrmDepActPas
        Dim Main As MuliFormNep = TestApp.Start()
        ' Account 7 nets 500 in and 100 out, for a balance of 400. Account 8 has a single 300 from
        ' an earlier day, so only account 7 moved within the 30 days.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, MemMobile) VALUES (101, 'राम', '9800000001'), (102, 'सीता', '9800000002')")
        TestApp.Scalar("INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, StatCode, BrCode) VALUES (101, 30.01, 7, 0, 1), (102, 30.01, 8, 0, 1)")
        FormDriver.Post("2081.04.01", 80, 30.01, 500, 101, 30.01, 7)
        FormDriver.Post("2081.04.01", 30.01, 80, 100, 101, 30.01, 7)
        FormDriver.Post("2081.01.10", 80, 30.01, 300, 102, 30.01, 8)
        Main.mcRegulation.PerformClick()
        Application.DoEvents()
        Dim Frm As FrmDepActPas = TestApp.Forms.FrmDepActPas
        Frm.TxtDayCount.Text = "30"
        ' CmbRegIrreg index 0 lists regular accounts and index 1 lists irregular ones.
        Frm.CmbRegIrreg.SelectedIndex = If(Irregular, 1, 0)
        Frm.BtnShow.PerformClick()
        Return Frm
    End Function

    <Fact>
    Public Sub Accounts_moved_within_the_days_are_listed_with_their_balance()
        With Show_List(False).BimGrid
            Assert.Equal("नियमित बचत M 30.01 को नियमितता", .Cell(4, 4).Text)
            ' Row 7 is the first listed account. Its column 11 reads 0 for an account that moved
            ' today, and column 12 holds the balance of 400.
            Assert.Equal({"1", "30.01", "101", "7", "राम", "9800000001", "2081.04.01", "0", "400"},
                         {.Cell(7, 1).Text, .Cell(7, 3).Text, .Cell(7, 4).Text, .Cell(7, 7).Text, .Cell(7, 8).Text, .Cell(7, 9).Text, .Cell(7, 10).Text, .Cell(7, 11).Text, .Cell(7, 12).Text})
            ' The grid has 9 rows: one account in row 7 and a total in row 8 that repeats the 400.
            Assert.Equal(9, .Rows)
            Assert.Equal("400", .Cell(8, 12).Text)
        End With
    End Sub

    <Fact>
    Public Sub Accounts_idle_for_the_days_are_listed_as_irregular()
        With Show_List(True).BimGrid
            Assert.Equal({"102", "8", "300", "2081.01.10"}, {.Cell(7, 4).Text, .Cell(7, 7).Text, .Cell(7, 12).Text, .Cell(7, 10).Text})
            ' For an idle account, column 11 holds the day gap, found as the DateSN of today minus
            ' the DateSN of its last movement.
            Assert.Equal(MoreJOBs.DateSN("2081.04.01") - MoreJOBs.DateSN("2081.01.10"), CLng(.Cell(7, 11).Text))
            Assert.Equal(9, .Rows)
        End With
    End Sub
End Class
