Imports MySqlConnector
Imports System.Net
''' <summary>
''' Jobs shared by the forms: date serials, the query log and the export of a report grid.
''' </summary>
Module MoreJOBs

    ''' <summary>
    ''' The photo folder between the program's folder and a photo or signature file: "\Photo\" on
    ''' Windows. Image.FromFile and Image.Save take a path as it is, so it uses this system's separator.
    ''' </summary>
    Public ReadOnly PhotoDir As String = IO.Path.DirectorySeparatorChar & "Photo" & IO.Path.DirectorySeparatorChar

    ''' <summary>
    ''' Day serial of a BS yyyy.mm.dd date: BS 2000.01.01 is 1 and each day adds 1. Text that is
    ''' no whole date in the calendar table (empty, half typed) gives 0.
    ''' </summary>
    Function DateSN(ByVal nepDate As String) As Long
        Return Nep_Days(nepDate) + 1
    End Function

    ''' <summary>
    ''' The BS yyyy.mm.dd date of a day serial (the inverse of DateSN); "" outside the table.
    ''' </summary>
    Function GetNepDate(ByVal serial As Double) As String
        If Not (serial >= 1 And serial < 100000) Then Return ""
        Return Nep_From_Days(CLng(Math.Floor(serial)) - 1)
    End Function

    ''' <summary>
    ''' Writes one row to querylog on its own connection, with the user, this machine's address
    ''' and the working date. A failure is swallowed: the posting it records has already run.
    ''' </summary>
    Sub Write_Logs(ByVal logText As String)
        Try
            Using LogConn As New MySqlConnection(MuliFormNep.ConnStr)
                LogConn.Open()
                Dim LogCmd As New MySqlCommand("INSERT INTO querylog (ComandText, TheDate, FireBy, IPAddress, SQLCode) VALUES (@ComandText, @TheDate, @FireBy, @IPAddress, 0)", LogConn)
                LogCmd.Parameters.AddWithValue("@ComandText", logText & "")
                LogCmd.Parameters.AddWithValue("@TheDate", MuliFormNep.MainGrid.Cell(30, 2).Text)
                LogCmd.Parameters.AddWithValue("@FireBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                LogCmd.Parameters.AddWithValue("@IPAddress", Local_Address())
                LogCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Function Local_Address() As String
        Try
            For Each Addr As IPAddress In Dns.GetHostAddresses(Dns.GetHostName())
                If Addr.AddressFamily = Sockets.AddressFamily.InterNetwork Then Return Addr.ToString()
            Next
        Catch ex As Exception
        End Try
        Return Environment.MachineName
    End Function

    ''' <summary>
    ''' Asks for a file name with the main window's save dialog (the last template's name by
    ''' default) and exports the grid to that name, given ".xls" by Xls_Name.
    ''' </summary>
    Sub Excel_Dump(ByVal ExpGrid As FlexCell.Grid)
        With MuliFormNep.SVDlg
            .FileName = MuliFormNep.MainGrid.Cell(40, 2).Text
            If .ShowDialog() = DialogResult.OK And .FileName <> "" Then
                ExpGrid.ExportToExcel(Xls_Name(.FileName), False, False)
                MsgBox("रिपोर्ट एक्सेलमा सुरक्षित भयो ।" & vbCrLf & .FileName)
            End If
        End With
    End Sub

    ''' <summary>
    ''' An export file name: ".xls" is appended unless the chosen name already ends in it.
    ''' </summary>
    Function Xls_Name(ByVal FileName As String) As String
        Return If(FileName.EndsWith(".xls", StringComparison.OrdinalIgnoreCase), FileName, FileName & ".xls")
    End Function

End Module
