Imports System.Reflection

Public Class FrmLoanReceiveTests

    ''' <summary>
    ''' Member 7 with business loan 110.01/7: 10000 lent, three unposted days of interest 10 and
    ''' penalty 1 up to the working date 2081.04.01 and one day after it; opens the form from the menu.
    ''' </summary>
    Private Function Open_Loan() As Soldavo.FrmLoanReceive
        Dim Main As Soldavo.MuliFormNep = TestApp.Start()
        ' Interest is 10 on each of the three days up to 2081.04.01, giving 30. Penalty is 1,
        ' 0.5+0.5 and 1, giving 3. The 2081.04.02 row lies past the working date and is expected
        ' to stay out.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, MemMobile) VALUES (7, 'राम', '9800000000');" &
            "INSERT INTO infoloan (MembIDNO, AccGroup, IDNO, IntRate, InvestDate, SMSCode, StatCode) VALUES (7, 110.01, 7, 14, '2081.03.01', 0, 0);" &
            "INSERT INTO mainledger (AccType, MembIDNO, AccGroup, IDNO, TheDate, DebLedgCode, CrdLedgCode, DebAmtRs, CrdAmtRs) VALUES (5, 7, 110.01, 7, '2081.03.01', 110.01, 80, 10000, 10000);" &
            "INSERT INTO intloan (AccGroup, IDNO, TheNepDate, ExpLoan, IntAmt, PenalPrn, PenalInt) VALUES (110.01, 7, '2081.03.30', 1000, 10, 1, 0), (110.01, 7, '2081.03.31', 1000, 10, 0.5, 0.5), (110.01, 7, '2081.04.01', 1000, 10, 1, 0), (110.01, 7, '2081.04.02', 1000, 10, 1, 0)")
        Main.mcLoanReceive.PerformClick()
        Dim F As Soldavo.FrmLoanReceive = TestApp.Forms.FrmLoanReceive
        F.CmbAccType.SelectedIndex = F.LstAccType.FindStringExact("110.01")
        Return F
    End Function

    Private Sub Press_Enter(ByVal Box As Control)
        ' OnKeyDown is protected, so it is called through reflection to raise KeyDown the way a
        ' real Enter press would.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Function Ledger(ByVal Sql As String) As Double
        ' The expression is summed over vouchered rows of the working date; IFNULL turns an empty
        ' set into 0, and Val reads the scalar's text.
        Return Val(TestApp.Scalar("SELECT IFNULL(SUM(" & Sql & "), 0) FROM mainledger WHERE voucherno > 0 AND TheDate = '2081.04.01'").ToString)
    End Function

    <Fact>
    Public Sub Repayment_posts_principal_interest_and_penalty_and_lowers_the_balance()
        Dim F As Soldavo.FrmLoanReceive = Open_Loan()
        F.CmbNameList.SelectedIndex = 0
        Assert.Equal("राम", F.LstGrid.Cell(1, 2).Text)
        Assert.Equal("10000", F.LstGrid.Cell(1, 6).Text)
        Assert.Equal("30", F.TxtRegInt.Text)
        Assert.Equal("3", F.TxtPnlAmt.Text)
        F.TxtPrnAmt.Text = "2000"
        ' The total is principal, interest and penalty: 2000 + 30 + 3 = 2033.
        Assert.Equal("2033", F.TxtTotAmt.Text)
        F.ButtPost.PerformClick()

        ' Principal is credited to the loan's own ledger 110.01, interest to 160.02 and penalty to
        ' 160.03, and the whole 2033 is debited to 80.
        Assert.Equal(2000, Ledger("IF(CrdLedgCode = 110.01, CrdAmtRs, 0)"))
        Assert.Equal(30, Ledger("IF(CrdLedgCode = 160.02, CrdAmtRs, 0)"))
        Assert.Equal("ऋणको व्याज प्राप्त", TestApp.Scalar("SELECT Particular FROM mainledger WHERE CrdLedgCode = 160.02"))
        Assert.Equal(3, Ledger("IF(CrdLedgCode = 160.03, CrdAmtRs, 0)"))
        Assert.Equal(2033, Ledger("IF(DebLedgCode = 80, DebAmtRs, 0)"))
        Assert.Equal(2033, Val(TestApp.Scalar("SELECT TotAmt FROM loanreceipt").ToString))
        ' Only the three rows up to the working date are marked posted; the 2081.04.02 row stays
        ' unposted.
        Assert.Equal(3, Val(TestApp.Scalar("SELECT COUNT(*) FROM intloan WHERE PostCode = 1").ToString))

        F.TxtIDNO.Text = "7"
        Press_Enter(F.TxtIDNO)
        ' Loading the account again shows a balance of 10000 − 2000 = 8000. Interest reads 0
        ' because the days it came from are now posted.
        Assert.Equal("8000", F.LstGrid.Cell(1, 6).Text)
        Assert.Equal("0", F.TxtRegInt.Text)
        Assert.Equal("2081.04.01", F.txtDate.Text)
    End Sub

    <Fact>
    Public Sub Interest_discount_lowers_the_interest_posted()
        Dim F As Soldavo.FrmLoanReceive = Open_Loan()
        F.TxtIDNO.Text = "7"
        Press_Enter(F.TxtIDNO)
        F.TxtPrnAmt.Text = "0"
        F.TxtRegDisc.Text = "10"
        ' With the interest of 30 discounted by 10, the total is 0 + 20 + 3 = 23.
        Assert.Equal("23", F.TxtTotAmt.Text)
        F.ButtPost.PerformClick()

        ' The interest line credited to 160.02 carries the discounted 20, while the discount
        ' itself is debited to 150.03.
        Assert.Equal(20, Ledger("IF(CrdLedgCode = 160.02, DebAmtRs, 0)"))
        Assert.Equal(10, Ledger("IF(DebLedgCode = 150.03, DebAmtRs, 0)"))
        Assert.Equal(23, Ledger("IF(DebLedgCode = 80, DebAmtRs, 0)"))
    End Sub

    <Fact>
    Public Sub Repayment_on_an_unknown_account_is_refused()
        Dim F As Soldavo.FrmLoanReceive = Open_Loan()
        F.TxtIDNO.Text = "99"
        Press_Enter(F.TxtIDNO)
        ' The lookup fails, so posting is switched off and the not-found message is shown.
        Assert.False(F.ButtPost.Enabled)
        Assert.Equal("तपाईले खोज्नु भएको ऋण खाता भेटीएन ।", F.lblInfoz.Text)
        F.TxtPrnAmt.Text = "500"
        F.ButtPost.PerformClick()
        ' SUM(1) counts the vouchered rows, so 0 means the click with 500 entered wrote nothing.
        Assert.Equal(0, Ledger("1"))
    End Sub

    <Fact>
    Public Sub Daily_interest_view_opens_for_the_account()
        Dim F As Soldavo.FrmLoanReceive = Open_Loan()
        F.TxtIDNO.Text = "7"
        Press_Enter(F.TxtIDNO)
        F.BtnIntDely.PerformClick()
        Dim D As Soldavo.FrmIntDaily = TestApp.Forms.FrmIntDaily
        Assert.True(D.Visible)
        Assert.Equal("110.01", D.TxtAccGroup.Text)
        Assert.Equal("7", D.TxtIDNO.Text)
        Assert.True(D.RBLoan.Checked)
        ' The first row expected is 2081.04.01, not the earlier 2081.03.30 row this account also
        ' holds.
        Assert.Equal("2081.04.01", D.BimGrid.Cell(1, 1).Text)
    End Sub
End Class
