Imports FlexCell

''' <summary>The rules of the grid stand-in that the forms rest on.</summary>
Public Class FlexCellTests
    <Fact>
    Public Sub Cells_read_empty_text_and_a_write_outside_grows_the_grid()
        Dim Grd As New Grid With {.Rows = 5, .Cols = 4}
        ' Reading a cell outside the grid, such as (40, 9), returns empty text and does not grow
        ' the grid. The later Rows check of 13 rather than 41 shows this.
        Assert.Equal("", Grd.Cell(2, 2).Text)
        Assert.Equal("", Grd.Cell(40, 9).Text)
        ' Writing at (12, 6) grows the grid to one past that index, giving 13 rows and 7 columns.
        ' The number 3.5 is stored and read back as the text "3.5".
        Grd.Cell(12, 6).Text = 3.5
        Assert.Equal(13, Grd.Rows)
        Assert.Equal(7, Grd.Cols)
        Assert.Equal("3.5", Grd.Cell(12, 6).Text)
    End Sub

    <Fact>
    Public Sub Sort_orders_the_block_by_number_and_leaves_the_rest()
        Dim Grd As New Grid With {.Rows = 7, .Cols = 4}
        Dim Keys() As String = {"10", "9", "abc", "100"}
        For r As Integer = 1 To 4
            Grd.Cell(r, 1).Text = r
            Grd.Cell(r, 2).Text = Keys(r - 1)
            Grd.Cell(r, 3).Text = "x" & Keys(r - 1)
        Next
        Grd.Cell(6, 2).Text = "total"
        ' Only rows 1 to 4 of columns 2 and 3 move, keyed on column 2 with sort type 2. Numbers
        ' sort by value (9, 10, 100) and the non-number "abc" goes last, so "x9" travels with its
        ' key. Column 1 and row 6 stay where they were.
        Grd.Range(1, 2, 4, 3).Sort(2, CType(2, SortTypeEnum), SortEnum.Ascending)
        Assert.Equal({"9", "10", "100", "abc"}, Enumerable.Range(1, 4).Select(Function(r) Grd.Cell(r, 2).Text).ToArray())
        Assert.Equal("x9", Grd.Cell(1, 3).Text)
        Assert.Equal("1", Grd.Cell(1, 1).Text)
        Assert.Equal("total", Grd.Cell(6, 2).Text)
    End Sub

    <Fact>
    Public Sub DeleteByRow_removes_whole_rows_and_an_empty_block_removes_none()
        Dim Grd As New Grid With {.Rows = 8, .Cols = 3}
        Grd.Cell(7, 2).Text = "total"
        ' Deleting rows 3 to 5 drops 8 rows to 5, and the total in row 7 moves up three rows to
        ' row 4.
        Grd.Range(3, 1, 5, 1).DeleteByRow()
        Assert.Equal(5, Grd.Rows)
        Assert.Equal("total", Grd.Cell(4, 2).Text)
        ' A block whose first row (4) lies below its last row (3) is empty, so no row is removed.
        Grd.Range(4, 1, 3, 1).DeleteByRow()
        Assert.Equal(5, Grd.Rows)
    End Sub

    <Fact>
    Public Sub Hidden_columns_and_rows_keep_their_sizes()
        Dim Grd As New Grid With {.Rows = 9, .Cols = 4}
        Grd.Column(2).Width = 0
        Grd.Column(3).Width = 119
        Grd.Row(8).Height = 0
        ' Copying a zero height from another row keeps it at zero, so the row stays hidden.
        Grd.Row(5).Height = Grd.Row(8).Height
        Assert.Equal(0, Grd.Column(2).Width)
        Assert.Equal(119, Grd.Column(3).Width)
        Assert.Equal(0, Grd.Row(5).Height)
    End Sub
End Class
