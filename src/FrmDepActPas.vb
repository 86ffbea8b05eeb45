' Builds a report of deposit accounts, judged regular or irregular by whether they had any
' non-opening ledger entry after a cutoff date set a chosen number of days before today. On load
' the form fills the account-group and branch lists and reads today's date and the default branch
' from MuliFormNep.MainGrid. BtnShow reloads the FlexCell template with Report_Design and then
' runs Sho_Acounts. Sho_Acounts rebuilds the scratch tables balamtlist and nameamount in one
' batch, reads the per-account sums back and writes them into BimGrid from row 7, with a totals
' row at the bottom. Each routine opens the shared BimConn before querying if it is closed.
Imports MySqlConnector
Imports FlexCell

Public Class FrmDepActPas
    Private BimConn As MySqlConnection
    Private BimCmd As MySqlCommand
    Private BimRdr As MySqlDataReader
    Private Regular As Boolean
    Private Sub FrmDepActPas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            ' Report_Design runs before the lists are filled, so its account-type heading line has
            ' no item to read at this point; the On Error Resume Next inside it lets the other
            ' template lines still run.
            Report_Design()
            Lod_Sub_Ledgs()
            Get_Branz()
            LstAccGroup.SelectedIndex = 0
            CmbRegIrreg.SelectedIndex = 0
            CmbAcStat.SelectedIndex = 1
            ' Index 2 keeps both DepositSql and WithdrawSql in Sho_Acounts, so deposits and
            ' withdrawals are both summed by default.
            CmbDepWdw.SelectedIndex = 2
            ' This date is the "today" that Sho_Acounts uses both for the cutoff and for the
            ' idle-day count in column 11.
            TxtTodayDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Both lists are filled from the same rows in the same order, so an index in CmbAccType
    ''' matches the same index in LstAccGroup. The two SelectedIndexChanged handlers keep them in
    ''' step by copying indexes.
    ''' </summary>
    Public Sub Lod_Sub_Ledgs()
        Dim SQLSl As String, BimSubCod As String, BimRdr As MySqlDataReader
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        SQLSl = "Select TitleText, TitleNo  From subledgers where TitleNo>30 and TitleNo<31 Order by TitleNo"
        Dim Bimcmd As New MySqlCommand(SQLSl, BimConn) : BimRdr = Bimcmd.ExecuteReader
        While BimRdr.Read
            BimSubCod = BimRdr(0) & " M " & BimRdr(1)
            CmbAccType.Items.Add(BimSubCod)
            LstAccGroup.Items.Add(BimRdr(1))
        End While
        BimRdr.Close() : BimConn.Close()
    End Sub
    Private Sub Get_Branz()
        Dim SQLBr As String, BimBranCod As String, BimRdr As MySqlDataReader
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            SQLBr = "Select brname From branches order by brcode"
            Dim Cmd = New MySqlCommand(SQLBr, BimConn) : BimRdr = Cmd.ExecuteReader
            While BimRdr.Read
                BimBranCod = BimRdr(0).ToString
                cmbBranch.Items.Add(BimBranCod)
            End While
            BimRdr.Close()
            ' The stored branch code becomes a zero-based index: a cell value of 3 selects index
            ' 2. Sho_Acounts turns index 2 back into BrCode 3 by adding 1, so list position must
            ' match brcode order starting at 1.
            cmbBranch.SelectedIndex = CInt(Val(MuliFormNep.MainGrid.Cell(19, 2).Text) - 1)
            BimConn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Report_Design()
        With BimGrid
            ' Any failing line in this block is skipped and the next one still runs.
            On Error Resume Next
            ' Reloading the template clears the rows and the totals cell left by the previous run,
            ' which Sho_Acounts depends on.
            .OpenFile(Application.StartupPath & "\ReportNp\DepActPas.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = System.IO.Path.GetFileNameWithoutExtension(.Filename)
            .Cell(2, 4).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 4).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            .Cell(4, 4).Text = CmbAccType.Items.Item(LstAccGroup.SelectedIndex) & " को नियमितता"
        End With

    End Sub
    Private Sub LstAccType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstAccGroup.SelectedIndexChanged
        Try
            CmbAccType.SelectedIndex = LstAccGroup.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Cursor = Cursors.WaitCursor
            lblInfoz.Text = "केही समय पर्खनुहोस... व्याज हिसाव भैरहेको छ ।"
            GrpDayCalc.Visible = False
            Regular = True
            Report_Design()
            Sho_Acounts()
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub Sho_Acounts()
        Dim MainSql As String, StrAcR As String, MaxRow As Long, WhereBranch As String
        Dim FixExtendDat As String, RowCou As Long, DirectionAcGrup As String, PostBln As Double, CrMnBl As Double
        Dim ReguIrregCondition As String, DepositSql As String, WithdrawSql As String
        Dim BimStr As String, BimCmd As MySqlCommand, CommonCondition, DebCrCondition As String
        Dim SQLReq As String
        Dim BimRdr As MySqlDataReader
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' Converts today to a day serial, subtracts the day count and converts back. For example,
        ' a count of 90 gives the date 90 days before today, which is bound to every @FixDate in
        ' the batch.
        FixExtendDat = MoreJOBs.GetNepDate(MoreJOBs.DateSN(TxtTodayDate.Text) - Val(TxtDayCount.Text))
        CommonCondition = " AND TheDate > @FixDate "
        If ChkByajBonus.Checked = True Then
            'ब्याज र बोनस दिए नदिएका सबै देखाउने
            DebCrCondition = " "
        Else
            'ब्याज बोनस र लाभांस नवाक्नु पर्नेहरु मात्र देखाउने
            DebCrCondition = " AND (AccType NOT BETWEEN 139 AND 157)"
        End If
        'LstAccGroup लेजर कोड नम्बर दिइएको छ र तलको गराफको पहिलो कुरो((StrAcR)खाता लेजर छनौटको लागि हो
        If LstAccGroup.SelectedIndex >= 0 Then
            ' A chosen group filters the final select and groups by account. With no group, rows
            ' are grouped per member and group instead.
            StrAcR = " where (n.AccGroup= " & Val(LstAccGroup.Text) & ") "
            DirectionAcGrup = " GROUP BY n.MembIDNO, n.IDNO Order By n.IDNo "
        Else
            StrAcR = " "
            DirectionAcGrup = " Group By n.MembIDNO, n.AccGroup Order By AccGroup  "
        End If
        ' An empty selection (set by lblBranch_Click) leaves the branch unrestricted.
        If cmbBranch.SelectedIndex >= 0 Then 'शाखा छानीएको छ भने यसको links खडा गर्ने
            WhereBranch = " AND m.BrCode = " & cmbBranch.SelectedIndex + 1
        Else
            WhereBranch = ""
        End If
        ' Regular means the account has at least one non-opening entry after the cutoff, in either
        ' mainledger or pastyear. Irregular selects the accounts with no such entry.
        If CmbRegIrreg.SelectedIndex = 0 Then
            'Regular accounts with this fiscal year
            ReguIrregCondition = " INSERT INTO balamtlist (MembIDNO, IDNO, AccGroup) SELECT MembIDNO, IDNO, AccGroup FROM infodeposit where IDNO IN (SELECT IDNO FROM mainledger WHERE IsOpening=0 " & CommonCondition & " UNION SELECT IDNO FROM pastyear WHERE IsOpening=0 " & CommonCondition & ");"
        Else
            'Irregular accounts with this and past fiscal years
            ReguIrregCondition = " INSERT into balamtlist (MembIDNO, IDNO, AccGroup) SELECT MembIDNO, IDNO, AccGroup from infodeposit where IDNO NOT IN (SELECT IDNO FROM mainledger WHERE IsOpening=0 " & CommonCondition & " UNION SELECT IDNO FROM pastyear WHERE IsOpening=0 " & CommonCondition & ");"
            ' This is reassigned only after ReguIrregCondition has been built with "> @FixDate".
            ' As a result, irregular accounts are picked by the later-date test, but their sums
            ' below count only entries before the cutoff.
            CommonCondition = " AND TheDate < @FixDate"
        End If
        'Debit Deposit values
        DepositSql = "INSERT into nameamount (MembIDNO, IDNO, AccGroup, DebAmtRs, MemVDCMP) select m.MembIDNO, m.IDNO, m.DebLedgCode, Sum(m.DebAmtRs), MAX(m.TheDate) from mainledger m join balamtlist n on (m.IDNO=n.IDNO AND n.Accgroup=m.DebLedgCode and n.MembIDNO=m.MembIDNO) where 1=1 " & CommonCondition & WhereBranch & DebCrCondition & " group by m.MembIDNO, m.IDNO, m.DebLedgCode;"
        'Credit withdraw values
        WithdrawSql = "INSERT into nameamount (MembIDNO, IDNO, AccGroup, CrdAmtRs, MemVDCMP) select m.MembIDNO, m.IDNO, m.CrdLedgCode, Sum(m.CrdAmtRs), MAX(m.TheDate) from mainledger m join balamtlist n on (m.IDNO=n.IDNO AND n.Accgroup=m.CrdLedgCode and n.MembIDNO=m.MembIDNO) where 1=1 " & CommonCondition & WhereBranch & DebCrCondition & " group by m.MembIDNO, m.IDNO, m.CrdLedgCode;"

        ' Index 1 keeps only deposits, index 0 keeps only withdrawals, and any other index keeps
        ' both.
        If CmbDepWdw.SelectedIndex = 1 Then
            WithdrawSql = ""
        ElseIf CmbDepWdw.SelectedIndex = 0 Then
            DepositSql = ""
        End If
        ' Both scratch tables are emptied first, so each run starts from only the accounts chosen
        ' in this batch.
        MainSql = "Delete from nameamount;
                                delete from balamtlist;
                                " & ReguIrregCondition & "
                                " & DepositSql & WithdrawSql & " "

        BimCmd = New MySqlCommand(MainSql, BimConn)
        BimCmd.Parameters.AddWithValue("@FixDate", FixExtendDat)
        BimCmd.ExecuteNonQuery()

        ' infomember supplies the name and mobile number for each member.
        SQLReq = "select n.MembIDNO, n.IDNO, i.MemName, n.MemVDCMP, Sum(DebAmtRs), SUM(CrdAmtRs), n.AccGroup, i.MemMobile from nameamount n join infomember i on i.MembIDNO= n.MembIDNO " & StrAcR & DirectionAcGrup
        BimStr = SQLReq
        BimCmd = New MySqlCommand(BimStr, BimConn)
        BimRdr = BimCmd.ExecuteReader()
        Try
        With BimGrid
            ' Rows 1 to 6 belong to the template header, so data starts at row 7 and the serial
            ' number is RowCou - 6.
            RowCou = 7
            While BimRdr.Read
                .Cell(RowCou, 1).Text = RowCou - 6
                .Cell(RowCou, 4).Text = BimRdr(0).ToString
                .Cell(RowCou, 7).Text = BimRdr(1).ToString
                .Cell(RowCou, 8).Text = BimRdr(2).ToString
                .Cell(RowCou, 10).Text = BimRdr(3).ToString
                PostBln = Val(BimRdr(4).ToString)
                CrMnBl = Val(BimRdr(5).ToString)
                .Cell(RowCou, 3).Text = BimRdr(6).ToString
                .Cell(RowCou, 9).Text = BimRdr(7).ToString
                ' Balance is credits minus debits: for example, 5000 withdrawn against 2000
                ' deposited shows 3000.
                .Cell(RowCou, 12).Text = CrMnBl - PostBln
                ' Days since the last entry, counted from TxtTodayDate to the date just written in
                ' column 10.
                .Cell(RowCou, 11).Text = Math.Abs(MoreJOBs.DateSN(TxtTodayDate.Text) - MoreJOBs.DateSN(.Cell(RowCou, 10).Text))
                RowCou += 1
            End While
            ' Removes the unused template rows between the last data row and the bottom row, which
            ' holds the total. With no data, every template data row from 7 onward is removed.
            .Range(RowCou, 1, .Rows - 2, 13).DeleteByRow()
            MaxRow = RowCou - 1
            ' Adds up column 12 into the bottom row. The loop does not run when MaxRow is 6, that
            ' is, when no rows were read.
            For RowCou = 7 To MaxRow
                .Cell(.Rows - 1, 12).Text = Val(.Cell(RowCou, 12).Text) + Val(.Cell(.Rows - 1, 12).Text)
            Next
        End With
        Finally
            BimRdr.Close()
            BimConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the day-count panel and moves focus to TxtDayCount when the panel opens.
    ''' </summary>
    Private Sub BtnMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMore.Click
        If GrpDayCalc.Visible = True Then
            GrpDayCalc.Visible = False
            Exit Sub
        Else
            GrpDayCalc.Visible = True
            TxtDayCount.Select()
        End If
    End Sub
    Private Sub BtnIrregular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Cursor = Cursors.WaitCursor
            lblInfoz.Text = "केही समय पर्खनुहोस... व्याज हिसाव भैरहेको छ ।"
            GrpDayCalc.Visible = False
            Regular = False
            Report_Design()
            Sho_Acounts()
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LblAccType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblAccType.Click
        ' Clearing this also clears LstAccGroup through CmbAccType_SelectedIndexChanged, so
        ' Sho_Acounts then drops the group filter.
        CmbAccType.SelectedIndex = -1
    End Sub
    Private Sub lblBranch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBranch.Click
        cmbBranch.Enabled = True
        cmbBranch.SelectedIndex = -1
    End Sub
    Private Sub CmbAccType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccType.SelectedIndexChanged
        LstAccGroup.SelectedIndex = CmbAccType.SelectedIndex
    End Sub

    Private Sub CmbRegIrreg_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbRegIrreg.SelectedIndexChanged
        If CmbRegIrreg.SelectedIndex = 0 Then
            Regular = True
        Else
            Regular = False
        End If
        ' BtnShow is enabled once a regular/irregular choice has been made.
        BtnShow.Enabled = True
    End Sub

    Private Sub BtnShow_Click(sender As Object, e As EventArgs) Handles BtnShow.Click
        Try
            GrpDayCalc.Visible = False
            Report_Design()
            Sho_Acounts()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CmbOrder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbOrder.SelectedIndexChanged
        With BimGrid
            ' Sorts data rows 7 to Rows-2 from column 2 onward by the active column. This leaves
            ' the serial numbers in column 1 and the totals row in place, and the CmbOrder index
            ' sets the direction.
            .Range(7, 2, .Rows - 2, .Cols - 1).Sort(.ActiveCell.Col, CType(2, SortTypeEnum), CShort(CmbOrder.SelectedIndex))
        End With
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        ' Hands the whole grid, headings and totals included, to MoreJOBs.Excel_Dump.
        MoreJOBs.Excel_Dump(BimGrid)
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub
End Class
