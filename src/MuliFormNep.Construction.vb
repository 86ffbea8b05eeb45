Partial Public Class MuliFormNep
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim NotAuth As String = "माफ गर्नुहोस, तपाईलाई यो अधिकार उपलब्ध छैन ।"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Takes the next voucher number from voucherno into lblLastVch and moves the counter on,
    ''' in one statement so two users never get the same number.
    ''' </summary>
    Public Sub Get_New_Vch()
        Using VchConn As New MySqlConnector.MySqlConnection(ConnStr)
            VchConn.Open()
            Dim VchCmd As New MySqlConnector.MySqlCommand("UPDATE voucherno SET voucherno = LAST_INSERT_ID(voucherno) + 1; SELECT LAST_INSERT_ID();", VchConn)
            lblLastVch.Text = VchCmd.ExecuteScalar().ToString()
        End Using
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from the finalizer; components stays Nothing if the designer
            ' added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
