Imports Soldavo

Public Class FrmIntDailyTests
    ''' <summary>The working day is 2081.04.03; loan 110.01/3 and saving 30.01/7 have interest rows from 2081.04.01.</summary>
    Private Function Open_Form(ByVal AccGroup As String, ByVal IDNO As String, ByVal Loan As Boolean) As FrmIntDaily
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("UPDATE daystart SET TheDate = '2081.04.03'")
        Main.SMRefresh.PerformClick()
        TestApp.Scalar("INSERT INTO intloan (AccGroup, IDNO, TheNepDate, BalanceRs, IntRate, IntAmt, PenalPrn, PenalInt) VALUES " &
            "(110.01, 3, '2081.04.01', 10000, 14, 4, 0, 0), (110.01, 3, '2081.04.02', 10000, 14, 4, 1, 0), (110.01, 3, '2081.04.03', 9000, 14, 4, 0, 2), (110.01, 4, '2081.04.02', 500, 14, 9, 9, 9)")
        TestApp.Scalar("INSERT INTO intdeposit (AccGroup, IDNO, TheNepDate, BalanceRs, IntRate, IntAmt, PostCode) VALUES " &
            "(30.01, 7, '2081.04.01', 6000, 6, 1, 0), (30.01, 7, '2081.04.02', 6000, 6, 1, 1)")
        Dim Frm As FrmIntDaily = TestApp.Forms.FrmIntDaily
        With Frm
            .MdiParent = Main
            .TxtAccGroup.Text = AccGroup
            .TxtIDNO.Text = IDNO
            .TxtLastPaid.Text = MoreJOBs.DateSN("2081.04.02")
            .RBLoan.Checked = Loan
            .RBSave.Checked = Not Loan
            .Show()
        End With
        Return Frm
    End Function

    <Fact>
    Public Sub The_daily_loan_interest_of_the_account_is_listed_and_totalled()
        Dim Frm As FrmIntDaily = Open_Form("110.01", "3", True)
        Frm.Get_Loan_Interest()
        With Frm.BimGrid
            Assert.Equal({"2081.04.01", "10000", "14", "4"}, {.Cell(1, 1).Text, .Cell(1, 2).Text, .Cell(1, 3).Text, .Cell(1, 4).Text})
            Assert.Equal("2081.04.03", .Cell(3, 1).Text)
            Assert.Equal("", .Cell(4, 1).Text)
            Assert.Equal(Color.Red, .Cell(1, 1).ForeColor)
            Assert.NotEqual(Color.Red, .Cell(2, 1).ForeColor)
            Assert.Equal({"12", "1", "2"}, {.Cell(367, 4).Text, .Cell(367, 5).Text, .Cell(367, 6).Text})
        End With
    End Sub

    <Fact>
    Public Sub The_daily_deposit_interest_ends_in_its_total()
        Dim Frm As FrmIntDaily = Open_Form("30.01", "7", False)
        FormDriver.Raise(Frm.LblDupto, "OnClick", EventArgs.Empty)
        With Frm.BimGrid
            Assert.Equal({"2081.04.01", "2081.04.02", "2"}, {.Cell(1, 1).Text, .Cell(2, 1).Text, .Cell(3, 4).Text})
            Assert.Equal(4, .Rows)
            Assert.Equal(Color.Red, .Cell(2, 1).BackColor)
        End With
    End Sub

    <Fact>
    Public Sub An_unknown_account_gives_an_empty_table()
        Dim Frm As FrmIntDaily = Open_Form("110.01", "99", True)
        Frm.Get_Loan_Interest()
        Assert.Equal({"", "0"}, {Frm.BimGrid.Cell(1, 1).Text, Frm.BimGrid.Cell(367, 4).Text})
    End Sub
End Class
