Imports Soldavo

Public Class FrmDepCollTests
    ''' <summary>
    ''' Collector 7 (staff of member 100) keeps saving accounts 1 and 2 of type 30.01; account 1 holds 1000.
    ''' The sheet is opened from the main window's menu with that collector chosen and the more panel open.
    ''' </summary>
    Private Function Open_Sheet() As FrmDepColl
        Dim Main As MuliFormNep = TestApp.Start()
        ' Collector 7 is the staff record of member 100. Both accounts carry StaffCode 7, and
        ' account 1 starts from a 1000 opening credit flagged IsOpening = 1.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, MemMobile) VALUES (100, 'संकलक', '0'), (101, 'राम', '9800000001'), (102, 'सीता', '0');" &
            "INSERT INTO infostaff (MembIDNO, IDNO, StatCode, BrCode) VALUES (100, 7, 0, 1);" &
            "INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, StaffCode, StatCode, SMSCode, BrCode) VALUES (101, 30.01, 1, 7, 0, 0, 1), (102, 30.01, 2, 7, 0, 0, 1);" &
            "INSERT INTO mainledger (MembIDNO, AccGroup, IDNO, TheDate, CrdLedgCode, CrdAmtRs, IsOpening, BrCode) VALUES (101, 30.01, 1, '2081.03.30', 30.01, 1000, 1, 1)")
        Main.SsMColSheet.PerformClick()
        Dim Frm As FrmDepColl = TestApp.Forms.FrmDepColl
        Frm.CmbColl.SelectedIndex = 0
        Frm.ButtDeb.PerformClick()
        Return Frm
    End Function

    ''' <summary>
    ''' Put fills one account and amount and loads it as a line on the sheet.
    ''' </summary>
    Private Sub Put(ByVal Frm As FrmDepColl, ByVal AccNo As String, ByVal Amount As String)
        Frm.TxtAccNo.Text = AccNo
        Frm.TxtAmount.Text = Amount
        Frm.ButtLoad.PerformClick()
    End Sub

    <Fact>
    Public Sub Posting_the_collectors_sheet_moves_the_ledger_and_the_balances_and_the_report_shows_it()
        Dim Frm As FrmDepColl = Open_Sheet()
        ' Loading all of the collector's accounts places accounts 1 and 2 in rows 5 and 6.
        Frm.ButtLodAll.PerformClick()
        Assert.Equal("1", Frm.BimGrid.Cell(5, 4).Text)
        Assert.Equal("2", Frm.BimGrid.Cell(6, 4).Text)
        Put(Frm, "1", "500")
        Put(Frm, "2", "300")
        Frm.TxtBillNo.Text = "41"
        Frm.ChkAuto.Checked = True
        ' Posting credits each account its amount (1000 + 500 = 1500 and 300) and debits cash
        ' ledger 80 with the 800 total, all in one voucher. With ChkAuto checked, the two lines
        ' take bill numbers 41 and 42, and posting is then disabled.
        Frm.ButtPost.PerformClick()

        Assert.Equal(1500.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 30.01 AND IDNO = 1")))
        Assert.Equal(300.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 30.01 AND IDNO = 2")))
        Assert.Equal(800.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs) FROM mainledger WHERE DebLedgCode = 80")))
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(DISTINCT voucherno) FROM mainledger WHERE IsOpening = 0")))
        Assert.Equal("41,42", TestApp.Scalar("SELECT GROUP_CONCAT(DISTINCT BillNo ORDER BY BillNo) FROM mainledger WHERE CollCode = 7").ToString)
        Assert.False(Frm.ButtPost.Enabled)

        ' BtnShoBal fills column 8 with the balances after posting.
        Frm.BtnShoBal.PerformClick()
        Assert.Equal("1500", Frm.BimGrid.Cell(5, 8).Text)
        Assert.Equal("300", Frm.BimGrid.Cell(6, 8).Text)

        Frm.ButtShow.PerformClick()
        Assert.Equal("1", Frm.BimGrid.Cell(5, 4).Text)
        Assert.Equal("2", Frm.BimGrid.Cell(6, 4).Text)
        ' The report's last row holds the 800 total in column 7.
        Assert.Equal("800", Frm.BimGrid.Cell(Frm.BimGrid.Rows - 1, 7).Text)
    End Sub

    <Fact>
    Public Sub An_account_number_that_does_not_exist_is_refused()
        Dim Frm As FrmDepColl = Open_Sheet()
        ' Account 99 is unknown, so the line is refused. The grid stays at 6 rows and posting
        ' stays disabled.
        Put(Frm, "99", "500")
        Assert.Contains("यो खाता नम्वर भेटिएन ।", TestApp.Messages)
        Assert.Equal(6, Frm.BimGrid.Rows)
        Assert.False(Frm.ButtPost.Enabled)
    End Sub

    <Fact>
    Public Sub A_withdrawal_above_the_balance_is_refused()
        Dim Frm As FrmDepColl = Open_Sheet()
        ' With RBRet checked, a line is a withdrawal. 1200 against the 1000 balance is refused,
        ' and 900 is accepted into column 7 with a withdrawal particular.
        Frm.RBRet.Checked = True
        Put(Frm, "1", "1200")
        Assert.Contains("मौज्दात रकम अपर्याप्त भयो ।", TestApp.Messages)
        Put(Frm, "1", "900")
        Assert.Equal("900", Frm.BimGrid.Cell(5, 7).Text)
        Assert.Equal("बचत फिर्ता", Frm.TxtParticular.Text)
    End Sub

    <Fact>
    Public Sub A_parked_sheet_reloads_as_it_was()
        Dim Frm As FrmDepColl = Open_Sheet()
        Put(Frm, "2", "250")
        Put(Frm, "1", "125")
        ' Rows 5 to 7 are the two entered lines followed by the total row, each captured across
        ' columns 1 to 9.
        Dim Sheet = Enumerable.Range(5, 3).Select(Function(r) String.Join("|", Enumerable.Range(1, 9).Select(Function(c) Frm.BimGrid.Cell(r, c).Text))).ToArray()
        Frm.btnSaveXML.PerformClick()
        Frm.btnClear.PerformClick()
        ' Clearing leaves 6 rows, and reopening the saved file restores 8 rows with every captured
        ' cell unchanged.
        Assert.Equal(6, Frm.BimGrid.Rows)
        Frm.btnOpnXML.PerformClick()
        Assert.Equal(8, Frm.BimGrid.Rows)
        Assert.Equal(Sheet, Enumerable.Range(5, 3).Select(Function(r) String.Join("|", Enumerable.Range(1, 9).Select(Function(c) Frm.BimGrid.Cell(r, c).Text))).ToArray())
        ' Lines keep the order they were entered, so account 2 comes first. Account 1's line ends
        ' with amount 125 and balance 1000, and the total is 250 + 125 = 375.
        Assert.StartsWith("1|30.01|102|2|सीता|", Sheet(0))
        Assert.EndsWith("|125|1000|", Sheet(1))
        Assert.Equal("375", Frm.BimGrid.Cell(7, 7).Text)
        Assert.True(Frm.ButtPost.Enabled)
    End Sub
End Class
