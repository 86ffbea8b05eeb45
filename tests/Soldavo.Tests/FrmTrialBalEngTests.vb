Imports System.IO
Imports Soldavo

Public Class FrmTrialBalEngTests
    ''' <summary>
    ''' Starts from the freshly seeded database and posts two vouchers on the working day before
    ''' opening the trial balance. The cash figures below are consistent with the first code being
    ''' debited and the second credited. That makes cash (80) 1000 in and 50 out.
    ''' </summary>
    Private Function Open_Form() As FrmTrialBalEng
        Dim Main As MuliFormNep = TestApp.Start()
        FormDriver.Post("2081.04.01", 80, 30.01, 1000)
        FormDriver.Post("2081.04.01", 150.04, 80, 50)
        Main.mcTrialBal.PerformClick()
        Application.DoEvents()
        Return TestApp.Forms.FrmTrialBalEng
    End Function

    <Fact>
    Public Sub The_trial_balance_of_the_period_is_shown_printed_and_exported()
        Dim Frm As FrmTrialBalEng = Open_Form()
        Frm.ButtShow.PerformClick()
        With Frm.BimGrid
            ' The first debit row holds serial 1, the cash title, its net balance 950 (1000 − 50)
            ' and its code 80 in column 6. Row 11 holds head 150.04 with its 50.
            Assert.Equal({"1", " नगद", "950", "80"}, {.Cell(10, 1).Text, .Cell(10, 2).Text, .Cell(10, 4).Text, .Cell(10, 6).Text})
            Assert.Equal({"150.04", "50"}, {.Cell(11, 6).Text, .Cell(11, 4).Text})
            Assert.Equal({"30.01", "1000"}, {.Cell(10, 12).Text, .Cell(10, 10).Text})
            ' Row 108 totals both sides: debits 950 + 50 = 1000 against the single credit of 1000.
            ' The row below it reads that total in words.
            Assert.Equal({"1000", "1000"}, {.Cell(108, 4).Text, .Cell(108, 10).Text})
            Assert.Equal("In words : Rupees One Thousand Only", .Cell(109, 1).Text)
            Assert.Equal("2081.04.01 देखि 2081.04.01", .Cell(5, 1).Text)
        End With
        Assert.Empty(TestApp.Messages)

        ' Clicking a figure sums the selected cells into the main window's label as total, average
        ' and count.
        FormDriver.Click_Cell(Frm.BimGrid, 10, 4)
        Assert.Equal("जम्मा: 950, औसत: 950, संख्या: 1", TestApp.Forms.MuliFormNep.LblJodJamma.Text)

        Dim Target As String = Path.Combine(Path.GetTempPath(), "trial" & Guid.NewGuid().ToString("N"))
        FormDriver.Close_Preview()
        Frm.ButtPrint.PerformClick()
        Assert.True(FormDriver.Previewed)
        ' The main window's save dialog is answered with Target, and the export appends ".xls" to
        ' the chosen name.
        FileDialogs.Pick(TestApp.Forms.MuliFormNep.SVDlg, Target)
        Frm.ButtExport.PerformClick()
        Assert.True(File.Exists(Target & ".xls"))
        File.Delete(Target & ".xls")
    End Sub

    <Fact>
    Public Sub An_unbalanced_ledger_is_reported_with_its_difference()
        Dim Frm As FrmTrialBalEng = Open_Form()
        ' This adds a debit of 100 to cash with no credit side. Debits then total 1100 against
        ' 1000, and the 100 gap is reported in one message.
        TestApp.Scalar("INSERT INTO mainledger (TheDate, TheDateSN, DebLedgCode, DebAmtRs) VALUES ('2081.04.01', " & MoreJOBs.DateSN("2081.04.01") & ", 80, 100)")
        Frm.ButtShow.PerformClick()
        Assert.Equal("1100", Frm.BimGrid.Cell(108, 4).Text)
        Assert.Contains("Different = 100", Assert.Single(TestApp.Messages))
    End Sub
End Class
