Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmDepColl
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChkAprv As System.Windows.Forms.CheckBox
    Friend WithEvents TxtComPct As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RBTotals As System.Windows.Forms.RadioButton
    Friend WithEvents RBSavings As System.Windows.Forms.RadioButton
    Friend WithEvents BtnFastPost As System.Windows.Forms.Button
    Friend WithEvents TxtPassWord As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnShoBal As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ChkShareOnly As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Connection, command and reader are form-wide fields, so every method on this form shares
    ''' them. MySqlConnector allows only one open reader per connection, so BimRdr must be closed
    ''' before another command runs on BimConn.
    ''' </summary>
    Private BimConn As MySqlConnection
    Private BimCmnd As MySqlCommand
    Private BimRdr As MySqlDataReader
    Private IdChk As Boolean
    Private logmsg As String

    ''' <summary>
    ''' This property starts False each time the form is constructed.
    ''' </summary>
    Private Property pageready As Boolean = False

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so any setup that touches
    ''' controls must come after this call.
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form still releases its handle and child controls even if
        ' disposing the component list throws.
        Try
            ' disposing is False when this runs from the finalizer, where managed objects must not
            ' be touched. components stays Nothing if the designer created nothing that needs
            ' disposing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
