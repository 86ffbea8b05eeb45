' Lists every row of the subledgers table in a FlexCell grid built from a report template, and
' lets the user add, update, print and export sub-ledgers and rename sub-ledger groups. Load opens
' one MySQL connection in BimConn, which every later query reuses, then fills the grid and the two
' group lists. Clicking or moving to a data row copies it into the edit boxes, and changing the
' code box rebuilds the sub-type list. Add and Update write the boxes back to the table and then
' reload the grid, where data always starts at row 7.
Imports MySqlConnector

Public Class FrmsubledgerEng
    ''' <summary>
    ''' Opened in the Load handler; if opening fails, Load returns before any query runs.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimReader As MySqlDataReader

    Dim MsgAddQ As String = "Are you sure to add new sub-ledger?"
    Dim MsgAddA As String = "New sub-ledger has been created."

    Dim MsgUpdQ As String = "Are you sure to update this sub-ledger?"
    Dim MsgUpdA As String = "Selected sub-ledger has been updated successfully."

    ''' <summary>
    ''' Runs before each fill so the grid starts again from the template layout, then copies two
    ''' header texts from rows 3 and 4, column 2 of the main grid into the title cells.
    ''' </summary>
    Private Sub Report_Design()

        BimGrid.OpenFile(Application.StartupPath & "\ReportEn\subledger.flx")
        BimGrid.Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
        BimGrid.Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click

        ' Reuses the shared save dialog, with the default name taken from row 40, column 2 of the
        ' main grid.
        Dim DlgSave As SaveFileDialog = MuliFormNep.SVDlg

        DlgSave.FileName = MuliFormNep.MainGrid.Cell(40, 2).Text

        ' Cancelling, or confirming an empty name, skips the export.
        If DlgSave.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso DlgSave.FileName <> "" Then
            ' ".xls" is appended unless the chosen name already ends in it.
            BimGrid.ExportToExcel(Xls_Name(DlgSave.FileName))
            MsgBox("Report has been exported successfully." & vbCrLf & DlgSave.FileName)
        End If

        DlgSave = Nothing

    End Sub

    ''' <summary>
    ''' The connection must be open before the two loaders below run their readers on it.
    ''' </summary>
    Private Sub Frmsubledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection()
        BimConn.ConnectionString = MuliFormNep.ConnStr

        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Get_SLedgers()
        Lod_SLGroup()

    End Sub

    ''' <summary>
    ''' Rows 1-6 belong to the template, so records start at row 7 and column 1 shows a serial
    ''' number TRec - 6, with the first record numbered 1. Columns 2-10 follow the SELECT order, so
    ''' column 7 holds GrpCode and column 9 holds LedgerNo.
    ''' </summary>
    Public Sub Get_SLedgers()
        Report_Design()

        Dim TRec As Long = 7
        Dim MyComd As New MySqlCommand("Select TitleNo, TitleText, DivPct, DefIntPct, Defminbal, GrpCode, LedgNat, LedgerNo, LastFYBal FROM subledgers Order by TitleNo", BimConn)

        Dim MyRdr As MySqlDataReader

        MyRdr = MyComd.ExecuteReader()

        While MyRdr.Read()

            With BimGrid

                .Cell(TRec, 1).Text = TRec - 6
                .Cell(TRec, 2).Text = MyRdr(0)
                .Cell(TRec, 3).Text = MyRdr(1)
                .Cell(TRec, 4).Text = MyRdr(2)
                .Cell(TRec, 5).Text = MyRdr(3)
                .Cell(TRec, 6).Text = MyRdr(4)
                .Cell(TRec, 7).Text = MyRdr(5)
                .Cell(TRec, 8).Text = MyRdr(6)
                .Cell(TRec, 9).Text = MyRdr(7)
                .Cell(TRec, 10).Text = MyRdr(8)

                ' The title cell turns red when GrpCode (column 7) is outside the range allowed
                ' for the TitleNo in column 2: 150 needs 1-9, 160 needs 10-18, codes strictly
                ' between 10 and 80 need 23-28, and codes strictly between 80 and 150 need 19-24.
                ' And binds tighter than Or, so each side is one code with one bound. Example:
                ' TitleNo 30 with GrpCode 20 hits the third branch because 20 < 23.
                If Fix(.Cell(TRec, 2).Text) = 150 And Val(.Cell(TRec, 7).Text) < 1 Or Fix(.Cell(TRec, 2).Text) = 150 And Val(.Cell(TRec, 7).Text) > 9 Then
                    .Cell(TRec, 3).BackColor = Color.Red

                ElseIf Fix(.Cell(TRec, 2).Text) = 160 And Val(.Cell(TRec, 7).Text) < 10 Or Fix(.Cell(TRec, 2).Text) = 160 And Val(.Cell(TRec, 7).Text) > 18 Then
                    .Cell(TRec, 3).BackColor = Color.Red

                ElseIf Val(.Cell(TRec, 2).Text) > 10 And Val(.Cell(TRec, 2).Text) < 80 And (Val(.Cell(TRec, 7).Text) < 23 Or Val(.Cell(TRec, 7).Text) > 28) Then
                    .Cell(TRec, 3).BackColor = Color.Red

                ElseIf Val(.Cell(TRec, 2).Text) > 80 And Val(.Cell(TRec, 2).Text) < 150 And (Val(.Cell(TRec, 7).Text) < 19 Or Val(.Cell(TRec, 7).Text) > 24) Then
                    .Cell(TRec, 3).BackColor = Color.Red

                End If

            End With

            TRec = TRec + 1

        End While

        MyRdr.Close()

        ' Sets the row count to one past the last filled row. Three records fill rows 7-9 and give
        ' 10 rows, and an empty table leaves 7 rows of header only.
        BimGrid.Rows = TRec

    End Sub

    Private Sub ButtUpdate_Click(sender As Object, e As EventArgs) Handles ButtUpdate.Click

        ' On Yes the row is written and the grid is then rebuilt from the table.
        Dim Result = MsgBox(MsgUpdQ, MsgBoxStyle.YesNo)

        If Result = vbYes Then
            Upd_SLedgers()
            Get_SLedgers()
        End If

    End Sub

    ''' <summary>
    ''' LedgerNo is the main-ledger list position plus 2, and LedgNat is the sub-type position
    ''' itself, so no selection stores -1. Errors are only shown, so the caller still reloads the
    ''' grid.
    ''' </summary>
    Public Sub Add_SLedgers()

        Try
            ' GrpCode stores the LedgCode, the group's position in the list plus 1 as in
            ' Frmsubledger. Blank or non-numeric number boxes go in as 0 through Val.
            Dim Q As String = "INSERT INTO subledgers (LedgerNo, TitleNo, TitleText, DivPct, DefIntPct, Defminbal, GrpCode, LedgNat, LastFYBal) VALUES (" & (CmbMainLedg.SelectedIndex + 2) & ", " & Val(TxtSLCode.Text) & ", @TitleText, " & Val(TxtDivPct.Text) & ", " & Val(TxtIntRate.Text) & ", " & Val(Txtminbal.Text) & ", " & CmbType.SelectedIndex + 1 & ", " & CmbSType.SelectedIndex & ", " & Val(TxtLastBal.Text) & ")"

            Dim Com As New MySqlCommand(Q, BimConn)
            Com.Parameters.AddWithValue("@TitleText", TxtTitle.Text)
            Com.ExecuteNonQuery()
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' TitleNo from the code box is the key and is never changed here, so editing the code box
    ''' points the update at another row, or at none. Unlike Add, errors are not caught here.
    ''' </summary>
    Public Sub Upd_SLedgers()

        Dim Q As String = "Update subledgers Set LedgerNo = " & CmbMainLedg.SelectedIndex + 2 & ", TitleText = @TitleText, DivPct=" & Val(TxtDivPct.Text) & ", DefIntPct = " & Val(TxtIntRate.Text) & ", Defminbal = " & Val(Txtminbal.Text) & ", GrpCode = " & CmbType.SelectedIndex + 1 & ", LedgNat = " & CmbSType.SelectedIndex & ", LastFYBal = " & Val(TxtLastBal.Text) & " Where (TitleNo = " & Val(TxtSLCode.Text) & ")"

        Dim Com As New MySqlCommand(Q, BimConn)
        Com.Parameters.AddWithValue("@TitleText", TxtTitle.Text)
        Com.ExecuteNonQuery()
        MessageBox.Show(MsgUpdA)

    End Sub

    Private Sub ButtAddNew_Click(sender As Object, e As EventArgs) Handles ButtAddNew.Click

        Dim Result = MsgBox(MsgAddQ, MsgBoxStyle.YesNo)

        If Result = vbYes Then
            Add_SLedgers()
            Get_SLedgers()
        End If

    End Sub

    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        Lod_To_Modify()
    End Sub

    ''' <summary>
    ''' Reverses the encodings used when saving: LedgerNo 5 becomes main-ledger position 3, and
    ''' GrpCode 4 becomes group position 3. Header rows 0-6 are ignored.
    ''' </summary>
    Sub Lod_To_Modify()

        Try
            With BimGrid
                If .ActiveCell.Row > 6 Then

                    ' Setting the code first triggers TextChanged, which rebuilds the sub-type
                    ' list before the stored sub-type position is picked below.
                    TxtSLCode.Text = Val(.Cell(.ActiveCell.Row, 2).Text)
                    TxtTitle.Text = .Cell(.ActiveCell.Row, 3).Text
                    TxtDivPct.Text = Val(.Cell(.ActiveCell.Row, 4).Text)
                    TxtIntRate.Text = Val(.Cell(.ActiveCell.Row, 5).Text)
                    Txtminbal.Text = Val(.Cell(.ActiveCell.Row, 6).Text)

                    ' A GrpCode of 0, or one past the list, gives an invalid position. The
                    ' exception is caught below, and the boxes already filled stay filled.
                    CmbType.SelectedIndex = CInt(Val(.Cell(.ActiveCell.Row, 7).Text)) - 1
                    ' The position is only applied when the rebuilt list is long enough; otherwise
                    ' the selection is left as it is.
                    If Val(.Cell(.ActiveCell.Row, 8).Text) < CmbSType.Items.Count Then CmbSType.SelectedIndex = CInt(Val(.Cell(.ActiveCell.Row, 8).Text))

                    CmbMainLedg.SelectedIndex = CInt(Val(.Cell(.ActiveCell.Row, 9).Text) - 2)
                    TxtLastBal.Text = .Cell(.ActiveCell.Row, 10).Text

                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub


    ''' <summary>
    ''' Both lists get group titles in LedgCode order, and other code turns a list position back
    ''' into a code by adding 1. That match holds only while the codes run 1, 2, 3 with no gaps. The
    ''' lists are not cleared first, so a second call would add every title twice.
    ''' </summary>
    Sub Lod_SLGroup()

        Dim MyComd As New MySqlCommand("SELECT LedgTitle FROM subledggroup ORDER BY LedgCode", BimConn)
        Dim MyRdr As MySqlDataReader

        MyRdr = MyComd.ExecuteReader()

        While MyRdr.Read()
            CmbType.Items.Add(MyRdr(0))
            LstGrp.Items.Add(MyRdr(0))
        End While

        MyRdr.Close()

    End Sub

    Private Sub ButtHide_Click(sender As Object, e As EventArgs) Handles ButtHide.Click
        GrpBox.Visible = False
    End Sub

    Private Sub ButtEdit_Click(sender As Object, e As EventArgs) Handles ButtEdit.Click

        ' The group is picked by list position plus 1, the same mapping used for GrpCode. Both
        ' lists keep the old title until they are loaded again.
        Dim Q As String = "UPDATE subledggroup Set LedgTitle = @LedgTitle Where LedgCode = " & LstGrp.SelectedIndex + 1

        Dim Com As New MySqlCommand(Q, BimConn)
        Com.Parameters.AddWithValue("@LedgTitle", TxtGrptext.Text)

        Com.ExecuteNonQuery()

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

        ' Toggles the group-rename panel, which ButtHide also closes.
        If Not GrpBox.Visible Then
            GrpBox.Visible = True
        Else
            GrpBox.Visible = False
        End If

    End Sub

    Private Sub LstGrp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstGrp.SelectedIndexChanged
        ' Puts the chosen title into the rename box that ButtEdit saves.
        TxtGrptext.Text = LstGrp.SelectedItem.ToString
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub

    Private Sub CmbType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbType.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Chooses the sub-type names from the whole part of the code, so "30.7" gives the code-30
    ''' list, and any code not listed leaves the list empty. An item's position is what gets stored
    ''' as LedgNat, so reordering these Add lines changes the meaning of values already saved.
    ''' </summary>
    Sub Lod_SubTypes()

        With CmbSType
            .Items.Clear()

            If Fix(Val(TxtSLCode.Text)) = 20 Then

                .Items.Add("Reserve Fund")
                .Items.Add("Sec Capital Fund")
                .Items.Add("Othe Fund")
                .Items.Add("Provisional Fund")

            ElseIf Fix(Val(TxtSLCode.Text)) = 30 Then

                .Items.Add("Regular Saving")
                .Items.Add("Periodic Saving")
                .Items.Add("Other Saving")

            ElseIf Fix(Val(TxtSLCode.Text)) = 40 Then

                .Items.Add("Longterm Loan")
                .Items.Add("Pending Interest")

            ElseIf Fix(Val(TxtSLCode.Text)) = 60 Then

                .Items.Add("Payable Account")
                .Items.Add("Soc. Sec. Tax")
                .Items.Add("TDS Tax")
                .Items.Add("Other Tax")
                .Items.Add("Provident Fund")

            ElseIf Fix(Val(TxtSLCode.Text)) = 90 Then

                .Items.Add("A Category")
                .Items.Add("B Category")
                .Items.Add("C Category")
                .Items.Add("D Category")
                .Items.Add("E Category")

            ElseIf Fix(Val(TxtSLCode.Text)) = 120 Then

                .Items.Add("Interest Receivable")
                .Items.Add("Advance Receivable")
                .Items.Add("Remit Transaction")

            ElseIf Fix(Val(TxtSLCode.Text)) = 130 Then

                .Items.Add("Land/Building")
                .Items.Add("Vehicle")
                .Items.Add("Furniture")
                .Items.Add("Equipment")
                .Items.Add("Stocks")

            ElseIf Fix(Val(TxtSLCode.Text)) = 150 Then

                .Items.Add("Purchase Expense")
                .Items.Add("Discount Expense")
                .Items.Add("Int. Dis. Expense")
                .Items.Add("Interest Expense")
                .Items.Add("Depreciation Expense")
                .Items.Add("Salary Expense")

            ElseIf Fix(Val(TxtSLCode.Text)) = 160 Then

                .Items.Add("Sales Income")
                .Items.Add("Discount Income")
                .Items.Add("Interest Income")
                .Items.Add("Other Income")
                .Items.Add("Penal Income")

            End If

        End With


    End Sub

    Private Sub TxtSLCode_TextChanged(sender As Object, e As EventArgs) Handles TxtSLCode.TextChanged
        Lod_SubTypes()
    End Sub

    ''' <summary>
    ''' Writes each grid title back by the code in column 2, covering data rows 7 to the last row,
    ''' and shows one message after all rows are written.
    ''' </summary>
    Public Sub Upd_AllLedgers()

        Dim I As Long
        For I = 7 To BimGrid.Rows - 1

            Dim Q As String = "Update subledgers Set TitleText = @TitleText Where (TitleNo = " & Val(BimGrid.Cell(I, 2).Text) & ")"

            Dim Com As New MySqlCommand(Q, BimConn)
            Com.Parameters.AddWithValue("@TitleText", BimGrid.Cell(I, 3).Text)

            Com.ExecuteNonQuery()
        Next

        MessageBox.Show(MsgUpdA)

    End Sub

    Private Sub BimGrid_LeaveRow(Sender As Object, e As FlexCell.Grid.LeaveRowEventArgs) Handles BimGrid.LeaveRow

    End Sub

    Private Sub BimGrid_RowColChange(Sender As Object, e As FlexCell.Grid.RowColChangeEventArgs) Handles BimGrid.RowColChange

        ' Keyboard moves load the row as well as clicks, so the boxes follow the current cell.
        Lod_To_Modify()

    End Sub
End Class
