' Holds the controls, the MySQL connection, command and reader fields, and the Nepali message
' strings for a loan-account form. Two strings are copied from another form's grid when an
' instance is created. The constructor then builds the controls through InitializeComponent, and
' Dispose releases the designer's component container before the base form.
Imports MySqlConnector

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewLoan
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxtNomMID As TextBox
    Friend WithEvents TxtNomGrp As TextBox
    Friend WithEvents TxtNomID As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents CmbColl As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TabSaving As TabPage
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents LstColl As ListBox
    Friend WithEvents LstNomini As ListBox
    Friend WithEvents ImgLst As ImageList
    Friend WithEvents lstDefInt As ListBox
    Friend WithEvents txtDefInt As TextBox
    Friend WithEvents ChkKlear As CheckBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label44 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents BtnYouTube As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents BtnHlpBook As Button
    Friend WithEvents TxtBrCode As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ChkDouble As CheckBox
    Friend WithEvents cmbBranch As ComboBox
    Friend WithEvents lblBranch As Label
    Friend WithEvents CmbOrder As ComboBox
    Friend WithEvents Label45 As Label
    Friend WithEvents TxtSmsUpto As MaskedTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents BtnEditList As Button
    Friend WithEvents CmbMembBranch As ComboBox

    ''' <summary>
    ''' The connection, command and reader are form-level fields, so they live as long as the form;
    ''' none of them is opened or closed here.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader
    ''' <summary>
    ''' These are the user-facing prompts and result messages for adding, finding and updating an
    ''' account, kept in Nepali to match the interface.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई यो नयाँ ऋण खाता खोल्न चाहनुहुन्छ ?"
    Dim MsgAddA As String = "नयाँ खाता खोल्ने कार्य सम्पन्न भयो । अव यस खातामा कारोवार शुरु गर्न सक्नुहुन्छ ।"
    Dim MsgNotF As String = "तपाईले खोज्नु भएको ऋण खाता भेटीएन ।"
    Dim MsgFnd As String = "यो खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।"
    Dim MsgUpdQ As String = "तपाई यो खाताको विवरण सच्याउन चाहनुहुन्छ ?"
    Dim MsgUpdA As String = "तपाईले सच्याउनु भएको खाताको विवरण अद्यावधिक भयो ।"
    ''' <summary>
    ''' Field initializers run inside New before InitializeComponent, so MuliFormNep.MainGrid must
    ''' already hold these cells. Each value is a one-time string copy, so later edits to the grid
    ''' are not seen.
    ''' </summary>
    Dim PwStr As String = MuliFormNep.MainGrid.Cell(49, 8).Text
    Dim UrlStr As String = MuliFormNep.MainGrid.Cell(41, 2).Text
    Dim logmsg As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose, not from the finalizer path,
            ' and is skipped when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
