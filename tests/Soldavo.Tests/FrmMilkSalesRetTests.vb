Imports System.Reflection
Imports Soldavo

Public Class FrmMilkSalesRetTests
    ''' <summary>Member 101 holds milk account 5.</summary>
    Private Function Open_Bill() As FrmMilkSalesRet
        Dim Main As MuliFormNep = TestApp.Start()
        ' The sales form finds the member through milk account IDNO 5, not through member number
        ' 101.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName, MemVDCMP, MemWardNo, MemTole) VALUES (101, 'राम', 'धुलिखेल', 3, 'बजार');" &
            "INSERT INTO infomilk (MembIDNO, IDNO, RecordNo) VALUES (101, 5, 1)")
        ' Messages is cleared so later checks see only what the sales form reports.
        TestApp.Messages.Clear()
        Main.RetailToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return TestApp.Forms.FrmMilkSalesRet
    End Function

    <Fact>
    Public Sub A_bill_part_paid_in_cash_posts_balanced_vouchers_and_shows_in_the_sales_report()
        Dim Frm As FrmMilkSalesRet = Open_Bill()
        Frm.txtBillNo.Text = "7"
        Frm.txtMembIDNO.Text = "5"
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Frm.txtMembIDNO, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal("राम", Frm.cmbFullName.Text)
        Assert.Equal("60", Frm.txtRate.Text)
        Frm.txtQty.Text = "2.5"
        Frm.TxtCash.Text = "100"
        ' The bill is 2.5 × 60 = 150, of which 100 is paid in cash.
        Frm.ButtPost.PerformClick()

        Assert.Contains("यो विक्री विल सफलतापुर्वक मुलखातामा पोष्ट भयो ।", TestApp.Messages)
        ' The sale is stored in milkcoll with InType 2, which keeps it apart from collection rows
        ' of type 0.
        Assert.Equal("5|2.5|60|2", TestApp.Scalar("SELECT CONCAT_WS('|', MembIDNO, MilkQty, MilkRate, InType) FROM milkcoll"))
        ' Debits and credits of bill 7 match at 350, which makes the voucher balanced.
        Assert.Equal(350.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs) FROM mainledger WHERE AccType = 8 AND BillNo = 7")))
        Assert.Equal(350.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE AccType = 8 AND BillNo = 7")))
        ' The member still owes what the cash did not cover.
        Assert.Equal(50.0, CDbl(TestApp.Scalar("SELECT SUM(DebAmtRs - CrdAmtRs) FROM mainledger WHERE DebLedgCode = 120.03 OR CrdLedgCode = 120.03")))
        Assert.Equal(100.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 160.04")))

        Frm.BtnReport.PerformClick()
        Application.DoEvents()
        Dim Rep As FrmMilkCollRep = TestApp.Forms.FrmMilkCollRep
        ' The report opens on the sales type, index 2, and its amount column repeats the 150.
        Assert.Equal(2, Rep.CmbInType.SelectedIndex)
        Assert.Equal("राम", Rep.BimGrid.Cell(1, 3).Text)
        Assert.Equal("2.5", Rep.BimGrid.Cell(1, 4).Text)
        Assert.Equal("150", Rep.BimGrid.Cell(1, 8).Text)
    End Sub

    <Fact>
    Public Sub The_collection_item_lists_the_milk_collected()
        Open_Bill().Close()
        TestApp.Scalar("INSERT INTO milkcoll (MembIDNO, TheDate, DateSN, MilkQty, MilkRate, InType) VALUES (5, '2081.04.01', 1, 12, 50, 0), (5, '2081.04.01', 1, 3, 60, 2)")
        TestApp.Forms.MuliFormNep.mcMilkColl.PerformClick()
        Application.DoEvents()
        Dim Rep As FrmMilkCollRep = TestApp.Forms.FrmMilkCollRep
        Assert.Equal(0, Rep.CmbInType.SelectedIndex)
        ' Only the InType 0 row is listed, after the header, because the report opens on index 0.
        Assert.Equal(2, Rep.BimGrid.Rows)
        ' The amount is 12 × 50 = 600.
        Assert.Equal("राम|12|600", Rep.BimGrid.Cell(1, 3).Text & "|" & Rep.BimGrid.Cell(1, 4).Text & "|" & Rep.BimGrid.Cell(1, 8).Text)
    End Sub

    <Fact>
    Public Sub Cash_short_of_the_total_without_an_account_number_is_refused()
        Dim Frm As FrmMilkSalesRet = Open_Bill()
        Frm.CmbMilk.SelectedIndex = 0
        ' At 10 units the bill exceeds the 200 cash, and with no account number the shortfall has
        ' nowhere to go.
        Frm.txtQty.Text = "10"
        Frm.TxtCash.Text = "200"
        Frm.ButtPost.PerformClick()
        Assert.Equal({"खाता नम्वर उल्लेख गर्नुहोस"}, TestApp.Messages)
        ' The refusal comes before any voucher is written.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger")))
    End Sub

    <Fact>
    Public Sub A_number_that_matches_no_account_turns_posting_off()
        Dim Frm As FrmMilkSalesRet = Open_Bill()
        ' A failed lookup after a successful one must clear the name and switch posting off rather
        ' than keep the earlier account.
        For Each Number As String In {"5", "9"}
            Frm.txtMembIDNO.Text = Number
            FormDriver.Raise(Frm.txtMembIDNO, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Next
        Assert.Equal("", Frm.cmbFullName.Text)
        Assert.False(Frm.ButtPost.Enabled)
    End Sub
End Class
