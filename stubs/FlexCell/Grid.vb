' Stand-in for the FlexCell grid control (which cannot be had), written from the program's calls only:
' an owner-drawn grid of text cells. Row 0 and column 0 are the fixed header row and column.
Imports System.Drawing
Imports System.Globalization
Imports System.Linq
Imports System.Windows.Forms

Namespace FlexCell

    Partial Public Class Grid
        Inherits UserControl

        Public Class SelChangeEventArgs
            Inherits EventArgs
        End Class

        Public Class RowColChangeEventArgs
            Inherits EventArgs
        End Class

        Public Class EnterRowEventArgs
            Inherits EventArgs
        End Class

        Public Class LeaveRowEventArgs
            Inherits EventArgs
            Private ReadOnly mRow As Integer
            Public Sub New(row As Integer)
                mRow = row
            End Sub
            ''' <summary>The row being left.</summary>
            Public ReadOnly Property Row As Integer
                Get
                    Return mRow
                End Get
            End Property
        End Class

        Public Event SelChange As EventHandler(Of SelChangeEventArgs)
        Public Event RowColChange As EventHandler(Of RowColChangeEventArgs)
        Public Event LeaveRow As EventHandler(Of LeaveRowEventArgs)
        Public Event EnterRow As EventHandler(Of EnterRowEventArgs)

        Private ReadOnly mRowList As New List(Of RowData)
        Private ReadOnly mColList As New List(Of ColData)
        Private mActRow As Integer = 1, mActCol As Integer = 1   ' active cell (selection anchor)
        Private mEndRow As Integer = 1, mEndCol As Integer = 1   ' other corner of the selection
        Private mTopRow As Integer = 1, mLeftCol As Integer = 1  ' first scrolled row/column shown
        Private mDragging As Boolean
        Private mDefaultRowHeight As Short = 20
        Private mDefaultFont As Font
        Private mFrozenBottomRows As Integer
        Private ReadOnly mVBar As New VScrollBar With {.Dock = DockStyle.Right, .Minimum = 1}
        Private ReadOnly mHBar As New HScrollBar With {.Dock = DockStyle.Bottom, .Minimum = 1}
        Private mEditor As TextBox

        Public Property GridColor As Color = Color.Silver
        Public Property CheckedImage As Image
        Public Property UncheckedImage As Image
        Public Property BackColorBkg As Color = SystemColors.AppWorkspace
        Public Property BackColorFixed As Color = SystemColors.Control
        Public Property CellBorderColorFixed As Color = Color.Gray
        Public Property Locked As Boolean

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            Controls.Add(mVBar)
            Controls.Add(mHBar)
            AddHandler mVBar.ValueChanged, AddressOf BarScrolled
            AddHandler mHBar.ValueChanged, AddressOf BarScrolled
            Rows = 10
            Cols = 5
        End Sub

#Region "Size and storage"
        Public Property Rows As Integer
            Get
                Return mRowList.Count
            End Get
            Set(value As Integer)
                value = Math.Max(1, value)
                While mRowList.Count < value
                    mRowList.Add(New RowData)
                End While
                If mRowList.Count > value Then mRowList.RemoveRange(value, mRowList.Count - value)
                ClampActive()
                LayoutChanged()
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return mColList.Count
            End Get
            Set(value As Integer)
                value = Math.Max(1, value)
                While mColList.Count < value
                    mColList.Add(New ColData With {.Width = If(mColList.Count = 0, 30, 64)})
                End While
                If mColList.Count > value Then
                    mColList.RemoveRange(value, mColList.Count - value)
                    For Each rd In mRowList
                        If rd.Cells.Count > value Then rd.Cells.RemoveRange(value, rd.Cells.Count - value)
                    Next
                End If
                ClampActive()
                LayoutChanged()
            End Set
        End Property

        Friend Sub EnsureSize(rowCount As Integer, colCount As Integer)
            If rowCount > Rows Then Rows = rowCount
            If colCount > Cols Then Cols = colCount
        End Sub

        Friend Function RowInfo(r As Integer) As RowData
            Return mRowList(r)
        End Function

        Friend Function ColInfo(c As Integer) As ColData
            Return mColList(c)
        End Function

        ''' <summary>The cell's data; Nothing for an empty or outside cell unless create, which grows the grid.</summary>
        Friend Function GetData(r As Integer, c As Integer, create As Boolean) As CellData
            If r < 0 OrElse c < 0 Then
                If create Then Throw New ArgumentOutOfRangeException(NameOf(r), "FlexCell.Grid: negative cell index")
                Return Nothing
            End If
            If r >= Rows OrElse c >= Cols Then
                If Not create Then Return Nothing
                EnsureSize(r + 1, c + 1)
            End If
            Dim cells = mRowList(r).Cells
            If c >= cells.Count Then
                If Not create Then Return Nothing
                cells.AddRange(New CellData(c - cells.Count) {})
            End If
            If cells(c) Is Nothing AndAlso create Then cells(c) = New CellData
            Return cells(c)
        End Function

        ''' <summary>Empties the grid to the given size with default widths and heights.</summary>
        Friend Sub Reset(rowCount As Integer, colCount As Integer)
            mRowList.Clear()
            mColList.Clear()
            Rows = rowCount
            Cols = colCount
            mActRow = 1 : mActCol = 1 : mEndRow = 1 : mEndCol = 1 : mTopRow = 1 : mLeftCol = 1
        End Sub

        Private Sub ClampActive()
            mActRow = Math.Max(1, Math.Min(mActRow, Rows - 1)) : mEndRow = Math.Max(1, Math.Min(mEndRow, Rows - 1))
            mActCol = Math.Max(1, Math.Min(mActCol, Cols - 1)) : mEndCol = Math.Max(1, Math.Min(mEndCol, Cols - 1))
        End Sub

        Friend Sub SortBlock(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, keyCol As Integer, descending As Boolean)
            r2 = Math.Min(r2, Rows - 1)
            If r1 < 0 OrElse r2 < r1 OrElse c2 < c1 Then Return
            Dim block = Enumerable.Range(r1, r2 - r1 + 1).Select(
                Function(r) New With {.Key = Cell(r, keyCol).Text,
                                      .Cells = Enumerable.Range(c1, c2 - c1 + 1).Select(Function(c) GetData(r, c, False)).ToArray()}).ToList()
            Dim cmp = Comparer(Of String).Create(AddressOf CompareKeys)
            Dim sorted = If(descending, block.OrderByDescending(Function(x) x.Key, cmp), block.OrderBy(Function(x) x.Key, cmp)).ToList()
            For i = 0 To sorted.Count - 1
                Dim cells = mRowList(r1 + i).Cells
                For j = 0 To c2 - c1
                    If c1 + j >= cells.Count Then cells.AddRange(New CellData(c1 + j - cells.Count) {})
                    cells(c1 + j) = sorted(i).Cells(j)
                Next
            Next
            Invalidate()
        End Sub

        ''' <summary>Numbers compare by value and come before text; text compares as text.</summary>
        Private Shared Function CompareKeys(a As String, b As String) As Integer
            Dim x, y As Double
            Dim an = Double.TryParse(a, NumberStyles.Any, CultureInfo.CurrentCulture, x)
            Dim bn = Double.TryParse(b, NumberStyles.Any, CultureInfo.CurrentCulture, y)
            If an AndAlso bn Then Return x.CompareTo(y)
            If an <> bn Then Return If(an, -1, 1)
            Return String.Compare(a, b, StringComparison.CurrentCulture)
        End Function

        Friend Sub DeleteRows(r1 As Integer, r2 As Integer)
            r1 = Math.Max(1, r1)
            r2 = Math.Min(r2, Rows - 1)
            If r2 < r1 Then Return
            mRowList.RemoveRange(r1, r2 - r1 + 1)
            ClampActive()
            LayoutChanged()
        End Sub
