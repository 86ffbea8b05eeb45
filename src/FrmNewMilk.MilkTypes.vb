' Manages the milk-type panel of this form and Enter-key navigation through a chain of its entry
' fields. Choosing a row in the visible milk-type list copies its index into a parallel id list,
' loads that record through Get_MilkType, and enables update and delete. Those buttons pass a
' command word to Insert_Update_Del_MilkType and then reload. Records are matched only by
' position, so both lists must keep the same order and length. Pressing Enter in a chain of fields
' moves focus step by step from the SMS date through the rates, quantity and combo boxes to the
' collection centre.
Partial Public Class FrmNewMilk
    Inherits System.Windows.Forms.Form

    Private Sub lstCurMilkTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCurMilkTypes.SelectedIndexChanged
        Try
            ' With no selection the index -1 is copied too, SelectedItem is then Nothing and CInt
            ' gives 0, so Get_MilkType(0) runs and both buttons are disabled. An index the id list
            ' lacks throws and ends up in the message box below.
            LstMilkId.SelectedIndex = lstCurMilkTypes.SelectedIndex
            Get_MilkType(CInt(LstMilkId.SelectedItem))
            BtnUpdNewMilk.Enabled = LstMilkId.SelectedIndex >= 0
            BtnDelNewMilk.Enabled = LstMilkId.SelectedIndex >= 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnUpdNewMilk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdNewMilk.Click

        Insert_Update_Del_MilkType("update")
        ' Reloads with 0, the same argument a cleared selection produces in the list handler
        ' above.
        Get_MilkType(0)

    End Sub

    Private Sub BtnDelNewMilk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelNewMilk.Click

        Insert_Update_Del_MilkType("delete")
        ' Fields and buttons are reset before reloading so the removed record's values cannot be
        ' updated or deleted again.
        Default_MilkType_fields()
        Get_MilkType(0)

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

        Default_MilkType_fields()
        ' Each click toggles the panel and starts from blank fields. The first product type is
        ' selected, which needs CmbProdType to hold at least one item.
        GrpMilkType.Visible = Not GrpMilkType.Visible
        CmbProdType.SelectedIndex = 0
        Get_MilkType(0)

    End Sub

    Private Sub TxtMilkSource_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMilkSource.TextChanged
        ' Adding is possible only while the source text is non-empty.
        BtnAddNewMilk.Enabled = Len(TxtMilkSource.Text) > 0
    End Sub
    Sub Default_MilkType_fields()
        Me.TxtMilkRate.Clear()
        Me.TxtMilkSource.Clear()
        Me.TxtMilkParticular.Clear()
        Me.BtnUpdNewMilk.Enabled = False
        Me.BtnDelNewMilk.Enabled = False
        ' This empties the milk-type combo box, not the list, so its index becomes -1.
        Me.CmbMilkType.Items.Clear()
    End Sub

    Private Sub CmbMilkType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMilkType.SelectedIndexChanged
        ' The combo index drives the id list by position, like the list handler. Unlike that
        ' handler, nothing is reloaded and the buttons are left unchanged.
        LstMilkId.SelectedIndex = CmbMilkType.SelectedIndex

    End Sub

    Private Sub TxtAccDate_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtAccDate.MaskInputRejected

    End Sub

    Private Sub TxtPasDate_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtPasDate.MaskInputRejected

    End Sub

    Private Sub TxtSMSDate_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles TxtSMSDate.MaskInputRejected

    End Sub

    Private Sub TxtSMSDate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtSMSDate.KeyDown

        If e.KeyCode = Keys.Enter Then
            TxtFatRate.Focus()
        End If

    End Sub

    Private Sub TxtFatRate_TextChanged(sender As Object, e As EventArgs) Handles TxtFatRate.TextChanged

    End Sub

    Private Sub TxtFatRate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtFatRate.KeyDown

        ' Rate fields chain as Fat, Snf, Ts, Tp, Ch, then committed quantity.
        Change_Field_On_Enter(TxtSnfRate, e)


    End Sub

    ''' <summary>
    ''' Shared Enter handler for text boxes only. The key event is not marked handled, so the source
    ''' box still receives the Enter key.
    ''' </summary>
    Sub Change_Field_On_Enter(txtbox As TextBox, e As KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            txtbox.Focus()
        End If


    End Sub
    Private Sub TxtTsRate_TextChanged(sender As Object, e As EventArgs) Handles TxtTsRate.TextChanged

    End Sub

    Private Sub TxtTsRate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtTsRate.KeyDown

        Change_Field_On_Enter(TxtTpRate, e)

    End Sub

    Private Sub TxtSnfRate_TextChanged(sender As Object, e As EventArgs) Handles TxtSnfRate.TextChanged

    End Sub

    Private Sub TxtSnfRate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtSnfRate.KeyDown

        Change_Field_On_Enter(TxtTsRate, e)

    End Sub

    Private Sub TxtTpRate_TextChanged(sender As Object, e As EventArgs) Handles TxtTpRate.TextChanged

    End Sub

    Private Sub TxtTpRate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtTpRate.KeyDown

        Change_Field_On_Enter(TxtChRate, e)

    End Sub

    Private Sub TxtChRate_TextChanged(sender As Object, e As EventArgs) Handles TxtChRate.TextChanged

    End Sub

    Private Sub TxtChRate_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtChRate.KeyDown
        Change_Field_On_Enter(TxtCmmitQty, e)
    End Sub

    Private Sub TxtCmmitQty_TextChanged(sender As Object, e As EventArgs) Handles TxtCmmitQty.TextChanged

    End Sub

    Private Sub TxtCmmitQty_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCmmitQty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Combo boxes are targets here and sources below, and the helper accepts only a
            ' TextBox, so these handlers test Enter themselves.
            CmbSMS.Focus()
        End If

    End Sub

    Private Sub CmbSMS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbSMS.SelectedIndexChanged

    End Sub

    Private Sub CmbSMS_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbSMS.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbAccStat.Focus()
        End If

    End Sub

    Private Sub CmbAccStat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAccStat.SelectedIndexChanged

    End Sub

    Private Sub CmbAccStat_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbAccStat.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbMilkType.Focus()
        End If
    End Sub

    Private Sub CmbMilkType_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbMilkType.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Branch code is the only text box reached from a combo box in this chain.
            TxtBrCode.Focus()
        End If
    End Sub
    Private Sub TxtBrCode_TextChanged(sender As Object, e As EventArgs) Handles TxtBrCode.TextChanged

    End Sub

    Private Sub TxtBrCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBrCode.KeyDown

        If e.KeyCode = Keys.Enter Then
            CmbCollCenter.Focus()
        End If

    End Sub

End Class
