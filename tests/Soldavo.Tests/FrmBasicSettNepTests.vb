Imports System.Reflection
Imports Soldavo

Public Class FrmBasicSettNepTests
    ''' <summary>
    ''' DoEvents lets queued window messages run after the menu click, before the open form is taken
    ''' from TestApp.Forms.
    ''' </summary>
    Private Function Open_Form(ByVal Main As MuliFormNep) As FrmBasicSettNep
        Main.mcBasicSett.PerformClick()
        Application.DoEvents()
        Return TestApp.Forms.FrmBasicSettNep
    End Function

    Private Sub Press_Enter(ByVal Ctl As Control)
        ' The protected OnKeyDown is invoked by reflection with Enter, so the control's key
        ' handler runs as if the key had been typed.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub The_organisation_name_is_stored()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmBasicSettNep = Open_Form(Main)
        Assert.Equal("Example Savings and Credit Cooperative Ltd.", Frm.txtEngName.Text)
        Frm.TxtCName.Text = "सगरमाथा सहकारी"
        ' Saving the Nepali name writes CName only. EngName keeps its seeded value, and the new
        ' name is copied to main grid cell (3, 2).
        Frm.BtnCompany.PerformClick()
        Assert.Equal("सगरमाथा सहकारी", TestApp.Scalar("SELECT CName FROM companyinfo"))
        Assert.Equal("Example Savings and Credit Cooperative Ltd.", TestApp.Scalar("SELECT EngName FROM companyinfo"))
        Assert.Equal("सगरमाथा सहकारी", Main.MainGrid.Cell(3, 2).Text)
    End Sub

    <Fact>
    Public Sub A_bulk_interest_raise_changes_the_type_and_writes_history()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Two accounts in group 30.01 (at 6 and 7) and one in 30.02 (at 10), so the raise can be
        ' checked both inside and outside the chosen group.
        TestApp.Scalar("INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, IntRate) VALUES (101, 30.01, 1, 6), (102, 30.01, 2, 7), (103, 30.02, 3, 10)")
        Dim Frm As FrmBasicSettNep = Open_Form(Main)
        Frm.TabControl1.SelectedTab = Frm.TabPage3
        Frm.CmbGroupz.SelectedIndex = 0
        Frm.CmbAccType.SelectedIndex = 0
        Frm.cmbBase.SelectedIndex = 1
        Frm.TxtDefInt.Text = "1.5"
        Frm.ChkIntRate.Checked = True
        ' With base index 1 and 1.5 entered, each account in 30.01 rises by 1.5 (6 to 7.5, 7 to
        ' 8.5). The 30.02 account stays at 10, the subledger default becomes 7.5, and a history
        ' row records 6 to 7.5 for 30.01.
        Frm.BtnUpdInt.PerformClick()
        Assert.Equal(7.5, CDbl(TestApp.Scalar("SELECT IntRate FROM infodeposit WHERE IDNO = 1")))
        Assert.Equal(8.5, CDbl(TestApp.Scalar("SELECT IntRate FROM infodeposit WHERE IDNO = 2")))
        Assert.Equal(10.0, CDbl(TestApp.Scalar("SELECT IntRate FROM infodeposit WHERE IDNO = 3")))
        Assert.Equal(7.5, CDbl(TestApp.Scalar("SELECT DefIntPct FROM subledgers WHERE TitleNo = 30.01")))
        Assert.Equal("6 7.5 30.01", TestApp.Scalar("SELECT CONCAT(PrvIntRate, ' ', CurIntRate, ' ', AccGroup) FROM historysubledg"))
    End Sub

    <Fact>
    Public Sub Saved_auto_codes_reach_the_main_grid_at_sign_in()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmBasicSettNep = Open_Form(Main)
        Frm.TabControl1.SelectedTab = Frm.TabPage6
        Assert.Equal("160.02", Frm.GrdBasSett.Cell(20, 6).Text)
        Frm.GrdBasSett.Cell(20, 6).Text = "160.04"
        Frm.BtnAutoCode.PerformClick()
        ' The main grid cell is blanked so that only the sign-in can put the saved 160.04 back.
        Main.MainGrid.Cell(20, 6).Text = ""
        Assert.True(Main.Sign_In("admin", "admin"))
        Assert.Equal("160.04", Main.MainGrid.Cell(20, 6).Text)
        ' Main grid cell (48, 1) carries the save message shown by BtnAutoCode.
        Assert.Equal("कारोवार सफलतापूर्वक सेभ भयो ।", Main.MainGrid.Cell(48, 1).Text)
    End Sub

    <Fact>
    Public Sub An_account_number_moves_with_its_ledger_rows()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Account 30.01 number 5 of member 101 has one 500 credit in the ledger, which must follow
        ' the account to its new number.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम'); INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO) VALUES (101, 30.01, 5); INSERT INTO mainledger (MembIDNO, AccGroup, IDNO, CrdAmtRs) VALUES (101, 30.01, 5, 500)")
        Dim Frm As FrmBasicSettNep = Open_Form(Main)
        Frm.TabControl1.SelectedTab = Frm.TabPage4
        Frm.CmbGrp2.SelectedIndex = 0
        Frm.CmbAcType2.SelectedIndex = 0
        Frm.TxtRecACno.Text = "5"
        ' Enter on the account number looks up its member, and 101 must appear in TxtRecMidNo
        ' before the new member and number are entered.
        Press_Enter(Frm.TxtRecACno)
        Assert.Equal("101", Frm.TxtRecMidNo.Text)
        Press_Enter(Frm.TxtNewCIDno)
        Frm.TxtNewIDNO.Text = "9"
        Press_Enter(Frm.TxtNewIDNO)
        Frm.BtnUpdAC.PerformClick()
        ' After the update, exactly one deposit row and the full 500 of ledger credit sit under
        ' number 9.
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infodeposit WHERE AccGroup = 30.01 AND IDNO = 9 AND MembIDNO = 101")))
        Assert.Equal(500.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE AccGroup = 30.01 AND IDNO = 9")))
    End Sub
End Class
