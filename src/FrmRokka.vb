' Lets a user freeze and release member accounts by inserting rows into and deleting rows from the
' rokkalist table, and lists the current rokkalist rows with member names in a FlexCell grid. One
' MySQL connection, opened at load, is shared by every handler; each handler reopens it if it is
' closed, and it is closed when the form closes. To freeze an account, the filter combo loads
' account groups, a group choice loads the name list, and a name choice or an IDNO confirmed with
' Enter runs Accnt_Find, which fills the member ID and enables the freeze button. Clicking a grid
' row refills the same key fields for a release.
Imports MySqlConnector
Imports FlexCell
Imports System.IO

Public Class FrmRokka
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    ''' <summary>
    ''' Holds the SQL text of the last freeze or release for MoreJOBs.Write_Logs; a freeze stores
    ''' the delete and insert texts joined by a comma.
    ''' </summary>
    Dim logmsg As String

    ''' <summary>
    ''' Any failure while opening the connection or loading the layout is only shown in a message
    ''' box. The form stays open, and later handlers reopen the connection when it is Closed.
    ''' </summary>
    Private Sub FrmRokka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            Report_Design()
            ' Reads the sixth character of cell (22,2) in the main form's grid. Val gives 0 for a
            ' non-digit and for the empty string that Mid returns on shorter text, so "1" there
            ' enables release while "0", a letter or short text disables it.
            If Val(Mid(MuliFormNep.MainGrid.Cell(22, 2).Text, 6, 1)) = 0 Then
                ButtFukuwa.Enabled = False
            Else
                ButtFukuwa.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reopening the RokkaList.flx layout from ReportNp under the startup folder replaces the grid,
    ''' which discards any rows shown earlier. The layout's file name without extension, such as
    ''' "RokkaList", is stored in cell (40,2) of the main grid.
    ''' </summary>
    Private Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNp\RokkaList.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
        End With
    End Sub
    ''' <summary>
    ''' Data starts at row 3, so the layout's first two rows are kept. Columns follow the SELECT
    ''' order: date, member ID, group, IDNO, name, reason, entered by. Only rokkalist rows that have
    ''' a matching infomember row appear, sorted by date.
    ''' </summary>
    Public Sub Get_SuspAccount()
        Dim RecRow As Long = 3
        Dim SuspRdr As MySqlDataReader
        Try
            Report_Design()
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            With BimGrid
                BimCmd = New MySqlCommand("SELECT rokkalist.TheDate, rokkalist.MembIDNO, rokkalist.AccGroup, rokkalist.IDNO, infomember.memname, rokkalist.Reason, rokkalist.EntryBy FROM rokkalist, infomember where (infomember.membidno = rokkalist.membidno) order by thedate", BimConn)
                SuspRdr = BimCmd.ExecuteReader
                While SuspRdr.Read
                    .Cell(RecRow, 1).Text = SuspRdr(0).ToString
                    .Cell(RecRow, 2).Text = SuspRdr(1).ToString
                    .Cell(RecRow, 3).Text = SuspRdr(2).ToString
                    .Cell(RecRow, 4).Text = SuspRdr(3).ToString
                    .Cell(RecRow, 5).Text = SuspRdr(4).ToString
                    .Cell(RecRow, 6).Text = SuspRdr(5).ToString
                    .Cell(RecRow, 7).Text = SuspRdr(6).ToString
                    RecRow = RecRow + 1
                End While
                ' The reader must be closed before the shared connection runs another command,
                ' because MySqlConnector allows only one open reader per connection.
                SuspRdr.Close()
                ' RecRow ends one past the last filled row, so two records fill rows 3 and 4 and
                ' set Rows to 5.
                .Rows = RecRow
                .Locked = True
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Get_SuspAccount()
    End Sub

    Private Sub BtnDaily_Click(sender As Object, e As EventArgs) Handles ButtRokka.Click
        ' MsgBox returns 6 when the user answers Yes.
        Dim stp As Integer = MsgBox("तपाई यो खाता रोक्का गर्न चाहनुहुन्छ ?", MsgBoxStyle.YesNo)
        If stp = 6 Then
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Disabled at once, so another freeze needs another successful Accnt_Find.
            ButtRokka.Enabled = False
            ' Deleting first replaces any earlier freeze for the same member, group and IDNO key.
            ' Val turns empty or non-numeric text into 0.
            Dim DelCmd As New MySqlCommand("DELETE From rokkalist Where (MembIDNO = " & Val(TxtMembID.Text) & ") AND (AccGroup = " & Val(lstAccType.Text) & ") AND (IDNO = " & Val(TxtIDNO.Text) & ")", BimConn)
            DelCmd.ExecuteNonQuery()
            logmsg = DelCmd.CommandText
            Dim query As String = "INSERT INTO rokkalist (TheDate, MembIDNO, AccGroup, IDNO, Reason, EntryBy) VALUES (@TheDate, " & Val(TxtMembID.Text) & ", " & Val(lstAccType.Text) & ", " & Val(TxtIDNO.Text) & ", @Reason, @EntryBy)"
            Dim cmd As New MySqlCommand(query, BimConn)
            ' The date comes from cell (30,2) and the entering user from cell (20,2) of the main
            ' form's grid.
            cmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
            cmd.Parameters.AddWithValue("@Reason", TxtReson.Text)
            cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            cmd.ExecuteNonQuery()
            logmsg = logmsg + ", " & cmd.CommandText
            MoreJOBs.Write_Logs(logmsg)
            MsgBox("उक्त खाता रोक्का गर्ने कार्य सम्पन्न भयो ।")
        End If
    End Sub
    ''' <summary>
    ''' CmbAccType gets "text M number" entries, and lstAccType gets the bare number at the same
    ''' index. Selecting by index in one list therefore yields the group number in the other. Filter
    ''' index 0 picks the share range, and any other index picks the deposit range. Errors are
    ''' swallowed without a message.
    ''' </summary>
    Public Sub Lod_Sub_Ledgs() 'shr, dep here
        Dim qury As String
        Dim RecRdr As MySqlDataReader
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            CmbAccType.Items.Clear()
            lstAccType.Items.Clear()
            ButtRokka.Enabled = False
            If CmbFilter.SelectedIndex = 0 Then
                qury = "Select TitleText, TitleNo From subledgers Where TitleNo > 10 and TitleNo < 11 Order by TitleNo"
            Else
                qury = "Select TitleText, TitleNo From subledgers Where TitleNo > 30 and TitleNo < 31 Order by TitleNo"
            End If
            Dim BimCmd = New MySqlCommand(qury, BimConn)
            RecRdr = BimCmd.ExecuteReader
            Do While RecRdr.Read = True
                CmbAccType.Items.Add(RecRdr(0) & " M " & RecRdr(1))
                lstAccType.Items.Add(RecRdr(1))
            Loop
            RecRdr.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CmbFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbFilter.SelectedIndexChanged
        Lod_Sub_Ledgs()
    End Sub

    ''' <summary>
    ''' Looks in the share table when filter index 0 is selected, and in the deposit table
    ''' otherwise. The group number comes from lstAccType.Text, the entry kept aligned with
    ''' CmbAccType.
    ''' </summary>
    Public Sub Accnt_Find()
        Dim query As String
        Dim DR As MySqlDataReader
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            If CmbFilter.SelectedIndex = 0 Then
                query = "Select infoshare.membidno, infomember.memname from infoshare, infomember Where (infoshare.membidno = infomember.membidno) AND (infoshare.idno = " & Val(TxtIDNO.Text) & ") AND (infoshare.accgroup = " & Val(lstAccType.Text) & ")"
            Else
                query = "Select infodeposit.membidno, infomember.memname from infodeposit, infomember Where (infodeposit.membidno = infomember.membidno) AND (infodeposit.idno = " & Val(TxtIDNO.Text) & ") AND (infodeposit.accgroup = " & Val(lstAccType.Text) & ")"
            End If
            Dim Cmd = New MySqlCommand(query, BimConn)
            DR = Cmd.ExecuteReader
            ' Only the first matching row is used. With no match, freezing stays disabled until
            ' a lookup succeeds.
            If DR.Read Then
                CmbNameList.Text = DR(1).ToString
                TxtMembID.Text = DR(0).ToString
                ButtRokka.Enabled = True
            Else
                ButtRokka.Enabled = False
            End If
            DR.Close()
        Catch ex As Exception
            ButtRokka.Enabled = False
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccType.SelectedIndexChanged
        Try
            ' Keeps the parallel list on the same index. Resetting Tag to 0 makes the next click
            ' on the name list reload names for the new group.
            lstAccType.SelectedIndex = CmbAccType.SelectedIndex
            ButtRokka.Enabled = False
            CmbNameList.Tag = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtIDNO_TextChanged(sender As Object, e As EventArgs) Handles TxtIDNO.TextChanged
    End Sub

    Private Sub TxtIDNO_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtIDNO.KeyDown
        Try
            ' Lookup runs only on Enter with a positive IDNO; Val("abc") is 0, so non-numeric text
            ' is ignored.
            If e.KeyCode = Keys.Enter And Val(TxtIDNO.Text) > 0 Then
                Accnt_Find()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtMembID_TextChanged(sender As Object, e As EventArgs) Handles TxtMembID.TextChanged
    End Sub

    Private Sub TxtMembID_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMembID.KeyDown
        ' Any key press in the member ID box disables freezing. Only Accnt_Find enables it again,
        ' and that method overwrites the ID with the one it finds.
        ButtRokka.Enabled = False
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load
    End Sub

    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        With BimGrid
            ' Rows 1 and 2 belong to the layout, so clicks on them are ignored.
            If .ActiveCell.Row > 2 Then
                ' Columns 2, 3, 4 and 6 hold member ID, group, IDNO and reason, as written by
                ' Get_SuspAccount.
                TxtMembID.Text = .Cell(.ActiveCell.Row, 2).Text
                txtCode.Text = .Cell(.ActiveCell.Row, 3).Text
                ' Selects the same group in the lists that the release query reads.
                CmbAccType.SelectedIndex = lstAccType.FindStringExact(txtCode.Text)
                TxtIDNO.Text = .Cell(.ActiveCell.Row, 4).Text
                TxtReson.Text = .Cell(.ActiveCell.Row, 6).Text
            End If
        End With
    End Sub

    Private Sub ButtFukuwa_Click(sender As Object, e As EventArgs) Handles ButtFukuwa.Click
        Dim ansr As Integer
        Dim Query As String
        ansr = MsgBox("तपाई यो खाता फुकुवा गर्न चाहनुहुन्छ ?", MsgBoxStyle.YesNo)
        If ansr = 6 Then
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Removes the row for the member, group and IDNO key currently in the form, using the
            ' same key fields as the freeze.
            Query = "DELETE From rokkalist Where (MembIDNO = " & Val(TxtMembID.Text) & ") AND (AccGroup = " & Val(lstAccType.Text) & ") AND (IDNO = " & Val(TxtIDNO.Text) & ")"
            Dim bimcmd1 As New MySqlCommand(Query, BimConn)
            bimcmd1.ExecuteNonQuery()
            logmsg = bimcmd1.CommandText
            MoreJOBs.Write_Logs(logmsg)
            MsgBox("उक्त खाता फुकुवा गर्ने कार्य सम्पन्न भयो ।")
        End If
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub CmbNameList_Click(sender As Object, e As EventArgs) Handles CmbNameList.Click 'shr, dep here
        ' Tag works as a loaded flag: 0 means the list must be reloaded on this click. It becomes
        ' 1 afterward and returns to 0 when the group changes.
        If Val(CmbNameList.Tag) = 0 Then
            If CmbFilter.SelectedIndex = 0 Then
                Lod_ShrAcc()
            Else
                Lod_DepAcc()
            End If
        End If
        CmbNameList.Tag = 1
    End Sub
    ''' <summary>
    ''' Lists only deposit accounts of the selected group whose StatCode is 0, sorted by member
    ''' name. CmbNameList shows "name, IDNO", and LstAccNo holds the IDNO at the same index. Errors
    ''' leave the lists cleared or partly filled without a message.
    ''' </summary>
    Public Sub Lod_DepAcc()
        Dim qury As String
        Dim DR As MySqlDataReader
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            CmbNameList.Items.Clear()
            LstAccNo.Items.Clear()
            qury = "SELECT infomember.MemName, infodeposit.IDNO from infomember, infodeposit Where (infodeposit.MembIDNO = infomember.MembIDNO) AND (infodeposit.StatCode = 0) AND (infodeposit.AccGroup = " & Val(lstAccType.Text) & ") Order by infomember.MemName"
            Dim cmd = New MySqlCommand(qury, BimConn)
            DR = cmd.ExecuteReader
            While DR.Read
                CmbNameList.Items.Add(DR(0) & ", " & DR(1))
                LstAccNo.Items.Add(DR(1))
            End While
            DR.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This is the share-table counterpart of Lod_DepAcc and fills the same two parallel lists in
    ''' the same way.
    ''' </summary>
    Public Sub Lod_ShrAcc()
        Dim qury As String
        Dim DR As MySqlDataReader
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            CmbNameList.Items.Clear()
            LstAccNo.Items.Clear()
            qury = "SELECT infomember.MemName, infoshare.IDNO from infomember, infoshare Where (infoshare.MembIDNO = infomember.MembIDNO) AND (infoshare.StatCode = 0) AND (infoshare.AccGroup = " & Val(lstAccType.Text) & ") Order by infomember.MemName"
            Dim cmd = New MySqlCommand(qury, BimConn)
            DR = cmd.ExecuteReader
            While DR.Read
                CmbNameList.Items.Add(DR(0) & ", " & DR(1))
                LstAccNo.Items.Add(DR(1))
            End While
            DR.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CmbNameList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbNameList.SelectedIndexChanged
        Try
            ' Copies the IDNO at the same index in the parallel list. After the lists are cleared,
            ' SelectedIndex is -1, and the resulting exception is swallowed. Freezing stays
            ' disabled until Enter in the IDNO box runs the lookup.
            TxtIDNO.Text = LstAccNo.Items(CmbNameList.SelectedIndex)
            ButtRokka.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmRokka_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Closes the connection that all handlers share.
        BimConn.Close()
    End Sub
End Class
