Imports Soldavo

Public Class FrmIntDailyTests
    ''' <summary>The working day is 2081.04.03; loan 110.01/3 of member 101 has interest rows from 2081.04.01, posted
    ''' up to 2081.04.02, saving 30.01/7 two rows. The view opens from FrmLoanReceive on loan account IDNO.</summary>
    Private Function Open_Form(ByVal IDNO As String) As FrmIntDaily
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("UPDATE daystart SET TheDate = '2081.04.03'")
        Main.SMRefresh.PerformClick()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम')")
        TestApp.Scalar("INSERT INTO infoloan (MembIDNO, AccGroup, IDNO, IntRate, InvestDate, SMSCode, StatCode) VALUES (101, 110.01, 3, 14, '2081.03.01', 0, 0)")
        ' Account 4 shares the group and falls inside the same dates, so the view must also filter
        ' on IDNO; its 9s would appear in the totals if its row were listed.
        TestApp.Scalar("INSERT INTO intloan (AccGroup, IDNO, TheNepDate, BalanceRs, IntRate, IntAmt, PenalPrn, PenalInt, PostCode) VALUES " &
            "(110.01, 3, '2081.04.01', 10000, 14, 4, 0, 0, 1), (110.01, 3, '2081.04.02', 10000, 14, 4, 1, 0, 1), (110.01, 3, '2081.04.03', 9000, 14, 4, 0, 2, 0), (110.01, 4, '2081.04.02', 500, 14, 9, 9, 9, 0)")
        TestApp.Scalar("INSERT INTO intdeposit (AccGroup, IDNO, TheNepDate, BalanceRs, IntRate, IntAmt, PostCode) VALUES " &
            "(30.01, 7, '2081.04.01', 6000, 6, 1, 0), (30.01, 7, '2081.04.02', 6000, 6, 1, 1)")
        Main.mcLoanReceive.PerformClick()
        Dim Loan As FrmLoanReceive = TestApp.Forms.FrmLoanReceive
        Loan.CmbAccType.SelectedIndex = Loan.LstAccType.FindStringExact("110.01")
        Loan.TxtIDNO.Text = IDNO
        ' Enter in the loan number box loads account 3, and BtnIntDely then opens the daily view
        ' on that account.
        FormDriver.Raise(Loan.TxtIDNO, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Loan.BtnIntDely.PerformClick()
        Return TestApp.Forms.FrmIntDaily
    End Function

    <Fact>
    Public Sub The_daily_loan_interest_of_the_account_is_listed_and_totalled()
        With Open_Form("3").BimGrid
            ' The columns read date, balance, rate and daily interest, in the same order as the
            ' intloan fields.
            Assert.Equal({"2081.04.01", "10000", "14", "4"}, {.Cell(1, 1).Text, .Cell(1, 2).Text, .Cell(1, 3).Text, .Cell(1, 4).Text})
            Assert.Equal("2081.04.03", .Cell(3, 1).Text)
            Assert.Equal("", .Cell(4, 1).Text)
            ' Row 1 is expected in red and row 2 is not, although both carry PostCode 1, so the
            ' colour does not follow PostCode alone.
            Assert.Equal(Color.Red, .Cell(1, 1).ForeColor)
            Assert.NotEqual(Color.Red, .Cell(2, 1).ForeColor)
            ' Row 367 holds the totals: interest 4+4+4 = 12, PenalPrn 0+1+0 = 1 and PenalInt 0+0+2
            ' = 2, summed over account 3's three rows only.
            Assert.Equal({"12", "1", "2"}, {.Cell(367, 4).Text, .Cell(367, 5).Text, .Cell(367, 6).Text})
        End With
    End Sub

    <Fact>
    Public Sub The_daily_deposit_interest_ends_in_its_total()
        Dim Frm As FrmIntDaily = Open_Form("3")
        Frm.TxtAccGroup.Text = "30.01"
        Frm.TxtIDNO.Text = "7"
        Frm.RBSave.Checked = True
        ' Clicking LblDupto reloads the grid from the group, number and loan/saving choice
        ' currently in the boxes.
        FormDriver.Raise(Frm.LblDupto, "OnClick", EventArgs.Empty)
        With Frm.BimGrid
            ' Two rows of interest 1 give the total 2, which lands on row 3 straight after the
            ' data.
            Assert.Equal({"2081.04.01", "2081.04.02", "2"}, {.Cell(1, 1).Text, .Cell(2, 1).Text, .Cell(3, 4).Text})
            ' Rows counts the header, the two days and the total row.
            Assert.Equal(4, .Rows)
            Assert.Equal(Color.Red, .Cell(2, 1).BackColor)
        End With
    End Sub

    <Fact>
    Public Sub An_unknown_account_gives_an_empty_table()
        Dim Frm As FrmIntDaily = Open_Form("99")
        ' The unknown number stays in the box, the grid stays empty and the total row shows 0.
        Assert.Equal({"99", "", "0"}, {Frm.TxtIDNO.Text, Frm.BimGrid.Cell(1, 1).Text, Frm.BimGrid.Cell(367, 4).Text})
    End Sub
End Class
