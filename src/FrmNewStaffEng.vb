''' <summary>
''' Handles the export button's click by passing BimGrid to Excel_Dump.
''' </summary>
Public Class FrmNewStaffEng
    Private Sub ButtExport_Click(sender As Object, e As EventArgs) Handles ButtExport.Click
        Call Excel_Dump(BimGrid)
    End Sub
End Class
