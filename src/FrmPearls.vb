' Builds a PEARLS-style ratio report in a grid loaded from a template file, using ledger and loan
' data from MySQL. On Show, the template is reloaded so all figures start blank, then Perp_Rep
' rebuilds the scratch table pearls and Fill_Report reads it back. Fill_Report sums the rows into
' column 14 of the grid, then turns those sums into ratio rows with a numerator, a denominator and
' a percentage. Every query runs on the single connection BimConn, which is opened on load and
' closed when the form closes.
Imports MySqlConnector
Public Class FrmPearls
    ''' <summary>
    ''' Opened in FrmPearls_Load and closed in FrmPearls_Closed; Perp_Rep and Fill_Report both
    ''' expect it to be open.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimRdr As MySqlDataReader

    Private Sub FrmPearls_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        BimConn = New MySqlConnection
        ' The connection string and the report dates are taken from MuliFormNep, so that form must
        ' already hold them when this one loads.
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            TxtStDate.Text = MuliFormNep.MainGrid.Cell(32, 2).Text
            TxtEnDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            Report_Design()
            ' Changing SelectedIndex can raise CmbFilter_SelectedIndexChanged, which routes index
            ' 0 to Report_Design.
            CmbFilter.SelectedIndex = 0

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reopening the .flx template puts every cell back to its template content, which clears the
    ''' sums from a previous Show; Fill_Report's running totals depend on this reset.
    ''' </summary>
    Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNp\PEARLS_MS.flx")
            ' Records the template name without its extension in MuliFormNep.MainGrid cell (40,2).
            MuliFormNep.MainGrid.Cell(40, 2).Text = IO.Path.GetFileNameWithoutExtension(.Filename)
            .Cell(2, 4).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 4).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
        End With
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    ''' <summary>
    ''' Index 1 only widens the columns. Any other index reloads the template, which also wipes the
    ''' computed figures until Show is pressed again.
    ''' </summary>
    Private Sub CmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFilter.SelectedIndexChanged
        If CmbFilter.SelectedIndex = 1 Then
            Sho_All_Colz()
        Else
            Report_Design()
        End If
    End Sub

    Sub Sho_All_Colz()
        Try
            With BimGrid
                ' Auto-fits only the columns from 9 up to the last one.
                For j As Long = 9 To .Cols - 1
                    .Column(j).AutoFit()
                Next
            End With
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The order matters: reset the template, rebuild pearls, then read it into the grid.
    ''' </summary>
    Private Sub ButtShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtShow.Click
        Me.Cursor = Cursors.WaitCursor
        Report_Design()
        Perp_Rep()
        Fill_Report()
        Me.Cursor = Cursors.Default
    End Sub

    Sub Perp_Rep()
        ' Empties pearls so rows from an earlier run are not added into this run's sums.
        Dim cmd1000 As New MySqlCommand("DELETE FROM pearls", BimConn)
        Dim X1000 As Integer = cmd1000.ExecuteNonQuery()

        ' Inserts one credit total per credit ledger. The WHERE turns the comma join into an inner
        ' join, so ledgers with no matching subledgers TitleNo are dropped. DebAmtRs is not given,
        ' so these rows carry only a credit amount.
        Dim cmdCr1 As New MySqlCommand("
                INSERT INTO pearls (LedgCode, CrdAmtRs, GrpCode, LedgNat)
                SELECT mainledger.CrdLedgCode, SUM(mainledger.CrdAmtRs), subledgers.GrpCode, subledgers.LedgNat
                FROM mainledger, subledgers
                WHERE mainledger.CrdLedgCode = subledgers.TitleNo
                GROUP BY mainledger.CrdLedgCode, subledgers.GrpCode, subledgers.LedgNat", BimConn)
        Dim x As Integer = cmdCr1.ExecuteNonQuery()

        ' Does the same for the debit side. A ledger used on both sides gets two rows here, and
        ' Fill_Report's GROUP BY merges them.
        Dim cmdDr1 As New MySqlCommand("
                INSERT INTO pearls (LedgCode, DebAmtRs, GrpCode, LedgNat)
                SELECT mainledger.DebLedgCode, SUM(mainledger.DebAmtRs), subledgers.GrpCode, subledgers.LedgNat
                FROM mainledger, subledgers
                WHERE mainledger.DebLedgCode = subledgers.TitleNo
                GROUP BY mainledger.DebLedgCode, subledgers.GrpCode, subledgers.LedgNat", BimConn)
        Dim y As Integer = cmdDr1.ExecuteNonQuery()

        ' Adds one row per Membidno and AccGroup under ledger code 180, holding loans due more
        ' than 365 days in DebAmtRs. Groups with no such loans still get a row with 0.
        Dim cmd1 As New MySqlCommand("
               INSERT into pearls (LedgCode, CrdAmtRs, DebAmtRs, GrpCode, LedgNat)
                 SELECT 180,0, sum(CASE WHEN expdays > 365 THEN dueloanz ELSE 0 END) as mLoan, 0,0
                 FROM payback 
                 group by Membidno, AccGroup", BimConn)
        Dim xx As Integer = cmd1.ExecuteNonQuery()

        ' Code 181 gets loans whose expdays is positive and below 366, so the 180 and 181 rows do
        ' not overlap.
        Dim cmd2 As New MySqlCommand("
                 INSERT into pearls (LedgCode, CrdAmtRs, DebAmtRs, GrpCode, LedgNat)
                 SELECT 181,0, sum(CASE WHEN expdays < 366 and ExpDays>0 THEN dueloanz ELSE 0 END) as mLoan, 0,0
                 FROM payback 
                 group by Membidno, AccGroup", BimConn)
        Dim yy As Integer = cmd2.ExecuteNonQuery()

        ' Code 182 holds a single row: the sum of opening-balance debits on debit ledgers 81 to
        ' 140.
        Dim cmd3 As New MySqlCommand("
                INSERT INTO pearls (LedgCode, CrdAmtRs, DebAmtRs, GrpCode, LedgNat)
                SELECT 182, 0, SUM(debamtrs), 0, 0
                FROM mainledger
                WHERE isopening = 1
                  AND debledgcode > 79
                  AND debledgcode < 141", BimConn)
        Dim X2 As Integer = cmd3.ExecuteNonQuery()

    End Sub


    ''' <summary>
    ''' Despite their names, GrpCd holds LedgCode, Npart holds GrpCode and ledgn holds LedgNat, as
    ''' read from the pearls rows.
    ''' </summary>
    Sub Fill_Report()
        Dim GrpCd, cDr, cCr As Double
        Dim Npart, ledgn As Integer
        With BimGrid
            ' Grouping by ledger code, group and nature merges the separate debit and credit rows
            ' from Perp_Rep into one Dr/Cr pair per ledger.
            Dim cmd1 As New MySqlCommand("SELECT LedgCode, Sum(DebAmtRs) as Dr, sum(CrdAmtRs) as Cr, GrpCode, LedgNat FROM pearls group by ledgcode, grpcode, ledgnat order by LedgCode", BimConn)
            Dim rdr As MySqlDataReader = cmd1.ExecuteReader
            While rdr.Read
                GrpCd = Val(rdr(0).ToString)
                ' Val of a NULL field's empty text gives 0, so a ledger with only credits gets cDr
                ' = 0.
                cDr = Val(rdr(1).ToString)
                cCr = Val(rdr(2).ToString)
                Npart = Val(rdr(3).ToString)
                ledgn = Val(rdr(4).ToString)
                ' Ledger codes 10 to 79 are summed as credit minus debit, and every such row is
                ' also added into the total in cell (7,14).
                If GrpCd > 9 And GrpCd < 80 Then
                    If GrpCd > 10 And GrpCd < 11 Then
                        .Cell(8, 14).Text = Val(.Cell(8, 14).Text) + (cCr - cDr)
                    End If
                    If GrpCd > 20 And GrpCd < 21 Then
                        If Npart = 25 And ledgn = 5 Then
                            .Cell(12, 14).Text = Val(.Cell(12, 14).Text) + (cCr - cDr)
                        ElseIf Npart = 25 And ledgn = 6 Then
                            .Cell(11, 14).Text = Val(.Cell(11, 14).Text) + (cCr - cDr)
                        End If
                    End If
                    If GrpCd > 30 And GrpCd < 31 Then
                        .Cell(14, 14).Text = Val(.Cell(14, 14).Text) + (cCr - cDr)
                    End If
                    If GrpCd > 40 And GrpCd < 41 Then
                        .Cell(18, 14).Text = Val(.Cell(18, 14).Text) + (cCr - cDr)
                    End If

                    If GrpCd > 50 And GrpCd < 51 Then
                        .Cell(19, 14).Text = Val(.Cell(19, 14).Text) + (cCr - cDr)
                    End If
                    If GrpCd > 60 And GrpCd < 61 Then
                        .Cell(20, 14).Text = Val(.Cell(20, 14).Text) + (cCr - cDr)
                    End If

                    If GrpCd > 70 And GrpCd < 71 Then
                        .Cell(22, 14).Text = Val(.Cell(22, 14).Text) + (cCr - cDr)
                    End If
                    .Cell(7, 14).Text = Val(.Cell(7, 14).Text) + (cCr - cDr)
                End If

                ' Codes 80 to 149 are summed as debit minus credit. For example, LedgCode 95 with
                ' Dr 5000, Cr 1200 and GrpCode 21 adds 3800 to cell (37,14) and 3800 to the total
                ' in cell (25,14).
                If GrpCd > 79 And GrpCd < 150 Then
                    If Npart > 18 And Npart < 21 Then
                        .Cell(26, 14).Text = Val(.Cell(26, 14).Text) + (cDr - cCr)
                    End If
                    If Npart = 21 Then
                        If GrpCd > 110 And GrpCd < 111 Then
                            .Cell(31, 14).Text = Val(.Cell(31, 14).Text) + (cDr - cCr)
                        Else
                            .Cell(37, 14).Text = Val(.Cell(37, 14).Text) + (cDr - cCr)
                        End If
                    End If
                    If Npart = 22 Then
                        .Cell(35, 14).Text = Val(.Cell(35, 14).Text) + (cDr - cCr)
                    End If
                    If Npart = 23 Then
                        If ledgn < 6 Then
                            .Cell(38, 14).Text = Val(.Cell(38, 14).Text) + (cDr - cCr)
                        Else
                            .Cell(39, 14).Text = Val(.Cell(39, 14).Text) + (cDr - cCr)
                        End If
                    End If
                    .Cell(25, 14).Text = Val(.Cell(25, 14).Text) + (cDr - cCr)
                End If
                ' Each row here adds into exactly one of rows 42 to 45, picked by Npart, and also
                ' into the total in row 41.
                If GrpCd > 150 And GrpCd < 151 Then
                    If Npart = 1 Then
                        .Cell(42, 14).Text = Val(.Cell(42, 14).Text) + (cDr - cCr)
                    ElseIf Npart = 7 Then
                        .Cell(43, 14).Text = Val(.Cell(43, 14).Text) + (cDr - cCr)
                    ElseIf Npart = 9 Then
                        .Cell(45, 14).Text = Val(.Cell(45, 14).Text) + (cDr - cCr)
                    Else
                        .Cell(44, 14).Text = Val(.Cell(44, 14).Text) + (cDr - cCr)
                    End If
                    .Cell(41, 14).Text = Val(.Cell(41, 14).Text) + (cDr - cCr)
                End If
                ' Credit minus debit goes into one of rows 48 to 51, picked by Npart, and also
                ' into the total in row 47.
                If GrpCd > 160 And GrpCd < 161 Then
                    If Npart = 10 Then
                        .Cell(48, 14).Text = Val(.Cell(48, 14).Text) + (cCr - cDr)
                    ElseIf Npart = 11 Or Npart = 12 Then
                        .Cell(49, 14).Text = Val(.Cell(49, 14).Text) + (cCr - cDr)
                    ElseIf Npart = 18 Then
                        .Cell(51, 14).Text = Val(.Cell(51, 14).Text) + (cCr - cDr)
                    Else
                        .Cell(50, 14).Text = Val(.Cell(50, 14).Text) + (cCr - cDr)
                    End If
                    .Cell(47, 14).Text = Val(.Cell(47, 14).Text) + (cCr - cDr)
                End If

                ' These cells are assigned, not summed. That works because the 180, 181 and 182
                ' rows all carry GrpCode 0 and LedgNat 0, so the GROUP BY gives one row per code,
                ' with the summed debit in cDr.
                If GrpCd = 180 Then .Cell(33, 14).Text = cDr
                If GrpCd = 181 Then .Cell(32, 14).Text = cDr
                If GrpCd = 182 Then .Cell(52, 14).Text = cDr
            End While
            ' The reader must be closed before anything else runs on the same connection.
            rdr.Close()
            ' Each ratio row puts its numerator in column 5, its denominator in column 6, and
            ' numerator/denominator*100 rounded to 2 places in column 7. For example, 4500 over
            ' 9000 gives 50.
            .Cell(7, 5).Text = Val(.Cell(11, 14).Text)
            .Cell(7, 6).Text = Val(.Cell(33, 14).Text)
            .Cell(7, 7).Text = Math.Round(Val(.Cell(7, 5).Text) / Val(.Cell(7, 6).Text) * 100, 2)
            .Cell(8, 5).Text = Val(.Cell(12, 14).Text)
            .Cell(8, 6).Text = Val(.Cell(32, 14).Text)
            .Cell(8, 7).Text = Math.Round(Val(.Cell(8, 5).Text) / Val(.Cell(8, 6).Text) * 100, 2)

            ' Row 12 adds cells (8,14) and (14,14), then divides by the code 80–149 total in cell
            ' (25,14), which most of the rows below also use as their denominator.
            .Cell(12, 5).Text = Val(.Cell(8, 14).Text) + Val(.Cell(14, 14).Text)
            .Cell(12, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(12, 7).Text = Math.Round(Val(.Cell(12, 5).Text) / Val(.Cell(12, 6).Text) * 100, 2)

            ' The numerator is cell (31,14) minus the two amounts already used in rows 7 and 8.
            .Cell(13, 5).Text = Val(.Cell(31, 14).Text) - (Val(.Cell(11, 14).Text) + Val(.Cell(12, 14).Text))
            .Cell(13, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(13, 7).Text = Math.Round(Val(.Cell(13, 5).Text) / Val(.Cell(13, 6).Text) * 100, 2)

            .Cell(14, 5).Text = Val(.Cell(37, 14).Text)
            .Cell(14, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(14, 7).Text = Math.Round(Val(.Cell(14, 5).Text) / Val(.Cell(14, 6).Text) * 100, 2)

            .Cell(15, 5).Text = Val(.Cell(35, 14).Text)
            .Cell(15, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(15, 7).Text = Math.Round(Val(.Cell(15, 5).Text) / Val(.Cell(15, 6).Text) * 100, 2)

            .Cell(17, 5).Text = Val(.Cell(14, 14).Text)
            .Cell(17, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(17, 7).Text = Math.Round(Val(.Cell(17, 5).Text) / Val(.Cell(17, 6).Text) * 100, 2)

            .Cell(18, 5).Text = Val(.Cell(18, 14).Text)
            .Cell(18, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(18, 7).Text = Math.Round(Val(.Cell(18, 5).Text) / Val(.Cell(18, 6).Text) * 100, 2)

            .Cell(19, 5).Text = Val(.Cell(8, 14).Text)
            .Cell(19, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(19, 7).Text = Math.Round(Val(.Cell(19, 5).Text) / Val(.Cell(19, 6).Text) * 100, 2)

            .Cell(20, 5).Text = Val(.Cell(13, 14).Text)
            .Cell(20, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(20, 7).Text = Math.Round(Val(.Cell(20, 5).Text) / Val(.Cell(20, 6).Text) * 100, 2)

            .Cell(21, 5).Text = Val(.Cell(13, 14).Text) + Val(.Cell(8, 14).Text)
            .Cell(21, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(21, 7).Text = Math.Round(Val(.Cell(21, 5).Text) / Val(.Cell(21, 6).Text) * 100, 2)

            ' The numerator adds the code 180 and code 181 figures. The denominator is cell
            ' (31,14).
            .Cell(22, 5).Text = Val(.Cell(32, 14).Text) + Val(.Cell(33, 14).Text)
            .Cell(22, 6).Text = Val(.Cell(31, 14).Text)
            .Cell(22, 7).Text = Math.Round(Val(.Cell(22, 5).Text) / Val(.Cell(22, 6).Text) * 100, 2)

            .Cell(23, 5).Text = Val(.Cell(30, 14).Text)
            .Cell(23, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(23, 7).Text = Math.Round(Val(.Cell(23, 5).Text) / Val(.Cell(23, 6).Text) * 100, 2)

            .Cell(33, 5).Text = Val(.Cell(44, 14).Text)
            ' The denominator is the average of the current code 80–149 total and the code 182
            ' opening figure. For example, 120000 and 80000 give 100000.
            .Cell(33, 6).Text = Math.Round((Val(.Cell(25, 14).Text) + Val(.Cell(52, 14).Text)) / 2, 2)
            .Cell(33, 7).Text = Math.Round(Val(.Cell(33, 5).Text) / Val(.Cell(33, 6).Text) * 100, 2)

            ' The numerator is the row 47 total minus the row 41 total.
            .Cell(36, 5).Text = Val(.Cell(47, 14).Text) - Val(.Cell(41, 14).Text)
            .Cell(36, 6).Text = Math.Round((Val(.Cell(25, 14).Text) + Val(.Cell(52, 14).Text)) / 2, 2)
            .Cell(36, 7).Text = Math.Round(Val(.Cell(36, 5).Text) / Val(.Cell(36, 6).Text) * 100, 2)

            .Cell(37, 5).Text = Val(.Cell(37, 14).Text) + Val(.Cell(26, 14).Text) - Val(.Cell(20, 14).Text)
            .Cell(37, 6).Text = Val(.Cell(14, 14).Text)
            .Cell(37, 7).Text = Math.Round(Val(.Cell(37, 5).Text) / Val(.Cell(37, 6).Text) * 100, 2)

            .Cell(38, 5).Text = Val(.Cell(27, 14).Text) + Val(.Cell(28, 14).Text)
            .Cell(38, 6).Text = Val(.Cell(14, 14).Text)
            .Cell(38, 7).Text = Math.Round(Val(.Cell(38, 5).Text) / Val(.Cell(38, 6).Text) * 100, 2)

            .Cell(39, 5).Text = Val(.Cell(27, 14).Text)
            .Cell(39, 6).Text = Val(.Cell(25, 14).Text)
            .Cell(39, 7).Text = Math.Round(Val(.Cell(39, 5).Text) / Val(.Cell(39, 6).Text) * 100, 2)

            ' Subtracts the opening figure in cell (52,14) from the current total in cell (25,14),
            ' then shows that difference as a percentage of the opening figure.
            .Cell(50, 5).Text = Val(.Cell(25, 14).Text) - Val(.Cell(52, 14).Text)
            .Cell(50, 6).Text = Val(.Cell(52, 14).Text)
            .Cell(50, 7).Text = Math.Round(Val(.Cell(50, 5).Text) / Val(.Cell(50, 6).Text) * 100, 2)

            ' Rows whose column 7 value is 0 are hidden by setting their height to 0. Any column 7
            ' value outside the range set by columns 15 and 16 of the template is shaded red; a
            ' blank bound counts as 0.
            For r = 7 To .Rows - 1
                If Val(.Cell(r, 7).Text) = 0 Then .Row(r).Height = 0
                If Not ((Val(.Cell(r, 7).Text) >= Val(.Cell(r, 15).Text)) And (Val(.Cell(r, 7).Text) <= Val(.Cell(r, 16).Text))) Then
                    .Cell(r, 7).BackColor = Color.Red
                End If
            Next

        End With
    End Sub

    Private Sub ButtExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExport.Click
        Excel_Dump(BimGrid)
    End Sub

    ''' <summary>
    ''' Closes the connection that FrmPearls_Load opened.
    ''' </summary>
    Private Sub FrmPearls_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        BimConn.Close()
    End Sub
End Class
