' Loads a grid layout picked in CmbType, lets the user fill its rows, and inserts each data row
' into MySQL as either a member record or an opening ledger entry. One connection, opened when the
' form loads, is shared by every insert and by the voucher counter update. Data rows start at grid
' row 4, and TxtLine holds how many there are; it sizes the grid and bounds both import loops.
' Import needs the button to be enabled by the TxtPW check and then a Yes answer to the
' confirmation prompt.
Imports MySqlConnector
Public Class FrmOpnImportEng
    ''' <summary>
    ''' Opened once in the Load handler and reused by every command on this form; it is never closed
    ''' here.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader
    Dim MsgAddQ As String = "Are you sure to import this details? Is it verified as well?"
    Dim MsgAddA As String = "Record(s) importing has been completed. Please check as well."

    Private Sub FrmOpnImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection string comes from the main form.
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr

        ' A failed open is only shown to the user, so later commands on this connection fail and
        ' report inside their own Try blocks.
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Inserts one infomember row per grid row from 4 to TxtLine + 3; for example, TxtLine "10"
    ''' reads rows 4 to 13. Numeric columns 2, 5 and 9 are put into the SQL text through Val, and
    ''' text columns are bound as parameters.
    ''' </summary>
    Sub Imprt_Custmr()
        Try
            Dim i As Long
            Dim MaxRow = Val(TxtLine.Text) + 3
            For i = 4 To MaxRow
                With BimGrid
                    ' Val gives 0 for blank or non-numeric text, so rows without a positive ID in
                    ' column 2 are skipped.
                    If Val(.Cell(i, 2).Text) > 0 Then
                        ' TheDateSN is DateSN applied to column 17, while @TheDate stores the same
                        ' column 17 text unchanged.
                        Dim TheQuery As String = "INSERT INTO infomember " &
                                                     "(MembIDNO, MemName, MemDOB, MemSex, MemProvince, MemDistrict, MemVDCMP, " &
                                                     "MemWardNo, MemTole, MemMother, MemFather, MemSpouce, MemPhone, MemMobile, " &
                                                     "MemEmail, TheDate, TheDateSN, EntryBy) " &
                                                     "VALUES (" & Val(.Cell(i, 2).Text) & ", @MemName, @MemDOB, " &
                                                                  Val(.Cell(i, 5).Text) & ", @MemProvince, @MemDistrict, @MemVDCMP, " &
                                                                  Val(.Cell(i, 9).Text) & ", @MemTole, @MemMother, @MemFather, " &
                                                                  "@MemSpouce, @MemPhone, @MemMobile, @MemEmail, " &
                                                                  "@TheDate, " & DateSN(.Cell(i, 17).Text) & ", @EntryBy)"
                        Dim cmd As MySqlCommand = New MySqlCommand(TheQuery, BimConn)
                        cmd.Parameters.AddWithValue("@MemName", .Cell(i, 3).Text)
                        cmd.Parameters.AddWithValue("@MemDOB", .Cell(i, 4).Text)
                        cmd.Parameters.AddWithValue("@MemProvince", .Cell(i, 6).Text)
                        cmd.Parameters.AddWithValue("@MemDistrict", .Cell(i, 7).Text)
                        cmd.Parameters.AddWithValue("@MemVDCMP", .Cell(i, 8).Text)
                        cmd.Parameters.AddWithValue("@MemTole", .Cell(i, 10).Text)
                        cmd.Parameters.AddWithValue("@MemMother", .Cell(i, 11).Text)
                        cmd.Parameters.AddWithValue("@MemFather", .Cell(i, 12).Text)
                        cmd.Parameters.AddWithValue("@MemSpouce", .Cell(i, 13).Text)
                        cmd.Parameters.AddWithValue("@MemPhone", .Cell(i, 14).Text)
                        cmd.Parameters.AddWithValue("@MemMobile", .Cell(i, 15).Text)
                        cmd.Parameters.AddWithValue("@MemEmail", .Cell(i, 16).Text)
                        cmd.Parameters.AddWithValue("@TheDate", .Cell(i, 17).Text)
                        ' EntryBy is read from the main form's grid, not from this form.
                        cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                        ' Each row runs as its own statement, so an exception ends the loop,
                        ' leaves earlier rows inserted and skips the completion message.
                        cmd.ExecuteNonQuery()
                    End If
                End With
            Next
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Imprt_Custmr, no row is skipped: a blank row still inserts with zeros from Val. The
    ''' date text comes from main grid cell (30,2), and TheDateSN comes from cell (31,2), the same
    ''' for every row.
    ''' </summary>
    Sub Imprt_Amount()
        Try
            Dim i As Long
            Dim MaxRow = Val(TxtLine.Text) + 3
            For i = 4 To MaxRow
                With BimGrid

                    ' voucherno is i - 3, so grid rows 4, 5 and 6 get vouchers 1, 2 and 3.
                    Dim TheQuery As String = "INSERT INTO mainledger " &
                                             "(MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, " &
                                             "CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, BillNo, " &
                                             "CollCode, IsOpening, BrCode, EntryBy) " &
                                             "VALUES (" & Val(.Cell(i, 1).Text) & ", " & Val(.Cell(i, 2).Text) & ", " & Val(.Cell(i, 3).Text) & ", " &
                                             "@TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) &
                                             ", " & i - 3 & ", " & Val(.Cell(i, 4).Text) & ", " &
                                             Val(.Cell(i, 5).Text) & ", @Particular, " & Val(.Cell(i, 7).Text) & ", " & Val(.Cell(i, 8).Text) & ", " &
                                             "@DebNote, @CrdNote, " & Val(.Cell(i, 11).Text) & ", " &
                                             Val(.Cell(i, 12).Text) & ", " & Val(.Cell(i, 13).Text) & ", " & Val(.Cell(i, 14).Text) & ", " &
                                             "@EntryBy)"
                    Dim cmd As MySqlCommand = New MySqlCommand(TheQuery, BimConn)
                    cmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                    cmd.Parameters.AddWithValue("@Particular", .Cell(i, 6).Text)
                    cmd.Parameters.AddWithValue("@DebNote", .Cell(i, 9).Text)
                    cmd.Parameters.AddWithValue("@CrdNote", .Cell(i, 10).Text)
                    cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    cmd.ExecuteNonQuery()

                End With
            Next
            ' Runs only when every insert succeeded. The voucher counter is moved past the last
            ' number used: with TxtLine "5", vouchers 1 to 5 are written and the counter becomes
            ' 6.
            Updt_VchNo()
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The statement has no WHERE clause, so it sets voucherno in every row of the voucherno table
    ''' to TxtLine + 1.
    ''' </summary>
    Sub Updt_VchNo()
        Try
            Dim Upp = "UPDATE voucherno Set " &
                   "voucherno = " & Val(TxtLine.Text) + 1
            Dim UpCmd As MySqlCommand = New MySqlCommand(Upp, BimConn)
            UpCmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ButtImport_Click(sender As Object, e As EventArgs) Handles ButtImport.Click
        ' Only a Yes answer continues.
        Dim rslt As Integer = MsgBox(MsgAddQ, MsgBoxStyle.YesNo)
        If rslt = vbYes Then
            ' Index 0 imports members, index 4 imports opening amounts, and indexes 1 to 3 do
            ' nothing.
            If CmbType.SelectedIndex = 0 Then
                Imprt_Custmr()
            ElseIf CmbType.SelectedIndex = 1 Then

            ElseIf CmbType.SelectedIndex = 2 Then

            ElseIf CmbType.SelectedIndex = 3 Then

            ElseIf CmbType.SelectedIndex = 4 Then
                Imprt_Amount()
            End If
        End If
    End Sub

    Private Sub CmbType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbType.SelectedIndexChanged
        ' Indexes 0 to 3 all load the CustomerList layout, and index 4 loads OpnBalance. Loading a
        ' file replaces the grid's layout and contents.
        With BimGrid
            If CmbType.SelectedIndex = 0 Then
                .OpenFile(Application.StartupPath & "\ReportEn\CustomerList.flx")
            ElseIf CmbType.SelectedIndex = 1 Then
                .OpenFile(Application.StartupPath & "\ReportEn\CustomerList.flx")
            ElseIf CmbType.SelectedIndex = 2 Then
                .OpenFile(Application.StartupPath & "\ReportEn\CustomerList.flx")
            ElseIf CmbType.SelectedIndex = 3 Then
                .OpenFile(Application.StartupPath & "\ReportEn\CustomerList.flx")
            ElseIf CmbType.SelectedIndex = 4 Then
                .OpenFile(Application.StartupPath & "\ReportEn\OpnBalance.flx")
            End If
            ' The layout's base name is stored in main grid cell (40,2), where ButtExport_Click
            ' reads it as the default export name.
            MuliFormNep.MainGrid.Cell(40, 2).Text = System.IO.Path.GetFileNameWithoutExtension(.Filename)
        End With
    End Sub

    Private Sub TxtLine_TextChanged(sender As Object, e As EventArgs) Handles TxtLine.TextChanged
        ' Rows = lines + 4 makes the last row index lines + 3, which is the last row both import
        ' loops read.
        BimGrid.Rows = Val(TxtLine.Text) + 4
    End Sub

    Private Sub TxtPW_TextChanged(sender As Object, e As EventArgs) Handles TxtPW.TextChanged
        ' Checked on every keystroke, so the button is enabled only while the text exactly equals
        ' main grid cell (47,6).
        If TxtPW.Text = MuliFormNep.MainGrid.Cell(47, 6).Text Then
            ButtImport.Enabled = True
        Else
            ButtImport.Enabled = False
        End If
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        With MuliFormNep.SVDlg
            ' The default name is the layout name stored when CmbType last changed.
            .FileName = MuliFormNep.MainGrid.Cell(40, 2).Text
            ' A cancelled dialog or an empty name leaves without exporting.
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
            If .FileName = "" Then Exit Sub
            ' ".xls" is appended unless the name typed in the dialog already ends in it.
            BimGrid.ExportToExcel(Xls_Name(.FileName), False, False)
            MsgBox("Report has been exported successfully." & vbCrLf & .FileName)
        End With
    End Sub
End Class
