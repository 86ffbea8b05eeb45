' Records a milk sale to a member and posts it to the ledger. On load the form takes its
' connection string from MuliFormNep and preselects AM or PM. The operator finds a member by
' typing an ID and pressing Enter, or by picking a name from a list that is loaded on demand. The
' Enter key then moves focus through milk type, rate, quantity, cash, AM/PM and remarks, and any
' rate or quantity change recomputes the total and the remarks. Post is enabled only by a
' successful ID lookup. Posting writes one milkcoll row and up to six mainledger rows under one
' voucher number, taking date, branch, user and ledger codes from cells of MuliFormNep.MainGrid.
Imports MySqlConnector
Public Class FrmMilkSalesRet
    ''' <summary>
    ''' Every database method here shares this connection. Each one opens it only if it is closed
    ''' and closes it again when done.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    ''' <summary>
    ''' Built up during one Post_Milk_Sale call and handed to MoreJOBs.Write_Logs. It is reset to
    ''' empty at the start of each post.
    ''' </summary>
    Dim logmsg As String

    Private Sub FrmMilkSalesRet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        ' The split is by hour, so 11:59 selects index 0 and 12:00 selects index 1.
        Get_SysTime()
    End Sub
    Private Sub CmbUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMilk.SelectedIndexChanged
        ' Setting txtRate fires txtRate_TextChanged, which recomputes the total. An index outside
        ' 0 to 2, including -1, leaves the current rate unchanged.
        If CmbMilk.SelectedIndex = 0 Then
            txtRate.Text = 50
        ElseIf CmbMilk.SelectedIndex = 1 Then
            txtRate.Text = 70
        ElseIf CmbMilk.SelectedIndex = 2 Then
            txtRate.Text = 60
        End If

    End Sub
    Sub Get_SysTime()
        If Date.Now.Hour < 12 Then
            CmbAmPm.SelectedIndex = 0
        Else
            CmbAmPm.SelectedIndex = 1
        End If
    End Sub
    Sub Sho_ExPatient()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim BimCmd As MySqlCommand
        Dim BimRDR As MySqlDataReader
        Dim sql As String
        ' Both lists are filled from the same rows in the same order, so index i in cmbFullName
        ' matches index i in lstIDNO. GetID_Supplier depends on this. The IDNO listed comes from
        ' infomilk, not from infomember.
        sql = "SELECT m.IDNO, i.MemName FROM infomember i join infomilk m on (m.MembIdno=i.MembIDNO) Order By MemName"
        BimCmd = New MySqlCommand(sql, BimConn)
        BimRDR = BimCmd.ExecuteReader
        While BimRDR.Read()
            ' Items are appended and never cleared, so calling this again would duplicate every
            ' entry. The Tag guard in lblPatName_Click prevents that.
            lstIDNO.Items.Add(BimRDR(0))
            cmbFullName.Items.Add(BimRDR(1).ToString())
        End While
        BimRDR.Close()
        BimConn.Close()
    End Sub
    Private Sub lblPatName_Click(sender As Object, e As EventArgs) Handles lblPatName.Click
        ' Tag works as a loaded flag: the first click sets it to 1 and fills the lists, and later
        ' clicks do nothing.
        If cmbFullName.Tag = 0 Then
            cmbFullName.Tag = 1
            Sho_ExPatient()
        End If
    End Sub
    Sub GetID_Supplier()
        Try
            ' Selects the ID row that lines up with the chosen name. Any exception, such as an
            ' index past the end of lstIDNO, is swallowed and leaves the ID unchanged.
            lstIDNO.SelectedIndex = cmbFullName.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbFullName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFullName.SelectedIndexChanged
        GetID_Supplier()
    End Sub

    Private Sub lstIDNO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstIDNO.SelectedIndexChanged
        ' Copies the IDNO into the ID box without running a lookup, so Post stays as it was until
        ' Enter is pressed there.
        txtMembIDNO.Text = lstIDNO.Text
    End Sub

    Private Sub txtMembIDNO_TextChanged(sender As Object, e As EventArgs) Handles txtMembIDNO.TextChanged
    End Sub

    Private Sub txtMembIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMembIDNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' After the lookup, focus moves to the milk type. If no type is chosen yet, index 2 is
            ' selected, which through CmbUnit_SelectedIndexChanged sets the rate to 60.
            Sho_ByID()
            CmbMilk.Focus()
            If CmbMilk.SelectedIndex = -1 Then CmbMilk.SelectedIndex = 2
        End If

    End Sub
    ''' <summary>
    ''' Val turns non-numeric input into 0. Post is enabled only when a member is found. When there
    ''' is no match, the name and address are cleared and Post is disabled.
    ''' </summary>
    Sub Sho_ByID()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim BillCmd As MySqlCommand
        Dim BillRDR As MySqlDataReader
        Dim sql As String
        ' The typed value is matched against infomilk.IDNO. That same value is later inserted as
        ' MembIDNO in milkcoll and mainledger.
        sql = "SELECT i.MemName, i.MemVDCMP, i.MemWardNo, i.MemTole FROM infomember i join infomilk m on (m.MembIDNO=i.MembIDNO)  Where (m.IDNO = " & Val(txtMembIDNO.Text) & ")"
        BillCmd = New MySqlCommand(sql, BimConn)
        BillRDR = BillCmd.ExecuteReader
        If BillRDR.Read() Then
            ' Setting cmbFullName.Text can fire its SelectedIndexChanged and, through lstIDNO,
            ' overwrite txtMembIDNO. The typed ID is saved and put back so the box keeps what was
            ' entered.
            Dim typedID As String = txtMembIDNO.Text
            cmbFullName.Text = BillRDR(0).ToString()
            txtMembIDNO.Text = typedID
            ' The address is built as the second and third columns joined by a space, then a comma
            ' and the fourth column.
            txtAddress.Text = BillRDR(1).ToString() + " " + BillRDR(2).ToString() + ", " + BillRDR(3).ToString
            ButtPost.Enabled = True
        Else
            cmbFullName.Text = ""
            txtAddress.Text = ""
            ButtPost.Enabled = False
        End If
        BillRDR.Close()
        BimConn.Close()
    End Sub
    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        ' Blocks a partly paid sale with no account. For example, a total of 350 with 200 cash and
        ' a blank ID shows the error and exits. If cash equals the total, or cash is 0, posting
        ' goes ahead even without an ID.
        If Val(TxtCash.Text) > 0 And Val(TxtCash.Text) <> Val(TxtTotAmt.Text) And Val(txtMembIDNO.Text) <= 0 Then
            MsgBox("खाता नम्वर उल्लेख गर्नुहोस", vbCritical)
            Exit Sub
        End If
        Dim response As Integer = MsgBox("तपाई यो विल मुलखातामा सेभ गर्न चाहनुहुन्छ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "नयाँ बिक्रि विल")
        If response = vbYes Then
            Post_Milk_Sale()
        End If
    End Sub

    Sub Post_Milk_Sale()
        Dim comd As MySqlCommand
        Dim readr As MySqlDataReader
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Called before any insert. Every row written below reads its voucher number from
        ' MuliFormNep.lblLastVch, so all rows from one post share that number.
        MuliFormNep.Get_New_Vch()
        logmsg = ""
        ' A quantity of 0 or less skips the milkcoll row, and only the ledger part below runs.
        If Val(txtQty.Text) <= 0 Then GoTo GoToPost:
        ' InType and SaleType are always 2. CollTime and AmPm both take the AM/PM index plus 1,
        ' and MilkType is the milk index plus 1, so no selection gives 0.
        comd = New MySqlCommand("INSERT INTO milkcoll (VoucherNo, TheDate, DateSN, MembIDNO, MilkQty, MilkRate, Remarks, BrCode, EntryBy, InType, SaleType, CollTime, AmPm, MilkType) VALUES (" &
        Val(MuliFormNep.lblLastVch.Text) & ", '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) &
        ", " & Val(txtMembIDNO.Text) & ", " & Val(txtQty.Text) & ", " & Val(txtRate.Text) & ", @Remarks, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" &
        MuliFormNep.MainGrid.Cell(20, 2).Text & "', " & 2 & ", " & 2 & ", " & CmbAmPm.SelectedIndex + 1 & ", " & CmbAmPm.SelectedIndex + 1 & ", " & CmbMilk.SelectedIndex + 1 & ")", BimConn)
        comd.Parameters.AddWithValue("@Remarks", TxtRem.Text)
        Dim R12 As Integer
        R12 = comd.ExecuteNonQuery()
        ' The log starts with the milkcoll SQL text, in which @Remarks appears as written rather
        ' than as its value.
        logmsg = comd.CommandText
GoToPost:
        ' With a total of 0 or less, no ledger rows and no log entry are written, but the success
        ' message below still shows.
        If Val(TxtTotAmt.Text) > 0 Then

            ' The first pair of rows debits the code in Cell(29,10) and credits the code in
            ' Cell(39,10), each by the full total, with both tied to the member.
            comd = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, Particular, DebAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (8, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(29, 10).Text) & ", 'उधारो विक्री पाउनुपर्ने विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TxtTotAmt.Text) & ", 0, @DebNote, @CrdNote, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" & MuliFormNep.MainGrid.Cell(20, 2).Text & "', '-')", BimConn)
            comd.Parameters.AddWithValue("@DebNote", "दुध विक्री पाउनुपर्ने, " & cmbFullName.Text)
            comd.Parameters.AddWithValue("@CrdNote", TxtRem.Text)
            Dim r1 As Integer
            r1 = comd.ExecuteNonQuery()
            logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(29, 10).Text) & ", 0,  " & Val(TxtTotAmt.Text) & ", 0  ]"


            comd = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, CrdLedgCode, Particular, CrdAmtRs, BalAmtRs, DebNote, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (8, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(39, 10).Text) & ", 'दुग्ध बिक्री मुलतबी विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TxtTotAmt.Text) & ", 0, @DebNote, @CrdNote, 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" & MuliFormNep.MainGrid.Cell(20, 2).Text & "', '-')", BimConn)
            comd.Parameters.AddWithValue("@DebNote", TxtRem.Text)
            comd.Parameters.AddWithValue("@CrdNote", "दुग्ध बिक्री मुलतबी, " & cmbFullName.Text)
            Dim r2 As Integer
            r2 = comd.ExecuteNonQuery()
            logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(39, 10).Text) & ", 0, " & Val(TxtTotAmt.Text) & "  ]"

            ' Cash adds two more pairs, each for the cash amount. The first pair debits Cell(17,6)
            ' and credits Cell(27,10). The second pair reverses part of the first one by debiting
            ' Cell(39,10) and crediting Cell(29,10). For a total of 350 with 200 cash, Cell(29,10)
            ' nets a debit of 150 and Cell(39,10) nets a credit of 150.
            If Val(TxtCash.Text) > 0 Then
                ' This debit row is the only one written with MembIDNO and IDNo set to 0, so it is
                ' not tied to the member.
                comd = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, Particular, DebAmtRs, BalAmtRs, DebNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (8, 0, 0,
                                                 '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(17, 6).Text) & ", 'नगद आम्दानी विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TxtCash.Text) & ", 0, 'दुध विक्री प्राप्त', 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" & MuliFormNep.MainGrid.Cell(20, 2).Text & "', '-')", BimConn)
                Dim r3 As Integer
                r3 = comd.ExecuteNonQuery()
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(17, 6).Text) & ", 0, " & Val(TxtCash.Text) & ", 0  ]"


                comd = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, CrdLedgCode, Particular, CrdAmtRs, BalAmtRs, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (8, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(27, 10).Text) & ", 'दुध विक्री आम्दानी विल नं. " & Val(txtBillNo.Text) & " बाट', " & Val(TxtCash.Text) & ", 0, 'दुध विक्री आम्दानी', 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" & MuliFormNep.MainGrid.Cell(20, 2).Text & "', '-')", BimConn)
                Dim r4 As Integer
                r4 = comd.ExecuteNonQuery()
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(27, 10).Text) & ", 0, " & Val(TxtCash.Text) & "  ]"

                comd = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, DebLedgCode, Particular, DebAmtRs, BalAmtRs, DebNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (8, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(39, 10).Text) & ", 'उधारो विक्री पाउनुपर्ने विल नं. " & Val(txtBillNo.Text) & " बाट प्राप्त', " & Val(TxtCash.Text) & ", 0, 'दुध विक्री मुलतबी आम्दानी प्राप्त', 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" & MuliFormNep.MainGrid.Cell(20, 2).Text & "', '-')", BimConn)
                r3 = comd.ExecuteNonQuery()
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(39, 10).Text) & ", 0, " & Val(TxtCash.Text) & ", 0  ]"

                comd = New MySqlCommand("INSERT INTO mainledger (AccType, MembIDNO, IDNo, TheDate, TheDateSN, VoucherNo, CrdLedgCode, Particular, CrdAmtRs, BalAmtRs, CrdNote, CollCode, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (8, " & Val(txtMembIDNO.Text) & ", " & Val(txtMembIDNO.Text) & ", '" & MuliFormNep.MainGrid.Cell(30, 2).Text & "', " & MoreJOBs.DateSN(MuliFormNep.MainGrid.Cell(30, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(29, 10).Text) & ", 'उधारो विक्री पाउनुपर्ने विल नं. " & Val(txtBillNo.Text) & " बाट प्राप्त', " & Val(TxtCash.Text) & ", 0, 'दुध विक्री पाउनुपर्ने प्राप्त', 0, " & Val(txtBillNo.Text) & " , 0, " & Val(MuliFormNep.MainGrid.Cell(19, 2).Text) & ", '" & MuliFormNep.MainGrid.Cell(20, 2).Text & "', '-')", BimConn)
                r4 = comd.ExecuteNonQuery()
                logmsg = logmsg & ", [ " & Val(txtMembIDNO.Text) & ", 0, " & Val(txtMembIDNO.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(29, 10).Text) & ", 0, " & Val(TxtCash.Text) & "  ]"
            End If

            ' Each bracketed group in the log lists member, zero, member, debit code, credit code
            ' and the amount placed in its debit or credit slot, in the order the rows were
            ' written.
            MoreJOBs.Write_Logs(logmsg)

        End If
        MsgBox("यो विक्री विल सफलतापुर्वक मुलखातामा पोष्ट भयो ।")
        ' Post stays disabled until another Enter on the ID box finds a member. The other fields
        ' keep their values, and the ID is selected ready for the next entry.
        ButtPost.Enabled = False
        txtMembIDNO.SelectAll()
        txtMembIDNO.Focus()
        BimConn.Close()
    End Sub

    Private Sub txtRate_TextChanged(sender As Object, e As EventArgs) Handles txtRate.TextChanged
        ' Val treats blank or non-numeric text as 0. For example, a rate of 60 and a quantity of
        ' 2.5 give 150. The remarks are rebuilt here, so text typed earlier is replaced whenever
        ' the rate changes.
        TxtTotAmt.Text = Val(txtRate.Text) * Val(txtQty.Text)
        TxtRem.Text = "दुध विक्रीः " & Val(txtQty.Text) & ", दररेटः " & Val(txtRate.Text)
    End Sub

    Private Sub txtQty_TextChanged(sender As Object, e As EventArgs) Handles txtQty.TextChanged
        ' This repeats the rate handler, so the total and remarks stay current whichever field
        ' changes last.
        TxtTotAmt.Text = Val(txtRate.Text) * Val(txtQty.Text)
        TxtRem.Text = "दुध विक्रीः " & Val(txtQty.Text) & ", दररेटः " & Val(txtRate.Text)
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub txtBillNo_TextChanged(sender As Object, e As EventArgs) Handles txtBillNo.TextChanged

    End Sub

    Private Sub txtBillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBillNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The Enter-key chain starts here. It goes from the bill number to the ID, the milk
            ' type, the rate, the quantity, the cash, AM/PM, the remarks and finally Post.
            txtMembIDNO.Focus()
        End If
    End Sub

    Private Sub CmbMilk_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbMilk.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRate.Focus()
        End If
    End Sub

    Private Sub txtRate_KeyDown(sender As Object, e As KeyEventArgs) Handles txtRate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtQty.Focus()
            ' The quantity is selected so that new typing replaces the old value.
            txtQty.SelectAll()
        End If
    End Sub

    Private Sub txtQty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtQty.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtCash.Focus()
        End If
    End Sub

    Private Sub TxtCash_TextChanged(sender As Object, e As EventArgs) Handles TxtCash.TextChanged

    End Sub

    Private Sub TxtCash_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCash.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbAmPm.Focus()
        End If
    End Sub

    Private Sub CmbAmPm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAmPm.SelectedIndexChanged

    End Sub

    Private Sub CmbAmPm_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAmPm.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtRem.Focus()
        End If
    End Sub

    Private Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        Try
            ' Opens the report inside the main form and presets its type to index 2. Any error
            ' while doing so is ignored.
            FrmMilkCollRep.MdiParent = MuliFormNep
            FrmMilkCollRep.Show()
            FrmMilkCollRep.CmbInType.SelectedIndex = 2
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtRem_TextChanged(sender As Object, e As EventArgs) Handles TxtRem.TextChanged

    End Sub

    Private Sub TxtRem_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtRem.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter in the remarks moves focus to Post but does not post. Exceptions here are
                ' swallowed.
                ButtPost.Focus()
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
