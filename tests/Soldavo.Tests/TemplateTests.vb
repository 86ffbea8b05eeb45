Imports System.IO
Imports System.Text.RegularExpressions
Imports Soldavo

Public Class TemplateTests
    <Fact>
    Public Sub The_subledger_list_loads_its_template_and_fills_it_from_the_ledger_heads()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcSubLedg.PerformClick()
        Dim Grid As FlexCell.Grid = TestApp.Forms.Frmsubledger.BimGrid
        ' Opening the form records its template name in settings row 40.
        Assert.Equal("subledger", Main.MainGrid.Cell(40, 2).Text)
        ' Header row 6 carries the column heading from the template. Row 2 copies the text of
        ' settings row 3.
        Assert.Equal("शीर्षक", Grid.Cell(6, 3).Text)
        Assert.Equal(Main.MainGrid.Cell(3, 2).Text, Grid.Cell(2, 3).Text)
        ' The grid has 7 header rows plus one row per head. Heads are ordered by TitleNo, with
        ' serial 1 on row 7.
        Assert.Equal(7 + CInt(TestApp.Scalar("SELECT COUNT(*) FROM subledgers")), Grid.Rows)
        Assert.Equal("1", Grid.Cell(7, 1).Text)
        Assert.Equal(TestApp.Scalar("SELECT TitleText FROM subledgers ORDER BY TitleNo LIMIT 1"), Grid.Cell(7, 3).Text)
    End Sub

    ''' <summary>Spare rows ship hidden and open as they are filled; the shown grid survives being refilled.</summary>
    <Fact>
    Public Sub The_trial_balance_fills_its_template_and_leaves_the_spare_rows_hidden()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Today As String = Main.MainGrid.Cell(30, 2).Text
        ' Two balancing rows of 5000 on the working day give one debit head and one credit head.
        TestApp.Scalar("INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, DebLedgCode, DebAmtRs) VALUES (1, '" & Today & "', " & MoreJOBs.DateSN(Today) & ", 80, 5000)")
        TestApp.Scalar("INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, CrdLedgCode, CrdAmtRs) VALUES (1, '" & Today & "', " & MoreJOBs.DateSN(Today) & ", 30.01, 5000)")
        Main.mcTrialBal.PerformClick()
        Dim Frm As FrmTrialBalEng = TestApp.Forms.FrmTrialBalEng
        Frm.ButtShow.PerformClick()
        Application.DoEvents()
        Assert.False(Frm.IsDisposed)
        With Frm.BimGrid
            Assert.Equal("Debit Accounts", .Cell(9, 2).Text)
            Assert.Equal(" नगद", .Cell(10, 2).Text)
            Assert.Equal(" नियमित बचत", .Cell(10, 8).Text)
            Assert.Equal("5000", .Cell(108, 4).Text)
            Assert.Equal("5000", .Cell(108, 10).Text)
            ' Only one head is filled per side, so row 10 is opened and spare row 11 keeps height
            ' 0.
            Assert.True(.Row(10).Height > 0)
            Assert.Equal(0S, .Row(11).Height)
        End With
        Assert.Empty(TestApp.Messages)
    End Sub

    ''' <summary>Every template a form names is shipped beside the program and loads.</summary>
    <Fact>
    Public Sub Every_template_the_forms_open_is_there_and_loads()
        TestApp.Start()
        Dim Names As New HashSet(Of String)
        For Each Src As String In Directory.GetFiles(Path.GetDirectoryName(TestApp.RepoFile("src/Soldavo.vbproj")), "*.vb")
            ' Each "\ReportXX\name.flx" path in the sources is collected, including one split by "
            ' & ". The set drops repeats, leaving 31 distinct templates.
            For Each M As Match In Regex.Matches(File.ReadAllText(Src), "\\(Report\w\w)\\(?:"" & "")?(\w+\.flx)")
                Names.Add(M.Groups(1).Value & "\" & M.Groups(2).Value)
            Next
        Next
        Assert.Equal(31, Names.Count)
        Using Grid As New FlexCell.Grid
            For Each Name As String In Names
                ' Each template is opened from Application.StartupPath, where TestApp copies them,
                ' and must have more than 2 rows and 4 columns.
                Assert.True(Grid.OpenFile(Application.StartupPath & "\" & Name), Name)
                Assert.True(Grid.Rows > 2 AndAlso Grid.Cols > 4, Name)
            Next
        End Using
    End Sub
End Class
