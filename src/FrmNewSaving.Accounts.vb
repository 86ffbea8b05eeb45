' Keeps deposit account records in the infodeposit table in step with this form: it adds, looks
' up, updates and lists them, and fills the report grid. A lookup by member number (Enter in the
' member box) or by account number fills the fields and decides which of the Add and Update
' buttons is enabled. Add and Update then write the fields back, and Update first copies the old
' row into historydeposit. Every query shares BimConn, which is opened on demand and left open,
' and the reused BimCmd. Degin_Rpt loads the report layout and sizes BimGrid, and Sho_Saving_List
' writes the account rows into it from row 4.
Imports MySqlConnector
Imports FlexCell

Partial Public Class FrmNewSaving
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one account row built from the form fields. Numeric fields pass through Val, so
    ''' blank or non-numeric text is stored as 0. Names, relations and date texts go in as
    ''' parameters. BrCode is the branch combo index plus one, so index 0 is stored as 1. StatCode
    ''' is always 0 on insert. AddApproveCol adds columns and AddApproveCode adds the matching
    ''' values, so the two must agree in count.
    ''' </summary>
    Public Sub Add_DepAcc()
        ' The connection is opened outside the Try, so an open failure is not caught by the
        ' handler below.
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Try
            Dim InsertQuery As String = "INSERT INTO infodeposit (" &
                                    "MembIDNO, AccGroup, IDNO, Gname, GRelation, NomiName, NomiRelation," &
                                    " IntRate, AccountNat, minbal, ComitRs, ReturnDate, DateSN, " &
                                    "IntGrpCode, IntMembID, IntAccount, StaffCode, SMSCode, SMSUpTo, " &
                                    "StatCode, AccDate, AccDateSN, BrCode, EntryBy " & AddApproveCol & ") " &
                       "VALUES (" & Val(TxtMembIDNo.Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @GName, @GRel, @NomName, @NomRel, " &
                        Val(TxtIntRate.Text) & ", " & CmbNature.SelectedIndex & ", " & Val(Txtminbal.Text) & ", " & Val(TxtCommit.Text) & ", @RetDate, " & DateSN(TxtRetDate.Text) & ", " &
                        Val(TxtNomGrp.Text) & ", " & Val(TxtNomMID.Text) & ", " & Val(TxtNomID.Text) & ", " & Val(LstColl.Text) & ", " & CmbSMS.SelectedIndex & ", @SMSDate, 0, @AccDate, " &
                        DateSN(TxtAccDate.Text) & ", " & Val(CmbMembBranch.SelectedIndex + 1) & ", @EntryBy " & AddApproveCode & ")"
            Dim FrmNewSavinger As New MySqlCommand(InsertQuery, BimConn)
            FrmNewSavinger.Parameters.AddWithValue("@GName", TxtGname.Text)
            FrmNewSavinger.Parameters.AddWithValue("@GRel", TxtGrel.Text)
            FrmNewSavinger.Parameters.AddWithValue("@NomName", TxtNomName.Text)
            FrmNewSavinger.Parameters.AddWithValue("@NomRel", TxtNomRel.Text)
            FrmNewSavinger.Parameters.AddWithValue("@RetDate", TxtRetDate.Text)
            FrmNewSavinger.Parameters.AddWithValue("@SMSDate", TxtSMSDate.Text)
            FrmNewSavinger.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
            ' EntryBy records the text held in cell (20,2) of the main form's grid.
            FrmNewSavinger.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            FrmNewSavinger.ExecuteNonQuery()
            ' CommandText still holds placeholders such as @GName, so the log line shows parameter
            ' names rather than the names and dates typed in.
            logmsg = FrmNewSavinger.CommandText
            Write_Logs(logmsg)
            LblInfoz.Text = MsgAddA
            LblInfoz.ImageIndex = 4
            ' Add stays disabled until a lookup fails to find a record and enables it again, so a
            ' second click cannot insert the same account twice.
            ButtAddNew.Enabled = False
            ' ClrFields only clears when ChkKlear is checked, otherwise the values stay for the
            ' next entry.
            ClrFields()
            TxtMembIDNo.Select()
        Catch ex As Exception
            ' On a failed insert only the message is shown, and the fields are kept because
            ' ClrFields is not reached.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists every account of the selected type together with the owner's details. The branch
    ''' filter is added only when cmbBranch has a selection, using index plus one as BrCode (index 2
    ''' gives BrCode 3). With no selection, all branches are listed.
    ''' </summary>
    Public Sub Sho_Saving_List()

        Dim DBraFltCmd As String
        If cmbBranch.SelectedIndex >= 0 Then
            DBraFltCmd = " AND (infodeposit.BrCode = " & cmbBranch.SelectedIndex + 1 & ")"
        Else
            DBraFltCmd = ""
        End If
        With BimGrid
            ' The join on MembIDNO leaves out any account that has no matching infomember row.
            BimCmd = New MySqlCommand("Select " &
                "infodeposit.MembIDNO, " & 'Col2
                "infodeposit.AccGroup, " & 'Col3
                "infodeposit.IDNO, " & 'Col4
                "infomember.MemName, " & 'Col5
                "infomember.MemVDCMP, " & 'Col6
                "infomember.MemWardNo, " & 'Col6
                "infomember.MemTole, " & 'Col6
                "infomember.MemDistrict, " & 'Col6
                "infodeposit.NomiName, " & 'Col7
                "infodeposit.NomiRelation, " & 'Col8
                "infodeposit.Gname, " & 'Col9
                "infodeposit.GRelation, " & 'Col10
                "infodeposit.IntRate, " & 'Col11
                "infodeposit.AccountNat, " & 'Col12
                "infodeposit.minbal, " & 'Col13
                "infodeposit.ReturnDate, " & 'Col14
                "infodeposit.DateSN, " & 'Col15
                "infodeposit.IntMembID, " & 'Col16
                "infodeposit.IntGrpCode, " & 'Col17
                "infodeposit.IntAccount, " & 'Col18
                "infodeposit.BrCode, " & 'Col19
                "infodeposit.StaffCode, " & 'Col20
                "infodeposit.SMSCode, " & 'Col21
                "infodeposit.SMSUpTo, " & 'Col22
                "infodeposit.StatCode, " & 'Col23
                "infodeposit.AccDate" & 'Col24
                " From infodeposit, infomember" &
                " Where (infomember.MembIDNO = infodeposit.MembIDNO) AND (infodeposit.AccGroup = " & Val(LstAccType.Text) & ")" & DBraFltCmd &
                " Order By infodeposit.IDNO", BimConn)
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim BimRead As MySqlDataReader = BimCmd.ExecuteReader()
            ' Data starts at grid row 4, and column 1 gets the serial r - 3, so the first account
            ' is numbered 1.
            Dim r As Long = 4
            While (BimRead.Read())
                .Cell(r, 1).Text = r - 3
                .Cell(r, 2).Text = BimRead(0).ToString() 'Col2
                .Cell(r, 3).Text = BimRead(1).ToString() 'Col3
                .Cell(r, 4).Text = BimRead(2).ToString() 'Col4
                .Cell(r, 5).Text = BimRead(3).ToString() 'Col5
                ' Four reader columns (4 to 7) are merged into grid column 6. From column 7
                ' onward, grid column n therefore takes reader field n + 1.
                .Cell(r, 6).Text = BimRead(4).ToString() & ", " & BimRead(5).ToString() & ", " & BimRead(6).ToString() & ", " & BimRead(7).ToString()  'Col6
                .Cell(r, 7).Text = BimRead(8).ToString() 'Col7
                .Cell(r, 8).Text = BimRead(9).ToString() 'Col8
                .Cell(r, 9).Text = BimRead(10).ToString()  'Col9
                .Cell(r, 10).Text = BimRead(11).ToString() 'Col10
                .Cell(r, 11).Text = BimRead(12).ToString() 'Col11
                .Cell(r, 12).Text = BimRead(13).ToString() 'Col12
                .Cell(r, 13).Text = BimRead(14).ToString() 'Col13
                .Cell(r, 14).Text = BimRead(15).ToString() 'Col14
                .Cell(r, 15).Text = BimRead(16).ToString() 'Col15
                .Cell(r, 16).Text = BimRead(17).ToString() 'Col16
                .Cell(r, 17).Text = BimRead(18).ToString() 'Col17
                .Cell(r, 18).Text = BimRead(19).ToString() 'Col18
                .Cell(r, 19).Text = BimRead(20).ToString() 'Col19
                .Cell(r, 20).Text = BimRead(21).ToString() 'Col20
                .Cell(r, 21).Text = BimRead(22).ToString() 'Col21
                .Cell(r, 22).Text = BimRead(23).ToString() 'Col22
                .Cell(r, 23).Text = BimRead(24).ToString() 'Col23
                .Cell(r, 24).Text = BimRead(25).ToString() 'Col24
                r += 1
            End While
            ' r ends one past the last written row. For 10 accounts the last data row is 13 and
            ' Rows becomes 14, which trims the extra rows sized by Degin_Rpt.
            .Rows = r
            BimRead.Close()
            TxtMembIDNo.Select()
        End With
    End Sub

    ''' <summary>
    ''' Adding requires both the member number and the account number to be above zero. Blank
    ''' interest-account fields are then defaulted. A group below 30 (for example blank, which Val
    ''' reads as 0) becomes the account type text. A member ID or account of 0 becomes this
    ''' account's own member and account numbers.
    ''' </summary>
    Private Sub ButtAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtAddNew.Click
        If (Val(TxtMembIDNo.Text) > 0) And (Val(TxtIDNO.Text) > 0) Then
            If Val(TxtNomGrp.Text) < 30 Then TxtNomGrp.Text = LstAccType.Text
            If Val(TxtNomMID.Text) = 0 Then TxtNomMID.Text = TxtMembIDNo.Text
            If Val(TxtNomID.Text) = 0 Then TxtNomID.Text = TxtIDNO.Text
            ' The insert runs only after a Yes answer. Answering No leaves the filled-in defaults
            ' in the boxes.
            Dim dresult As Integer = MsgBox(MsgAddQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If dresult = MsgBoxResult.Yes Then
                Add_DepAcc()
            End If
        Else
            MsgBox("सदस्य खाता नम्वर वा खाता नम्वरमा शुन्य लेखिएको छ ।")
        End If
    End Sub
    ''' <summary>
    ''' Loads the DepAccList layout from the ReportNp folder under the startup path and stores its
    ''' base file name in main grid cell (40,2). It sizes the grid as the count of accounts of the
    ''' selected type plus 4, so 25 accounts give 29 rows. The connection is not opened here, so it
    ''' must already be open.
    ''' </summary>
    Public Sub Degin_Rpt()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNp\DepAccList.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = IO.Path.GetFileNameWithoutExtension(.Filename)
            ' The count is not filtered by branch. Sho_Saving_List later sets the exact row count.
            BimCmd = New MySqlCommand("Select Count(*) From infodeposit Where AccGroup = " & Val(LstAccType.Text), BimConn)
            Dim BimReader As MySqlDataReader = BimCmd.ExecuteReader()
            If BimReader.Read() Then
                .Rows = BimReader(0) + 4
            End If
            BimReader.Close()
            ' Locking the grid stops users from editing the listed cells.
            .Locked = True
        End With
    End Sub
    Private Sub ButtPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub CmbColl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbColl.SelectedIndexChanged
        Try
            ' LstColl and CmbColl are kept at the same index. When that index is out of range for
            ' LstColl, the exception is ignored and LstColl keeps its old selection.
            LstColl.SelectedIndex = CmbColl.SelectedIndex
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub


    Private Sub TxtMembIDNo_DoubleClick(sender As Object, e As EventArgs) Handles TxtMembIDNo.DoubleClick
        With MuliFormNep
            .GrpNameList.Visible = True
            ' Stores this form's Name in TxtFrm on the main form and opens its name search panel.
            .TxtFrm.Text = Name
            .CmbNameFind.Focus()
        End With
    End Sub
    ''' <summary>
    ''' Loads one account by account number and type. The member filter is added only when the
    ''' member number is above zero, so member 0, account 12 and type 30 give "Where (IDNO = 12) And
    ''' (AccGroup = 30)". A hit fills the fields, disables Add and enables Update. A miss resets the
    ''' nature combo and enables Add.
    ''' </summary>
    Public Sub Get_By_IDNO()
        Dim QueryStr As String
        If Val(TxtMembIDNo.Text) > 0 Then
            QueryStr = " (MembIDNO = " & Val(TxtMembIDNo.Text) & ") AND"
        Else
            QueryStr = ""
        End If
        BimCmd = New MySqlCommand("Select MembIDNO, Gname, GRelation, " &
                                  "NomiName, NomiRelation, IntRate, " &
                                  "AccountNat, minbal, ComitRs, " &
                                  "ReturnDate, IntGrpCode, IntMembID, " &
                                  "IntAccount, StaffCode, SMSCode, " &
                                  "SMSUpTo, StatCode, ActvDate, " &
                                  "AccDate, BrCode, " &
                                  "ApproveCode From infodeposit Where" & QueryStr &
                                  " (IDNO = " & Val(TxtIDNO.Text) & ") And (AccGroup = " & Val(LstAccType.Text) & ")", BimConn)
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim BimRead As MySqlDataReader = BimCmd.ExecuteReader()
        If BimRead.Read() Then
            TxtMembIDNo.Text = BimRead(0).ToString
            TxtGname.Text = BimRead(1).ToString
            TxtGrel.Text = BimRead(2).ToString
            TxtNomName.Text = BimRead(3).ToString
            TxtNomRel.Text = BimRead(4).ToString
            TxtIntRate.Text = BimRead(5).ToString
            ' Stored codes are used directly as combo indexes, so code 2 selects the third entry.
            CmbNature.SelectedIndex = Val(BimRead(6).ToString)
            Txtminbal.Text = BimRead(7).ToString
            TxtCommit.Text = BimRead(8).ToString
            TxtRetDate.Text = BimRead(9).ToString
            ' CmbNomini takes the position of the stored group code within LstAccType. FindString
            ' returns -1 when nothing matches, which clears the selection.
            CmbNomini.SelectedIndex = Val(LstAccType.FindString(BimRead(10).ToString))
            TxtNomMID.Text = BimRead(11).ToString
            TxtNomID.Text = BimRead(12).ToString
            ' The staff code is found in LstColl, and the same position is selected in CmbColl,
            ' which relies on the two lists having the same order.
            CmbColl.SelectedIndex = Val(LstColl.FindStringExact(BimRead(13).ToString))
            CmbSMS.SelectedIndex = Val(BimRead(14).ToString)
            TxtSMSDate.Text = BimRead(15).ToString
            CmbAccStat.SelectedIndex = Val(BimRead(16).ToString)
            TxtPasDate.Text = BimRead(17).ToString
            TxtAccDate.Text = BimRead(18).ToString
            ' BrCode 1 maps to combo index 0, reversing the plus one used when saving.
            CmbMembBranch.SelectedIndex = Val(BimRead(19).ToString) - 1
            ButtAddNew.Enabled = False
            ButtUpdate.Enabled = True
            If TwoStepVer = True Then
                ' With two-step verification on, the stored ApproveCode decides whether Update
                ' stays enabled.
                Change_UpdBtn(Val(BimRead("ApproveCode").ToString))
            End If
            LblInfoz.Text = MsgFnd
            LblInfoz.ImageIndex = 2
        Else
            CmbNature.SelectedIndex = 0
            ButtAddNew.Enabled = True
            ButtUpdate.Enabled = False
            LblInfoz.Text = MsgNotF
            LblInfoz.ImageIndex = 3
            TxtIDNO.Focus()
        End If
        BimRead.Close()
    End Sub
    ''' <summary>
    ''' Loads the member's account of the selected type. Rows are ordered by StatCode and only the
    ''' first is read, so when a member has several accounts, the one with the lowest status code is
    ''' shown. The column order differs from Get_By_IDNO, with SMSUpTo at position 19.
    ''' </summary>
    Public Sub Get_By_MIDNO()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        BimCmd = New MySqlCommand("Select IDNO, Gname, GRelation, " &
                                  "NomiName, NomiRelation, IntRate, " &
                                  "AccountNat, minbal, ComitRs, ReturnDate, " &
                                  "IntGrpCode, IntMembID, IntAccount, " &
                                  "StaffCode, SMSCode, StatCode, " &
                                  "ActvDate, AccDate, BrCode, " &
                                  "SMSUpTo, ApproveCode From infodeposit " &
                                  "Where (MembIDNO = " & Val(TxtMembIDNo.Text) & ") And (AccGroup = " & Val(LstAccType.Text) & ") Order By StatCode", BimConn)
        Dim BimRead As MySqlDataReader = BimCmd.ExecuteReader()
        If BimRead.Read() Then
            TxtIDNO.Text = BimRead(0).ToString
            TxtGname.Text = BimRead(1).ToString
            TxtGrel.Text = BimRead(2).ToString
            TxtNomName.Text = BimRead(3).ToString
            TxtNomRel.Text = BimRead(4).ToString
            TxtIntRate.Text = BimRead(5).ToString
            ' The status text is assigned to an integer index through Visual Basic's implicit
            ' conversion.
            CmbNature.SelectedIndex = BimRead(6).ToString
            Txtminbal.Text = BimRead(7).ToString
            TxtCommit.Text = BimRead(8).ToString
            TxtRetDate.Text = BimRead(9).ToString
            TxtNomGrp.Text = BimRead(10).ToString
            TxtNomMID.Text = BimRead(11).ToString
            TxtNomID.Text = BimRead(12).ToString
            TxtPasDate.Text = BimRead(16).ToString
            TxtAccDate.Text = BimRead(17).ToString
            CmbMembBranch.SelectedIndex = Val(BimRead(18).ToString) - 1
            CmbColl.SelectedIndex = Val(LstColl.FindStringExact(BimRead(13).ToString))
            CmbSMS.SelectedIndex = Val(BimRead(14).ToString)
            CmbAccStat.SelectedIndex = Val(BimRead(15).ToString)
            TxtSMSDate.Text = BimRead(19).ToString
            ' The nominee group is matched exactly against the IntGrpCode text copied into
            ' TxtNomGrp just above.
            CmbNomini.SelectedIndex = LstAccType.FindStringExact(TxtNomGrp.Text)
            ButtAddNew.Enabled = False
            ButtUpdate.Enabled = True
            If TwoStepVer = True Then
                Change_UpdBtn(Val(BimRead("ApproveCode").ToString))
            End If
            LblInfoz.Text = MsgFnd
            LblInfoz.ImageIndex = 2
            BimRead.Close()
        Else
            BimRead.Close()
            ' When no account exists and main grid cell (11,6) is 1, Find_MaxAC proposes the
            ' account number. Otherwise the account number defaults to the member number.
            If Val(MuliFormNep.MainGrid.Cell(11, 6).Text) = 1 Then
                Find_MaxAC()
            Else
                TxtIDNO.Text = TxtMembIDNo.Text
            End If
            CmbNature.SelectedIndex = 0
            ButtAddNew.Enabled = True
            ButtUpdate.Enabled = False
            LblInfoz.Text = MsgNotF
            LblInfoz.ImageIndex = 3
            TxtIDNO.Focus()
        End If
        BimRead.Close()
    End Sub
    ''' <summary>
    ''' An ApproveCode of 0 disables Update, and any other value enables it.
    ''' </summary>
    Public Sub Change_UpdBtn(ApproveStat As Integer)
        If ApproveStat = 0 Then
            ButtUpdate.Enabled = False
        Else
            ButtUpdate.Enabled = True
        End If
    End Sub

    Private Sub TxtMembIDNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembIDNo.KeyDown
        ' Enter runs the member lookup and then refreshes the list through Sho_InList.
        If e.KeyCode = Keys.Enter Then
            Get_By_MIDNO()
            Sho_InList()
        End If
    End Sub

    Private Sub CmbAccType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccType.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtMembIDNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when ChkKlear is checked. It resets the account date to main grid cell (30,2) and
    ''' the branch to main grid cell (19,2) minus one. It leaves the member and account numbers in
    ''' place and disables both buttons until the next lookup.
    ''' </summary>
    Public Sub ClrFields()
        If ChkKlear.Checked = True Then
            TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            TxtRetDate.Text = ""
            CmbAccStat.SelectedIndex = 0
            TxtPasDate.Text = ""
            TxtSMSDate.Text = ""
            Txtminbal.Text = ""
            TxtCommit.Text = ""
            Txtminbal.Text = ""
            TxtNomName.Text = ""
            TxtNomRel.Text = ""
            TxtGname.Text = ""
            TxtGrel.Text = ""
            CmbNature.SelectedIndex = -1
            TxtNomGrp.Text = ""
            TxtNomID.Text = ""
            TxtNomMID.Text = ""
            CmbMembBranch.SelectedIndex = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1
            CmbSMS.SelectedIndex = 0
            ButtAddNew.Enabled = False
            ButtUpdate.Enabled = False
        End If
    End Sub
    Private Sub ButtUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtUpdate.Click
        ' Editing is allowed when the account's branch (index plus one) equals main grid cell
        ' (19,2), or when the third character of cell (23,4) is 1. For example, "AB1" gives Mid =
        ' "1".
        If Val(CmbMembBranch.SelectedIndex + 1) = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) Or
               Val(Mid(MuliFormNep.MainGrid.Cell(23, 4).Text, 3, 1)) = 1 Then
            Dim prslt As Integer = MsgBox(MsgUpdQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If prslt = MsgBoxResult.Yes Then
                ' With ChkDouble checked, the row is deleted and inserted again instead of
                ' updated. The reinsert goes through Add_DepAcc, so StatCode is set back to 0 and
                ' no history copy is made.
                If ChkDouble.Checked = True Then
                    Dep_Ac_Delete()
                    Add_DepAcc()
                Else
                    UpdSavRecord()
                End If
                ButtUpdate.Enabled = False
            End If
        Else
            MsgBox("यो खाता अर्कै शाखामा रहेको छ र तपाईलाई अर्को शाखाको खाताको विवरण सच्याउने अधिकार छैन, कृपया प्रवन्धकसंग समन्वय गर्नुहोस ।", MsgBoxStyle.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Copies the current row into historydeposit, with lblDayStrt's text appended as an extra last
    ''' column, and then updates it. SELECT * followed by one extra value needs historydeposit to
    ''' have infodeposit's columns in the same order plus one. Both statements use the same key of
    ''' MembIDNO, IDNO and AccGroup, so the history copy and the update cover the same rows.
    ''' </summary>
    Public Sub UpdSavRecord()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim InPutQr As String = "Insert into historydeposit select *, @DayStrt from infodeposit i " &
                                                       "Where (i.MembIDNO = " & Val(TxtMembIDNo.Text) & " AND " &
                                                       "i.IDNO = " & Val(TxtIDNO.Text) & " AND " &
                                                       "i.AccGroup = " & Val(LstAccType.Items(LstAccType.SelectedIndex)) & ")"
        Dim OldAcc As New MySqlCommand(InPutQr, BimConn)
        OldAcc.Parameters.AddWithValue("@DayStrt", MuliFormNep.lblDayStrt.Text)
        Dim Copied As Integer = OldAcc.ExecuteNonQuery()
        Dim UpdateQuery As String = "Update infodeposit Set Gname = @GName, GRelation = @GRel, NomiName = @NomName, NomiRelation = @NomRel, " &
                                        "IntRate = " & Val(TxtIntRate.Text) & ", " &
                                        "AccountNat = '" & CmbNature.SelectedIndex & "', " &
                                        "minbal = " & Val(Txtminbal.Text) & ", ComitRs = " & Val(TxtCommit.Text) & ", ReturnDate = @RetDate, DateSN = " & DateSN(TxtRetDate.Text) & ", " &
                                        "IntGrpCode = " & Val(TxtNomGrp.Text) & ", IntMembID = " & Val(TxtNomMID.Text) & ", " &
                                        "IntAccount = " & Val(TxtNomID.Text) & ", StaffCode = " & Val(LstColl.Text) & ", SMSCode = " & CmbSMS.SelectedIndex & ", SMSUpTo = @SMSDate, " &
                                        "StatCode = " & CmbAccStat.SelectedIndex & ", ActvDate = @PasDate, AccDate = @AccDate, AccDateSN = " & DateSN(TxtAccDate.Text) & "," &
                                        " BrCode = " & Val(CmbMembBranch.SelectedIndex + 1) & ", ModiBy = @ModiBy " & UpdApproveCode &
                                        " Where (MembIDNO = " & Val(TxtMembIDNo.Text) & " AND IDNO = " & Val(TxtIDNO.Text) & " AND AccGroup = " & Val(LstAccType.Items(LstAccType.SelectedIndex)) & ")"
        Dim Deposits As New MySqlCommand(UpdateQuery, BimConn)
        Deposits.Parameters.AddWithValue("@GName", TxtGname.Text)
        Deposits.Parameters.AddWithValue("@GRel", TxtGrel.Text)
        Deposits.Parameters.AddWithValue("@NomName", TxtNomName.Text)
        Deposits.Parameters.AddWithValue("@NomRel", TxtNomRel.Text)
        Deposits.Parameters.AddWithValue("@RetDate", TxtRetDate.Text)
        Deposits.Parameters.AddWithValue("@SMSDate", TxtSMSDate.Text)
        Deposits.Parameters.AddWithValue("@PasDate", TxtPasDate.Text)
        Deposits.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
        Deposits.Parameters.AddWithValue("@ModiBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        Deposits.ExecuteNonQuery()
        logmsg = Deposits.CommandText
        Write_Logs(logmsg)
        ' Unlike Add_DepAcc, the fields are not cleared after an update, so the record stays on
        ' screen.
        LblInfoz.Text = MsgUpdA
        LblInfoz.ImageIndex = 4
        TxtMembIDNo.Select()
    End Sub

    Private Sub CmbAccType_Click(sender As Object, e As EventArgs) Handles CmbAccType.Click
        Try
            ' Clicking the account type puts CmbNomini at the same index, and an out-of-range
            ' index is ignored.
            CmbNomini.SelectedIndex = CmbAccType.SelectedIndex
        Catch ex As Exception

        End Try
    End Sub
End Class
