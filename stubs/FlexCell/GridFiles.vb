' Stand-in for the FlexCell grid control (which cannot be had): templates, DataSource, printing and export,
' written from the program's calls only.
'
' Template format (.flx) of this stand-in: plain UTF-8 text, one item per line, fields split by TAB.
'   flx                         optional first line
'   rows<TAB>N                  Rows (counts the fixed row 0)
'   cols<TAB>N                  Cols (counts the fixed column 0)
'   frozen<TAB>N                FrozenBottomRows
'   width<TAB>C<TAB>W           width of column C in pixels, 0 hides it; C may be a range A-B
'   height<TAB>R<TAB>H          height of row R in pixels, 0 hides it; R may be a range A-B
'   cell<TAB>R<TAB>C<TAB>text   text of a non-empty cell; in text \t \n \r \\ stand for tab, newline, CR, backslash
' Empty lines and lines starting with # are skipped; any other line is an error. Unlisted widths and heights
' take the defaults; a cell, width or height beyond rows/cols grows the grid.
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Windows.Forms

Namespace FlexCell

    Partial Public Class Grid

        Private mFilename As String = ""
        Private mDataSource As Object

        ''' <summary>The path of the template last loaded by OpenFile.</summary>
        Public ReadOnly Property Filename As String
            Get
                Return mFilename
            End Get
        End Property

        ''' <summary>Replaces the whole grid with a template; a missing file leaves the grid as it was and gives False.</summary>
        Public Function OpenFile(fileName As String) As Boolean
            Dim found = FindFile(fileName)
            If found Is Nothing Then Return False
            Dim size = {0, 0, 0}   ' rows, cols, frozen
            Dim widths As New List(Of Integer()), heights As New List(Of Integer())
            Dim cells As New List(Of Tuple(Of Integer, Integer, String))
            Dim lineNo = 0
            For Each line In File.ReadAllLines(found, Encoding.UTF8)
                lineNo += 1
                Dim f = line.Split(ControlChars.Tab)
                Try
                    Select Case f(0).Trim().ToLowerInvariant()
                        Case "", "flx"
                        Case "rows", "cols", "frozen"
                            size(Array.IndexOf({"rows", "cols", "frozen"}, f(0).Trim().ToLowerInvariant())) = CInt(f(1))
                        Case "width", "height"
                            Dim ends = f(1).Split("-"c)
                            Dim item = {CInt(ends(0)), CInt(ends(ends.Length - 1)), CInt(f(2))}
                            If item(0) < 0 OrElse item(1) < item(0) OrElse item(2) < 0 OrElse item(2) > Short.MaxValue Then Throw New FormatException()
                            If f(0).Trim().ToLowerInvariant() = "width" Then widths.Add(item) Else heights.Add(item)
                        Case "cell"
                            cells.Add(Tuple.Create(CInt(f(1)), CInt(f(2)), Unescape(String.Join(ControlChars.Tab, f.Skip(3)))))
                            If cells.Last().Item1 < 0 OrElse cells.Last().Item2 < 0 Then Throw New FormatException()
                        Case Else
                            If Not line.StartsWith("#") Then Throw New FormatException()
                    End Select
                Catch ex As Exception
                    Throw New InvalidDataException(found & " line " & lineNo & ": not a template line: " & line)
                End Try
            Next
            CommitEdit()
            Reset(Math.Max(1, size(0)), Math.Max(1, size(1)))
            For Each w In widths
                For c = w(0) To w(1)
                    Column(c).Width = w(2)
                Next
            Next
            For Each h In heights
                For r = h(0) To h(1)
                    Row(r).Height = CShort(h(2))
                Next
            Next
            For Each t In cells
                Cell(t.Item1, t.Item2).Text = t.Item3
            Next
            mFrozenBottomRows = size(2)
            mFilename = found
            LayoutChanged()
            Return True
        End Function

        Private Shared Function Unescape(s As String) As String
            Dim sb As New StringBuilder
            Dim i = 0
            While i < s.Length
                If s(i) = "\"c AndAlso i + 1 < s.Length Then
                    i += 1
                    Select Case s(i)
                        Case "t"c : sb.Append(ControlChars.Tab)
                        Case "n"c : sb.Append(ControlChars.Lf)
                        Case "r"c : sb.Append(ControlChars.Cr)
                        Case Else : sb.Append(s(i))
                    End Select
                Else
                    sb.Append(s(i))
                End If
                i += 1
            End While
            Return sb.ToString()
        End Function

        ''' <summary>The file's real path: backslashes become the platform separator and each folder or file
        ''' name that is not found as written is matched ignoring case (ReportNP vs ReportNp). Nothing if missing.</summary>
        Private Shared Function FindFile(fileName As String) As String
            If String.IsNullOrEmpty(fileName) Then Return Nothing
            Dim p = Path.GetFullPath(fileName.Replace("\"c, Path.DirectorySeparatorChar))
            If File.Exists(p) Then Return p
            Dim cur = Path.GetPathRoot(p)
            For Each part In p.Substring(cur.Length).Split({Path.DirectorySeparatorChar}, StringSplitOptions.RemoveEmptyEntries)
                If Not Directory.Exists(cur) Then Return Nothing
                Dim nxt = Path.Combine(cur, part)
                If Not File.Exists(nxt) AndAlso Not Directory.Exists(nxt) Then
                    nxt = Directory.GetFileSystemEntries(cur).FirstOrDefault(
                        Function(e) String.Equals(Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase))
                    If nxt Is Nothing Then Return Nothing
                End If
                cur = nxt
            Next
            Return If(File.Exists(cur), cur, Nothing)
        End Function

        ''' <summary>A DataTable shows its column names in row 0 and its rows from row 1.</summary>
        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                Dim table = TryCast(value, DataTable)
                If table Is Nothing Then Return
                CommitEdit()
                Reset(table.Rows.Count + 1, table.Columns.Count + 1)
                For c = 0 To table.Columns.Count - 1
                    Cell(0, c + 1).Text = table.Columns(c).ColumnName
                    For r = 0 To table.Rows.Count - 1
                        Cell(r + 1, c + 1).Text = Convert.ToString(table.Rows(r)(c))
                    Next
                Next
                LayoutChanged()
            End Set
        End Property

        ''' <summary>Writes the grid to fileName (the two flags are accepted as the callers pass them).</summary>
        Public Sub ExportToExcel(fileName As String, Optional flag1 As Boolean = False, Optional flag2 As Boolean = False)
            CommitEdit()
            WriteCells(fileName)
        End Sub

        ''' <summary>The cells as an Office Open XML workbook (whatever the name's extension), one sheet "Sheet1":
        ''' row 0 only when it holds text, columns from 1; text that reads back the same as a number is stored as one.</summary>
        Private Sub WriteCells(fileName As String)
            Dim firstRow = If(Enumerable.Range(1, Cols - 1).Any(Function(c) Cell(0, c).Text <> ""), 0, 1)
            Dim parts As New Dictionary(Of String, String) From {
                {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types"">" &
                    "<Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/>" &
                    "<Default Extension=""xml"" ContentType=""application/xml""/>" &
                    "<Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/>" &
                    "<Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
                {"_rels/.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                    "<Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
                {"xl/workbook.xml", "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships"">" &
                    "<sheets><sheet name=""Sheet1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
                {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                    "<Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"}}
            Dim sheet As New StringBuilder("<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            For r = firstRow To Rows - 1
                Dim xlRow = r - firstRow + 1
                sheet.Append("<row r=""" & xlRow & """>")
                For c = 1 To Cols - 1
                    Dim text = Cell(r, c).Text
                    If text = "" Then Continue For
                    Dim ref = ColumnLetters(c) & xlRow
                    Dim number As Double
                    If Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) AndAlso
                        number.ToString("R", Globalization.CultureInfo.InvariantCulture) = text Then
                        sheet.Append("<c r=""" & ref & """><v>" & text & "</v></c>")
                    Else
                        sheet.Append("<c r=""" & ref & """ t=""inlineStr""><is><t xml:space=""preserve"">" & Security.SecurityElement.Escape(text) & "</t></is></c>")
                    End If
                Next
                sheet.Append("</row>")
            Next
            parts("xl/worksheets/sheet1.xml") = sheet.Append("</sheetData></worksheet>").ToString()
            Using zip As New Compression.ZipArchive(File.Create(fileName), Compression.ZipArchiveMode.Create)
                For Each part In parts
                    Using w As New StreamWriter(zip.CreateEntry(part.Key).Open(), New UTF8Encoding(False))
                        w.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & part.Value)
                    End Using
                Next
            End Using
        End Sub

        ''' <summary>1 = A, 26 = Z, 27 = AA.</summary>
        Private Shared Function ColumnLetters(col As Integer) As String
            Dim s = ""
            While col > 0
                s = ChrW(AscW("A"c) + (col - 1) Mod 26) & s
                col = (col - 1) \ 26
            End While
            Return s
        End Function

        ''' <summary>Shows the framework's print preview of the grid's shown cells, scaled to the page width.</summary>
        Public Sub PrintPreview()
            CommitEdit()
            Using doc As New PrintDocument, dlg As New PrintPreviewDialog
                Dim nextRow = 0
                AddHandler doc.BeginPrint, Sub() nextRow = 0
                AddHandler doc.PrintPage, Sub(s, e) nextRow = PrintPage(e, nextRow)
                dlg.Document = doc
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        ''' <summary>Draws rows from firstRow onward on one page; gives the first row of the next page.
        ''' The fixed row 0 and column 0 are printed only when they hold text.</summary>
        Private Function PrintPage(e As PrintPageEventArgs, firstRow As Integer) As Integer
            Dim hasText = Function(i As Integer, j As Integer) Cell(i, j).Text <> ""
            Dim printCols = Enumerable.Range(0, Cols).Where(
                Function(c) ColW(c) > 0 AndAlso (c > 0 OrElse Enumerable.Range(0, Rows).Any(Function(i) hasText(i, 0)))).ToList()
            If firstRow = 0 AndAlso Not Enumerable.Range(0, Cols).Any(Function(c) hasText(0, c)) Then firstRow = 1
            Dim totalW = Math.Max(1, printCols.Sum(Function(c) ColW(c)))
            Dim scale = Math.Min(1.0F, CSng(e.MarginBounds.Width / totalW))
            Dim g = e.Graphics
            g.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top)
            g.ScaleTransform(scale, scale)
            Dim availH = e.MarginBounds.Height / scale
            Dim y = 0, r = firstRow
            While r < Rows
                Dim h = RowH(r)
                If h > 0 Then
                    If y + h > availH AndAlso y > 0 Then Exit While
                    Dim x = 0
                    For Each c In printCols
                        DrawCell(g, r, c, New Rectangle(x, y, ColW(c), h), False, False)
                        x += ColW(c)
                    Next
                    y += h
                End If
                r += 1
            End While
            e.HasMorePages = r < Rows
            Return r
        End Function

    End Class

End Namespace
