' Partial, designer-managed part of a Windows Forms form. It declares the form's controls, sets up
' and tears down its component container, and holds MySQL connection, command, reader and
' transaction fields for the rest of the class to use. It also loads Nepali message texts, some
' fixed and some read from a grid on another form when the form is built.
Imports MySqlConnector
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDepWdw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run before this body, so the grid lookups below finish before
    ''' InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes base disposal run even if components.Dispose throws, and when
        ' disposing is False the managed components are left alone.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AmtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ImLst As System.Windows.Forms.ImageList
    Friend WithEvents TxtSLcode As System.Windows.Forms.TextBox
    Friend WithEvents TxtOvrPmnt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButtRokka As System.Windows.Forms.Button
    Friend WithEvents ChkBrName As System.Windows.Forms.CheckBox
    Friend WithEvents BtnWDSlip As System.Windows.Forms.Button
    Friend WithEvents LblNotej As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BtnYouTube As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents BtnHlpBook As System.Windows.Forms.Button
    Friend WithEvents GrpNames As System.Windows.Forms.GroupBox
    Friend WithEvents TxtChequeNo As System.Windows.Forms.TextBox
    Friend WithEvents lblChequeNo As System.Windows.Forms.Label
    Friend WithEvents OptNoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GrpJamani As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnShowJamani As System.Windows.Forms.Button
    Friend WithEvents BtnOk As System.Windows.Forms.Button

    ''' <summary>
    ''' These start as Nothing, so other members must create the connection, command and transaction
    ''' before using them.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmnd As MySqlCommand
    Dim BimRdr As MySqlDataReader
    Dim Transaction As MySqlTransaction
    Dim MsgAddQ As String = "तपाई यो कारोवार खातामा चढाउन चाहनुहुन्छ ?"
    ''' <summary>
    ''' Going through My.Forms creates the default MuliFormNep if there is none yet, and the cell
    ''' text is copied only once, so later grid edits are not seen here.
    ''' </summary>
    Dim MsgAddA As String = My.Forms.MuliFormNep.MainGrid.Cell(48, 1).Text
    Dim MsgPasA As String = "यो निक्षेप खाता निस्क्रिय सुचीमा परेको छ । "
    Dim MsgNfnd As String = "उक्त सदस्यता खाता भेटिएन ।"
    Dim MsgChkN As String = "यो चेक नम्वर मिलेन, एक पटक पुनः प्रयास गर्नुहोस ।"
    Dim PwStr As String = My.Forms.MuliFormNep.MainGrid.Cell(49, 8).Text
    Dim UrlStr As String = My.Forms.MuliFormNep.MainGrid.Cell(41, 2).Text
    Dim bnkchq As String
    Dim logmsg As String
    Dim MemGender As Integer
End Class
