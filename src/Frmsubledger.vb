' Maintains the subledgers table from a single form. On load it opens one MySQL connection kept in
' BimConn, fills BimGrid from a report template plus the rows matching the main-ledger filter, and
' loads group titles into CmbType and LstGrp. Clicking or moving in the grid copies the current
' row into the edit controls through Lod_To_Modify, and setting the code box rebuilds the subtype
' list. Add, update and delete each ask for Yes/No confirmation, run one SQL command, write its
' text through MoreJOBs.Write_Logs and then reload the grid. With ChkAll checked the grid unlocks
' so titles can be edited in place and saved in bulk.
Imports System.Data
Imports System.IO
Imports FlexCell
Imports MySqlConnector
Public Class Frmsubledger
    ''' <summary>
    ''' Shared by every method here. It is opened in Load, reopened by any method that finds it
    ''' closed, and closed only when the form closes.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimReader As MySqlDataReader
    ''' <summary>
    ''' Confirmation prompts (the Q strings) and completion notices (the A strings) for add, update
    ''' and delete, shown by the matching handlers and data methods.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई साँच्चै नै यो नयाँ सहायक खाता थप गर्न चाहनुहुन्छ ?"
    Dim MsgAddA As String = "नयाँ सहायक खाता खोल्ने कार्य सम्पन्न भयो ।"
    Dim MsgUpdQ As String = "तपाई साँच्चै नै यो सहायक खाता सच्याउन चाहनुहुन्छ ?"
    Dim MsgUpdA As String = "उक्त सहायक खाता सच्याउने कार्य सम्पन्न भयो ।"
    Dim MsgDelQ As String = "तपाई यो सहायक खाता हटाउन चाहनुहुन्छ ?" & vbCrLf & _
        "याद गर्नुहोस! सहायक खाता हटाउने कार्य अत्यन्त जोखिमपूर्ण हुन्छ । यस अगाडी कुनै पनि वर्षमा यस कोडमा कुनै कारोवार भएको रहेछ भने उक्त हिसाव यस प्रणालीमा हेर्न मिल्दैन । यसकारण हटाउन पहिले यस सहायक खातामा कुनै कारोवार भएको छ वा छैन भन्ने एकिन गर्न सहायक खातामा जानुहोस र विगत वर्षहरुको समेत कारोवार छ छैन एकिन गर्नुहोस ।"
    Dim MsgDelA As String = "उक्त सहायक खाता हटाउने कार्य सम्पन्न भयो ।"
    Dim logmsg As String

    ''' <summary>
    ''' Reloading the template on every refresh resets BimGrid, so rows, values and red highlights
    ''' from the previous query are gone before new data is written. It also records the template's
    ''' file name in MuliFormNep.MainGrid cell (40,2) and copies that grid's cells (3,2) and (4,2)
    ''' into header cells (2,3) and (3,3).
    ''' </summary>
    Private Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNp\subledger.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
        End With
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExport.Click
        MoreJOBs.Excel_Dump(BimGrid)
    End Sub

    Private Sub Frmsubledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = (MuliFormNep.ConnStr)
        Try
            BimConn.Open()
            ' Runs before Lod_SLGroup, so the grid is filled while CmbType is still empty; if no
            ' main ledger is selected yet, the unfiltered branch lists every row.
            Get_SLedgers()
            Lod_SLGroup()
            ' The fifth character of MuliFormNep.MainGrid cell (24,4) decides this. For example
            ' "11101" gives 1, which converts to True, while a "0" there or a text shorter than
            ' five characters gives 0 and disables delete.
            ButtDelete.Enabled = Val(Mid(MuliFormNep.MainGrid.Cell(24, 4).Text, 5, 1))
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        End Try
    End Sub

    Public Sub Get_SLedgers()
        Dim codewhereclose, strsql As String
        Dim Rownumm As Long
        Dim reader As MySqlDataReader
        Dim cmd As MySqlCommand
        Dim ObjGrd As FlexCell.Grid
        Call Report_Design()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Each main-ledger choice becomes a TitleNo range with open bounds. Indexes 0 and 1 match
        ' only fractional codes such as 150.02 or 160.5, not 150 or 160 themselves. Index 2 takes
        ' anything above 79 and below 141, index 3 anything above 9 and below 71, and any other
        ' index, including -1, applies no filter.
        If CmbMainLedg.SelectedIndex = 0 Then
            codewhereclose = " Where (TitleNo > 150 AND TitleNo < 151)"
        ElseIf CmbMainLedg.SelectedIndex = 1 Then
            codewhereclose = " Where (TitleNo > 160 AND TitleNo < 161)"
        ElseIf CmbMainLedg.SelectedIndex = 2 Then
            codewhereclose = " Where (TitleNo > 79 AND TitleNo < 141)"
        ElseIf CmbMainLedg.SelectedIndex = 3 Then
            codewhereclose = " Where (TitleNo > 9 AND TitleNo < 71)"
        Else
            codewhereclose = ""
        End If
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Data rows start at grid row 7, with the rows above left to the template. Column 1 holds
        ' the running serial Rownumm - 6, so the first record is numbered 1.
        Rownumm = 7
        strsql = "Select TitleNo, TitleText, DivPct, DefIntPct, Defminbal, GrpCode, LedgNat, LedgerNo, LastFYBal, LedgName, Disc FROM subledgers " & codewhereclose & " Order by TitleNo"
        cmd = New MySqlCommand(strsql, BimConn)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ObjGrd = BimGrid
            With ObjGrd
                .Cell(Rownumm, 1).Text = Rownumm - 6
                ' Columns 2-12 follow the SELECT order one to one, so column 7 is GrpCode, 8
                ' LedgNat, 9 LedgerNo, 10 LastFYBal, 11 LedgName and 12 Disc. Lod_To_Modify and
                ' Upd_AllLedgers read them by these positions.
                .Cell(Rownumm, 2).Text = reader.Item(0)
                .Cell(Rownumm, 3).Text = (reader.Item(1)).ToString
                .Cell(Rownumm, 4).Text = reader.Item(2)
                .Cell(Rownumm, 5).Text = reader.Item(3)
                .Cell(Rownumm, 6).Text = reader.Item(4)
                .Cell(Rownumm, 7).Text = reader.Item(5)
                .Cell(Rownumm, 8).Text = reader.Item(6)
                .Cell(Rownumm, 9).Text = reader.Item(7)
                .Cell(Rownumm, 10).Text = (reader.Item(8)).ToString
                .Cell(Rownumm, 11).Text = (reader.Item(9)).ToString
                .Cell(Rownumm, 12).Text = (reader.Item(10)).ToString
                ' The title turns red when GrpCode (column 7) is outside the range allowed for its
                ' code: integer part 150 needs 1-9, 160 needs 10-18, codes above 10 and below 80
                ' need 23-28, and codes above 80 and below 150 need 19-24. For example, 150.03
                ' with GrpCode 12 is flagged, while 30.01 with GrpCode 25 is not.
                If (Fix(.Cell(Rownumm, 2).Text) = 150 And Val(.Cell(Rownumm, 7).Text) < 1) _
                     Or (Fix(.Cell(Rownumm, 2).Text) = 150 And Val(.Cell(Rownumm, 7).Text) > 9) Then
                    .Cell(Rownumm, 3).BackColor = Color.Red
                ElseIf (Fix(.Cell(Rownumm, 2).Text) = 160 And Val(.Cell(Rownumm, 7).Text) < 10) _
                      Or (Fix(.Cell(Rownumm, 2).Text) = 160 And Val(.Cell(Rownumm, 7).Text) > 18) Then
                    .Cell(Rownumm, 3).BackColor = Color.Red
                ElseIf Val(.Cell(Rownumm, 2).Text) > 10 And Val(.Cell(Rownumm, 2).Text) < 80 And _
                     (Val(.Cell(Rownumm, 7).Text) < 23 Or Val(.Cell(Rownumm, 7).Text) > 28) Then
                    .Cell(Rownumm, 3).BackColor = Color.Red
                ElseIf Val(.Cell(Rownumm, 2).Text) > 80 And Val(.Cell(Rownumm, 2).Text) < 150 And _
                     (Val(.Cell(Rownumm, 7).Text) < 19 Or Val(.Cell(Rownumm, 7).Text) > 24) Then
                    .Cell(Rownumm, 3).BackColor = Color.Red
                End If
            End With
            Rownumm = Rownumm + 1
        Loop
        reader.Close()
        ' Setting the row count to one past the last record drops unused template rows;
        ' Upd_AllLedgers relies on Rows - 1 being the last data row.
        BimGrid.Rows = Rownumm
    End Sub
    Private Sub ButtUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtUpdate.Click
        Dim rtrnval As Integer
        rtrnval = MsgBox(MsgUpdQ, MsgBoxStyle.YesNo)
        ' With ChkAll checked only the grid titles are saved, for every row; otherwise the edit
        ' controls are saved for the single code in TxtSLCode. The grid is reloaded either way so
        ' it shows what was written.
        If rtrnval = vbYes Then
            If ChkAll.Checked Then
                Upd_AllLedgers()
            Else
                Upd_SLedgers()
            End If
            Get_SLedgers()
        End If
    End Sub

    Public Sub Add_SLedgers()
        Dim strsql As String
        Dim cmd As MySqlCommand
        Try
            ' Numeric fields go through Val, so blank or non-numeric text is stored as 0. The
            ' combo indexes are offset on the way in (LedgerNo = main ledger index + 2, GrpCode =
            ' type index + 1, LedgNat = subtype index), so the first type entry saves GrpCode 1.
            ' Only the two text fields are bound as parameters.
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            'using @ for storing the parameters
            strsql = "INSERT INTO subledgers (LedgerNo, TitleNo, TitleText, LedgName, DivPct, DefIntPct, Defminbal, GrpCode, LedgNat, LastFYBal, Disc)" & _
                     " VALUES (" & CmbMainLedg.SelectedIndex + 2 & ", " & Val(TxtSLCode.Text) & ", @TitleText, @LedgName, " & _
                     Val(TxtDivPct.Text) & ", " & Val(TxtIntRate.Text) & _
                     ", " & Val(Txtminbal.Text) & ", " & CmbType.SelectedIndex + 1 & ", " & _
                     CmbSType.SelectedIndex & ", " & Val(TxtLastBal.Text) & ", " & Val(TxtDisc.Text) & ")"
            cmd = New MySqlCommand(strsql, BimConn)
            'asosiating the parameter with value
            cmd.Parameters.AddWithValue("@TitleText", TxtTitle.Text)
            cmd.Parameters.AddWithValue("@LedgName", txtLedg.Text)
            cmd.ExecuteNonQuery()
            logmsg = cmd.CommandText
            MoreJOBs.Write_Logs(logmsg)
            ' Disabling add after a successful insert blocks a second insert of the same row until
            ' TxtSLCode_TextChanged enables it again. A failed insert is only reported, and the
            ' caller still reloads the grid.
            ButtAddNew.Enabled = False
            MessageBox.Show(MsgAddA)
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    Public Sub Upd_SLedgers()
        Dim strsql As String
        Dim cmd As MySqlCommand
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' The row is found by TxtSLCode, so TitleNo itself can't be changed here; editing the code
        ' box retargets the update to another row, or to none. Every other column is overwritten
        ' from the controls, including Disc, which Lod_To_Modify sets to 0 for codes outside
        ' 110-111.
        strsql = "Update subledgers Set LedgerNo = " & CmbMainLedg.SelectedIndex + 2 & ", TitleText = @TitleText, LedgName = @LedgName, DivPct=" & _
                 Val(TxtDivPct.Text) & ", DefIntPct = " & Val(TxtIntRate.Text) & _
                 ", Defminbal = " & Val(Txtminbal.Text) & ", GrpCode = " & CmbType.SelectedIndex + 1 & _
                 ", LedgNat = " & CmbSType.SelectedIndex & _
                 ", LastFYBal = " & Val(TxtLastBal.Text) & _
                 ", Disc= " & Val(TxtDisc.Text) & _
                 " Where (TitleNo = " & Val(TxtSLCode.Text) & ")"
        cmd = New MySqlCommand(strsql, BimConn)
        cmd.Parameters.AddWithValue("@TitleText", TxtTitle.Text)
        cmd.Parameters.AddWithValue("@LedgName", txtLedg.Text)
        cmd.ExecuteNonQuery()
        logmsg = cmd.CommandText
        MoreJOBs.Write_Logs(logmsg)
        MessageBox.Show(MsgUpdA)
    End Sub

    Private Sub ButtAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtAddNew.Click
        Dim rtrnval As Integer
        rtrnval = MsgBox(MsgAddQ, MsgBoxStyle.YesNo)
        If rtrnval = vbYes Then
            Add_SLedgers()
            Get_SLedgers()
        End If
    End Sub
    Public Sub Lod_To_Modify()
        Try
            With BimGrid
                ' Only rows from 7 down hold records, so clicks on the header leave the controls
                ' unchanged. Setting TxtSLCode first raises TextChanged, which rebuilds CmbSType
                ' for that code before the subtype index is chosen below and re-enables the add
                ' button.
                If .ActiveCell.Row > 6 Then
                    TxtSLCode.Text = Val(.Cell(.ActiveCell.Row, 2).Text)
                    TxtTitle.Text = .Cell(.ActiveCell.Row, 3).Text
                    txtLedg.Text = .Cell(.ActiveCell.Row, 11).Text
                    TxtDivPct.Text = Val(.Cell(.ActiveCell.Row, 4).Text)
                    TxtIntRate.Text = Val(.Cell(.ActiveCell.Row, 5).Text)
                    Txtminbal.Text = Val(.Cell(.ActiveCell.Row, 6).Text)
                    ' The combo indexes undo the offsets used when saving: GrpCode - 1, LedgNat as
                    ' is, LedgerNo - 2. For example, LedgerNo 4 selects main ledger index 2. A
                    ' LedgNat that the code's list lacks (cash, 80, has no list) leaves it
                    ' unselected; any other out-of-range value throws, and the empty Catch leaves
                    ' the later fields unloaded.
                    CmbType.SelectedIndex = Val(.Cell(.ActiveCell.Row, 7).Text) - 1
                    If Val(.Cell(.ActiveCell.Row, 8).Text) < CmbSType.Items.Count Then CmbSType.SelectedIndex = Val(.Cell(.ActiveCell.Row, 8).Text)
                    CmbMainLedg.SelectedIndex = Val(.Cell(.ActiveCell.Row, 9).Text) - 2
                    TxtLastBal.Text = .Cell(.ActiveCell.Row, 10).Text
                    ' The discount box is offered only for codes strictly between 110 and 111,
                    ' such as 110.04. Any other code hides it and sets it to 0, and that 0 is what
                    ' a later update saves.
                    If Val(.Cell(.ActiveCell.Row, 2).Text) > 110 And Val(.Cell(.ActiveCell.Row, 2).Text) < 111 Then
                        GrpDisc.Visible = True
                        TxtDisc.Text = .Cell(.ActiveCell.Row, 12).Text
                    Else
                        GrpDisc.Visible = False
                        TxtDisc.Text = 0
                    End If
                End If
            End With
        Catch myerror As Exception
        End Try
    End Sub

    Private Sub ButtPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    ''' <summary>
    ''' Items are appended without clearing, and Load is the only caller here. CmbType index i later
    ''' maps to GrpCode i + 1 and LstGrp index i to LedgCode i + 1, which holds only while ledgcode
    ''' values run 1, 2, 3 and so on in this order.
    ''' </summary>
    Public Sub Lod_SLGroup()
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        Dim cmd As New MySqlCommand("SELECT ledgtitle FROM subledggroup ORDER BY ledgcode", BimConn)
        Dim reader As MySqlDataReader = cmd.ExecuteReader
        Do While reader.Read
            CmbType.Items.Add(reader.Item(0))
            LstGrp.Items.Add(reader.Item(0))
        Loop
        reader.Close()
    End Sub

    Private Sub ButtHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtHide.Click
        GrpBox.Visible = False
    End Sub

    Private Sub ButtEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtEdit.Click
        Dim strsql As String
        Dim cmd As MySqlCommand
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' With nothing selected in LstGrp the index is -1, and the WHERE targets LedgCode 0.
        ' CmbType and LstGrp are not refreshed afterwards, so the new title appears only when
        ' Lod_SLGroup runs again on the next load.
        strsql = "UPDATE subledggroup Set ledgtitle = @ledgtitle Where LedgCode = " & LstGrp.SelectedIndex + 1
        cmd = New MySqlCommand(strsql, BimConn)
        cmd.Parameters.AddWithValue("@ledgtitle", TxtGrptext.Text)
        cmd.ExecuteNonQuery()
        logmsg = cmd.CommandText
        MoreJOBs.Write_Logs(logmsg)
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Shows or hides the group-title editor panel; ButtHide only hides it.
        If GrpBox.Visible = False Then
            GrpBox.Visible = True
        Else
            GrpBox.Visible = False
        End If
    End Sub

    Private Sub LstGrp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstGrp.SelectedIndexChanged
        ' Copies the chosen group title into the box that ButtEdit saves.
        TxtGrptext.Text = Me.LstGrp.SelectedItem.ToString
    End Sub

    Private Sub BimGrid_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles BimGrid.Click
        Lod_To_Modify()
        Dim valTotal As Double
        Dim valAvg As Double
        Dim ctrrar As Long
        With BimGrid
            ' Sums Val of every selected cell, column by column; blanks and text count as 0 but
            ' still raise the count. For example, cells 5, 10 and an empty cell give total 15,
            ' average 5 and count 3. The average is recomputed per cell, so its final value is
            ' total / count, and it stays 0 if no cell was visited.
            For ColNo As Long = .Selection.FirstCol To .Selection.LastCol
                For RowNo As Long = .Selection.FirstRow To .Selection.LastRow
                    valTotal = valTotal + Val(.Cell(RowNo, ColNo).Text)
                    ctrrar = ctrrar + 1
                    valAvg = valTotal / ctrrar
                Next RowNo
            Next ColNo
        End With
        ' Each figure is prefixed by a caption taken from MuliFormNep.MainGrid column 8, rows 4 to
        ' 6.
        MuliFormNep.LblJodJamma.Text = MuliFormNep.MainGrid.Cell(4, 8).Text & Math.Round(valTotal, 2) & ", " & _
           MuliFormNep.MainGrid.Cell(5, 8).Text & Math.Round(valAvg, 2) & ", " & _
           MuliFormNep.MainGrid.Cell(6, 8).Text & ctrrar
    End Sub

    Public Sub Lod_SubTypes()
        Try
            With CmbSType
                ' Clearing first means the list stays empty for a code with no matching branch, or
                ' for text that Fix can't convert, which jumps to the empty Catch. Only the
                ' integer part picks the list; for example, 110.05 gives 110 and the nine-item
                ' list shared with 100.
                .Items.Clear()
                If Fix(TxtSLCode.Text) = 10 Then
                    .Items.Add("साधारण शेयर")
                    .Items.Add("कारोवारी शेयर")
                ElseIf Fix(TxtSLCode.Text) = 20 Then
                    .Items.Add("जगेडा कोष")
                    .Items.Add("संरक्षित पुँजी फिर्ता कोष")
                    .Items.Add("सहकारी प्रवर्द्धन कोष")
                    .Items.Add("अन्य कोष")
                    .Items.Add("जोखिम कर्जा कोष १%")
                    .Items.Add("जोखिम कर्जा कोष ३५%")
                    .Items.Add("जोखिम कर्जा कोष १००%")
                    .Items.Add("घाटापूर्ति कोष")
                ElseIf Fix(TxtSLCode.Text) = 30 Then
                    .Items.Add("नियमित बचत")
                    .Items.Add("आवधिक बचत")
                    .Items.Add("अन्य बचत")
                ElseIf Fix(TxtSLCode.Text) = 40 Or Fix(TxtSLCode.Text) = 50 Then
                    .Items.Add("ऋण लिएको")
                    .Items.Add("मुल्तवी व्याज")
                    .Items.Add("अनुदान हिसाव")
                ElseIf Fix(TxtSLCode.Text) = 60 Or Fix(TxtSLCode.Text) = 70 Then
                    .Items.Add("भु्क्तानी दिनुपर्ने")
                    .Items.Add("संचय कोष")
                    .Items.Add("सा.सु.कर")
                    .Items.Add("घरभाडा कर")
                    .Items.Add("पारिश्रमिक कर")
                    .Items.Add("व्याज कर")
                    .Items.Add("आय कर")
                    .Items.Add("अन्य दायित्व")
                    .Items.Add("संचित नाफा")
                    .Items.Add("अन्तरशाखा दिनुपर्ने")
                    .Items.Add("पेश्की लिएको")
                ElseIf Fix(TxtSLCode.Text) = 90 Then
                    .Items.Add("क बर्ग")
                    .Items.Add("ख बर्ग")
                    .Items.Add("ग बर्ग")
                    .Items.Add("घ बर्ग")
                    .Items.Add("ङ बर्ग")
                ElseIf Fix(TxtSLCode.Text) = 100 Or Fix(TxtSLCode.Text) = 110 Then
                    .Items.Add("शेयर लगानी")
                    .Items.Add("बचत/मुद्दति")
                    .Items.Add("अन्य लगानी")
                    .Items.Add("घरजग्गा कर्जा")
                    .Items.Add("व्यापार कर्जा")
                    .Items.Add("हायर पर्चेज")
                    .Items.Add("कृषि कर्जा")
                    .Items.Add("उद्योग कर्जा")
                    .Items.Add("अन्य कर्जा")
                ElseIf Fix(TxtSLCode.Text) = 120 Then
                    .Items.Add("पाउनुपर्ने व्याज")
                    .Items.Add("पाउनु पर्ने पेश्की")
                    .Items.Add("धरौटी हिसाव")
                    .Items.Add("रेमिट हिसाव")
                    .Items.Add("अग्रिम कर")
                    .Items.Add("अन्तरशाखा पाउनुपर्ने")
                ElseIf Fix(TxtSLCode.Text) = 130 Or Fix(TxtSLCode.Text) = 140 Then
                    .Items.Add("भवन तथा जग्गा")
                    .Items.Add("सवारी साधन")
                    .Items.Add("फर्निचर फिक्स्चर्स")
                    .Items.Add("उपकरण")
                    .Items.Add("स्टक/मसलन्द")
                    .Items.Add("अन्य सम्पत्ति")
                ElseIf Fix(TxtSLCode.Text) = 150 Then
                    .Items.Add("सामान खरिद खर्च")
                    .Items.Add("विक्रि छुट खर्च")
                    .Items.Add("व्याज छुट खर्च")
                    .Items.Add("व्याज खर्च")
                    .Items.Add("ह्रास खर्च")
                    .Items.Add("तलव भत्ता खर्च")
                ElseIf Fix(TxtSLCode.Text) = 160 Then
                    .Items.Add("सामान विक्री")
                    .Items.Add("खरिद छुट आम्दानी")
                    .Items.Add("ऋणबाट व्याज")
                    .Items.Add("लगानीबाट व्याज")
                    .Items.Add("हर्जाना प्राप्त")
                End If
                ' Preselecting the first entry means a new ledger saves LedgNat 0 unless another
                ' subtype is picked; Lod_To_Modify overrides it when a row is loaded.
                If CmbSType.Items.Count > 0 Then
                    CmbSType.SelectedIndex = 0
                End If
            End With
        Catch mercator As Exception
        End Try
    End Sub

    Private Sub TxtSLCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSLCode.TextChanged
        Lod_SubTypes()
        ' Any change to the code re-enables add, including the change Lod_To_Modify makes when a
        ' row is selected.
        ButtAddNew.Enabled = True
    End Sub

    Public Sub Upd_AllLedgers()
        Dim strsql As String
        Dim cmd As MySqlCommand
        Dim i As Long
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Writes only column 3 back, with one UPDATE and one log entry per grid row and no
        ' transaction, so an error partway leaves earlier rows saved. Rows sharing a TitleNo each
        ' write, and the last one wins.
        For i = 7 To (BimGrid.Rows - 1)
            strsql = "Update subledgers Set TitleText = @TitleText Where (TitleNo = " & Val(BimGrid.Cell(i, 2).Text) & ")"
            cmd = New MySqlCommand(strsql, BimConn)
            cmd.Parameters.AddWithValue("@TitleText", BimGrid.Cell(i, 3).Text)
            cmd.ExecuteNonQuery()
            logmsg = cmd.CommandText
            MoreJOBs.Write_Logs(logmsg)
        Next i
        logmsg = logmsg & " (bulk)"
        MessageBox.Show(MsgUpdA)
    End Sub

    Private Sub BimGrid_RowColChange(ByVal Sender As Object, ByVal e As FlexCell.Grid.RowColChangeEventArgs) Handles BimGrid.RowColChange
        ' Keyboard moves load the row too, so the edit controls follow the active cell however it
        ' changes.
        Lod_To_Modify()
    End Sub

    Private Sub ChkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAll.CheckedChanged
        If ChkAll.Checked Then
            ' Unlocking lets titles be typed straight into the grid for the bulk save that
            ' ButtUpdate_Click runs while this box is checked.
            BimGrid.Locked = False
        Else
            BimGrid.Locked = True
        End If
    End Sub

    Private Sub Frmsubledger_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Releases the shared connection opened in Load.
        BimConn.Close()
    End Sub

    Private Sub LabFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabFilter.Click
        ' Reruns the query with the current main-ledger filter.
        Get_SLedgers()
    End Sub

    Private Sub ButtDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtDelete.Click
        Dim rtrnval As Integer
        rtrnval = MsgBox(MsgDelQ, MsgBoxStyle.YesNo)
        If rtrnval = vbYes Then
            Del_Sel_SubLedger()
            Get_SLedgers()
        End If
    End Sub

    Public Sub Del_Sel_SubLedger()
        Dim strsql As String
        Dim cmd As MySqlCommand
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Removes every row whose TitleNo equals the code box, normally the row last loaded by
        ' Lod_To_Modify. The match is exact, so 110 does not remove 110.04.
        strsql = "Delete From subledgers Where (TitleNo = " & Val(TxtSLCode.Text) & ")"
        cmd = New MySqlCommand(strsql, BimConn)
        cmd.ExecuteNonQuery()
        logmsg = cmd.CommandText
        MoreJOBs.Write_Logs(logmsg)
        MsgBox(MsgDelA)
    End Sub

    Private Sub BimGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BimGrid.Load

    End Sub

    Private Sub CmbType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbType.SelectedIndexChanged

    End Sub

    Private Sub CmbSType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbSType.SelectedIndexChanged

    End Sub
End Class
