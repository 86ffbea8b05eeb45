Imports System.Reflection

Public Class FrmNewLoanTests
    Private Function Open_Loan() As Soldavo.FrmNewLoan
        Dim Main = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, BrCode) VALUES (7, 'राम थापा', 1), (8, 'सीता थापा', 1)")
        Main.mcNewLoan.PerformClick()
        Application.DoEvents()
        Dim Frm = TestApp.Forms.FrmNewLoan
        ' Index 0 is the 110.01 loan type, as the stored AccGroup confirms.
        Frm.CmbAccType.SelectedIndex = 0
        Return Frm
    End Function

    Private Sub Press_Enter(ByVal Ctl As Control)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ctl, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Sub Find_Member(ByVal Frm As Soldavo.FrmNewLoan, ByVal MembIDNo As String)
        ' The box is cleared first so that setting the same number again still raises TextChanged.
        Frm.TxtMembIDNo.Text = ""
        Frm.TxtMembIDNo.Text = MembIDNo
        Press_Enter(Frm.TxtMembIDNo)
    End Sub

    Private Sub Add_Loan(ByVal Frm As Soldavo.FrmNewLoan, ByVal Amount As String)
        Find_Member(Frm, "8")
        ' Enter on the loan number accepts the number proposed by the member lookup, 8 for member
        ' 8.
        Press_Enter(Frm.TxtIDNO)
        Frm.TxtPassAmt.Text = Amount
        Frm.TxtIntRate.Text = "13"
        Frm.TxtSetlDate.Text = "2082.04.01"
        Frm.TxtJamani1.Text = "7"
        Frm.ButtAddNew.PerformClick()
    End Sub

    <Fact>
    Public Sub Opens_a_loan_account_with_rate_and_dates_and_finds_it_again()
        Dim Frm = Open_Loan()
        Add_Loan(Frm, "50000")
        ' The loan number equals the member number, and both the account and invest dates take the
        ' working day.
        Assert.Equal("8|110.01|8|50000|13|2081.04.01|2081.04.01|2082.04.01", TestApp.Scalar("SELECT CONCAT_WS('|', MembIDNO, AccGroup, IDNO, PassedAmt, IntRate, AccDate, InvestDate, ChuktaMiti) FROM infoloan"))

        Find_Member(Frm, "8")
        ' Finding the member again reports the open account and reloads its rate, settlement date
        ' and guarantor.
        Assert.Equal("यो खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।", Frm.LblInfoz.Text)
        Assert.Equal("8", Frm.TxtIDNO.Text)
        Assert.Equal("13", Frm.TxtIntRate.Text)
        Assert.Equal("2082.04.01", Frm.TxtSetlDate.Text)
        Assert.Equal("7", Frm.TxtJamani1.Text)
    End Sub

    <Fact>
    Public Sub Update_keeps_the_old_row_in_historyloan()
        Dim Frm = Open_Loan()
        Add_Loan(Frm, "50000")
        Find_Member(Frm, "8")
        Frm.TxtIntRate.Text = "11"
        Frm.ButtUpdate.PerformClick()
        ' The old row is kept in historyloan with its earlier rate of 13, dated the working day,
        ' while infoloan takes the new rate.
        Assert.Equal("13|2081.04.01", TestApp.Scalar("SELECT CONCAT_WS('|', IntRate, UpdDate) FROM historyloan"))
        Assert.Equal(11.0, CDbl(TestApp.Scalar("SELECT IntRate FROM infoloan")))

        ' The history and the guarantor lists open on the loan's own type, with its rows.
        Frm.BtnEditList.PerformClick()
        Dim Hist As Soldavo.FrmHistory = TestApp.Forms.FrmHistory
        Assert.EndsWith("110.01", Hist.CmbAccType.Text)
        Assert.Equal("8|110.01", Hist.BimGrid.Cell(1, 1).Text & "|" & Hist.BimGrid.Cell(1, 2).Text)
        FormDriver.Raise(Frm.lblJam1, "OnClick", EventArgs.Empty)
        Dim Jam As Soldavo.FrmJamaniNep = TestApp.Forms.FrmJamaniNep
        Assert.EndsWith("110.01", Jam.CmbAccType.Text)
        Assert.Equal("7", Jam.BimGrid.Cell(1, 1).Text)
    End Sub

    <Fact>
    Public Sub With_two_step_verification_an_unapproved_loan_found_by_number_cannot_be_updated()
        Dim Frm = Open_Loan()
        ' TwoStepVer is shared state, so Finally resets it to keep other cases unaffected.
        Soldavo.Approval.TwoStepVer = True
        Try
            Add_Loan(Frm, "50000")
            Find_Member(Frm, "8")
            Press_Enter(Frm.TxtIDNO)
            ' The new loan is not approved, so update stays off.
            Assert.False(Frm.ButtUpdate.Enabled)
        Finally
            Soldavo.Approval.TwoStepVer = False
        End Try
    End Sub

    <Fact>
    Public Sub An_unknown_member_is_refused()
        Dim Frm = Open_Loan()
        Find_Member(Frm, "999")
        ' An unknown member hides the add button. Finding a real member brings it back and fills
        ' LstDetail.
        Assert.False(Frm.ButtAddNew.Visible)
        Assert.Equal("तपाईले खोज्नु भएको ऋण खाता भेटीएन ।", Frm.LblInfoz.Text)
        Find_Member(Frm, "8")
        Assert.True(Frm.ButtAddNew.Visible)
        Assert.NotEmpty(Frm.LstDetail.Items)
    End Sub

    <Fact>
    Public Sub A_loan_without_amount_is_refused_with_the_message()
        Dim Frm = Open_Loan()
        Add_Loan(Frm, "")
        ' An empty approved amount is refused with the message, and no infoloan row is written.
        Assert.Contains("ऋणको स्वीकृत रकम / ब्याजदर छुटेको हुनसक्छ ।", TestApp.Messages)
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infoloan")))
    End Sub

    <Fact>
    Public Sub Enter_moves_on_through_the_guarantors()
        Dim Frm = Open_Loan()
        Frm.TabLoan.SelectedIndex = 0
        ' Activating the form lets ActiveControl follow focus as Enter moves it.
        Frm.Activate()
        Press_Enter(Frm.TxtJamani1)
        Assert.Same(Frm.TxtJamani2, Frm.ActiveControl)
        Press_Enter(Frm.TxtJamani2)
        Assert.Same(Frm.TxtDh1, Frm.ActiveControl)
    End Sub
End Class
