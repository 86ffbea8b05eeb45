Imports System.Reflection
Imports Soldavo

Public Class FrmNewStaffTests
    Private Function Open_Form() As FrmNewStaff
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम बहादुर')")
        Main.mcNewEmployee.PerformClick()
        Return TestApp.Forms.FrmNewStaff
    End Function

    Private Sub Find(ByVal Frm As FrmNewStaff, ByVal MembIDNO As String)
        Frm.TxtMembIDNo.Text = MembIDNO
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Frm.TxtMembIDNo, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub A_staff_account_is_added_listed_and_updated()
        Dim Frm As FrmNewStaff = Open_Form()
        Find(Frm, "101")
        ' Once the member lookup finds a member without a staff row, Add New is the button that is
        ' enabled.
        Assert.True(Frm.ButtAddNew.Enabled)
        ' The first-name box takes only the first word of the member name 'राम बहादुर'.
        Assert.Equal("राम", Frm.TxtFName.Text)
        Frm.TxtIDNO.Text = "3"
        Frm.TxtPost.Text = "लेखापाल"
        Frm.TxtBasic.Text = "30000"
        Frm.TxtGrdNo.Text = "2"
        Frm.TxtGrade.Text = "500"
        Frm.ButtAddNew.PerformClick()
        ' Branch 1, user admin and date 2081.04.01 are never typed by the test, so the form fills
        ' them in when it adds the row.
        Assert.Equal("3|राम|लेखापाल|30000|2|1|admin|2081.04.01", TestApp.Scalar("SELECT CONCAT_WS('|', IDNO, ShortName, Post, SalaryScale, GradeNo, BrCode, EntryBy, AccDate) FROM infostaff WHERE MembIDNO = 101"))

        Frm.ButtSearch.PerformClick()
        Assert.Equal("101", Frm.BimGrid.Cell(3, 2).Text)
        Assert.Equal("3", Frm.BimGrid.Cell(3, 3).Text)
        ' Column 11 is grade number times grade rate: 2 × 500 = 1000.
        Assert.Equal("1000", Frm.BimGrid.Cell(3, 11).Text)

        ' Looking up the same member again now finds a staff row, so Update is the enabled button.
        Find(Frm, "101")
        Assert.True(Frm.ButtUpdate.Enabled)
        Frm.TxtBasic.Text = "32000"
        Frm.ButtUpdate.PerformClick()
        Assert.Equal(32000.0, CDbl(TestApp.Scalar("SELECT SalaryScale FROM infostaff WHERE MembIDNO = 101 AND IDNO = 3")))
    End Sub

    <Fact>
    Public Sub After_a_failed_photo_download_the_next_member_is_still_found()
        Dim Frm As FrmNewStaff = Open_Form()
        ' The photo row for 101 holds 'x' rather than image data, which makes the photo click
        ' below fail.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (102, 'सीता थापा'); INSERT INTO infostaff (MembIDNO, IDNO, Post) VALUES (102, 4, 'सहायक');" &
            "INSERT INTO infophoto (MembIDNO, SignIMG) VALUES (101, 'x')")
        Find(Frm, "101")
        FormDriver.Raise(Frm.MemPhoto, "OnClick", EventArgs.Empty)
        ' The failure is reported as a message box.
        Assert.Contains("यो सदस्यको फोटो अपलोड गरिएको छैन।", TestApp.Messages)
        Find(Frm, "102")
        ' The list item, staff number and post all have to belong to 102. This shows that the
        ' failed photo load does not block the next lookup.
        Assert.Equal("gfdM सीता थापा|4|सहायक", Frm.LstDetail.Items(0) & "|" & Frm.TxtIDNO.Text & "|" & Frm.TxtPost.Text)
    End Sub

    <Fact>
    Public Sub An_unknown_member_cannot_be_given_a_staff_account()
        Dim Frm As FrmNewStaff = Open_Form()
        Find(Frm, "999")
        ' No infomember row 999 exists, so both Add New and Update stay disabled.
        Assert.False(Frm.ButtAddNew.Enabled)
        Assert.False(Frm.ButtUpdate.Enabled)
        Assert.Equal("तपाईले खोज्नु भएको कर्मचारी खाता भेटीएन ।", Frm.LblInfoz.Text)
    End Sub

    <Fact>
    Public Sub Signed_in_with_English_the_staff_item_opens_the_whole_staff_form()
        Dim Main As MuliFormNep = TestApp.Start()
        Assert.True(Main.Sign_In("admin", "admin", True))
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'Ram')")
        Main.mcNewEmployee.PerformClick()
        Dim Frm As FrmNewStaff = TestApp.Forms.FrmNewStaff
        ' Even after an English sign-in, this menu item opens FrmNewStaff, and the form has to be
        ' visible.
        Assert.True(Frm.Visible)
        Find(Frm, "101")
        Frm.TxtIDNO.Text = "3"
        Frm.ButtAddNew.PerformClick()
        ' Only IDNO was typed, yet ShortName is still taken from the member name.
        Assert.Equal("3|Ram", TestApp.Scalar("SELECT CONCAT_WS('|', IDNO, ShortName) FROM infostaff WHERE MembIDNO = 101"))
    End Sub
End Class

''' <summary>Answers the next showing of a file dialog with a file name, as a user typing it and pressing the button.</summary>
Friend Module FileDialogs
    ''' <summary>
    ''' A Windows Forms Timer ticks on the UI thread, so its Tick runs inside the message loop of
    ''' the modal dialog that is shown after Pick returns.
    ''' </summary>
    Private WithEvents Picker As Timer
    Private Dlg As FileDialog
    Private PickName As String

    ''' <summary>
    ''' Call this before the click that shows the dialog, because showing it blocks until the dialog
    ''' closes. A second call before the tick replaces Dlg and PickName, so only one pick can be
    ''' pending. The timer is created on the first call and reused afterwards.
    ''' </summary>
    Friend Sub Pick(ByVal Dialog As FileDialog, ByVal FileName As String)
        Dlg = Dialog : PickName = FileName
        If Picker Is Nothing Then Picker = New Timer With {.Interval = 50}
        Picker.Start()
    End Sub

    Private Sub Picker_Tick(sender As Object, e As EventArgs) Handles Picker.Tick
        Dim Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim Frm As Form = CType(GetType(CommonDialog).GetField("form", Flags).GetValue(Dlg), Form)
        ' Until the dialog's form exists and is visible, a tick does nothing, so the timer keeps
        ' polling every 50 ms.
        If Frm Is Nothing OrElse Not Frm.Visible Then Exit Sub
        ' The timer is stopped before the click so that the name is entered once; the next Pick
        ' restarts it.
        Picker.Stop()
        CType(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(Dlg), ComboBox).Text = PickName
        CType(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(Dlg), Button).PerformClick()
    End Sub
End Module
