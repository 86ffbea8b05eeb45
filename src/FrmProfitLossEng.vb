' Builds a profit-and-loss report in a FlexCell grid from ledger totals stored in MySQL. Load
' opens one connection and copies the period dates and report layout, and the Show button then
' runs a fixed chain: reload the template, rebuild the waslat work table, fill the debit and
' credit columns, and allocate the result. All queries share BimConn, the waslat table carries
' sums from Prep_TBData to the two display routines, and grid row 108 carries their totals to
' Alocate_Profit. Labels, dates and settings come from fixed cell addresses in
' MuliFormNep.MainGrid.
Imports MySqlConnector
Imports System.Math
Imports FlexCell
Imports System.IO

Public Class FrmProfitLossEng

    ''' <summary>
    ''' Opened once in Load and reused by every command in this form.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader

    Private Sub FrmProfitLoss_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BimConn = New MySqlConnection

        BimConn.ConnectionString = MuliFormNep.ConnStr

        Try
            ' If Open throws, the catch only shows the message, so the dates and template are left
            ' unset.
            BimConn.Open()

            ' These dates are later turned into serial numbers by DateSN and compared with
            ' mainledger.TheDateSN.
            TxtStDate.Text = MuliFormNep.MainGrid.Cell(32, 2).Text
            TxtEnDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text

            Call Report_Design()
            ' Index 0 applies no IsOpening filter in Prep_TBData.
            CmbFilter.SelectedIndex = 0

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Called from Load and again at the start of each Show, so every run begins from the template
    ''' file.
    ''' </summary>
    Private Sub Report_Design()

        With BimGrid

            .OpenFile(Application.StartupPath & "\ReportEn\ProfitLoss.flx")
            ' Saves the template name in MainGrid(40,2), which ButtExport_Click offers as the
            ' default file name.
            MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            ' Period heading is the start date, a separator text from MainGrid(12,8), then the end
            ' date.
            .Cell(5, 1).Text = TxtStDate.Text + MuliFormNep.MainGrid.Cell(12, 8).Text + TxtEnDate.Text
            .Cell(1, 1).Text = MuliFormNep.MainGrid.Cell(50, 3).Text

        End With
    End Sub


    Sub Prep_TBData()

        Dim BimText As String
        Dim Dt1Sn As Integer = DateSN(TxtStDate.Text)
        Dim Dt2Sn As Integer = DateSN(TxtEnDate.Text)
        Dim Sqlst As String
        Dim BimProcessCmnd As MySqlCommand

        ' Emptying waslat first keeps sums from an earlier run out of this one.
        Sqlst = "Delete From waslat"
        BimProcessCmnd = New MySqlCommand(Sqlst, BimConn)
        BimProcessCmnd.ExecuteNonQuery()

        ' Index 1 keeps only opening entries and index 2 excludes them; index 0 leaves BimText as
        ' Nothing, which concatenates as an empty string.
        If CmbFilter.SelectedIndex = 1 Then
            BimText = "(IsOpening = 1) AND "
        ElseIf CmbFilter.SelectedIndex = 2 Then
            BimText = "(IsOpening = 0) AND "
        End If

        ' Debit-side codes 150 to 151 get debit sums here and negated credit sums next, both in
        ' DebAmount; for example 500 debited and 200 credited to ledger 150 give rows of 500 and
        ' -200, which Sho_Debit_Side adds to 300.
        Sqlst = "INSERT INTO waslat (TitleNo, TitleText, DebAmount) SELECT mainledger.DebLedgCode, " & _
                "subledgers.TitleText, SUM(mainledger.DebAmtRs) AS EXPR1 " & _
                "FROM mainledger, subledgers WHERE " & BimText & " (mainledger.TheDateSN Between " & _
                "" & Dt1Sn & " AND " & Dt2Sn & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) " & _
                "AND (mainledger.DebLedgCode BetWeen 150 AND 151) " & _
                "GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"

        BimProcessCmnd = New MySqlCommand(Sqlst, BimConn)
        BimProcessCmnd.ExecuteNonQuery()

        Sqlst = "INSERT INTO waslat (TitleNo, TitleText, DebAmount) SELECT mainledger.CrdLedgCode, " & _
                "subledgers.TitleText, -SUM(mainledger.CrdAmtRs) AS EXPR1 " & _
                "FROM mainledger, subledgers WHERE " & BimText & " (mainledger.TheDateSN Between " & _
                "" & Dt1Sn & " AND " & Dt2Sn & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) " & _
                "AND (mainledger.CrdLedgCode BetWeen 150 AND 151) " & _
                "GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"

        BimProcessCmnd = New MySqlCommand(Sqlst, BimConn)
        BimProcessCmnd.ExecuteNonQuery()

        ' Credit-side codes 160 to 161 mirror this: credit sums positive, then debit sums negated,
        ' both in CrdAmount.
        Sqlst = "INSERT INTO waslat (TitleNo, TitleText, CrdAmount) SELECT mainledger.CrdLedgCode, " & _
                "subledgers.TitleText, SUM(mainledger.CrdAmtRs) AS EXPR1 " & _
                "FROM mainledger, subledgers WHERE " & BimText & " (mainledger.TheDateSN Between " & _
                "" & Dt1Sn & " AND " & Dt2Sn & ") AND (mainledger.CrdLedgCode = subledgers.TitleNo) " & _
                "AND (mainledger.CrdLedgCode BetWeen 160 AND 161) " & _
                "GROUP BY subledgers.TitleNo, mainledger.CrdLedgCode"

        BimProcessCmnd = New MySqlCommand(Sqlst, BimConn)
        BimProcessCmnd.ExecuteNonQuery()

        Sqlst = "INSERT INTO waslat (TitleNo, TitleText, CrdAmount) SELECT mainledger.DebLedgCode, " & _
                "subledgers.TitleText, -SUM(mainledger.DebAmtRs) AS EXPR1 " & _
                "FROM mainledger, subledgers WHERE " & BimText & " (mainledger.TheDateSN Between " & _
                "" & Dt1Sn & " AND " & Dt2Sn & ") AND (mainledger.DebLedgCode = subledgers.TitleNo) " & _
                "AND (mainledger.DebLedgCode BetWeen 160 AND 161) " & _
                "GROUP BY subledgers.TitleNo, mainledger.DebLedgCode"

        BimProcessCmnd = New MySqlCommand(Sqlst, BimConn)
        BimProcessCmnd.ExecuteNonQuery()

    End Sub

    Sub Sho_Debit_Side()

        ' Rows start at 10, so Counter - 9 gives serial 1 for the first line; columns 2, 4 and 6
        ' hold title, balance and code.
        Dim Counter As Long = 10
        Dim BimGrandTotal As Double
        Dim onecmnd As New MySqlCommand("SELECT TitleText, SUM(DebAmount) AS DebitBal, TitleNo FROM waslat Where TitleNo > 150 AND TitleNo < 151 GROUP BY TitleNo, TitleText ORDER BY TitleNo", BimConn)
        Dim onerdr As MySqlDataReader
        onerdr = onecmnd.ExecuteReader

        While onerdr.Read()

            With BimGrid
                .Cell(Counter, 1).Text = Counter - 9
                .Cell(Counter, 2).Text = onerdr(0)
                .Cell(Counter, 4).Text = onerdr(1)
                .Cell(Counter, 6).Text = onerdr(2)
                ' The total is read back from the cell text through Val rather than from the
                ' reader.
                BimGrandTotal += Val(.Cell(Counter, 4).Text)
            End With
            Counter += 1
        End While

        onerdr.Close()

        ' Row 108 holds the debit total that Alocate_Profit compares.
        BimGrid.Cell(108, 4).Text = BimGrandTotal

    End Sub

    ''' <summary>
    ''' Same layout as the debit side, shifted to columns 7 to 12, with its total in (108,10).
    ''' </summary>
    Sub Sho_Credit_Side()
        With BimGrid
            Dim Counter As Long = 10
            Dim BimGrandTotal As Double
            Dim onecmnd As New MySqlCommand("SELECT TitleText, SUM(CrdAmount) AS CreditBal, TitleNo FROM waslat Where TitleNo > 160 AND TitleNo < 161 GROUP BY TitleNo, TitleText ORDER BY TitleNo", BimConn)
            Dim onerdr As MySqlDataReader
            onerdr = onecmnd.ExecuteReader

            While onerdr.Read()

                    .Cell(Counter, 7).Text = Counter - 9
                    .Cell(Counter, 8).Text = onerdr(0)
                    .Cell(Counter, 10).Text = onerdr(1)
                    .Cell(Counter, 12).Text = onerdr(2)
                    BimGrandTotal += Val(.Cell(Counter, 10).Text)
                Counter += 1
            End While
            onerdr.Close()
            BimGrid.Cell(108, 10).Text = BimGrandTotal

        End With

    End Sub

    Sub Alocate_Profit()
        With BimGrid

            ' When credits reach or exceed debits, the difference goes in (109,4), a share of it
            ' in (110,4) at the percentage in MainGrid(8,6), and the rest in (111,4); credits
            ' 1000, debits 600 and rate 10 give 400, 40 and 360.
            If Val(.Cell(108, 10).Text) >= Val(.Cell(108, 4).Text) Then
                .Cell(109, 4).Text = Val(.Cell(108, 10).Text) - Val(.Cell(108, 4).Text)
                .Cell(109, 7).Text = ""
                .Cell(110, 4).Text = (Val(.Cell(109, 4).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(8, 6).Text)
                .Cell(111, 4).Text = Val(.Cell(109, 4).Text) - Val(.Cell(110, 4).Text)
            Else
                ' Otherwise the shortfall goes in (109,10), so (111,10) equals credits plus
                ' shortfall, which is the debit total, and (111,4) copies that debit total.
                .Cell(109, 10).Text = Val(.Cell(108, 4).Text) - Val(.Cell(108, 10).Text)
                .Cell(109, 1).Text = ""
                .Cell(110, 1).Text = ""
                .Cell(111, 10).Text = Val(.Cell(108, 10).Text) + Val(.Cell(109, 10).Text)
                .Cell(111, 4).Text = .Cell(108, 4).Text
            End If

            ' The words line always spells out (111,4), whichever branch ran.
            .Cell(112, 1).Text = "In words : " & NumToText.AmountInWords(.Cell(111, 4).Text, Nothing, Nothing)

        End With
    End Sub

    Private Sub BimGrid_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles BimGrid.Click
        With BimGrid
            Dim Bimtotal As Double
            Dim BimAverage As Double
            Dim Bimnumbers As Long

            ' Sums, averages and counts every cell in the selection; blank or text cells add 0
            ' through Val but still raise the count.
            Dim intFirstCol As Long = .Selection.FirstCol
            Dim intLastCol As Long = .Selection.LastCol
            Dim intFirstRow As Long = .Selection.FirstRow
            Dim intLastRow As Long = .Selection.LastRow
            Dim intCol As Long
            Dim intRow As Long
            For intCol = intFirstCol To intLastCol
                For intRow = intFirstRow To intLastRow
                    Bimtotal = Bimtotal + Val(.Cell(intRow, intCol).Text)
                    Bimnumbers = Bimnumbers + 1
                    BimAverage = Bimtotal / Bimnumbers
                Next
            Next
            ' The status label joins prefix texts from MainGrid(4..6,8) with the rounded total,
            ' the rounded average and the count.
            MuliFormNep.LblJodJamma.Text = MuliFormNep.MainGrid.Cell(4, 8).Text & Round(Bimtotal, 2) & ", " & _
                MuliFormNep.MainGrid.Cell(5, 8).Text & Round(BimAverage, 2) & ", " & _
                MuliFormNep.MainGrid.Cell(6, 8).Text & Bimnumbers
        End With
    End Sub

    Private Sub ButtShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtShow.Click

        ' This order is required: each step reads what the one before it wrote, in the grid or in
        ' waslat.
        Call Report_Design()
        Call Prep_TBData()
        Call Sho_Debit_Side()
        Call Sho_Credit_Side()
        Call Alocate_Profit()

    End Sub

    Private Sub ButtExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExport.Click
        With MuliFormNep.SVDlg
            ' Starts from the template name saved by Report_Design.
            .FileName = MuliFormNep.MainGrid.Cell(40, 2).Text
            If .ShowDialog() <> DialogResult.OK Then Exit Sub

            If (.FileName <> "") Then
                ' ".xls" is appended unless the chosen name already ends in it.
                BimGrid.ExportToExcel(Xls_Name(.FileName), False, False)

                MsgBox("Report has been exported successfully." & vbCrLf & .FileName)
            End If
        End With
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtPrint.Click
        ' Opens the grid's print preview rather than printing straight away.
        BimGrid.PrintPreview()
    End Sub

End Class
