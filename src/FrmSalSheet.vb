' Builds a monthly salary sheet in a FlexCell grid loaded from a report template, and can post the
' sheet's amounts into the mainledger table as paired debit and credit rows. One MySQL connection
' stays open while the form is open, and all queries and inserts run on it. Settings, ledger
' codes, percentages and labels are read from cells of MuliFormNep.MainGrid. Report_Design must
' run before each fill, because reopening the template clears earlier rows and resets the row 100
' totals that Show_Employee and Show_Statement add onto. Show_Employee fills rows from staff
' records and enables posting; Post_Tranjeksan then reads the amounts back out of the grid cells.
' Show_Statement instead rebuilds the balamtlist table from ledger sums and shows a period view
' with posting disabled.
Imports MySqlConnector
Imports System.IO
Imports FlexCell
Imports System.Windows.Forms

''' <summary>
''' Besides the controls, the form keeps one connection and the values for the row being posted,
''' which Make_AcGrpCol_AcGrpVal_IDNO and Post_Tranjeksan share through fields rather than
''' parameters.
''' </summary>
Public Class FrmSalSheet

    ''' <summary>
    ''' Opened in FrmSalSheet_Load and closed in FrmSalSheet_Closed, and every command in the form
    ''' runs on it. Only one data reader may be open on it at a time, so each reader here is closed
    ''' before the next command is run.
    ''' </summary>
    Private BimConn As MySqlConnection
    Private BimCmnd As MySqlCommand
    Private BimRdr As MySqlDataReader
    ''' <summary>
    ''' Confirmation question shown by ButtPost_Click; posting runs only on a Yes answer.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई यो कारोवार खातामा चढाउन चाहनुहुन्छ ?"
    ''' <summary>
    ''' Shown once, after Post_Tranjeksan has worked through every grid row.
    ''' </summary>
    Dim MsgAddA As String = "खातामा तलवभत्ता चढाउने कार्य सफलतापुर्वक सम्पन्न भयो ।"
    Dim logmsg As String
    ''' <summary>
    ''' AccGrpCol and AccGrpVal are spliced into the INSERT column list and the VALUES list. They
    ''' are either both empty or ", AccGroup" and ", &lt;code&gt;", so the two lists always stay the
    ''' same length.
    ''' </summary>
    Dim AccGrpCol As String
    Dim AccGrpVal As String
    ''' <summary>
    ''' Staff number written into the IDNO column of the next credit-side or deduction insert. Every
    ''' Make_AcGrpCol_AcGrpVal_IDNO call reassigns it, so its value depends on which call ran last.
    ''' </summary>
    Dim IDNO As Integer
    ''' <summary>
    ''' Member number of the grid row being posted, taken from column 5.
    ''' Get_IDNO_BY_Membdino_AccGroup both filters on it and falls back to it, so it must be set
    ''' before Make_AcGrpCol_AcGrpVal_IDNO is called.
    ''' </summary>
    Dim MembIDNO As Integer

    Private Sub FrmSalSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The connection string comes from MuliFormNep.ConnStr; the connection stays open for the
        ' life of the form.
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            ' Every step that needs the database or the grid sits inside the Try. If any step
            ' throws, the message is shown and the later steps, such as setting the month and the
            ' two dates, are skipped.
            BimConn.Open()
            Report_Design()
            Load_Branchs()
            ' Characters five and six of MainGrid cell (24,2) are read as a month number and
            ' turned into a zero-based index: "05" gives 5 - 1 = 4. Math.Abs turns "00" into 1
            ' rather than -1, and text that CDbl cannot read throws into the Catch. Setting the
            ' index raises CmbMonth_SelectedIndexChanged, which rewrites the title cell.
            CmbMonth.SelectedIndex = Math.Abs(CDbl(Mid(MuliFormNep.MainGrid.Cell(24, 2).Text, 5, 2)) - 1)
            ' Default period: the start date comes from MainGrid cell (32,2) and the end date from
            ' cell (30,2). Cell (30,2) is also the one Add_Posting_Params uses as the posting
            ' date.
            TxtStDate.Text = MuliFormNep.MainGrid.Cell(32, 2).Text
            TxtEnDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click


        ' The template is reloaded first so that old rows past the new last row disappear and the
        ' row 100 totals restart, instead of adding onto the previous fill.
        Report_Design()
        Show_Employee()

    End Sub

    ''' <summary>
    ''' Reloads the SalarySheet.flx layout from the ReportNp folder beside the executable, then
    ''' fills the header cells. The reload replaces the grid's whole content, so callers run this
    ''' before writing any rows.
    ''' </summary>
    Private Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNp\SalarySheet.flx")
            ' Records the loaded template's file name without extension, here SalarySheet, in
            ' MainGrid cell (40,2).
            MuliFormNep.MainGrid.Cell(40, 2).Text = Path.GetFileNameWithoutExtension(.Filename)
            ' Header lines two and three copy MainGrid cells (3,2) and (4,2).
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(3, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
            ' Title line: the first four characters of lblDayStrt, then the month name, then fixed
            ' template text. CmbMonth_SelectedIndexChanged builds the same string.
            .Cell(4, 3).Text = " " & Mid(MuliFormNep.lblDayStrt.Text, 1, 4) & " " & CmbMonth.Text & " dlxgfsf] tnaL e/kfO"
            ' The footer takes a fixed prefix plus the date in MainGrid (32,2). Cell (102,1) takes
            ' MainGrid (20,2), the same cell that is posted as EntryBy.
            .Cell(104, 1).Text = "ldltM " & MuliFormNep.MainGrid.Cell(32, 2).Text
            .Cell(102, 1).Text = MuliFormNep.MainGrid.Cell(20, 2).Text
        End With
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        ' Hands the grid, as currently filled, to MoreJOBs.Excel_Dump.
        MoreJOBs.Excel_Dump(BimGrid)
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    ''' <summary>
    ''' Rebuilds balamtlist from mainledger sums for the chosen date range, then lists one grid row
    ''' per member whose total is positive. The grid reuses Show_Employee's column layout, but the
    ''' amounts are ledger balances for the period rather than figures from the staff records.
    ''' Columns 21 to 29 are left unfilled.
    ''' </summary>
    Sub Show_Statement()
        Dim tbl, qrystr As String
        Dim Yearled As String
        Yearled = If(TxtStDate.Text < MuliFormNep.MainGrid.Cell(32, 2).Text, "pastyear", "mainledger")
        Dim branch As String
        ' Branch filter as SQL text: combo index 0 becomes BrCode 1, and index 2 becomes BrCode 3.
        ' With no selection (index -1, as after lblBranch_Click) every branch is included. Only
        ' the listing query uses this filter; balamtlist is built for all branches.
        branch = If(cmbBranch.SelectedIndex >= 0, "AND (s.BrCode = " + CStr(Val(cmbBranch.SelectedIndex) + 1) + ")", "")
        ' Each ledger code comes from column 6 of MainGrid rows 29, 30, 31, 32, 43, 44 and 45, and
        ' the debit and credit code of each pair read the same cell. A blank cell becomes "0", so
        ' the CASE comparisons below stay valid SQL.
        Dim debledgcode As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(29, 6).Text), MuliFormNep.MainGrid.Cell(29, 6).Text, "0")
        Dim crdledgcode As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(29, 6).Text), MuliFormNep.MainGrid.Cell(29, 6).Text, "0")
        Dim crdledgcode2 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(30, 6).Text), MuliFormNep.MainGrid.Cell(30, 6).Text, "0")
        Dim debledgcode2 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(30, 6).Text), MuliFormNep.MainGrid.Cell(30, 6).Text, "0")
        Dim crdledgcode3 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(31, 6).Text), MuliFormNep.MainGrid.Cell(31, 6).Text, "0")
        Dim debledgcode3 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(31, 6).Text), MuliFormNep.MainGrid.Cell(31, 6).Text, "0")
        Dim crdledgcode4 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(32, 6).Text), MuliFormNep.MainGrid.Cell(32, 6).Text, "0")
        Dim debledgcode4 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(32, 6).Text), MuliFormNep.MainGrid.Cell(32, 6).Text, "0")
        Dim debledgcode5 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(43, 6).Text), MuliFormNep.MainGrid.Cell(43, 6).Text, "0")
        Dim crdledgcode5 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(43, 6).Text), MuliFormNep.MainGrid.Cell(43, 6).Text, "0")
        Dim debledgcode6 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(44, 6).Text), MuliFormNep.MainGrid.Cell(44, 6).Text, "0")
        Dim crdledgcode6 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(44, 6).Text), MuliFormNep.MainGrid.Cell(44, 6).Text, "0")
        Dim debledgcode7 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(45, 6).Text), MuliFormNep.MainGrid.Cell(45, 6).Text, "0")
        Dim crdledgcode7 As String = If(Not String.IsNullOrWhiteSpace(MuliFormNep.MainGrid.Cell(45, 6).Text), MuliFormNep.MainGrid.Cell(45, 6).Text, "0")
        ' balamtlist is emptied and refilled on every call, with one row per member, account group
        ' and staff number; opening entries are excluded by IsOpening=0. The seven sums fill the
        ' listed columns by position, not by alias: OpnDeb, OpnCrd, CurDeb, CurCrd, RegInt,
        ' PrvInt, PnlAmt. For example, a 20000 debit and a 500 credit on the first code, both
        ' outside AccType 149 to 151, give OpnDeb 19500.
        tbl = "Delete From balamtlist; 
                    INSERT INTO balamtlist (MembIDNo, AccGroup, IDNO, OpnDeb, OpnCrd, CurDeb, CurCrd, RegInt, PrvInt, PnlAmt)
                    SELECT m.MembIDNO, m.AccGroup, m.IDNO,

                        SUM(CASE WHEN DebledgCode = " & debledgcode & " AND AccType NOT IN(149,150,151) THEN DebAmtRs ELSE 0 END) -
                        SUM(CASE WHEN CrdledgCode = " & crdledgcode & " AND AccType NOT IN(149,150,151) THEN CrdAmtRs ELSE 0 END) AS TotTalabBhatta,

                        SUM(CASE WHEN CrdledgCode = " & crdledgcode2 & " THEN CrdAmtRs ELSE 0 END) -
                        SUM(CASE WHEN DebledgCode = " & debledgcode2 & " THEN DebAmtRs ELSE 0 END) AS BhuktaniTalab,

                        SUM(CASE WHEN CrdledgCode = " & crdledgcode3 & " THEN CrdAmtRs ELSE 0 END) -
                        SUM(CASE WHEN DebledgCode = " & debledgcode3 & " THEN DebAmtRs ELSE 0 END) AS HitKosh,

                        SUM(CASE WHEN CrdledgCode = " & crdledgcode4 & " THEN CrdAmtRs ELSE 0 END) -
                        SUM(CASE WHEN DebledgCode = " & debledgcode4 & " THEN DebAmtRs ELSE 0 END) AS SurakshyaKar,

                        SUM(CASE WHEN DebledgCode = " & debledgcode5 & " AND AccType=149 THEN DebAmtRs ELSE 0 END) -
                        SUM(CASE WHEN CrdledgCode = " & crdledgcode5 & " AND AccType=149 THEN CrdAmtRs ELSE 0 END) AS GradeKharcha,

                        SUM(CASE WHEN DebledgCode = " & debledgcode6 & " AND AccType=150 THEN DebAmtRs ELSE 0 END) -
                        SUM(CASE WHEN CrdledgCode = " & crdledgcode6 & " AND AccType=150 THEN CrdAmtRs ELSE 0 END) AS BhattaKharcha,

                        SUM(CASE WHEN DebledgCode = " & debledgcode7 & " AND AccType=151 THEN DebAmtRs ELSE 0 END) -
                        SUM(CASE WHEN CrdledgCode = " & crdledgcode7 & " AND AccType=151 THEN CrdAmtRs ELSE 0 END) AS SanchyaKosh
                       FROM mainledger m , infostaff s
                       WHERE (s.MembIDNO=m.MembIDNO AND s.IDNO=m.IDNO) AND  TheDate >= @StDate AND TheDate <= @EnDate AND m.IsOpening=0 
                    GROUP BY m.MembIDNO, m.AccGroup, m.IDNO;"
        Dim cmnd As New MySqlCommand(tbl, BimConn)
        ' Both dates go in as the raw text of the two boxes, and the range includes both ends.
        cmnd.Parameters.AddWithValue("@StDate", TxtStDate.Text)
        cmnd.Parameters.AddWithValue("@EnDate", TxtEnDate.Text)
        cmnd.ExecuteNonQuery()


        ' Data rows start at grid row 7 and row 100 is the totals row, which leaves rows 7 to 99
        ' for people.
        Dim ctr As Long = 7
        ' Reader columns: 0 member number, 1 staff number, 2 name, 3 post, 10 to 15 the sums of
        ' OpnDeb, RegInt, PrvInt, PnlAmt, CurDeb and CurCrd, and 16 PAN. Grouping by member folds
        ' all of a member's staff numbers and groups into one row. HAVING drops members whose six
        ' sums add up to zero or less.
        qrystr = "select s.membidno, s.IDNO, i.memname, s.post, s.salaryscale, s.GradeNo, s.graderate, s.allowance, s.pfadd, s.pfcut, SUM(b.OpnDeb), SUM(b.RegInt), SUM(b.PrvInt), SUM(b.PnlAmt), SUM(b.CurDeb), SUM(b.CurCrd), s.PANno
                from infostaff s, infomember i , balamtlist b where (s.statcode = 0) " & branch & " and (s.membidno = i.membidno) AND (s.MembIDNO=b.MembIDNO) AND (s.IDNO=b.IDNO) Group by b.MembIDNO  having ( SUM(b.OpnDeb)+ SUM(b.RegInt)+ SUM(b.PrvInt)+ SUM(b.PnlAmt)+ SUM(b.CurDeb)+ SUM(b.CurCrd))>0 order by s.salaryscale desc"
        cmnd = New MySqlCommand(qrystr, BimConn)
        Dim rdr As MySqlDataReader = cmnd.ExecuteReader
        With BimGrid
            ' The period title replaces the month title that Report_Design wrote.
            .Cell(4, 3).Text = "ldlt " & TxtStDate.Text & " b]lv " & TxtEnDate.Text & " ;Ddsf] kfl/>lds -tnj_ vr{"
            .Cell(6, 6).Text = "तलब खर्च"
            While rdr.Read
                ' Each filled row copies the height of row 7 and is made visible.
                .Row(ctr).Height = .Row(7).Height
                .Row(ctr).Visible = True
                '----1-SN-ctr-6)-7-----


                .Cell(ctr, 1).Text = ctr - 6
                .Cell(ctr, 2).Text = rdr(1).ToString
                .Cell(ctr, 3).Text = rdr(2).ToString
                .Cell(ctr, 4).Text = rdr(3).ToString

                .Cell(ctr, 5).Text = rdr(0).ToString

                ' Column 6 gets SUM(OpnDeb), the period's net entries on the first code outside
                ' AccType 149 to 151.
                .Cell(ctr, 6).Text = Val(rdr(10).ToString)


                .Cell(ctr, 7).Text = rdr(5).ToString
                .Cell(ctr, 8).Text = rdr(6).ToString
                ' Column 9 takes the AccType 149 sum, column 10 the AccType 150 sum, and column 12
                ' the AccType 151 sum.
                .Cell(ctr, 9).Text = Val(rdr(11).ToString)
                .Cell(ctr, 10).Text = Val(rdr(12).ToString)
                ' Gross is rebuilt from the cells already written: 20000 + 1000 + 2000 = 23000.
                .Cell(ctr, 11).Text = Val(.Cell(ctr, 6).Text) + Val(.Cell(ctr, 9).Text) + Val(.Cell(ctr, 10).Text)
                .Cell(ctr, 12).Text = Val(rdr(13).ToString)
                ' Column 13 adds column 12 to the gross: 23000 + 500 = 23500.
                .Cell(ctr, 13).Text = Val(.Cell(ctr, 11).Text) + Val(.Cell(ctr, 12).Text)
                .Cell(ctr, 14).Text = Val(rdr(14).ToString)
                ' Column 15 multiplies each amount by a percentage from MainGrid column 6 and
                ' divides by 100. Columns 6 and 9 use row 3, column 10 uses row 4, and column 12
                ' uses row 5. With 20000, 1000, 2000 and 500 and percentages 1, 0 and 10: 200 + 10
                ' + 0 + 50 = 260. Show_Employee uses the same formula.
                .Cell(ctr, 15).Text = (Val(.Cell(ctr, 6).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(3, 6).Text) + (Val(.Cell(ctr, 9).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(3, 6).Text) + (Val(.Cell(ctr, 10).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(4, 6).Text) + (Val(.Cell(ctr, 12).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(5, 6).Text)
                ' Net is column 13 minus columns 14 and 15; with column 14 at 0, 23500 - 260 =
                ' 23240.
                .Cell(ctr, 16).Text = Val(.Cell(ctr, 13).Text) - (Val(.Cell(ctr, 14).Text) + Val(.Cell(ctr, 15).Text))
                '---------------------
                .Cell(ctr, 17).Text = rdr(16).ToString

                ' Totals accumulate onto whatever row 100 already holds, so they come out right
                ' only after Report_Design has reloaded the template.
                .Cell(100, 6).Text = Val(.Cell(100, 6).Text) + Val(.Cell(ctr, 6).Text)
                .Cell(100, 9).Text = Val(.Cell(100, 9).Text) + Val(.Cell(ctr, 9).Text)
                .Cell(100, 10).Text = Val(.Cell(100, 10).Text) + Val(.Cell(ctr, 10).Text)
                .Cell(100, 11).Text = Val(.Cell(100, 11).Text) + Val(.Cell(ctr, 11).Text)
                .Cell(100, 12).Text = Val(.Cell(100, 12).Text) + Val(.Cell(ctr, 12).Text)
                .Cell(100, 13).Text = Val(.Cell(100, 13).Text) + Val(.Cell(ctr, 13).Text)
                .Cell(100, 14).Text = Val(.Cell(100, 14).Text) + Val(.Cell(ctr, 14).Text)
                .Cell(100, 15).Text = Val(.Cell(100, 15).Text) + Val(.Cell(ctr, 15).Text)
                .Cell(100, 16).Text = Val(.Cell(100, 16).Text) + Val(.Cell(ctr, 16).Text)
                ctr += 1
            End While
            ' Every hidden column is opened at width 118, then 7, 8 and 17 are hidden again.
            For i = 1 To .Cols - 1
                If .Column(i).Width = 0 Then .Column(i).Width = 118
            Next
            .Column(7).Width = 0
            .Column(8).Width = 0
            .Column(17).Width = 0
        End With
        ' The reader is closed so the shared connection can run the next command.
        rdr.Close()
    End Sub

    ''' <summary>
    ''' Lists active staff (statcode 0) of the chosen branch, or of all branches, from infostaff
    ''' joined to infomember, largest salary scale first. For each row it computes gross pay,
    ''' additions, deductions, tax and net pay in the grid. Post_Tranjeksan later posts exactly
    ''' these cells.
    ''' </summary>
    Sub Show_Employee()
        Dim branch As String
        If cmbBranch.SelectedIndex >= 0 Then
            branch = "AND (s.BrCode = " + CStr(Val(cmbBranch.SelectedIndex) + 1) + ")"
        Else
            branch = ""
        End If
        Dim ctr As Long = 7
        ' Reader columns follow the select order: 8 and 9 are pfadd and pfcut, 10 is PAN, 11 to 16
        ' are the NLK, Grant and Ins add and cut pairs, and 17 is IncTax.
        Dim cmnd As New MySqlCommand("select s.membidno, s.IDNO, i.memname, s.post, s.salaryscale, s.GradeNo, s.graderate, s.allowance, s.pfadd, s.pfcut, s.PANno, s.NLKAdd, s.NLKCut, s.GrantAdd, s.GrantCut, s.InsAdd, s.InsCut, s.IncTax from infostaff s, infomember i where (s.statcode = 0) " & branch & " and (s.membidno = i.membidno) order by s.salaryscale desc", BimConn)
        Dim rdr As MySqlDataReader = cmnd.ExecuteReader
        While rdr.Read
            With BimGrid
                .Row(ctr).Height = .Row(7).Height
                .Row(ctr).Visible = True

                '----1-SN-ctr-6)-7-----
                .Cell(ctr, 1).Text = ctr - 6
                .Cell(ctr, 2).Text = rdr(1).ToString
                .Cell(ctr, 3).Text = rdr(2).ToString
                .Cell(ctr, 4).Text = rdr(3).ToString
                ' Column 5 holds the member number and column 2 the staff number; Post_Tranjeksan
                ' reads both back when posting.
                .Cell(ctr, 5).Text = rdr(0).ToString
                .Cell(ctr, 6).Text = rdr(4).ToString
                .Cell(ctr, 7).Text = rdr(5).ToString
                .Cell(ctr, 8).Text = rdr(6).ToString
                .Cell(ctr, 10).Text = rdr(7).ToString
                ' Columns 21 to 29 keep the raw amounts. Columns 21, 23, 25 and 27 are additions,
                ' columns 22, 24, 26 and 28 are deductions, and column 29 is IncTax.
                ' Post_Tranjeksan posts each of them separately.
                .Cell(ctr, 21).Text = rdr(8).ToString
                .Cell(ctr, 22).Text = rdr(9).ToString
                .Cell(ctr, 17).Text = rdr(10).ToString
                .Cell(ctr, 23).Text = rdr(11).ToString
                .Cell(ctr, 24).Text = rdr(12).ToString
                .Cell(ctr, 25).Text = rdr(13).ToString
                .Cell(ctr, 26).Text = rdr(14).ToString
                .Cell(ctr, 27).Text = rdr(15).ToString
                .Cell(ctr, 28).Text = rdr(16).ToString
                .Cell(ctr, 29).Text = rdr(17).ToString


                ' The grade amount is the grade count times the rate: 3 × 500 = 1500.
                .Cell(ctr, 9).Text = Val(.Cell(ctr, 7).Text) * Val(.Cell(ctr, 8).Text)
                ' Gross is scale plus grade amount plus allowance: 30000 + 1500 + 2000 = 33500.
                .Cell(ctr, 11).Text = Val(.Cell(ctr, 6).Text) + Val(.Cell(ctr, 9).Text) + Val(.Cell(ctr, 10).Text)
                ' Column 12 sums the four addition columns, and column 14 below sums the four
                ' deduction columns.
                .Cell(ctr, 12).Text = Val(.Cell(ctr, 21).Text) + Val(.Cell(ctr, 23).Text) + Val(.Cell(ctr, 25).Text) + Val(.Cell(ctr, 27).Text)
                .Cell(ctr, 13).Text = Val(.Cell(ctr, 11).Text) + Val(.Cell(ctr, 12).Text)
                .Cell(ctr, 14).Text = Val(.Cell(ctr, 22).Text) + Val(.Cell(ctr, 24).Text) + Val(.Cell(ctr, 26).Text) + Val(.Cell(ctr, 28).Text)
                ' Tax uses the percentage formula shared with Show_Statement; the IncTax value in
                ' column 29 is not part of it.
                .Cell(ctr, 15).Text = (Val(.Cell(ctr, 6).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(3, 6).Text) + (Val(.Cell(ctr, 9).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(3, 6).Text) + (Val(.Cell(ctr, 10).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(4, 6).Text) + (Val(.Cell(ctr, 12).Text) / 100) * Val(MuliFormNep.MainGrid.Cell(5, 6).Text)
                ' Net is column 13 minus deductions and tax; for example, 35000 - (1200 + 335) =
                ' 33465.
                .Cell(ctr, 16).Text = Val(.Cell(ctr, 13).Text) - (Val(.Cell(ctr, 14).Text) + Val(.Cell(ctr, 15).Text))
                ' Row 100 totals grow row by row from what the freshly loaded template holds.
                .Cell(100, 6).Text = Val(.Cell(100, 6).Text) + Val(.Cell(ctr, 6).Text)
                .Cell(100, 9).Text = Val(.Cell(100, 9).Text) + Val(.Cell(ctr, 9).Text)
                .Cell(100, 10).Text = Val(.Cell(100, 10).Text) + Val(.Cell(ctr, 10).Text)
                .Cell(100, 11).Text = Val(.Cell(100, 11).Text) + Val(.Cell(ctr, 11).Text)
                .Cell(100, 12).Text = Val(.Cell(100, 12).Text) + Val(.Cell(ctr, 12).Text)
                .Cell(100, 13).Text = Val(.Cell(100, 13).Text) + Val(.Cell(ctr, 13).Text)
                .Cell(100, 14).Text = Val(.Cell(100, 14).Text) + Val(.Cell(ctr, 14).Text)
                .Cell(100, 15).Text = Val(.Cell(100, 15).Text) + Val(.Cell(ctr, 15).Text)
                .Cell(100, 16).Text = Val(.Cell(100, 16).Text) + Val(.Cell(ctr, 16).Text)
            End With
            ctr += 1
        End While
        rdr.Close()
        ' Posting is enabled only if at least one row was filled; ctr still at 7 means the reader
        ' returned no rows.
        If ctr > 7 Then ButtPost.Enabled = True
    End Sub

    ''' <summary>
    ''' Sums every cell in the current selection and counts each cell, including text that Val reads
    ''' as 0. Selecting 100, 200 and a name gives a total of 300, a count of 3 and an average of
    ''' 100. The result goes to MuliFormNep.LblJodJamma, with prefixes from MainGrid column 8, rows
    ''' 4 to 6.
    ''' </summary>
    Private Sub BimGrid_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles BimGrid.Click

        Dim Total As Double
        Dim Average As Double
        Dim Count As Long

        Dim rowctr As Long
        Dim colctr As Long

        'what follows detects what was clicked - a cell or selection, in any case it begins at the first row and first column in what was selected, and continues to the last row and column that is marked
        With BimGrid

            For colctr = .Selection.FirstCol To .Selection.LastCol
                'sum the numbers in this column for the selected cells and increment our count
                For rowctr = .Selection.FirstRow To .Selection.LastRow
                    Total = Total + Val(.Cell(rowctr, colctr).Text)
                    Count = Count + 1
                    ' The average is recomputed after each cell. Count has always been incremented
                    ' before the division, so it never divides by zero.
                    Average = Total / Count
                Next
            Next
        End With
        'output total, average and count.
        'the count variable is always those numbers that are aggregated for the average.


        MuliFormNep.LblJodJamma.Text = MuliFormNep.MainGrid.Cell(4, 8).Text & Math.Round(Total, 2) & ", " & MuliFormNep.MainGrid.Cell(5, 8).Text & Math.Round(Average, 2) & ", " & MuliFormNep.MainGrid.Cell(6, 8).Text & Count

    End Sub

    ''' <summary>
    ''' Chooses the account target for the next insert from MainGrid (Cellrow, CellCol), the same
    ''' cell whose value that insert uses as its ledger code. If the cell's whole-number value is
    ''' 30, the insert gets an AccGroup column set to the cell's text, and IDNO is looked up for
    ''' MembIDNO and that group. Otherwise IDNO becomes MembIDNO and no AccGroup is added. Build the
    ''' insert right after the call.
    ''' </summary>
    Public Sub Make_AcGrpCol_AcGrpVal_IDNO(Cellrow As Integer, CellCol As Integer)
        If Int(Val(MuliFormNep.MainGrid.Cell(Cellrow, CellCol).Text)) = 30 Then
            AccGrpCol = ", AccGroup"
            ' The text goes in unparsed, while the test and the lookup use Val of it; 30.5 passes,
            ' since Int(30.5) = 30.
            AccGrpVal = ", " & MuliFormNep.MainGrid.Cell(Cellrow, CellCol).Text
            IDNO = Get_IDNO_BY_Membdino_AccGroup(Val(MuliFormNep.MainGrid.Cell(Cellrow, CellCol).Text))
        Else
            IDNO = MembIDNO
            AccGrpCol = ""
            AccGrpVal = ""
        End If
    End Sub

    ''' <summary>
    ''' Walks grid rows 7 to 99. For each positive amount cell it inserts a debit row and a credit
    ''' row of the same amount under one voucher, on two different ledger codes from MainGrid column
    ''' 12. AccType marks the source: 148 column 6, 149 column 9, 150 column 10, 151 column 21, 152
    ''' column 22, 153 column 15, and 154 columns 23 to 29. Nothing here wraps the inserts in a
    ''' transaction or Try, so an exception stops the run, keeps the rows already inserted, and
    ''' skips the log and message.
    ''' </summary>
    Public Sub Post_Tranjeksan()

        ' Every insert reads its voucher number from MuliFormNep.lblLastVch, so the whole run
        ' shares the value that label holds after this call.
        MuliFormNep.Get_New_Vch()
        Dim ctr As Long
        Dim qrystr As String

        ' The loop stops before row 100, the totals row, so totals are never posted. Rows whose
        ' amounts are all zero or less post nothing.
        ctr = 7
        Do
            ' The shared connection is reopened if it is closed, checked once per row.
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            With BimGrid
                ' Show_Employee fills column 2 from s.IDNO and column 5 from s.membidno. Both are
                ' set from the grid only here, once per row.
                MembIDNO = Val(.Cell(ctr, 5).Text)
                IDNO = Val(.Cell(ctr, 2).Text)

                '========================== Posting trasection to database ===========================================================

                If Val(.Cell(ctr, 6).Text) > 0 Then  'Talab_Bhatta
                    ' Debit line on the ledger in MainGrid (3,12). Every insert also takes
                    ' TheDateSN from MainGrid (31,2) and BrCode from the raw text of (19,2), and
                    ' writes 0 to BalAmtRs, BillNo and IsOpening.
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (148, " & MembIDNO & ", " & IDNO & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(3, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 6).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmnda As New MySqlCommand(qrystr, BimConn)
                    ' Particular is the label in MainGrid (3,11) plus the month. DebNote is the
                    ' employee name from column 3, and CrdNote is the header text in grid row 6
                    ' plus the month.
                    Add_Posting_Params(Cmnda, MuliFormNep.MainGrid.Cell(3, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 6).Text & ", " & CmbMonth.Text)
                    Cmnda.ExecuteNonQuery()
                    ' This call overwrites IDNO, AccGrpCol and AccGrpVal for the rest of the row,
                    ' so the first insert of each following addition block takes the staff number
                    ' from column 2 again.
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    ' Credit line for the same amount on the ledger in MainGrid (6,12). Every
                    ' addition block credits this ledger, while every deduction block debits it.
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (148, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 6).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndb As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndb, MuliFormNep.MainGrid.Cell(3, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 6).Text & ", " & CmbMonth.Text)
                    Cmndb.ExecuteNonQuery()
                End If

                If Val(.Cell(ctr, 9).Text) > 0 Then  'Sarwik  Bhatta
                    ' Column 9 debits the ledger in MainGrid (5,12) under AccType 149, with its
                    ' label from MainGrid (5,11).
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (149, " & MembIDNO & ", " & Val(.Cell(ctr, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(5, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 9).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndc As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndc, MuliFormNep.MainGrid.Cell(5, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 6).Text & ", " & CmbMonth.Text)
                    Cmndc.ExecuteNonQuery()
                    ' For the above transaction we are making additional transactions

                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)

                    ' The credit line goes to MainGrid (6,12), carrying whatever IDNO and AccGroup
                    ' the call just above chose.
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (149, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 9).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndd As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndd, MuliFormNep.MainGrid.Cell(5, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 6).Text & ", " & CmbMonth.Text)
                    Cmndd.ExecuteNonQuery()



                End If

                If Val(.Cell(ctr, 10).Text) > 0 Then  'Bhatta Bhatta
                    ' Column 10 takes its ledger and label from MainGrid row 4 under AccType 150.
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (150, " & MembIDNO & ", " & Val(.Cell(ctr, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(4, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 10).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmnde As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmnde, MuliFormNep.MainGrid.Cell(4, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 8).Text & ", " & CmbMonth.Text)
                    Cmnde.ExecuteNonQuery()
                    ' For the above transaction we are making additional transactions

                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (150, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 10).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndf As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndf, MuliFormNep.MainGrid.Cell(4, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 8).Text & ", " & CmbMonth.Text)
                    Cmndf.ExecuteNonQuery()


                End If

                If Val(.Cell(ctr, 21).Text) > 0 Then  'PF Add
                    ' Column 21 debits MainGrid (8,12) under AccType 151, and fixed text follows
                    ' the label from (8,11).
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (151, " & MembIDNO & ", " & Val(.Cell(ctr, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(8, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 21).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim CmndG As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(CmndG, MuliFormNep.MainGrid.Cell(8, 11).Text & "yk -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 21).Text & ", " & CmbMonth.Text)
                    CmndG.ExecuteNonQuery()
                    ' For the above transaction we are making additional transactions

                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (151, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 21).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndh As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndh, MuliFormNep.MainGrid.Cell(8, 11).Text & "yk -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 21).Text & ", " & CmbMonth.Text)
                    Cmndh.ExecuteNonQuery()


                End If


                ' Deduction pattern: the ledger in MainGrid (6,12) is debited and the ledger in
                ' another MainGrid row is credited. Each line has its own
                ' Make_AcGrpCol_AcGrpVal_IDNO call, so IDNO and AccGroup follow that line's ledger
                ' cell.
                If Val(.Cell(ctr, 22).Text) > 0 Then  'PF CuT
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (152, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 22).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndi As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndi, MuliFormNep.MainGrid.Cell(7, 11).Text & "s§L -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 22).Text & ", " & CmbMonth.Text)
                    Cmndi.ExecuteNonQuery()

                    ' This second call re-selects IDNO and AccGroup for the row 7 ledger before
                    ' the credit line is built.
                    Make_AcGrpCol_AcGrpVal_IDNO(7, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (152, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(7, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 22).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndj As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndj, MuliFormNep.MainGrid.Cell(7, 11).Text & "s§L -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 22).Text & ", " & CmbMonth.Text)
                    Cmndj.ExecuteNonQuery()
                End If

                ' Column 15 is the tax computed by the show methods. Its credit goes to MainGrid
                ' (16,12), labelled from (16,11).
                If Val(.Cell(ctr, 15).Text) > 0 Then  'IncomeTax Deduction
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (153, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 15).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndk As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndk, MuliFormNep.MainGrid.Cell(16, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 15).Text & ", " & CmbMonth.Text)
                    Cmndk.ExecuteNonQuery()


                    ' MembIDNO and IDNO are written as 0, so this credit line carries no member or
                    ' staff number.
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (153, 0,
                            0, @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(16, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 15).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndl As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndl, MuliFormNep.MainGrid.Cell(16, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 15).Text & ", " & CmbMonth.Text)
                    Cmndl.ExecuteNonQuery()
                End If

                ' Columns 25, 26, 27, 28, 23, 24 and 29 all post under AccType 154. Their other
                ' ledgers come from MainGrid column 12, rows 10, 11, 14, 15, 12, 13 and 17
                ' respectively.
                If Val(.Cell(ctr, 25).Text) > 0 Then  ' Nagarik lagani Add
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & Val(.Cell(ctr, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(10, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 25).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndm As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndm, MuliFormNep.MainGrid.Cell(10, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 25).Text & ", " & CmbMonth.Text)
                    Cmndm.ExecuteNonQuery()
                    ' For the above transaction we are making additional transactions
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 25).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndn As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndn, MuliFormNep.MainGrid.Cell(10, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 25).Text & ", " & CmbMonth.Text)
                    Cmndn.ExecuteNonQuery()
                End If
                ' Column 26 debits (6,12) and credits (11,12), with a Make_AcGrpCol_AcGrpVal_IDNO
                ' call before each line.
                If Val(.Cell(ctr, 26).Text) > 0 Then  ' Nagarik lagani Cut

                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 26).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndo As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndo, MuliFormNep.MainGrid.Cell(11, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 26).Text & ", " & CmbMonth.Text)
                    Cmndo.ExecuteNonQuery()

                    Make_AcGrpCol_AcGrpVal_IDNO(11, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(11, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 26).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndp As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndp, MuliFormNep.MainGrid.Cell(11, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 26).Text & ", " & CmbMonth.Text)
                    Cmndp.ExecuteNonQuery()
                End If
                ' Column 27 debits (14,12) using the staff number from column 2, then credits
                ' (6,12).
                If Val(.Cell(ctr, 27).Text) > 0 Then  ' Dharauti Add
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & Val(.Cell(ctr, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(14, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 27).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndq As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndq, MuliFormNep.MainGrid.Cell(14, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 27).Text & ", " & CmbMonth.Text)
                    Cmndq.ExecuteNonQuery()

                    ' For the above transaction we are making aditional transactions
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 27).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndr As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndr, MuliFormNep.MainGrid.Cell(14, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 27).Text & ", " & CmbMonth.Text)
                    Cmndr.ExecuteNonQuery()
                End If
                ' Column 28 debits (6,12) and credits (15,12), each line with its own IDNO choice.
                If Val(.Cell(ctr, 28).Text) > 0 Then  ' Dharauti CuT
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 28).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmnds As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmnds, MuliFormNep.MainGrid.Cell(15, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 28).Text & ", " & CmbMonth.Text)
                    Cmnds.ExecuteNonQuery()

                    Make_AcGrpCol_AcGrpVal_IDNO(15, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(15, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 28).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndt As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndt, MuliFormNep.MainGrid.Cell(15, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 28).Text & ", " & CmbMonth.Text)
                    Cmndt.ExecuteNonQuery()
                End If
                ' Column 23 debits (12,12) and credits (6,12), labelled from (12,11).
                If Val(.Cell(ctr, 23).Text) > 0 Then  'Karmachari Kosh Add
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & Val(.Cell(ctr, 2).Text) & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(12, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 23).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndu As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndu, MuliFormNep.MainGrid.Cell(12, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 23).Text & ", " & CmbMonth.Text)
                    Cmndu.ExecuteNonQuery()
                    ' For the above transaction we are making additional transactions
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 23).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndv As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndv, MuliFormNep.MainGrid.Cell(12, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 23).Text & ", " & CmbMonth.Text)
                    Cmndv.ExecuteNonQuery()
                End If
                ' Column 24 debits (6,12) and credits (13,12), labelled from (13,11).
                If Val(.Cell(ctr, 24).Text) > 0 Then  'Karmachari Kosh CuT
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 24).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndw As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndw, MuliFormNep.MainGrid.Cell(13, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 24).Text & ", " & CmbMonth.Text)
                    Cmndw.ExecuteNonQuery()

                    Make_AcGrpCol_AcGrpVal_IDNO(13, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(13, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 24).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndx As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndx, MuliFormNep.MainGrid.Cell(13, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 24).Text & ", " & CmbMonth.Text)
                    Cmndx.ExecuteNonQuery()
                End If

                ' Column 29 holds IncTax from Show_Employee. It debits (6,12), and, as in the tax
                ' block, its credit line on (17,12) carries member and staff numbers 0.
                If Val(.Cell(ctr, 29).Text) > 0 Then  'Pension Cut
                    Make_AcGrpCol_AcGrpVal_IDNO(6, 12)
                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO " & AccGrpCol & ", TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, " & MembIDNO & ", " & IDNO & " " & AccGrpVal & ", @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", " & Val(MuliFormNep.MainGrid.Cell(6, 12).Text) & ", 0, @Particular, " & Val(.Cell(ctr, 29).Text) & ", 0, 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndy As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndy, MuliFormNep.MainGrid.Cell(17, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 29).Text & ", " & CmbMonth.Text)
                    Cmndy.ExecuteNonQuery()

                    qrystr = "INSERT INTO mainledger (AccType, MembIDNO, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, BalAmtRs, DebNote, CrdNote, BillNo, IsOpening, BrCode, EntryBy, ModiBy) VALUES (154, 0, 
                            0, @TheDate, " & Val(MuliFormNep.MainGrid.Cell(31, 2).Text) & ", " & Val(MuliFormNep.lblLastVch.Text) & ", 0, " & Val(MuliFormNep.MainGrid.Cell(17, 12).Text) & ", @Particular, 0, " & Val(.Cell(ctr, 29).Text) & ", 0, @DebNote, @CrdNote, 0, 0, " & MuliFormNep.MainGrid.Cell(19, 2).Text & ", @EntryBy,'-')"
                    Dim Cmndz As New MySqlCommand(qrystr, BimConn)
                    Add_Posting_Params(Cmndz, MuliFormNep.MainGrid.Cell(17, 11).Text & " -" & CmbMonth.Text & "_", .Cell(ctr, 3).Text, .Cell(6, 29).Text & ", " & CmbMonth.Text)
                    Cmndz.ExecuteNonQuery()
                End If
                '=================================
            End With
            ' Loop Until ctr = 100 visits rows 7 through 99 exactly once each.
            ctr += 1
        Loop Until ctr = 100

        logmsg = "Salary Posted into mainledger (bulk)"
        ' A single log entry covers the whole batch, and it is written only when every insert has
        ' succeeded.
        Write_Logs(logmsg)

        MessageBox.Show(MsgAddA)
        ' Disabled so the same sheet cannot be posted twice until Show_Employee fills the grid
        ' again.
        ButtPost.Enabled = False
    End Sub

    Private Sub Add_Posting_Params(cmnd As MySqlCommand, particular As String, debNote As String, crdNote As String)
        cmnd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
        cmnd.Parameters.AddWithValue("@Particular", particular)
        cmnd.Parameters.AddWithValue("@DebNote", debNote)
        cmnd.Parameters.AddWithValue("@CrdNote", crdNote)
        cmnd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
    End Sub

    ''' <summary>
    ''' Returns the IDNO of the first infodeposit row matching the current MembIDNO and the given
    ''' group, or MembIDNO itself when none matches, so the caller always receives a number.
    ''' </summary>
    Private Function Get_IDNO_BY_Membdino_AccGroup(accgroup As Double)

        Dim tbl As String
        ' Both values go into the SQL as numbers, so MembIDNO must already hold the current row's
        ' member number.
        tbl = " select IDNO from infodeposit where Membidno=" & MembIDNO & " AND Accgroup=" & accgroup & ""
        Dim Cmnda As New MySqlCommand(tbl, BimConn)
        ' The reader is closed on both paths before returning, which frees the shared connection
        ' for the insert that follows.
        Dim Rdrha As MySqlDataReader = Cmnda.ExecuteReader
        If Rdrha.Read Then
            Dim FoundIDNO As Integer = Val(Rdrha(0).ToString)
            Rdrha.Close()
            Return FoundIDNO
        Else
            Rdrha.Close()
            Return MembIDNO
        End If
    End Function

    Private Sub FrmSalSheet_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' Closes the connection opened in FrmSalSheet_Load.
        BimConn.Close()

    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        Dim response As Integer
        ' Only a Yes answer starts Post_Tranjeksan; any other answer leaves the ledger untouched.
        response = MsgBox(MsgAddQ, MsgBoxStyle.YesNo)
        If response = MsgBoxResult.Yes Then
            Post_Tranjeksan()
        End If
    End Sub

    ''' <summary>
    ''' Copies the main form's branch list in the same order, so an index here means the same branch
    ''' there, and starts on the main form's selection. The show methods turn this index into
    ''' BrCode.
    ''' </summary>
    Sub Load_Branchs()
        Dim ctr As Long
        For ctr = 0 To MuliFormNep.cmbBranch.Items.Count - 1
            Me.cmbBranch.Items.Add(MuliFormNep.cmbBranch.Items(ctr))
        Next
        Me.cmbBranch.SelectedIndex = MuliFormNep.cmbBranch.SelectedIndex
    End Sub

    ''' <summary>
    ''' Clearing the selection makes the next fill cover all branches; the combo is also unlocked
    ''' for a new choice.
    ''' </summary>
    Private Sub lblBranch_Click(sender As Object, e As EventArgs) Handles lblBranch.Click
        Try
            cmbBranch.SelectedIndex = -1
            cmbBranch.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When checked, every hidden column opens at width 119. When unchecked, only columns exactly
    ''' 119 wide close, so columns at other widths, such as the 118 set by Show_Statement, stay
    ''' open. Columns 19 and 20 are hidden either way.
    ''' </summary>
    Private Sub ChkAll_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAll.CheckedChanged
        Dim ctr As Long
        With BimGrid
            For ctr = 1 To .Cols - 1
                If ChkAll.Checked Then
                    If .Column(ctr).Width = 0 Then .Column(ctr).Width = 119
                Else
                    If .Column(ctr).Width = 119 Then .Column(ctr).Width = 0
                End If
            Next
            .Column(19).Width = 0
            .Column(20).Width = 0
        End With
    End Sub

    Private Sub CmbMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMonth.SelectedIndexChanged
        With BimGrid
            ' Keeps the title in step with the month, using the same text that Report_Design
            ' writes.
            .Cell(4, 3).Text = " " & Mid(MuliFormNep.lblDayStrt.Text, 1, 4) & " " & CmbMonth.Text & " dlxgfsf] tnaL e/kfO"
        End With
    End Sub

    Private Sub TxtStDate_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtStDate.MaskInputRejected

    End Sub

    Private Sub TxtStDate_LostFocus(sender As Object, e As EventArgs) Handles TxtStDate.LostFocus
        ' The dates are compared as strings, which orders them correctly only when both share one
        ' fixed-width layout. When the start falls before MainGrid (32,2), the end date becomes
        ' that cell's first four characters followed by 04.31.
        If TxtStDate.Text < MuliFormNep.MainGrid.Cell(32, 2).Text Then TxtEnDate.Text = Mid(MuliFormNep.MainGrid.Cell(32, 2).Text, 1, 4) & "04.31"
    End Sub

    Private Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        ' The template is reloaded first, as in ButtShow_Click. Posting is then disabled, and
        ' columns 21 to 29, which Post_Tranjeksan reads, stay unfilled in this view.
        Report_Design()
        Show_Statement()
        ButtPost.Enabled = False
    End Sub
End Class
