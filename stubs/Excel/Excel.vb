' Stand-in for Microsoft Office's Excel automation (Microsoft.Office.Interop.Excel), which cannot run here: only the
' members FrmOpnImport calls, reading real .xls/.xlsx workbooks through ExcelDataReader. Read-only; Quit only lets go.
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports ExcelDataReader

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>The sheets of the workbook opened last (empty before any).</summary>
        Public ReadOnly Property Sheets As Sheets
            Get
                Return If(Workbooks.Last Is Nothing, New Sheets(New List(Of Worksheet)), Workbooks.Last.Sheets)
            End Get
        End Property

        Public Sub Quit()
            ' Quit here only forgets the last opened workbook, whereas Excel's Application.Quit
            ' shuts down the Excel application itself.
            Workbooks.Last = Nothing
        End Sub
    End Class

    Public Class Workbooks
        Friend Property Last As Workbook

        ''' <summary>Reads every sheet of the file (the format is told by its content, not its extension).</summary>
        Public Function Open(fileName As String) As Workbook
            Dim sheets As New List(Of Worksheet)
            Using stream = File.Open(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
                  reader = ExcelReaderFactory.CreateReader(stream)
                Do
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        rows.Add(values)
                    End While
                    sheets.Add(New Worksheet(reader.Name, rows))
                Loop While reader.NextResult()
            End Using
            Last = New Workbook(sheets)
            Return Last
        End Function
    End Class

    Public Class _Workbook
        Friend ReadOnly Property Sheets As Sheets

        Friend Sub New(sheets As List(Of Worksheet))
            Me.Sheets = New Sheets(sheets)
        End Sub

        ''' <summary>A sheet by name (ignoring case) or by 1-based number; an unknown one throws.</summary>
        Public ReadOnly Property Worksheets(index As Object) As Object
            Get
                Dim list = Sheets.Items
                If TypeOf index Is String Then
                    Dim found = list.FirstOrDefault(Function(s) String.Equals(s.Name, CStr(index), StringComparison.OrdinalIgnoreCase))
                    If found IsNot Nothing Then Return found
                Else
                    Dim n = Convert.ToInt32(index)
                    If n >= 1 AndAlso n <= list.Count Then Return list(n - 1)
                End If
                Throw New ArgumentException("No worksheet " & Convert.ToString(index))
            End Get
        End Property

        ''' <summary>
        ''' Close does nothing in this stub, whereas Excel's Workbook.Close closes the workbook and
        ''' removes it from the Workbooks collection.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Workbook
        Inherits _Workbook

        Friend Sub New(sheets As List(Of Worksheet))
            MyBase.New(sheets)
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable
        Friend ReadOnly Items As List(Of Worksheet)

        Friend Sub New(items As List(Of Worksheet))
            Me.Items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Name As String
        Private ReadOnly mRows As List(Of Object())

        Friend Sub New(name As String, rows As List(Of Object()))
            Me.Name = name
            mRows = rows
        End Sub

        ''' <summary>From A1 to the last row and column holding a value.</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Dim used = Function(v As Object) v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Convert.ToString(v, CultureInfo.CurrentCulture) <> ""
                Dim lastRow = 0, lastCol = 0
                For r = 0 To mRows.Count - 1
                    For c = 0 To mRows(r).Length - 1
                        If used(mRows(r)(c)) Then
                            lastRow = r + 1
                            lastCol = Math.Max(lastCol, c + 1)
                        End If
                    Next
                Next
                ' This range always starts at A1 and counts only cells that hold a value, whereas
                ' Excel's UsedRange starts at the first used cell and also counts cells that only
                ' carry formatting.
                Return New Range(Me, 1, 1, lastRow, lastCol, RangeCount.Cells)
            End Get
        End Property

        ''' <summary>The cell's text as shown: numbers in general form, dates as short dates, empty as "".</summary>
        Friend Function TextAt(row As Integer, col As Integer) As String
            If row < 1 OrElse row > mRows.Count OrElse col < 1 OrElse col > mRows(row - 1).Length Then Return ""
            Dim v = mRows(row - 1)(col - 1)
            ' Dates and numbers are written out here without the cell's number format, whereas
            ' Excel's Range.Text returns the cell's text as formatted.
            If TypeOf v Is DateTime Then Return CDate(v).ToShortDateString()
            If TypeOf v Is Boolean Then Return If(CBool(v), "TRUE", "FALSE")
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function
    End Class

    Friend Enum RangeCount
        Cells
        Rows
        Columns
    End Enum

    Public Class Range
        Private ReadOnly mSheet As Worksheet
        Private ReadOnly mRow, mCol, mRows, mCols As Integer
        Private ReadOnly mCount As RangeCount

        Friend Sub New(sheet As Worksheet, row As Integer, col As Integer, rows As Integer, cols As Integer, count As RangeCount)
            mSheet = sheet
            mRow = row : mCol = col : mRows = rows : mCols = cols
            mCount = count
        End Sub

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(mSheet, mRow, mCol, mRows, mCols, RangeCount.Rows)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(mSheet, mRow, mCol, mRows, mCols, RangeCount.Columns)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Select Case mCount
                    Case RangeCount.Rows : Return mRows
                    Case RangeCount.Columns : Return mCols
                    Case Else : Return mRows * mCols
                End Select
            End Get
        End Property

        ''' <summary>One cell, numbered from 1 at this range's top left corner.</summary>
        Public ReadOnly Property Cells(row As Integer, col As Integer) As Range
            Get
                Return New Range(mSheet, mRow + row - 1, mCol + col - 1, 1, 1, RangeCount.Cells)
            End Get
        End Property

        ''' <summary>The text of the range's top left cell.</summary>
        Public ReadOnly Property Text As Object
            Get
                Return mSheet.TextAt(mRow, mCol)
            End Get
        End Property
    End Class

End Namespace
