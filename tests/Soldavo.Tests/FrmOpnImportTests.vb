Imports System.IO
Imports Soldavo

Public Class FrmOpnImportTests
    ''' <summary>A workbook as a user fills the exported template: its header rows, then the data rows.</summary>
    Private Function Workbook(ByVal Cols As Integer, ByVal Header As Integer, ByVal Rows As String()()) As String
        ' A GUID in the name keeps repeated or parallel tests from sharing a file.
        Dim FileName As String = Path.Combine(Path.GetTempPath(), "import-" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using Sheet As New FlexCell.Grid
            Sheet.Cols = Cols
            ' For example, Header 3 with two data rows gives 3 + 2 + 1 = 6 rows, and the data goes
            ' to rows 4 and 5.
            Sheet.Rows = Header + Rows.Length + 1
            Sheet.Cell(1, 3).Text = "Import"
            Sheet.Cell(Header, 1).Text = "S.N."
            For R As Integer = 0 To Rows.Length - 1
                For C As Integer = 0 To Rows(R).Length - 1
                    ' Value C of a data row goes to grid column C + 1, because the template's
                    ' columns start at 1.
                    Sheet.Cell(Header + 1 + R, C + 1).Text = Rows(R)(C)
                Next
            Next
            Sheet.ExportToExcel(FileName)
        End Using
        Return FileName
    End Function

    ''' <summary>
    ''' Kind is the CmbType index: in these tests, 4 is opening balances and 0 is members.
    ''' </summary>
    Private Function Open_Import(ByVal Main As MuliFormNep, ByVal Kind As Integer, ByVal FileName As String) As FrmOpnImport
        Main.mcOpnImport.PerformClick()
        Dim Frm As FrmOpnImport = TestApp.Forms.FrmOpnImport
        Frm.CmbType.SelectedIndex = Kind
        ' The pick is queued before btnOpen because the open dialog blocks until it is answered.
        FileDialogs.Pick(Main.OPDlg, FileName)
        Frm.btnOpen.PerformClick()
        ' Once loaded, the workbook is deleted, so from here on the form's grid holds the data
        ' that gets imported.
        File.Delete(FileName)
        ' The password is set last; ButtImport is only usable once TxtPW matches.
        Frm.TxtPW.Text = "<IMPORT_PASSWORD>"
        Return Frm
    End Function

    <Fact>
    Public Sub Opening_balances_from_a_workbook_post_one_voucher_a_line()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmOpnImport = Open_Import(Main, 4, Workbook(15, 3, {
            New String() {"101", "0", "101", "80", "0", "नगद मौज्दात", "5000", "0", "", "", "0", "0", "1", "1"},
            New String() {"101", "0", "101", "0", "60.01", "कर्मचारी भुक्तानी", "0", "5000", "", "", "0", "0", "1", "1"}}))
        ' Row 5 is the second data row (header 3, then rows 4 and 5), and its column 8 holds the
        ' credit of 5000.
        Assert.Equal("5000", Frm.BimGrid.Cell(5, 8).Text)
        Frm.ButtImport.PerformClick()

        Assert.Contains("उल्लेखित विवरण डाटावेसमा सार्ने कार्य सम्पन्न भयो । एक पटक निश्चित गर्नुहोस ।", TestApp.Messages)
        ' Each workbook line becomes its own voucher, numbered 1 and 2, dated 2081.04.01 and
        ' flagged as opening.
        Assert.Equal("1,2", TestApp.Scalar("SELECT GROUP_CONCAT(voucherno ORDER BY voucherno) FROM mainledger WHERE TheDate = '2081.04.01' AND IsOpening = 1"))
        ' One line debits 5000 and the other credits 5000, so the ledger nets to zero.
        Assert.Equal(0.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs) - SUM(CrdAmtRs) FROM mainledger")))
        ' After using 1 and 2, the voucher counter stands at 3.
        Assert.Equal(3.0, CDbl(TestApp.Scalar("SELECT voucherno FROM voucherno")))
    End Sub

    <Fact>
    Public Sub Members_from_a_workbook_are_added_without_a_blank_one()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmOpnImport = Open_Import(Main, 0, Workbook(23, 2, {
            New String() {"1", "501", "सीता", "Sita", "2040.01.01", "2"}, New String() {"2", "502", "गीता", "Gita", "2042.05.01", "2"}}))
        Frm.ButtImport.PerformClick()
        Assert.Equal("उल्लेखित विवरण डाटावेसमा सार्ने कार्य सम्पन्न भयो । एक पटक निश्चित गर्नुहोस ।", TestApp.Messages.Last())
        ' Exactly the two filled rows are stored, 501 and 502, with their names.
        Assert.Equal("501 सीता,502 गीता", TestApp.Scalar("SELECT GROUP_CONCAT(MembIDNO, ' ', MemName ORDER BY MembIDNO) FROM infomember"))
    End Sub

    <Fact>
    Public Sub The_import_stays_shut_without_the_password()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcOpnImport.PerformClick()
        Dim Frm As FrmOpnImport = TestApp.Forms.FrmOpnImport
        Frm.TxtPW.Text = "import"
        ' The text "import" leaves the Nepali form's button disabled, although the English form
        ' below accepts it.
        Assert.False(Frm.ButtImport.Enabled)
    End Sub

    <Fact>
    Public Sub The_English_form_imports_typed_opening_balances_once_the_password_matches()
        Dim Main As MuliFormNep = TestApp.Start()
        Assert.True(Main.Sign_In("admin", "admin", True))
        Main.mcOpnImport.PerformClick()
        Dim Frm As FrmOpnImportEng = TestApp.Forms.FrmOpnImportEng
        Frm.CmbType.SelectedIndex = 4
        ' TxtLine gives the number of typed lines: 2, for grid rows 4 and 5.
        Frm.TxtLine.Text = "2"
        With Frm.BimGrid
            .Cell(4, 1).Text = "101" : .Cell(4, 4).Text = "80" : .Cell(4, 7).Text = "700" : .Cell(4, 13).Text = "1"
            .Cell(5, 1).Text = "101" : .Cell(5, 5).Text = "60.01" : .Cell(5, 8).Text = "700" : .Cell(5, 13).Text = "1"
        End With
        Frm.TxtPW.Text = "wrong"
        ' With a non-matching password the button stays disabled; changing TxtPW to the matching
        ' text enables it.
        Assert.False(Frm.ButtImport.Enabled)
        Frm.TxtPW.Text = "import"
        Frm.ButtImport.PerformClick()

        Assert.Contains("Record(s) importing has been completed. Please check as well.", TestApp.Messages)
        ' The typed lines give the same result as the workbook import: one voucher per line,
        ' entered by admin for member 101.
        Assert.Equal("1,2", TestApp.Scalar("SELECT GROUP_CONCAT(voucherno ORDER BY voucherno) FROM mainledger WHERE TheDate = '2081.04.01' AND EntryBy = 'admin' AND MembIDNO = 101"))
        Assert.Equal(0.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs) - SUM(CrdAmtRs) FROM mainledger")))
        Assert.Equal(3.0, CDbl(TestApp.Scalar("SELECT voucherno FROM voucherno")))
    End Sub

    <Fact>
    Public Sub Member_rows_without_a_number_are_skipped_and_names_kept_whole()
        Dim Main As MuliFormNep = TestApp.Start()
        Dim Frm As FrmOpnImport = Open_Import(Main, 0, Workbook(23, 2, {
            New String() {"1", "501", "सीता", "Sita", "2040.01.01", "2", "", "", "माया"}, New String() {}, New String() {"2", "502", "गीता", "Gita", "2042.05.01", "2"}}))
        Frm.ButtImport.PerformClick()
        ' The second member gave no ninth value, so its MemMother is empty and shows here as '-'.
        Assert.Equal("501 माया,502 -", TestApp.Scalar("SELECT GROUP_CONCAT(MembIDNO, ' ', IFNULL(NULLIF(MemMother, ''), '-') ORDER BY MembIDNO) FROM infomember"))
    End Sub
End Class
