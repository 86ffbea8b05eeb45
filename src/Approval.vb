Imports MySqlConnector
''' <summary>
''' Two-step verification (one user enters, another approves). Off by default: rows are posted
''' directly and messages are sent at once. When it is on, new and edited accounts carry
''' ApproveCode 0 (pending), and the loan receipt queues its interest update and messages under
''' the voucher number until approval.
''' </summary>
Module Approval
    Public TwoStepVer As Boolean = False

    ' Appended to INSERT column lists after EntryBy; AddApproveCode is its value, so the two
    ' must always come together.
    ReadOnly Property AddApproveCol As String
        Get
            Return If(TwoStepVer, ", ApproveCode", "")
        End Get
    End Property

    ReadOnly Property AddApproveCode As String
        Get
            Return If(TwoStepVer, ", 0", "")
        End Get
    End Property

    ' Appended to UPDATE SET lists: an edited record needs approval again.
    ReadOnly Property UpdApproveCode As String
        Get
            Return If(TwoStepVer, ", ApproveCode = 0", "")
        End Get
    End Property

    ' Ledger rows wait in templedger until approved.
    ReadOnly Property TblForMainledger As String
        Get
            Return If(TwoStepVer, "templedger", "mainledger")
        End Get
    End Property

    ReadOnly Property TblForLoanRecp As String
        Get
            Return "loanreceipt"
        End Get
    End Property

    ''' <summary>
    ''' Keeps a SQL statement under its voucher number, to be run when the voucher is approved.
    ''' An empty statement is not kept.
    ''' </summary>
    Sub Save_Query_For_Approval(ByVal query As String, ByVal voucherNo As Double)
        If query & "" = "" Then Exit Sub
        Using ApprConn As New MySqlConnection(MuliFormNep.ConnStr)
            ApprConn.Open()
            Dim ApprCmd As New MySqlCommand("INSERT INTO approvequery (VoucherNo, QueryText, EntryBy) VALUES (@VoucherNo, @QueryText, @EntryBy)", ApprConn)
            ApprCmd.Parameters.AddWithValue("@VoucherNo", voucherNo)
            ApprCmd.Parameters.AddWithValue("@QueryText", query)
            ApprCmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
            ApprCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Keeps a message under its voucher number, to be sent when the voucher is approved. A
    ''' message with no text is not kept. A failure is swallowed: the posting has already run.
    ''' </summary>
    Sub Save_SMS_For_Approval(ByVal body As String, ByVal mobile As String, ByVal voucherNo As Double)
        If body & "" = "" Then Exit Sub
        Try
            Using ApprConn As New MySqlConnection(MuliFormNep.ConnStr)
                ApprConn.Open()
                Dim ApprCmd As New MySqlCommand("INSERT INTO approvesms (VoucherNo, SMSBody, Mobile, EntryBy) VALUES (@VoucherNo, @SMSBody, @Mobile, @EntryBy)", ApprConn)
                ApprCmd.Parameters.AddWithValue("@VoucherNo", voucherNo)
                ApprCmd.Parameters.AddWithValue("@SMSBody", body)
                ApprCmd.Parameters.AddWithValue("@Mobile", mobile & "")
                ApprCmd.Parameters.AddWithValue("@EntryBy", MuliFormNep.MainGrid.Cell(20, 2).Text)
                ApprCmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
        End Try
    End Sub
End Module
