' Builds the new-customer form through InitializeComponent and holds its Nepali messages: a
' request for the account number or name, confirm-and-done pairs for opening, removing and
' correcting an account, and notices for an account not found or already open.
Partial Public Class FrmNewCustomer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim MsgReq As String = "कृपया सदस्यता खाता नम्वर/नाम उल्लेख गर्नुहोस ।"
    ''' <summary>
    ''' Each Q string asks the user to confirm an action, and its matching A string reports that the
    ''' action finished.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई साँच्चै नै यो नयाँ सदस्यता खाता खोल्न चाहनुहुन्छ ?"
    Dim MsgAddA As String = "नयाँ सदस्यता खाता खोल्ने कार्य सम्पन्न भयो ।"
    Dim MsgDelQ As String = "तपाई साँच्चै नै यो सदस्यता खाता हटाउन चाहनुहुन्छ ?"
    Dim MsgDelA As String = "उक्त सदस्यता खाता हटाउने कार्य सम्पन्न भयो ।"
    Dim MsgUpdQ As String = "तपाई साँच्चै नै यो सदस्यता खाता सच्याउन चाहनुहुन्छ ?"
    Dim MsgUpdA As String = "उक्त सदस्यता खाताको विवरण सच्याउने कार्य सम्पन्न भयो ।"
    Dim MsgNotF As String = "तपाईले खोज्नु भएको सदस्यता खाता भेटीएन ।"
    Dim MsgFnd As String = "यो सदस्यता खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।"

    Dim FindBiPhone As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs even if disposing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose call, not when disposing is
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
