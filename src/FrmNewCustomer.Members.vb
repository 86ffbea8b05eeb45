Imports MySqlConnector
Imports System.IO
Partial Public Class FrmNewCustomer

    ''' <summary>
    ''' The infomember columns shown in the fields, in the order of Memb_Boxes; SaveCols adds the
    ''' ones worked out from the group list, the date and the branch.
    ''' </summary>
    Const MembCols As String = "MemName, MemEngName, MemDOB, MemSex, MemCtzNo, CtzDate, CtzOffice, MemMother, MemFather, MemGFather, MemMarStat, MemSpouce, MemFamType, MemPesha, MemOffice, MemIncome, MemPAN, MemSpPesha, MemNextName, MemNextRel, MemNextPesha, MemProvince, MemDistrict, MemVDCMP, MemWardNo, MemTole, MemHouse, MemTAddress, MemPhone, MemMobile, MemEmail, MemResid, MemResYear, MemVoteNo, MemVoteLoc, MemPassport, MemHPrf, MemHPName, MemHPRel, MemHPPost, MemJati, TheDate"
    ''' <summary>
    ''' The insert and the update both build their column and parameter lists from SaveCols, so any
    ''' column added here needs a parameter of the same name in Memb_Params.
    ''' </summary>
    Const SaveCols As String = MembCols & ", MemGroup, TheDateSN, BrCode"
    ' Integer columns typed into text boxes: their text goes in through Val.
    ReadOnly NumCols() As String = {"MemPAN", "MemWardNo", "MemResYear", "MemVoteNo"}
    ' The columns a caption click may search on (a column name cannot be a parameter).
    ReadOnly SrchCols() As String = {"MemName", "MemEngName", "MemDOB", "MemMarStat", "MemFamType", "MemProvince", "MemDistrict", "MemVDCMP", "MemWardNo", "MemTole", "MemPhone", "MemMobile", "MemGFather"}

    ''' <summary>
    ''' Lists 42 controls in the same order as the 42 MembCols columns. Memb_Params and Get_Member
    ''' pair them by position, so inserting a control anywhere moves every later column onto the
    ''' wrong field. Combos are stored as their selected index and other controls as their text.
    ''' </summary>
    Function Memb_Boxes() As Control()
        Return {TxtFullName, TxtEngName, TxtDOB, CmbSex, TxtCtzNo, TxtCtzDate, TxtCtzBy, TxtMother, TxtFather, TxtGFather, CmbMStat, TxtSPName, CmbFamType, CmbPesha, TxtOffice, CmbIncome, TxtPAN, CmbSPInc, TxtNxtMem, TxtNxtRel, CmbNxtInc, TxtProvince, TxtDistrict, TxtCity, TxtWardNo, TxtArea, TxtHouseNo, TxtTAddress, TxtPhone, TxtMobile, TxtEmail, CmbResID, TxtResYr, TxtVoteNo, TxtVoteLoc, TxtPPNo, CmbHiPrf, TxtHPName, TxtHPRel, TxtHPPost, CmbJati, TxtDate}
    End Function

    Private Sub FrmNewCustomer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form opens its own connection from the main form's connection string. A failed open
        ' is only shown, and loading carries on.
        BimConn = New MySqlConnection(MuliFormNep.ConnStr)
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Both branch combos copy the main form's list in the same order, so an index means the
        ' same branch on either form.
        For RCount = 0 To MuliFormNep.cmbBranch.Items.Count - 1
            cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items.Item(RCount))
            CmbMemBranch.Items.Add(MuliFormNep.cmbBranch.Items.Item(RCount))
        Next
        cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
        ' Cell (19,2) holds the user's branch counted from 1, hence the -1. For example, "3"
        ' selects index 2, and "0" gives -1, which clears the selection.
        Set_Index(CmbMemBranch, Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1)
        Try
            ' The two lists fill row by row, so one index means one group in both: LstGrp holds
            ' the IDs and CmbGroup the names. Any error is swallowed, leaving the lists as far as
            ' they got.
            BimCmd = New MySqlCommand("SELECT GroupID, GrpName FROM infogroup ORDER BY GroupID", BimConn)
            BimReader = BimCmd.ExecuteReader()
            Do While BimReader.Read()
                LstGrp.Items.Add(BimReader(0).ToString())
                CmbGroup.Items.Add(BimReader(1).ToString())
            Loop
            BimReader.Close()
        Catch ex As Exception
        End Try
        TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        ' Val turns the cell text into the check state, and that state decides whether ClrFields
        ' empties the form after a save.
        ChkKlear.CheckState = Val(MuliFormNep.MainGrid.Cell(49, 8).Text)
        Nxt_MembID()
    End Sub

    Sub Set_Index(ByVal Cmb As ComboBox, ByVal Ix As Integer)
        ' -1 is accepted so that a stored value can clear a selection. Anything below -1, or at or
        ' past the item count, leaves the current selection unchanged.
        If Ix >= -1 And Ix < Cmb.Items.Count Then Cmb.SelectedIndex = Ix
    End Sub

    ''' <summary>
    ''' Puts the next free member number (the highest plus one) into TxtMembIDNo.
    ''' </summary>
    Sub Nxt_MembID()
        ' IFNULL makes an empty table give 1. The number is taken when the form loads or clears,
        ' not at save time, so Add_Member checks again that it is still free.
        BimCmd = New MySqlCommand("SELECT IFNULL(MAX(MembIDNO), 0) + 1 FROM infomember", BimConn)
        TxtMembIDNo.Text = BimCmd.ExecuteScalar().ToString()
    End Sub

    Sub Memb_Params(ByVal Cmd As MySqlCommand)
        ' Column names become parameter names by adding @, which matches the names the insert and
        ' update build from SaveCols. The split needs MembCols to keep its exact ", " separator.
        Dim Cols() As String = Split(MembCols, ", ")
        Dim Boxes() As Control = Memb_Boxes()
        For i = 0 To Cols.Length - 1
            If TypeOf Boxes(i) Is ComboBox Then
                ' A combo with nothing chosen stores -1.
                Cmd.Parameters.AddWithValue("@" & Cols(i), CType(Boxes(i), ComboBox).SelectedIndex)
            ElseIf NumCols.Contains(Cols(i)) Then
                ' Val reads only the leading number, so "12a" gives 12 and a blank box gives 0.
                Cmd.Parameters.AddWithValue("@" & Cols(i), Val(Boxes(i).Text))
            Else
                Cmd.Parameters.AddWithValue("@" & Cols(i), Boxes(i).Text)
            End If
        Next
        ' LstGrp.Text is the ID of the chosen group, kept in step by
        ' CmbGroup_SelectedIndexChanged. With no group chosen, -1 is stored instead.
        Cmd.Parameters.AddWithValue("@MemGroup", If(CmbGroup.SelectedIndex < 0, -1, Val(LstGrp.Text)))
        Cmd.Parameters.AddWithValue("@TheDateSN", DateSN(TxtDate.Text))
        ' The branch is saved counted from 1, so index 0 is stored as 1. Get_Member and
        ' FrmNewCustomer_Load undo this with -1.
        Cmd.Parameters.AddWithValue("@BrCode", CmbMemBranch.SelectedIndex + 1)
        ' One parameter serves both the insert's value and the update's WHERE clause.
        Cmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
    End Sub

    Sub Get_Member()
        ' MembCols comes first in the select, so reader column i belongs to Memb_Boxes(i).
        ' MemGroup and BrCode come after it and are read by name.
        BimCmd = New MySqlCommand("SELECT " & MembCols & ", MemGroup, BrCode FROM infomember WHERE MembIDNO = @MembIDNO", BimConn)
        BimCmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
        BimReader = BimCmd.ExecuteReader()
        If BimReader.Read() Then
            Dim Boxes() As Control = Memb_Boxes()
            For i = 0 To Boxes.Length - 1
                If TypeOf Boxes(i) Is ComboBox Then
                    ' Combo columns hold the saved index. Set_Index restores it, clears the combo
                    ' on -1 and ignores a value out of range.
                    Set_Index(Boxes(i), Val(BimReader(i).ToString()))
                Else
                    Boxes(i).Text = BimReader(i).ToString()
                End If
            Next
            ' The stored ID is looked up among the LstGrp items, and its position selects the
            ' matching name. A stored -1, or any ID not listed, gives -1, which means no group.
            CmbGroup.SelectedIndex = LstGrp.Items.IndexOf(BimReader("MemGroup").ToString())
            Set_Index(CmbMemBranch, Val(BimReader("BrCode").ToString()) - 1)
            ' The reader is closed before Lod_Cust_Photo and any later command, because the
            ' connection carries one open reader at a time.
            BimReader.Close()
            ' A found member can be updated or deleted but not added again.
            ButtAddNew.Enabled = False : ButtUpdate.Enabled = True : ButtDelete.Enabled = True
            LblInfoz.Text = MsgFnd
            Lod_Cust_Photo()
        Else
            BimReader.Close()
            LblInfoz.Text = MsgNotF
        End If
    End Sub

    Sub Lod_Cust_Photo()
        ' Clearing the image and setting Tag 0 first means a member without a photo file shows
        ' nothing. It also means Sav_Photo will not write a photo that was only loaded from disk
        ' back to disk.
        MemPhoto.Image = Nothing
        MemPhoto.Tag = 0
        Try
            MemPhoto.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A photo chosen through MemPhoto (Tag 1) is kept as Photo\Pict_(member no.).jpg.
    ''' </summary>
    Sub Sav_Photo()
        ' Only a photo picked in MemPhoto_Click, which has Tag 1, is written.
        If Val(MemPhoto.Tag) = 0 Or MemPhoto.Image Is Nothing Then Exit Sub
        Directory.CreateDirectory(Application.StartupPath & "\Photo")
        Dim anImage As New Bitmap(MemPhoto.Image)
        ' The file takes the number still shown, and Tag returns to 0 so the same pick is not
        ' written twice.
        anImage.Save(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        MemPhoto.Tag = 0
    End Sub

    Sub ClrFields()
        ' Nothing is cleared unless ChkKlear is ticked. In that case add and update leave every
        ' field, and the member number, as they were.
        If ChkKlear.Checked Then
            For Each Box As Control In Memb_Boxes()
                If TypeOf Box Is ComboBox Then CType(Box, ComboBox).SelectedIndex = -1 Else Box.Text = ""
            Next
            CmbGroup.SelectedIndex = -1
            TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            MemPhoto.Image = Nothing
            ' A new number fires TxtMembIDNo_TextChanged when it differs from the old one, which
            ' enables add again.
            Nxt_MembID()
        End If
    End Sub

    Sub Add_Member()
        Try
            ' A number already in infomember stops the insert and shows the found message, so a
            ' number taken since Nxt_MembID ran cannot be added twice.
            BimCmd = New MySqlCommand("SELECT COUNT(*) FROM infomember WHERE MembIDNO = @MembIDNO", BimConn)
            BimCmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
            If Val(BimCmd.ExecuteScalar().ToString()) > 0 Then
                LblInfoz.Text = MsgFnd
                Exit Sub
            End If
            ' The VALUES list is SaveCols with each ", " turned into ", @". For example, "MemName,
            ' MemEngName" becomes "@MemName, @MemEngName", which lines the values up with the
            ' columns one to one.
            Dim Savcmd As New MySqlCommand("INSERT INTO infomember (MembIDNO, " & SaveCols & ", EntryBy" & AddApproveCol & ") VALUES (@MembIDNO, @" & SaveCols.Replace(", ", ", @") & ", @EntryBy" & AddApproveCode & ")", BimConn)
            Memb_Params(Savcmd)
            Savcmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            Savcmd.ExecuteNonQuery()
            logmsg = Savcmd.CommandText
            Call Write_Logs(logmsg)
            ' The photo is saved after the insert succeeds and before ClrFields can replace the
            ' number it is named after.
            Sav_Photo()
            ButtAddNew.Enabled = False
            ClrFields()
            LblInfoz.Text = MsgAddA
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub Upd_Member()
        Try
            ModiBy = MuliFormNep.MainGrid.Cell(20, 2).Text
            ' SET pairs each SaveCols column with its own parameter, for example "MemName =
            ' @MemName". Memb_Params fills both those and @MembIDNO, which the WHERE clause
            ' matches.
            Dim Savcmd As New MySqlCommand("UPDATE infomember SET " & String.Join(", ", Split(SaveCols, ", ").Select(Function(c) c & " = @" & c)) & ", ModiBy = @ModiBy" & UpdApproveCode & " WHERE MembIDNO = @MembIDNO", BimConn)
            Memb_Params(Savcmd)
            Savcmd.Parameters.AddWithValue("@ModiBy", ModiBy)
            Savcmd.ExecuteNonQuery()
            logmsg = Savcmd.CommandText
            Call Write_Logs(logmsg)
            ' As in Add_Member, the photo is written before ClrFields may change the number.
            Sav_Photo()
            ButtUpdate.Enabled = False
            ClrFields()
            LblInfoz.Text = MsgUpdA
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub Del_Member()
        ' Delete is enabled only after Get_Member has found the number, and editing the number
        ' disables it again.
        Dim Delcmd As New MySqlCommand("DELETE FROM infomember WHERE MembIDNO = @MembIDNO", BimConn)
        Delcmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
        Delcmd.ExecuteNonQuery()
        logmsg = Delcmd.CommandText
        Call Write_Logs(logmsg)
        ButtUpdate.Enabled = False : ButtDelete.Enabled = False
        ClrFields()
        LblInfoz.Text = MsgDelA
    End Sub

    ''' <summary>
    ''' Lists the members whose column holds the value (the whole value for number columns) in
    ''' GrdNameList. An unknown column lists nothing.
    ''' </summary>
    Sub Srch_Customer(ByVal fieldName As String, ByVal fieldValue As Object)
        ' The column name goes into the SQL text itself, so only names listed in SrchCols get
        ' through. The value always travels as @Val.
        If Not SrchCols.Contains(fieldName) Then Exit Sub
        ' These three compare whole numbers through Val. Combos pass their index, so index 2
        ' matches only rows storing 2, and a combo with nothing chosen passes -1. The other
        ' columns match any row containing the value, so an empty value lists every row.
        If fieldName = "MemMarStat" Or fieldName = "MemFamType" Or fieldName = "MemWardNo" Then
            Sho_Name_List(" WHERE " & fieldName & " = @Val", Val(fieldValue))
        Else
            Sho_Name_List(" WHERE " & fieldName & " LIKE CONCAT('%', @Val, '%')", fieldValue)
        End If
    End Sub

    Sub Sho_Name_List(Optional ByVal Cond As String = "", Optional ByVal CondVal As Object = Nothing)
        Try
            ' With no condition every member is listed. @Val is still added in that case and
            ' simply goes unused.
            BimCmd = New MySqlCommand("SELECT MembIDNO, MemName, MemFather, MemDistrict, MemVDCMP, MemWardNo, MemTole, MemMobile FROM infomember" & Cond & " ORDER BY MembIDNO", BimConn)
            BimCmd.Parameters.AddWithValue("@Val", CondVal)
            BimReader = BimCmd.ExecuteReader()
            Dim Heads() As String = {"क्र.सं.", "सदस्य नं.", "नाम", "बुवाको नाम", "जिल्ला", "गा.पा./न.पा.", "वडा नं.", "टोल", "मोवाईल नं."}
            With GrdNameList
                ' Resetting Rows to 2 drops any earlier list. Row 1 takes the nine headings in
                ' columns 1 to 9, and each record adds one row below.
                .Rows = 2
                .Cols = Heads.Length + 1
                For c = 1 To Heads.Length
                    .Cell(1, c).Text = Heads(c - 1)
                Next
                Dim r As Integer = 2
                Do While BimReader.Read()
                    .Rows = r + 1
                    ' Serial numbers start at 1 on row 2. Column 2 gets MembIDNO, which
                    ' GrdNameList_Click reads back.
                    .Cell(r, 1).Text = r - 1
                    For c = 0 To 7
                        .Cell(r, c + 2).Text = BimReader(c).ToString()
                    Next
                    r = r + 1
                Loop
            End With
            BimReader.Close()
            MuliFormNep.MainGrid.Cell(40, 2).Text = "CustomerList"
            TabCustomer.SelectedTab = TbNameList
            ButtPrint.Enabled = True : ButtExport.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtAddNew_Click(sender As Object, e As EventArgs) Handles ButtAddNew.Click
        ' A new member needs a nonzero number and a name, and a name made only of spaces counts as
        ' empty.
        If Val(TxtMembIDNo.Text) = 0 Or Trim(TxtFullName.Text) = "" Then
            MsgBox(MsgReq, MsgBoxStyle.Exclamation)
        ElseIf MsgBox(MsgAddQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Add_Member()
        End If
    End Sub

    Private Sub ButtUpdate_Click(sender As Object, e As EventArgs) Handles ButtUpdate.Click
        ' As on the deposit form: the member's own branch, or the third right in Cell(23, 4).
        If Val(CmbMemBranch.SelectedIndex + 1) = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) Or
               Val(Mid(MuliFormNep.MainGrid.Cell(23, 4).Text, 3, 1)) = 1 Then
            If MsgBox(MsgUpdQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Upd_Member()
        Else
            MsgBox("यो खाता अर्कै शाखामा रहेको छ र तपाईलाई अर्को शाखाको खाताको विवरण सच्याउने अधिकार छैन, कृपया प्रवन्धकसंग समन्वय गर्नुहोस ।", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub ButtDelete_Click(sender As Object, e As EventArgs) Handles ButtDelete.Click
        If MsgBox(MsgDelQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Del_Member()
    End Sub

    Private Sub ButtSearch_Click(sender As Object, e As EventArgs) Handles ButtSearch.Click
        ' A name takes priority over a number. With both filled, the name search runs and the
        ' number is ignored, and with neither, every member is listed.
        If Trim(TxtFullName.Text) <> "" Then
            Srch_Customer("MemName", Trim(TxtFullName.Text))
        ElseIf Val(TxtMembIDNo.Text) > 0 Then
            Get_Member()
        Else
            Sho_Name_List()
        End If
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        GrdNameList.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(GrdNameList)
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        ' Code after Close still runs, so the main form's name panel that LblFind_Click shows gets
        ' hidden here.
        Me.Close()
        MuliFormNep.GrpNameList.Visible = False
    End Sub

    Private Sub FrmNewCustomer_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' This closes the connection opened in FrmNewCustomer_Load.
        BimConn.Close()
    End Sub

    Private Sub TxtMembIDNo_TextChanged(sender As Object, e As EventArgs) Handles TxtMembIDNo.TextChanged
        ' A changed number is a new member until Enter finds it.
        ButtAddNew.Enabled = True : ButtUpdate.Enabled = False : ButtDelete.Enabled = False
        LblInfoz.Text = ""
    End Sub

    Private Sub TxtMembIDNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembIDNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter looks the number up and then moves to the name field, whether or not a member
            ' was found.
            Get_Member()
            TxtFullName.Focus()
        End If
    End Sub

    Private Sub LblFind_Click(sender As Object, e As EventArgs) Handles LblFind.Click, TxtMembIDNo.DoubleClick
        With MuliFormNep
            .GrpNameList.Visible = True
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Enter moves through the fields in this order, turning to the field's tab; after the last
    ''' it goes to whichever of add or update is enabled.
    ''' </summary>
    Private Sub Fld_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtFullName.KeyDown, TxtEngName.KeyDown, CmbSex.KeyDown, TxtDOB.KeyDown, CmbJati.KeyDown, CmbGroup.KeyDown,
            TxtProvince.KeyDown, TxtDistrict.KeyDown, TxtCity.KeyDown, TxtWardNo.KeyDown, TxtArea.KeyDown, TxtHouseNo.KeyDown, TxtPhone.KeyDown, TxtMobile.KeyDown, TxtEmail.KeyDown,
            TxtCtzNo.KeyDown, TxtCtzBy.KeyDown, TxtFather.KeyDown, TxtMother.KeyDown, TxtGFather.KeyDown, CmbMStat.KeyDown, TxtSPName.KeyDown, CmbSPInc.KeyDown, CmbFamType.KeyDown,
            TxtNxtMem.KeyDown, TxtNxtRel.KeyDown, CmbNxtInc.KeyDown, CmbPesha.KeyDown, CmbIncome.KeyDown, TxtOffice.KeyDown, TxtPAN.KeyDown, CmbHiPrf.KeyDown, TxtHPName.KeyDown,
            TxtHPRel.KeyDown, TxtHPPost.KeyDown, CmbResID.KeyDown, TxtResYr.KeyDown, TxtVoteNo.KeyDown, TxtVoteLoc.KeyDown, TxtPPNo.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Chain() As Control = {TxtFullName, TxtEngName, CmbSex, TxtDOB, CmbJati, CmbGroup, TxtProvince, TxtDistrict, TxtCity, TxtWardNo, TxtArea, TxtHouseNo, TxtPhone, TxtMobile, TxtEmail,
            TxtCtzNo, TxtCtzBy, TxtFather, TxtMother, TxtGFather, CmbMStat, TxtSPName, CmbSPInc, CmbFamType, TxtNxtMem, TxtNxtRel, CmbNxtInc, CmbPesha, CmbIncome, TxtOffice, TxtPAN,
            CmbHiPrf, TxtHPName, TxtHPRel, TxtHPPost, CmbResID, TxtResYr, TxtVoteNo, TxtVoteLoc, TxtPPNo}
        ' Ix is the sender's place in Chain. For example, Enter in TxtFullName (0) moves to
        ' TxtEngName (1), and the last field, TxtPPNo, goes on to a button instead.
        Dim Ix As Integer = Array.IndexOf(Chain, sender)
        If Ix < Chain.Length - 1 Then
            ' The tab is switched before Focus because a control on a tab page that is not showing
            ' cannot take focus.
            If TypeOf Chain(Ix + 1).Parent Is TabPage Then TabCustomer.SelectedTab = Chain(Ix + 1).Parent
            Chain(Ix + 1).Focus()
        ElseIf ButtAddNew.Enabled Then
            ButtAddNew.Focus()
        Else
            ButtUpdate.Focus()
        End If
    End Sub

    Private Sub Fld_TextChanged(sender As Object, e As EventArgs) Handles TxtFullName.TextChanged, TxtEngName.TextChanged, TxtFather.TextChanged, TxtMother.TextChanged,
            TxtGFather.TextChanged, TxtSPName.TextChanged, TxtProvince.TextChanged, TxtDistrict.TextChanged, TxtCity.TextChanged, TxtArea.TextChanged, TxtEmail.TextChanged
        ' Apostrophes are dropped from names and addresses, as on the deposit form.
        If sender.Text.Contains("'") Then sender.Text = sender.Text.Replace("'", "")
    End Sub

    Private Sub TxtFullName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtFullName.KeyPress
        ' A name takes no digits.
        If Char.IsDigit(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub TxtEngName_LostFocus(sender As Object, e As EventArgs) Handles TxtEngName.LostFocus
        ' Proper case capitalises the first letter of each word and lowers the rest, so "new ROAD"
        ' becomes "New Road".
        TxtEngName.Text = StrConv(TxtEngName.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Srch_Customer("MemName", TxtFullName.Text)
    End Sub

    Private Sub Label43_Click(sender As Object, e As EventArgs) Handles Label43.Click
        Srch_Customer("MemEngName", TxtEngName.Text)
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Srch_Customer("MemProvince", TxtProvince.Text)
    End Sub

    Private Sub LblMobile_Click(sender As Object, e As EventArgs) Handles LblMobile.Click
        Srch_Customer("MemMobile", TxtMobile.Text)
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        Srch_Customer("MemGFather", TxtGFather.Text)
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click
        Srch_Customer("MemMarStat", CmbMStat.SelectedIndex)
    End Sub

    Private Sub Label41_Click(sender As Object, e As EventArgs) Handles Label41.Click
        Srch_Customer("MemDOB", TxtDOB.Text)
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        ' The calendar form opens inside the main form, starting from TxtDate's date, with LblCode
        ' set to 17.
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtDate.Text
        FrmNepCal.LblCode.Text = 17
        FrmNepCal.Show()
    End Sub

    Private Sub CmbGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbGroup.SelectedIndexChanged
        ' Keeping LstGrp on the same index makes LstGrp.Text the chosen group's ID that
        ' Memb_Params saves. -1 clears both lists.
        LstGrp.SelectedIndex = CmbGroup.SelectedIndex
    End Sub

    Private Sub lblGroupz_Click(sender As Object, e As EventArgs) Handles lblGroupz.Click
        CmbGroup.SelectedIndex = -1
    End Sub

    Private Sub MemPhoto_Click(sender As Object, e As EventArgs) Handles MemPhoto.Click
        ' A picked file is marked with Tag 1, so Sav_Photo writes it as JPEG on the next add or
        ' update, whatever its format was.
        Dim PicDlg As New OpenFileDialog With {.Filter = "Image|*.jpg;*.jpeg;*.png;*.bmp"}
        If PicDlg.ShowDialog() = DialogResult.OK Then
            MemPhoto.Image = Image.FromFile(PicDlg.FileName)
            MemPhoto.Tag = 1
        End If
    End Sub

    Private Sub TabCustomer_Click(sender As Object, e As EventArgs) Handles TabCustomer.Click
        ' Print and export work on the name list.
        If TabCustomer.SelectedTab Is TbNameList And GrdNameList.Rows <= 2 Then Sho_Name_List()
        ButtPrint.Enabled = TabCustomer.SelectedTab Is TbNameList
        ButtExport.Enabled = ButtPrint.Enabled
    End Sub

    Private Sub GrdNameList_Click(Sender As Object, e As EventArgs) Handles GrdNameList.Click
        ' Heading clicks are ignored. Setting the number fires TxtMembIDNo_TextChanged, which
        ' resets the buttons, and Get_Member then sets them for the member it finds.
        If GrdNameList.ActiveCell.Row < 2 Then Exit Sub
        TxtMembIDNo.Text = GrdNameList.Cell(GrdNameList.ActiveCell.Row, 2).Text
        Get_Member()
    End Sub

    Private Sub GrdNameList_SelChange(Sender As Object, e As FlexCell.Grid.SelChangeEventArgs) Handles GrdNameList.SelChange
        With GrdNameList.Selection
            ' The count includes both ends of the selection, so rows 3 to 7 give 5.
            MuliFormNep.LblJodJamma.Text = (.LastRow - .FirstRow) + 1 & " लाईनहरु छनौट गरिएको छ ।"
        End With
    End Sub
End Class
