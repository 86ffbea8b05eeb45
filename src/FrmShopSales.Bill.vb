Imports MySqlConnector

Partial Public Class FrmShopSales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each form instance has its own connection built from the main form's connection string. The
    ''' methods here open it on demand and close it again once their reader or command is done.
    ''' </summary>
    Dim BimConn As New MySqlConnection(MuliFormNep.ConnStr)
    ''' <summary>
    ''' Holds the SQL text handed to Write_Logs. Only Delete_Bill sets it in this code.
    ''' </summary>
    Dim logmsg As String
    ''' <summary>
    ''' True once txtMembIDNO has been found in infomember; any edit of the number clears it.
    ''' </summary>
    Dim membfound As Boolean

    Public Sub New()
        InitializeComponent()
        ' The clear-after-add setting comes from main grid cell (49, 8), the same cell
        ' ChkKlear_CheckedChanged writes, so it carries over between openings. An empty cell gives
        ' 0 through Val, which is unchecked.
        ChkKlear.CheckState = CInt(Val(MuliFormNep.MainGrid.Cell(49, 8).Text))
        ' New_Bill runs after InitializeComponent because it fills BimGrid and txtBillNo, which
        ' must already exist.
        New_Bill()
    End Sub

    ''' <summary>
    ''' BimGrid layout read by Add_Purchase: item rows 2-69, totals row 70. Columns: 2 code, 3 name,
    ''' 4 brand, 5 unit, 6 qty, 7 rate, 8 qty x rate, 9 discount, 10 VAT, 11 net, 12 cost, 13 remark,
    ''' 14 qty, 15 purchase rate (14 and 15 hidden).
    ''' </summary>
    Public Sub New_Bill()
        ' One header per grid column 1 to 15, so column c takes caps(c - 1).
        Dim caps() As String = {"क्र.सं.", "कोड", "सामानको नाम", "ब्राण्ड", "एकाइ", "परिमाण", "दर", "रकम", "छुट", "मु.अ.कर", "खुद रकम", "लागत", "कैफियत", "परिमाण", "खरिद दर"}
        With BimGrid
            ' 71 rows give indexes 0 to 70: row 1 for headers, 2 to 69 for items and 70 for
            ' totals. Row 0 and column 0 are never written.
            .Rows = 71
            .Cols = 16
            For r As Integer = 1 To 70
                For c As Integer = 1 To 15
                    ' Every cell in rows 2 to 70 is blanked, so the lines and totals of a previous
                    ' bill disappear.
                    .Cell(r, c).Text = If(r = 1, caps(c - 1), "")
                Next
            Next
            .Cell(70, 3).Text = "जम्मा"
            ' A width of 0 hides the raw quantity and purchase rate columns. BimGrid_DoubleClick
            ' still reads them back.
            .Column(14).Width = 0
            .Column(15).Width = 0
        End With
        txtMembIDNO.Clear() : cmbFullName.Text = "" : txtAddress.Clear()
        TxtAmt.Clear() : TxtTotDiscAmt.Clear() : TxtRowNo.Clear()
        ' A fresh bill can be posted. Load_Bill disables posting again when it finds saved lines.
        ButtPost.Enabled = True
        ' Next_BillNo runs last. Load_Bill relies on this and puts the saved number back
        ' afterwards.
        Next_BillNo()
    End Sub

    Sub Next_BillNo()
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' IFNULL turns the MAX of an empty table into 0, so the first bill is 1. A highest
            ' InvNo of 57 gives 58.
            Dim cmd As New MySqlCommand("SELECT IFNULL(MAX(InvNo), 0) + 1 FROM tblsales", BimConn)
            txtBillNo.Text = cmd.ExecuteScalar().ToString
            BimConn.Close()
        Catch ex As Exception
            ' On any failure the message is shown and txtBillNo keeps its previous text.
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub Sum_Bill()
        With BimGrid
            ' Columns 8 to 12 (amount, discount, VAT, net, cost) are totalled into row 70.
            ' Quantity is not totalled. Blank cells count as 0 through Val.
            For c As Integer = 8 To 12
                Dim tot As Double = 0
                For r As Integer = 2 To 69
                    tot += Val(.Cell(r, c).Text)
                Next
                .Cell(70, c).Text = Math.Round(tot, 2)
            Next
        End With
    End Sub

    ''' <summary>
    ''' The bill discount: TxtTotDiscAmt, or with ChkTotPCT that percentage of the column 8 total.
    ''' </summary>
    Function Bill_Disc() As Double
        ' The percentage applies to the gross total before line discounts. For example, a column 8
        ' total of 2000 with 5 gives 100.
        If ChkTotPCT.Checked Then Return Val(BimGrid.Cell(70, 8).Text) * Val(TxtTotDiscAmt.Text) / 100
        Return Val(TxtTotDiscAmt.Text)
    End Function

    ''' <summary>
    ''' The bill after line and bill discounts, VAT included.
    ''' </summary>
    Function Net_Bill() As Double
        ' Column 11 already has line discounts and VAT applied. For example, 1130 with a bill
        ' discount of 100 gives 1030.
        Return Val(BimGrid.Cell(70, 11).Text) - Bill_Disc()
    End Function

    Sub Put_Line(r As Integer, code As String, name As String, brand As String, unit As String, qty As Double, rate As Double, disc As Double, vat As Double, purRate As Double, remark As String)
        ' The values are in column order from 2 to 15, hence vals(c - 2). Net is qty x rate - disc
        ' + vat. For example, 2 x 50 with discount 10 and VAT 11.7 gives amount 100 and net 101.7.
        ' Cost is qty x purchase rate.
        Dim vals() As Object = {code, name, brand, unit, qty, rate, Math.Round(qty * rate, 2), Math.Round(disc, 2), Math.Round(vat, 2), Math.Round(qty * rate - disc + vat, 2), Math.Round(qty * purRate, 2), remark, qty, purRate}
        For c As Integer = 2 To 15
            BimGrid.Cell(r, c).Text = vals(c - 2).ToString
        Next
        ' Column 1 shows a serial number, so row 2 shows 1.
        BimGrid.Cell(r, 1).Text = r - 1
    End Sub

    Function Line_Disc() As Double
        ' With ChkPCT the box holds a percentage of qty x rate. For example, 4 x 25 at 10 gives
        ' 10. Without it, the box holds a flat amount.
        If ChkPCT.Checked Then Return Val(txtQty.Text) * Val(txtRate.Text) * Val(txtDiscAmt.Text) / 100
        Return Val(txtDiscAmt.Text)
    End Function

    Function Line_VAT() As Double
        ' VAT is 13 percent of the amount after the line discount. For example, (100 - 10) x 13 /
        ' 100 = 11.7.
        If ChkVAT.Checked Then Return (Val(txtQty.Text) * Val(txtRate.Text) - Line_Disc()) * 13 / 100
        Return 0
    End Function

    Sub Calc_Line()
        ' This is a live preview of the net figure Put_Line will write to column 11. Only the
        ' quantity and discount boxes call it here.
        LblCalc.Text = Math.Round(Val(txtQty.Text) * Val(txtRate.Text) - Line_Disc() + Line_VAT(), 2)
    End Sub

    ''' <summary>
    ''' Fills the line boxes from productlist; False leaves them empty for an unknown code.
    ''' </summary>
    Public Function Get_Product(ByVal code As String) As Boolean
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim cmd As New MySqlCommand("SELECT PrdName, PrdBrand, BigUnit, BUnit, SmlUnit, SUnit, SalesRate, OrgRate FROM productlist WHERE PrdCode = @PrdCode", BimConn)
        ' The code goes through Val, so leading zeros and trailing text are dropped before
        ' matching.
        cmd.Parameters.AddWithValue("@PrdCode", Val(code))
        Dim rdr As MySqlDataReader = cmd.ExecuteReader
        Dim p(7) As String
        ' The function's own name holds the result. When no row is read, every p entry is an empty
        ' string.
        Get_Product = rdr.Read
        For i As Integer = 0 To 7
            p(i) = If(Get_Product, rdr(i).ToString, "")
        Next
        ' Closed before the boxes change, because cmbProducts can run this again through its handler.
        rdr.Close()
        BimConn.Close()
        CmbUnit.Items.Clear() : LstUnit.Items.Clear()
        If Get_Product Then
            ' CmbUnit holds the two unit names and LstUnit the matching values at the same
            ' indexes. CmbUnit_SelectedIndexChanged keeps the two lists in step.
            CmbUnit.Items.AddRange({p(2), p(4)}) : LstUnit.Items.AddRange({p(3), p(5)})
            CmbUnit.SelectedIndex = 0
        End If
        ' This assignment also runs for an unknown code, which blanks the name, brand and both
        ' rates.
        cmbProducts.Text = p(0) : txtBrand.Text = p(1) : txtRate.Text = p(6) : txtPurRate.Text = p(7)
    End Function

    ''' <summary>
    ''' Writes the line boxes into row TxtRowNo, or the first empty item row, and totals the bill.
    ''' A known product code and a quantity above 0 are required.
    ''' </summary>
    Public Sub Add_Line()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim cmd As New MySqlCommand("SELECT COUNT(*) FROM productlist WHERE PrdCode = @PrdCode", BimConn)
        cmd.Parameters.AddWithValue("@PrdCode", Val(txtProdCode.Text))
        ' Existence is checked again here, because a typed code may never have gone through
        ' Get_Product.
        Dim known As Boolean = Val(cmd.ExecuteScalar().ToString) > 0
        BimConn.Close()
        If Val(txtQty.Text) <= 0 Or Not known Then
            MsgBox("सामानको कोड र परिमाण जाँच गर्नुहोस ।", vbCritical)
            Exit Sub
        End If
        ' TxtRowNo is set by BimGrid_DoubleClick when an existing line is being edited. When it is
        ' empty or out of range, the first row with an empty code is used. For example, with rows
        ' 2 to 4 filled, r becomes 5. When every row is full, the scan stops at 69 and that row is
        ' overwritten.
        Dim r As Integer = Val(TxtRowNo.Text)
        If r < 2 Or r > 69 Then
            r = 2
            While r < 69 And BimGrid.Cell(r, 2).Text <> ""
                r += 1
            End While
        End If
        Put_Line(r, txtProdCode.Text, cmbProducts.Text, txtBrand.Text, CmbUnit.Text, Val(txtQty.Text), Val(txtRate.Text), Line_Disc(), Line_VAT(), Val(txtPurRate.Text), txtRem.Text)
        Sum_Bill()
        ' Clearing TxtRowNo makes the next line append instead of overwriting the row just edited.
        ' The other boxes stay filled unless ChkKlear is checked.
        TxtRowNo.Clear()
        If ChkKlear.Checked Then Clr_Line()
        txtProdCode.Focus()
    End Sub

    Sub Clr_Line()
        txtProdCode.Clear() : cmbProducts.Text = "" : txtBrand.Clear() : txtQty.Clear() : txtRate.Clear()
        ' Clearing txtProdCode also fires its TextChanged handler, which clears brand and rates
        ' anyway.
        txtPurRate.Clear() : txtDiscAmt.Clear() : txtRem.Clear() : TxtRowNo.Clear() : LblCalc.Text = ""
    End Sub

    ''' <summary>
    ''' Shows a posted bill (tblsales rows of InvNo txtBillNo) in the grid. VAT is not kept in
    ''' tblsales, so reloaded lines show none.
    ''' </summary>
    Public Sub Load_Bill()
        ' The number is kept because New_Bill replaces txtBillNo with the next free number.
        Dim BillNo As String = txtBillNo.Text
        New_Bill()
        txtBillNo.Text = BillNo
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim cmd As New MySqlCommand("SELECT MembIDNO, MemName, MemAdd, PrdCode, PrdName, PrdBrand, PrdUnit, PrdQty, SalesRate, DiscAmt, OrgRate, PrdRem FROM tblsales WHERE InvNo = @InvNo ORDER BY RecNo", BimConn)
        cmd.Parameters.AddWithValue("@InvNo", Val(BillNo))
        Dim rdr As MySqlDataReader = cmd.ExecuteReader
        Dim r As Integer = 2
        ' At most 68 lines fit in rows 2 to 69. Any further rows of the bill are not read.
        While rdr.Read And r < 70
            ' The member fields repeat on every line, so the last line read sets them.
            txtMembIDNO.Text = rdr(0).ToString : cmbFullName.Text = rdr(1).ToString : txtAddress.Text = rdr(2).ToString
            ' VAT is passed as 0, so the net shown is qty x rate minus the stored discount.
            Put_Line(r, rdr(3).ToString, rdr(4).ToString, rdr(5).ToString, rdr(6).ToString, Val(rdr(7).ToString), Val(rdr(8).ToString), Val(rdr(9).ToString), 0, Val(rdr(10).ToString), rdr(11).ToString)
            r += 1
        End While
        rdr.Close()
        BimConn.Close()
        Sum_Bill()
        ' r is still 2 only when no lines were found. In that case the number is unused and
        ' posting stays enabled. For example, three lines leave r at 5 and disable posting.
        ButtPost.Enabled = r = 2
    End Sub

    ''' <summary>
    ''' Removes bill txtBillNo: its tblsales lines and its ledger rows (AccType 12, BillNo).
    ''' </summary>
    Public Sub Delete_Bill()
        If MsgBox("तपाई यो विल हटाउन चाहनुहुन्छ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Both statements run in one command and share the @InvNo parameter. Only ledger rows with
        ' AccType 12 are removed.
        Dim cmd As New MySqlCommand("DELETE FROM tblsales WHERE InvNo = @InvNo; DELETE FROM mainledger WHERE AccType = 12 AND BillNo = @InvNo", BimConn)
        cmd.Parameters.AddWithValue("@InvNo", Val(txtBillNo.Text))
        cmd.ExecuteNonQuery()
        ' The bill number is appended because CommandText holds only the placeholder.
        logmsg = cmd.CommandText & " [" & Val(txtBillNo.Text) & "]"
        MoreJOBs.Write_Logs(logmsg)
        BimConn.Close()
        New_Bill()
    End Sub

    Public Sub Sho_ByID()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' The address is built as village, ward and tole, for example "X 5, Y". A NULL part makes
        ' CONCAT return NULL, which ToString turns into an empty string.
        Dim cmd As New MySqlCommand("SELECT MemName, CONCAT(MemVDCMP, ' ', MemWardNo, ', ', MemTole) FROM infomember WHERE MembIDNO = @MembIDNO", BimConn)
        cmd.Parameters.AddWithValue("@MembIDNO", Val(txtMembIDNO.Text))
        Dim rdr As MySqlDataReader = cmd.ExecuteReader
        Dim found As Boolean = rdr.Read
        Dim MemName As String = If(found, rdr(0).ToString, ""), MemAdd As String = If(found, rdr(1).ToString, "")
        rdr.Close()
        BimConn.Close()
        cmbFullName.Text = MemName
        txtAddress.Text = MemAdd
        ' The flag is set last, after the text boxes change. A later edit of the number resets it.
        membfound = found
    End Sub

    Private Sub txtBillNo_TextChanged(sender As Object, e As EventArgs) Handles txtBillNo.TextChanged

    End Sub

    Private Sub txtBillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBillNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter loads the bill whose number was typed, then moves to the member box.
            Load_Bill()
            txtMembIDNO.Focus()
        End If
    End Sub

    Private Sub lblInvNo_Click(sender As Object, e As EventArgs) Handles lblInvNo.Click
        ' Clicking the label restores the next free bill number.
        Next_BillNo()
    End Sub

    Private Sub txtMembIDNO_TextChanged(sender As Object, e As EventArgs) Handles txtMembIDNO.TextChanged
        membfound = False
    End Sub

    Private Sub txtMembIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMembIDNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            Sho_ByID()
            txtProdCode.Focus()
        End If
    End Sub

    Private Sub lblPatName_Click(sender As Object, e As EventArgs) Handles lblPatName.Click
        ' The lists are loaded once only. IDs and names are added in pairs, ordered by name, so
        ' the same index means the same member.
        If lstIDNO.Items.Count > 0 Then Exit Sub
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim rdr As MySqlDataReader = New MySqlCommand("SELECT MembIDNO, MemName FROM infomember ORDER BY MemName", BimConn).ExecuteReader
        While rdr.Read
            lstIDNO.Items.Add(rdr(0).ToString)
            cmbFullName.Items.Add(rdr(1).ToString)
        End While
        rdr.Close()
        BimConn.Close()
    End Sub

    Private Sub cmbFullName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFullName.SelectedIndexChanged
        ' This keeps the index inside lstIDNO. A value of -1 clears the list selection, and
        ' lstIDNO_SelectedIndexChanged ignores that.
        If cmbFullName.SelectedIndex < lstIDNO.Items.Count Then lstIDNO.SelectedIndex = cmbFullName.SelectedIndex
    End Sub

    Private Sub lstIDNO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstIDNO.SelectedIndexChanged
        If lstIDNO.SelectedIndex < 0 Then Exit Sub
        ' Setting the ID box resets membfound, and Sho_ByID then sets it again, so this order
        ' matters.
        txtMembIDNO.Text = lstIDNO.Text
        Sho_ByID()
    End Sub

    Private Sub lblProducts_Click(sender As Object, e As EventArgs) Handles lblProducts.Click
        ' Codes and names are loaded once, in pairs, in name order, like the member lists.
        If lstPCode.Items.Count > 0 Then Exit Sub
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim rdr As MySqlDataReader = New MySqlCommand("SELECT PrdCode, PrdName FROM productlist ORDER BY PrdName", BimConn).ExecuteReader
        While rdr.Read
            lstPCode.Items.Add(rdr(0).ToString)
            cmbProducts.Items.Add(rdr(1).ToString)
        End While
        rdr.Close()
        BimConn.Close()
    End Sub

    Private Sub cmbProducts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbProducts.SelectedIndexChanged
        ' The check skips -1 and any index that has no matching code.
        If cmbProducts.SelectedIndex < 0 Or cmbProducts.SelectedIndex >= lstPCode.Items.Count Then Exit Sub
        lstPCode.SelectedIndex = cmbProducts.SelectedIndex
        ' The code box is set first. Its TextChanged handler clears brand and rates, and
        ' Get_Product then refills them. The reverse order would wipe the rates just loaded.
        txtProdCode.Text = lstPCode.Text
        Get_Product(lstPCode.Text)
    End Sub

    Private Sub txtProdCode_TextChanged(sender As Object, e As EventArgs) Handles txtProdCode.TextChanged
        ' A changed code drops the rates of the product shown before.
        txtBrand.Clear() : txtRate.Clear() : txtPurRate.Clear()
    End Sub

    Private Sub txtProdCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProdCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Get_Product(txtProdCode.Text) Then
                txtQty.Focus()
            Else
                MsgBox("सामानको कोड भेटिएन ।", vbCritical)
            End If
        End If
    End Sub

    Private Sub CmbUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbUnit.SelectedIndexChanged
        ' This keeps LstUnit on the value that matches the chosen unit name.
        If CmbUnit.SelectedIndex < LstUnit.Items.Count Then LstUnit.SelectedIndex = CmbUnit.SelectedIndex
    End Sub

    Private Sub txtQty_TextChanged(sender As Object, e As EventArgs) Handles txtQty.TextChanged
        Calc_Line()
    End Sub

    Private Sub txtQty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtQty.KeyDown
        If e.KeyCode = Keys.Enter Then txtDiscAmt.Focus()
    End Sub

    Private Sub txtDiscAmt_TextChanged(sender As Object, e As EventArgs) Handles txtDiscAmt.TextChanged
        Calc_Line()
    End Sub

    Private Sub txtDiscAmt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDiscAmt.KeyDown
        If e.KeyCode = Keys.Enter Then txtRem.Focus()
    End Sub

    Private Sub txtRem_TextChanged(sender As Object, e As EventArgs) Handles txtRem.TextChanged

    End Sub

    Private Sub txtRem_KeyDown(sender As Object, e As KeyEventArgs) Handles txtRem.KeyDown
        If e.KeyCode = Keys.Enter Then Add_Line()
    End Sub

    Private Sub ButtLoad_Click(sender As Object, e As EventArgs) Handles ButtLoad.Click
        Add_Line()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Clr_Line()
    End Sub

    Private Sub BimGrid_DoubleClick(sender As Object, e As EventArgs) Handles BimGrid.DoubleClick
        ' Only filled item rows can be edited. Header, totals and empty rows are ignored.
        Dim r As Integer = BimGrid.ActiveCell.Row
        If r < 2 Or r > 69 Or BimGrid.Cell(r, 2).Text = "" Then Exit Sub
        txtProdCode.Text = BimGrid.Cell(r, 2).Text
        ' Get_Product fills the name and the product's current rates and units. The row's own
        ' unit, quantity and rates then overwrite them.
        Get_Product(txtProdCode.Text)
        CmbUnit.Text = BimGrid.Cell(r, 5).Text
        txtQty.Text = BimGrid.Cell(r, 14).Text
        txtRate.Text = BimGrid.Cell(r, 7).Text
        txtPurRate.Text = BimGrid.Cell(r, 15).Text
        ' Column 9 holds a discount amount rather than a percentage, so ChkPCT is cleared. VAT is
        ' rechecked when the row carried any VAT.
        ChkPCT.Checked = False : ChkVAT.Checked = Val(BimGrid.Cell(r, 10).Text) > 0
        txtDiscAmt.Text = BimGrid.Cell(r, 9).Text
        txtRem.Text = BimGrid.Cell(r, 13).Text
        ' The row number tells Add_Line to overwrite this row instead of appending.
        TxtRowNo.Text = r
    End Sub

    ''' <summary>
    ''' With a line chosen (TxtRowNo) that line is cleared; otherwise the posted bill is deleted.
    ''' </summary>
    Private Sub ButtDelete_Click(sender As Object, e As EventArgs) Handles ButtDelete.Click
        ' An empty box gives 0 through Val, which leads to the whole-bill delete. A cleared row
        ' has an empty code, so Add_Line can reuse it.
        Dim r As Integer = Val(TxtRowNo.Text)
        If r >= 2 And r <= 69 Then
            For c As Integer = 1 To 15
                BimGrid.Cell(r, c).Text = ""
            Next
            Sum_Bill()
            Clr_Line()
        Else
            Delete_Bill()
        End If
    End Sub

    Private Sub TxtAmt_TextChanged(sender As Object, e As EventArgs) Handles TxtAmt.TextChanged
        ' Change due is the amount tendered minus the net bill. For example, 1100 - 1030 gives 70,
        ' and the figure is negative when the payment falls short.
        lblInfoz.Text = "फिर्ता रकमः " & Math.Round(Val(TxtAmt.Text) - Net_Bill(), 2)
    End Sub

    Private Sub TxtAmt_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAmt.KeyDown
        If e.KeyCode = Keys.Enter Then ButtPost.Focus()
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        ' At least one line with a positive amount is needed.
        If Val(BimGrid.Cell(70, 8).Text) <= 0 Then
            MsgBox("सामानको कोड र परिमाण जाँच गर्नुहोस ।", vbCritical)
            Exit Sub
        End If
        ' As on the milk sales bill: part payment needs a member number.
        If Val(TxtAmt.Text) > 0 And Val(TxtAmt.Text) <> Net_Bill() And Val(txtMembIDNO.Text) <= 0 Then
            MsgBox("खाता नम्वर उल्लेख गर्नुहोस", vbCritical)
            Exit Sub
        End If
        If MsgBox("तपाई यो विल मुलखातामा सेभ गर्न चाहनुहुन्छ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "नयाँ बिक्रि विल") = vbYes Then
            Add_Purchase()
            ' Disabling the button stops this bill being posted twice until New_Bill runs.
            ButtPost.Enabled = False
        End If
    End Sub

    Private Sub BtnNewBill_Click(sender As Object, e As EventArgs) Handles BtnNewBill.Click
        New_Bill()
        ' New_Bill resets the grid and the bill number, and Clr_Line empties the line boxes.
        Clr_Line()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub

    Private Sub BtnHlpBook_Click(sender As Object, e As EventArgs) Handles BtnHlpBook.Click
        MuliFormNep.ToolHelp.PerformClick()
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ChkKlear_CheckedChanged(sender As Object, e As EventArgs) Handles ChkKlear.CheckedChanged
        ' This is the cell the constructor reads back. CheckState is stored as a number.
        MuliFormNep.MainGrid.Cell(49, 8).Text = ChkKlear.CheckState
    End Sub

End Class
