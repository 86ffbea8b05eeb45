' Stand-in for the FlexCell grid control (which cannot be had): the cell, range, column and row handles
' and the enums the program uses, written from the program's calls only.
Imports System.Drawing
Imports System.Windows.Forms

Namespace FlexCell

    Public Enum SortTypeEnum
        Automatic = 2
    End Enum

    Public Enum SortEnum
        Ascending = 0
        Descending = 1
    End Enum

    Public Enum EdgeEnum
        Outside
        InsideHorizontal
        InsideVertical
    End Enum

    Public Enum LineStyleEnum
        None
        Thin
    End Enum

    Friend Class CellData
        Friend Const LeftEdge As Integer = 1, TopEdge As Integer = 2, RightEdge As Integer = 4, BottomEdge As Integer = 8
        Friend Text As String = ""
        Friend BackColor As Color = Color.Empty
        Friend ForeColor As Color = Color.Empty
        Friend Font As Font
        Friend Borders As Integer
    End Class

    Friend Class RowData
        Friend Height As Short = -1   ' -1: the grid's DefaultRowHeight
        Friend Visible As Boolean = True
        Friend Cells As New List(Of CellData)   ' may be shorter than Cols; Nothing = empty cell
    End Class

    Friend Class ColData
        Friend Width As Integer = 64
        Friend Locked As Boolean
    End Class

    ''' <summary>Live handle to one cell; writes outside the grid grow it.</summary>
    Public Class Cell
        Private ReadOnly mGrid As Grid
        Private ReadOnly mRow As Integer, mCol As Integer

        Friend Sub New(grid As Grid, row As Integer, col As Integer)
            mGrid = grid : mRow = row : mCol = col
        End Sub

        Public ReadOnly Property Row As Integer
            Get
                Return mRow
            End Get
        End Property

        Public ReadOnly Property Col As Integer
            Get
                Return mCol
            End Get
        End Property

        Public Property Text As String
            Get
                Dim d = mGrid.GetData(mRow, mCol, False)
                Return If(d Is Nothing, "", d.Text)
            End Get
            Set(value As String)
                mGrid.GetData(mRow, mCol, True).Text = If(value, "")
                mGrid.Invalidate()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Dim d = mGrid.GetData(mRow, mCol, False)
                Return If(d Is Nothing, Color.Empty, d.BackColor)
            End Get
            Set(value As Color)
                mGrid.GetData(mRow, mCol, True).BackColor = value
                mGrid.Invalidate()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Dim d = mGrid.GetData(mRow, mCol, False)
                Return If(d Is Nothing, Color.Empty, d.ForeColor)
            End Get
            Set(value As Color)
                mGrid.GetData(mRow, mCol, True).ForeColor = value
                mGrid.Invalidate()
            End Set
        End Property

        Public Property Font As Font
            Get
                Dim d = mGrid.GetData(mRow, mCol, False)
                Return If(d Is Nothing, Nothing, d.Font)
            End Get
            Set(value As Font)
                mGrid.GetData(mRow, mCol, True).Font = value
                mGrid.Invalidate()
            End Set
        End Property

        ''' <summary>Makes this cell the active cell and scrolls it into view.</summary>
        Public Sub SetFocus()
            mGrid.MoveTo(mRow, mCol, False)
        End Sub
    End Class

    ''' <summary>A block of cells (r1,c1)-(r2,c2), bounds kept as given.</summary>
    Public Class Range
        Private ReadOnly mGrid As Grid
        Private ReadOnly r1, c1, r2, c2 As Integer

        Friend Sub New(grid As Grid, firstRow As Integer, firstCol As Integer, lastRow As Integer, lastCol As Integer)
            mGrid = grid : r1 = firstRow : c1 = firstCol : r2 = lastRow : c2 = lastCol
        End Sub

        Public ReadOnly Property FirstRow As Integer
            Get
                Return r1
            End Get
        End Property
        Public ReadOnly Property LastRow As Integer
            Get
                Return r2
            End Get
        End Property
        Public ReadOnly Property FirstCol As Integer
            Get
                Return c1
            End Get
        End Property
        Public ReadOnly Property LastCol As Integer
            Get
                Return c2
            End Get
        End Property

        Public WriteOnly Property BackColor As Color
            Set(value As Color)
                For r = r1 To r2
                    For c = c1 To c2
                        mGrid.GetData(r, c, True).BackColor = value
                    Next
                Next
                mGrid.Invalidate()
            End Set
        End Property

        Public WriteOnly Property Borders(edge As EdgeEnum) As LineStyleEnum
            Set(value As LineStyleEnum)
                For r = r1 To r2
                    For c = c1 To c2
                        Dim bits = 0
                        Select Case edge
                            Case EdgeEnum.Outside
                                If r = r1 Then bits = bits Or CellData.TopEdge
                                If r = r2 Then bits = bits Or CellData.BottomEdge
                                If c = c1 Then bits = bits Or CellData.LeftEdge
                                If c = c2 Then bits = bits Or CellData.RightEdge
                            Case EdgeEnum.InsideHorizontal
                                If r < r2 Then bits = CellData.BottomEdge
                            Case EdgeEnum.InsideVertical
                                If c < c2 Then bits = CellData.RightEdge
                        End Select
                        If bits = 0 Then Continue For
                        Dim d = mGrid.GetData(r, c, True)
                        d.Borders = If(value = LineStyleEnum.None, d.Borders And Not bits, d.Borders Or bits)
                    Next
                Next
                mGrid.Invalidate()
            End Set
        End Property

        ''' <summary>Reorders the block's rows by column keyCol; only the block's columns move.</summary>
        Public Sub Sort(keyCol As Integer, sortType As SortTypeEnum, order As SortEnum)
            mGrid.SortBlock(r1, c1, r2, c2, keyCol, order = SortEnum.Descending)
        End Sub

        ''' <summary>Deletes whole rows FirstRow..LastRow; nothing when LastRow &lt; FirstRow.</summary>
        Public Sub DeleteByRow()
            mGrid.DeleteRows(r1, r2)
        End Sub
    End Class

    Public Class Column
        Private ReadOnly mGrid As Grid
        Private ReadOnly mCol As Integer

        Friend Sub New(grid As Grid, col As Integer)
            mGrid = grid : mCol = col
        End Sub

        ''' <summary>Width in pixels; 0 hides the column.</summary>
        Public Property Width As Integer
            Get
                Return If(mCol >= 0 AndAlso mCol < mGrid.Cols, mGrid.ColInfo(mCol).Width, New ColData().Width)
            End Get
            Set(value As Integer)
                mGrid.EnsureSize(0, mCol + 1)
                mGrid.ColInfo(mCol).Width = Math.Max(0, value)
                mGrid.LayoutChanged()
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return mCol >= 0 AndAlso mCol < mGrid.Cols AndAlso mGrid.ColInfo(mCol).Locked
            End Get
            Set(value As Boolean)
                mGrid.EnsureSize(0, mCol + 1)
                mGrid.ColInfo(mCol).Locked = value
            End Set
        End Property

        ''' <summary>Sets the width to fit the widest text in the column (this also shows a hidden column).</summary>
        Public Sub AutoFit()
            Dim w = 16
            For r = 0 To mGrid.Rows - 1
                Dim d = mGrid.GetData(r, mCol, False)
                If d IsNot Nothing AndAlso d.Text <> "" Then
                    w = Math.Max(w, TextRenderer.MeasureText(d.Text, mGrid.CellFont(d)).Width + 6)
                End If
            Next
            Width = w
        End Sub
    End Class

    Public Class Row
        Private ReadOnly mGrid As Grid
        Private ReadOnly mRow As Integer

        Friend Sub New(grid As Grid, row As Integer)
            mGrid = grid : mRow = row
        End Sub

        ''' <summary>Height in pixels; 0 hides the row.</summary>
        Public Property Height As Short
            Get
                Dim h As Short = -1
                If mRow >= 0 AndAlso mRow < mGrid.Rows Then h = mGrid.RowInfo(mRow).Height
                Return If(h < 0, mGrid.DefaultRowHeight, h)
            End Get
            Set(value As Short)
                mGrid.EnsureSize(mRow + 1, 0)
                mGrid.RowInfo(mRow).Height = Math.Max(CShort(0), value)
                mGrid.LayoutChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mRow < 0 OrElse mRow >= mGrid.Rows OrElse mGrid.RowInfo(mRow).Visible
            End Get
            Set(value As Boolean)
                mGrid.EnsureSize(mRow + 1, 0)
                mGrid.RowInfo(mRow).Visible = value
                mGrid.LayoutChanged()
            End Set
        End Property
    End Class

End Namespace
