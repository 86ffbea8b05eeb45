Imports FlexCell
Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmBasicSettNep
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnAutoCode As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds the TitleNo of each CmbAcType2 entry at the same index. Acc_Holder and BtnUpdAC read
    ''' the account group from its Text after CmbAcType2_SelectedIndexChanged syncs the selection.
    ''' </summary>
    Friend WithEvents LstAcType As System.Windows.Forms.ListBox
    Friend WithEvents txtEngName As System.Windows.Forms.TextBox
    Friend WithEvents txtEngAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TxtNAName As System.Windows.Forms.TextBox
    Friend WithEvents lblPictLoct As System.Windows.Forms.Label
    Friend WithEvents lblDBinfo As System.Windows.Forms.Label
    Friend WithEvents TxtRecMidNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtXMname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PnlUpdate As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BtnUpdate As Button
    Friend WithEvents ChkUpdMembAcc As CheckBox
    Friend WithEvents BtnJatiAdd As Button
    Friend WithEvents TxtJatiCode As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CmbRegdAct As ComboBox
    Friend WithEvents CmbLang As ComboBox
    Friend WithEvents TxtMinBal As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents ChkMinBal As CheckBox
    Friend WithEvents ChkIntRate As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents BtnTrnsColl As Button
    Friend WithEvents CmbCollTo As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents CmbCollFrom As ComboBox
    Friend WithEvents Label17 As Label
    ''' <summary>
    ''' LstCollFrom and LstCollTo hold the staff IDNO of each CmbCollFrom and CmbCollTo entry at the
    ''' same index. BtnTrnsColl reads the number from these lists instead of parsing the combo text.
    ''' </summary>
    Friend WithEvents LstCollTo As ListBox
    Friend WithEvents LstCollFrom As ListBox

    ''' <summary>
    ''' One connection, command and reader are shared by the whole form instance. A MySqlConnection
    ''' can have only one open data reader at a time, so BimReader must be closed before BimCmd runs
    ''' another query on BimConn. Any method that reuses these fields also replaces whatever another
    ''' method left in them.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader

    ''' <summary>
    ''' Dim at class level makes these fields private to the form. They keep their values between
    ''' calls for as long as this form instance lives, so a later action can see a value left by an
    ''' earlier one unless it resets it first.
    ''' </summary>
    Dim MsgLtb As String
    Dim Ledger As Boolean
    Dim logmsg As String

    ''' <summary>
    ''' Sub-ledger code ranges of the deposit, loan and share account types, and their account tables.
    ''' </summary>
    Private ReadOnly TypeRange() As String = {"TitleNo > 30 AND TitleNo < 31", "TitleNo > 110 AND TitleNo < 111", "TitleNo > 10 AND TitleNo < 11"}
    ''' <summary>
    ''' Both arrays are indexed by the SelectedIndex of CmbGroupz or CmbGrp2, so position 0, 1 and 2
    ''' must describe the same account kind in each. An index above 2 raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private ReadOnly InfoTable() As String = {"infodeposit", "infoloan", "infoshare"}

    ''' <summary>
    ''' Opens the form's single connection, which stays open until the Closed handler. Then it fills
    ''' the company fields, the auto-narration grid, the caste grid and the collector lists. Each
    ''' reader is closed before the next query starts. If companyinfo has no row, the company fields
    ''' keep their designer text.
    ''' </summary>
    Private Sub FrmBasicSettNep_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection(MuliFormNep.ConnStr)
        BimConn.Open()
        BimCmd = New MySqlCommand("SELECT * FROM companyinfo LIMIT 1", BimConn)
        BimReader = BimCmd.ExecuteReader()
        If BimReader.Read() Then
            TxtCName.Text = BimReader("CName").ToString
            TxtCAdd.Text = BimReader("CAdd").ToString
            txtEngName.Text = BimReader("EngName").ToString
            txtEngAdd.Text = BimReader("EngAdd").ToString
            TxtEstd.Text = BimReader("Estd").ToString
            TxtRegd.Text = BimReader("Regd").ToString
            TxtPan.Text = BimReader("Pan").ToString
            TxtPhone.Text = BimReader("Phone").ToString
            TxtFax.Text = BimReader("Fax").ToString
            TxtUrl.Text = BimReader("Url").ToString
            TxtEmail.Text = BimReader("Email").ToString
            TxtChkNo.Text = BimReader("ChkNo").ToString
            TxtLicDate.Text = BimReader("LicDate").ToString
            TxtFstDate.Text = BimReader("FstDate").ToString
            ' Val turns the stored text into a number that becomes the list position; for example
            ' "1" selects the second language. A value outside the CmbLang item range throws when
            ' it is assigned.
            CmbLang.SelectedIndex = Val(BimReader("ConvCode").ToString)
            CmbRegdAct.Text = BimReader("RegdAct").ToString
        End If
        BimReader.Close()
        ' The grid takes MainGrid's size so every saved RowNo and ColNo maps to the same cell in
        ' both grids. BtnAutoCode_Click writes back to MainGrid using the same coordinates.
        GrdBasSett.Rows = MuliFormNep.MainGrid.Rows
        GrdBasSett.Cols = MuliFormNep.MainGrid.Cols
        BimCmd = New MySqlCommand("SELECT RowNo, ColNo, NarratText FROM autonarration", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            GrdBasSett.Cell(Val(BimReader(0).ToString), Val(BimReader(1).ToString)).Text = BimReader(2).ToString
        End While
        BimReader.Close()
        Lod_Jati()
        ' Only staff with StatCode 0 are listed. The four lists are filled in the same loop and
        ' the same order, so one index refers to the same person everywhere. For example, the
        ' combo item "Ram -12_" sits beside "12" in the list.
        BimCmd = New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            CmbCollFrom.Items.Add(BimReader(0).ToString & " -" & BimReader(1).ToString & "_")
            LstCollFrom.Items.Add(BimReader(1).ToString)
            CmbCollTo.Items.Add(BimReader(0).ToString & " -" & BimReader(1).ToString & "_")
            LstCollTo.Items.Add(BimReader(1).ToString)
        End While
        BimReader.Close()
        ' Setting these indexes raises their SelectedIndexChanged handlers when the index changes.
        ' cmbBase is set before CmbGroupz so that, when CmbGroupz selects its first account type,
        ' CmbAccType_SelectedIndexChanged sees mode 0 and copies the current rate into TxtDefInt.
        cmbBase.SelectedIndex = 0
        CmbGroupz.SelectedIndex = 0
        CmbGrp2.SelectedIndex = 0
    End Sub

    Private Sub FrmBasicSettNep_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' Closes the connection opened in Load; later queries from this instance would fail.
        BimConn.Close()
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub BtnCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCompany.Click
        If MsgBox("तपाई संस्थाको विवरण सच्याउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' The statement has no WHERE clause, so every companyinfo row receives these values, while
        ' Load shows only the first row.
        BimCmd = New MySqlCommand("UPDATE companyinfo SET CName = @CName, CAdd = @CAdd, EngName = @EngName, EngAdd = @EngAdd, Estd = @Estd, Regd = @Regd, Pan = @Pan, Phone = @Phone, Fax = @Fax, Url = @Url, Email = @Email, ChkNo = @ChkNo, LicDate = @LicDate, FstDate = @FstDate, ConvCode = @ConvCode, RegdAct = @RegdAct", BimConn)
        With BimCmd.Parameters
            .AddWithValue("@CName", TxtCName.Text)
            .AddWithValue("@CAdd", TxtCAdd.Text)
            .AddWithValue("@EngName", txtEngName.Text)
            .AddWithValue("@EngAdd", txtEngAdd.Text)
            .AddWithValue("@Estd", TxtEstd.Text)
            .AddWithValue("@Regd", TxtRegd.Text)
            .AddWithValue("@Pan", TxtPan.Text)
            .AddWithValue("@Phone", TxtPhone.Text)
            .AddWithValue("@Fax", TxtFax.Text)
            .AddWithValue("@Url", TxtUrl.Text)
            .AddWithValue("@Email", TxtEmail.Text)
            ' Val keeps the leading number and yields 0 for text that does not start with a digit;
            ' for example "12ab" is stored as 12.
            .AddWithValue("@ChkNo", Val(TxtChkNo.Text))
            .AddWithValue("@LicDate", TxtLicDate.Text)
            .AddWithValue("@FstDate", TxtFstDate.Text)
            ' Math.Max stores 0 when no language is selected (index -1), so Load can later assign
            ' the value back to SelectedIndex.
            .AddWithValue("@ConvCode", Math.Max(0, CmbLang.SelectedIndex))
            .AddWithValue("@RegdAct", CmbRegdAct.Text)
        End With
        BimCmd.ExecuteNonQuery()
        logmsg = "Company info updated: " & TxtCName.Text
        MoreJOBs.Write_Logs(logmsg)
        ' Copies the new names into the main window's grid so they show there at once.
        MuliFormNep.MainGrid.Cell(3, 2).Text = TxtCName.Text
        MuliFormNep.MainGrid.Cell(4, 2).Text = TxtCAdd.Text
        MuliFormNep.MainGrid.Cell(3, 8).Text = txtEngName.Text
        lblInfoz.Text = "संस्थाको विवरण सच्याइयो ।"
    End Sub

    ''' <summary>
    ''' Saves every filled cell of GrdBasSett as the autonarration rows the main window copies into MainGrid.
    ''' </summary>
    Private Sub BtnAutoCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAutoCode.Click
        If MsgBox("तपाई स्वत कोड सेटीङ्ग सच्याउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' The table is emptied and rebuilt from the grid, so a cell cleared here loses its row.
        ' The DELETE and each INSERT run as separate statements without a transaction. An
        ' exception part way through leaves only the rows inserted before it.
        BimCmd = New MySqlCommand("DELETE FROM autonarration", BimConn)
        BimCmd.ExecuteNonQuery()
        BimCmd = New MySqlCommand("INSERT INTO autonarration (RowNo, ColNo, NarratText) VALUES (@RowNo, @ColNo, @NarratText)", BimConn)
        ' Both loops start at 1, so row 0 and column 0 are never saved.
        For r As Integer = 1 To GrdBasSett.Rows - 1
            For c As Integer = 1 To GrdBasSett.Cols - 1
                If GrdBasSett.Cell(r, c).Text <> "" Then
                    ' One command object is reused for every cell, so its parameters are cleared
                    ' before each insert. Otherwise AddWithValue would add duplicate names.
                    BimCmd.Parameters.Clear()
                    BimCmd.Parameters.AddWithValue("@RowNo", r)
                    BimCmd.Parameters.AddWithValue("@ColNo", c)
                    BimCmd.Parameters.AddWithValue("@NarratText", GrdBasSett.Cell(r, c).Text)
                    BimCmd.ExecuteNonQuery()
                    ' Only non-empty cells are copied, so a cell emptied here keeps its old text
                    ' in MainGrid.
                    MuliFormNep.MainGrid.Cell(r, c).Text = GrdBasSett.Cell(r, c).Text
                End If
            Next
        Next
        logmsg = "Auto code settings updated"
        MoreJOBs.Write_Logs(logmsg)
        lblInfoz.Text = "स्वत कोड सेटीङ्ग सच्याइयो ।"
    End Sub

    ''' <summary>
    ''' The caste list: the row of GridJati is the caste code, column 1 its name.
    ''' </summary>
    Sub Lod_Jati()
        ' Column 1 of every row is blanked first, so a name deleted from jatilist no longer shows
        ' after a reload.
        For r As Integer = 1 To GridJati.Rows - 1
            GridJati.Cell(r, 1).Text = ""
        Next
        BimCmd = New MySqlCommand("SELECT JatiCode, JatiName FROM jatilist ORDER BY JatiCode", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            ' A code is used directly as a row number, and codes at or beyond GridJati.Rows are
            ' skipped. For example, with 50 rows, code 60 is not shown and code 49 lands in the
            ' last row.
            If Val(BimReader(0).ToString) < GridJati.Rows Then GridJati.Cell(Val(BimReader(0).ToString), 1).Text = BimReader(1).ToString
        End While
        BimReader.Close()
        ' Both buttons stay disabled until a grid row is clicked, so an add or update always
        ' follows a fresh row choice.
        BtnJatiAdd.Enabled = False
        BtnJatiUpdate.Enabled = False
    End Sub

    Private Sub GridJati_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles GridJati.Click
        ' The clicked row number becomes the caste code. An empty name enables Add; an existing
        ' name enables Update. Clicking empty row 7 gives code 7 with Add enabled.
        TxtJatiCode.Text = GridJati.ActiveCell.Row
        TxtJatJati.Text = GridJati.Cell(GridJati.ActiveCell.Row, 1).Text
        BtnJatiAdd.Enabled = (TxtJatJati.Text = "")
        BtnJatiUpdate.Enabled = (TxtJatJati.Text <> "")
        TxtJatJati.Focus()
    End Sub

    Private Sub GridJati_Load(ByVal sender As Object, ByVal e As EventArgs) Handles GridJati.Load

    End Sub

    Private Sub BtnJatiAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJatiAdd.Click
        ' After the insert, Lod_Jati reloads the grid and disables both buttons again, so a second
        ' click needs another row selection.
        BimCmd = New MySqlCommand("INSERT INTO jatilist (JatiCode, JatiName) VALUES (@JatiCode, @JatiName)", BimConn)
        BimCmd.Parameters.AddWithValue("@JatiCode", Val(TxtJatiCode.Text))
        BimCmd.Parameters.AddWithValue("@JatiName", TxtJatJati.Text)
        BimCmd.ExecuteNonQuery()
        Lod_Jati()
    End Sub

    Private Sub BtnJatiUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJatiUpdate.Click
        BimCmd = New MySqlCommand("UPDATE jatilist SET JatiName = @JatiName WHERE JatiCode = @JatiCode", BimConn)
        BimCmd.Parameters.AddWithValue("@JatiCode", Val(TxtJatiCode.Text))
        BimCmd.Parameters.AddWithValue("@JatiName", TxtJatJati.Text)
        BimCmd.ExecuteNonQuery()
        Lod_Jati()
    End Sub

    Private Sub BtnTrnsColl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTrnsColl.Click
        ' Both collectors must be chosen. Or evaluates both sides, which is harmless here.
        If CmbCollFrom.SelectedIndex < 0 Or CmbCollTo.SelectedIndex < 0 Then Exit Sub
        If MsgBox("तपाई यस संकलकका सवै खाताहरु अर्को संकलकमा सार्न चाहनुहुन्छ ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' Selecting the same index in the parallel lists makes their Text the staff IDNO of each
        ' chosen entry.
        LstCollFrom.SelectedIndex = CmbCollFrom.SelectedIndex
        LstCollTo.SelectedIndex = CmbCollTo.SelectedIndex
        ' Two statements in one command move deposit and loan accounts only; infoshare is not
        ' touched. If From and To are the same person, the rows are rewritten with their current
        ' value.
        BimCmd = New MySqlCommand("UPDATE infodeposit SET StaffCode = @ToColl WHERE StaffCode = @FromColl; UPDATE infoloan SET StaffCode = @ToColl WHERE StaffCode = @FromColl", BimConn)
        BimCmd.Parameters.AddWithValue("@FromColl", Val(LstCollFrom.Text))
        BimCmd.Parameters.AddWithValue("@ToColl", Val(LstCollTo.Text))
        BimCmd.ExecuteNonQuery()
        logmsg = "Collector " & LstCollFrom.Text & " accounts moved to " & LstCollTo.Text
        MoreJOBs.Write_Logs(logmsg)
        lblInfoz.Text = "खाताहरु अर्को संकलकमा सारियो ।"
    End Sub

    Private Sub CmbGroupz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbGroupz.SelectedIndexChanged
        CmbAccType.Items.Clear() : LstAccType.Items.Clear() : lstDefInt.Items.Clear()
        ' TypeRange supplies a fixed string from the array, never user input, so concatenating it
        ' into the SQL only selects the range of the chosen kind.
        BimCmd = New MySqlCommand("SELECT TitleText, TitleNo, DefIntPct FROM subledgers WHERE " & TypeRange(CmbGroupz.SelectedIndex) & " ORDER BY TitleNo", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            ' Three lists are filled in step: the display text "TitleText M TitleNo", the TitleNo,
            ' and the default rate. A single index therefore identifies one account type in all
            ' three.
            CmbAccType.Items.Add(BimReader(0).ToString & " M " & BimReader(1).ToString)
            LstAccType.Items.Add(BimReader(1).ToString)
            lstDefInt.Items.Add(BimReader(2).ToString)
        End While
        BimReader.Close()
        ' The minimum balance option is offered only for index 0, the kind whose table is
        ' infodeposit. BtnUpdInt_Click writes MinBal to that table.
        ChkMinBal.Enabled = (CmbGroupz.SelectedIndex = 0)
        If CmbGroupz.SelectedIndex <> 0 Then ChkMinBal.Checked = False
        ' Items.Clear reset the index to -1, so selecting 0 raises CmbAccType_SelectedIndexChanged
        ' and syncs the other lists. With no types, LstAccType stays at -1 and BtnUpdInt_Click
        ' exits at its first check.
        If CmbAccType.Items.Count > 0 Then CmbAccType.SelectedIndex = 0
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAccType.SelectedIndexChanged
        ' Keeps the hidden TitleNo and rate lists on the chosen type. In mode 0 (set a new rate),
        ' TxtDefInt starts from the current rate; in add or subtract mode it is left for the
        ' user's amount.
        LstAccType.SelectedIndex = CmbAccType.SelectedIndex
        lstDefInt.SelectedIndex = CmbAccType.SelectedIndex
        lblJanakari.Text = "हालको व्याजदरः " & lstDefInt.Text & " %"
        If cmbBase.SelectedIndex = 0 Then TxtDefInt.Text = lstDefInt.Text
    End Sub

    Private Sub cmbBase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBase.SelectedIndexChanged
        ' Choose is 1-based, so index 0, 1 and 2 pick the labels for set, add and subtract.
        ' BtnUpdInt_Click maps the same indexes to its SQL fragments.
        LabNewRate.Text = Choose(cmbBase.SelectedIndex + 1, "नयाँ व्याज दरः", "थप गर्ने दरः", "घटाउने दरः")
        lblJanakari.Text = cmbBase.Text
        ' In add or subtract mode the box is emptied because the value entered there is a change
        ' amount, not a rate.
        TxtDefInt.Text = If(cmbBase.SelectedIndex = 0, lstDefInt.Text, "")
    End Sub

    Private Sub TxtDefInt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDefInt.TextChanged
        ' IsNumeric accepts text such as "1.5" and rejects "", so the update button cannot run
        ' with a blank amount.
        BtnUpdInt.Enabled = IsNumeric(TxtDefInt.Text)
    End Sub

    Private Sub TxtDefInt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtDefInt.KeyDown
        If e.KeyCode = Keys.Enter Then BtnUpdInt.Focus()
    End Sub

    ''' <summary>
    ''' Sets, raises or lowers (cmbBase) the rate of every account of the type and the type's default rate,
    ''' keeping the old and new default in historysubledg; deposits may also get a new minimum balance.
    ''' </summary>
    Private Sub BtnUpdInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdInt.Click
        If LstAccType.SelectedIndex < 0 Or cmbBase.SelectedIndex < 0 Then Exit Sub
        If Not ChkIntRate.Checked And Not ChkMinBal.Checked Then Exit Sub
        If MsgBox("तपाई यस प्रकारका सवै खाताको व्याजदर परिवर्तन गर्न चाहनुहुन्छ ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' This is the SQL fragment for the new rate. For example, in mode 2 with @Rate 0.5, an
        ' account at 9 gets 8.5; in mode 1 it gets 9.5; in mode 0 it gets 0.5.
        Dim NewRate As String = Choose(cmbBase.SelectedIndex + 1, "@Rate", "IntRate + @Rate", "IntRate - @Rate")
        Dim Qry As String = ""
        If ChkIntRate.Checked Then
            ' Replace turns the fragment into its DefIntPct form for the subledgers table. The
            ' history INSERT ... SELECT runs before the subledgers UPDATE, so PrvIntRate captures
            ' the old default and CurIntRate the computed new one. Swapping the two would record
            ' the new value as the previous one.
            Qry = "INSERT INTO historysubledg (PrvIntRate, CurIntRate, AccGroup, UpdDate, ModiBy, Remarks) SELECT DefIntPct, " & Replace(NewRate, "IntRate", "DefIntPct") & ", TitleNo, @TheDate, @User, @Remarks FROM subledgers WHERE TitleNo = @AccGroup; " &
                "UPDATE subledgers SET DefIntPct = " & Replace(NewRate, "IntRate", "DefIntPct") & " WHERE TitleNo = @AccGroup; " &
                "UPDATE " & InfoTable(CmbGroupz.SelectedIndex) & " SET IntRate = " & NewRate & " WHERE AccGroup = @AccGroup; "
        End If
        If ChkMinBal.Checked Then
            ' Appended after the rate statements, so both changes can run in one command. The
            ' account table is always infodeposit, which matches ChkMinBal being enabled only for
            ' that kind.
            Qry &= "UPDATE subledgers SET Defminbal = @MinBal WHERE TitleNo = @AccGroup; UPDATE infodeposit SET MinBal = @MinBal WHERE AccGroup = @AccGroup; "
        End If
        BimCmd = New MySqlCommand(Qry, BimConn)
        ' All parameters are added whatever statements Qry holds. Val makes an empty TxtMinBal 0,
        ' so a checked minimum balance with an empty box stores 0.
        BimCmd.Parameters.AddWithValue("@Rate", Val(TxtDefInt.Text))
        BimCmd.Parameters.AddWithValue("@MinBal", Val(TxtMinBal.Text))
        BimCmd.Parameters.AddWithValue("@AccGroup", Val(LstAccType.Text))
        ' The update date and user are the text of MainGrid cells (30, 2) and (20, 2) in the main
        ' window.
        BimCmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        BimCmd.Parameters.AddWithValue("@User", MuliFormNep.MainGrid.Cell(20, 2).Text)
        BimCmd.Parameters.AddWithValue("@Remarks", cmbBase.Text)
        BimCmd.ExecuteNonQuery()
        logmsg = "Interest rate of " & LstAccType.Text & ": " & cmbBase.Text & " " & TxtDefInt.Text
        MoreJOBs.Write_Logs(logmsg)
        ' Calling the group handler reloads the lists so lstDefInt shows the new default. It
        ' leaves index 0 selected, so the saved index is restored to re-select the same type and
        ' refresh the rate label.
        Dim Idx As Integer = CmbAccType.SelectedIndex
        CmbGroupz_SelectedIndexChanged(CmbGroupz, EventArgs.Empty)
        CmbAccType.SelectedIndex = Idx
        lblInfoz.Text = "व्याजदर परिवर्तन भयो ।"
    End Sub

    Private Sub CmbGrp2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbGrp2.SelectedIndexChanged
        ' Same loading as CmbGroupz_SelectedIndexChanged, but for the account-number change, where
        ' only the TitleNo is needed.
        CmbAcType2.Items.Clear() : LstAcType.Items.Clear()
        BimCmd = New MySqlCommand("SELECT TitleText, TitleNo FROM subledgers WHERE " & TypeRange(CmbGrp2.SelectedIndex) & " ORDER BY TitleNo", BimConn)
        BimReader = BimCmd.ExecuteReader()
        While BimReader.Read()
            CmbAcType2.Items.Add(BimReader(0).ToString & " M " & BimReader(1).ToString)
            LstAcType.Items.Add(BimReader(1).ToString)
        End While
        BimReader.Close()
        If CmbAcType2.Items.Count > 0 Then CmbAcType2.SelectedIndex = 0
    End Sub

    Private Sub CmbAcType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAcType2.SelectedIndexChanged
        LstAcType.SelectedIndex = CmbAcType2.SelectedIndex
        ' Emptying the account number raises TxtRecACno_TextChanged, which disables the update
        ' panel until a fresh lookup.
        TxtRecACno.Text = ""
    End Sub

    ''' <summary>
    ''' The holder of an account of the chosen group and type, or "" when there is none.
    ''' </summary>
    Private Function Acc_Holder(ByVal IDNO As String, ByRef MembIDNO As String) As String
        ' The table comes from CmbGrp2 and the type from LstAcType, so both must be selected
        ' first. A trailing space is appended, so a found account with a NULL or empty member name
        ' still returns " " and callers can test for "" to mean no account. MembIDNO is set only
        ' when a row is found. Val turns non-numeric input into 0.
        Acc_Holder = ""
        BimCmd = New MySqlCommand("SELECT a.MembIDNO, m.MemName FROM " & InfoTable(CmbGrp2.SelectedIndex) & " a LEFT JOIN infomember m ON m.MembIDNO = a.MembIDNO WHERE a.AccGroup = @AccGroup AND a.IDNO = @IDNO", BimConn)
        BimCmd.Parameters.AddWithValue("@AccGroup", Val(LstAcType.Text))
        BimCmd.Parameters.AddWithValue("@IDNO", Val(IDNO))
        BimReader = BimCmd.ExecuteReader()
        If BimReader.Read() Then
            MembIDNO = BimReader(0).ToString
            Acc_Holder = BimReader(1).ToString & " "
        End If
        BimReader.Close()
    End Function

    Private Sub TxtRecACno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtRecACno.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim MID As String = ""
        ' Enter starts a chain: account number, then new member number, then new account number.
        ' Each step enables the next. An empty result means no such account, so the panel stays
        ' disabled.
        TxtXname.Text = Acc_Holder(TxtRecACno.Text, MID)
        If TxtXname.Text = "" Then Exit Sub
        TxtRecMidNo.Text = MID
        TxtXMname.Text = TxtXname.Text
        PnlUpdate.Enabled = True
        ' The new member number is prefilled with the current holder, so a plain number change
        ' keeps the same member unless it is edited.
        TxtNewCIDno.Text = MID
        TxtNewCIDno.Focus()
    End Sub

    Private Sub TxtRecACno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRecACno.TextChanged
        ' Any edit invalidates the earlier lookup, so stale holder data cannot reach
        ' BtnUpdAC_Click.
        PnlUpdate.Enabled = False
        BtnUpdAC.Enabled = False
        TxtXname.Text = "" : TxtXMname.Text = "" : TxtRecMidNo.Text = ""
    End Sub

    Private Sub TxtNewCIDno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtNewCIDno.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        BimCmd = New MySqlCommand("SELECT MemName FROM infomember WHERE MembIDNO = @MembIDNO", BimConn)
        BimCmd.Parameters.AddWithValue("@MembIDNO", Val(TxtNewCIDno.Text))
        ' ExecuteScalar returns Nothing when no member matches, and concatenating with "" turns
        ' that into an empty name.
        TxtNName.Text = BimCmd.ExecuteScalar() & ""
        ' A member number nobody holds yet can be given to the member itself (ChkUpdMembAcc).
        ChkUpdMembAcc.Enabled = (TxtNName.Text = "")
        ' An existing member is never renumbered, so the option is cleared when the number is
        ' already taken.
        If TxtNName.Text <> "" Then ChkUpdMembAcc.Checked = False
        TxtNewIDNO.Focus()
    End Sub

    Private Sub TxtNewCIDno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNewCIDno.TextChanged
        TxtNName.Text = ""
        BtnUpdAC.Enabled = False
    End Sub

    Private Sub TxtNewIDNO_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtNewIDNO.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        ' An account that exists already takes the old one's transactions (merge).
        TxtNAName.Text = Acc_Holder(TxtNewIDNO.Text, "")
        ' The account number must be above 0, and the member must exist or be created by
        ' renumbering. For example, "abc" gives Val 0 and keeps the button disabled.
        BtnUpdAC.Enabled = (Val(TxtNewIDNO.Text) > 0) And (TxtNName.Text <> "" Or ChkUpdMembAcc.Checked)
        BtnUpdAC.Focus()
    End Sub

    Private Sub TxtNewIDNO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNewIDNO.TextChanged
        TxtNAName.Text = ""
        BtnUpdAC.Enabled = False
    End Sub

    Private Sub BtnUpdAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdAC.Click
        If MsgBox("तपाई यो खाता नम्वर परिवर्तन गर्न चाहनुहुन्छ ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim Qry As String = ""
        If ChkUpdMembAcc.Checked Then
            ' With renumbering checked, every row holding the old member number in these six
            ' tables moves to the new number before the account statements run.
            For Each Tbl As String In {"infomember", "infodeposit", "infoloan", "infoshare", "mainledger", "pastyear"}
                Qry &= "UPDATE " & Tbl & " SET MembIDNO = @NewMID WHERE MembIDNO = @OldMID; "
            Next
        End If
        ' If the target account exists, the old account row is deleted and the ledger rows below
        ' are moved onto the target. Otherwise the old row is renamed to the new number and
        ' member.
        If TxtNAName.Text <> "" Then
            Qry &= "DELETE FROM " & InfoTable(CmbGrp2.SelectedIndex) & " WHERE AccGroup = @AccGroup AND IDNO = @OldID; "
        Else
            Qry &= "UPDATE " & InfoTable(CmbGrp2.SelectedIndex) & " SET IDNO = @NewID, MembIDNO = @NewMID WHERE AccGroup = @AccGroup AND IDNO = @OldID; "
        End If
        ' Ledger and past-year rows always follow the account. For example, account 45 of member 7
        ' becomes account 50 of member 9 in both tables.
        Qry &= "UPDATE mainledger SET IDNO = @NewID, MembIDNO = @NewMID WHERE AccGroup = @AccGroup AND IDNO = @OldID; UPDATE pastyear SET IDNO = @NewID, MembIDNO = @NewMID WHERE AccGroup = @AccGroup AND IDNO = @OldID"
        BimCmd = New MySqlCommand(Qry, BimConn)
        BimCmd.Parameters.AddWithValue("@AccGroup", Val(LstAcType.Text))
        BimCmd.Parameters.AddWithValue("@OldID", Val(TxtRecACno.Text))
        BimCmd.Parameters.AddWithValue("@NewID", Val(TxtNewIDNO.Text))
        BimCmd.Parameters.AddWithValue("@OldMID", Val(TxtRecMidNo.Text))
        BimCmd.Parameters.AddWithValue("@NewMID", Val(TxtNewCIDno.Text))
        BimCmd.ExecuteNonQuery()
        logmsg = "Account " & LstAcType.Text & "/" & TxtRecACno.Text & " changed to " & TxtNewCIDno.Text & "/" & TxtNewIDNO.Text
        MoreJOBs.Write_Logs(logmsg)
        ' Clearing the old number raises TxtRecACno_TextChanged, which disables the panel and the
        ' button so the next change starts from a new lookup.
        TxtRecACno.Text = ""
        lblInfoz.Text = "खाता नम्वर परिवर्तन भयो ।"
    End Sub
End Class
