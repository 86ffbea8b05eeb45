' Handles the loan-account side of the new-loan form. It looks up an infoloan record by member
' number or by account number and fills the form from it. It inserts a new record together with up
' to two infojamani rows, and lists every loan of the selected group into the FlexCell grid
' BimGrid. Every query here goes through the shared connection BimConn, opening it only when it is
' closed and never closing it. The list path runs Degin_Rpt, then ClrFields, then Sho_Loan_List,
' so the template and its header rows exist before data rows are written from row 4 on.
Imports MySqlConnector
Imports FlexCell
Imports System.IO
Partial Public Class FrmNewLoan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one infoloan row from the form, then any infojamani rows, and logs both statements.
    ''' Callers check the IDs, amount and rate first (see ButtAddNew_Click).
    ''' </summary>
    Public Sub Add_LonAcc()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Try
            ' Numeric fields are spliced in through Val, so blank or non-numeric text becomes 0,
            ' while free text and dates go in as parameters. AddApproveCol and AddApproveCode are
            ' appended at matching positions in the column list and the value list, so they must
            ' stay paired. InvestAmt, AsuliType, PayMethod, AccountNat and StatCode get fixed
            ' starting values. BrCode is the branch index plus one, so the first branch is stored
            ' as 1.
            Dim MySQLQuery As String = "INSERT INTO infoloan " &
                                    "(MembIDNO, AccGroup, IDNO, InvestAmt, PassedAmt, LoanAims, IntRate, Dhito1, Dhito2, " &
                                    "APayMID, APayGrp, APayIDNO, AsuliType, ActvDate, AccDate, AccDateSN, InvestDate, " &
                                    "ChuktaMiti, ChuktaDSN, PayMethod, AccountNat, SMSCode, StaffCode, StatCode, BrCode, EntryBy " & AddApproveCol &
                                    ") VALUES (" & Val(TxtMembIDNo.Text) & ", " & Val(LstAccType.Text) &
                                    ", " & Val(TxtIDNO.Text) & ", 0, " & Val(TxtPassAmt.Text) & ", @LonAim, " & Val(TxtIntRate.Text) & ", @Dh1, @Dh2, " _
                                         & Val(TxtNomMID.Text) & ", " & Val(TxtNomGrp.Text) & ", " & Val(TxtNomID.Text) &
                                    ", 0, '-', @AccDate, " & DateSN(TxtAccDate.Text) & ", @InvstDate" &
                                    ", @SetlDate, " & DateSN(TxtSetlDate.Text) & ", 1, 'None', " & CmbSMS.SelectedIndex &
                                    ", " & Val(LstColl.Text) & ", 0, " & Val(CmbMembBranch.SelectedIndex + 1) & ", @EntryBy " _
                                        & AddApproveCode & ")"

            Dim lonCmnd As New MySqlCommand(MySQLQuery, BimConn)

            lonCmnd.Parameters.AddWithValue("@LonAim", TxtLonAim.Text)
            lonCmnd.Parameters.AddWithValue("@Dh1", TxtDh1.Text)
            lonCmnd.Parameters.AddWithValue("@Dh2", TxtDh2.Text)
            lonCmnd.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
            lonCmnd.Parameters.AddWithValue("@InvstDate", TxtInvstDate.Text)
            lonCmnd.Parameters.AddWithValue("@SetlDate", TxtSetlDate.Text)
            ' EntryBy comes from cell (20, 2) of the main form's grid rather than from this form.
            lonCmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            lonCmnd.ExecuteNonQuery()
            ' CommandText keeps the @ placeholders, so the log records the statement shape but not
            ' the parameter values.
            logmsg = lonCmnd.CommandText

            ' Builds a multi-row VALUES list. Each row holds the Jamani number followed by this
            ' loan's member, group and account numbers. A field that is zero or blank adds no row.
            Dim StrJamani1 As String
            Dim StrJamani2 As String
            If Val(TxtJamani1.Text) > 0 Then
                StrJamani1 = " (" & Val(TxtJamani1.Text) & ", " & Val(TxtMembIDNo.Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ")"
            Else
                StrJamani1 = ""
            End If

            If Val(TxtJamani2.Text) > 0 Then
                ' The comma is added only when a first row exists. For example, with TxtJamani1
                ' empty and TxtJamani2 = 15, the list becomes " (15, m, g, id)" with no leading
                ' comma.
                If Len(StrJamani1) > 0 Then
                    StrJamani2 = ", (" & Val(TxtJamani2.Text) & ", " & Val(TxtMembIDNo.Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ")"
                Else
                    StrJamani2 = " (" & Val(TxtJamani2.Text) & ", " & Val(TxtMembIDNo.Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ")"
                End If
            Else
                StrJamani2 = ""
            End If
            ' The second insert runs only when at least one row was built. The two inserts share
            ' no transaction, so if this one throws, the loan row stays and the log write is
            ' skipped.
            If Len(StrJamani2) > 0 Or Len(StrJamani1) > 0 Then
                Dim JamaniCommand As String = "INSERT INTO infojamani (MembIDNO, JamMIDNo, AccGroup, IDNO) " &
                                                            "VALUES " & StrJamani1 & StrJamani2
                Dim CmdObject3 As New MySqlCommand(JamaniCommand, BimConn)
                CmdObject3.ExecuteNonQuery()
                logmsg += ", " & CmdObject3.CommandText
            End If
            Write_Logs(logmsg)
            LblInfoz.Text = MsgAddA
            LblInfoz.ImageIndex = 4
            ' Disabling the add button stops the same record being inserted twice. A later lookup
            ' that finds no record enables it again.
            ButtAddNew.Enabled = False
            TxtMembIDNo.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills BimGrid with one row per loan in the selected group, joined to its member. A loan with
    ''' no matching infomember row is left out by the join.
    ''' </summary>
    Public Sub Sho_Loan_List()
        Dim BimTXT3 As FlexCell.Grid = BimGrid
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim BrStr As String
        If cmbBranch.SelectedIndex >= 0 Then
            ' The branch filter is added only when a branch is chosen, and it compares against the
            ' selected index plus one, the same encoding Add_LonAcc stores.
            BrStr = " And (i.BrCode = " & cmbBranch.SelectedIndex + 1 & ")"
        Else
            BrStr = ""
        End If
        BimCmd = New MySqlCommand("Select i.MembIDNO, i.AccGroup, i.IDNO, m.MemName, m.MemVDCMP, m.MemWardNo, m.MemTole, m.MemDistrict, i.InvestAmt, " &
                        "i.PassedAmt, i.LoanAims, i.IntRate, i.Dhito1, i.Dhito2, i.APayMID, i.APayGrp, i.APayIDNO, i.AsuliType, i.AccDate, " &
                        "i.InvestDate, i.ChuktaMiti, i.ActvDate, i.PayMethod, i.AccountNat, i.SMSCode, i.StaffCode, i.StatCode, i.BrCode, i.EntryBy " &
                        "From infoloan i, infomember m Where (i.AccGroup = " & Val(LstAccType.Text) & ")" & BrStr & " And (m.MembIDNO = i.MembIDNO) Order By i.IDNO", BimConn)
        Dim BimReader3 As MySqlDataReader = BimCmd.ExecuteReader
        ' Data starts at grid row 4. Column 1 shows a serial number, so row 4 shows 1 and row 5
        ' shows 2.
        Dim ColCnt As Long = 4
        Do While BimReader3.Read
            BimTXT3.Cell(ColCnt, 1).Text = ColCnt - 3
            BimTXT3.Cell(ColCnt, 2).Text = BimReader3(0).ToString
            BimTXT3.Cell(ColCnt, 3).Text = BimReader3(1).ToString
            BimTXT3.Cell(ColCnt, 4).Text = BimReader3(2).ToString
            BimTXT3.Cell(ColCnt, 5).Text = BimReader3(3).ToString
            ' Column 6 joins the four address fields of the member with commas.
            BimTXT3.Cell(ColCnt, 6).Text = BimReader3(4).ToString & ", " & BimReader3(5).ToString & ", " & BimReader3(6).ToString & ", " & BimReader3(7).ToString
            BimTXT3.Cell(ColCnt, 7).Text = BimReader3(8).ToString
            BimTXT3.Cell(ColCnt, 8).Text = BimReader3(9).ToString
            BimTXT3.Cell(ColCnt, 9).Text = BimReader3(10).ToString
            BimTXT3.Cell(ColCnt, 10).Text = BimReader3(11).ToString
            ' Columns 11 and 12 are left blank, so from column 13 on, the reader index is one less
            ' than the grid column.
            BimTXT3.Cell(ColCnt, 11).Text = ""
            BimTXT3.Cell(ColCnt, 12).Text = ""
            BimTXT3.Cell(ColCnt, 13).Text = BimReader3(12).ToString
            BimTXT3.Cell(ColCnt, 14).Text = BimReader3(13).ToString
            BimTXT3.Cell(ColCnt, 15).Text = BimReader3(14).ToString
            BimTXT3.Cell(ColCnt, 16).Text = BimReader3(15).ToString
            BimTXT3.Cell(ColCnt, 17).Text = BimReader3(16).ToString
            BimTXT3.Cell(ColCnt, 18).Text = BimReader3(17).ToString
            BimTXT3.Cell(ColCnt, 19).Text = BimReader3(18).ToString
            BimTXT3.Cell(ColCnt, 20).Text = BimReader3(19).ToString
            BimTXT3.Cell(ColCnt, 21).Text = BimReader3(20).ToString
            BimTXT3.Cell(ColCnt, 22).Text = BimReader3(21).ToString
            BimTXT3.Cell(ColCnt, 23).Text = BimReader3(22).ToString
            BimTXT3.Cell(ColCnt, 24).Text = BimReader3(23).ToString
            BimTXT3.Cell(ColCnt, 25).Text = BimReader3(24).ToString
            BimTXT3.Cell(ColCnt, 26).Text = BimReader3(25).ToString
            BimTXT3.Cell(ColCnt, 27).Text = BimReader3(26).ToString
            BimTXT3.Cell(ColCnt, 28).Text = BimReader3(27).ToString
            BimTXT3.Cell(ColCnt, 29).Text = BimReader3(28).ToString
            BimTXT3.Cell(ColCnt, 29).Font = New System.Drawing.Font("Arial", 8)
            ColCnt += 1
        Loop
        ' The row count is reset to the rows actually written. This replaces the count Degin_Rpt
        ' set, which ignored the branch filter. With 7 loans, ColCnt ends at 11 and Rows becomes
        ' 11.
        BimTXT3.Rows = ColCnt
        BimReader3.Close()
        BimTXT3 = Nothing
    End Sub
    Private Sub ButtAddNew_Click(sender As Object, e As EventArgs) Handles ButtAddNew.Click
        ' Both the member number and the account number must be positive, and then both the passed
        ' amount and the interest rate must be positive. Only after that does it ask for
        ' confirmation before inserting.
        If Val(TxtMembIDNo.Text) > 0 And Val(TxtIDNO.Text) > 0 Then
            If Val(TxtPassAmt.Text) > 0 And Val(TxtIntRate.Text) > 0 Then
                Dim result As Integer = MsgBox(MsgAddQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    Call Add_LonAcc()
                End If
            Else
                MsgBox("ऋणको स्वीकृत रकम / ब्याजदर छुटेको हुनसक्छ ।")
            End If
        Else
            MsgBox("सदस्य खाता नम्वर वा खाता नम्वरमा शुन्य लेखिएको छ ।")
        End If
    End Sub
    ''' <summary>
    ''' Loads the LonAccList.flx template into BimGrid and stores its file name in cell (40, 2) of
    ''' the main grid. It then sizes the grid to the group's loan count plus four rows and locks it
    ''' for editing. Any error, such as a missing template, is swallowed, and the grid is left as it
    ''' was.
    ''' </summary>
    Public Sub Degin_Rpt()
        Try
            Dim BimTXT2 As FlexCell.Grid = BimGrid
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            BimTXT2.OpenFile(Application.StartupPath & "\ReportNp\LonAccList.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(BimTXT2.Filename)
            BimCmd = New MySqlCommand("Select Count(*) From infoloan Where AccGroup = " & Val(LstAccType.Text), BimConn)
            Dim BimReader2 As MySqlDataReader = BimCmd.ExecuteReader
            If BimReader2.Read Then BimTXT2.Rows = BimReader2(0) + 4
            BimReader2.Close()
            BimTXT2.Locked = True
            BimTXT2 = Nothing
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub
    Private Sub CmbColl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColl.SelectedIndexChanged
        Try
            ' LstColl is kept index-aligned with CmbColl, and Add_LonAcc reads StaffCode from
            ' LstColl.Text. If the two lists differ in length, the out-of-range error is
            ' swallowed.
            LstColl.SelectedIndex = CmbColl.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub
    ''' <summary>
    ''' Opens the name-finder group on the main form and writes this form's Name into TxtFrm, so the
    ''' finder can tell which form asked.
    ''' </summary>
    Private Sub TxtMembIDNo_DoubleClick(sender As Object, e As EventArgs) Handles TxtMembIDNo.DoubleClick
        With MuliFormNep
            .GrpNameList.Visible = True
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub
    ''' <summary>
    ''' Loads a member's loan in the selected group. When several exist, the one with the lowest
    ''' StatCode is loaded. If none is found, the form is switched to add mode.
    ''' </summary>
    Sub Get_Lon_ByMID()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        BimCmd = New MySqlCommand("Select IDNO, PassedAmt, LoanAims, IntRate, Dhito1, Dhito2, " &
                                              "APayMID, APayGrp, APayIDNO, AsuliType, ActvDate, AccDate, InvestDate, ChuktaMiti, SMSCode, " &
                                              "SMSUpto, StaffCode, StatCode, BrCode, ApproveCode From infoloan Where (MembIDNO = " &
                                             Val(TxtMembIDNo.Text) & ") And (AccGroup = " & Val(LstAccType.Text) & ") Order By StatCode", BimConn)
        Dim BimReader As MySqlDataReader = BimCmd.ExecuteReader
        If BimReader.Read Then
            ' From here on, a field that fails to load is skipped and the remaining fields still
            ' fill. Field 9, AsuliType, is never shown.
            On Error Resume Next
            TxtIDNO.Text = BimReader(0).ToString
            TxtPassAmt.Text = BimReader(1).ToString
            TxtLonAim.Text = BimReader(2).ToString
            TxtIntRate.Text = BimReader(3).ToString
            TxtDh1.Text = BimReader(4).ToString
            TxtDh2.Text = BimReader(5).ToString
            TxtNomMID.Text = BimReader(6).ToString
            ' Setting CmbNomini fires its change handler, which overwrites TxtNomGrp. The next
            ' line then restores the stored group, so these two lines must stay in this order.
            CmbNomini.SelectedIndex = Val(LstAccType.FindString(BimReader(7).ToString))
            TxtNomGrp.Text = BimReader(7).ToString
            TxtNomID.Text = BimReader(8).ToString
            TxtPasvDate.Text = BimReader(10).ToString
            TxtAccDate.Text = BimReader(11).ToString
            TxtInvstDate.Text = BimReader(12).ToString
            TxtSetlDate.Text = BimReader(13).ToString
            CmbSMS.SelectedIndex = Val(BimReader(14).ToString)
            TxtSmsUpto.Text = BimReader(15).ToString
            ' FindStringExact returns -1 when the code is not listed, which clears the collector
            ' selection.
            CmbColl.SelectedIndex = LstColl.FindStringExact(BimReader(16).ToString)
            CmbAccStat.SelectedIndex = Val(BimReader(17).ToString)
            ' BrCode is stored as branch index plus one, so the stored value 1 selects index 0.
            CmbMembBranch.SelectedIndex = Val(BimReader(18).ToString) - 1
            ButtAddNew.Enabled = False
            ButtUpdate.Enabled = True
            If TwoStepVer = True Then
                ' With two-step verification on, an unapproved record (ApproveCode 0) keeps the
                ' update button disabled.
                Change_UpdBtn(Val(BimReader("ApproveCode").ToString))
            End If
            LblInfoz.Text = MsgFnd
            LblInfoz.ImageIndex = 2
        Else
            ButtAddNew.Enabled = True
            ButtUpdate.Enabled = False
            LblInfoz.Text = MsgNotF
            ' When no loan exists, the member number is offered as the default account number.
            TxtIDNO.Text = TxtMembIDNo.Text
            TxtIDNO.Focus()
            LblInfoz.ImageIndex = 3
        End If
        BimReader.Close()
    End Sub

    Public Sub Change_UpdBtn(ApproveStat As Integer)
        If ApproveStat = 0 Then
            ButtUpdate.Enabled = False
        Else
            ButtUpdate.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Looks up a loan by account number within the selected group. It narrows by member number
    ''' only when one is entered. Because there is no ordering, the first match is loaded.
    ''' </summary>
    Public Sub Get_Lon_ByID()
        Dim MidStr As String
        If Val(TxtMembIDNo.Text) > 0 Then
            ' The leading space and the trailing And let this text sit between Where and the IDNO
            ' test. When it is empty, the clause starts directly at IDNO.
            MidStr = " (MembIDNO = " & Val(TxtMembIDNo.Text) & ") And"
        Else
            MidStr = ""
        End If
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        BimCmd = New MySqlCommand("Select MembIDNO, PassedAmt, LoanAims, IntRate, Dhito1, Dhito2, " &
                 "APayMID, APayGrp, APayIDNO, AsuliType, ActvDate, AccDate, InvestDate, ChuktaMiti, " &
                 "SMSCode, SMSUpTo, StaffCode, StatCode, BrCode, ApproveCode From infoloan Where" & MidStr &
                 " (IDNO = " & Val(TxtIDNO.Text) & ") And (AccGroup = " & Val(LstAccType.Text) & ")", BimConn)
        Dim BimReader2 As MySqlDataReader = BimCmd.ExecuteReader
        If BimReader2.Read Then
            On Error Resume Next
            TxtMembIDNo.Text = BimReader2(0).ToString
            TxtPassAmt.Text = BimReader2(1).ToString
            TxtLonAim.Text = BimReader2(2).ToString
            TxtIntRate.Text = BimReader2(3).ToString
            TxtDh1.Text = BimReader2(4).ToString
            TxtDh2.Text = BimReader2(5).ToString
            TxtNomMID.Text = BimReader2(6).ToString
            CmbNomini.SelectedIndex = Val(LstAccType.FindString(BimReader2(7).ToString))
            TxtNomGrp.Text = BimReader2(7).ToString
            TxtNomID.Text = BimReader2(8).ToString
            TxtPasvDate.Text = BimReader2(10).ToString
            TxtAccDate.Text = BimReader2(11).ToString
            TxtInvstDate.Text = BimReader2(12).ToString
            TxtSetlDate.Text = BimReader2(13).ToString
            CmbSMS.SelectedIndex = Val(BimReader2(14).ToString)
            TxtSmsUpto.Text = BimReader2(15).ToString
            CmbColl.SelectedIndex = LstColl.FindStringExact(BimReader2(16).ToString)
            CmbAccStat.SelectedIndex = Val(BimReader2(17).ToString)
            CmbMembBranch.SelectedIndex = Val(BimReader2(18).ToString) - 1
            ButtAddNew.Enabled = False
            ButtUpdate.Enabled = True
            If TwoStepVer = True Then
                Change_UpdBtn(Val(BimReader2("ApproveCode").ToString))
            End If
            LblInfoz.Text = MsgFnd
            LblInfoz.ImageIndex = 2
        Else
            LblInfoz.Text = MsgNotF
            TxtIDNO.Focus()
            ButtAddNew.Enabled = True
            ButtUpdate.Enabled = False
            LblInfoz.ImageIndex = 3
            ' For a new account, the investment date defaults to the account date.
            TxtInvstDate.Text = TxtAccDate.Text
        End If
        BimReader2.Close()
    End Sub
    Private Sub TxtMembIDNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembIDNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The loan fields load first, then the Jamani entries and Sho_InList run for the same
            ' member number.
            Call Get_Lon_ByMID()
            Call Get_Jamani()
            Call Sho_InList()
        End If
    End Sub
    Private Sub CmbAccType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccType.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtMembIDNo.Focus()
        End If
    End Sub
    Private Sub ButtSearch_Click(sender As Object, e As EventArgs) Handles ButtSearch.Click
        ' The template must load and size the grid before the list writes into it, and the fields
        ' are cleared in between.
        Call Degin_Rpt()
        Call ClrFields()
        Call Sho_Loan_List()
    End Sub
    Private Sub CmbNomini_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbNomini.SelectedIndexChanged
        Try
            ' LstNomini is index-aligned with CmbNomini. When ClrFields sets the index to -1,
            ' Items(-1) throws and the error is swallowed, leaving TxtNomGrp as it was.
            TxtNomGrp.Text = LstNomini.Items(CmbNomini.SelectedIndex)
            Ato_AC()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TxtIntRate_TextChanged(sender As Object, e As EventArgs) Handles TxtIntRate.TextChanged
        ' Rates above 50 are cleared as soon as they are typed. A rate of 50 is kept, while typing
        ' 5 and then 55 clears the box.
        If Val(TxtIntRate.Text) > 50 Then
            TxtIntRate.Text = ""
        End If
    End Sub
    Private Sub TxtPassAmt_TextChanged(sender As Object, e As EventArgs) Handles TxtPassAmt.TextChanged
        ' Shows Akchherupi of the amount in the status label on every keystroke, replacing any
        ' earlier status message.
        LblInfoz.Text = Akchherupi(TxtPassAmt.Text)
    End Sub
    Public Sub Lod_Cust_Photo()
        Try
            ' The error image is set first, so if the photo file is missing it stays in place.
            ' Member 27 loads Pict_27.jpg from PhotoDir.
            MemPhoto.Image = MemPhoto.ErrorImage
            MemPhoto.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resets the loan fields to their defaults but leaves the member and account numbers alone.
    ''' The account date comes from cell (30, 2) of the main grid, the rate from txtDefInt, and the
    ''' branch from cell (19, 2) minus one.
    ''' </summary>
    Public Sub ClrFields()
        TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        TxtInvstDate.Text = ""
        CmbAccStat.SelectedIndex = 0
        TxtSetlDate.Text = ""
        TxtPasvDate.Text = ""
        TxtJamani1.Text = ""
        TxtJamani2.Text = ""
        TxtDh1.Text = ""
        TxtDh2.Text = ""
        TxtPassAmt.Text = ""
        TxtIntRate.Text = txtDefInt.Text
        TxtLonAim.Text = ""
        CmbNomini.SelectedIndex = -1
        TxtNomGrp.Text = ""
        TxtNomID.Text = ""
        TxtNomMID.Text = ""
        CmbSMS.SelectedIndex = 0
        CmbMembBranch.SelectedIndex = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1
    End Sub
    Private Sub ButtUpdate_Click(sender As Object, e As EventArgs) Handles ButtUpdate.Click
        ' Updating is allowed when the account's branch equals the user's branch in cell (19, 2),
        ' or when the third character of cell (23, 4) is "1". For example, the text "001" passes
        ' the second test.
        If Val(CmbMembBranch.SelectedIndex + 1) = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) Or Val(Mid(MuliFormNep.MainGrid.Cell(23, 4).Text, 3, 1)) = 1 Then
            Dim result As Integer = MsgBox(MsgUpdQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If result = MsgBoxResult.Yes Then
                ' With ChkDouble checked, the record is deleted and then inserted again from the
                ' form before UpdSavRecord runs. This re-insert also adds any Jamani rows again.
                If ChkDouble.Checked = True Then
                    Call Lon_Ac_Delete()
                    Call Add_LonAcc()
                    Call UpdSavRecord()
                Else
                    Call UpdSavRecord()
                End If
                ButtUpdate.Enabled = False
            End If
        Else
            MsgBox("यो खाता अर्कै शाखामा रहेको छ र तपाईलाई अर्को शाखाको खाताको विवरण सच्याउने अधिकार छैन, कृपया प्रवन्धकसंग समन्वय गर्नुहोस ।", MsgBoxStyle.Exclamation)
        End If
    End Sub

End Class
