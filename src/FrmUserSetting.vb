Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmUserSetting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SpcDBMigrate As System.Windows.Forms.CheckBox
    Friend WithEvents LonSett As System.Windows.Forms.CheckBox
    Friend WithEvents OthEmpAc As System.Windows.Forms.CheckBox
    Friend WithEvents RepBranch As System.Windows.Forms.CheckBox
    Friend WithEvents OthMFAc As System.Windows.Forms.CheckBox
    Friend WithEvents ShrShare As System.Windows.Forms.CheckBox
    Friend WithEvents OthMembAc As System.Windows.Forms.CheckBox
    Friend WithEvents AdmBrTrans As System.Windows.Forms.CheckBox
    Friend WithEvents cmbBranch As System.Windows.Forms.ComboBox
    Friend WithEvents lblBranch As System.Windows.Forms.Label
    Friend WithEvents SpcDelTrans As System.Windows.Forms.CheckBox
    Friend WithEvents LonAdmin As System.Windows.Forms.CheckBox
    Friend WithEvents OthMobiTrans As System.Windows.Forms.CheckBox
    Friend WithEvents CmbStat As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DepAdmin As System.Windows.Forms.CheckBox
    Friend WithEvents ButtEncrypt As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label44 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents BtnYouTube As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents BtnHlpBook As Button
    Friend WithEvents AdmPYtrans As CheckBox
    Friend WithEvents LonIntUpdate As CheckBox
    Friend WithEvents DepIntUpdate As CheckBox

    ''' <summary>
    ''' Dim at class level makes these fields Private. Unlike the Friend controls above, other forms
    ''' in the assembly cannot reach them.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    ''' <summary>
    ''' MySqlConnector allows only one open data reader per connection, so this reader must be
    ''' closed before any other command runs on that connection.
    ''' </summary>
    Dim BimReader As MySqlDataReader
    Dim DepStr As String
    Dim LonStr As String
    Dim ShrStr As String
    Dim RepStr As String
    Dim SetStr As String
    Dim OthStr As String
    Dim AdmStr As String
    Dim SpcStr As String
    Dim logmsg As String
End Class
