' Runs the keyboard flow and helper actions of the savings-account form. Enter in each field moves
' focus to the next, ending on the add or update button. Picking a term in the nature combo
' derives the return date from the account date. Clicking the grid, or Enter in the account-number
' box, loads an account. The database helpers share the BimConn connection, which the form closes
' when it closes.
Imports MySqlConnector

Partial Public Class FrmNewSaving
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the nature combo to a term in days and sets the return date to the account date plus
    ''' that term. For example, index 2 adds 730 days. NepToEng converts the account-date text to a
    ''' Date, and EngToNep turns the sum back into text.
    ''' </summary>
    Private Sub CmbNature_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbNature.SelectedIndexChanged
        Dim daysno As Long
        Dim edate As Date
        edate = NepToEng(TxtAccDate.Text)
        ' Index 0, an index above 13 or no selection (-1) leaves daysno at 0, so the Else branch
        ' blanks the return date.
        If CmbNature.SelectedIndex = 0 Then
            TxtRetDate.Text = ""
        ElseIf CmbNature.SelectedIndex = 1 Then
            daysno = 365
        ElseIf CmbNature.SelectedIndex = 2 Then
            daysno = 730
        ElseIf CmbNature.SelectedIndex = 3 Then
            daysno = 1095
        ElseIf CmbNature.SelectedIndex = 4 Then
            daysno = 1460
        ElseIf CmbNature.SelectedIndex = 5 Then
            daysno = 1825
        ElseIf CmbNature.SelectedIndex = 6 Then
            daysno = 2190
        ElseIf CmbNature.SelectedIndex = 7 Then
            daysno = 2555
        ElseIf CmbNature.SelectedIndex = 8 Then
            daysno = 2920
        ElseIf CmbNature.SelectedIndex = 9 Then
            daysno = 30
        ElseIf CmbNature.SelectedIndex = 10 Then
            daysno = 60
        ElseIf CmbNature.SelectedIndex = 11 Then
            daysno = 90
        ElseIf CmbNature.SelectedIndex = 12 Then
            daysno = 180
        ElseIf CmbNature.SelectedIndex = 13 Then
            daysno = 270
        End If
        If daysno > 0 Then
            TxtRetDate.Text = EngToNep(edate.AddDays(daysno))
        Else
            TxtRetDate.Text = ""
        End If
    End Sub

    Private Sub TabSaving_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabSaving.Click
        ' Print and export are enabled only while the second tab page (index 1) of TabDeposit is
        ' selected.
        If TabDeposit.SelectedIndex = 1 Then
            ButtPrint.Enabled = True
            ButtExport.Enabled = True
        Else
            ButtPrint.Enabled = False
            ButtExport.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enter runs the member lookup, then the account lookup, then highlights the row. Sho_InList
    ''' matches on TxtMembIDNo, so it runs last.
    ''' </summary>
    Private Sub TxtIDNO_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtIDNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            Fnd_Memb_Detail()
            Get_By_IDNO()
            Sho_InList()
        End If
    End Sub
    ''' <summary>
    ''' Each KeyDown handler from here on moves focus one step along a fixed Enter chain: account
    ''' date, nature, minimum balance, commitment, interest rate, collector, nominee name and
    ''' relation, guardian name and relation, nominee combo, nominee member ID, group and account,
    ''' SMS, status. SelectAll lets a typed value replace the old one.
    ''' </summary>
    Private Sub TxtAccDate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAccDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbNature.Focus()
        End If
    End Sub
    Private Sub CmbNature_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbNature.KeyDown
        If e.KeyCode = Keys.Enter Then
            Txtminbal.Focus()
            Txtminbal.SelectAll()
        End If
    End Sub
    Private Sub Txtminbal_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txtminbal.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtCommit.Focus()
            TxtCommit.SelectAll()
        End If
    End Sub
    Private Sub TxtCommit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCommit.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtIntRate.Focus()
            TxtIntRate.SelectAll()
        End If
    End Sub
    Private Sub TxtIntRate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtIntRate.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbColl.Focus()
        End If
    End Sub
    Private Sub CmbColl_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbColl.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomName.Focus()
            TxtNomName.SelectAll()
        End If
    End Sub
    Private Sub TxtNomName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNomName.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomRel.Focus()
            TxtNomRel.SelectAll()
        End If
    End Sub
    Private Sub TxtNomRel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNomRel.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtGname.Focus()
            TxtGname.SelectAll()
        End If
    End Sub
    Private Sub TxtGname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtGname.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtGrel.Focus()
            TxtGrel.SelectAll()
        End If
    End Sub
    Private Sub TxtGrel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtGrel.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbNomini.Focus()
        End If
    End Sub
    Private Sub CmbNomini_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbNomini.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomMID.Focus()
            TxtNomMID.SelectAll()
        End If
    End Sub
    Private Sub TxtNomMID_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNomMID.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomGrp.Focus()
            TxtNomGrp.SelectAll()
        End If
    End Sub
    Private Sub TxtNomGrp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNomGrp.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNomID.Focus()
            TxtNomID.SelectAll()
        End If
    End Sub
    Private Sub TxtNomID_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNomID.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbSMS.Focus()
        End If
    End Sub
    Private Sub CmbSMS_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbSMS.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Choosing index 1 in the SMS combo and pressing Enter fills the SMS date with today
            ' plus 365 days, as the drop-down close handler also does.
            CmbAccStat.Focus()
            If CmbSMS.SelectedIndex = 1 Then
                TxtSMSDate.Text = EngToNep(DateAdd("d", 365, Date.Now))
            End If
        End If
    End Sub

    Private Sub CmbAccStat_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbAccStat.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus lands on Add New when that button is enabled, otherwise on Update.
            If ButtAddNew.Enabled Then
                ButtAddNew.Focus()
            Else
                ButtUpdate.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scans grid rows from 3 to the last row. It compares the member ID in column 2 numerically
    ''' with TxtMembIDNo, so "007" matches 7. It focuses and colours column 4 of the first match
    ''' only. Text that Val cannot read compares as 0.
    ''' </summary>
    Public Sub Sho_InList()
        Dim rowscount As Long
        Dim i As Long
        rowscount = BimGrid.Rows - 1
        For i = 3 To rowscount
            If Val(TxtMembIDNo.Text) = Val(BimGrid.Cell(CInt(i), 2).Text) Then
                BimGrid.Cell(CInt(i), 4).SetFocus()
                BimGrid.Cell(CInt(i), 4).BackColor = Color.Cyan
                Exit For
            End If
        Next
    End Sub
    Private Sub TabDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabDeposit.Click
        If TabDeposit.SelectedIndex = 1 Then
            ButtPrint.Enabled = True
            ButtExport.Enabled = True
        Else
            ButtPrint.Enabled = False
            ButtExport.Enabled = False
        End If
    End Sub
    Private Sub BimGrid_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles BimGrid.Click
        ' Columns 2 and 4 of the clicked row supply the member ID and the account number. Setting
        ' TxtIDNO also fires its TextChanged handler, which clears the form.
        TxtMembIDNo.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 2).Text
        TxtIDNO.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 4).Text
        ' The fields are cleared before Get_By_IDNO, so the lookup fills a blank form.
        ClrFields()
        Get_By_IDNO()
    End Sub
    Private Sub ButtSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSearch.Click
        Degin_Rpt()
        ClrFields()
        Sho_Saving_List()
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        ' Each of the three date labels opens the calendar form on its own field's date and puts a
        ' distinct number in LblCode.
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtAccDate.Text
        FrmNepCal.LblCode.Text = 22
        FrmNepCal.Show()
    End Sub
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtRetDate.Text
        FrmNepCal.LblCode.Text = 23
        FrmNepCal.Show()
    End Sub
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtPasDate.Text
        FrmNepCal.LblCode.Text = 24
        FrmNepCal.Show()
    End Sub

    ''' <summary>
    ''' Proposes the next account number in the selected group as the largest IDNO plus one. With no
    ''' rows, MAX returns NULL, which reads as an empty string, so Val gives 0 and the result is 1.
    ''' </summary>
    Sub Find_MaxAC()
        Dim maxacsql As String = "SELECT max(idno) FROM infodeposit where accgroup = " & Val(LstAccType.Text)
        Dim maxaccommand As MySqlCommand = New MySqlCommand(maxacsql, BimConn)
        Dim maxacid As MySqlDataReader
        maxacid = maxaccommand.ExecuteReader()
        If maxacid.Read Then
            TxtIDNO.Text = Val(maxacid.Item(0).ToString) + 1
        End If
        maxacid.Close()
    End Sub
    ''' <summary>
    ''' Looks up the account held by the nominee member in the nominee group and puts its IDNO in
    ''' TxtNomID. If no account matches, TxtNomID is blanked.
    ''' </summary>
    Sub Ato_AC()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim autoacsql As String = "SELECT IDNO FROM infodeposit where accgroup = " & Val(TxtNomGrp.Text) & " and membidno = " & Val(TxtNomMID.Text)
        Dim autoaccommand As MySqlCommand = New MySqlCommand(autoacsql, BimConn)
        Dim autoacid As MySqlDataReader
        autoacid = autoaccommand.ExecuteReader()
        If autoacid.Read Then
            TxtNomID.Text = Val(autoacid.Item(0).ToString)
        Else
            TxtNomID.Text = ""
        End If
        autoacid.Close()
    End Sub
    Private Sub txtDefInt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDefInt.TextChanged
        ' The default interest rate is copied into the interest field whenever it changes or is
        ' clicked.
        TxtIntRate.Text = txtDefInt.Text
    End Sub

    Private Sub txtDefInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDefInt.Click
        TxtIntRate.Text = txtDefInt.Text
    End Sub

    Private Sub ChkKlear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkKlear.CheckedChanged
        ' Assigning the CheckState enum to Text stores its numeric value: 0 for unchecked, 1 for
        ' checked and 2 for indeterminate.
        MuliFormNep.MainGrid.Cell(49, 8).Text = ChkKlear.CheckState
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Try
            CmbColl.SelectedIndex = -1
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the account that matches member ID, account number and account group, logs the SQL
    ''' text, then reports completion. An item must be selected in LstAccType; an index of -1 makes
    ''' Items throw.
    ''' </summary>
    Sub Dep_Ac_Delete()
        If BimConn.State = ConnectionState.Closed Then
            BimConn.Open()
        End If
        Dim deleteacsql As String = "Delete from infodeposit Where (MembIDNO = " & Val(TxtMembIDNo.Text) & " AND IDNO = " & Val(TxtIDNO.Text) & " AND AccGroup = " & Val(LstAccType.Items(LstAccType.SelectedIndex)) & ")"
        Dim deleteaccommand As MySqlCommand = New MySqlCommand(deleteacsql, BimConn)
        deleteaccommand.ExecuteNonQuery()
        logmsg = deleteaccommand.CommandText
        Write_Logs(logmsg)

        LblInfoz.Text = "उक्त खाता हटाउने कार्य सम्पन्न भयो ।"
    End Sub

    Private Sub ChkDouble_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDouble.CheckedChanged
        If ChkDouble.Checked Then
            MsgBox("यदि एउटै व्यक्तिको दुईवटा खाता भएको अवस्था छ र दुवै खातालाई एउटैमा मर्ज गर्नु छ भने यो सुविधा प्रयोग गरिन्छ ।" & vbNewLine & "तपाई यो सुविधा प्रयोग गरी खाता एकिकृत गर्न चाहनुहुन्छ ?" & vbNewLine & "हो भने यसमा टिक लगाई सम्वन्धित खाता नम्वरमा क्लिक गरी सच्याउने बटनमा क्लिक गर्नुहोस ।")
        End If
    End Sub
    Private Sub FrmNewSaving_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        BimConn.Close()
    End Sub
    Private Sub MemPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemPhoto.Click
        Dwnlod_Image()
    End Sub

    Private Sub MemSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemSign.Click
        Dwnlod_Image()
    End Sub

    Sub Dwnlod_Image()
        Try
            ' The error images are shown first. A member with no infophoto row, or a failure
            ' part-way through, leaves these placeholders in place.
            MemPhoto.Image = MemPhoto.ErrorImage
            MemSign.Image = MemSign.ErrorImage

            If BimConn.State = ConnectionState.Closed Then
                BimConn.Open()
            End If

            Dim selmcmd As MySqlCommand = New MySqlCommand("Select PhotoIMG, SignIMG from infophoto where (MembIDNO = " & Val(TxtMembIDNo.Text) & ")", BimConn)
            Dim membreader As MySqlDataReader = selmcmd.ExecuteReader
            Dim photobyte() As Byte
            Dim signbyte() As Byte

            If membreader.Read Then
                photobyte = membreader.Item(0)
                signbyte = membreader.Item(1)

                ' Each blob is wrapped in a new Bitmap. An image from Image.FromStream needs its
                ' stream kept open, and the copy lets the stream be closed at once.
                Dim ms As New System.IO.MemoryStream(photobyte)
                MemPhoto.Image = New Bitmap(System.Drawing.Image.FromStream(ms))
                ms.Close()


                ms = New System.IO.MemoryStream(signbyte)
                MemSign.Image = New Bitmap(System.Drawing.Image.FromStream(ms))
                ms.Close()

            End If
            membreader.Close()

            ' A Tag that reads as 0 makes the shown image be saved as a JPEG under the startup
            ' path, named by member number. If no row was found, the placeholder image is the one
            ' saved.
            If Val(MemPhoto.Tag) = 0 Then
                Dim bmp As New Bitmap(MemPhoto.Image)
                bmp.Save(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
            If Val(MemSign.Tag) = 0 Then
                Dim bms As New Bitmap(MemSign.Image)
                bms.Save(Application.StartupPath & PhotoDir & "Sign_" & Val(TxtMembIDNo.Text) & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            End If

        Catch ex As Exception
            ' The connection is closed on any error. The member, account, nominee and list lookups,
            ' Dep_Ac_Delete and Dwnlod_Image reopen it; Find_MaxAC runs after the account lookup.
            BimConn.Close()
            MsgBox("यो सदस्यको फोटो वा साइन अपलोड गरिएको छैन।")
        End Try
    End Sub

    Private Sub cmbBranch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBranch.SelectedIndexChanged

    End Sub

    Private Sub lblBranch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBranch.Click
        Try
            cmbBranch.SelectedIndex = -1
            cmbBranch.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies every branch from the main form into both branch combos and selects the main form's
    ''' current branch in cmbBranch only. Items are appended without clearing, so a second call adds
    ''' each branch again.
    ''' </summary>
    Sub Load_Branchs()
        Dim i As Long
        For i = 0 To MuliFormNep.cmbBranch.Items.Count - 1
            cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items(i))
            CmbMembBranch.Items.Add(MuliFormNep.cmbBranch.Items(i))
        Next
        cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
    End Sub

    Private Sub BimGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BimGrid.Load

    End Sub

    Private Sub TxtSMSDate_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles TxtSMSDate.MaskInputRejected

    End Sub

    Private Sub TxtSMSDate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSMSDate.KeyUp
        ' When the SMS date, passed through DateSN, reaches the value in main-grid cell (31, 2),
        ' the SMS combo is switched to index 1.
        If DateSN(TxtSMSDate.Text) >= Val(MuliFormNep.MainGrid.Cell(31, 2).Text) Then
            CmbSMS.SelectedIndex = 1
        End If
    End Sub

    Private Sub CmbOrder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbOrder.SelectedIndexChanged
        ' Sorts the block from row 4, column 2 to the last cell by the active column. The order
        ' combo's index is cast directly to FlexCell.SortEnum, so its items must follow that
        ' enum's order.
        With BimGrid
            .Range(4, 2, .Rows - 1, .Cols - 1).Sort(.ActiveCell.Col, CType(2, FlexCell.SortTypeEnum), CType(CmbOrder.SelectedIndex, FlexCell.SortEnum))
        End With
    End Sub

    Private Sub BimGrid_SelChange(ByVal Sender As Object, ByVal e As FlexCell.Grid.SelChangeEventArgs) Handles BimGrid.SelChange
        With BimGrid
            ' The row count is LastRow - FirstRow + 1. A selection from row 5 to row 8 reports 4.
            MuliFormNep.LblJodJamma.Text = (.Selection.LastRow - .Selection.FirstRow) + 1 & " लाईनहरु छनौट गरिएको छ ।"
        End With
    End Sub

    Private Sub CmbSMS_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSMS.DropDownClosed
        If CmbSMS.SelectedIndex = 1 Then
            TxtSMSDate.Text = EngToNep(DateAdd("d", 365, Date.Now))
        End If
    End Sub

    Private Sub TxtNomName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNomName.TextChanged
        ' Strips single quotes as they are typed. Reassigning Text raises TextChanged once more,
        ' and that pass finds nothing to strip, so it stops there. The same holds for the next
        ' three handlers.
        TxtNomName.Text = TxtNomName.Text.Replace("'", "")
    End Sub

    Private Sub TxtGname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGname.TextChanged
        TxtGname.Text = TxtGname.Text.Replace("'", "")
    End Sub

    Private Sub TxtNomRel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNomRel.TextChanged
        TxtNomRel.Text = TxtNomRel.Text.Replace("'", "")
    End Sub

    Private Sub TxtGrel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGrel.TextChanged
        TxtGrel.Text = TxtGrel.Text.Replace("'", "")
    End Sub

    Private Sub LblFinder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblFinder.Click
        ' Opens the name finder on the main form and records this form's Name in TxtFrm, so the
        ' finder knows which form asked.
        With MuliFormNep
            .GrpNameList.Visible = True
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub

    Private Sub TxtBrCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMembBranch.SelectedIndexChanged

    End Sub

    Private Sub BtnEditList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEditList.Click
        ' The history form is filled with this account's member ID, account number and account
        ' type, and CmbAcc is set to index 2. Sho_Saving_History runs last so it reads those
        ' values.
        With FrmHistory
            .MdiParent = MuliFormNep
            .Show()
            .TxtMembIDNo.Text = TxtMembIDNo.Text
            .TxtIDNO.Text = TxtIDNO.Text
            .CmbAcc.SelectedIndex = 2
            .CmbAccType.SelectedIndex = CmbAccType.SelectedIndex
            .Sho_Saving_History()
        End With
    End Sub

    Private Sub TxtIDNO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtIDNO.TextChanged
        ' Any change to the account number clears the other fields, so stale details never sit
        ' beside a new number.
        ClrFields()
    End Sub

    Private Sub CmbSMS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSMS.SelectedIndexChanged

    End Sub

    Private Sub FrmNewSaving_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The branch index is the main-grid value minus one. "3" selects index 2, and an empty
        ' cell gives -1, meaning no selection.
        CmbMembBranch.SelectedIndex = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1
    End Sub
End Class
