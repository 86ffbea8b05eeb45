Imports System.Collections.Specialized
Imports System.Net
''' <summary>
''' Sends one SMS through the gateway whose URL is in the main window's settings (MainGrid 41,2).
''' </summary>
Module SMSBulk
    ''' <summary>
    ''' Posts the message and the mobile number to the gateway and returns its answer. A failure
    ''' returns the error text instead of throwing; a message with no text is not sent.
    ''' </summary>
    Function SendMessage(ByVal body As String, ByVal mobile As String) As String
        If body & "" = "" Then Return ""
        Try
            Using SmsClient As New WebClient()
                SmsClient.Encoding = System.Text.Encoding.UTF8
                Dim Fields As New NameValueCollection()
                Fields.Add("to", mobile & "")
                Fields.Add("text", body)
                Dim Answer() As Byte = SmsClient.UploadValues(MuliFormNep.MainGrid.Cell(41, 2).Text, "POST", Fields)
                Return System.Text.Encoding.UTF8.GetString(Answer)
            End Using
        Catch ex As Exception
            Return "SMS पठाउन सकिएन: " & ex.Message
        End Try
    End Function
End Module
