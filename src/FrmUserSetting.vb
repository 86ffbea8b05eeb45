Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmUserSetting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each rights check box, such as SpcDBMigrate, LonSett or DepIntUpdate, stands for one
    ''' character of a rights string; its place in the Rights_Str and Tick_Boxes argument lists
    ''' decides which character, not its name.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SpcDBMigrate As System.Windows.Forms.CheckBox
    Friend WithEvents LonSett As System.Windows.Forms.CheckBox
    Friend WithEvents OthEmpAc As System.Windows.Forms.CheckBox
    Friend WithEvents RepBranch As System.Windows.Forms.CheckBox
    Friend WithEvents OthMFAc As System.Windows.Forms.CheckBox
    Friend WithEvents ShrShare As System.Windows.Forms.CheckBox
    Friend WithEvents OthMembAc As System.Windows.Forms.CheckBox
    Friend WithEvents AdmBrTrans As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Filled from MuliFormNep.cmbBranch on load; its SelectedIndex plus one is written as BrCode
    ''' and BrCode minus one is read back, so list position 0 is branch code 1.
    ''' </summary>
    Friend WithEvents cmbBranch As System.Windows.Forms.ComboBox
    Friend WithEvents lblBranch As System.Windows.Forms.Label
    Friend WithEvents SpcDelTrans As System.Windows.Forms.CheckBox
    Friend WithEvents LonAdmin As System.Windows.Forms.CheckBox
    Friend WithEvents OthMobiTrans As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' SelectedIndex is the StatCode itself; ButtCheck only lets in a user whose StatCode is 0,
    ''' which is the first item of this list.
    ''' </summary>
    Friend WithEvents CmbStat As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DepAdmin As System.Windows.Forms.CheckBox
    Friend WithEvents ButtEncrypt As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label44 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents BtnYouTube As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents BtnHlpBook As Button
    Friend WithEvents AdmPYtrans As CheckBox
    Friend WithEvents LonIntUpdate As CheckBox
    Friend WithEvents DepIntUpdate As CheckBox

    ''' <summary>
    ''' Dim at class level makes these fields Private. Unlike the Friend controls above, other forms
    ''' in the assembly cannot reach them.
    ''' </summary>
    Dim BimConn As MySqlConnection
    ''' <summary>
    ''' Each query builds a fresh command on the shared BimConn and stores it here, replacing the
    ''' previous one.
    ''' </summary>
    Dim BimCmd As MySqlCommand
    ''' <summary>
    ''' MySqlConnector allows only one open data reader per connection, so this reader must be
    ''' closed before any other command runs on that connection.
    ''' </summary>
    Dim BimReader As MySqlDataReader
    ''' <summary>
    ''' DepStr to SpcStr are set by Make_Strings just before Add_Params binds them, so they only
    ''' hold current values during a write.
    ''' </summary>
    Dim DepStr As String
    Dim LonStr As String
    Dim ShrStr As String
    Dim RepStr As String
    Dim SetStr As String
    Dim OthStr As String
    Dim AdmStr As String
    Dim SpcStr As String
    ''' <summary>
    ''' Text handed to MoreJOBs.Write_Logs after each add, update, password change or delete.
    ''' </summary>
    Dim logmsg As String

    ''' <summary>
    ''' Opens the one connection the whole form uses and keeps it open until FrmUserSetting_Closed.
    ''' Lod_Users runs and closes its reader first, because the staff reader below can only open
    ''' once no other reader is open on BimConn.
    ''' </summary>
    Private Sub FrmUserSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        BimConn = New MySqlConnection(MuliFormNep.ConnStr)
        BimConn.Open()
        Lod_Users()
        BimCmd = New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            ' CmbStaff shows text like "Name -12_" while lstEmpNo gets just the IDNO at the same
            ' index, so index i in one list names the same staff member in the other;
            ' CmbStaff_SelectedIndexChanged and Lod_User depend on this.
            CmbStaff.Items.Add(BimReader(0).ToString & " -" & BimReader(1).ToString & "_")
            lstEmpNo.Items.Add(BimReader(1).ToString)
        End While
        BimReader.Close()
        ' Copies the main window's branch list and its selection, so an index here means the same
        ' branch as there.
        For i As Integer = 0 To MuliFormNep.cmbBranch.Items.Count - 1
            cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items(i))
        Next
        cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
        CmbStat.SelectedIndex = 0
    End Sub

    Sub Lod_Users()
        ' Clearing first keeps a reload after an add, update or delete from listing names twice;
        ' ordering by IDNO puts newly added users last.
        CmbUser.Items.Clear()
        BimCmd = New MySqlCommand("SELECT UserName FROM userlist ORDER BY IDNO", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            CmbUser.Items.Add(BimReader(0).ToString)
        End While
        BimReader.Close()
    End Sub

    ''' <summary>
    ''' Rights strings: one "0"/"1" per check box of a group, in the order the main window reads them. A box
    ''' the user of this form cannot change (disabled) keeps the right of the user it shows and gives a new user none.
    ''' </summary>
    Private Function Rights_Str(ByVal NewUser As Boolean, ByVal ParamArray Boxes() As CheckBox) As String
        ' With no boxes the result stays "", and each box adds exactly one character in argument
        ' order.
        Rights_Str = ""
        For Each Box As CheckBox In Boxes
            ' Example: boxes A checked and enabled, B checked but disabled, C unchecked give "110"
            ' for an existing user and "100" for a new one, since for B the test becomes False Or
            ' False when NewUser is True.
            Rights_Str &= If(Box.Checked And (Box.Enabled Or Not NewUser), "1", "0")
        Next
    End Function

    Private Sub Tick_Boxes(ByVal Rights As String, ByVal ParamArray Boxes() As CheckBox)
        ' Mid is 1-based, so box i reads character i + 1; past the end of Rights, Mid gives "" and
        ' the box is unchecked, so "10" against three boxes leaves the third clear, as does any
        ' character other than "1".
        For i As Integer = 0 To Boxes.Length - 1
            Boxes(i).Checked = (Mid(Rights, i + 1, 1) = "1")
        Next
    End Sub

    Sub Make_Strings(ByVal NewUser As Boolean)
        ' The box order in each group must match the Tick_Boxes call for the same column in
        ' Lod_User; changing one without the other shifts rights onto the wrong boxes.
        DepStr = Rights_Str(NewUser, DepAcc, DepReport, DepAmt, DepWdr, DepChk, DepAdmin, DepIntUpdate)
        ' Group lengths are 7, 8, 6, 6, 5, 6, 5 and 5 characters, one per box listed.
        LonStr = Rights_Str(NewUser, LonAcc, LonReport, LonInv, LonRec, LonDis, LonSett, LonAdmin, LonIntUpdate)
        ShrStr = Rights_Str(NewUser, ShrAcc, ShrReport, ShrSal, ShrWdr, ShrDivident, ShrShare)
        RepStr = Rights_Str(NewUser, RepNormal, RepAudit, RepAnu, RepMainLedg, RepSubLedg, RepBranch)
        SetStr = Rights_Str(NewUser, SetBasic, SetInt, SetSLCode, SetUser, SetSql)
        OthStr = Rights_Str(NewUser, OthMembAc, OthMFAc, OthEmpAc, OthGrpInt, OthNewTrans, OthMobiTrans)
        AdmStr = Rights_Str(NewUser, AdmEOD, AdmEOY, AdmBranch, AdmBrTrans, AdmPYtrans)
        SpcStr = Rights_Str(NewUser, SpcDBMigrate, SpcOthTrans, SpcEditTrans, SpcDelTrans, SpcDevlpr)
    End Sub

    ''' <summary>
    ''' Shows the named user in GrpUbox and the rights boxes; TxtUserName.Tag keeps the user's IDNO.
    ''' </summary>
    Sub Lod_User(ByVal UName As String)
        ' If no row has this name, Read returns False and the form keeps what it showed before;
        ' the reader is closed either way.
        BimCmd = New MySqlCommand("SELECT * FROM userlist WHERE UserName = @UserName", BimConn)
        BimCmd.Parameters.AddWithValue("@UserName", UName)
        BimReader = BimCmd.ExecuteReader()
        If BimReader.Read() Then
            ' Stored as text; Add_Params and ButtDelete_Click turn it back into a number with Val.
            TxtUserName.Tag = BimReader("IDNO").ToString
            TxtUserName.Text = BimReader("UserName").ToString
            TxtPassword.Text = BimReader("UserPword").ToString
            TxtRePw.Text = TxtPassword.Text
            TxtPWHint.Text = BimReader("UserPwHint").ToString
            TxtEmpNo.Text = BimReader("MembID").ToString
            ' IndexOf gives -1 when the stored MembID is not among the active staff loaded on
            ' startup, which leaves CmbStaff with no selection.
            CmbStaff.SelectedIndex = lstEmpNo.Items.IndexOf(TxtEmpNo.Text)
            ' Inverse of Add_Params: BrCode 3 selects index 2.
            cmbBranch.SelectedIndex = Val(BimReader("BrCode").ToString) - 1
            ' StatCode is used directly as the CmbStat index, the same value Add_Params writes
            ' back.
            CmbStat.SelectedIndex = Val(BimReader("StatCode").ToString)
            ' Each Level column is read with the same box order Make_Strings writes it with.
            Tick_Boxes(BimReader("DepLevel").ToString, DepAcc, DepReport, DepAmt, DepWdr, DepChk, DepAdmin, DepIntUpdate)
            Tick_Boxes(BimReader("LonLevel").ToString, LonAcc, LonReport, LonInv, LonRec, LonDis, LonSett, LonAdmin, LonIntUpdate)
            Tick_Boxes(BimReader("ShrLevel").ToString, ShrAcc, ShrReport, ShrSal, ShrWdr, ShrDivident, ShrShare)
            Tick_Boxes(BimReader("RepLevel").ToString, RepNormal, RepAudit, RepAnu, RepMainLedg, RepSubLedg, RepBranch)
            Tick_Boxes(BimReader("SetLevel").ToString, SetBasic, SetInt, SetSLCode, SetUser, SetSql)
            Tick_Boxes(BimReader("OthLevel").ToString, OthMembAc, OthMFAc, OthEmpAc, OthGrpInt, OthNewTrans, OthMobiTrans)
            Tick_Boxes(BimReader("AdmLevel").ToString, AdmEOD, AdmEOY, AdmBranch, AdmBrTrans, AdmPYtrans)
            Tick_Boxes(BimReader("SpcLevel").ToString, SpcDBMigrate, SpcOthTrans, SpcEditTrans, SpcDelTrans, SpcDevlpr)
        End If
        BimReader.Close()
    End Sub

    Private Function PW_Ok() As Boolean
        ' Fails on a mismatch or on fewer than 4 characters, so matching "abc" entries are still
        ' refused.
        If TxtPassword.Text <> TxtRePw.Text Or Len(TxtPassword.Text) < 4 Then
            MsgBox(MsgPErr, MsgBoxStyle.Exclamation)
            TxtPassword.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The @params every user write takes from the boxes.
    ''' </summary>
    Private Sub Add_Params(ByVal Cmd As MySqlCommand, Optional ByVal NewUser As Boolean = False)
        ' Make_Strings runs first so the rights strings match the boxes at the moment of the
        ' write. Every caller gets the full set of parameters, whichever of them its SQL names.
        Make_Strings(NewUser)
        Cmd.Parameters.AddWithValue("@UserName", TxtUserName.Text)
        Cmd.Parameters.AddWithValue("@UserPword", TxtPassword.Text)
        Cmd.Parameters.AddWithValue("@UserPwHint", TxtPWHint.Text)
        ' Val turns an empty employee number into 0.
        Cmd.Parameters.AddWithValue("@MembID", Val(TxtEmpNo.Text))
        Cmd.Parameters.AddWithValue("@DepLevel", DepStr)
        Cmd.Parameters.AddWithValue("@LonLevel", LonStr)
        Cmd.Parameters.AddWithValue("@ShrLevel", ShrStr)
        Cmd.Parameters.AddWithValue("@RepLevel", RepStr)
        Cmd.Parameters.AddWithValue("@SetLevel", SetStr)
        Cmd.Parameters.AddWithValue("@OthLevel", OthStr)
        Cmd.Parameters.AddWithValue("@AdmLevel", AdmStr)
        Cmd.Parameters.AddWithValue("@SpcLevel", SpcStr)
        ' With no branch selected SelectedIndex is -1, so this writes 0.
        Cmd.Parameters.AddWithValue("@BrCode", cmbBranch.SelectedIndex + 1)
        ' Math.Max turns a missing status selection (-1) into 0.
        Cmd.Parameters.AddWithValue("@StatCode", Math.Max(0, CmbStat.SelectedIndex))
        ' @TheDate and @User are taken as text from cells of the main window's grid.
        Cmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        Cmd.Parameters.AddWithValue("@User", MuliFormNep.MainGrid.Cell(20, 2).Text)
        ' Val turns the IDNO text that Lod_User stored in the Tag back into a number.
        Cmd.Parameters.AddWithValue("@IDNO", Val(TxtUserName.Tag))
    End Sub

    ''' <summary>
    ''' Only a row matching name, password and StatCode 0 passes; this handler is the only place in
    ''' the form that enables GrpUbox and the edit buttons.
    ''' </summary>
    Private Sub ButtCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtCheck.Click
        BimCmd = New MySqlCommand("SELECT COUNT(*) FROM userlist WHERE UserName = @UserName AND UserPword = @UserPword AND StatCode = 0", BimConn)
        BimCmd.Parameters.AddWithValue("@UserName", txtXuser.Text)
        BimCmd.Parameters.AddWithValue("@UserPword", txtXpass.Text)
        ' COUNT(*) returns a number, so 0 means no active account matched.
        If Val(BimCmd.ExecuteScalar().ToString) = 0 Then
            MsgBox(MsgUErr, MsgBoxStyle.Exclamation)
            txtXpass.Focus()
            Exit Sub
        End If
        ' After a good check, the edit area shows the account that signed in.
        Lod_User(txtXuser.Text)
        GrpUbox.Enabled = True
        ButtAddNew.Enabled = True
        ButtUpdate.Enabled = True
        ButtDelete.Enabled = True
        ButtSelfPW.Enabled = True
        TxtUserName.Focus()
    End Sub

    ''' <summary>
    ''' Passing NewUser True writes "0" for any right whose box is disabled, and the SQL starts
    ''' UCount and AEVal at 0. Reloading the list afterwards lets TxtUserName_KeyUp see the new name
    ''' and turn Add off for it.
    ''' </summary>
    Private Sub ButtAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtAddNew.Click
        If Not PW_Ok() Then Exit Sub
        If MsgBox(MsgAddQ, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        BimCmd = New MySqlCommand("INSERT INTO userlist (UserName, UserPword, UserPwHint, MembID, DepLevel, LonLevel, ShrLevel, RepLevel, SetLevel, OthLevel, AdmLevel, SpcLevel, BrCode, MadeAt, UCount, StatCode, AEVal, EntryBy) VALUES (@UserName, @UserPword, @UserPwHint, @MembID, @DepLevel, @LonLevel, @ShrLevel, @RepLevel, @SetLevel, @OthLevel, @AdmLevel, @SpcLevel, @BrCode, @TheDate, 0, @StatCode, 0, @User)", BimConn)
        Add_Params(BimCmd, True)
        BimCmd.ExecuteNonQuery()
        logmsg = "New user: " & TxtUserName.Text
        MoreJOBs.Write_Logs(logmsg)
        MsgBox(MsgAddA)
        Lod_Users()
    End Sub

    ''' <summary>
    ''' NewUser False keeps the rights that disabled boxes got from Lod_User. The row is found by
    ''' IDNO, so the name itself can be changed, and UCount goes up by one on every update.
    ''' </summary>
    Private Sub ButtUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtUpdate.Click
        If Not PW_Ok() Then Exit Sub
        If MsgBox(MsgUpdQ, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        BimCmd = New MySqlCommand("UPDATE userlist SET UserName = @UserName, UserPword = @UserPword, UserPwHint = @UserPwHint, MembID = @MembID, DepLevel = @DepLevel, LonLevel = @LonLevel, ShrLevel = @ShrLevel, RepLevel = @RepLevel, SetLevel = @SetLevel, OthLevel = @OthLevel, AdmLevel = @AdmLevel, SpcLevel = @SpcLevel, BrCode = @BrCode, UpdtAt = @TheDate, UCount = UCount + 1, StatCode = @StatCode, ModiBy = @User WHERE IDNO = @IDNO", BimConn)
        Add_Params(BimCmd)
        BimCmd.ExecuteNonQuery()
        logmsg = "User updated: " & TxtUserName.Text
        MoreJOBs.Write_Logs(logmsg)
        MsgBox(MsgUpdA)
        Lod_Users()
    End Sub

    ''' <summary>
    ''' Changes only the password and hint of the row named in txtXuser, not of the user shown by
    ''' IDNO; its SQL uses just four of the parameters Add_Params binds. The user list is not
    ''' reloaded because no name changes.
    ''' </summary>
    Private Sub ButtSelfPW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSelfPW.Click
        If Not PW_Ok() Then Exit Sub
        If MsgBox(MsgUpdQ, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        BimCmd = New MySqlCommand("UPDATE userlist SET UserPword = @UserPword, UserPwHint = @UserPwHint, UpdtAt = @TheDate, ModiBy = @User WHERE UserName = @XUser", BimConn)
        Add_Params(BimCmd)
        BimCmd.Parameters.AddWithValue("@XUser", txtXuser.Text)
        BimCmd.ExecuteNonQuery()
        logmsg = "Password changed: " & txtXuser.Text
        MoreJOBs.Write_Logs(logmsg)
        MsgBox(MsgUpdA)
    End Sub

    ''' <summary>
    ''' Removes the row whose IDNO Lod_User stored in the Tag, after a yes or no question; PW_Ok is
    ''' not consulted here.
    ''' </summary>
    Private Sub ButtDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtDelete.Click
        If MsgBox("तपाई साँच्चै नै यो युजर एकाउण्ट हटाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        BimCmd = New MySqlCommand("DELETE FROM userlist WHERE IDNO = @IDNO", BimConn)
        BimCmd.Parameters.AddWithValue("@IDNO", Val(TxtUserName.Tag))
        BimCmd.ExecuteNonQuery()
        logmsg = "User deleted: " & TxtUserName.Text
        MoreJOBs.Write_Logs(logmsg)
        Lod_Users()
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub FrmUserSetting_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' Closes the connection that FrmUserSetting_Load opened and every query of the form
        ' shares.
        BimConn.Close()
    End Sub

    Private Sub CmbUser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbUser.SelectedIndexChanged
        ' txtXuser follows every selection, even after the check, so ButtSelfPW_Click acts on the
        ' name most recently chosen here.
        txtXuser.Text = CmbUser.Text
        ' Once checked, choosing another user shows that user for editing.
        If GrpUbox.Enabled Then Lod_User(CmbUser.Text) Else txtXpass.Focus()
    End Sub

    Private Sub lblUserList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUserList.Click
        ' Clicking the label reloads the user names from the database.
        Lod_Users()
    End Sub

    Private Sub CmbStaff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStaff.SelectedIndexChanged
        ' Keeps TxtEmpNo on the IDNO at the same index in lstEmpNo; that number is what Add_Params
        ' writes as MembID.
        lstEmpNo.SelectedIndex = CmbStaff.SelectedIndex
        TxtEmpNo.Text = lstEmpNo.Text
    End Sub

    ''' <summary>
    ''' Runs after each key, so the Add button follows the typed name; Contains is an exact,
    ''' case-sensitive match against the listed names.
    ''' </summary>
    Private Sub TxtUserName_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtUserName.KeyUp
        ' A name already in the list can only be updated, not added again.
        ButtAddNew.Enabled = Not CmbUser.Items.Contains(TxtUserName.Text)
    End Sub

    Private Sub TxtPassword_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtPassword.KeyPress, TxtRePw.KeyPress
        ' Drops the space key in both password boxes, so typed passwords contain no spaces.
        If e.KeyChar = " "c Then e.Handled = True
    End Sub

    Private Sub CmbUser_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles CmbUser.KeyDown, txtXuser.KeyDown
        ' Enter in the user list or txtXuser moves to the password box; it only moves focus and
        ' does not run the check.
        If e.KeyCode = Keys.Enter Then txtXpass.Focus()
    End Sub

    Private Sub txtXpass_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtXpass.KeyDown
        ' Enter moves focus to ButtCheck without clicking it.
        If e.KeyCode = Keys.Enter Then ButtCheck.Focus()
    End Sub

    Private Sub TxtUserName_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtUserName.KeyDown
        ' Enter steps through the edit fields in order: name, password, repeat, hint.
        If e.KeyCode = Keys.Enter Then TxtPassword.Focus()
    End Sub

    Private Sub TxtPassword_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then TxtRePw.Focus()
    End Sub

    Private Sub TxtRePw_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtRePw.KeyDown
        If e.KeyCode = Keys.Enter Then TxtPWHint.Focus()
    End Sub

    Private Sub TxtPWHint_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtPWHint.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The chain ends on Add when the typed name is new and on Update when it is already
            ' listed.
            If ButtAddNew.Enabled Then ButtAddNew.Focus() Else ButtUpdate.Focus()
        End If
    End Sub
End Class
