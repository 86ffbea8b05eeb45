' Declares the designer-side part of a Windows Forms window for new savings accounts: its
' controls, disposal, constructor and shared fields. Construction first runs the field
' initializers, which read two cell texts from MuliFormNep's MainGrid. It then builds the controls
' through InitializeComponent. The MySQL connection, command and reader fields and the Nepali
' message strings are only declared here, for use by the rest of the class.
Imports System.Math
Imports FlexCell
Imports MySqlConnector
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewSaving
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on an explicit Dispose call, not when
            ' running from a finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CmbSMS As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LstColl As System.Windows.Forms.ListBox
    Friend WithEvents TxtPasDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtRetDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtAccDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LblInfoz As System.Windows.Forms.Label
    Friend WithEvents CmbNature As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImgLst As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Declared without being created, so these stay Nothing until other code assigns them.
    ''' </summary>
    Private BimConn As MySqlConnector.MySqlConnection
    Private BimCmd As MySqlConnector.MySqlCommand
    Private BimReader As MySqlConnector.MySqlDataReader
    Friend WithEvents ButtSearch As System.Windows.Forms.Button
    Friend WithEvents txtDefInt As System.Windows.Forms.TextBox
    Friend WithEvents lstDefInt As System.Windows.Forms.ListBox
    Friend WithEvents ChkKlear As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDouble As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BtnYouTube As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BtnHlpBook As System.Windows.Forms.Button
    Friend WithEvents TxtBrCode As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbBranch As System.Windows.Forms.ComboBox
    Friend WithEvents lblBranch As System.Windows.Forms.Label
    Friend WithEvents TxtSMSDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CmbOrder As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents LstDefMinBal As System.Windows.Forms.ListBox
    Friend WithEvents BtnEditList As System.Windows.Forms.Button
    Friend WithEvents CmbMembBranch As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Nepali texts that pair a confirmation question with its completion notice, for opening,
    ''' looking up and updating a deposit account.
    ''' </summary>
    Dim MsgAddQ As String = "तपाई यो नयाँ निक्षेप खाता खोल्न चाहनुहुन्छ ?"
    Dim MsgAddA As String = "नयाँ खाता खोल्ने कार्य सम्पन्न भयो । अव यस खातामा कारोवार शुरु गर्न सक्नुहुन्छ ।"

    Dim MsgNotF As String = "तपाईले खोज्नु भएको निक्षेप खाता भेटीएन ।"
    Dim MsgFnd As String = "यो खाता पहिले नै खोलिसकिएको छ । जसको विवरण उपरोक्तानुसार रहेको छ ।"

    Dim MsgUpdQ As String = "तपाई यो खाताको विवरण सच्याउन चाहनुहुन्छ ?"
    Dim MsgUpdA As String = "तपाईले सच्याउनु भएको खाताको विवरण अद्यावधिक भयो ।"
    ''' <summary>
    ''' Field initializers run before the constructor body, so MuliFormNep.MainGrid must already
    ''' exist with these cells filled when the form is created. The text is copied once per instance
    ''' and is not refreshed later.
    ''' </summary>
    Dim PwStr As String = MuliFormNep.MainGrid.Cell(49, 8).Text
    Dim UrlStr As String = MuliFormNep.MainGrid.Cell(41, 2).Text
    Dim logmsg As String

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, since the designer code
    ''' creates them there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
