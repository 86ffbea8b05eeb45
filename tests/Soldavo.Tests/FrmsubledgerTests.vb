Imports System.IO
Imports Soldavo

Public Class FrmsubledgerTests
    ''' <summary>
    ''' Data rows start at 7, after the template's header rows. The code is matched in column 2, and
    ''' First throws if no row holds it.
    ''' </summary>
    Private Function Row_Of(ByVal Grid As FlexCell.Grid, ByVal Code As String) As Integer
        Return Enumerable.Range(7, Grid.Rows - 7).First(Function(R) Grid.Cell(R, 2).Text = Code)
    End Function

    ''' <summary>Depreciation 150.09 in expense group 5, sub-type 4, on either form (the same box names).</summary>
    Private Sub Fill_New_Head(ByVal Frm As Form)
        ' Controls.Find with True searches nested containers, so the same box names reach the
        ' controls on both Frmsubledger and FrmsubledgerEng.
        Dim Box = Function(Name As String) Frm.Controls.Find(Name, True)(0)
        CType(Box("CmbMainLedg"), ComboBox).SelectedIndex = 0
        Box("TxtSLCode").Text = "150.09"
        Box("TxtTitle").Text = "ह्रास खर्च"
        CType(Box("CmbType"), ComboBox).SelectedIndex = 4
        CType(Box("CmbSType"), ComboBox).SelectedIndex = 4
        Box("TxtIntRate").Text = "2"
    End Sub

    <Fact>
    Public Sub A_ledger_head_is_added_edited_listed_and_exported()
        TestApp.Start().mcSubLedg.PerformClick()
        Application.DoEvents()
        Dim Frm As Frmsubledger = TestApp.Forms.Frmsubledger
        ' Row 7, the first data row, shows the first seeded head's title in column 3.
        Assert.Equal("साधारण शेयर", Frm.BimGrid.Cell(7, 3).Text)
        Fill_New_Head(Frm)
        Frm.ButtAddNew.PerformClick()
        ' The combo indexes map to stored codes as follows: main ledger index 0 becomes LedgerNo
        ' 2, type index 4 becomes GrpCode 5, and sub-type index 4 becomes LedgNat 4. The rate box
        ' text 2 becomes DefIntPct 2.
        Assert.Equal("2|ह्रास खर्च|5|4|2", TestApp.Scalar("SELECT CONCAT(LedgerNo, '|', TitleText, '|', GrpCode, '|', LedgNat, '|', DefIntPct) FROM subledgers WHERE TitleNo = 150.09"))
        ' The grid has one row per head below row 7, so 9 rows means the seeded heads plus the new
        ' one.
        Assert.Equal(9, Frm.BimGrid.Rows - 7)

        ' Clicking a head's title cell loads its code, title and group into the edit boxes.
        FormDriver.Click_Cell(Frm.BimGrid, Row_Of(Frm.BimGrid, "150.05"), 3)
        Assert.Equal({"150.05", "तलव खर्च", "खर्च समूह ५"}, {Frm.TxtSLCode.Text, Frm.TxtTitle.Text, Frm.CmbType.Text})
        Frm.TxtTitle.Text = "तलव तथा भत्ता खर्च"
        Frm.ButtUpdate.PerformClick()
        ' Only the title was changed, so GrpCode 5 and LedgNat 5 are written back unchanged.
        Assert.Equal("तलव तथा भत्ता खर्च|5|5", TestApp.Scalar("SELECT CONCAT(TitleText, '|', GrpCode, '|', LedgNat) FROM subledgers WHERE TitleNo = 150.05"))
        Assert.Equal("तलव तथा भत्ता खर्च", Frm.BimGrid.Cell(Row_Of(Frm.BimGrid, "150.05"), 3).Text)

        Dim Target As String = Path.Combine(Path.GetTempPath(), "sl" & Guid.NewGuid().ToString("N"))
        FileDialogs.Pick(TestApp.Forms.MuliFormNep.SVDlg, Target)
        Frm.ButtExport.PerformClick()
        Assert.True(File.Exists(Target & ".xls"))
        File.Delete(Target & ".xls")
    End Sub

    <Fact>
    Public Sub Cash_with_no_sub_type_list_still_loads_its_own_balance()
        Dim Main As MuliFormNep = TestApp.Start()
        ' The opening balance is set before the form opens, so the form reads it with the heads.
        TestApp.Scalar("UPDATE subledgers SET LastFYBal = 5000 WHERE TitleNo = 80")
        Main.mcSubLedg.PerformClick()
        Application.DoEvents()
        Dim Frm As Frmsubledger = TestApp.Forms.Frmsubledger
        ' Choosing main ledger index 2 and raising the filter label's click narrows the list.
        ' Another head is then clicked first, so TxtLastBal must change to show cash's own 5000.
        Frm.CmbMainLedg.SelectedIndex = 2
        FormDriver.Raise(Frm.LabFilter, "OnClick", EventArgs.Empty)
        FormDriver.Click_Cell(Frm.BimGrid, Row_Of(Frm.BimGrid, "110.01"), 3)
        FormDriver.Click_Cell(Frm.BimGrid, Row_Of(Frm.BimGrid, "80"), 3)
        Assert.Equal("5000", Frm.TxtLastBal.Text)
    End Sub

    <Fact>
    Public Sub A_code_already_in_use_is_refused()
        TestApp.Start().mcSubLedg.PerformClick()
        Application.DoEvents()
        Dim Frm As Frmsubledger = TestApp.Forms.Frmsubledger
        Fill_New_Head(Frm)
        ' The new head reuses the existing code 150.05. It is refused with a "Duplicate" message,
        ' and GROUP_CONCAT shows a single unchanged title, so no second row was written.
        Frm.TxtSLCode.Text = "150.05"
        Frm.ButtAddNew.PerformClick()
        Assert.Contains("Duplicate", TestApp.Messages.Last())
        Assert.Equal("तलव खर्च", TestApp.Scalar("SELECT GROUP_CONCAT(TitleText) FROM subledgers WHERE TitleNo = 150.05"))
    End Sub

    <Fact>
    Public Sub The_English_form_adds_and_edits_heads_with_the_group_codes_of_the_ledger()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Signing in with the third argument True makes the same menu item open FrmsubledgerEng
        ' instead.
        Main.Sign_In("admin", "admin", True)
        Main.mcSubLedg.PerformClick()
        Application.DoEvents()
        Dim Frm As FrmsubledgerEng = TestApp.Forms.FrmsubledgerEng
        Fill_New_Head(Frm)
        Frm.ButtAddNew.PerformClick()
        ' The same boxes and indexes give the same LedgerNo, GrpCode and LedgNat as on the first
        ' form.
        Assert.Equal("2|ह्रास खर्च|5|4", TestApp.Scalar("SELECT CONCAT(LedgerNo, '|', TitleText, '|', GrpCode, '|', LedgNat) FROM subledgers WHERE TitleNo = 150.09"))
        Assert.Equal("ह्रास खर्च", Frm.BimGrid.Cell(Row_Of(Frm.BimGrid, "150.09"), 3).Text)

        TestApp.Messages.Clear()
        ' Moving from cash to another head raises no message. The combos then show the head's own
        ' group and main ledger.
        FormDriver.Click_Cell(Frm.BimGrid, Row_Of(Frm.BimGrid, "80"), 3)
        FormDriver.Click_Cell(Frm.BimGrid, Row_Of(Frm.BimGrid, "60.01"), 3)
        Assert.Empty(TestApp.Messages)
        Assert.Equal({"दायित्व समूह ४", "दायित्व खाता - ५"}, {Frm.CmbType.Text, Frm.CmbMainLedg.Text})
        Frm.TxtTitle.Text = "तलव तिर्न बाँकी"
        Frm.ButtUpdate.PerformClick()
        ' After the title is edited, GrpCode stays 28 and LedgerNo 5, even though the type combo
        ' reads group 4. The stored codes come from the head's ledger, not from the combo
        ' position.
        Assert.Equal("तलव तिर्न बाँकी|28|5", TestApp.Scalar("SELECT CONCAT(TitleText, '|', GrpCode, '|', LedgerNo) FROM subledgers WHERE TitleNo = 60.01"))

        Dim Target As String = Path.Combine(Path.GetTempPath(), "sle" & Guid.NewGuid().ToString("N"))
        FileDialogs.Pick(TestApp.Forms.MuliFormNep.SVDlg, Target)
        Frm.ButtExport.PerformClick()
        Assert.True(File.Exists(Target & ".xls"))
        File.Delete(Target & ".xls")
    End Sub
End Class
