Imports System.Reflection
Imports Soldavo

Public Class FrmNewCustomerTests
    Private Function Open_Form() As FrmNewCustomer
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcNewCustomer.PerformClick()
        Return TestApp.Forms.FrmNewCustomer
    End Function

    Private Sub Raise(ByVal Ctl As Control, ByVal Handler As String, ByVal Args As EventArgs)
        ' The protected On* method is invoked through reflection to raise the event as user input
        ' would.
        GetType(Control).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl, {Args})
    End Sub

    Private Sub Find(ByVal Frm As FrmNewCustomer, ByVal MembIDNo As String)
        Frm.TxtMembIDNo.Text = MembIDNo
        Raise(Frm.TxtMembIDNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub Two_members_are_added_under_the_next_numbers_and_read_back()
        Dim Frm As FrmNewCustomer = Open_Form()
        ' Checking ChkKlear clears the form and proposes the next free member number, which is 1
        ' on the empty table.
        Frm.ChkKlear.Checked = True
        Assert.Equal("1", Frm.TxtMembIDNo.Text)
        Frm.TxtFullName.Text = "राम थापा"
        Frm.TxtWardNo.Text = "5"
        Frm.CmbPesha.SelectedIndex = 2
        Frm.ButtAddNew.PerformClick()
        ' A successful add moves on to the next number and clears the name for the next entry.
        Assert.Equal("2", Frm.TxtMembIDNo.Text)
        Assert.Equal("", Frm.TxtFullName.Text)
        Frm.TxtFullName.Text = "सीता थापा"
        Frm.CmbSex.SelectedIndex = 1
        Frm.ButtAddNew.PerformClick()
        Assert.Equal(2L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infomember")))
        ' EntryBy records the signed-in user name.
        Assert.Equal("admin", TestApp.Scalar("SELECT EntryBy FROM infomember WHERE MembIDNO = 2"))

        Find(Frm, "1")
        Assert.Equal("राम थापा", Frm.TxtFullName.Text)
        Assert.Equal("5", Frm.TxtWardNo.Text)
        Assert.Equal(2, Frm.CmbPesha.SelectedIndex)
        ' Finding an existing member enables update.
        Assert.True(Frm.ButtUpdate.Enabled)
        Find(Frm, "2")
        Assert.Equal(1, Frm.CmbSex.SelectedIndex)

        ' A number already in use is not added a second time.
        Frm.TxtMembIDNo.Text = "1"
        Frm.TxtFullName.Text = "हरि"
        Frm.ButtAddNew.PerformClick()
        ' Number 1 is already taken, so the count stays at 2.
        Assert.Equal(2L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infomember")))
    End Sub

    <Fact>
    Public Sub A_member_is_updated()
        Dim Frm As FrmNewCustomer = Open_Form()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, BrCode) VALUES (7, 'हरि', 1)")
        Find(Frm, "7")
        Frm.TxtArea.Text = "बजार"
        Frm.ButtUpdate.PerformClick()
        Assert.Equal("बजार", TestApp.Scalar("SELECT MemTole FROM infomember WHERE MembIDNO = 7"))
        ' Update writes back every field, so the name loaded by the search is kept while the area
        ' changes.
        Assert.Equal("हरि", TestApp.Scalar("SELECT MemName FROM infomember WHERE MembIDNO = 7"))
        Assert.Equal("admin", TestApp.Scalar("SELECT ModiBy FROM infomember WHERE MembIDNO = 7"))
    End Sub

    <Fact>
    Public Sub A_member_is_deleted_only_when_the_question_is_answered_yes()
        Dim Frm As FrmNewCustomer = Open_Form()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (7, 'हरि')")
        Find(Frm, "7")
        ' TestApp.Answer is the reply given to the confirmation box. No leaves the member in
        ' place.
        TestApp.Answer = MsgBoxResult.No
        Frm.ButtDelete.PerformClick()
        Assert.Equal(1L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infomember")))
        TestApp.Answer = MsgBoxResult.Yes
        Frm.ButtDelete.PerformClick()
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infomember")))
        ' The last message recorded is the confirmation question itself.
        Assert.Equal("तपाई साँच्चै नै यो सदस्यता खाता हटाउन चाहनुहुन्छ ?", TestApp.Messages.Last())
    End Sub

    <Fact>
    Public Sub A_caption_click_lists_the_members_with_that_value()
        Dim Frm As FrmNewCustomer = Open_Form()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, MemDistrict, MemWardNo) VALUES (1, 'राम', 'कास्की', 5), (2, 'श्याम', 'पर्सा', 15), (3, 'गीता', 'कास्की', 15)")
        Frm.TxtDistrict.Text = "कास्की"
        ' Clicking a caption lists the members whose field matches that box and switches to the
        ' name list tab.
        Raise(Frm.Label4, "OnClick", EventArgs.Empty)
        Assert.Same(Frm.TbNameList, Frm.TabCustomer.SelectedTab)
        ' Rows counts two more than the matches: 4 here for members 1 and 3, and 3 below for
        ' member 1 alone.
        Assert.Equal(4, Frm.GrdNameList.Rows)
        Assert.Equal("1", Frm.GrdNameList.Cell(2, 2).Text)
        Assert.Equal("3", Frm.GrdNameList.Cell(3, 2).Text)

        ' A ward number matches whole: 5 does not find 15.
        Frm.TxtWardNo.Text = "5"
        Raise(Frm.Label6, "OnClick", EventArgs.Empty)
        Assert.Equal(3, Frm.GrdNameList.Rows)
        Assert.Equal("राम", Frm.GrdNameList.Cell(2, 3).Text)

        Frm.GrdNameList.Cell(2, 2).SetFocus()
        ' Clicking a listed row loads that member back into the entry fields.
        Raise(Frm.GrdNameList, "OnClick", EventArgs.Empty)
        Assert.Equal("राम", Frm.TxtFullName.Text)
    End Sub

    <Fact>
    Public Sub A_member_without_a_name_is_refused()
        Dim Frm As FrmNewCustomer = Open_Form()
        Frm.TxtFullName.Text = " "
        ' A name of only spaces counts as empty, so one message is shown and nothing is stored.
        Frm.ButtAddNew.PerformClick()
        Assert.Equal({"कृपया सदस्यता खाता नम्वर/नाम उल्लेख गर्नुहोस ।"}, TestApp.Messages)
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM infomember")))
    End Sub

    <Fact>
    Public Sub Enter_moves_to_the_next_field_on_its_tab_and_ends_at_add()
        Dim Frm As FrmNewCustomer = Open_Form()
        ' Enter on the last field of a tab moves to the next tab's first field, and after the last
        ' field of all it lands on the add button.
        Raise(Frm.TxtEmail, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Same(Frm.TbFamily, Frm.TabCustomer.SelectedTab)
        Assert.True(Frm.TxtCtzNo.Focused)
        Raise(Frm.TxtPPNo, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.True(Frm.ButtAddNew.Focused)
    End Sub
End Class
