Imports System.IO
Imports System.Reflection
Imports Soldavo
Imports Excel = Microsoft.Office.Interop.Excel

Public Class ExcelTests
    <Fact>
    Public Sub A_report_exported_to_Excel_reads_back_with_the_same_cells()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcSubLedg.PerformClick()
        Dim Grid As FlexCell.Grid = TestApp.Forms.Frmsubledger.BimGrid
        ' A fresh GUID in the file name keeps this run's workbook apart from any other file in the
        ' temp folder.
        Dim FileName As String = Path.Combine(Path.GetTempPath(), "subledger-" & Guid.NewGuid().ToString("N") & ".xls")
        Grid.ExportToExcel(FileName, False, False)
        Try
            Dim App As New Excel.Application
            Dim Book As Excel.Workbook = App.Workbooks.Open(FileName)
            Dim Used As Excel.Range = CType(Book.Worksheets("Sheet1"), Excel.Worksheet).UsedRange
            ' The sheet holds one row fewer than the grid. Because both loops start at 1, grid
            ' cell (R, C) must read back from sheet cell (R, C), so grid row 0 and column 0 are
            ' not expected in the file.
            Assert.Equal(Grid.Rows - 1, Used.Rows.Count)
            For R As Integer = 1 To Grid.Rows - 1
                For C As Integer = 1 To Grid.Cols - 1
                    Assert.Equal(Grid.Cell(R, C).Text, CStr(Used.Cells(R, C).Text))
                Next
            Next
            Book.Close()
            App.Quit()
        Finally
            ' The temp workbook is removed whether the asserts pass or throw.
            File.Delete(FileName)
        End Try
    End Sub

    <Fact>
    Public Sub The_opening_import_takes_a_workbook_into_its_grid_below_the_template_header()
        Dim Main As MuliFormNep = TestApp.Start()
        ' The workbook is built with a FlexCell grid and exported, so it has the same 5 by 23
        ' shape that the import is later expected to keep.
        Dim FileName As String = Path.Combine(Path.GetTempPath(), "members-" & Guid.NewGuid().ToString("N") & ".xls")
        Using Sheet As New FlexCell.Grid
            Sheet.Rows = 5
            Sheet.Cols = 23
            Sheet.Cell(1, 1).Text = "Members"
            ' The file's own text in cell (2, 2) is expected to be replaced by the form's template
            ' header after the import.
            Sheet.Cell(2, 2).Text = "MembIDNO"
            Sheet.Cell(3, 1).Text = "1" : Sheet.Cell(3, 2).Text = "501" : Sheet.Cell(3, 3).Text = "सीता"
            Sheet.Cell(4, 1).Text = "2" : Sheet.Cell(4, 2).Text = "502" : Sheet.Cell(4, 3).Text = "गीता"
            Sheet.Cell(4, 22).Text = "2081.04.01"
            Sheet.ExportToExcel(FileName)
        End Using
        Try
            Main.mcOpnImport.PerformClick()
            Dim Frm As FrmOpnImport = TestApp.Forms.FrmOpnImport
            Frm.CmbType.SelectedIndex = 0
            ' The private strDestination field is set by reflection, so that Sho_Tebul reads this
            ' temp file.
            GetType(FrmOpnImport).GetField("strDestination", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Frm, FileName)
            Frm.Sho_Tebul()
            With Frm.BimGrid
                ' Choosing import type 0 puts the value "CustomerList" into main grid cell (40,
                ' 2).
                Assert.Equal("CustomerList", Main.MainGrid.Cell(40, 2).Text)
                Assert.Equal("सदस्य नं.", .Cell(2, 2).Text)
                Assert.Equal("501", .Cell(3, 2).Text)
                Assert.Equal("गीता", .Cell(4, 3).Text)
                Assert.Equal("2081.04.01", .Cell(4, 22).Text)
                Assert.Equal(23, .Cols)
                Assert.Equal("1", Frm.TxtLine.Text)
                ' After the import the grid keeps the workbook's 5 rows and 23 columns, including
                ' the far cell at column 22.
                Assert.Equal(5, .Rows)
            End With
        Finally
            File.Delete(FileName)
        End Try
    End Sub
End Class
