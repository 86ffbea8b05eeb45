''' <summary>
''' Tests FrmDepWdw, which pays money out of saving account 30.01 number 1 to cash, to another
''' account or on closing. Open_Account seeds two members, their accounts and a 1000 credit, opens
''' the form from the menu and picks member 1 by name, leaving the form in the shared Frm field.
''' Each test then sets an amount, presses a button and checks the ledger through Balance, which
''' sums credits less debits for the account number appended to it. Refusals are checked in
''' TestApp.Messages, together with an unchanged balance.
''' </summary>
Public Class FrmDepWdwTests
    Private Frm As Soldavo.FrmDepWdw
    ''' <summary>
    ''' The query ends in "IDNO = " so that each call can append an account number.
    ''' </summary>
    Private Const Balance As String = "SELECT SUM(CrdAmtRs - DebAmtRs) FROM mainledger WHERE AccGroup = 30.01 AND IDNO = "

    ''' <summary>Members 1 and 2 with saving accounts 30.01-1 (1000 in, minimum 100) and 30.01-2; the form opened from the menu with account 1 chosen by name.</summary>
    Private Sub Open_Account()
        Dim Main As Soldavo.MuliFormNep = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (1, 'राम'), (2, 'सीता');" &
            "INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, MinBal, StatCode) VALUES (1, 30.01, 1, 100, 0), (2, 30.01, 2, 0, 0);" &
            "INSERT INTO mainledger (MembIDNO, AccGroup, IDNO, TheDate, CrdLedgCode, CrdAmtRs) VALUES (1, 30.01, 1, '2081.04.01', 30.01, 1000)")
        Main.mcDepWithdraw.PerformClick()
        Frm = TestApp.Forms.FrmDepWdw
        Frm.CmbNameList.SelectedIndex = Frm.CmbNameList.FindString("राम")
        ' Choosing the name loads the account, and LstGrid cell (3, 2) shows its 1000 balance.
        Assert.Equal("1000", Frm.LstGrid.Cell(3, 2).Text)
        Frm.ChkNo.Checked = True
    End Sub

    <Fact>
    Public Sub Cash_withdrawal_debits_the_account_and_credits_cash()
        Open_Account()
        Frm.TxtAmount.Text = "300"
        Frm.ButtPost.PerformClick()
        ' The account falls by the amount (1000 - 300 = 700), cash ledger 80 is credited 300, and
        ' LstGrid shows the new balance.
        Assert.Equal(700.0, CDbl(TestApp.Scalar(Balance & "1")))
        Assert.Equal(300.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 80")))
        Assert.Equal("700", Frm.LstGrid.Cell(3, 2).Text)
    End Sub

    <Fact>
    Public Sub Withdrawal_into_the_minimum_balance_is_refused()
        Open_Account()
        ' 1000 - 901 leaves 99, below the account's minimum of 100, so the post is refused and the
        ' balance stays at 1000.
        Frm.TxtAmount.Text = "901"
        Frm.ButtPost.PerformClick()
        Assert.Contains("मौज्दात रकम अपर्याप्त भयो ।", TestApp.Messages)
        Assert.Equal(1000.0, CDbl(TestApp.Scalar(Balance & "1")))
    End Sub

    <Fact>
    Public Sub Cheque_number_used_before_on_the_account_is_refused()
        Open_Account()
        Frm.ChkNo.Checked = False
        Frm.TxtBillNo.Text = "5001"
        Frm.TxtAmount.Text = "100"
        Frm.ButtPost.PerformClick()
        Frm.TxtBillNo.Text = "5001"
        Frm.TxtAmount.Text = "100"
        ' The second post with the same cheque number is refused, so the balance drops only once:
        ' 1000 - 100 = 900.
        Frm.ButtPost.PerformClick()
        Assert.Contains("यो चेक नम्वर मिलेन, एक पटक पुनः प्रयास गर्नुहोस ।", TestApp.Messages)
        Assert.Equal(900.0, CDbl(TestApp.Scalar(Balance & "1")))
    End Sub

    <Fact>
    Public Sub Transfer_credits_the_other_account()
        Open_Account()
        ' ButtCrd switches to a transfer. The credit list is chosen by the index of "30.01" in
        ' LstCrd, and entering member 2 fills account number 2 by itself.
        Frm.ButtCrd.PerformClick()
        Frm.CmbCredit.SelectedIndex = Frm.LstCrd.Items.IndexOf("30.01")
        Frm.TxtCrMID.Text = "2"
        Assert.Equal("2", Frm.TxtCrID.Text)
        Frm.TxtAmount.Text = "250"
        Frm.ButtPost.PerformClick()
        Assert.Equal(750.0, CDbl(TestApp.Scalar(Balance & "1")))
        Assert.Equal(250.0, CDbl(TestApp.Scalar(Balance & "2")))
    End Sub

    <Fact>
    Public Sub Closing_posts_interest_and_tax_and_makes_the_account_passive()
        Open_Account()
        ' Two unposted interest rows of 40 and 10 add up to the 50 shown in AmtRegInt.
        TestApp.Scalar("INSERT INTO intdeposit (AccGroup, IDNO, TheNepDate, IntAmt, PostCode) VALUES (30.01, 1, '2081.03.31', 40, 0), (30.01, 1, '2081.04.01', 10, 0)")
        Frm.ButtMore.PerformClick()
        Assert.Equal("50", Frm.AmtRegInt.Text)
        Frm.AmtTaxCut.Text = "3"
        ' Total payout is balance plus interest minus tax: 1000 + 50 - 3 = 1047.
        Assert.Equal("1047", Frm.AmtTotal.Text)
        Frm.ButtAcClose.PerformClick()
        ' Closing empties the account. It debits 50 to 150.04, credits the 3 of tax to 60.09 and
        ' pays 1047 from cash 80, sets StatCode to 1 and marks every interest row as posted.
        Assert.Equal(0.0, CDbl(TestApp.Scalar(Balance & "1")))
        Assert.Equal(50.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs) FROM mainledger WHERE DebLedgCode = 150.04")))
        Assert.Equal(3.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 60.09")))
        Assert.Equal(1047.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 80")))
        Assert.Equal(1, CInt(TestApp.Scalar("SELECT StatCode FROM infodeposit WHERE AccGroup = 30.01 AND IDNO = 1")))
        Assert.Equal(0, CInt(TestApp.Scalar("SELECT COUNT(*) FROM intdeposit WHERE PostCode = 0")))
    End Sub
End Class
