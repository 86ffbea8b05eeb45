' Turns clicks on the customer form's labels into Srch_Customer calls, each given a field-name
' string and the value of the matching input control. It also limits both password boxes to digits
' as keys are typed. Clicking Label39 reveals the entered password.
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.Net.Mime
Partial Public Class FrmNewCustomer
    Inherits System.Windows.Forms.Form

    Private Sub Label20_Click(sender As Object, e As EventArgs) Handles Label20.Click
        ' SelectedIndex is passed, not the shown text, so the value is the item's position, or -1
        ' when nothing is selected.
        Srch_Customer("MemFamType", CmbFamType.SelectedIndex)
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Each label handler passes the box's current text as it stands, including an empty
        ' string.
        Srch_Customer("MemDistrict", TxtDistrict.Text)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Srch_Customer("MemVDCMP", TxtCity.Text)
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Srch_Customer("MemWardNo", TxtWardNo.Text)
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Srch_Customer("MemTole", TxtArea.Text)
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Srch_Customer("MemPhone", TxtPhone.Text)
    End Sub
    Private Sub Label45_Click(sender As Object, e As EventArgs) Handles Label45.Click

    End Sub
    Private Sub TxtMobile_TextChanged(sender As Object, e As EventArgs) Handles TxtMobile.TextChanged

    End Sub

    Private Sub txtMemPW_TextChanged(sender As Object, e As EventArgs) Handles txtMemPW.TextChanged

    End Sub

    Private Sub txtMemPW_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMemPW.KeyDown

    End Sub

    Private Sub txtMemPW_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMemPW.KeyPress
        ' Marking the key handled drops it, so "a" is blocked while "7" is entered; control
        ' characters such as Backspace still pass.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtCnfrmPW_TextChanged(sender As Object, e As EventArgs) Handles txtCnfrmPW.TextChanged

    End Sub

    Private Sub txtCnfrmPW_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCnfrmPW.KeyPress
        ' Same digit-only rule as the first password box.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub Label39_Click(sender As Object, e As EventArgs) Handles Label39.Click
        MsgBox(txtMemPW.Text)
        ' Chr(0) as PasswordChar turns masking off, so the box then shows its text plainly.
        txtMemPW.PasswordChar = Chr(0)
    End Sub
End Class
