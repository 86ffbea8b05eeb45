Imports Soldavo

Public Class FrmSalSheetTests
    <Fact>
    Public Sub The_month_sheet_is_shown_posted_to_the_ledger_and_reported()
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम');" &
            "INSERT INTO infostaff (MembIDNO, IDNO, Post, SalaryScale, GradeNo, GradeRate, Allowance, PFAdd, PFCut, StatCode, BrCode) VALUES (101, 3, 'लेखापाल', 30000, 2, 500, 1000, 3000, 3000, 0, 1)")
        Main.mcSalSheet.PerformClick()
        Dim Frm As FrmSalSheet = TestApp.Forms.FrmSalSheet
        ' The month combo opens at index 3.
        Assert.Equal(3, Frm.CmbMonth.SelectedIndex)
        Frm.ButtShow.PerformClick()
        With Frm.BimGrid
            Assert.Equal("3", .Cell(7, 2).Text)
            Assert.Equal("101", .Cell(7, 5).Text)
            ' Column 11 reads 30000 + 2 × 500 + 1000 = 32000.
            Assert.Equal("32000", .Cell(7, 11).Text)
            ' Tax at 1% of salary, grade, allowance and additions: 300 + 10 + 10 + 30.
            Assert.Equal("350", .Cell(7, 15).Text)
            ' The net total 31650 is 32000 less the 350 tax, because the 3000 PF addition and the
            ' 3000 PF cut offset each other.
            Assert.Equal("31650", .Cell(100, 16).Text)
        End With
        Frm.ButtPost.PerformClick()

        Assert.Contains("खातामा तलवभत्ता चढाउने कार्य सफलतापुर्वक सम्पन्न भयो ।", TestApp.Messages)
        ' Debits and credits of the posting balance exactly.
        Assert.Equal(0.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs) - SUM(CrdAmtRs) FROM mainledger")))
        ' Every posted row belongs to member 0 or 101 and to the voucher number shown in
        ' lblLastVch.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger WHERE MembIDNO NOT IN (0, 101) OR voucherno <> " & Val(Main.lblLastVch.Text))))
        ' The grade and allowance debits carry the staff number, as the report reads them.
        Assert.Equal("3", TestApp.Scalar("SELECT GROUP_CONCAT(DISTINCT IDNO) FROM mainledger WHERE AccType IN (148, 149, 150) AND DebAmtRs > 0"))
        ' The staff payable ledger is left holding the net pay of the sheet.
        Assert.Equal(31650.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) - SUM(DebAmtRs) FROM mainledger WHERE DebLedgCode = 60.01 OR CrdLedgCode = 60.01")))

        Frm.BtnReport.PerformClick()
        Assert.Equal("101", Frm.BimGrid.Cell(7, 5).Text)
        ' The report reloads the posted sheet, and column 6 shows the basic 30000.
        Assert.Equal("30000", Frm.BimGrid.Cell(7, 6).Text)
    End Sub

    <Fact>
    Public Sub With_no_active_staff_the_sheet_cannot_be_posted()
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम');" &
            "INSERT INTO infostaff (MembIDNO, IDNO, SalaryScale, StatCode, BrCode) VALUES (101, 3, 30000, 1, 1)")
        Main.mcSalSheet.PerformClick()
        Dim Frm As FrmSalSheet = TestApp.Forms.FrmSalSheet
        Frm.ButtShow.PerformClick()
        Assert.Equal("", Frm.BimGrid.Cell(7, 2).Text)
        ' With no staff row there is nothing to post, so Post is disabled.
        Assert.False(Frm.ButtPost.Enabled)
    End Sub

    <Fact>
    Public Sub The_English_sheet_posts_on_the_working_day_under_the_user()
        Dim Main As MuliFormNep = TestApp.Start()
        Assert.True(Main.Sign_In("admin", "admin", True))
        ' The staff as FrmNewStaff writes them.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'Ram');" &
            "INSERT INTO infostaff (MembIDNO, IDNO, Post, GradeNo, SalaryScale, Allowance, PFAdd, PFCut, StatCode) VALUES (101, 3, 'Accountant', 4, 20000, 5000, 2000, 2000, 0)")
        Main.mcSalSheet.PerformClick()
        Dim Frm As FrmSalSheetEng = TestApp.Forms.FrmSalSheetEng
        Frm.ButtShow.PerformClick()
        ' PrivivikGrid row 7 shows the name, post and grade number.
        Assert.Equal("Ram|Accountant|4", Frm.PrivivikGrid.Cell(7, 3).Text & "|" & Frm.PrivivikGrid.Cell(7, 4).Text & "|" & Frm.PrivivikGrid.Cell(7, 5).Text)
        ' Tax 1% of basic, allowance and PF addition; net = basic + allowance - (PF cut + tax).
        Assert.Equal("270", Frm.PrivivikGrid.Cell(7, 10).Text)
        ' 20000 + 5000 - (2000 + 270) = 22730.
        Assert.Equal("22730", Frm.PrivivikGrid.Cell(100, 11).Text)

        ' Answering No to the confirmation leaves the ledger untouched.
        TestApp.Answer = MsgBoxResult.No
        Frm.ButtPost.PerformClick()
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger")))
        TestApp.Answer = MsgBoxResult.Yes
        Frm.ButtPost.PerformClick()
        Assert.Contains("Transaction has been submitted.", TestApp.Messages)
        ' Five rows for member 101 on 2081.04.01, with TheDateSN taken from main grid cell (31, 2)
        ' and user admin.
        Assert.Equal(5L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger WHERE MembIDNO = 101 AND TheDate = '2081.04.01' AND TheDateSN = " & Main.MainGrid.Cell(31, 2).Text & " AND EntryBy = 'admin'")))
        ' The first row noted 'Ram' debits the basic 20000.
        Assert.Equal(20000.0, CDbl(TestApp.Scalar("SELECT DebAmtRs FROM mainledger WHERE DebNote = 'Ram' ORDER BY TransCode LIMIT 1")))
        ' Every row names a real ledger code on both sides; none is left at 0.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger WHERE DebLedgCode = 0 OR CrdLedgCode = 0")))
        ' The 5000 allowance is debited to 150.07 against 60.01.
        Assert.Equal("150.07/60.01", TestApp.Scalar("SELECT CONCAT(DebLedgCode, '/', CrdLedgCode) FROM mainledger WHERE DebAmtRs = 5000"))
        ' Basic pay to the salary expense head, tax to the salary tax head, as FrmSalSheet posts them.
        Assert.Equal("150.05/60.01", TestApp.Scalar("SELECT CONCAT(DebLedgCode, '/', CrdLedgCode) FROM mainledger WHERE DebAmtRs = 20000"))
        ' The 270 tax moves from 60.01 to 60.04.
        Assert.Equal("60.01/60.04", TestApp.Scalar("SELECT CONCAT(DebLedgCode, '/', CrdLedgCode) FROM mainledger WHERE DebAmtRs = 270"))
    End Sub
End Class
