' Edits, deletes and looks up loan accounts over the shared MySQL connection BimConn, which most
' database methods open if it is closed. Updating a loan first copies the current infoloan row
' into historyloan, then rewrites that row from the form fields and logs the statement. Enter-key
' handlers move focus through the entry fields in a fixed order that ends on the add or update
' button. Label clicks open the calendar, guarantor and history forms prefilled from this form.
' Lookups fill the account number, nominee account, guarantors and photo, and a grid click loads
' the chosen loan back into the fields.
Imports MySqlConnector

Partial Public Class FrmNewLoan
    Inherits Form

    ''' <summary>
    ''' Saves the edited loan in two steps: the insert copies the row as it stands, and only then
    ''' does the update overwrite it, so the history holds the values from before the edit. Both
    ''' statements find the row by member ID, IDNO and account group, each parsed with Val, so text
    ''' that is not numeric matches on 0.
    ''' </summary>
    Sub UpdSavRecord()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' The select has no column list and adds one extra value after infoloan's columns, so
        ' historyloan must have the same columns in the same order plus one trailing column for
        ' the day-start text.
        Dim SqlCmmd2 As String = "Insert into historyloan select *, @DayStrt " & _
            "from infoloan i Where (i.MembIDNO = " & Val(TxtMembIDNo.Text) & " AND i.IDNO = " & Val(TxtIDNO.Text) & " AND i.AccGroup = " & Val(LstAccType.SelectedItem) & ")"

        Dim BimCmd9 As New MySqlCommand(SqlCmmd2, BimConn)
        BimCmd9.Parameters.AddWithValue("@DayStrt", MuliFormNep.lblDayStrt.Text)
        Dim HistSav As Integer = BimCmd9.ExecuteNonQuery()
        ' AsuliType is reset to 0 on every update. BrCode is the branch combo index plus one, so
        ' the third branch (index 2) is stored as 3. UpdApproveCode is spliced in between ModiBy
        ' and the Where clause, so any text it holds has to continue the SET list.
        Dim SqlCmmd As String = "Update infoloan Set PassedAmt = " & Val(TxtPassAmt.Text) & ", LoanAims = @LonAim, " & _
            "IntRate = " & Val(TxtIntRate.Text) & ", Dhito1 = @Dh1, Dhito2 = @Dh2, APayMID = " & Val(TxtNomMID.Text) & ", APayGrp = " & Val(TxtNomGrp.Text) & ", APayIDNO = " & Val(TxtNomID.Text) & ", AsuliType = 0, " & _
            "ActvDate = @PasvDate, AccDate = @AccDate, AccDateSN = " & MoreJOBs.DateSN(TxtAccDate.Text) & ", InvestDate = @InvstDate, ChuktaMiti = @SetlDate, " & _
            "StaffCode = " & Val(LstColl.Text) & ", SMSCode = " & CmbSMS.SelectedIndex & ", SMSUpTo = @SmsUpto, StatCode = " & CmbAccStat.SelectedIndex & ", BrCode = " & Val(CmbMembBranch.SelectedIndex + 1) & ", ModiBy = @ModiBy " & UpdApproveCode & " " & _
            "Where (MembIDNO = " & Val(TxtMembIDNo.Text) & " AND IDNO = " & Val(TxtIDNO.Text) & " AND AccGroup = " & Val(LstAccType.Items(LstAccType.SelectedIndex)) & ")"

        Dim mycommand As New MySqlCommand(SqlCmmd, BimConn)
        mycommand.Parameters.AddWithValue("@LonAim", TxtLonAim.Text)
        mycommand.Parameters.AddWithValue("@Dh1", TxtDh1.Text)
        mycommand.Parameters.AddWithValue("@Dh2", TxtDh2.Text)
        mycommand.Parameters.AddWithValue("@PasvDate", TxtPasvDate.Text)
        mycommand.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
        mycommand.Parameters.AddWithValue("@InvstDate", TxtInvstDate.Text)
        mycommand.Parameters.AddWithValue("@SetlDate", TxtSetlDate.Text)
        mycommand.Parameters.AddWithValue("@SmsUpto", TxtSmsUpto.Text)
        mycommand.Parameters.AddWithValue("@ModiBy", MuliFormNep.MainGrid.Cell(20, 2).Text)

        mycommand.ExecuteNonQuery()
        ' CommandText keeps the @ placeholders, so the log shows the statement without the
        ' parameter values.
        logmsg = mycommand.CommandText
        Write_Logs(logmsg)

        LblInfoz.Text = MsgUpdA
        LblInfoz.ImageIndex = 4
        ' Clears the form and returns to the member ID box, ready for the next entry.
        ClrFields()
        TxtMembIDNo.Select()

    End Sub

    ''' <summary>
    ''' Print and export are enabled only while the second tab (index 1) is selected.
    ''' </summary>
    Private Sub TabLoan_Click(sender As Object, e As EventArgs) Handles TabLoan.Click
        If TabLoan.SelectedIndex = 1 Then
            ButtPrint.Enabled = True
            ButtExport.Enabled = True
        Else
            ButtPrint.Enabled = False
            ButtExport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Scans data rows from row 3 down, comparing column 2 with the member ID as numbers. Only the
    ''' first match is focused and coloured cyan; colours left by earlier searches are not cleared,
    ''' and nothing happens when no row matches.
    ''' </summary>
    Sub Sho_InList()
        Dim HHDCount As Long

        For HHDCount = 3 To BimGrid.Rows - 1
            If Val(TxtMembIDNo.Text) = Val(BimGrid.Cell(HHDCount, 2).Text) Then
                BimGrid.Cell(HHDCount, 2).SetFocus()
                BimGrid.Cell(HHDCount, 2).BackColor = Color.Cyan

                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Takes the member ID from column 2 and IDNO from column 4 of the clicked row. Setting TxtIDNO
    ''' fires its TextChanged handler, which disables both save buttons. Any exception, such as a
    ''' click with no active cell, is ignored.
    ''' </summary>
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        Try
            TxtMembIDNo.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 2).Text
            TxtIDNO.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 4).Text

            Get_Lon_ByMID()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the loan first and then its guarantors, because both lookups use the IDNO just
    ''' entered.
    ''' </summary>
    Private Sub TxtIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            Get_Lon_ByID()
            Get_Jamani()
            TxtAccDate.Focus()
            TxtAccDate.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves through the fields in this order: account date, invest date, settle date,
    ''' status, passed date, amount, interest rate, loan aim, SMS, the two Jamani boxes, Dh1, Dh2,
    ''' collector, nominee and the three nominee boxes. Text boxes select all their text, so typing
    ''' replaces the old value.
    ''' </summary>
    Private Sub TxtAccDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAccDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtInvstDate.Focus()
            TxtInvstDate.SelectAll()
        End If
    End Sub

    Private Sub TxtInvstDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtInvstDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtSetlDate.Focus()
            TxtSetlDate.SelectAll()
        End If
    End Sub

    Private Sub TxtSetlDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtSetlDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbAccStat.Focus()
        End If
    End Sub

    Private Sub CmbAccStat_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccStat.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPasvDate.Focus()
            TxtPasvDate.SelectAll()
        End If
    End Sub

    Private Sub TxtPasvDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPasvDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPassAmt.Focus()
            TxtPassAmt.SelectAll()
        End If
    End Sub

    Private Sub TxtPassAmt_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPassAmt.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtIntRate.Focus()
            TxtIntRate.SelectAll()
        End If
    End Sub

    Private Sub TxtIntRate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIntRate.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtLonAim.Focus()
            TxtLonAim.SelectAll()
        End If
    End Sub

    Private Sub TxtLonAim_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtLonAim.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbSMS.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only SMS choice index 1 fills the SMS-up-to date, set 365 days after today and converted
    ''' with EngToNep. The other choices leave that box as it is.
    ''' </summary>
    Private Sub CmbSMS_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbSMS.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtJamani1.Focus()
            TxtJamani1.SelectAll()
            If CmbSMS.SelectedIndex = 1 Then
                TxtSmsUpto.Text = EngToNep(DateAdd("d", 365, Date.Now))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the Enter-key rule so that choosing with the mouse also fills the SMS-up-to date.
    ''' </summary>
    Private Sub CmbSMS_DropDownClosed(sender As Object, e As EventArgs) Handles CmbSMS.DropDownClosed
        If CmbSMS.SelectedIndex = 1 Then
            TxtSmsUpto.Text = EngToNep(DateAdd("d", 365, Date.Now))
        End If
    End Sub

    Private Sub TxtJamani1_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtJamani1.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtJamani2.Focus()
            TxtJamani2.SelectAll()
        End If
    End Sub

    Private Sub TxtJamani2_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtJamani2.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtDh1.Focus()
            TxtDh1.SelectAll()
        End If
    End Sub

    Private Sub TxtDh1_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtDh1.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtDh2.Focus()
            TxtDh2.SelectAll()
        End If
    End Sub

    Private Sub TxtDh2_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtDh2.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbColl.Focus()
        End If
    End Sub

    Private Sub CmbColl_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbColl.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbNomini.Focus()
        End If
    End Sub

    Private Sub CmbNomini_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbNomini.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomMID.Focus()
            TxtNomMID.SelectAll()
        End If
    End Sub

    Private Sub TxtNomMID_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNomMID.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomGrp.Focus()
            TxtNomGrp.SelectAll()
        End If
    End Sub

    Private Sub TxtNomGrp_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNomGrp.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomID.Focus()
            TxtNomID.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The last field hands focus to Add New when that button is enabled, otherwise to Update.
    ''' </summary>
    Private Sub TxtNomID_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNomID.KeyDown
        If e.KeyCode = Keys.Enter Then
            If ButtAddNew.Enabled = True Then
                ButtAddNew.Focus()
            Else
                ButtUpdate.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Four labels share the single FrmNepCal instance. Each one prefills it with its own date
    ''' field and sets a different LblCode, 18 to 21.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtAccDate.Text
        FrmNepCal.LblCode.Text = 18
        FrmNepCal.Show()
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtInvstDate.Text
        FrmNepCal.LblCode.Text = 19
        FrmNepCal.Show()
    End Sub

    Private Sub Label20_Click(sender As Object, e As EventArgs) Handles Label20.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtSetlDate.Text
        FrmNepCal.LblCode.Text = 20
        FrmNepCal.Show()
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtPasvDate.Text
        FrmNepCal.LblCode.Text = 21
        FrmNepCal.Show()
    End Sub

    ''' <summary>
    ''' Proposes the next IDNO as the group's highest IDNO plus one. When the group has no rows, MAX
    ''' returns NULL, which Val turns into 0, so the first number is 1. It does not open BimConn, so
    ''' the connection must already be open.
    ''' </summary>
    Sub Find_MaxAC()
        Dim SqlCmmd4 As String = "SELECT max(idno) FROM infoloan where accgroup = " & Val(LstAccType.Text)
        Dim BimCmd9 As New MySqlCommand(SqlCmmd4, BimConn)

        Dim reader2 As MySqlDataReader
        reader2 = BimCmd9.ExecuteReader()
        If reader2.Read() Then
            TxtIDNO.Text = Val(reader2(0).ToString) + 1
        End If
        reader2.Close()

    End Sub

    ''' <summary>
    ''' Looks up the deposit account IDNO for the nominee's member ID and group. If several rows
    ''' match, the first returned is used; if none match, the box is blanked.
    ''' </summary>
    Sub Ato_AC()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim SqlCmmd4 As String = "SELECT IDNO FROM infodeposit where accgroup = " & Val(TxtNomGrp.Text) & " and membidno = " & Val(TxtNomMID.Text)
        Dim BimCmd9 As New MySqlCommand(SqlCmmd4, BimConn)

        Dim reader2 As MySqlDataReader
        reader2 = BimCmd9.ExecuteReader()
        If reader2.Read() Then
            TxtNomID.Text = Val(reader2(0).ToString)
        Else
            TxtNomID.Text = ""
        End If
        reader2.Close()

    End Sub


    ''' <summary>
    ''' Any change to IDNO, typed or set by code, disables both save buttons until other code
    ''' enables them again.
    ''' </summary>
    Private Sub TxtIDNO_TextChanged(sender As Object, e As EventArgs) Handles TxtIDNO.TextChanged
        ButtUpdate.Enabled = False
        ButtAddNew.Enabled = False
    End Sub

    Private Sub txtDefInt_Click(sender As Object, e As EventArgs) Handles txtDefInt.Click
        TxtIntRate.Text = txtDefInt.Text
    End Sub

    ''' <summary>
    ''' Writes the check state as its number (0 unchecked, 1 checked, 2 indeterminate) into main
    ''' grid cell (49, 8).
    ''' </summary>
    Private Sub ChkKlear_CheckedChanged(sender As Object, e As EventArgs) Handles ChkKlear.CheckedChanged
        MuliFormNep.MainGrid.Cell(49, 8).Text = ChkKlear.CheckState
    End Sub

    ''' <summary>
    ''' Closing the form also closes the shared connection.
    ''' </summary>
    Private Sub FrmNewLoan_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        BimConn.Close()

    End Sub

    Private Sub MemPhoto_Click(sender As Object, e As EventArgs) Handles MemPhoto.Click
        Dwnlod_Image()
    End Sub

    ''' <summary>
    ''' Starts from ErrorImage, so with no photo row the box keeps showing it. The blob is copied
    ''' into a new Bitmap so the memory stream can be closed without breaking the image. When Tag
    ''' reads as 0, the current image is saved as Pict_&lt;member ID&gt;.jpg under PhotoDir; if no
    ''' photo row was found, that saved image is ErrorImage. On any exception the connection is
    ''' closed and a message is shown.
    ''' </summary>
    Sub Dwnlod_Image()
        Try
            MemPhoto.Image = MemPhoto.ErrorImage
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()

            Dim SqlCmmd4 As String = "Select PhotoIMG from infophoto where (MembIDNO = " & Val(TxtMembIDNo.Text) & ")"
            Dim BimCmd9 As New MySqlCommand(SqlCmmd4, BimConn)
            Dim reader2 As MySqlDataReader
            Dim Imgbyte() As Byte
            reader2 = BimCmd9.ExecuteReader()
            If reader2.Read() Then
                Imgbyte = reader2(0)
                Dim ms As New System.IO.MemoryStream(Imgbyte)
                MemPhoto.Image = New Bitmap(Image.FromStream(ms))
                ms.Close()
            End If
            reader2.Close()

            If Val(MemPhoto.Tag) = 0 Then
                Dim newimg As New Bitmap(MemPhoto.Image)
                newimg.Save(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
        Catch ex As Exception
            BimConn.Close()
            MsgBox("यो सदस्यको फोटो अपलोड गरिएको छैन।")
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box only shows an explanatory message; unchecking does nothing.
    ''' </summary>
    Private Sub ChkDouble_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDouble.CheckedChanged
        If ChkDouble.Checked = True Then

            MsgBox("यदि एउटै व्यक्तिको दुईवटा खाता भएको अवस्था छ र दुवै खातालाई एउटैमा मर्ज गर्नु छ भने यो सुविधा प्रयोग गरिन्छ ।" & vbCrLf & "तपाई यो सुविधा प्रयोग गरी खाता एकिकृत गर्न चाहनुहुन्छ ?" & vbCrLf & "हो भने यसमा टिक लगाई सम्वन्धित खाता नम्वरमा क्लिक गरी सच्याउने बटनमा क्लिक गर्नुहोस ।")

        End If
    End Sub

    ''' <summary>
    ''' Deletes the row matched by the same three keys as the update. Unlike UpdSavRecord, it makes
    ''' no history copy first. The statement is logged and a status message is shown.
    ''' </summary>
    Sub Lon_Ac_Delete()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim SqlCmmd As String = "Delete from infoloan Where (MembIDNO = " & Val(TxtMembIDNo.Text) & " AND IDNO = " & Val(TxtIDNO.Text) & " AND AccGroup = " & Val(LstAccType.Items(LstAccType.SelectedIndex)) & ")"
        Dim BimCmd As New MySqlCommand(SqlCmmd, BimConn)
        BimCmd.ExecuteNonQuery()
        logmsg = BimCmd.CommandText
        Write_Logs(logmsg)
        LblInfoz.Text = "उक्त खाता हटाउने कार्य सम्पन्न भयो ।"
    End Sub

    Private Sub cmbBranch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBranch.SelectedIndexChanged
    End Sub


    ''' <summary>
    ''' Clears the branch selection and enables the branch combo for a new choice.
    ''' </summary>
    Private Sub lblBranch_Click(sender As Object, e As EventArgs) Handles lblBranch.Click
        Try
            cmbBranch.SelectedIndex = -1
            cmbBranch.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the main form's branch list into both combos, then matches cmbBranch's selection to
    ''' the main form's. Each call appends again, so calling it twice duplicates the entries.
    ''' </summary>
    Sub Load_Branchs()
        Dim TmpCount As Long
        For TmpCount = 0 To MuliFormNep.cmbBranch.Items.Count - 1
            cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items(TmpCount))
            CmbMembBranch.Items.Add(MuliFormNep.cmbBranch.Items(TmpCount))
        Next
        cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
    End Sub

    ''' <summary>
    ''' Sorts rows 4 to the last and columns 2 to the last by the active column, passing the
    ''' CmbOrder index as the sort direction argument.
    ''' </summary>
    Private Sub CmbOrder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbOrder.SelectedIndexChanged
        With BimGrid
            .Range(4, 2, .Rows - 1, .Cols - 1).Sort(.ActiveCell.Col, 2, CmbOrder.SelectedIndex)
        End With


    End Sub

    ''' <summary>
    ''' Reports on the main form how many rows are selected; rows 5 to 9 give 5.
    ''' </summary>
    Private Sub BimGrid_SelChange(Sender As Object, e As FlexCell.Grid.SelChangeEventArgs) Handles BimGrid.SelChange
        With BimGrid
            MuliFormNep.LblJodJamma.Text = (.Selection.LastRow - .Selection.FirstRow + 1) & " लाईनहरु छनौट गरिएको छ ।"
        End With
    End Sub

    Private Sub CmbSMS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbSMS.SelectedIndexChanged
    End Sub


    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub

    ''' <summary>
    ''' Clears the collector selection.
    ''' </summary>
    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        Try
            CmbColl.SelectedIndex = -1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes single quotes as they are typed. Assigning Text raises the event once more, and that
    ''' pass finds nothing to replace, so the cycle ends. The same applies to Dh1 and Dh2 below.
    ''' </summary>
    Private Sub TxtLonAim_TextChanged(sender As Object, e As EventArgs) Handles TxtLonAim.TextChanged
        TxtLonAim.Text = TxtLonAim.Text.Replace("'", "")
    End Sub

    Private Sub TxtDh1_TextChanged(sender As Object, e As EventArgs) Handles TxtDh1.TextChanged
        TxtDh1.Text = TxtDh1.Text.Replace("'", "")
    End Sub

    Private Sub TxtDh2_TextChanged(sender As Object, e As EventArgs) Handles TxtDh2.TextChanged
        TxtDh2.Text = TxtDh2.Text.Replace("'", "")
    End Sub

    ''' <summary>
    ''' Shows FrmJamaniNep first and then fills it with the first guarantor's ID, this loan's member
    ''' ID and IDNO, and the CmbAccType index. Errors are ignored.
    ''' </summary>
    Private Sub lblJam1_Click(sender As Object, e As EventArgs) Handles lblJam1.Click
        Try
            With FrmJamaniNep
                .MdiParent = MuliFormNep
                .Show()
                .TxtMembIDNo.Text = TxtJamani1.Text
                .CmbAccType.SelectedIndex = CmbAccType.SelectedIndex
                .TxtLonMID.Text = TxtMembIDNo.Text
                .TxtIDNO.Text = TxtIDNO.Text
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblJam2_Click(sender As Object, e As EventArgs) Handles lblJam2.Click
        Try
            With FrmJamaniNep
                .MdiParent = MuliFormNep
                .Show()
                .TxtMembIDNo.Text = TxtJamani2.Text
                .CmbAccType.SelectedIndex = CmbAccType.SelectedIndex
                .TxtLonMID.Text = TxtMembIDNo.Text
                .TxtIDNO.Text = TxtIDNO.Text
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads at most two guarantor member IDs in recno order. Within the loop, the first row goes
    ''' to Jamani1 and the next to Jamani2. If only one row exists, Jamani2 keeps its old text. The
    ''' connection is closed at the end, so a later Find_MaxAC, which does not reopen it, needs
    ''' BimConn opened again first.
    ''' </summary>
    Sub Get_Jamani()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim SqlCmmd4 As String = "Select MembIDNO from infojamani where (AccGroup = " & Val(LstAccType.Text) & ") AND (JamMIDNo = " & Val(TxtMembIDNo.Text) & ") AND (IDNO = " & Val(TxtIDNO.Text) & ") order by recno LIMIT 2"
        Dim BimCmmd As New MySqlCommand(SqlCmmd4, BimConn)
        Dim reader As MySqlDataReader
        reader = BimCmmd.ExecuteReader()
        While reader.Read
            TxtJamani1.Text = reader(0).ToString
            If reader.Read Then
                TxtJamani2.Text = reader(0).ToString
            End If
        End While
        reader.Close()
        BimConn.Close()
    End Sub

    ''' <summary>
    ''' Shows the main form's name-search group and stores this form's Name in its TxtFrm box.
    ''' </summary>
    Private Sub LblFind_Click(sender As Object, e As EventArgs) Handles LblFind.Click
        With MuliFormNep
            .GrpNameList.Visible = True
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Fills the history form's keys and sets CmbAcc to index 3 before calling Sho_Loan_History, so
    ''' the query runs with this loan's values.
    ''' </summary>
    Private Sub BtnEditList_Click(sender As Object, e As EventArgs) Handles BtnEditList.Click
        With FrmHistory
            .MdiParent = MuliFormNep
            .Show()
            .TxtMembIDNo.Text = TxtMembIDNo.Text
            .TxtIDNO.Text = TxtIDNO.Text
            .CmbAcc.SelectedIndex = 3
            .CmbAccType.SelectedIndex = CmbAccType.SelectedIndex
            .Sho_Loan_History()
        End With
    End Sub

    ''' <summary>
    ''' Restores the member branch from main grid cell (19, 2) minus one, the reverse of the plus
    ''' one used for BrCode; a cell value of 1 selects index 0.
    ''' </summary>
    Private Sub FrmNewLoan_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CmbMembBranch.SelectedIndex = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1

    End Sub
End Class
