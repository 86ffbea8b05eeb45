Imports MySqlConnector

Partial Public Class FrmNewMilk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loading stops at the first failure: the error is shown in a message box and the remaining
    ''' defaults are left unset. The connection must be opened before Get_MilkType runs, because
    ''' that method only reopens the connection when it finds it closed.
    ''' </summary>
    Private Sub FrmNewMilk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            ' Ordering by DipoID keeps LstCollCenter (ids) and CmbCollCenter (names) on the same
            ' indices. Get_MilkAcc turns a stored id into a combo position with FindStringExact,
            ' and Save_MilkAcc turns a combo position back into an id through this pairing.
            BimCmd = New MySqlCommand("SELECT DipoID, DipoName FROM milkdipoz ORDER BY DipoID", BimConn)
            BimReader = BimCmd.ExecuteReader
            While BimReader.Read
                LstCollCenter.Items.Add(BimReader(0).ToString)
                CmbCollCenter.Items.Add(BimReader(1).ToString)
            End While
            ' The reader must be closed before Get_MilkType issues another command, because the
            ' connection carries one open reader at a time.
            BimReader.Close()
            ' Branches are copied by position, so index i here is index i on the main form.
            ' Sho_Milk_List uses index + 1 as the branch code.
            For i As Integer = 0 To MuliFormNep.cmbBranch.Items.Count - 1
                cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items(i))
            Next
            cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
            ' If CmbProdType has no items, this throws and lands in the Catch, skipping the
            ' remaining setup.
            CmbProdType.SelectedIndex = 0
            ' Filling LstMilkId and CmbMilkType here lets Get_MilkAcc map a stored MilkType id to
            ' a combo position.
            Get_MilkType(0)
            TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            CmbSMS.SelectedIndex = 0
            CmbAccStat.SelectedIndex = 0
            ' Val gives 0 for empty or non-numeric cell text, which leaves the box unchecked. The
            ' number is taken as a CheckState, so 1 checks the box and 2 makes it indeterminate.
            ChkKlear.CheckState = CInt(Val(MuliFormNep.MainGrid.Cell(49, 8).Text))
            ' This raises CmbAccType_SelectedIndexChanged, which shows the list.
            CmbAccType.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FrmNewMilk_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' No other method closes BimConn; each of them reopens it on demand, so this is where the
        ' form releases it.
        BimConn.Close()
    End Sub

    ''' <summary>
    ''' milkId 0 reloads lstCurMilkTypes, LstMilkId and CmbMilkType in the same order; an id fills
    ''' the edit fields from that milkcategory row.
    ''' </summary>
    Sub Get_MilkType(ByVal milkId As Integer)
        ' Each database method checks the state first, so it works whether or not Load managed to
        ' open the connection.
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        If milkId = 0 Then
            ' Dropping the selection first lets its handler run before the lists are refilled.
            lstCurMilkTypes.SelectedIndex = -1
            ' The three lists are cleared together and refilled from one query, so index i means
            ' the same milk type in each of them.
            lstCurMilkTypes.Items.Clear() : LstMilkId.Items.Clear() : CmbMilkType.Items.Clear()
            BimCmd = New MySqlCommand("SELECT MilkId, MilkSource FROM milkcategory ORDER BY MilkId", BimConn)
            BimReader = BimCmd.ExecuteReader
            While BimReader.Read
                LstMilkId.Items.Add(BimReader(0).ToString)
                lstCurMilkTypes.Items.Add(BimReader(1).ToString)
                CmbMilkType.Items.Add(BimReader(1).ToString)
            End While
        Else
            ' Only the edit fields are touched here. The lists stay as they are, so the selection
            ' that triggered this call is kept.
            BimCmd = New MySqlCommand("SELECT MilkSource, MilkRate, Particularz, ProdType FROM milkcategory WHERE MilkId = @MilkId", BimConn)
            BimCmd.Parameters.AddWithValue("@MilkId", milkId)
            BimReader = BimCmd.ExecuteReader
            ' When no row matches, the edit fields keep whatever they held before.
            If BimReader.Read Then
                TxtMilkSource.Text = BimReader(0).ToString
                TxtMilkRate.Text = BimReader(1).ToString
                TxtMilkParticular.Text = BimReader(2).ToString
                ' ProdType holds the CmbProdType index that Insert_Update_Del_MilkType wrote, so
                ' Val turns it straight back into an index. A value past the combo's items throws
                ' to the caller.
                CmbProdType.SelectedIndex = Val(BimReader(3).ToString)
            End If
        End If
        BimReader.Close()
    End Sub

    ''' <summary>
    ''' The mode picks the statement. Any text other than "insert" or "update" deletes. All five
    ''' parameters are bound whatever the mode.
    ''' </summary>
    Sub Insert_Update_Del_MilkType(ByVal mode As String)
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim sql As String = "DELETE FROM milkcategory WHERE MilkId = @MilkId"
            If mode = "insert" Then
                sql = "INSERT INTO milkcategory (MilkSource, MilkRate, Particularz, ProdType) VALUES (@Source, @Rate, @Particular, @ProdType)"
            ElseIf mode = "update" Then
                sql = "UPDATE milkcategory SET MilkSource = @Source, MilkRate = @Rate, Particularz = @Particular, ProdType = @ProdType WHERE MilkId = @MilkId"
            End If
            Dim cmd As New MySqlCommand(sql, BimConn)
            ' LstMilkId.Text is the id of the selected type. With nothing selected, Val("") gives
            ' 0.
            cmd.Parameters.AddWithValue("@MilkId", Val(LstMilkId.Text))
            cmd.Parameters.AddWithValue("@Source", TxtMilkSource.Text)
            ' Val reads the leading number: "12.5abc" gives 12.5 and an empty box gives 0.
            cmd.Parameters.AddWithValue("@Rate", Val(TxtMilkRate.Text))
            cmd.Parameters.AddWithValue("@Particular", TxtMilkParticular.Text)
            ' The combo index itself is stored, and Get_MilkType reads it back as that same index.
            cmd.Parameters.AddWithValue("@ProdType", CmbProdType.SelectedIndex)
            cmd.ExecuteNonQuery()
            ' The logged text is the SQL with its @ placeholders, not the bound values.
            logmsg = cmd.CommandText
            Write_Logs(logmsg)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnAddNewMilk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddNewMilk.Click
        Insert_Update_Del_MilkType("insert")
        ' Clearing empties CmbMilkType, and the reload that follows refills all three lists,
        ' including the new type.
        Default_MilkType_fields()
        Get_MilkType(0)
    End Sub

    ''' <summary>
    ''' Fills LstDetail with four labelled lines for the member. Get_MilkAcc and ButtAddNew_Click
    ''' use a non-empty list as proof that the member exists.
    ''' </summary>
    Public Sub Fnd_Memb_Detail()
        Try
            LstDetail.Items.Clear()
            Dim cmd As New MySqlCommand("Select MemName, MemFather, MemVDCMP, MemWardNo, MemTole, MemMobile From infomember Where MembIDNO = @MembIDNO", BimConn)
            ' Val("12a") gives 12. Empty text gives 0, which normally matches no member and leaves
            ' the list empty.
            cmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
            Dim rdr As MySqlDataReader = cmd.ExecuteReader()
            If rdr.Read Then
                LstDetail.Items.Add("gfdM " & rdr(0).ToString)
                LstDetail.Items.Add("lktfM " & rdr(1).ToString)
                ' The address joins VDCMP, ward and tole as "VDCMP ward, tole", the same way
                ' Sho_Milk_List builds it.
                LstDetail.Items.Add("&]ufgfM " & rdr(2).ToString & " " & rdr(3).ToString & ", " & rdr(4).ToString)
                LstDetail.Items.Add("df]jfO{n gDj/M " & rdr(5).ToString)
            End If
            rdr.Close()
            ' Clears the found or not-found status left by the previous lookup.
            LblInfoz.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every keystroke, so the detail list follows the typed number. The account
    ''' itself is looked up only when Enter is pressed.
    ''' </summary>
    Private Sub TxtMembIDNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMembIDNo.TextChanged
        Fnd_Memb_Detail()
    End Sub

    Private Sub TxtMembIDNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembIDNo.KeyDown
        If e.KeyCode = Keys.Enter Then Get_MilkAcc(False)
    End Sub

    Private Sub TxtMembIDNo_DoubleClick(sender As Object, e As EventArgs) Handles TxtMembIDNo.DoubleClick
        With MuliFormNep
            .GrpNameList.Visible = True
            ' Passes this form's Name to the main form's TxtFrm before focusing its name search.
            .TxtFrm.Text = Name
            .CmbNameFind.Focus()
        End With
    End Sub

    Private Sub TxtIDNO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtIDNO.TextChanged
        ' Any change to the account number drops the found account, so Update and Delete stay off
        ' until Get_MilkAcc finds one again.
        ButtUpdate.Enabled = False : ButtDelete.Enabled = False
    End Sub

    Private Sub TxtIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            Get_MilkAcc(True)
            TxtAccDate.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Finds the account of this type by its number (byIDNO) or by the member number. With none,
    ''' Add is offered only when the member exists; the account number defaults to the member's.
    ''' </summary>
    Public Sub Get_MilkAcc(ByVal byIDNO As Boolean)
        ' Both ids are bound, but the WHERE clause uses only the one byIDNO picks. When several
        ' rows match, the one with the lowest StatCode fills the form.
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim cmd As New MySqlCommand("Select MembIDNO, IDNO, AccDate, MilkType, FatRate, SnfRate, TsRate, TranRate, ChilRate, CommitLtr, SmsCode, SmsUpTo, StatCode, ActvDate, CollCode, BrCode From infomilk Where " &
                                    If(byIDNO, "IDNO = @IDNO", "MembIDNO = @MembIDNO") & " And AccType = @AccType Order By StatCode", BimConn)
        cmd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
        cmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
        cmd.Parameters.AddWithValue("@AccType", CmbAccType.SelectedIndex)
        Dim rdr As MySqlDataReader = cmd.ExecuteReader()
        If rdr.Read Then
            ' The 16 values are copied in SELECT order, indices 0 to 15.
            Dim r(15) As String
            For i As Integer = 0 To 15
                r(i) = rdr(i).ToString
            Next
            ' The reader is closed before any control is set. Setting TxtMembIDNo raises
            ' Fnd_Memb_Detail, which runs its own command on BimConn.
            rdr.Close()
            TxtMembIDNo.Text = r(0) : TxtIDNO.Text = r(1) : TxtAccDate.Text = r(2)
            ' MilkType is an id. Its position in LstMilkId is also its position in CmbMilkType;
            ' for example, id "3" at position 2 selects the third type. An id that isn't found
            ' gives -1 and clears the selection.
            CmbMilkType.SelectedIndex = LstMilkId.FindStringExact(r(3))
            TxtFatRate.Text = r(4) : TxtSnfRate.Text = r(5) : TxtTsRate.Text = r(6)
            TxtTpRate.Text = r(7) : TxtChRate.Text = r(8) : TxtCmmitQty.Text = r(9)
            ' SmsCode and StatCode are stored combo indices; an empty value becomes index 0.
            CmbSMS.SelectedIndex = Val(r(10)) : TxtSMSDate.Text = r(11)
            CmbAccStat.SelectedIndex = Val(r(12)) : TxtPasDate.Text = r(13)
            ' CollCode is a center id, mapped to its name through the LstCollCenter pairing built
            ' in Load.
            CmbCollCenter.SelectedIndex = LstCollCenter.FindStringExact(r(14))
            TxtBrCode.Text = r(15)
            ButtAddNew.Enabled = False
            ' This has to come after TxtIDNO is set above, because that box's TextChanged turns
            ' these buttons off.
            ButtUpdate.Enabled = True : ButtDelete.Enabled = True
            LblInfoz.Text = MsgFnd
            LblInfoz.ImageIndex = 2
        Else
            rdr.Close()
            ' A member-number search that finds no account proposes the member number as the
            ' account number; member 57 gets account 57.
            If Not byIDNO Then TxtIDNO.Text = TxtMembIDNo.Text
            ' LstDetail was filled when the member number was typed. An empty list means no such
            ' member, so Add stays off.
            ButtAddNew.Enabled = LstDetail.Items.Count > 0
            LblInfoz.Text = MsgNotF
            LblInfoz.ImageIndex = 3
            TxtIDNO.Focus()
        End If
    End Sub

    Private Sub ButtAddNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtAddNew.Click
        If LstDetail.Items.Count = 0 Then
            MsgBox("उक्त सदस्यता खाता भेटिएन ।")
        ElseIf Val(TxtIDNO.Text) <= 0 Then
            MsgBox("सदस्य खाता नम्वर वा खाता नम्वरमा शुन्य लेखिएको छ ।")
        ElseIf MsgBox(MsgAddQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Save_MilkAcc("insert")
            LblInfoz.Text = MsgAddA
            ButtAddNew.Enabled = False
            Sho_Milk_List()
        End If
    End Sub

    Private Sub ButtUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtUpdate.Click
        ' The update changes the row whose member number, account number and type match the
        ' current fields.
        If MsgBox(MsgUpdQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Save_MilkAcc("update")
            LblInfoz.Text = MsgUpdA
            ButtUpdate.Enabled = False
            Sho_Milk_List()
        End If
    End Sub

    Private Sub ButtDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtDelete.Click
        If MsgBox("तपाई यो खाता हटाउन चाहनुहुन्छ ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The delete removes only the row that matches member number, account number and type
            ' together.
            Save_MilkAcc("delete")
            LblInfoz.Text = "उक्त खाता हटाउने कार्य सम्पन्न भयो ।"
            ButtUpdate.Enabled = False : ButtDelete.Enabled = False
            Sho_Milk_List()
        End If
    End Sub

    ''' <summary>
    ''' Inserts, updates or deletes the infomilk row of this member, account number and type.
    ''' infomilk.RecordNo has no default, so an insert takes the next number.
    ''' </summary>
    Sub Save_MilkAcc(ByVal mode As String)
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim sql As String = "DELETE FROM infomilk WHERE MembIDNO = @MembIDNO AND IDNO = @IDNO AND AccType = @AccType"
            If mode = "insert" Then
                ' INSERT ... SELECT over an aggregate with no GROUP BY returns exactly one row,
                ' even on an empty table. IFNULL then makes the first RecordNo 1; with a current
                ' maximum of 41 the new row gets 42.
                sql = "INSERT INTO infomilk (MembIDNO, AccType, IDNO, AccDate, MilkType, FatRate, SnfRate, TsRate, ChilRate, TranRate, ActvDate, SmsCode, SmsUpTo, StatCode, CollCode, CommitLtr, EntryBy, BrCode, RecordNo) " &
                      "SELECT @MembIDNO, @AccType, @IDNO, @AccDate, @MilkType, @FatRate, @SnfRate, @TsRate, @ChilRate, @TranRate, @ActvDate, @SmsCode, @SmsUpTo, @StatCode, @CollCode, @CommitLtr, @User, @BrCode, IFNULL(MAX(RecordNo), 0) + 1 FROM infomilk"
            ElseIf mode = "update" Then
                sql = "UPDATE infomilk SET AccDate = @AccDate, MilkType = @MilkType, FatRate = @FatRate, SnfRate = @SnfRate, TsRate = @TsRate, ChilRate = @ChilRate, TranRate = @TranRate, ActvDate = @ActvDate, SmsCode = @SmsCode, SmsUpTo = @SmsUpTo, " &
                      "StatCode = @StatCode, CollCode = @CollCode, CommitLtr = @CommitLtr, ModiBy = @User, BrCode = @BrCode WHERE MembIDNO = @MembIDNO AND IDNO = @IDNO AND AccType = @AccType"
            End If
            Dim cmd As New MySqlCommand(sql, BimConn)
            With cmd.Parameters
                .AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
                .AddWithValue("@IDNO", Val(TxtIDNO.Text))
                .AddWithValue("@AccType", CmbAccType.SelectedIndex)
                .AddWithValue("@AccDate", TxtAccDate.Text)
                ' The combo position is mapped back to the milk-type id through LstMilkId; index 2
                ' holding "3" stores 3. No selection stores 0.
                .AddWithValue("@MilkType", If(CmbMilkType.SelectedIndex >= 0, Val(LstMilkId.Items(CmbMilkType.SelectedIndex)), 0))
                .AddWithValue("@FatRate", Val(TxtFatRate.Text))
                .AddWithValue("@SnfRate", Val(TxtSnfRate.Text))
                .AddWithValue("@TsRate", Val(TxtTsRate.Text))
                .AddWithValue("@ChilRate", Val(TxtChRate.Text))
                .AddWithValue("@TranRate", Val(TxtTpRate.Text))
                .AddWithValue("@ActvDate", TxtPasDate.Text)
                .AddWithValue("@SmsCode", CmbSMS.SelectedIndex)
                .AddWithValue("@SmsUpTo", TxtSMSDate.Text)
                .AddWithValue("@StatCode", CmbAccStat.SelectedIndex)
                ' The collection-center id is found the same way, through LstCollCenter, with 0
                ' when nothing is chosen.
                .AddWithValue("@CollCode", If(CmbCollCenter.SelectedIndex >= 0, Val(LstCollCenter.Items(CmbCollCenter.SelectedIndex)), 0))
                .AddWithValue("@CommitLtr", Val(TxtCmmitQty.Text))
                ' The same value goes to EntryBy on insert and to ModiBy on update.
                .AddWithValue("@User", MuliFormNep.MainGrid.Cell(20, 2).Text)
                .AddWithValue("@BrCode", Val(TxtBrCode.Text))
            End With
            cmd.ExecuteNonQuery()
            logmsg = cmd.CommandText
            Write_Logs(logmsg)
            ' This is reached only when the statement ran; an exception skips it.
            LblInfoz.ImageIndex = 4
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the accounts of the chosen type (and branch) from grid row 2; row 1 holds the captions.
    ''' </summary>
    Public Sub Sho_Milk_List()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim caps() As String = {"क्र.सं.", "सदस्य नं.", "खाता नं.", "नाम", "ठेगाना", "खाता खोलेको मिति", "दुग्ध प्रकार", "FAT दर", "SNF दर", "TS दर", "ढुवानी दर", "चिस्यान दर", "प्रतिवद्दता", "अवस्था"}
        With BimGrid
            ' Resetting to two rows drops every earlier data row before the captions are
            ' rewritten.
            .Rows = 2
            ' One extra column, because captions fill columns 1 to 14.
            .Cols = caps.Length + 1
            For c As Integer = 1 To caps.Length
                .Cell(1, c).Text = caps(c - 1)
            Next
            Dim cmd As New MySqlCommand("Select m.MembIDNO, m.IDNO, i.MemName, i.MemVDCMP, i.MemWardNo, i.MemTole, m.AccDate, m.MilkType, m.FatRate, m.SnfRate, m.TsRate, m.TranRate, m.ChilRate, m.CommitLtr, m.StatCode " &
                                        "From infomilk m, infomember i Where (i.MembIDNO = m.MembIDNO) And (m.AccType = @AccType)" &
                                        If(cmbBranch.SelectedIndex >= 0, " And (m.BrCode = @BrCode)", "") & " Order By m.IDNO", BimConn)
            cmd.Parameters.AddWithValue("@AccType", CmbAccType.SelectedIndex)
            cmd.Parameters.AddWithValue("@BrCode", cmbBranch.SelectedIndex + 1)
            Dim rdr As MySqlDataReader = cmd.ExecuteReader()
            ' r is the grid row. Data starts at row 2, whose serial number r - 1 shows as 1.
            Dim r As Integer = 2
            While rdr.Read
                ' The grid grows by one row before each record is written.
                .Rows = r + 1
                .Cell(r, 1).Text = r - 1
                .Cell(r, 2).Text = rdr(0).ToString
                .Cell(r, 3).Text = rdr(1).ToString
                .Cell(r, 4).Text = rdr(2).ToString
                .Cell(r, 5).Text = rdr(3).ToString & " " & rdr(4).ToString & ", " & rdr(5).ToString
                ' Reader columns 6 to 14 (AccDate through StatCode) land in grid columns of the
                ' same number. MilkType and StatCode appear as their stored codes.
                For c As Integer = 6 To 14
                    .Cell(r, c).Text = rdr(c).ToString
                Next
                r += 1
            End While
            rdr.Close()
            .Locked = True
        End With
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAccType.SelectedIndexChanged
        ' Clearing the member number empties LstDetail through Fnd_Memb_Detail. Clearing the
        ' account number disables Update and Delete, and then the list is rebuilt for the new
        ' type.
        TxtMembIDNo.Clear()
        TxtIDNO.Clear()
        Sho_Milk_List()
    End Sub

    Private Sub CmbAccType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccType.KeyDown
        If e.KeyCode = Keys.Enter Then TxtMembIDNo.Focus()
    End Sub

    Private Sub TxtAccDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAccDate.KeyDown
        If e.KeyCode = Keys.Enter Then TxtPasDate.Focus()
    End Sub

    Private Sub TxtPasDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPasDate.KeyDown
        If e.KeyCode = Keys.Enter Then TxtSMSDate.Focus()
    End Sub

    Private Sub ButtSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSearch.Click
        Sho_Milk_List()
    End Sub

    Private Sub BimGrid_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles BimGrid.Click
        ' Rows below 2 hold the captions, so clicks on them are ignored.
        If BimGrid.ActiveCell.Row < 2 Then Exit Sub
        ' The member number is set first so TextChanged fills LstDetail; the lookup itself then
        ' goes by account number.
        TxtMembIDNo.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 2).Text
        TxtIDNO.Text = BimGrid.Cell(BimGrid.ActiveCell.Row, 3).Text
        Get_MilkAcc(True)
    End Sub

    Private Sub BimGrid_SelChange(ByVal Sender As Object, ByVal e As FlexCell.Grid.SelChangeEventArgs) Handles BimGrid.SelChange
        With BimGrid
            ' The count is last row minus first row plus one; rows 4 to 6 give 3.
            MuliFormNep.LblJodJamma.Text = (.Selection.LastRow - .Selection.FirstRow) + 1 & " लाईनहरु छनौट गरिएको छ ।"
        End With
    End Sub

    Private Sub CmbOrder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbOrder.SelectedIndexChanged
        With BimGrid
            ' The sort covers data rows and columns from 2 on, keyed on the active column. Column
            ' 1 is left alone, so the serial numbers stay 1, 2, 3 in grid order.
            .Range(2, 2, .Rows - 1, .Cols - 1).Sort(.ActiveCell.Col, CType(2, FlexCell.SortTypeEnum), CType(CmbOrder.SelectedIndex, FlexCell.SortEnum))
        End With
    End Sub

    Private Sub cmbBranch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBranch.SelectedIndexChanged
        ' With no account type chosen, nothing is listed. This holds during Load until CmbAccType
        ' is set at its end.
        If CmbAccType.SelectedIndex >= 0 Then Sho_Milk_List()
    End Sub

    Private Sub lblBranch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBranch.Click
        cmbBranch.Enabled = True
        ' An index of -1 removes the branch filter. Setting it raises the changed handler, which
        ' relists every branch.
        cmbBranch.SelectedIndex = -1
    End Sub

    Private Sub TabShare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabShare.Click
        ' Printing and exporting are allowed only while TabSaving is the selected tab.
        ButtPrint.Enabled = TabShare.SelectedTab Is TabSaving
        ButtExport.Enabled = ButtPrint.Enabled
    End Sub

    Private Sub ButtPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ChkKlear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkKlear.CheckedChanged
        ' Writes the state back, as 0, 1 or 2, to the same main-grid cell that Load read it from.
        MuliFormNep.MainGrid.Cell(49, 8).Text = ChkKlear.CheckState
    End Sub

    Private Sub ChkDouble_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDouble.CheckedChanged
        If ChkDouble.Checked Then
            ' The message only informs the user; ticking the box does nothing else here.
            MsgBox("यदि एउटै व्यक्तिको दुईवटा खाता भएको अवस्था छ र दुवै खातालाई एउटैमा मर्ज गर्नु छ भने यो सुविधा प्रयोग गरिन्छ ।" & vbNewLine & "तपाई यो सुविधा प्रयोग गरी खाता एकिकृत गर्न चाहनुहुन्छ ?" & vbNewLine & "हो भने यसमा टिक लगाई सम्वन्धित खाता नम्वरमा क्लिक गरी सच्याउने बटनमा क्लिक गर्नुहोस ।")
        End If
    End Sub

    Private Sub MemPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemPhoto.Click
        Try
            ' The error image goes in first, so a failed load never leaves the previous member's
            ' photo on screen.
            MemPhoto.Image = MemPhoto.ErrorImage
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim cmd As New MySqlCommand("Select PhotoIMG from infophoto where MembIDNO = @MembIDNO", BimConn)
            cmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
            ' With no row, ExecuteScalar returns Nothing and the MemoryStream constructor throws,
            ' so the message below is shown.
            Dim photobyte() As Byte = cmd.ExecuteScalar()
            MemPhoto.Image = Image.FromStream(New System.IO.MemoryStream(photobyte))
        Catch ex As Exception
            MsgBox("यो सदस्यको फोटो अपलोड गरिएको छैन।")
        End Try
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        ' Opens the calendar as a child of the main form, seeded with the account date and code
        ' 41.
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtAccDate.Text
        FrmNepCal.LblCode.Text = 41
        FrmNepCal.Show()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        ' Same as for the account date, but seeded with TxtPasDate and code 42.
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtPasDate.Text
        FrmNepCal.LblCode.Text = 42
        FrmNepCal.Show()
    End Sub

End Class
