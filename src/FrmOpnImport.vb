' Copies rows from an Excel sheet into a FlexCell grid and inserts them into one of five MySQL
' tables: members, shares, deposits, loans or ledger amounts. Choosing an entry in CmbType loads
' the matching grid template. btnOpen copies Sheet1 of the chosen workbook into the grid and sets
' TxtLine, which in turn resizes the grid. The import button is enabled only when TxtPW holds a
' fixed text; after a Yes/No confirmation it picks the ledger table by date and runs one Imprt_
' method for the selected type. All methods share the single BimConn connection, the TheTblName
' and logmsg fields, and settings read from cells of MuliFormNep.MainGrid.
Imports MySqlConnector
Imports FlexCell.Grid
Imports System.IO

Public Class FrmOpnImport
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader
    Dim objApp As Microsoft.Office.Interop.Excel.Application
    Dim objBook As Microsoft.Office.Interop.Excel._Workbook
    Dim strDestination As String
    ''' <summary>
    ''' MsgAddQ is the Yes/No confirmation shown by ButtImport_Click, and MsgAddA is the message
    ''' each import shows after it finishes.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई यो विवरण सार्न चाहनुहुन्छ ? उल्लेखित विवरण रुजु भैसकेको हो त ?"
    Dim MsgAddA As String = "उल्लेखित विवरण डाटावेसमा सार्ने कार्य सम्पन्न भयो । एक पटक निश्चित गर्नुहोस ।"
    ''' <summary>
    ''' This is the ledger table used only by Imprt_Amount. It is set by the two radio buttons and
    ''' then set again by ButtImport_Click just before any import runs.
    ''' </summary>
    Dim TheTblName As String = "mainledger"
    ''' <summary>
    ''' This field holds the text passed to MoreJOBs.Write_Logs. Each inserted row overwrites it, so
    ''' only the last row is logged. If no row is inserted, the text left by the previous call is
    ''' logged again.
    ''' </summary>
    Dim logmsg As String
    ''' <summary>
    ''' These are the ids of Excel processes that were already running before Sho_Tebul started its
    ''' own instance. KillExcelProcess skips these ids.
    ''' </summary>
    Dim XlProcIds() As Integer = {}
    ''' <summary>
    ''' The connection is opened once here and reused by every import. If the open fails, only a
    ''' message is shown, and each import reopens the connection when it finds it closed. TxtDate
    ''' starts from MainGrid cell (30, 2), which Imprt_Amount uses as the posting date.
    ''' </summary>
    Private Sub FrmOpnImport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()

            TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one infomember row for each grid row that has an ID. Each insert commits on its own,
    ''' so if a later row fails, the earlier rows stay in the table. The branch code and EntryBy
    ''' come from MainGrid cells (19, 2) and (20, 2), not from the sheet.
    ''' </summary>
    Public Sub Imprt_Custmr()
        Dim BmRow As Long

        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Grid rows 3 to TxtLine + 3 are read, which is TxtLine + 1 rows. With TxtLine = 5,
            ' that is rows 3 to 8. Val returns 0 for non-numeric text, so in that case only rows 3
            ' to 3 are read.
            For BmRow = 3 To Val(TxtLine.Text) + 3
                With BimGrid
                    ' The test reads the current row, so rows without an ID are skipped.
                    If Val(.Cell(BmRow, 2).Text) > 0 Then
                        Dim strCmd As String = "INSERT INTO infomember (MembIDNO, MemName, MemEngName, MemDOB, MemSex, MemCtzNo, CtzOffice, MemMother, MemFather, MemGFather, MemMarStat, MemSpouce, MemProvince, MemDistrict, MemVDCMP, MemWardNo, MemTole, MemPhone, MemMobile, MemEmail, TheDate, TheDateSN, BrCode, EntryBy) VALUES (@MembIDNO, @MemName, @MemEngName, @MemDOB, @MemSex, @MemCtzNo, @CtzOffice, @MemMother, @MemFather, @MemGFather, @MemMarStat, @MemSpouce, @MemProvince, @MemDistrict, @MemVDCMP, @MemWardNo, @MemTole, @MemPhone, @MemMobile, @MemEmail, @TheDate, @TheDateSN, @BrCode, @EntryBy)"
                        Dim Cmd = New MySqlCommand(strCmd, BimConn)
                        Cmd.Parameters.AddWithValue("@MembIDNO", Val(.Cell(BmRow, 2).Text))
                        Cmd.Parameters.AddWithValue("@MemName", .Cell(BmRow, 3).Text)
                        Cmd.Parameters.AddWithValue("@MemEngName", .Cell(BmRow, 4).Text)
                        Cmd.Parameters.AddWithValue("@MemDOB", .Cell(BmRow, 5).Text)
                        Cmd.Parameters.AddWithValue("@MemSex", .Cell(BmRow, 6).Text)
                        Cmd.Parameters.AddWithValue("@MemCtzNo", .Cell(BmRow, 7).Text)
                        Cmd.Parameters.AddWithValue("@CtzOffice", .Cell(BmRow, 8).Text)
                        Cmd.Parameters.AddWithValue("@MemMother", .Cell(BmRow, 9).Text)
                        Cmd.Parameters.AddWithValue("@MemFather", .Cell(BmRow, 10).Text)
                        Cmd.Parameters.AddWithValue("@MemGFather", .Cell(BmRow, 11).Text)
                        Cmd.Parameters.AddWithValue("@MemMarStat", Val(.Cell(BmRow, 12).Text))
                        Cmd.Parameters.AddWithValue("@MemSpouce", .Cell(BmRow, 13).Text)
                        Cmd.Parameters.AddWithValue("@MemProvince", .Cell(BmRow, 14).Text)
                        Cmd.Parameters.AddWithValue("@MemDistrict", .Cell(BmRow, 15).Text)
                        Cmd.Parameters.AddWithValue("@MemVDCMP", .Cell(BmRow, 16).Text)
                        Cmd.Parameters.AddWithValue("@MemWardNo", Val(.Cell(BmRow, 17).Text))
                        Cmd.Parameters.AddWithValue("@MemTole", .Cell(BmRow, 18).Text)
                        Cmd.Parameters.AddWithValue("@MemPhone", .Cell(BmRow, 19).Text)
                        Cmd.Parameters.AddWithValue("@MemMobile", .Cell(BmRow, 20).Text)
                        Cmd.Parameters.AddWithValue("@MemEmail", .Cell(BmRow, 21).Text)
                        Cmd.Parameters.AddWithValue("@TheDate", .Cell(BmRow, 22).Text)
                        ' The date is stored twice: as the cell text, and as the value
                        ' MoreJOBs.DateSN derives from that same text.
                        Cmd.Parameters.AddWithValue("@TheDateSN", MoreJOBs.DateSN(.Cell(BmRow, 22).Text))
                        Cmd.Parameters.AddWithValue("@BrCode", Val(MuliFormNep.MainGrid.Cell(19, 2).Text))
                        Cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                        Cmd.ExecuteNonQuery()
                        logmsg = Cmd.CommandText
                    End If
                End With
            Next
            ' Only the SQL text of the last insert is logged, marked " (bulk)", once for the whole
            ' batch.
            logmsg = logmsg + " (bulk)"
            MoreJOBs.Write_Logs(logmsg)
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            ' A failing row stops the loop here. Rows after it are not inserted, and no log entry
            ' is written.
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Follows the same row rules as Imprt_Custmr but fills infodeposit. Column 5 is never read,
    ''' and the branch code is not set. Each date column is stored together with its MoreJOBs.DateSN
    ''' value.
    ''' </summary>
    Public Sub Imprt_Savings()
        Dim BmRow As Long
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            For BmRow = 3 To Val(TxtLine.Text) + 3
                With BimGrid
                    If Val(.Cell(BmRow, 2).Text) > 0 Then
                        Dim strCmd As String = "INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, Gname, GRelation, NomiName, NomiRelation, IntRate, AccountNat, MinBal, ComitRs, ReturnDate, DateSN, IntGrpCode, IntMembID, IntAccount, StaffCode, SMSCode, StatCode, AccDate, AccDateSN, EntryBy) VALUES (@MembIDNO, @AccGroup, @IDNO, @Gname, @GRelation, @NomiName, @NomiRelation, @IntRate, @AccountNat, @MinBal, @ComitRs, @ReturnDate, @DateSN, @IntGrpCode, @IntMembID, @IntAccount, @StaffCode, @SMSCode, @StatCode, @AccDate, @AccDateSN, @EntryBy)"
                        Dim Cmd = New MySqlCommand(strCmd, BimConn)
                        Cmd.Parameters.AddWithValue("@MembIDNO", Val(.Cell(BmRow, 2).Text))
                        Cmd.Parameters.AddWithValue("@AccGroup", Val(.Cell(BmRow, 3).Text))
                        Cmd.Parameters.AddWithValue("@IDNO", Val(.Cell(BmRow, 4).Text))
                        Cmd.Parameters.AddWithValue("@Gname", .Cell(BmRow, 6).Text)
                        Cmd.Parameters.AddWithValue("@GRelation", .Cell(BmRow, 7).Text)
                        Cmd.Parameters.AddWithValue("@NomiName", .Cell(BmRow, 8).Text)
                        Cmd.Parameters.AddWithValue("@NomiRelation", .Cell(BmRow, 9).Text)
                        Cmd.Parameters.AddWithValue("@IntRate", Val(.Cell(BmRow, 10).Text))
                        Cmd.Parameters.AddWithValue("@AccountNat", Val(.Cell(BmRow, 11).Text))
                        Cmd.Parameters.AddWithValue("@MinBal", Val(.Cell(BmRow, 12).Text))
                        Cmd.Parameters.AddWithValue("@ComitRs", Val(.Cell(BmRow, 13).Text))
                        Cmd.Parameters.AddWithValue("@ReturnDate", .Cell(BmRow, 14).Text)
                        Cmd.Parameters.AddWithValue("@DateSN", MoreJOBs.DateSN(.Cell(BmRow, 14).Text))
                        Cmd.Parameters.AddWithValue("@IntGrpCode", Val(.Cell(BmRow, 15).Text))
                        Cmd.Parameters.AddWithValue("@IntMembID", Val(.Cell(BmRow, 16).Text))
                        Cmd.Parameters.AddWithValue("@IntAccount", Val(.Cell(BmRow, 17).Text))
                        Cmd.Parameters.AddWithValue("@StaffCode", Val(.Cell(BmRow, 18).Text))
                        Cmd.Parameters.AddWithValue("@SMSCode", Val(.Cell(BmRow, 19).Text))
                        Cmd.Parameters.AddWithValue("@StatCode", Val(.Cell(BmRow, 20).Text))
                        Cmd.Parameters.AddWithValue("@AccDate", .Cell(BmRow, 21).Text)
                        Cmd.Parameters.AddWithValue("@AccDateSN", MoreJOBs.DateSN(.Cell(BmRow, 21).Text))
                        Cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                        Cmd.ExecuteNonQuery()
                        logmsg = Cmd.CommandText
                    End If
                End With
            Next
            logmsg = logmsg + " (bulk)"
            MoreJOBs.Write_Logs(logmsg)
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Fills infoshare from columns 2 to 12 and 15; columns 5, 13 and 14 are not read. StatCode is
    ''' always 0 and SmsCode is always 1 for imported shares.
    ''' </summary>
    Public Sub Imprt_Share()
        Dim BmRow As Long
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            For BmRow = 3 To Val(TxtLine.Text) + 3
                With BimGrid
                    If Val(.Cell(BmRow, 2).Text) > 0 Then
                        Dim strCmd As String = "INSERT INTO infoshare (MembIDNO, AccGroup, IDNO, Gname, GRelation, NomiName, NomiRelation, BonCode, BonMembID, BonIDNO, StatCode, SmsCode, AccDate, AccDateSN, EntryBy) VALUES (@MembIDNO, @AccGroup, @IDNO, @Gname, @GRelation, @NomiName, @NomiRelation, @BonCode, @BonMembID, @BonIDNO, @StatCode, @SmsCode, @AccDate, @AccDateSN, @EntryBy)"
                        Dim Cmd = New MySqlCommand(strCmd, BimConn)
                        Cmd.Parameters.AddWithValue("@MembIDNO", Val(.Cell(BmRow, 2).Text))
                        Cmd.Parameters.AddWithValue("@AccGroup", Val(.Cell(BmRow, 3).Text))
                        Cmd.Parameters.AddWithValue("@IDNO", Val(.Cell(BmRow, 4).Text))
                        Cmd.Parameters.AddWithValue("@Gname", .Cell(BmRow, 6).Text)
                        Cmd.Parameters.AddWithValue("@GRelation", .Cell(BmRow, 7).Text)
                        Cmd.Parameters.AddWithValue("@NomiName", .Cell(BmRow, 8).Text)
                        Cmd.Parameters.AddWithValue("@NomiRelation", .Cell(BmRow, 9).Text)
                        Cmd.Parameters.AddWithValue("@BonCode", Val(.Cell(BmRow, 10).Text))
                        Cmd.Parameters.AddWithValue("@BonMembID", Val(.Cell(BmRow, 11).Text))
                        Cmd.Parameters.AddWithValue("@BonIDNO", Val(.Cell(BmRow, 12).Text))
                        Cmd.Parameters.AddWithValue("@StatCode", 0)
                        Cmd.Parameters.AddWithValue("@SmsCode", 1)
                        Cmd.Parameters.AddWithValue("@AccDate", .Cell(BmRow, 15).Text)
                        Cmd.Parameters.AddWithValue("@AccDateSN", MoreJOBs.DateSN(.Cell(BmRow, 15).Text))
                        Cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                        Cmd.ExecuteNonQuery()
                        logmsg = Cmd.CommandText
                    End If
                End With
            Next
            logmsg = logmsg + " (bulk)"
            MoreJOBs.Write_Logs(logmsg)
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Fills infoloan the same way. Jamani and JamaniTwo go through Val, so text in those cells
    ''' becomes 0. StaffCode is always 0, and StatCode is passed as the raw cell text.
    ''' </summary>
    Public Sub Imprt_Loan()
        Dim BmRow As Long

        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            For BmRow = 3 To Val(TxtLine.Text) + 3
                With BimGrid
                    If Val(.Cell(BmRow, 2).Text) > 0 Then
                        Dim strCmd As String = "INSERT INTO infoloan (MembIDNO, AccGroup, IDNO, Jamani, JamaniTwo, Dhito1, Dhito2, IntRate, LoanAims, PassedAmt, InvestDate, ChuktaMiti, ChuktaDSN, PayMethod, APayGrp, APayMID, APayIDNO, SMSCode, StaffCode, StatCode, AccDate, AccDateSN, EntryBy) VALUES (@MembIDNO, @AccGroup, @IDNO, @Jamani, @JamaniTwo, @Dhito1, @Dhito2, @IntRate, @LoanAims, @PassedAmt, @InvestDate, @ChuktaMiti, @ChuktaDSN, @PayMethod, @APayGrp, @APayMID, @APayIDNO, @SMSCode, @StaffCode, @StatCode, @AccDate, @AccDateSN, @EntryBy)"
                        Dim Cmd = New MySqlCommand(strCmd, BimConn)
                        Cmd.Parameters.AddWithValue("@MembIDNO", Val(.Cell(BmRow, 2).Text))
                        Cmd.Parameters.AddWithValue("@AccGroup", Val(.Cell(BmRow, 3).Text))
                        Cmd.Parameters.AddWithValue("@IDNO", Val(.Cell(BmRow, 4).Text))
                        Cmd.Parameters.AddWithValue("@Jamani", Val(.Cell(BmRow, 6).Text))
                        Cmd.Parameters.AddWithValue("@JamaniTwo", Val(.Cell(BmRow, 7).Text))
                        Cmd.Parameters.AddWithValue("@Dhito1", .Cell(BmRow, 8).Text)
                        Cmd.Parameters.AddWithValue("@Dhito2", .Cell(BmRow, 9).Text)
                        Cmd.Parameters.AddWithValue("@IntRate", Val(.Cell(BmRow, 10).Text))
                        Cmd.Parameters.AddWithValue("@LoanAims", .Cell(BmRow, 11).Text)
                        Cmd.Parameters.AddWithValue("@PassedAmt", Val(.Cell(BmRow, 12).Text))
                        Cmd.Parameters.AddWithValue("@InvestDate", .Cell(BmRow, 13).Text)
                        Cmd.Parameters.AddWithValue("@ChuktaMiti", .Cell(BmRow, 14).Text)
                        Cmd.Parameters.AddWithValue("@ChuktaDSN", MoreJOBs.DateSN(.Cell(BmRow, 14).Text))
                        Cmd.Parameters.AddWithValue("@PayMethod", Val(.Cell(BmRow, 15).Text))
                        Cmd.Parameters.AddWithValue("@APayGrp", Val(.Cell(BmRow, 16).Text))
                        Cmd.Parameters.AddWithValue("@APayMID", Val(.Cell(BmRow, 17).Text))
                        Cmd.Parameters.AddWithValue("@APayIDNO", Val(.Cell(BmRow, 18).Text))
                        Cmd.Parameters.AddWithValue("@SMSCode", Val(.Cell(BmRow, 19).Text))
                        Cmd.Parameters.AddWithValue("@StaffCode", 0)
                        Cmd.Parameters.AddWithValue("@StatCode", .Cell(BmRow, 20).Text)
                        Cmd.Parameters.AddWithValue("@AccDate", .Cell(BmRow, 21).Text)
                        Cmd.Parameters.AddWithValue("@AccDateSN", MoreJOBs.DateSN(.Cell(BmRow, 21).Text))
                        Cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                        Cmd.ExecuteNonQuery()
                        logmsg = Cmd.CommandText
                    End If
                End With
            Next
            logmsg = logmsg + " (bulk)"
            MoreJOBs.Write_Logs(logmsg)
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Posts ledger rows to TheTblName inside a single transaction and gives them consecutive
    ''' voucher numbers after the current maximum. Afterwards it calls Updt_VchNo so the voucherno
    ''' table follows mainledger.
    ''' </summary>
    Public Sub Imprt_Amount()
        Dim BmRow As Long
        Dim TheVno As Double
        Dim Tran As MySqlTransaction = Nothing
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' The maximum is read before the transaction starts, from whichever table TheTblName
            ' currently names.
            Dim command As MySqlCommand = New MySqlCommand("Select Max(VoucherNo) from " + TheTblName, BimConn)
            Dim Reader As MySqlDataReader = command.ExecuteReader()

            If Reader.Read() Then
                ' On an empty table, Max gives NULL, which Val turns into 0, so numbering starts
                ' at 1.
                TheVno = Val(Reader(0).ToString())
            End If

            Reader.Close()
            ' The reader must be closed before this point, because the same connection cannot
            ' start the transaction while a reader is still open.
            Tran = BimConn.BeginTransaction()
            ' This loop starts at row 4, one row later than the other imports. It has no ID test,
            ' so every row up to TxtLine + 3 is posted, blank rows included. With TxtLine = 5,
            ' rows 4 to 8 are posted.
            For BmRow = 4 To Val(TxtLine.Text) + 3
                With BimGrid
                    Dim strCmd As String = "INSERT INTO " + TheTblName + " (MembIDNO, AccGroup, IDNo, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, BillNo, CollCode, IsOpening, BrCode, EntryBy) VALUES (@MembIDNO, @AccGroup, @IDNo, @TheDate, @TheDateSN, @voucherno, @DebLedgCode, @CrdLedgCode, @Particular, @DebAmtRs, @CrdAmtRs, @DebNote, @CrdNote, @BillNo, @CollCode, @IsOpening, @BrCode, @EntryBy)"
                    Dim Cmd = New MySqlCommand(strCmd, BimConn)
                    Cmd.Transaction = Tran
                    Cmd.Parameters.AddWithValue("@MembIDNO", Val(.Cell(BmRow, 1).Text))
                    Cmd.Parameters.AddWithValue("@AccGroup", Val(.Cell(BmRow, 2).Text))
                    Cmd.Parameters.AddWithValue("@IDNo", Val(.Cell(BmRow, 3).Text))
                    Cmd.Parameters.AddWithValue("@TheDate", TxtDate.Text)
                    Cmd.Parameters.AddWithValue("@TheDateSN", MoreJOBs.DateSN(TxtDate.Text))
                    ' Row 4 gets TheVno + 1, row 5 gets TheVno + 2, and so on. With a maximum of
                    ' 120 and TxtLine = 3, rows 4 to 6 get vouchers 121, 122 and 123.
                    Cmd.Parameters.AddWithValue("@voucherno", BmRow - 3 + TheVno)
                    Cmd.Parameters.AddWithValue("@DebLedgCode", Val(.Cell(BmRow, 4).Text))
                    Cmd.Parameters.AddWithValue("@CrdLedgCode", Val(.Cell(BmRow, 5).Text))
                    Cmd.Parameters.AddWithValue("@Particular", .Cell(BmRow, 6).Text)
                    Cmd.Parameters.AddWithValue("@DebAmtRs", Val(.Cell(BmRow, 7).Text))
                    Cmd.Parameters.AddWithValue("@CrdAmtRs", Val(.Cell(BmRow, 8).Text))
                    Cmd.Parameters.AddWithValue("@DebNote", .Cell(BmRow, 9).Text)
                    Cmd.Parameters.AddWithValue("@CrdNote", .Cell(BmRow, 10).Text)
                    Cmd.Parameters.AddWithValue("@BillNo", Val(.Cell(BmRow, 11).Text))
                    Cmd.Parameters.AddWithValue("@CollCode", Val(.Cell(BmRow, 12).Text))
                    Cmd.Parameters.AddWithValue("@IsOpening", Val(.Cell(BmRow, 13).Text))
                    Cmd.Parameters.AddWithValue("@BrCode", Val(.Cell(BmRow, 14).Text))
                    Cmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                    Cmd.ExecuteNonQuery()
                    ' The log keeps only the numeric fields of the last row (member, group, ID,
                    ' the two ledger codes and the two amounts). The Particular and note texts are
                    ' left out.
                    logmsg = "[ " & Val(.Cell(BmRow, 1).Text) _
                        & ", " & Val(.Cell(BmRow, 2).Text) _
                        & ", " & Val(.Cell(BmRow, 3).Text) _
                        & ", " & Val(.Cell(BmRow, 4).Text) _
                        & ", " & Val(.Cell(BmRow, 5).Text) _
                        & ", " & Val(.Cell(BmRow, 7).Text) _
                        & ", " & Val(.Cell(BmRow, 8).Text) _
                        & " ]"
                End With
            Next
            ' Nothing is committed until every row has been inserted. Tran is cleared afterwards
            ' so the Catch block does not roll back a transaction that has already been committed.
            Tran.Commit()
            Tran = Nothing
            logmsg = logmsg + " (bulk)"
            MoreJOBs.Write_Logs(logmsg)
            ' Updt_VchNo catches its own errors, so a failure there does not undo the rows just
            ' committed.
            Call Updt_VchNo()
            MessageBox.Show(MsgAddA)
        Catch ex As Exception
            ' Any failed row rolls back every row of the batch, so a partial import never remains
            ' in the table.
            If Tran IsNot Nothing Then Tran.Rollback()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets every row of the voucherno table to one more than the highest voucher in mainledger.
    ''' The update always reads mainledger, even when the amounts were posted to pastyear.
    ''' </summary>
    Public Sub Updt_VchNo()
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()

            Dim strSQL As String = "update voucherno set voucherno = 1 + (select max(voucherno) from mainledger)"
            Dim Cmd = New MySqlCommand(strSQL, BimConn)
            Cmd.ExecuteNonQuery()
            logmsg = Cmd.CommandText
            MoreJOBs.Write_Logs(logmsg)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the selected import only after the user answers Yes. The import methods catch their own
    ''' exceptions, so the cursor is always reset afterwards.
    ''' </summary>
    Private Sub ButtImport_Click(sender As System.Object, e As System.EventArgs) Handles ButtImport.Click
        Dim Msgx As Integer
        Msgx = MsgBox(MsgAddQ, MsgBoxStyle.YesNo)
        If Msgx = vbYes Then
            Me.Cursor = Cursors.WaitCursor
            ' This is a string comparison between TxtDate and MainGrid cell (32, 2), so it only
            ' orders dates correctly if both use the same fixed-width text format.
            If TxtDate.Text < MuliFormNep.MainGrid.Cell(32, 2).Text Then
                ' This overrides whatever the radio buttons set. The spaces around the name are
                ' harmless because the name is concatenated into SQL.
                TheTblName = " pastyear "
            Else
                TheTblName = " mainledger "
            End If


            ' The CmbType index order here (0 customer, 1 share, 2 savings, 3 loan, 4 amount) must
            ' match the template order in CmbType_SelectedIndexChanged.
            If CmbType.SelectedIndex = 0 Then
                Imprt_Custmr()
            ElseIf CmbType.SelectedIndex = 1 Then
                Imprt_Share()
            ElseIf CmbType.SelectedIndex = 2 Then
                Imprt_Savings()
            ElseIf CmbType.SelectedIndex = 3 Then
                Imprt_Loan()
            ElseIf CmbType.SelectedIndex = 4 Then
                Imprt_Amount()
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Loads the .flx grid layout for the chosen type from the ReportNp folder under the program's
    ''' start-up path. The layout supplies the header rows that Sho_Tebul does not overwrite.
    ''' </summary>
    Private Sub CmbType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbType.SelectedIndexChanged
        With BimGrid
            If CmbType.SelectedIndex = 0 Then
                .OpenFile(Application.StartupPath + "\ReportNp\CustomerList.flx")
            ElseIf CmbType.SelectedIndex = 1 Then
                .OpenFile(Application.StartupPath + "\ReportNp\ImportShareList.flx")
            ElseIf CmbType.SelectedIndex = 2 Then
                .OpenFile(Application.StartupPath + "\ReportNp\ImportDepList.flx")
            ElseIf CmbType.SelectedIndex = 3 Then
                .OpenFile(Application.StartupPath + "\ReportNp\ImportLoanList.flx")
            ElseIf CmbType.SelectedIndex = 4 Then
                .OpenFile(Application.StartupPath + "\ReportNp\OpnBalance.flx")
            End If
            ' The loaded template's file name, without its extension, is stored in MainGrid cell
            ' (40, 2).
            MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
        End With
    End Sub

    ''' <summary>
    ''' The grid is kept at TxtLine + 4 rows. A non-numeric value in TxtLine gives 4 rows.
    ''' </summary>
    Private Sub TxtLine_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtLine.TextChanged
        BimGrid.Rows = Val(TxtLine.Text) + 4
    End Sub

    ''' <summary>
    ''' ButtImport is enabled only while TxtPW matches the fixed text exactly. Any other text,
    ''' including a partial entry, disables it again.
    ''' </summary>
    Private Sub TxtPW_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtPW.TextChanged
        If TxtPW.Text = "<IMPORT_PASSWORD>" Then
            ButtImport.Enabled = True
        Else
            ButtImport.Enabled = False
        End If
    End Sub

    Private Sub ButtExit_Click(sender As System.Object, e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As System.Object, e As System.EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As System.Object, e As System.EventArgs) Handles ButtExport.Click
        MoreJOBs.Excel_Dump(BimGrid)
    End Sub

    ''' <summary>
    ''' Called from the Finally block in Sho_Tebul after Quit, so the Excel instance started there
    ''' does not remain running.
    ''' </summary>
    Private Sub KillExcelProcess()
        Try
            Dim MyProcess() As Process
            ' This kills only EXCEL processes that were not running before Sho_Tebul started its
            ' own, and ignores failures such as that process having already exited.
            MyProcess = Process.GetProcessesByName("EXCEL")
            For Each thisprocess As Process In MyProcess
                ' IndexOf returns -1 for an id that is not in the snapshot, so only processes that
                ' started after the snapshot are killed.
                If Array.IndexOf(XlProcIds, thisprocess.Id) < 0 Then thisprocess.Kill()
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the shared OPDlg from MuliFormNep, restricted to .xls and .xlsx files.
    ''' </summary>
    Sub XlFle_Open()
        With MuliFormNep.OPDlg
            .Filter = "Excel Office|*.xls;*.xlsx"
            ' The name is cleared before the dialog is shown, so a cancelled dialog does not leave
            ' the previous path in strDestination.
            .FileName = ""
            .ShowDialog()
            strDestination = .FileName
        End With
    End Sub
    Public Sub Sho_Sheet()

        Dim Xlapp As New Microsoft.Office.Interop.Excel.Application
        Dim Xlbook As Microsoft.Office.Interop.Excel.Workbook
        Dim objSheet As Object

        Xlbook = Xlapp.Workbooks.Open(strDestination)

        For Each objSheet In Xlapp.Sheets
        Next
    End Sub
    ''' <summary>
    ''' Reads Sheet1 of the workbook at strDestination into BimGrid through a new Excel instance,
    ''' then sets TxtLine from the resulting grid size.
    ''' </summary>
    Public Sub Sho_Tebul()
        Me.Cursor = Cursors.WaitCursor
        Dim Sh_value As String = "Sheet1"
        Dim Brow As Integer
        Dim Bcol As Integer
        Dim Xlapp As Microsoft.Office.Interop.Excel.Application
        Dim Xlbook As Microsoft.Office.Interop.Excel.Workbook
        Dim Xlsheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim Ysheet As Microsoft.Office.Interop.Excel.Range
        With BimGrid

            If strDestination <> "" Then 'if user clicks Cancel on OpenFileDialog nothing is read

                ' The snapshot must be taken before the new Excel instance is created. If it were
                ' taken afterwards, the new instance would be in the list and KillExcelProcess
                ' would spare it.
                XlProcIds = Array.ConvertAll(Process.GetProcessesByName("EXCEL"), Function(p) p.Id)
                Xlapp = New Microsoft.Office.Interop.Excel.Application
                Xlbook = Xlapp.Workbooks.Open(strDestination)
                Try
                    ' The workbook must contain a sheet named "Sheet1", or the lookup throws here and
                    ' nothing else in this block runs.
                    Xlsheet = CType(Xlbook.Worksheets(Sh_value), Microsoft.Office.Interop.Excel.Worksheet)
                    Ysheet = Xlsheet.UsedRange

                    If Ysheet.Columns.Count > 0 Then

                        ' The grid gets one more column than the used range, so sheet column n
                        ' fills grid column n.
                        .Cols = Ysheet.Columns.Count + 1

                        If Ysheet.Rows.Count > 0 Then

                            .Rows = Ysheet.Rows.Count + 1

                            ' Sheet rows 1 and 2 are not copied. The grid keeps the header rows
                            ' from the template loaded by CmbType_SelectedIndexChanged.
                            For Brow = 3 To Ysheet.Rows.Count
                                For Bcol = 1 To Ysheet.Columns.Count
                                    ' Cells are relative to the start of UsedRange, and .text
                                    ' returns each cell's displayed text. A sheet whose used area
                                    ' does not start at A1 is therefore shifted in the grid.
                                    .Cell(Brow, Bcol).Text = Ysheet.Cells(Brow, Bcol).text
                                Next
                            Next
                        End If
                    End If
                Finally
                    ' Excel is closed whether or not the sheet was read.
                    Xlbook.Close()
                    Xlapp.Quit()
                    Call KillExcelProcess()
                End Try

                ' Setting TxtLine fires TxtLine_TextChanged, which sizes the grid to TxtLine + 4 rows,
                ' the last one read by the imports. With 10 used rows, Rows is 11 and stays 11.
                TxtLine.Text = .Rows - 4
            End If
        End With
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Chooses a file, loads it into the grid, then moves the focus to the text box that enables
    ''' the import button.
    ''' </summary>
    Private Sub btnOpen_Click(sender As System.Object, e As System.EventArgs) Handles btnOpen.Click
        Call XlFle_Open()
        Call Sho_Tebul()
        TxtPW.Select()
    End Sub

    ''' <summary>
    ''' Closes the connection that was opened in FrmOpnImport_Load and kept open for every import.
    ''' </summary>
    Private Sub FrmOpnImport_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        BimConn.Close()
    End Sub

    ''' <summary>
    ''' Shows or hides the extra group box, which presumably holds the mainledger/pastyear radio
    ''' buttons.
    ''' </summary>
    Private Sub ButtMore_Click(sender As Object, e As EventArgs) Handles ButtMore.Click
        GrpBoxMore.Visible = Not (GrpBoxMore.Visible)
    End Sub

    ''' <summary>
    ''' The radio buttons only preset TheTblName. ButtImport_Click replaces the value based on the
    ''' date before any import runs.
    ''' </summary>
    Private Sub RBMainLedger_CheckedChanged(sender As Object, e As EventArgs) Handles RBMainLedger.CheckedChanged
        If RBMainLedger.Checked Then
            TheTblName = "mainledger"
        End If
    End Sub

    Private Sub RBPastYear_CheckedChanged(sender As Object, e As EventArgs) Handles RBPastYear.CheckedChanged
        If RBPastYear.Checked Then
            TheTblName = "pastyear"
        End If
    End Sub
End Class
