' Designer-side half of a Windows Forms form for entering milk records, declaring its input
' controls, MySQL connection fields, message texts and two settings copied from another form's
' grid when this form is built.
Imports FlexCell
Imports MySqlConnector

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewMilk
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose call, never from finalization,
            ' when managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any procedure in the class bind to these controls' events with a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents TxtSnfRate As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtFatRate As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtSMSDate As MaskedTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TxtCmmitQty As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CmbCollCenter As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents LstCollCenter As ListBox
    Friend WithEvents CmbMilkType As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents GrpMilkType As GroupBox
    Friend WithEvents CmbProdType As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents BtnAddNewMilk As Button
    Friend WithEvents TxtMilkParticular As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TxtMilkRate As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TxtMilkSource As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents BtnDelNewMilk As Button
    Friend WithEvents BtnUpdNewMilk As Button
    Friend WithEvents LstMilkId As ListBox
    Friend WithEvents lstCurMilkTypes As ListBox

    ''' <summary>
    ''' These MySQL objects stay Nothing until a method assigns them, and are shared by every method
    ''' of the form.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader

    Dim MsgAddQ As String = "तपाई यो नयाँ कृषक खाता खोल्न चाहनुहुन्छ ?"
    Dim MsgAddA As String = "नयाँ खाता खोल्ने कार्य सम्पन्न भयो । अव यस खातामा कारोवार शुरु गर्न सक्नुहुन्छ ।"
    Dim MsgNotF As String = "तपाईले खोज्नु भएको कृषक खाता भेटीएन ।"
    Dim MsgFnd As String = "यो खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।"
    Dim MsgUpdQ As String = "तपाई यो खाताको विवरण सच्याउन चाहनुहुन्छ ?"
    Dim MsgUpdA As String = "तपाईले सच्याउनु भएको खाताको विवरण अद्यावधिक भयो ।"

    ''' <summary>
    ''' Field initializers run before the constructor body, so MuliFormNep.MainGrid must exist when
    ''' this form is created, and later edits to those cells are not seen here.
    ''' </summary>
    Dim PwStr As String = MuliFormNep.MainGrid.Cell(49, 8).Text
    Dim UrlStr As String = MuliFormNep.MainGrid.Cell(41, 2).Text
    Dim logmsg As String
    Dim txtbox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The grid values above are already captured when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
