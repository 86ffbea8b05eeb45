' A form for running hand-typed SQL against one MySQL connection, which is opened on load and
' disposed on close. Picking a table in the combo box writes a select-all query into the text box.
' The buttons then run that text as a command after a Yes/No prompt, load its rows into the grid,
' or show its result columns' schema there. Each database routine shows exceptions in a message
' box.
Imports MySqlConnector
Public Class FrmSQLEng
    ''' <summary>
    ''' These fields are shared by every handler. If the open in Load fails, BimConn stays closed
    ''' and each later query fails into its own message box.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader
    Dim BimAdptr As MySqlDataAdapter
    Dim BimTbl As DataTable

    Private Sub CmbTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbTable.SelectedIndexChanged
        ' This replaces whatever SQL was in the box.
        TxtSQL.Text = "Select * From " & CmbTable.Text
    End Sub

    Private Sub FrmSQL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FrmSQL_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If BimConn IsNot Nothing Then
            ' Disposing also closes the connection if it is open.
            BimConn.Dispose()
        End If
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' ROUTINE USED FOR UPDATING TABLE - INSERT - UPDATE
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub Run_Upd_Qry()
        Try
            Dim Qry As String = TxtSQL.Text
            Dim Mycmd As MySqlCommand = New MySqlCommand(Qry, BimConn)
            ' The affected-row count is discarded, so the confirmation below appears even when no
            ' rows changed.
            Mycmd.ExecuteNonQuery()
            MessageBox.Show("Query has been fired.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ButtFire_Click(sender As Object, e As EventArgs) Handles ButtFire.Click
        ' The MsgBoxResult is held as an Integer, and only Yes (6) runs the query.
        Dim mess As Integer = MsgBox("Are you sure to run this query?", MsgBoxStyle.YesNo)
        If (mess = MsgBoxResult.Yes) Then
            Run_Upd_Qry()
        End If
    End Sub

    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        Disply_Rec()
    End Sub

    Sub Disply_TableStruct()
        Try
            BimCmd = New MySqlCommand(TxtSQL.Text, BimConn)
            Dim myread As MySqlDataReader = BimCmd.ExecuteReader()
            ' The schema table has one row per result column, describing its name and type.
            BimGrid.DataSource = myread.GetSchemaTable
            ' The reader is closed so the shared connection is free for the next command.
            myread.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ButtStru_Click(sender As Object, e As EventArgs) Handles ButtStru.Click
        Disply_TableStruct()
    End Sub

    Sub Disply_Rec()
        Try
            BimCmd = New MySqlCommand(TxtSQL.Text, BimConn)
            BimCmd.CommandType = CommandType.Text
            BimAdptr = New MySqlDataAdapter(BimCmd)
            ' A fresh table each time means columns from an earlier query do not linger in the
            ' grid.
            BimTbl = New DataTable
            BimAdptr.Fill(BimTbl)
            BimGrid.DataSource = BimTbl
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtExit_Click(sender As Object, e As EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub ButtPrint_Click(sender As Object, e As EventArgs) Handles ButtPrint.Click
        BimGrid.PrintPreview()
    End Sub

    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        MoreJOBs.Excel_Dump(BimGrid)
    End Sub
    ''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Showing MySql Tables in combo box 
    '''''''''''''''''''''''''''''''''''''''''''''''''
    Sub ShoMyTables()
        Try
            BimCmd = New MySqlCommand("SELECT DISTINCT TABLE_NAME FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA='Soldavo'", BimConn)

            Dim Tbl As String
            Dim myread As MySqlDataReader = BimCmd.ExecuteReader
            While (myread.Read())
                ' Column 0 is TABLE_NAME. DISTINCT alone already yields one row per table.
                Tbl = myread.GetValue(0)
                ' Names already in the list are skipped, so pressing Tables again adds no duplicates.
                If Not CmbTable.Items.Contains(Tbl) Then
                    CmbTable.Items.Add(Tbl)  'shows all tables of the Soldavo schema in the comboBox
                End If
            End While
            myread.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtTble_Click(sender As Object, e As EventArgs) Handles ButtTble.Click
        ShoMyTables()
    End Sub


End Class
