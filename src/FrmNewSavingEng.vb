''' <summary>
''' Opens new deposit (saving) accounts and lists existing ones, using one MySQL connection that
''' every query shares. Load fills the account-type, nominee-group and collector combos, each
''' alongside a hidden list whose items line up index for index; the selection handlers copy that
''' index across, so the numeric codes are read from the lists' Text. Typing a member number shows
''' that member's details, Enter loads that member's account of the chosen type, and Add inserts a
''' row into infodeposit after a Yes/No prompt. List loads a grid layout, sizes it from a row count
''' and fills it, and Print and Export then act on that grid. The default date, the entry user and
''' the export name come from fixed cells of MuliFormNep.MainGrid.
''' </summary>
Public Class FrmNewSavingEng
    ''' <summary>
    ''' Opened once in the Load handler and used by every method; each reader is closed before its
    ''' method returns, so the next query can run on the same connection.
    ''' </summary>
    Dim BimConn As MySqlConnector.MySqlConnection
    ''' <summary>
    ''' Reused by Sho_Saving_List, ButtList_Click, Def_Int_Ret and Get_Dep_Acc; the other methods
    ''' declare a local command instead.
    ''' </summary>
    Dim BimCmd As MySqlConnector.MySqlCommand
    Dim BimReader As MySqlConnector.MySqlDataReader

    Private Sub FrmNewSaving_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnector.MySqlConnection
        BimConn.ConnectionString = My.Forms.MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' When the connection fails to open, the lists stay empty and the default date and
            ' combo indexes are never set.
            Exit Sub
        End Try

        ' These run before any selection is made, so the combos and their parallel lists are
        ' filled by the time the user picks from them.
        Load_subledgers()
        Lod_Colectr()

        ' The default open date is read from cell (30, 2) of MuliFormNep.MainGrid.
        TxtAccDate.Text = My.Forms.MuliFormNep.MainGrid.Cell(30, 2).Text

        ' These combos are not filled in this code, so index 0 needs items that already exist on
        ' the controls, or the line throws.
        CmbSMS.SelectedIndex = 0
        CmbAccStat.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Adds each row to three controls at the same index: a row with TitleText T and TitleNo n adds
    ''' "T n" to CmbAccType, n to LstAccType and T to CmbNomini. The handlers below depend on that
    ''' shared index.
    ''' </summary>
    Sub Load_subledgers()
        Dim BimCmd = New MySqlConnector.MySqlCommand("SELECT TitleText, TitleNo, DefIntPct, Defminbal FROM subledgers WHERE (TitleNo > 30 AND TitleNo < 31) ORDER BY TitleNo", BimConn)
        Dim BimReader As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader

        While BimReader.Read = True
            CmbAccType.Items.Add(BimReader(0) & " " & BimReader(1))
            LstAccType.Items.Add(BimReader(1))
            CmbNomini.Items.Add(BimReader(0))
        End While
        BimReader.Close()
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccType.SelectedIndexChanged
        ' Keeps LstAccType in step, so its Text gives the TitleNo used by Def_Int_Ret, Get_Dep_Acc
        ' and Add_DepAcc. Setting CmbNomini's index also fires its handler, which fills TxtNomGrp.
        LstAccType.SelectedIndex = CmbAccType.SelectedIndex
        CmbNomini.SelectedIndex = CmbAccType.SelectedIndex

        ' Runs after the list is synced; run earlier, it would read the previously selected type.
        Def_Int_Ret()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in TxtMembIDNo. Val takes the leading number, so "12a" queries
    ''' member 12 and an empty box queries 0. A match also copies the member and account numbers
    ''' into the nominee fields, and any error is ignored.
    ''' </summary>
    Sub Fnd_Memb_Detail()
        Try
            LstDetail.Items.Clear()
            Dim BimCmd = New MySqlConnector.MySqlCommand("Select MemName, MemFather, MemVDCMP, MemWardNo, MemTole From infomember Where MembIDNO = " & Val(TxtMembIDNo.Text) & "", BimConn)
            Dim BimReader As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader
            If BimReader.Read Then
                LstDetail.Items.Add("Name:- " & BimReader(0))
                LstDetail.Items.Add("Father:- " & BimReader(1))
                LstDetail.Items.Add("" & BimReader(2) & " " & BimReader(3) & ", " & BimReader(4) & "")

                TxtNomMID.Text = TxtMembIDNo.Text
                TxtNomID.Text = TxtIDNO.Text
            Else
            End If

            BimReader.Close()

            ' Clears a found or not-found message left by Get_Dep_Acc once the member number is
            ' edited.
            LblInfoz.Text = ""

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TxtMembIDNo_TextChanged(sender As Object, e As EventArgs) Handles TxtMembIDNo.TextChanged
        Fnd_Memb_Detail()
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub CmbNomini_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbNomini.SelectedIndexChanged
        Try
            ' Uses the same index in LstAccType to put the TitleNo into TxtNomGrp. An index of -1
            ' throws, is caught, and leaves the box unchanged.
            TxtNomGrp.Text = LstAccType.Items(CmbNomini.SelectedIndex)
        Catch ex As Exception

        End Try
    End Sub

    Sub Lod_Colectr()
        ' Lists only staff who are also members, sorted by name, with each staff IDNO in LstColl
        ' at the index its name has in CmbColl.
        Dim BimCmd = New MySqlConnector.MySqlCommand("SELECT infomember.MemName, infostaff.IDNO from infomember, infostaff Where infostaff.MembIDNO = infomember.MembIDNO Order by infomember.MemName", BimConn)
        Dim BimReader As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader
        While BimReader.Read = True
            CmbColl.Items.Add(BimReader(0))
            LstColl.Items.Add(BimReader(1))
        End While
        BimReader.Close()

    End Sub

    Sub Add_DepAcc()
        Try
            ' Numbers go into the text through Val, so an empty box stores 0. Free text and the
            ' text dates go in as parameters. Each date is stored twice: as typed and through
            ' DateSN. AccountNat is always '-' and StatCode always 0.
            Dim MyQuery As String = "INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, Gname, GRelation, NomiName, NomiRelation, IntRate, AccountNat, minbal, ComitRs, ReturnDate, " &
                "DateSN, IntGrpCode, IntMembID, IntAccount, StaffCode, SMSCode, StatCode, AccDate, AccDateSN, EntryBy) " &
                "VALUES (" & Val(TxtMembIDNo.Text) & ", " & Val(LstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @Gname, @GRelation, @NomiName, @NomiRelation, " & Val(TxtIntRate.Text) & ", " &
                "'-', " & Val(Txtminbal.Text) & ", " & Val(TxtCommit.Text) & ", @ReturnDate, " & DateSN(TxtRetDate.Text) & ", " & Val(TxtNomGrp.Text) & ", " & Val(TxtNomMID.Text) & ", " & Val(TxtNomID.Text) & ", " &
                "" & Val(LstColl.Text) & ", " & CmbSMS.SelectedIndex & ", 0, @AccDate, " & DateSN(TxtAccDate.Text) & ", @EntryBy)"

            Dim Com As New MySqlConnector.MySqlCommand(MyQuery, BimConn)
            Com.Parameters.AddWithValue("@Gname", TxtGname.Text)
            Com.Parameters.AddWithValue("@GRelation", TxtGrel.Text)
            Com.Parameters.AddWithValue("@NomiName", TxtNomName.Text)
            Com.Parameters.AddWithValue("@NomiRelation", TxtNomRel.Text)
            Com.Parameters.AddWithValue("@ReturnDate", TxtRetDate.Text)
            Com.Parameters.AddWithValue("@AccDate", TxtAccDate.Text)
            ' The entry user is read from cell (20, 2) of the main form's grid.
            Com.Parameters.AddWithValue("@EntryBy", My.Forms.MuliFormNep.MainGrid.Cell(20, 2).Text)
            Com.ExecuteNonQuery()
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Dim MsgAddQ As String = "Are you sure to create new saving account?"
    Dim MsgAddA As String = "New saving account has been created."
    Dim MsgNotF As String = "Sorry! this account does not exist."
    Dim MsgFnd As String = "This account is already exist."

    Private Sub ButtAddNew_Click(sender As Object, e As EventArgs) Handles ButtAddNew.Click
        Dim TheMsg As Integer

        TheMsg = MsgBox(MsgAddQ, MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
        ' 6 is the Yes result of MsgBox; any other answer does nothing.
        If TheMsg = 6 Then
            Add_DepAcc()
        End If
    End Sub

    ''' <summary>
    ''' Fills BimGrid starting at row 6, with column 1 holding a running number (row 6 shows 1).
    ''' ButtList_Click must size the grid first. Deposits with no matching member are left out by
    ''' the join.
    ''' </summary>
    Sub Sho_Saving_List()
        Try
            With BimGrid
                BimCmd = New MySqlConnector.MySqlCommand("Select infodeposit.MembIDNO, infodeposit.AccGroup, infodeposit.IDNO, infomember.MemName, infomember.MemVDCMP, infomember.MemWardNo, infomember.MemTole, infomember.MemDistrict, infodeposit.NomiName, infodeposit.NomiRelation, infodeposit.Gname, infodeposit.GRelation, infodeposit.IntRate, infodeposit.AccountNat, infodeposit.minbal, infodeposit.ReturnDate, infodeposit.DateSN, infodeposit.IntMembID, infodeposit.IntGrpCode, infodeposit.IntAccount, infodeposit.StaffCode, infodeposit.SMSCode, infodeposit.StatCode, infodeposit.AccDate From infodeposit, infomember Where infomember.MembIDNO = infodeposit.MembIDNO Order By infodeposit.IDNO", BimConn)
                Dim BimReader As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader
                Dim Rowz As Long = 6
                While BimReader.Read = True
                    .Cell(Rowz, 1).Text = Rowz - 5
                    .Cell(Rowz, 2).Text = BimReader(0)
                    .Cell(Rowz, 3).Text = BimReader(1)
                    .Cell(Rowz, 4).Text = BimReader(2)
                    .Cell(Rowz, 5).Text = BimReader(3)
                    ' Four address fields share column 6, so from column 7 on each column c shows
                    ' field c+1; column 22 gets field 23, AccDate.
                    .Cell(Rowz, 6).Text = BimReader(4) & ", " & BimReader(5) & ", " & BimReader(6) & ", " & BimReader(7)
                    .Cell(Rowz, 7).Text = BimReader(8)
                    .Cell(Rowz, 8).Text = BimReader(9)
                    .Cell(Rowz, 9).Text = BimReader(10)
                    .Cell(Rowz, 10).Text = BimReader(11)
                    .Cell(Rowz, 11).Text = BimReader(12)
                    .Cell(Rowz, 12).Text = BimReader(13)
                    .Cell(Rowz, 13).Text = BimReader(14)
                    .Cell(Rowz, 14).Text = BimReader(15)
                    .Cell(Rowz, 15).Text = BimReader(16)
                    .Cell(Rowz, 16).Text = BimReader(17)
                    .Cell(Rowz, 17).Text = BimReader(18)
                    .Cell(Rowz, 18).Text = BimReader(19)
                    .Cell(Rowz, 19).Text = BimReader(20)
                    .Cell(Rowz, 20).Text = BimReader(21)
                    .Cell(Rowz, 21).Text = BimReader(22)
                    .Cell(Rowz, 22).Text = BimReader(23)
                    Rowz += 1
                End While
                BimReader.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtList_Click(sender As Object, e As EventArgs) Handles ButtList.Click
        With BimGrid
            ' The layout file replaces the grid's content before the rows are counted and filled.
            .OpenFile(Application.StartupPath & "\ReportEn\DepAccList.flx")
            BimCmd = New MySqlConnector.MySqlCommand("Select Count(*) From infodeposit", BimConn)
            Dim Reader As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader
            If Reader.Read Then
                ' With 10 deposits the grid gets 18 rows, while data fills rows 6 to 15. The count
                ' includes deposits that the join in Sho_Saving_List may skip.
                .Rows = Reader(0) + 8
            End If
            Reader.Close()
        End With

        Sho_Saving_List()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub CmbColl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColl.SelectedIndexChanged
        Try
            LstColl.SelectedIndex = CmbColl.SelectedIndex
        Catch ex As Exception

        End Try
    End Sub

    Sub Def_Int_Ret()
        ' Fetches the default interest rate and minimum balance for the selected type; if no row
        ' matches, both boxes keep their current values.
        BimCmd = New MySqlConnector.MySqlCommand("Select DefIntPct, Defminbal From subledgers Where TitleNo = " & Val(LstAccType.Text) & "", BimConn)
        Dim i As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader
        If i.Read Then
            TxtIntRate.Text = i(0)
            Txtminbal.Text = i(1)
        End If

        i.Close()
    End Sub

    Private Sub TxtIDNO_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyUp
        ' KeyUp fires after the key changes the text, so TxtNomID gets the value including
        ' this keystroke.
        TxtNomID.Text = TxtIDNO.Text
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        With My.Forms.MuliFormNep.SVDlg
            ' The suggested file name comes from cell (40, 2) of the main grid; a cancelled dialog
            ' or an empty name exports nothing.
            .FileName = My.Forms.MuliFormNep.MainGrid.Cell(40, 2).Text
            If .ShowDialog() = DialogResult.OK AndAlso Not .FileName = "" Then
                ' ".xls" is appended unless the chosen name already ends in it.
                BimGrid.ExportToExcel(Xls_Name(.FileName), False, False)
                MsgBox("Report has been exported successfully." & vbNewLine & .FileName)
            End If
        End With
    End Sub

    Private Sub TxtMembIDNo_DoubleClick(sender As Object, e As EventArgs) Handles TxtMembIDNo.DoubleClick
        ' Shows the main form's GrpNameList panel, records this form's Name in its TxtFrm, and
        ' focuses CmbNameFind.
        With My.Forms.MuliFormNep
            .GrpNameList.Visible = True
            .TxtFrm.Text = Me.Name
            .CmbNameFind.Focus()
        End With
    End Sub

    Sub Get_Dep_Acc()
        ' Matches on both member number and account type, so a member has at most one account per
        ' type that this form can load.
        BimCmd = New MySqlConnector.MySqlCommand("Select IDNO, Gname, GRelation, NomiName, NomiRelation, IntRate, AccountNat, minbal, ComitRs, ReturnDate, IntGrpCode, IntMembID, IntAccount, StaffCode, SMSCode, StatCode, ActvDate, AccDate From infodeposit Where " &
                                                         "(MembIDNO = " & Val(TxtMembIDNo.Text) & ") AND (AccGroup = " & Val(LstAccType.Text) & ")", BimConn)
        Dim i As MySqlConnector.MySqlDataReader = BimCmd.ExecuteReader
        If i.Read Then
            ' From here on, a failing assignment, such as a null column, is skipped and the next
            ' one still runs, up to and including i.Close.
            On Error Resume Next
            TxtIDNO.Text = i(0)
            TxtGname.Text = i(1)
            TxtGrel.Text = i(2)
            TxtNomName.Text = i(3)
            TxtNomRel.Text = i(4)

            TxtIntRate.Text = i(5)
            Txtminbal.Text = i(7)
            TxtCommit.Text = i(8)
            TxtRetDate.Text = i(9)
            ' FindString matches by prefix, so a code of 3 selects the first item that begins with
            ' "3"; if nothing matches, it returns -1 and clears the selection.
            CmbNomini.SelectedIndex = LstAccType.FindString(i(10))
            TxtNomMID.Text = i(11)
            TxtNomID.Text = i(12)
            CmbColl.SelectedIndex = LstColl.FindStringExact(i(13))

            ' The stored codes are used directly as combo indexes, the same indexes Add_DepAcc
            ' saved.
            CmbSMS.SelectedIndex = i(14)
            CmbAccStat.SelectedIndex = i(15)
            TxtPasDate.Text = i(16)
            TxtAccDate.Text = i(17)

            LblInfoz.Text = MsgFnd

        Else
            ' Moves focus to the account number box, ready for entering a new account.
            LblInfoz.Text = MsgNotF
            TxtIDNO.Focus()
        End If
        i.Close()
    End Sub

    Private Sub TxtMembIDNo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembIDNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter loads the stored account; member details were already shown by the TextChanged
            ' handler.
            Get_Dep_Acc()
        End If
    End Sub

    Private Sub CmbAccType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccType.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Moves on to the member box, where a second Enter runs Get_Dep_Acc for the chosen
            ' type.
            TxtMembIDNo.Focus()
        End If
    End Sub
End Class
