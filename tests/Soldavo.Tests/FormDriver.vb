Imports System.Reflection
Imports Soldavo

''' <summary>
''' Drives what a user does on a form the tests cannot click: raises a control's events, clicks grid cells,
''' closes a print preview a button waits on; Post writes a voucher into the ledger.
''' </summary>
Friend Module FormDriver
    Friend Previewed As Boolean
    Private WithEvents Closer As Timer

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

    ''' <summary>Closes the next print preview that shows (again until it is gone), noting it in Previewed.</summary>
    Friend Sub Close_Preview()
        Previewed = False
        If Closer IsNot Nothing Then Closer.Dispose()
        Closer = New Timer With {.Interval = 50}
        Closer.Start()
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        Dim Preview As Form = Application.OpenForms.OfType(Of PrintPreviewDialog).FirstOrDefault(Function(F) F.Visible)
        If Preview IsNot Nothing Then
            Previewed = True
            Preview.Close()
        ElseIf Previewed Then
            Closer.Stop()
        End If
    End Sub
End Module