#End Region

#Region "Public surface"
        Public Function Cell(row As Integer, col As Integer) As Global.FlexCell.Cell
            Return New Global.FlexCell.Cell(Me, row, col)
        End Function

        Public Function Range(firstRow As Integer, firstCol As Integer, lastRow As Integer, lastCol As Integer) As Global.FlexCell.Range
            Return New Global.FlexCell.Range(Me, firstRow, firstCol, lastRow, lastCol)
        End Function

        Public Function Column(index As Integer) As Global.FlexCell.Column
            Return New Global.FlexCell.Column(Me, index)
        End Function

        Public Function Row(index As Integer) As Global.FlexCell.Row
            Return New Global.FlexCell.Row(Me, index)
        End Function

        Public ReadOnly Property ActiveCell As Global.FlexCell.Cell
            Get
                Return Cell(mActRow, mActCol)
            End Get
        End Property

        Public ReadOnly Property Selection As Global.FlexCell.Range
            Get
                Return Range(Math.Min(mActRow, mEndRow), Math.Min(mActCol, mEndCol), Math.Max(mActRow, mEndRow), Math.Max(mActCol, mEndCol))
            End Get
        End Property

        Public Shadows Property DefaultFont As Font
            Get
                Return If(mDefaultFont, Font)
            End Get
            Set(value As Font)
                mDefaultFont = value
                Invalidate()
            End Set
        End Property

        Public Property DefaultRowHeight As Short
            Get
                Return mDefaultRowHeight
            End Get
            Set(value As Short)
                mDefaultRowHeight = value
                LayoutChanged()
            End Set
        End Property

        ''' <summary>The last N rows stay at the bottom of the view.</summary>
        Public Property FrozenBottomRows As Integer
            Get
                Return mFrozenBottomRows
            End Get
            Set(value As Integer)
                mFrozenBottomRows = Math.Max(0, value)
                LayoutChanged()
            End Set
        End Property

        ''' <summary>Moves the active cell (or, with extend, the selection's far corner) and raises the events
        ''' in the order LeaveRow(old row), EnterRow, RowColChange, SelChange.</summary>
        Friend Sub MoveTo(r As Integer, c As Integer, extend As Boolean)
            CommitEdit()
            Dim oldSel = Selection
            If extend Then
                mEndRow = r : mEndCol = c
            Else
                Dim oldRow = mActRow, oldCol = mActCol
                If r <> oldRow Then RaiseEvent LeaveRow(Me, New LeaveRowEventArgs(oldRow))
                mActRow = r : mActCol = c : mEndRow = r : mEndCol = c
                If r <> oldRow Then RaiseEvent EnterRow(Me, New EnterRowEventArgs)
                If r <> oldRow OrElse c <> oldCol Then RaiseEvent RowColChange(Me, New RowColChangeEventArgs)
            End If
            ScrollIntoView(r, c)
            Dim sel = Selection
            If sel.FirstRow <> oldSel.FirstRow OrElse sel.LastRow <> oldSel.LastRow OrElse
               sel.FirstCol <> oldSel.FirstCol OrElse sel.LastCol <> oldSel.LastCol Then RaiseEvent SelChange(Me, New SelChangeEventArgs)
            Invalidate()
        End Sub
#End Region

#Region "Layout and painting"
        Friend Function CellFont(d As CellData) As Font
            Return If(d IsNot Nothing AndAlso d.Font IsNot Nothing, d.Font, DefaultFont)
        End Function

        Private Function RowH(r As Integer) As Integer
            Dim rd = mRowList(r)
            If Not rd.Visible Then Return 0
            Return If(rd.Height < 0, mDefaultRowHeight, rd.Height)
        End Function

        Private Function ColW(c As Integer) As Integer
            Return mColList(c).Width
        End Function

        Private ReadOnly Property FirstFrozen As Integer
            Get
                Return Math.Max(1, Rows - mFrozenBottomRows)
            End Get
        End Property

        Private ReadOnly Property ViewSize As Size
            Get
                Return New Size(ClientSize.Width - If(mVBar.Visible, mVBar.Width, 0), ClientSize.Height - If(mHBar.Visible, mHBar.Height, 0))
            End Get
        End Property

        ''' <summary>Shown rows as {row, y, height}: row 0, scrolled rows from mTopRow, frozen rows at the bottom.</summary>
        Private Function RowSpans() As List(Of Integer())
            Dim spans As New List(Of Integer()), frozen As New List(Of Integer())
            Dim y = RowH(0), bottom = ViewSize.Height
            If y > 0 Then spans.Add({0, 0, y})
            For r = Rows - 1 To FirstFrozen Step -1
                If RowH(r) = 0 Then Continue For
                bottom -= RowH(r)
                frozen.Insert(0, {r, bottom, RowH(r)})
            Next
            For r = mTopRow To FirstFrozen - 1
                If y >= bottom Then Exit For
                If RowH(r) = 0 Then Continue For
                spans.Add({r, y, RowH(r)})
                y += RowH(r)
            Next
            spans.AddRange(frozen)
            Return spans
        End Function

        Private Function ColSpans() As List(Of Integer())
            Dim spans As New List(Of Integer())
            Dim x = ColW(0)
            If x > 0 Then spans.Add({0, 0, x})
            For c = mLeftCol To Cols - 1
                If x >= ViewSize.Width Then Exit For
                If ColW(c) = 0 Then Continue For
                spans.Add({c, x, ColW(c)})
                x += ColW(c)
            Next
            Return spans
        End Function

        Friend Sub LayoutChanged()
            Dim view = ViewSize, h = 0, w = 0
            For r = 0 To Rows - 1
                h += RowH(r)
            Next
            For c = 0 To Cols - 1
                w += ColW(c)
            Next
            mVBar.Visible = h > ClientSize.Height
            mHBar.Visible = w > ClientSize.Width
            Dim top = Math.Max(1, Math.Min(mTopRow, FirstFrozen - 1)), left = Math.Max(1, Math.Min(mLeftCol, Cols - 1))
            Dim pageRows = Math.Max(1, view.Height \ Math.Max(1, CInt(mDefaultRowHeight)) - 1)
            mVBar.Maximum = Math.Max(1, FirstFrozen - 1) + pageRows - 1
            mVBar.LargeChange = pageRows
            mVBar.Value = top
            mHBar.Maximum = Math.Max(1, Cols - 1) + 1
            mHBar.LargeChange = 2
            mHBar.Value = left
            mTopRow = top : mLeftCol = left
            Invalidate()
        End Sub

        Private Sub BarScrolled(sender As Object, e As EventArgs)
            CommitEdit()
            mTopRow = mVBar.Value : mLeftCol = mHBar.Value
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutChanged()
        End Sub

        Private Sub ScrollIntoView(r As Integer, c As Integer)
            If r >= 1 AndAlso r < FirstFrozen Then
                If r < mTopRow Then mTopRow = r
                Dim avail = ViewSize.Height - RowH(0)
                For f = FirstFrozen To Rows - 1
                    avail -= RowH(f)
                Next
                Dim used = 0
                For i = mTopRow To r
                    used += RowH(i)
                Next
                While used > avail AndAlso mTopRow < r
                    used -= RowH(mTopRow)
                    mTopRow += 1
                End While
            End If
            If c >= 1 AndAlso c < Cols Then
                If c < mLeftCol Then mLeftCol = c
                Dim used = 0
                For i = mLeftCol To c
                    used += ColW(i)
                Next
                While used > ViewSize.Width - ColW(0) AndAlso mLeftCol < c
                    used -= ColW(mLeftCol)
                    mLeftCol += 1
                End While
            End If
            LayoutChanged()
        End Sub

        Private Function CellBounds(r As Integer, c As Integer) As Rectangle
            Dim rs = RowSpans().FirstOrDefault(Function(s) s(0) = r), cs = ColSpans().FirstOrDefault(Function(s) s(0) = c)
            If rs Is Nothing OrElse cs Is Nothing Then Return Rectangle.Empty
            Return New Rectangle(cs(1), rs(1), cs(2), rs(2))
        End Function

        Private Function HitTest(p As Point, ByRef r As Integer, ByRef c As Integer) As Boolean
            Dim rs = RowSpans().FirstOrDefault(Function(s) p.Y >= s(1) AndAlso p.Y < s(1) + s(2))
            Dim cs = ColSpans().FirstOrDefault(Function(s) p.X >= s(1) AndAlso p.X < s(1) + s(2))
            If rs Is Nothing OrElse cs Is Nothing Then Return False
            r = rs(0) : c = cs(0)
            Return True
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColorBkg)
            If Rows = 0 OrElse Cols = 0 Then Return   ' a paint while Reset refills the grid
            Dim sel = Selection
            For Each rs In RowSpans()
                For Each cs In ColSpans()
                    Dim r = rs(0), c = cs(0)
                    Dim selected = r >= sel.FirstRow AndAlso r <= sel.LastRow AndAlso c >= sel.FirstCol AndAlso c <= sel.LastCol
                    DrawCell(e.Graphics, r, c, New Rectangle(cs(1), rs(1), cs(2), rs(2)), selected, r = mActRow AndAlso c = mActCol)
                Next
            Next
        End Sub

        ''' <summary>Draws one cell (screen and print).</summary>
        Private Sub DrawCell(g As Graphics, r As Integer, c As Integer, rect As Rectangle, selected As Boolean, active As Boolean)
            Dim d = GetData(r, c, False)
            Dim fixedCell = r = 0 OrElse c = 0
            Dim back = If(fixedCell, BackColorFixed, If(d IsNot Nothing AndAlso Not d.BackColor.IsEmpty, d.BackColor, Color.White))
            If selected AndAlso Not active Then back = Color.FromArgb((back.R + 2 * 173) \ 3, (back.G + 2 * 206) \ 3, (back.B + 2 * 242) \ 3)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, rect)
            End Using
            If d IsNot Nothing AndAlso d.Text <> "" Then
                Using b As New SolidBrush(If(d.ForeColor.IsEmpty, Color.Black, d.ForeColor)),
                      f As New StringFormat(StringFormatFlags.NoWrap) With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                    g.DrawString(d.Text, CellFont(d), b, RectangleF.FromLTRB(rect.Left + 2, rect.Top, rect.Right - 2, rect.Bottom), f)
                End Using
            End If
            Using p As New Pen(If(fixedCell, CellBorderColorFixed, GridColor))
                g.DrawLine(p, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
                g.DrawLine(p, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
            End Using
            If d IsNot Nothing AndAlso d.Borders <> 0 Then
                If (d.Borders And CellData.LeftEdge) <> 0 Then g.DrawLine(Pens.Black, rect.Left, rect.Top, rect.Left, rect.Bottom - 1)
                If (d.Borders And CellData.TopEdge) <> 0 Then g.DrawLine(Pens.Black, rect.Left, rect.Top, rect.Right - 1, rect.Top)
                If (d.Borders And CellData.RightEdge) <> 0 Then g.DrawLine(Pens.Black, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
                If (d.Borders And CellData.BottomEdge) <> 0 Then g.DrawLine(Pens.Black, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
            End If
            If active Then
                Using p As New Pen(Color.Black, 2)
                    g.DrawRectangle(p, rect.Left + 1, rect.Top + 1, rect.Width - 2, rect.Height - 2)
                End Using
            End If
        End Sub
#End Region

#Region "Mouse, keys and editing"
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            Dim r, c As Integer
            If e.Button = MouseButtons.Left AndAlso HitTest(e.Location, r, c) AndAlso r > 0 AndAlso c > 0 Then
                MoveTo(r, c, (ModifierKeys And Keys.Shift) = Keys.Shift)
                mDragging = True
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            Dim r, c As Integer
            If mDragging AndAlso e.Button = MouseButtons.Left AndAlso HitTest(e.Location, r, c) AndAlso r > 0 AndAlso c > 0 AndAlso
               (r <> mEndRow OrElse c <> mEndCol) Then MoveTo(r, c, True)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            mDragging = False
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            CommitEdit()
            mTopRow -= Math.Sign(e.Delta) * 3
            LayoutChanged()
            MyBase.OnMouseWheel(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            BeginEdit(Nothing)
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Dim r = If(e.Shift, mEndRow, mActRow), c = If(e.Shift, mEndCol, mActCol)
            Select Case e.KeyCode
                Case Keys.Up : r = NextShown(r, -1, True)
                Case Keys.Down : r = NextShown(r, 1, True)
                Case Keys.Left : c = NextShown(c, -1, False)
                Case Keys.Right : c = NextShown(c, 1, False)
                Case Keys.F2 : BeginEdit(Nothing) : Return
                Case Else : Return
            End Select
            e.Handled = True
            MoveTo(r, c, e.Shift)
        End Sub

        ''' <summary>The next row (or column) in direction dir that is not hidden; i itself if there is none.</summary>
        Private Function NextShown(i As Integer, dir As Integer, isRow As Boolean) As Integer
            Dim n = i + dir, last = If(isRow, Rows, Cols) - 1
            While n >= 1 AndAlso n <= last
                If If(isRow, RowH(n), ColW(n)) > 0 Then Return n
                n += dir
            End While
            Return i
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
                BeginEdit(e.KeyChar.ToString())
            End If
        End Sub

        ''' <summary>Opens the in-place editor on the active cell, with initial text or the cell's own text.</summary>
        Private Sub BeginEdit(initial As String)
            If Locked OrElse mActRow >= Rows OrElse mActCol >= Cols OrElse mColList(mActCol).Locked Then Return
            ScrollIntoView(mActRow, mActCol)
            Dim rect = CellBounds(mActRow, mActCol)
            If rect.IsEmpty Then Return
            If mEditor Is Nothing Then
                mEditor = New TextBox With {.BorderStyle = BorderStyle.None, .Visible = False}
                Controls.Add(mEditor)
                AddHandler mEditor.KeyDown, AddressOf EditorKeyDown
                AddHandler mEditor.Leave, Sub() CommitEdit()
            End If
            mEditor.Tag = New Point(mActCol, mActRow)
            mEditor.Font = CellFont(GetData(mActRow, mActCol, False))
            mEditor.Bounds = New Rectangle(rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
            mEditor.Text = If(initial, Cell(mActRow, mActCol).Text)
            mEditor.Visible = True
            mEditor.Focus()
            mEditor.SelectionStart = mEditor.Text.Length
        End Sub

        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Escape Then mEditor.Tag = Nothing
                CommitEdit()
                Focus()
                e.SuppressKeyPress = True
            End If
        End Sub

        ''' <summary>Writes the editor's text into its cell and closes it (Tag Nothing = cancelled).</summary>
        Private Sub CommitEdit()
            If mEditor Is Nothing OrElse Not mEditor.Visible Then Return
            mEditor.Visible = False
            ' Under Mono the hidden editor keeps the keyboard, and the grid, a container, hands its own focus on to
            ' it: taken out and put back, it is no longer the grid's active control.
            If mEditor.Focused Then Controls.Remove(mEditor) : Controls.Add(mEditor) : Focus()
            If mEditor.Tag IsNot Nothing Then
                Dim p = DirectCast(mEditor.Tag, Point)
                Cell(p.Y, p.X).Text = mEditor.Text
            End If
            mEditor.Tag = Nothing
        End Sub
#End Region

    End Class

End Namespace
