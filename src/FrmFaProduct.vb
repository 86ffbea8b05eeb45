' Maintains product records in the MySQL table faproducts through one form and shows them in a
' FlexCell report grid. Load opens a single connection that every query method reuses and
' FormClosed disposes, then loads the grid layout and copies header text and a date from
' MuliFormNep.MainGrid. The Show button refills the grid with every row. The Post, Update and
' Delete buttons each ask a Yes/No question first, then run an INSERT, UPDATE or DELETE built from
' the text boxes. The button actions work only after Load has opened the connection.
Imports MySqlConnector
Imports FlexCell

Public Class FrmFaProduct
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    ''' <summary>
    ''' The Q messages are the Yes/No prompts the button handlers show before a write, and the A
    ''' messages are shown after the write completes.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई यो सामानको विवरण थप गर्न चाहनुहुन्छ ?"
    Dim MsgUpdQ As String = "तपाई यो सामानको विवरण सच्याउन चाहनुहुन्छ ?"
    Dim MsgDelQ As String = "तपाई यो सामानको विवरण हटाउन चाहनुहुन्छ ?"
    Dim MsgAddA As String = "उक्त सामानको विवरण थप गर्ने कार्य सम्पन्न भयो ।"
    Dim MsgUpdA As String = "उक्त सामानको विवरण सच्याउने कार्य सम्पन्न भयो ।"
    Dim MsgDelA As String = "उक्त सामानको विवरण हटाउने कार्य सम्पन्न भयो ।"

    Private Sub FrmFaProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        ' A failure in any step is shown in a message box, and the steps after it in this block
        ' are skipped.
        Try
            BimConn.Open()
            ' The date box takes its default from row 30, column 2 of MuliFormNep.MainGrid.
            TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            Report_Design()
            ' CmbGroup needs at least one item. Its index is what gets stored in PrdGroup.
            CmbGroup.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Report_Design()
        With BimGrid
            .OpenFile(Application.StartupPath + "\ReportNp\FaProduct.flx")
            ' Stores the layout's base name, here FaProduct, in MainGrid cell (40,2).
            MuliFormNep.MainGrid.Cell(40, 2).Text = System.IO.Path.GetFileNameWithoutExtension(.Filename)

            .Cell(1, 3).Text = MuliFormNep.MainGrid.Cell(3, 2).Text
            .Cell(2, 3).Text = MuliFormNep.MainGrid.Cell(4, 2).Text
        End With
    End Sub


    ''' <summary>
    ''' Data rows start at grid row 5, and column 1 numbers them as MRow - 4, so the first record
    ''' gets 1. Columns 11 and 12 are not written.
    ''' </summary>
    Sub Sho_Ex_Aset()
        With BimGrid
            Dim MRow As Long = 5
            Dim Comm As MySqlCommand = New MySqlCommand("SELECT TheDate, ProdCode, PrdName, PrdGroup, JiKhaPa, PrdUnit, FstPRate, CurRate, DepRate, TheNote FROM faproducts Order By ProdCode, TheDate", BimConn)

            ' The reader is closed in Finally even when a cell assignment throws, because
            ' MySqlConnector allows only one open reader per connection.
            Dim Rdr As MySqlDataReader = Comm.ExecuteReader
            Try
            While Rdr.Read()
                .Cell(MRow, 1).Text = MRow - 4
                .Cell(MRow, 2).Text = Rdr(0)
                .Cell(MRow, 3).Text = Rdr(1)
                .Cell(MRow, 4).Text = Rdr(2)
                ' PrdGroup holds a combo index, which is turned back into its text here. A value
                ' outside CmbGroup.Items throws.
                .Cell(MRow, 5).Text = CmbGroup.Items(Rdr(3))  ' Combo
                .Cell(MRow, 6).Text = Rdr(4)
                .Cell(MRow, 7).Text = Rdr(5)
                .Cell(MRow, 8).Text = Rdr(6)
                .Cell(MRow, 9).Text = Rdr(7)
                .Cell(MRow, 10).Text = Rdr(8)
                .Cell(MRow, 13).Text = Rdr(9)
                MRow += 1
            End While
            Finally
            Rdr.Close()
            End Try
            ' Sets Rows to the next unused row, for example 8 after three records.
            .Rows = CInt(MRow)

        End With
    End Sub

    ''' <summary>
    ''' ProdCode is left out of the column list, so the database fills it. Text fields are bound as
    ''' parameters, while numeric fields go in through Val, so "12abc" becomes 12 and blank text
    ''' becomes 0.
    ''' </summary>
    Sub Add_NewItem()
        Dim Sel_Str As String
        Sel_Str = "INSERT INTO faproducts (TheDate, PrdName, PrdGroup" &
                  ", JiKhaPa, PrdUnit, FstPRate, CurRate, DepRate, TheNote) VALUES (" &
                        "@TheDate, " &
                        "@PrdName, " &
                        CmbGroup.SelectedIndex & ", " &
                        Val(TxtLedgNo.Text) & ", " &
                        "@PrdUnit, " &
                        Val(TxtFstPrice.Text) & ", " &
                        Val(TxtCurPrice.Text) & ", " &
                        Val(TxtDepRate.Text) & ", " &
                        "@TheNote)"
        Dim Comm As MySqlCommand = New MySqlCommand(Sel_Str, BimConn)
        Comm.Parameters.AddWithValue("@TheDate", TxtDate.Text)
        Comm.Parameters.AddWithValue("@PrdName", TxtItemName.Text)
        Comm.Parameters.AddWithValue("@PrdUnit", TxtUnit.Text)
        Comm.Parameters.AddWithValue("@TheNote", TxtNote.Text)
        Comm.ExecuteNonQuery()
        MsgBox(MsgAddA, MsgBoxStyle.Information)
    End Sub

    Sub Del_Item()
        Dim Sel_Str As String
        ' A blank or non-numeric code becomes 0, so only rows whose ProdCode is 0 would be
        ' removed.
        Sel_Str = "DELETE FROM faproducts WHERE ProdCode = " & Val(TxtCode.Text)
        Dim Comm As MySqlCommand = New MySqlCommand(Sel_Str, BimConn)
        Comm.ExecuteNonQuery()
        MsgBox(MsgDelA, MsgBoxStyle.Information)
    End Sub

    Sub Upd_ExItem()
        Dim Sel_Str As String
        ' Every editable column of the row matching Val(TxtCode.Text) is rewritten, using the same
        ' parameter and Val split as Add_NewItem.
        Sel_Str = "UPDATE faproducts Set TheDate = @NepDate, PrdName = @PrdName, PrdGroup=" & CmbGroup.SelectedIndex & ", FstPRate = " & Val(TxtFstPrice.Text) & ", CurRate=" & Val(TxtCurPrice.Text) &
            ", PrdUnit = @PrdUnit, DepRate = " & Val(TxtDepRate.Text) & ", JiKhaPa=" & Val(TxtLedgNo.Text) & ", TheNote= @TheNote Where ProdCode = " & Val(TxtCode.Text)
        Dim Comm As MySqlCommand = New MySqlCommand(Sel_Str, BimConn)
        Comm.Parameters.AddWithValue("@NepDate", TxtDate.Text)
        Comm.Parameters.AddWithValue("@PrdName", TxtItemName.Text)
        Comm.Parameters.AddWithValue("@PrdUnit", TxtUnit.Text)
        Comm.Parameters.AddWithValue("@TheNote", TxtNote.Text)
        Comm.ExecuteNonQuery()
        MsgBox(MsgUpdA, MsgBoxStyle.Information)
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click

        Close()

    End Sub

    Private Sub FrmFaProduct_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If BimConn IsNot Nothing Then
            ' The check covers the case where Load never created the connection.
            BimConn.Dispose()
        End If
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        ' Previews the grid as it was last filled by Show.
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Sho_Ex_Aset()
    End Sub

    Private Sub ButtPost_Click(sender As Object, e As EventArgs) Handles ButtPost.Click
        ' MsgBox returns a MsgBoxResult, stored as an Integer. Only Yes goes on to the write.
        Dim FruResult As Integer = MsgBox(MsgAddQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If FruResult = MsgBoxResult.Yes Then
            Add_NewItem()
        End If
    End Sub

    Private Sub ButtDelete_Click(sender As Object, e As EventArgs) Handles ButtDelete.Click
        Dim FruResult As Integer = MsgBox(MsgDelQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If FruResult = MsgBoxResult.Yes Then

            Del_Item()
        End If
    End Sub
    Private Sub ButtUpdate_Click(sender As Object, e As EventArgs) Handles ButtUpdate.Click
        Dim FruResult As Integer = MsgBox(MsgUpdQ, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If FruResult = MsgBoxResult.Yes Then
            Upd_ExItem()
        End If
    End Sub
End Class
