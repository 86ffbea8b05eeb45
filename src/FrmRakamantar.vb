' Builds a list of member deposit accounts that appear more than once with StatCode 0 across a
' chosen withdraw code (cmbWcode) and deposit code (cmbDcode), shows each one's balance in a
' FlexCell grid, and can post the chosen amounts as paired ledger rows. One MySQL connection is
' opened on load and reused by every routine, which reopens it if it has closed. Show runs
' Report_Design, Prep_Listo and Lod_Dataz in that order: it reloads the template, rebuilds the
' nameamount work table, then reads balances back from it. Data starts at grid row 5 and the last
' row holds totals, a layout that Modi_SelCel, Fnd_Totalz, BimGrid_Click and Pos_Dep all depend
' on.
Option Strict Off
Option Explicit On
Imports FlexCell
Imports MySqlConnector
Public Class FrmRakamantar
    ''' <summary>
    ''' Shared connection, opened in Load and closed only in the Closed handler.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    Dim logmsg As String

    Private Sub FrmRakamantar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            Call Report_Design()
            Call Lod_Sub_Ledgs()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Report_Design()
        With BimGrid
            ' Errors in this block are ignored, so a missing template file or an empty maingrid
            ' cell does not stop the steps after it.
            On Error Resume Next
            .OpenFile(Application.StartupPath & "\ReportNp\Rakamantar.flx")
            ' Records the loaded template's name in row 40, column 2 of maingrid.
            MuliFormNep.maingrid.Cell(40, 2).Text = System.IO.Path.GetFileNameWithoutExtension(.Filename)
            ' Header rows 1 and 2 of the report take their text from maingrid rows 3 and 4.
            .Cell(1, 3).Text = MuliFormNep.maingrid.Cell(3, 2).Text
            .Cell(2, 3).Text = MuliFormNep.maingrid.Cell(4, 2).Text
        End With
    End Sub

    Sub Lod_Sub_Ledgs()
        Dim BimNam As String
        Dim BimCmd1 As MySqlCommand
        Dim BimRdr1 As MySqlDataReader
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        BimCmd1 = New MySqlCommand("Select TitleText, TitleNo  From subledgers Order by TitleNo", BimConn)
        BimRdr1 = BimCmd1.ExecuteReader
        While BimRdr1.Read
            ' Keeps only TitleNo values strictly between 30 and 31: for example, 30.5 passes,
            ' while 30 and 31 do not. Under Option Strict Off the Object values are compared
            ' late-bound.
            If BimRdr1.Item(1) > 30 And BimRdr1.Item(1) < 31 Then
                BimNam = BimRdr1.Item(0) & " M " & BimRdr1.Item(1)
                CmbAccType.Items.Add(BimNam)
                ' Both code combos get the same numbers in the same order as CmbAccType, so their
                ' indexes line up.
                cmbDcode.Items.Add(BimRdr1.Item(1))
                cmbWcode.Items.Add(BimRdr1.Item(1))
            End If
        End While
        ' The reader has to be closed before the shared connection can run another command.
        BimRdr1.Close()
    End Sub

    Private Sub BtnMore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMore.Click
        If GrpMore.Visible Then
            GrpMore.Visible = False
        Else
            GrpMore.Visible = True
        End If
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Sub Prep_Listo()
        Dim BimSql As String
        Dim BimCmd1 As MySqlCommand
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        ' The work table is emptied first, so it holds only the rows for the codes chosen now.
        BimSql = "delete from nameamount"
        BimCmd1 = New MySqlCommand(BimSql, BimConn)
        BimCmd1.ExecuteNonQuery()

        BimSql = "insert into nameamount (membidno, idno, MemName, MemWardNo) "
        ' The per-account row count is stored in the MemWardNo column.
        BimSql = BimSql & "select infodeposit.membidno, infodeposit.idno, infomember.memname, count(infodeposit.idno) as Ginti "
        BimSql = BimSql & "from infodeposit, infomember where (infomember.MembIDNO = infodeposit.MembIDNO) "
        ' Val turns an empty combo into 0, so the filter then matches account group 0.
        BimSql = BimSql & "AND (infodeposit.accgroup in (" & Val(cmbWcode.Text) & ", " & Val(cmbDcode.Text) & ")) "
        BimSql = BimSql & "AND (infodeposit.StatCode=0) "
        BimSql = BimSql & "group by infodeposit.MembIDNO, infodeposit.idno "
        ' Only member/IDNO pairs found in more than one active deposit row within the two groups
        ' are kept.
        BimSql = BimSql & "having count(infodeposit.idno) > 1 order by infodeposit.idno"

        BimCmd1 = New MySqlCommand(BimSql, BimConn)
        BimCmd1.ExecuteNonQuery()
        lblInfoz.Text = "विवरण तयार गर्ने काम सम्पन्न भयो ।"
    End Sub

    ''' <summary>
    ''' The template reload clears earlier output before the table is rebuilt and read back.
    ''' </summary>
    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Call Report_Design()
        Call Prep_Listo()
        Call Lod_Dataz()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Call Excel_Dump(BimGrid)
    End Sub

    Sub Lod_Dataz()
        Dim BimSql As String
        Dim BimGrida As Grid
        Dim k As Long
        Dim BimTotal As Double
        Dim BimTotalb As Double
        If BimConn.State = ConnectionState.Closed Then BimConn.Open()
        BimGrida = BimGrid
        BimTotal = 0
        BimTotalb = 0
        BimSql = "SELECT nameamount.MembIDNO, nameamount.IDNO, nameamount.MemName, " & Chr(10)
        BimSql = BimSql & "SUM(CASE WHEN mainledger.CrdLedgCode = " & Val(cmbWcode.Text) & " THEN mainledger.CrdAmtRs ELSE 0 END) AS PrnCrd, " & Chr(10)
        BimSql = BimSql & "SUM(CASE WHEN mainledger.DebLedgCode = " & Val(cmbWcode.Text) & " THEN mainledger.DebAmtRs ELSE 0 END) AS PrnDeb " & Chr(10)
        BimSql = BimSql & "From mainledger, nameamount " & Chr(10)
        BimSql = BimSql & "Where (nameamount.membidno = mainledger.membidno) AND (nameamount.idno = mainledger.idno) AND (mainledger.AccGroup = " & Val(cmbWcode.Text) & ") " & Chr(10)
        BimSql = BimSql & "Group By nameamount.MembIDNO, nameamount.IDNO " & Chr(10)
        BimSql = BimSql & "Order By nameamount.IDNO"


        BimCmd = New MySqlCommand(BimSql, BimConn)
        BimRdr = BimCmd.ExecuteReader
        BimGrida.Rows = 5000
        ' Rows 1 to 4 are the template header, so records start at row 5 and the serial number k -
        ' 4 starts at 1.
        k = 5
        While BimRdr.Read()
            BimGrida.Cell(k, 1).Text = k - 4
            BimGrida.Cell(k, 2).Text = Val(cmbWcode.Text)
            BimGrida.Cell(k, 3).Text = BimRdr.Item(0)
            BimGrida.Cell(k, 4).Text = BimRdr.Item(1)
            BimGrida.Cell(k, 5).Text = BimRdr.Item(2)
            BimGrida.Cell(k, 6).Text = Val(BimRdr.Item(3).ToString) - Val(BimRdr.Item(4).ToString)
            BimGrida.Cell(k, 7).Text = cmbDcode.Text
            BimGrida.Cell(k, 8).Text = BimRdr.Item(1)
            ' Each row offers the TxtAmount value as its transfer amount. If the balance is lower,
            ' the cell is blanked: a balance of 3800 with 5000 typed leaves it empty, and it adds
            ' 0 to the total.
            BimGrida.Cell(k, 9).Text = TxtAmount.Text
            If Val(BimGrida.Cell(k, 6).Text) < Val(BimGrida.Cell(k, 9).Text) Then
                BimGrida.Cell(k, 9).Text = ""
            End If
            BimTotal = BimTotal + Val(BimGrida.Cell(k, 6).Text)
            BimTotalb = BimTotalb + Val(BimGrida.Cell(k, 9).Text)
            k = k + 1
        End While
        BimRdr.Close()
        ' After the loop, k is one past the last data row, so Rows = k + 1 makes row k the totals
        ' row. With three records in rows 5 to 7, k is 8, Rows is 9 and the totals go in row 8.
        BimGrida.Rows = k + 1
        BimGrida.Cell(BimGrida.Rows - 1, 6).Text = BimTotal
        BimGrida.Cell(BimGrida.Rows - 1, 9).Text = BimTotalb
        BimGrida.Cell(BimGrida.Rows - 1, 5).Text = "जम्मा"

        ' Borders run from header row 4 down through the totals row.
        BimGrida.Range(4, 1, BimGrida.Rows - 1, BimGrida.Cols - 1).Borders(EdgeEnum.InsideHorizontal) = LineStyleEnum.Thin
        BimGrida.Range(4, 1, BimGrida.Rows - 1, BimGrida.Cols - 1).Borders(EdgeEnum.InsideVertical) = LineStyleEnum.Thin

        BimGrida.Range(4, 1, BimGrida.Rows - 1, BimGrida.Cols - 1).Borders(EdgeEnum.Outside) = LineStyleEnum.Thin

        BimGrida = Nothing
        lblInfoz.Text = "रकमान्तर सूची तयार भयो ।"
    End Sub

    ''' <summary>
    ''' Posts one debit and one credit ledger row for each data row whose column 9 amount is
    ''' positive. The loop stops at Rows - 2, so the totals row is never posted.
    ''' </summary>
    Sub Pos_Dep()
        Dim BimSql As String
        Dim BimGrida As Grid
        Dim BimQRows As Long
        Dim i As Long
        Dim BimCmd1 As MySqlCommand
        Me.Cursor = Cursors.WaitCursor
        BimGrida = BimGrid
        BimQRows = BimGrida.Rows - 2

        For i = 5 To BimQRows
            If Val(BimGrida.Cell(i, 9).Text) > 0 Then
                ' A new voucher is fetched for each account, and both inserts below read it from
                ' lblLastVch, so each pair shares one voucher number.
                Call MuliFormNep.Get_New_Vch()
                ' Debit side: the amount leaves the withdraw group, with the account from column 4
                ' and the branch code from maingrid row 19.
                BimSql = "INSERT INTO mainledger (MembIDNO, AccGroup, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, Particular, DebAmtRs, CrdAmtRs, DebNote, CrdNote, NumCode, IsOpening, BrCode, EntryBy, ModiBy) VALUES (" & Val(BimGrida.Cell(i, 3).Text) _
& ", " & Val(cmbWcode.Text) & ", " & Val(BimGrida.Cell(i, 4).Text) & ", @TheDate, " & Val(MuliFormNep.maingrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(cmbWcode.Text) & ", '/sdfGt/af^ lkmtf{', " _
& Val(BimGrida.Cell(i, 9).Text) & ", 0, @DebNote, @CrdNote, 101, 0, " & Val(MuliFormNep.maingrid.Cell(19, 2).Text) & ", @EntryBy,'-')"
                BimCmd1 = New MySqlCommand(BimSql, BimConn)
                ' The date text goes in as a parameter, while TheDateSN is inlined as a number
                ' from maingrid row 31.
                BimCmd1.Parameters.AddWithValue("@TheDate", MuliFormNep.maingrid.Cell(30, 2).Text)
                BimCmd1.Parameters.AddWithValue("@DebNote", "vf=g+=" & BimGrida.Cell(i, 8).Text & "-" & cmbDcode.Text & "_ df")
                BimCmd1.Parameters.AddWithValue("@CrdNote", BimGrida.Cell(i, 5).Text)
                BimCmd1.Parameters.AddWithValue("@EntryBy", MuliFormNep.maingrid.Cell(20, 2).Text)
                BimCmd1.ExecuteNonQuery()

                ' Credit side: the same amount goes into the deposit group under column 8's IDNO.
                ' Lod_Dataz fills column 8 with the same IDNO as column 4.
                BimSql = "INSERT INTO mainledger (MembIDNO, AccGroup, IDNO, TheDate, TheDateSN, voucherno, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, CrdNote, DebNote, NumCode, IsOpening, BrCode, EntryBy, ModiBy) VALUES (" & Val(BimGrida.Cell(i, 3).Text) _
& ", " & Val(cmbDcode.Text) & ", " & Val(BimGrida.Cell(i, 8).Text) & ", @TheDate, " & Val(MuliFormNep.maingrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(cmbDcode.Text) & ", '/sdfGt/af^ hDdf', 0, " _
& Val(BimGrida.Cell(i, 9).Text) & ", @CrdNote, @DebNote, 101, 0, " & Val(MuliFormNep.maingrid.Cell(19, 2).Text) & ", @EntryBy,'-')"
                BimCmd1 = New MySqlCommand(BimSql, BimConn)
                BimCmd1.Parameters.AddWithValue("@TheDate", MuliFormNep.maingrid.Cell(30, 2).Text)
                BimCmd1.Parameters.AddWithValue("@CrdNote", "vf=g+=" & BimGrida.Cell(i, 4).Text & "-" & cmbWcode.Text & "_ af^")
                BimCmd1.Parameters.AddWithValue("@DebNote", BimGrida.Cell(i, 5).Text)
                BimCmd1.Parameters.AddWithValue("@EntryBy", MuliFormNep.maingrid.Cell(20, 2).Text)
                BimCmd1.ExecuteNonQuery()
            End If
        Next
        ' A single log entry is written after all pairs have been inserted.
        logmsg = "Rakamantar posted into mainledger"
        Call Write_Logs(logmsg)
        BimGrida = Nothing
        Me.Cursor = Cursors.Default
        lblInfoz.Text = "रकमान्तरको कारोवार सम्वन्धित खाताहरुमा चढाउने काम सम्पन्न भयो ।"
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        Dim k As Integer
        ' Posting runs only after the user confirms with Yes.
        k = MsgBox("तपाई यो रकमान्तरको कारोवार सम्वन्धित खाताहरुमा चढाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo)
        If k = vbYes Then
            Call Pos_Dep()
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Call Modi_SelCel()
    End Sub

    ''' <summary>
    ''' Applies the amount typed in TxtAmount to the selected data row. Header rows and the totals
    ''' row are refused with a hint.
    ''' </summary>
    Sub Modi_SelCel()
        Dim BimGrida As Grid
        Dim k As Integer
        BimGrida = BimGrid
        If BimGrida.ActiveCell.Row > 4 And BimGrida.ActiveCell.Row < BimGrida.Rows - 1 Then
            ' The amount must be strictly less than the balance. With a balance of 3800, typing
            ' 3000 is allowed, but 3800 shows the insufficient-balance message.
            If Val(TxtAmount.Text) < Val(BimGrida.Cell(BimGrida.ActiveCell.Row, 6).Text) Then
                k = MsgBox("तपाई यो विवरण सच्याउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If k = vbYes Then
                    BimGrida.Cell(BimGrida.ActiveCell.Row, 9).Text = Val(TxtAmount.Text)
                    ' The green fill marks amounts that were edited by hand.
                    BimGrida.Cell(BimGrida.ActiveCell.Row, 9).BackColor = System.Drawing.Color.LightGreen
                    Call Fnd_Totalz()
                End If
            Else
                lblInfoz.Text = "मौज्दात रकम अपर्याप्त भयो ।"
            End If
        Else
            lblInfoz.Text = "पहिले सच्याउनु पर्ने रेकर्डमा click गर्नुहोस, अनि रकम लेखेर यहाँ click गर्नुहोस ।"
        End If
        BimGrida = Nothing
    End Sub

    ''' <summary>
    ''' Recomputes the column 9 total over data rows 5 to Rows - 2; Val counts blank cells as 0.
    ''' </summary>
    Sub Fnd_Totalz()
        Dim BimGrida As Grid
        Dim r As Long
        Dim Totalz As Double
        BimGrida = BimGrid
        Totalz = 0
        For r = 5 To BimGrida.Rows - 2
            Totalz = Totalz + Val(BimGrida.Cell(r, 9).Text)
        Next
        BimGrida.Cell(BimGrida.Rows - 1, 9).Text = Totalz
        BimGrida = Nothing
    End Sub

    Private Sub TxtAmount_TextChanged(sender As Object, e As EventArgs) Handles TxtAmount.TextChanged

    End Sub

    ''' <summary>
    ''' Pressing Enter in the amount box does the same as clicking Label2.
    ''' </summary>
    Private Sub TxtAmount_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAmount.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call Modi_SelCel()
        End If
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub

    ''' <summary>
    ''' Clicking a data row loads its current amount into TxtAmount so it can be edited. Any
    ''' exception, for example when no cell is active, is swallowed.
    ''' </summary>
    Private Sub BimGrid_Click(Sender As Object, e As EventArgs) Handles BimGrid.Click
        Try
            If BimGrid.ActiveCell.Row > 4 And BimGrid.ActiveCell.Row < BimGrid.Rows - 1 Then
                TxtAmount.Text = Val(BimGrid.Cell(BimGrid.ActiveCell.Row, 9).Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releases the connection opened in Load.
    ''' </summary>
    Private Sub FrmRakamantar_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        BimConn.Close()
    End Sub
End Class
