Imports System.Reflection
Imports Soldavo

''' <summary>
''' Drives what a user does on a form the tests cannot click: raises a control's events, and answers the
''' save dialog (with SavePath) and the print preview (closed, noted in Previewed) while a button waits on them.
''' </summary>
Friend Module FormDriver
    Friend SavePath As String
    Friend Previewed As Boolean
    Private WithEvents Answerer As Timer

    Friend Sub Raise(ByVal Ctl As Control, ByVal Handler As String, ByVal Args As EventArgs)
        GetType(Control).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl, {Args})
    End Sub

    ''' <summary>Makes the cell the active one and clicks it.</summary>
    Friend Sub Click_Cell(ByVal Grid As FlexCell.Grid, ByVal Row As Integer, ByVal Col As Integer)
        Grid.Cell(Row, Col).SetFocus()
        Raise(Grid, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>One voucher of two mainledger rows: Amt debited to DebCode, credited to CrdCode; the account
    ''' (member, group, number) goes on both rows.</summary>
    Friend Sub Post(ByVal TheDate As String, ByVal DebCode As Double, ByVal CrdCode As Double, ByVal Amt As Double,
                    Optional ByVal MembIDNO As Double = 0, Optional ByVal AccGroup As Double = 0, Optional ByVal IDNO As Double = 0)
        Dim Vals As String = "(" & MembIDNO & ", " & AccGroup & ", " & IDNO & ", '" & TheDate & "', " & MoreJOBs.DateSN(TheDate) & ", 9, "
        TestApp.Scalar("INSERT INTO mainledger (MembIDNO, AccGroup, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, DebAmtRs, CrdAmtRs) VALUES " &
            Vals & DebCode & ", 0, " & Amt & ", 0), " & Vals & "0, " & CrdCode & ", 0, " & Amt & ")")
    End Sub

    Friend Sub Answer_Dialogs(ByVal SaveTo As String)
        SavePath = SaveTo : Previewed = False
        If Answerer IsNot Nothing Then Answerer.Dispose()
        Answerer = New Timer With {.Interval = 50}
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each Frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Frm.Visible Then Continue For
            If TypeOf Frm Is PrintPreviewDialog Then
                Previewed = True
                Frm.Close()
            ElseIf Frm.Text = "Save As" Then
                Dim Ctls As List(Of Control) = Frm.Controls.Cast(Of Control).ToList()
                Ctls.OfType(Of ComboBox).First(Function(C) C.GetType() Is GetType(ComboBox) AndAlso C.DropDownStyle = ComboBoxStyle.DropDown).Text = SavePath
                Ctls.OfType(Of Button).First(Function(B) B.Text = "Save").PerformClick()
            End If
        Next
    End Sub
End Module
