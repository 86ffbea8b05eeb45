' Opens staff accounts for existing members and edits them in the infostaff table, using one MySQL
' connection held for the form's lifetime. On load it fills BimGrid with every staff row joined to
' its member, copies the branch list from MuliFormNep and seeds dates from cells of that form's
' MainGrid. Typing a member number looks up the member's details and photo, and pressing Enter or
' clicking a grid row loads any existing staff row, which decides whether Add or Update is
' enabled. Fnd_Memb_Detail must run before Get_Stf_Acc, because it sets TmpID, which Get_Stf_Acc
' reads. Add_StaffAcc and UpdSavRecord build their SQL from the text boxes, log the command text
' and clear the fields when ChkKlear is checked.
Imports MySqlConnector
Imports System.IO
Public Class FrmNewStaff
    ''' <summary>
    ''' Opened in FrmNewStaff_Load and closed in FrmNewStaff_Closed, and shared by every query here.
    ''' Fnd_Memb_Detail, Get_Stf_Acc, UpdSavRecord and Dwnlod_Image reopen it when they find it
    ''' closed.
    ''' </summary>
    Dim BimConn As MySqlConnection
    ''' <summary>
    ''' Reassigned by Sho_Staff_List and Get_Stf_Acc, so it holds whichever of those commands ran
    ''' last.
    ''' </summary>
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader
    ''' <summary>
    ''' MsgAddQ and MsgUpdQ are the Yes/No prompts shown before an insert or update. The other
    ''' messages go into LblInfoz after an insert, a failed staff lookup, a found staff row or an
    ''' update.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई यो नयाँ कर्मचारी खाता खोल्न चाहनुहुन्छ ?"
    Dim MsgAddA As String = "नयाँ खाता खोल्ने कार्य सम्पन्न भयो । अव यस खातामा कारोवार शुरु गर्न सक्नुहुन्छ ।"
    Dim MsgNotF As String = "तपाईले खोज्नु भएको कर्मचारी खाता भेटीएन ।"
    Dim MsgFnd As String = "यो खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।"

    Dim MsgUpdQ As String = "तपाई यो खाताको विवरण सच्याउन चाहनुहुन्छ ?"
    Dim MsgUpdA As String = "तपाईले सच्याउनु भएको खाताको विवरण अद्यावधिक भयो ।"

    ''' <summary>
    ''' True when the last member lookup in Fnd_Memb_Detail found a row in infomember. Get_Stf_Acc
    ''' uses it to enable Add only for an existing member who has no staff row yet.
    ''' </summary>
    Dim TmpID As Boolean
    ''' <summary>
    ''' Holds the command text of the last insert or update, passed to Write_Logs.
    ''' </summary>
    Dim logmsg As String

    ''' <summary>
    ''' The connection is opened first because Sho_Staff_List queries it right away. If the open
    ''' fails, the error is shown and Sho_Staff_List then reports its own failure.
    ''' </summary>
    Private Sub FrmNewStaff_Load(sender As Object, e As EventArgs) Handles Me.Load
        BimConn = New MySqlConnection()
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Call Sho_Staff_List()

        Load_Branchs

        ' The default account date comes from MainGrid cell (30, 2). ClrFields and
        ' CmbAccStat_SelectedIndexChanged read the same cell.
        TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        CmbAccStat.SelectedIndex = 0
        ' Restores the checkbox from MainGrid cell (49, 8), which ChkKlear_CheckedChanged writes
        ' back, so the choice survives closing and reopening the form. Val gives 0 for Unchecked
        ' and 1 for Checked.
        ChkKlear.CheckState = Val(MuliFormNep.MainGrid.Cell(49, 8).Text)
    End Sub

    ''' <summary>
    ''' Both combos get the branches in the same order as the main form's combo, so an index means
    ''' the same branch in each. The stored BrCode is that index plus one.
    ''' </summary>
    Public Sub Load_Branchs()
        Dim RCount As Long

        For RCount = 0 To MuliFormNep.cmbBranch.Items.Count - 1
            cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items.Item(RCount))
            CmbStaffBranch.Items.Add(MuliFormNep.cmbBranch.Items.Item(RCount))
        Next

        ' Setting the index fires cmbBranch_SelectedIndexChanged, which copies the same index into
        ' CmbStaffBranch.
        cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in TxtMembIDNo. Val keeps only the leading number, so "12a" looks up
    ''' member 12 and non-numeric text looks up 0. Any exception is swallowed and leaves TmpID as it
    ''' was.
    ''' </summary>
    Public Sub Fnd_Memb_Detail()
        Try
            LstDetail.Items.Clear()
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()

            Dim cmd As New MySqlCommand("Select MemName, MemFather, MemVDCMP, MemWardNo, MemTole, MemMobile From infomember Where MembIDNO = " & Val(TxtMembIDNo.Text) & "", BimConn)
            Dim bimDR4 As MySqlDataReader = cmd.ExecuteReader()

            If bimDR4.Read Then
                LstDetail.Items.Add("gfdM " & bimDR4.Item(0))
                LstDetail.Items.Add("lktfM " & bimDR4.Item(1))
                LstDetail.Items.Add("&]ufgfM " & bimDR4.Item(2) & " " & bimDR4.Item(3) & ", " & bimDR4.Item(4))
                LstDetail.Items.Add("df]jfO{n gDj/M " & bimDR4.Item(5))
                ' The pattern ^\S{0,} takes the run of non-space characters at the start, which is
                ' the first word of the member name. For example, "Ab Cd" gives "Ab", and a name
                ' that begins with a space gives an empty string.
                TxtFName.Text = System.Text.RegularExpressions.Regex.Match(bimDR4.Item(0), "^\S{0,}").Value

                Call Lod_Cust_Photo()
                TmpID = True
            Else
                TmpID = False
            End If
            bimDR4.Close()

            ' Clears the status so a message from an earlier staff lookup does not stay next to
            ' the new member's details.
            LblInfoz.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtMembIDNo_TextChanged(sender As Object, e As EventArgs) Handles TxtMembIDNo.TextChanged
        Call Fnd_Memb_Detail
    End Sub

    ''' <summary>
    ''' Shows the error image first, so a missing or unreadable file leaves that image instead of
    ''' the previous member's photo. For member 15 the file read is StartupPath &amp; PhotoDir &amp;
    ''' "Pict_15.jpg", the same path Dwnlod_Image saves to.
    ''' </summary>
    Sub Lod_Cust_Photo()
        Try
            MemPhoto.Image = MemPhoto.ErrorImage
            MemPhoto.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
        ' Hides the name-finder panel that TxtMembIDNo_DoubleClick and LblFinder_Click open on the
        ' main form.
        MuliFormNep.GrpNameList.Visible = False
    End Sub

    ''' <summary>
    ''' Text fields are sent as parameters. Numeric fields go in through Val, so an empty box
    ''' inserts 0. New rows start with StatCode 0, and BrCode is cmbBranch's index plus one, so
    ''' branch index 2 stores 3. Any failure shows its message and leaves the fields as they are.
    ''' </summary>
    Sub Add_StaffAcc()
        Try
            Dim qry1 As String = "INSERT INTO infostaff (MembIDNO, IDNO, ShortName, Post, ApntMiti, SalaryScale, Allowance, PFAdd, PFCut, GradeNo, GradeRate, PANno, InsAdd, InsCut, GrantAdd, GrantCut, NLKAdd, NLKCut, IncTax, AccDate, AccDateSN, StatCode, BrCode, EntryBy " & AddApproveCol & ") VALUES (" & Val(TxtMembIDNo.Text) & ", " & Val(TxtIDNO.Text) & ", @FName, @Post, @ApntMiti, " & Val(TxtBasic.Text) & ", " & Val(TxtAllow.Text) & ", " & Val(TxtPFAdd.Text) & ", " & Val(TxtPFCut.Text) & ", " & Val(TxtGrdNo.Text) & ", " & Val(TxtGrade.Text) & ", " & Val(TxtPANno.Text) & ", " & Val(TxtInsAdd.Text) & ", " & Val(TxtInsCut.Text) & ", " & Val(TxtGrantAdd.Text) & ", " & Val(TxtGrantCut.Text) & ", " & Val(TxtNLKAdd.Text) & ", " & Val(TxtNLKCut.Text) & ", " & Val(TxtIncTax.Text) & ", @AccDate, " & DateSN(TxtAccDate.Text) & ", 0, " & cmbBranch.SelectedIndex + 1 & ", @EntryBy " & AddApproveCode & ")"
            Dim Savcmd As New MySqlCommand(qry1, BimConn)
            Savcmd.Parameters.AddWithValue("@FName", TxtFName.Text)
            Savcmd.Parameters.AddWithValue("@Post", TxtPost.Text)
            Savcmd.Parameters.AddWithValue("@ApntMiti", TxtApntMiti.Text)
            Savcmd.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
            Savcmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)

            Savcmd.ExecuteNonQuery()
            ' CommandText still holds the @ placeholders, so the log records the statement's shape
            ' with the numeric values inlined, not the parameter values.
            logmsg = Savcmd.CommandText
            Call Write_Logs(logmsg)

            LblInfoz.Text = MsgAddA
            LblInfoz.ImageIndex = 4
            ' Add stays disabled until a later lookup finds a member with no staff row, so the
            ' same account cannot be inserted twice in a row.
            ButtAddNew.Enabled = False

            ClrFields

            TxtMembIDNo.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid layout from EmployeeList.flx and stores its base name in MainGrid cell (40,
    ''' 2). The query is an inner join, so staff rows with no matching member are not listed.
    ''' </summary>
    Sub Sho_Staff_List()
        Try
            With BimGrid
                .OpenFile(Application.StartupPath & "\ReportNp\EmployeeList.flx")
                MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
                BimCmd = New MySqlCommand("Select s.MembIDNO, s.IDNO, i.MemName, i.MemVDCMP, i.MemWardNo, i.MemTole, i.MemDistrict, s.ShortName, s.Post, s.SalaryScale, s.GradeNo, s.GradeRate, s.Allowance, s.PFAdd, s.PFCut, s.PANno, s.Apntmiti, s.StatCode, s.EntryBy From infostaff s, infomember i Where (i.MembIDNO = s.MembIDNO) Order By s.IDNO", BimConn)

                Dim reader As MySqlDataReader = BimCmd.ExecuteReader()
                ' Data rows start at row 3. Column 1 holds clm - 2, so the first record is
                ' numbered 1.
                Dim clm As Long = 3

                Do While reader.Read()
                    .Cell(clm, 1).Text = clm - 2
                    .Cell(clm, 2).Text = reader(0).ToString()
                    .Cell(clm, 3).Text = reader(1).ToString()
                    .Cell(clm, 4).Text = reader(2).ToString()
                    .Cell(clm, 5).Text = reader(3).ToString() & ", " & reader(4).ToString() & ", " & reader(5).ToString() & ", " & reader(6).ToString()
                    .Cell(clm, 6).Text = reader(7).ToString()
                    .Cell(clm, 7).Text = reader(8).ToString()
                    .Cell(clm, 8).Text = reader(9).ToString()
                    .Cell(clm, 9).Text = reader(10).ToString()
                    .Cell(clm, 10).Text = reader(11).ToString()
                    ' Column 11 is grade count times grade rate, taken from columns 9 and 10. For
                    ' example, 2 grades at 500 gives 1000.
                    .Cell(clm, 11).Text = Val(.Cell(clm, 9).Text) * Val(.Cell(clm, 10).Text)
                    .Cell(clm, 12).Text = reader(12).ToString()
                    .Cell(clm, 13).Text = reader(13).ToString()
                    .Cell(clm, 14).Text = reader(14).ToString()
                    .Cell(clm, 15).Text = reader(15).ToString()
                    .Cell(clm, 16).Text = reader(16).ToString()
                    clm = clm + 1
                Loop
                reader.Close()
                ' clm is one past the last written row, so two records leave clm at 5 and set Rows
                ' to 6.
                .Rows = clm + 1
            End With
            ClrFields()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtAddNew_Click(sender As Object, e As EventArgs) Handles ButtAddNew.Click
        Dim Lod As Integer
        Lod = MsgBox(MsgAddQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        ' 6 is the value of MsgBoxResult.Yes.
        If Lod = 6 Then
            Add_StaffAcc()
        End If
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub

    Private Sub TxtMembIDNo_DoubleClick(sender As Object, e As EventArgs) Handles TxtMembIDNo.DoubleClick
        With MuliFormNep
            .GrpNameList.Visible = True
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Finds the staff row by member number only and reads the first match. Errors outside the
    ''' field copying are not caught here, so they reach the caller.
    ''' </summary>
    Sub Get_Stf_Acc()
        ClrFields()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        BimCmd = New MySqlCommand("SELECT IDNO, ShortName, ApntMiti, Post, SalaryScale, Allowance, PFAdd, PFCut, GradeNo, GradeRate, PANno, AccDate, StatCode, BrCode, InsAdd, InsCut, GrantAdd, GrantCut, NLKAdd, NLKCut, IncTax, InactDate, ApproveCode FROM infostaff s Where (MembIDNO = " & Val(TxtMembIDNo.Text) & ")", BimConn)
        Dim reader As MySqlDataReader = BimCmd.ExecuteReader()
        If reader.Read() = True Then
            ' From here, a failing assignment, such as a StatCode outside the combo's range, is
            ' skipped and the remaining fields are still filled.
            On Error Resume Next
            TxtIDNO.Text = reader(0).ToString()
            TxtFName.Text = reader(1).ToString()
            TxtApntMiti.Text = reader(2).ToString()
            TxtPost.Text = reader(3).ToString()
            TxtBasic.Text = reader(4).ToString()
            TxtAllow.Text = reader(5).ToString()
            TxtPFAdd.Text = reader(6).ToString()
            TxtPFCut.Text = reader(7).ToString()
            TxtGrdNo.Text = reader(8).ToString()
            TxtGrade.Text = reader(9).ToString()
            TxtPANno.Text = reader(10).ToString()
            TxtAccDate.Text = reader(11).ToString()
            CmbAccStat.SelectedIndex = reader(12).ToString()
            ' Turns the stored BrCode back into a combo index, the reverse of the +1 used when
            ' saving.
            CmbStaffBranch.SelectedIndex = Val(reader(13).ToString()) - 1
            TxtInsAdd.Text = reader(14).ToString()
            TxtInsCut.Text = reader(15).ToString()
            TxtGrantAdd.Text = reader(16).ToString()
            TxtGrantCut.Text = reader(17).ToString()
            TxtNLKAdd.Text = reader(18).ToString()
            TxtNLKCut.Text = reader(19).ToString()
            TxtIncTax.Text = reader(20).ToString()
            ' The inactive date is shown only for status 1, the same status for which UpdSavRecord
            ' writes InActDate.
            If Val(reader(12).ToString()) = 1 Then
                TxtPasDate.Text = reader(21).ToString()
            End If

            ButtAddNew.Enabled = False
            ButtUpdate.Enabled = True
            ' With two-step verification on, Update is enabled only when ApproveCode is nonzero.
            If TwoStepVer Then Call Change_UpdBtn(Val(reader("ApproveCode").ToString()))
            LblInfoz.Text = MsgFnd
            LblInfoz.ImageIndex = 2

            Call Sho_InList
        Else
            ' No staff row was found, so Add is enabled only if the member lookup succeeded.
            If TmpID Then
                ButtAddNew.Enabled = True
            Else
                ButtAddNew.Enabled = False
            End If

            LblInfoz.Text = MsgNotF
            LblInfoz.ImageIndex = 3
            TxtIDNO.Focus()
            ButtUpdate.Enabled = False
        End If
        reader.Close()
    End Sub

    Sub Change_UpdBtn(ApproveStat As Integer)
        If ApproveStat = 0 Then ButtUpdate.Enabled = False Else ButtUpdate.Enabled = True
    End Sub

    Private Sub TxtMembIDNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembIDNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call Get_Stf_Acc
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless ChkKlear is checked. Setting CmbAccStat to 0 clears TxtPasDate through
    ''' its change handler when the index actually changes. TxtGrdNo and TxtApntMiti are not
    ''' cleared.
    ''' </summary>
    Sub ClrFields()
        If ChkKlear.Checked Then
            TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            CmbAccStat.SelectedIndex = 0
            TxtIDNO.Text = ""
            TxtFName.Text = ""
            TxtPost.Text = ""
            TxtBasic.Text = ""
            TxtAllow.Text = ""
            TxtPFAdd.Text = ""
            TxtPFCut.Text = ""
            TxtGrade.Text = ""
            TxtPANno.Text = ""
            LblInfoz.Text = ""
            TxtInsAdd.Clear()
            TxtInsCut.Clear()
            TxtGrantAdd.Clear()
            TxtGrantCut.Clear()
            TxtNLKAdd.Clear()
            TxtNLKCut.Clear()
            TxtIncTax.Clear()
            TxtMembIDNo.Select()
        End If
    End Sub

    Private Sub ButtUpdate_Click(sender As Object, e As EventArgs) Handles ButtUpdate.Click
        Dim Lod As Integer
        Lod = MsgBox(MsgUpdQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If Lod = 6 Then
            Call UpdSavRecord()
        End If
    End Sub

    ''' <summary>
    ''' The WHERE clause needs both MembIDNO and IDNO to match, so editing TxtIDNO before saving
    ''' matches no row and nothing changes. IDNO itself is never rewritten.
    ''' </summary>
    Sub UpdSavRecord()
        If BimConn.State = ConnectionState.Closed Then
            BimConn.Open()
        End If


        Dim InActDate As String
        ' InActDate is written only when the status index is 1. The @InActDate parameter is always
        ' added but is referenced only then.
        If CmbAccStat.SelectedIndex = 1 Then
            InActDate = ", InActDate=@InActDate "
        Else
            InActDate = ""
        End If

        ' BrCode here comes from CmbStaffBranch, the branch shown for the loaded staff row, while
        ' Add_StaffAcc uses cmbBranch.
        Dim qry1 As String = "Update infostaff Set ShortName = @FName, Post = @Post, ApntMiti = @ApntMiti, SalaryScale = " & Val(TxtBasic.Text) & ", Allowance = " & Val(TxtAllow.Text) & ", PFAdd = " & Val(TxtPFAdd.Text) & ", PFCut = " & Val(TxtPFCut.Text) & ", Gradeno = " & Val(TxtGrdNo.Text) & ", GradeRate = " & Val(TxtGrade.Text) & ", PANNo = " & Val(TxtPANno.Text) & ", InsAdd = " & Val(TxtInsAdd.Text) & ", InsCut = " & Val(TxtInsCut.Text) & ", GrantAdd = " & Val(TxtGrantAdd.Text) & ", GrantCut = " & Val(TxtGrantCut.Text) & ", NLKAdd = " & Val(TxtNLKAdd.Text) & ", NLKCut = " & Val(TxtNLKCut.Text) & ", IncTax = " & Val(TxtIncTax.Text) & ", AccDate = @AccDate, AccDateSN = " & DateSN(TxtAccDate.Text) & ", StatCode = " & CmbAccStat.SelectedIndex & ", BrCode = " & Val(CmbStaffBranch.SelectedIndex + 1) & ", Modiby=@ModiBy " & InActDate & " " & UpdApproveCode & " Where (MembIDNO = " & Val(TxtMembIDNo.Text) & " AND IDNO = " & Val(TxtIDNO.Text) & ")"
        Dim Savcmd As New MySqlCommand(qry1, BimConn)
        Savcmd.Parameters.AddWithValue("@FName", TxtFName.Text)
        Savcmd.Parameters.AddWithValue("@Post", TxtPost.Text)
        Savcmd.Parameters.AddWithValue("@ApntMiti", TxtApntMiti.Text)
        Savcmd.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
        Savcmd.Parameters.AddWithValue("@ModiBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
        Savcmd.Parameters.AddWithValue("@InActDate", TxtPasDate.Text)

        Savcmd.ExecuteNonQuery()
        logmsg = Savcmd.CommandText
        Call Write_Logs(logmsg)

        LblInfoz.Text = MsgUpdA
        LblInfoz.ImageIndex = 4

        ClrFields

        TxtMembIDNo.Select()
    End Sub

    ''' <summary>
    ''' Pressing Enter moves focus along a fixed chain: IDNO, name, post, status, account date,
    ''' basic, grade, allowance, PF add, PF cut, PAN, then Add or Update.
    ''' </summary>
    Private Sub TxtIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtFName.Focus()
            TxtFName.SelectAll()
        End If
    End Sub

    Private Sub TxtFname_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtFName.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPost.Focus()
            TxtPost.SelectAll()
        End If
    End Sub

    Private Sub TxtPost_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPost.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbAccStat.Focus()
        End If
    End Sub

    Private Sub CmbAccStat_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccStat.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtAccDate.Focus()
            TxtAccDate.SelectAll()
        End If
    End Sub

    Private Sub TxtAccDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAccDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtBasic.Focus()
            TxtBasic.SelectAll()
        End If
    End Sub

    Private Sub TxtBasic_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBasic.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtGrade.Focus()
            TxtGrade.SelectAll()
        End If
    End Sub

    Private Sub TxtGrade_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtGrade.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtAllow.Focus()
            TxtAllow.SelectAll()
        End If
    End Sub

    Private Sub TxtAllow_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAllow.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPFAdd.Focus()
            TxtPFAdd.SelectAll()
        End If
    End Sub

    Private Sub TxtPFAdd_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPFAdd.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPFCut.Focus()
            TxtPFCut.SelectAll()
        End If
    End Sub

    Private Sub TxtPFCut_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPFCut.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPANno.Focus()
            TxtPANno.SelectAll()
        End If
    End Sub
    Private Sub TxtPANNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPANno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus goes to whichever save button the last lookup enabled.
            If ButtAddNew.Enabled Then
                ButtAddNew.Focus()
            Else
                ButtUpdate.Focus()
            End If
        End If
    End Sub

    Private Sub TabDeposit_Click(sender As Object, e As EventArgs) Handles TabDeposit.Click
        ' Print and export are enabled only while tab index 1 is selected.
        If TabDeposit.SelectedIndex = 1 Then
            ButtPrint.Enabled = True
            ButtExport.Enabled = True
        Else
            ButtPrint.Enabled = False
            ButtExport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Scans from the first data row and compares values numerically, so "007" matches 7. Only the
    ''' first match is focused and coloured cyan.
    ''' </summary>
    Sub Sho_InList()
        Dim clm As Long
        For clm = 3 To BimGrid.Rows - 1
            If Val(TxtMembIDNo.Text) = Val(BimGrid.Cell(clm, 2).Text) Then
                BimGrid.Cell(clm, 2).SetFocus()
                BimGrid.Cell(clm, 2).BackColor = Color.Cyan
                Exit For
            End If
        Next
    End Sub

    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        Try
            ' Columns 2 and 3 hold the member number and IDNO written by Sho_Staff_List. Setting
            ' TxtMembIDNo fires Fnd_Memb_Detail, so TmpID and the name are set before Get_Stf_Acc
            ' runs. Any exception, such as one from clicking without an active cell, is ignored.
            TxtMembIDNo.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 2).Text
            TxtIDNO.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 3).Text
            Call Get_Stf_Acc()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtSearch_Click(sender As Object, e As EventArgs) Handles ButtSearch.Click
        ' Rebuilds the whole grid from the database, then clears the fields through ClrFields.
        Sho_Staff_List()
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' Opens the calendar form inside the main form, starting from the current account date.
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtAccDate.Text
        FrmNepCal.LblCode.Text = 27
        FrmNepCal.Show()
    End Sub

    Private Sub ChkKlear_CheckedChanged(sender As Object, e As EventArgs) Handles ChkKlear.CheckedChanged
        ' Persists the checkbox state to the same cell that FrmNewStaff_Load reads.
        MuliFormNep.MainGrid.Cell(49, 8).Text = ChkKlear.CheckState
    End Sub

    Private Sub FrmNewStaff_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Releases the shared connection opened in FrmNewStaff_Load.
        BimConn.Close()
    End Sub

    Private Sub MemPhoto_Click(sender As Object, e As EventArgs) Handles MemPhoto.Click
        Call Dwnlod_Image
    End Sub

    ''' <summary>
    ''' Loads the member's photo bytes from infophoto. Copying the decoded image into a new Bitmap
    ''' lets the MemoryStream be closed while the image stays usable. When MemPhoto.Tag is 0, the
    ''' shown image is saved as a JPEG to the path Lod_Cust_Photo reads.
    ''' </summary>
    Sub Dwnlod_Image()
        Try
            MemPhoto.Image = MemPhoto.ErrorImage

            If BimConn.State = ConnectionState.Closed Then
                BimConn.Open()
            End If
            Dim Photobyte() As Byte
            Dim PSavcmd As New MySqlCommand("Select PhotoIMG from infophoto where (MembIDNO = " & Val(TxtMembIDNo.Text) & ")", BimConn)
            Dim imgReader As MySqlDataReader

            imgReader = PSavcmd.ExecuteReader()
            If imgReader.Read Then
                Photobyte = imgReader(0)
                Dim BimStream As New MemoryStream(Photobyte)
                MemPhoto.Image = New Bitmap(Image.FromStream(BimStream))
                BimStream.Close()
            End If

            imgReader.Close()
            If Val(MemPhoto.Tag) = 0 Then
                Dim anImage As New Bitmap(MemPhoto.Image)
                anImage.Save(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
        Catch ex As Exception
            ' The connection is closed on any failure. This method, UpdSavRecord and the member and
            ' staff lookups reopen it when they find it closed.
            BimConn.Close()
            MsgBox("यो सदस्यको फोटो अपलोड गरिएको छैन।")
        End Try
    End Sub

    Private Sub cmbBranch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBranch.SelectedIndexChanged
        Try
            ' An out-of-range index is ignored. A value of -1 from lblBranch_Click also clears
            ' CmbStaffBranch.
            CmbStaffBranch.SelectedIndex = cmbBranch.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblBranch_Click(sender As Object, e As EventArgs) Handles lblBranch.Click
        Try
            ' Clearing the selection mirrors -1 into CmbStaffBranch, and a later insert then
            ' stores BrCode 0, since -1 + 1 = 0.
            cmbBranch.SelectedIndex = -1
            cmbBranch.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LblFinder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblFinder.Click
        With MuliFormNep
            .GrpNameList.Visible = True
            ' Records this form's name in the main form's TxtFrm and opens the same finder panel
            ' as a double-click on TxtMembIDNo.
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub

    Private Sub TxtIDNO_TextChanged(sender As Object, e As EventArgs) Handles TxtIDNO.TextChanged

    End Sub

    Private Sub CmbAccStat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccStat.SelectedIndexChanged
        ' Choosing status 1 fills the inactive date from MainGrid cell (30, 2). Any other status
        ' clears it, so UpdSavRecord leaves InActDate unchanged.
        If CmbAccStat.SelectedIndex = 1 Then
            TxtPasDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        Else
            TxtPasDate.Clear()
        End If

    End Sub
End Class
