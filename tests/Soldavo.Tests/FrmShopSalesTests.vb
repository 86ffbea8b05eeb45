Imports System.Reflection
Imports Soldavo

Public Class FrmShopSalesTests
    ''' <summary>
    ''' Member 101 and products 1 (rate 100, cost 80) and 2 (rate 50, cost 40); the bill is opened from the menu.
    ''' </summary>
    Private Function Open_Bill() As FrmShopSales
        Dim Main As MuliFormNep = TestApp.Start()
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम');" &
            "INSERT INTO productlist (PrdCode, PrdName, PrdBrand, SalesRate, OrgRate, BigUnit, SmlUnit) VALUES (1, 'चिनी', 'A', 100, 80, 'बोरा', 'केजी'), (2, 'चामल', 'B', 50, 40, 'बोरा', 'केजी')")
        Main.mcSalesBill.PerformClick()
        Return TestApp.Forms.FrmShopSales
    End Function

    ''' <summary>
    ''' Raises the protected OnKeyDown with Enter through reflection, as a real key press would.
    ''' </summary>
    Private Sub Press_Enter(ByVal Box As Control)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Enter on the code looks the product up, then ButtLoad adds a line with the quantity and the
    ''' line discount; an empty Disc means no discount.
    ''' </summary>
    Private Sub Put(ByVal Frm As FrmShopSales, ByVal Code As String, ByVal Qty As String, ByVal Disc As String)
        Frm.txtProdCode.Text = Code
        Press_Enter(Frm.txtProdCode)
        Frm.txtQty.Text = Qty
        Frm.txtDiscAmt.Text = Disc
        Frm.ButtLoad.PerformClick()
    End Sub

    <Fact>
    Public Sub A_bill_with_line_and_bill_discounts_posts_reloads_and_deletes()
        Dim Frm As FrmShopSales = Open_Bill()
        ' The first bill on an empty sales table is number 1.
        Assert.Equal("1", Frm.txtBillNo.Text)
        Frm.txtMembIDNO.Text = "101"
        Press_Enter(Frm.txtMembIDNO)
        Put(Frm, "1", "2", "10")
        Put(Frm, "2", "4", "")
        ' 2 × 100 + 4 × 50 = 400 sale value.
        Assert.Equal("400", Frm.BimGrid.Cell(70, 8).Text)
        ' Cost value 2 × 80 + 4 × 40 = 320.
        Assert.Equal("320", Frm.BimGrid.Cell(70, 12).Text)
        Frm.TxtTotDiscAmt.Text = "20"
        Frm.ButtPost.PerformClick()

        Assert.Contains("यो विक्री विल सफलतापुर्वक मुलखातामा पोष्ट भयो ।", TestApp.Messages)
        ' The stored line totals add up to 400, before any discount.
        Assert.Equal(400.0, CDbl(TestApp.Scalar("SELECT SUM(TotalAmt) FROM tblsales WHERE InvNo = 1 AND MembIDNO = 101")))
        ' The member owes the bill less both discounts: 400 - 10 - 20.
        Assert.Equal(370.0, CDbl(TestApp.Scalar("SELECT SUM(IF(DebLedgCode = 120.02, DebAmtRs, 0)) - SUM(IF(CrdLedgCode = 120.02, CrdAmtRs, 0)) FROM mainledger WHERE AccType = 12 AND BillNo = 1")))
        ' Ledger 130.01 is credited with the cost, 320.
        Assert.Equal(320.0, CDbl(TestApp.Scalar("SELECT SUM(CrdAmtRs) FROM mainledger WHERE CrdLedgCode = 130.01")))

        Frm.BtnNewBill.PerformClick()
        ' A new bill takes number 2 and starts with an empty grid.
        Assert.Equal("2", Frm.txtBillNo.Text)
        Assert.Equal("", Frm.BimGrid.Cell(2, 2).Text)
        Frm.txtBillNo.Text = "1"
        Press_Enter(Frm.txtBillNo)
        ' Reloading bill 1 brings back both lines, with the second product code in row 3, together
        ' with the member.
        Assert.Equal("2", Frm.BimGrid.Cell(3, 2).Text)
        Assert.Equal("400", Frm.BimGrid.Cell(70, 8).Text)
        Assert.Equal("101", Frm.txtMembIDNO.Text)

        Frm.ButtDelete.PerformClick()
        ' Deleting the bill removes both its sales rows and its AccType 12 ledger rows.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM tblsales")))
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger WHERE AccType = 12")))
    End Sub

    <Fact>
    Public Sub A_zero_quantity_or_an_unknown_product_code_is_refused()
        Dim Frm As FrmShopSales = Open_Bill()
        ' Code 9 is not in productlist.
        Put(Frm, "9", "1", "")
        Assert.Contains("सामानको कोड भेटिएन ।", TestApp.Messages)
        Put(Frm, "1", "0", "")
        ' Both Put calls together produced this check message twice.
        Assert.Equal(2, TestApp.Messages.FindAll(Function(M) M = "सामानको कोड र परिमाण जाँच गर्नुहोस ।").Count)
        ' Neither attempt put a line into the grid.
        Assert.Equal("", Frm.BimGrid.Cell(2, 2).Text)
    End Sub
End Class
