Imports Soldavo

Public Class FrmDayEndEngTests
    ''' <summary>
    ''' Each failed loan gets one paybackfail row on the working day, with account number I + 2. The
    ''' extra RecNo 99 row lies on an earlier day and is not expected in the check grid. Messages
    ''' are cleared so that only day-end messages remain.
    ''' </summary>
    Private Function Open_Form(ByVal FailedLoans As Integer) As FrmDayEndEng
        Dim Main As MuliFormNep = TestApp.Start()
        For I As Integer = 1 To FailedLoans
            TestApp.Scalar("INSERT INTO paybackfail (RecNo, TheDate, MembIDNO, AccGroup, IDNO, UserName, BrCode, UpdCode) VALUES (" & I & ", '2081.04.01', 101, 110.01, " & I + 2 & ", 'admin', 1, 0)")
        Next
        TestApp.Scalar("INSERT INTO paybackfail (RecNo, TheDate, MembIDNO, AccGroup, IDNO) VALUES (99, '2081.03.30', 101, 110.02, 9)")
        TestApp.Messages.Clear()
        Main.mcEOD.PerformClick()
        Application.DoEvents()
        Return TestApp.Forms.FrmDayEndEng
    End Function

    <Fact>
    Public Sub The_day_closes_after_the_schedule_check_and_a_new_day_opens()
        Dim Frm As FrmDayEndEng = Open_Form(1)
        Assert.Equal("2081.04.01", Frm.TxtDE.Text)
        ' Closing stays disabled while FrmPBUpdates, shown as the active MDI child, still lists
        ' schedules that have not been opened.
        Assert.False(Frm.ButtClosing.Enabled)
        Dim Check As FrmPBUpdates = TestApp.Forms.FrmPBUpdates
        Assert.True(Check.Visible)
        Assert.Same(Check, TestApp.Forms.MuliFormNep.ActiveMdiChild)
        ' With one failed loan, the check grid has 2 rows: one listed line plus the row above it.
        Assert.Equal(2, Check.BimGrid.Rows)
        FormDriver.Click_Cell(Check.BimGrid, 1, 5)
        ' Clicking column 5 of row 1 opens Frmpayback on that loan, number 3 (1 + 2) of type
        ' 110.01.
        Assert.Equal({"3", "व्यापार कर्जा M 110.01"}, {TestApp.Forms.Frmpayback.TxtIDNO.Text, TestApp.Forms.Frmpayback.CmbAccType.Text})
        FormDriver.Click_Cell(Check.BimGrid, 1, 5)
        ' Posting the check enables closing again.
        Check.ButtPost.PerformClick()
        Assert.True(Frm.ButtClosing.Enabled)

        Frm.ButtClosing.PerformClick()
        ' Closing sets daystart to 2 with the closing user and sets DayOpen in voucherno to 0.
        Assert.Equal("2|admin", TestApp.Scalar("SELECT CONCAT(daystart, '|', CloseBy) FROM daystart WHERE TheDate = '2081.04.01'"))
        Assert.Equal(0, CInt(TestApp.Scalar("SELECT MAX(DayOpen) FROM voucherno")))

        Dim Main As MuliFormNep = TestApp.Forms.MuliFormNep
        Main.lblDayStrt.PerformClick()
        TestApp.Forms.Frmdaystart.TxtDstart.Text = "2081.04.02"
        TestApp.Forms.Frmdaystart.ButtStart.PerformClick()
        ' Starting the next day adds a daystart row of 1, reopens voucherno on that day and copies
        ' the date into main grid cell (30, 2).
        Assert.Equal(1, CInt(TestApp.Scalar("SELECT daystart FROM daystart WHERE TheDate = '2081.04.02'")))
        Assert.Equal("1|2081.04.02", TestApp.Scalar("SELECT CONCAT(DayOpen, '|', TheDate) FROM voucherno"))
        Assert.Equal("2081.04.02", Main.MainGrid.Cell(30, 2).Text)
    End Sub

    <Fact>
    Public Sub Without_failed_schedules_closing_waits_only_for_the_answer()
        Dim Frm As FrmDayEndEng = Open_Form(0)
        Assert.True(Frm.ButtClosing.Enabled)
        Assert.False(TestApp.Forms.MuliFormNep.MdiChildren.OfType(Of FrmPBUpdates).Any())
        ' With no failed schedules, closing only asks a question. Answering No leaves daystart at
        ' 1 and DayOpen at 1.
        TestApp.Answer = MsgBoxResult.No
        Frm.ButtClosing.PerformClick()
        Assert.Equal(1, CInt(TestApp.Scalar("SELECT daystart FROM daystart WHERE TheDate = '2081.04.01'")))
        Assert.Equal(1, CInt(TestApp.Scalar("SELECT DayOpen FROM voucherno")))
    End Sub

    <Fact>
    Public Sub Closing_waits_until_each_listed_schedule_is_opened()
        Open_Form(2)
        Dim Check As FrmPBUpdates = TestApp.Forms.FrmPBUpdates
        ' Three clicks on the same row do not enable posting. Only a click on row 2 does, so each
        ' listed row must be opened at least once.
        For Click As Integer = 1 To 3
            FormDriver.Click_Cell(Check.BimGrid, 1, 5)
        Next
        Assert.False(Check.ButtPost.Enabled)
        FormDriver.Click_Cell(Check.BimGrid, 2, 5)
        Assert.True(Check.ButtPost.Enabled)
    End Sub
End Class
