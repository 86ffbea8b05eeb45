Imports System.IO
Imports System.Text.RegularExpressions
Imports Soldavo

Public Class TemplateTests
    <Fact>
    Public Sub The_subledger_list_loads_its_template_and_fills_it_from_the_ledger_heads()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcSubLedg.PerformClick()
        Dim Grid As FlexCell.Grid = TestApp.Forms.Frmsubledger.BimGrid
        Assert.Equal("subledger", Main.MainGrid.Cell(40, 2).Text)
        Assert.Equal("शीर्षक", Grid.Cell(6, 3).Text)
        Assert.Equal(Main.MainGrid.Cell(3, 2).Text, Grid.Cell(2, 3).Text)
        Assert.Equal(7 + CInt(TestApp.Scalar("SELECT COUNT(*) FROM subledgers")), Grid.Rows)
        Assert.Equal("1", Grid.Cell(7, 1).Text)
        Assert.Equal(TestApp.Scalar("SELECT TitleText FROM subledgers ORDER BY TitleNo LIMIT 1"), Grid.Cell(7, 3).Text)
    End Sub

    ''' <summary>Every template a form names is shipped beside the program and loads.</summary>
    <Fact>
    Public Sub Every_template_the_forms_open_is_there_and_loads()
        TestApp.Start()
        Dim Names As New HashSet(Of String)
        For Each Src As String In Directory.GetFiles(Path.GetDirectoryName(TestApp.RepoFile("src/Soldavo.vbproj")), "*.vb")
            For Each M As Match In Regex.Matches(File.ReadAllText(Src), "\\(Report\w\w)\\(?:"" & "")?(\w+\.flx)")
                Names.Add(M.Groups(1).Value & "\" & M.Groups(2).Value)
            Next
        Next
        Assert.Equal(31, Names.Count)
        Using Grid As New FlexCell.Grid
            For Each Name As String In Names
                Assert.True(Grid.OpenFile(Application.StartupPath & "\" & Name), Name)
                Assert.True(Grid.Rows > 2 AndAlso Grid.Cols > 4, Name)
            Next
        End Using
    End Sub
End Class
