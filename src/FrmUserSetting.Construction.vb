' Builds the user-settings form, keeps its Nepali prompts and results for adding and updating user
' accounts, and frees designer components on disposal.
Partial Public Class FrmUserSetting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private MsgAddQ As String = "तपाई साँच्चै नै यो युजर एकाउण्ट थप्न चाहनुहुन्छ ?"
    Private MsgAddA As String = "तपाईले खोल्नु भएको युजर खाता थप्ने कार्य सम्पन्न भयो ।"
    Private MsgUpdQ As String = "तपाई साँच्चै नै यो युजर एकाउण्ट सच्याउन चाहनुहुन्छ ?"
    Private MsgUpdA As String = "तपाईले रोज्नुभएको युजर खाता सच्याउने कार्य सम्पन्न भयो ।"
    ''' <summary>
    ''' Shown when the two entered passwords differ or the password is too short.
    ''' </summary>
    Private MsgPErr As String = "तपाईले लेख्नुभएको पासवर्डहरु आपसमा मिलेन वा पासवर्ड अत्यन्त छोटो भयो । कृपया पुनः कोशिष गर्नुहोस ।"
    Private MsgUErr As String = "तपाईले खोज्नुभएको युजर खाता भेटिएन । कृपया पुनः कोशिष गर्नुहोस ।"

    ''' <summary>
    ''' InitializeComponent creates the designer controls before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
