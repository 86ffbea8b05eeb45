Imports FlexCell
Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmBasicSettNep
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnAutoCode As System.Windows.Forms.Button
    Friend WithEvents LstAcType As System.Windows.Forms.ListBox
    Friend WithEvents txtEngName As System.Windows.Forms.TextBox
    Friend WithEvents txtEngAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TxtNAName As System.Windows.Forms.TextBox
    Friend WithEvents lblPictLoct As System.Windows.Forms.Label
    Friend WithEvents lblDBinfo As System.Windows.Forms.Label
    Friend WithEvents TxtRecMidNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtXMname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PnlUpdate As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BtnUpdate As Button
    Friend WithEvents ChkUpdMembAcc As CheckBox
    Friend WithEvents BtnJatiAdd As Button
    Friend WithEvents TxtJatiCode As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CmbRegdAct As ComboBox
    Friend WithEvents CmbLang As ComboBox
    Friend WithEvents TxtMinBal As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents ChkMinBal As CheckBox
    Friend WithEvents ChkIntRate As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents BtnTrnsColl As Button
    Friend WithEvents CmbCollTo As ComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents CmbCollFrom As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents LstCollTo As ListBox
    Friend WithEvents LstCollFrom As ListBox

    ''' <summary>
    ''' One connection, command and reader are shared by the whole form instance. A MySqlConnection
    ''' can have only one open data reader at a time, so BimReader must be closed before BimCmd runs
    ''' another query on BimConn. Any method that reuses these fields also replaces whatever another
    ''' method left in them.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader

    ''' <summary>
    ''' Dim at class level makes these fields private to the form. They keep their values between
    ''' calls for as long as this form instance lives, so a later action can see a value left by an
    ''' earlier one unless it resets it first.
    ''' </summary>
    Dim MsgLtb As String
    Dim Ledger As Boolean
    Dim logmsg As String
End Class
