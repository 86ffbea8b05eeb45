Imports System.IO
Imports Soldavo

Public Class FrmProfitLossEngTests
    ''' <summary>Loan interest 160.02 earned 1000 in cash; Salary 150.05 paid in cash.</summary>
    Private Function Show_Report(ByVal Salary As Double) As FrmProfitLossEng
        Dim Main As MuliFormNep = TestApp.Start()
        ' According to the summary, 80 is the cash side of both postings; both are dated
        ' 2081.04.01.
        FormDriver.Post("2081.04.01", 80, 160.02, 1000)
        FormDriver.Post("2081.04.01", 150.05, 80, Salary)
        Main.mcProfitLoss.PerformClick()
        ' Pending messages are processed before the form is fetched and shown.
        Application.DoEvents()
        Dim Frm As FrmProfitLossEng = TestApp.Forms.FrmProfitLossEng
        Frm.ButtShow.PerformClick()
        Return Frm
    End Function

    <Fact>
    Public Sub The_profit_of_the_period_is_shared_out_written_in_words_and_exported()
        Dim Frm As FrmProfitLossEng = Show_Report(400)
        With Frm.BimGrid
            Assert.Equal({"तलव खर्च", "400", "150.05"}, {.Cell(10, 2).Text, .Cell(10, 4).Text, .Cell(10, 6).Text})
            Assert.Equal({"ऋणबाट व्याज", "1000", "160.02"}, {.Cell(10, 8).Text, .Cell(10, 10).Text, .Cell(10, 12).Text})
            ' Income 1000 less expense 400 gives a profit of 600 in row 109, which rows 110 and
            ' 111 split into 150 and 450.
            Assert.Equal({"600", "150", "450"}, {.Cell(109, 4).Text, .Cell(110, 4).Text, .Cell(111, 4).Text})
            ' The amount in words is the 450 from row 111.
            Assert.Equal("In words : Rupees Four Hundred Fifty Only", .Cell(112, 1).Text)
        End With
        Dim Target As String = Path.Combine(Path.GetTempPath(), "pl" & Guid.NewGuid().ToString("N"))
        ' The pick is queued before the export click; the file appears under the chosen name with
        ' ".xls" added.
        FileDialogs.Pick(TestApp.Forms.MuliFormNep.SVDlg, Target)
        Frm.ButtExport.PerformClick()
        Assert.True(File.Exists(Target & ".xls"))
        File.Delete(Target & ".xls")
        ' Exporting records the report name in main grid cell (40, 2).
        Assert.Equal("ProfitLoss", TestApp.Forms.MuliFormNep.MainGrid.Cell(40, 2).Text)
    End Sub

    <Fact>
    Public Sub A_loss_is_carried_to_the_income_side()
        Dim Frm As FrmProfitLossEng = Show_Report(1300)
        With Frm.BimGrid
            ' With expense 1300, the loss is 1300 - 1000 = 300. It is shown in income column 10,
            ' so both sides total 1300.
            Assert.Equal({"300", "", "1300", "1300"}, {.Cell(109, 10).Text, .Cell(109, 1).Text, .Cell(111, 10).Text, .Cell(111, 4).Text})
            ' In a loss, row 109 leaves the expense-side profit cell empty.
            Assert.Equal("", .Cell(109, 4).Text)
        End With
    End Sub
End Class
