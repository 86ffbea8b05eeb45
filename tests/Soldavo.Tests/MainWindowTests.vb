Imports Soldavo

Public Class MainWindowTests
    <Fact>
    Public Sub Start_fills_the_settings_grid_with_the_working_day_user_and_branch()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Row 30 holds the working day and row 31 its day serial from DateSN. Row 32 holds the
        ' same date that lblDayStrt shows.
        With Main.MainGrid
            Assert.Equal("2081.04.01", .Cell(30, 2).Text)
            Assert.Equal(CStr(DateSN("2081.04.01")), .Cell(31, 2).Text)
            Assert.Equal("1", .Cell(19, 2).Text)
            Assert.Equal("20810401", .Cell(24, 2).Text)
            Assert.Equal("2081.04.01", .Cell(32, 2).Text)
            Assert.NotEqual("", .Cell(17, 6).Text)
        End With
        Assert.Equal(0, Main.cmbBranch.SelectedIndex)
        Assert.Equal("2081.04.01", Main.lblDayStrt.Text)
    End Sub

    <Fact>
    Public Sub Sign_in_refuses_a_wrong_password()
        Dim Main As MuliFormNep = TestApp.Start()
        ' A refused sign-in leaves the window usable, and the right password then succeeds.
        Assert.False(Main.Sign_In("admin", "wrong"))
        Assert.True(Main.Sign_In("admin", "admin"))
    End Sub

    <Fact>
    Public Sub A_menu_item_opens_its_form_only_with_the_right()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Row 26 column 2 holds the special rights string. With its fifth character 0, the SQL
        ' menu shows the refusal message and opens no child. With 11111, FrmSQLEng becomes the
        ' only MDI child.
        Main.MainGrid.Cell(26, 2).Text = "11110"
        Main.mcSQL.PerformClick()
        Application.DoEvents()
        Assert.Contains("माफ गर्नुहोस, तपाईलाई यो अधिकार उपलब्ध छैन ।", TestApp.Messages)
        Assert.Empty(Main.MdiChildren)
        Main.MainGrid.Cell(26, 2).Text = "11111"
        Main.mcSQL.PerformClick()
        Application.DoEvents()
        Assert.Equal("FrmSQLEng", Main.MdiChildren.Single().Name)
    End Sub

    <Fact>
    Public Sub The_toolbar_item_shows_the_toolbar_whose_button_shows_the_settings_grid()
        Dim Main As MuliFormNep = TestApp.Start()
        ' The menu item toggles the toolbar, and the toolbar button toggles the settings grid. The
        ' second clicks hide both again.
        Assert.True(Main.mcTulbar.Available)
        Main.mcTulbar.PerformClick()
        Assert.True(Main.ToolStrip.Visible)
        Main.TulMainGrid.PerformClick()
        Assert.True(Main.MainGrid.Visible)
        Main.TulMainGrid.PerformClick()
        Main.mcTulbar.PerformClick()
        Assert.False(Main.ToolStrip.Visible)
    End Sub

    <Fact>
    Public Sub Log_out_closes_the_forms_and_signs_in_again()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcSubLedg.PerformClick()
        Application.DoEvents()
        Assert.NotEmpty(Main.MdiChildren)
        ' Logging out closes every MDI child, then shows the sign-in dialog. TestApp's timer
        ' answers it with SignInAs, so row 20 reads admin again.
        Main.mcLogOut.PerformClick()
        Application.DoEvents()
        Assert.Empty(Main.MdiChildren)
        Assert.Equal("admin", Main.MainGrid.Cell(20, 2).Text)
    End Sub
End Class
