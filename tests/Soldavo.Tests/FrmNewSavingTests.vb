Imports System.Reflection

Public Class FrmNewSavingTests
    Private Function Open_Saving() As Soldavo.FrmNewSaving
        Dim Main = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, MemFather, BrCode) VALUES (7, 'राम थापा', 'हरि थापा', 1)")
        Main.mcNewSaving.PerformClick()
        Application.DoEvents()
        Return TestApp.Forms.FrmNewSaving
    End Function

    Private Sub Press_Enter(ByVal Ctl As Control)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ctl, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Sub Add_Account(ByVal Frm As Soldavo.FrmNewSaving)
        Frm.TxtMembIDNo.Text = "7"
        Press_Enter(Frm.TxtMembIDNo)
        Frm.CmbNature.SelectedIndex = 1
        Frm.TxtNomName.Text = "सीता थापा"
        Frm.ButtAddNew.PerformClick()
    End Sub

    <Fact>
    Public Sub Opens_a_savings_account_for_a_member_and_finds_it_again()
        Dim Frm = Open_Saving()
        Add_Account(Frm)
        ' The account opens in group 30.01 as number 1 with rate 6 and the working day as its
        ' date. 2082.03.32 is a valid Bikram Sambat date, since its months run to 32 days.
        Assert.Equal("7|30.01|1|6|2082.03.32|सीता थापा|2081.04.01|1", TestApp.Scalar("SELECT CONCAT_WS('|', MembIDNO, AccGroup, IDNO, IntRate, ReturnDate, NomiName, AccDate, BrCode) FROM infodeposit"))

        ' The box is cleared first so the same number raises TextChanged again.
        Frm.TxtMembIDNo.Text = ""
        Frm.TxtMembIDNo.Text = "7"
        ' TextChanged alone fills LstDetail, before Enter is pressed.
        Assert.Contains("राम थापा", Frm.LstDetail.Items(0).ToString)
        Press_Enter(Frm.TxtMembIDNo)
        Assert.Equal("यो खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।", Frm.LblInfoz.Text)
        Assert.Equal("1", Frm.TxtIDNO.Text)
        Assert.Equal("2082.03.32", Frm.TxtRetDate.Text)
        Assert.Equal("सीता थापा", Frm.TxtNomName.Text)
        Assert.True(Frm.ButtUpdate.Enabled)
    End Sub

    <Fact>
    Public Sub After_a_failed_photo_download_the_member_is_still_found_and_given_an_account()
        Dim Frm = Open_Saving()
        ' SignIMG holds no real image, so the photo load fails. The account 30.02/5 gives the
        ' nominee list something to offer.
        TestApp.Scalar("INSERT INTO infophoto (MembIDNO, SignIMG) VALUES (7, 'x'); INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO) VALUES (7, 30.02, 5)")
        Frm.TxtMembIDNo.Text = "7"
        FormDriver.Raise(Frm.MemPhoto, "OnClick", EventArgs.Empty)
        Assert.Contains("यो सदस्यको फोटो वा साइन अपलोड गरिएको छैन।", TestApp.Messages)
        Frm.CmbNomini.SelectedIndex = 1
        ' Picking the member's existing account as nominee fills its number 5.
        Assert.Equal("5", Frm.TxtNomID.Text)
        Frm.TxtMembIDNo.Text = ""
        Add_Account(Frm)
        Assert.Contains("राम थापा", Frm.LstDetail.Items(0).ToString)
        ' The failed photo load leaves the form usable, and exactly one 30.01 account is added.
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infodeposit WHERE MembIDNO = 7 AND AccGroup = 30.01")))
    End Sub

    <Fact>
    Public Sub Signed_in_with_English_the_twin_form_adds_an_account()
        Dim Main = TestApp.Start()
        ' The third argument signs in with English, so the menu opens FrmNewSavingEng instead of
        ' the Nepali form.
        Assert.True(Main.Sign_In("admin", "admin", True))
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (7, 'Ram Thapa')")
        Main.mcNewSaving.PerformClick()
        Dim Frm As Soldavo.FrmNewSavingEng = TestApp.Forms.FrmNewSavingEng
        Frm.TxtMembIDNo.Text = "7"
        Frm.CmbAccType.SelectedIndex = 0
        Frm.TxtIDNO.Text = "5"
        Frm.ButtAddNew.PerformClick()
        Assert.Contains("New saving account has been created.", TestApp.Messages)
        ' The account type at index 0 stores group 30.01 with the default rate 6.
        Assert.Equal("7|30.01|5|6", TestApp.Scalar("SELECT CONCAT_WS('|', MembIDNO, AccGroup, IDNO, IntRate) FROM infodeposit"))
    End Sub

    <Fact>
    Public Sub Update_keeps_the_old_row_in_historydeposit()
        Dim Frm = Open_Saving()
        Add_Account(Frm)
        Frm.TxtMembIDNo.Text = ""
        Frm.TxtMembIDNo.Text = "7"
        Press_Enter(Frm.TxtMembIDNo)
        Frm.TxtIntRate.Text = "7.5"
        Frm.ButtUpdate.PerformClick()
        ' historydeposit keeps the old rate 6, dated the working day, while infodeposit takes 7.5.
        Assert.Equal("6|2081.04.01", TestApp.Scalar("SELECT CONCAT_WS('|', IntRate, UpdDate) FROM historydeposit"))
        Assert.Equal(7.5, CDbl(TestApp.Scalar("SELECT IntRate FROM infodeposit")))
    End Sub

    <Fact>
    Public Sub An_unknown_or_non_numeric_member_number_is_refused()
        Dim Frm = Open_Saving()
        Frm.TxtMembIDNo.Text = "999"
        ' Typing an unknown number leaves the detail list empty and add switched off.
        Assert.Equal(0, Frm.LstDetail.Items.Count)
        Assert.False(Frm.ButtAddNew.Enabled)
        Frm.TxtMembIDNo.Text = "abc"
        Press_Enter(Frm.TxtMembIDNo)
        Frm.ButtAddNew.PerformClick()
        ' Non-numeric input is refused with the zero-number message, and nothing is stored.
        Assert.Contains("सदस्य खाता नम्वर वा खाता नम्वरमा शुन्य लेखिएको छ ।", TestApp.Messages)
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infodeposit")))
    End Sub
End Class
