' Declares the controls and private fields of a designer-generated Windows Forms form, and Partial
' merges these declarations with the class's other Partial declarations into one type. The MySQL
' connection, command and reader are instance fields, so each form instance has its own set,
' shared by all of its members.
Imports MySqlConnector
Imports FlexCell
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewCustomer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive their events, and
    ''' assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ImLst As ImageList
    Friend WithEvents LblInfoz As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ChkKlear As CheckBox
    Friend WithEvents txtMemPW As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents txtCnfrmPW As TextBox
    Friend WithEvents lblBrChange As Label
    Friend WithEvents BtnHlpBook As Button
    Friend WithEvents BtnYouTube As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label44 As Label
    Friend WithEvents cmbBranch As ComboBox
    Friend WithEvents lblBranch As Label
    Friend WithEvents CmbOrder As ComboBox
    Friend WithEvents Label45 As Label
    Friend WithEvents TxtCtzDate As MaskedTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BtnUploadPhoto As Button
    Friend WithEvents BtnMail As Button
    Friend WithEvents BtnSMS As Button
    Friend WithEvents BtnCopToEng As Button
    Friend WithEvents BtnCopToNep As Button
    Friend WithEvents TxtTAddress As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnEditList As Button
    Friend WithEvents CmbMemBranch As ComboBox

    ''' <summary>
    ''' A MySqlConnection allows one open data reader at a time, so a reader must be closed before
    ''' another is opened on the same connection.
    ''' </summary>
    Private BimConn As MySqlConnection
    Private BimCmd As MySqlCommand
    Private BimReader As MySqlDataReader

    ''' <summary>
    ''' Both strings hold Nothing, not an empty string, until they are assigned.
    ''' </summary>
    Private ModiBy As String
    Private logmsg As String
End Class
