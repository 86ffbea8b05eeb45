' Lets the user view and edit the rows of the penaltylist table for the penalty type chosen in
' cmbHarjana. Load opens one connection, and every query on the form reuses it until the form
' closes. Clicking a grid row copies its values into the text boxes and keeps the original start
' and end days in their Tag properties. Delete matches on those Tag values. Update deletes that
' row and then inserts the edited values. Each change writes its SQL text to the log and reloads
' the grid.
Imports MySqlConnector
Public Class FrmPenalSettNep
    ''' <summary>
    ''' Shared by every command on the form. If Open fails, Load stops before the grid is filled.
    ''' </summary>
    Dim BimConn As MySqlConnection
    Dim BimCmd As MySqlCommand
    Dim BimReader As MySqlDataReader
    Dim logmsg As String

    Private Sub FrmPenalSettNep_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr

        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Lod_Groupz()
    End Sub
    Sub Lod_Groupz()
        ' The penalty type is the combo index plus one, so index 2 selects pnttype 3. Rows come
        ' back sorted by starting day.
        Dim cmd As New MySqlCommand("SELECT Exceeddays, dayupto, pntrate, pntnote FROM penaltylist where pnttype = " & cmbHarjana.SelectedIndex + 1 & " order by exceeddays", BimConn)
        ' The reader must be closed before another command runs on this shared connection, hence
        ' the Finally below.
        Dim reader As MySqlDataReader = cmd.ExecuteReader()
        ' Data starts at grid row 3 because the rows above it come from the PenalSetting.flx
        ' template.
        Dim r As Long = 3
        Dim grplst As Double = 0
        Try
        With BimGrid
            .OpenFile(Application.StartupPath & "\ReportNP\" & "PenalSetting.flx")
            .Rows = 20
            While reader.Read
                ' The grid starts with 20 rows, so it grows one row at a time once a record would
                ' land past row 19.
                If r >= .Rows Then .Rows = r + 1
                .Cell(r, 1).Text = reader(0).ToString()
                .Cell(r, 2).Text = reader(1).ToString()
                .Cell(r, 3).Text = reader(2).ToString()
                .Cell(r, 4).Text = reader(3).ToString()
                r += 1
            End While
            ' Trims the grid to the last filled row. With no records it ends at 3 rows.
            .Rows = r
        End With
        Finally
            reader.Close()
        End Try
        ' For the third type the day range is fixed at 1 to 365, and r > 3 means at least one row
        ' already exists, so adding another is blocked.
        If cmbHarjana.SelectedIndex = 2 Then
            txtStDay.Enabled = False
            txtEnDay.Enabled = False
            txtStDay.Text = 1
            txtEnDay.Text = 365
            If r > 3 Then
                ButtAddNew.Enabled = False
            End If

        Else
            txtStDay.Enabled = True
            txtEnDay.Enabled = True
            ButtAddNew.Enabled = True
        End If
    End Sub
    Sub Add_New_Sett()
        ' Val turns non-numeric text into 0. Only the note goes in as a parameter.
        Dim cmd As New MySqlCommand("INSERT INTO penaltylist (Exceeddays, dayupto, pntrate, pntnote, pnttype) VALUES (" & Val(txtStDay.Text) & ", " & Val(txtEnDay.Text) & ", " & Val(txtRate.Text) & ", @Notes, " & cmbHarjana.SelectedIndex + 1 & ")", BimConn)
        cmd.Parameters.AddWithValue("@Notes", txtNote.Text)
        cmd.ExecuteNonQuery()
        logmsg = cmd.CommandText
        MoreJOBs.Write_Logs(logmsg)

        LblInfoz.Text = "हर्जानाको नयाँ दर थप भयो ।"
        Lod_Groupz()
    End Sub
    Sub UpDet_Sett()
        ' Delete uses the Tag keys from the last grid click, and Add uses the edited text boxes.
        ' The message set below replaces the ones both calls write.
        Delet_Sett()
        Add_New_Sett()
        LblInfoz.Text = "हर्जानाको दर सच्याइयो ।"
        Lod_Groupz()
    End Sub
    Sub Delet_Sett()
        ' Keys come from Tag rather than Text, so editing the day boxes does not change which row
        ' is removed.
        Dim cmd As New MySqlCommand("DELETE from penaltylist where (Exceeddays = " & Val(txtStDay.Tag) & ") AND (dayupto = " & Val(txtEnDay.Tag) & ") AND (pnttype = " & cmbHarjana.SelectedIndex + 1 & ")", BimConn)
        cmd.ExecuteNonQuery()
        logmsg = cmd.CommandText
        MoreJOBs.Write_Logs(logmsg)
        LblInfoz.Text = "हर्जानाको दर हटाईयो ।"
        Lod_Groupz()
    End Sub

    Private Sub ButtAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtAddNew.Click
        Dim resp As Integer
        resp = MsgBox("तपाई हर्जानाको नयाँ दर थप गर्न चाहनुहुन्छ ?", MsgBoxStyle.YesNo)

        If resp = MsgBoxResult.Yes Then
            Add_New_Sett()
        End If
    End Sub

    Private Sub ButtUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtUpdate.Click
        Dim resp As Integer
        resp = MsgBox("तपाई हर्जानाको यो दर सच्याउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo)

        If resp = MsgBoxResult.Yes Then
            UpDet_Sett()
        End If
    End Sub
    Private Sub ButtDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtDelete.Click
        Dim resp As Integer
        resp = MsgBox("तपाई हर्जानाको यो दर हटाउन चाहनुहुन्छ ?", MsgBoxStyle.YesNo)

        If resp = MsgBoxResult.Yes Then
            Delet_Sett()
        End If
    End Sub

    Private Sub cmbHarjana_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHarjana.SelectedIndexChanged
        Lod_Groupz()
    End Sub

    Private Sub BimGrid_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles BimGrid.Click
        ' Any exception while reading the clicked cell is caught here, and the text boxes keep
        ' their previous values.
        Try
            With BimGrid
                txtStDay.Text = .Cell(.ActiveCell.Row, 1).Text
                txtStDay.Tag = .Cell(.ActiveCell.Row, 1).Text
                txtEnDay.Text = .Cell(.ActiveCell.Row, 2).Text
                txtEnDay.Tag = .Cell(.ActiveCell.Row, 2).Text
                txtRate.Text = .Cell(.ActiveCell.Row, 3).Text
                txtNote.Text = .Cell(.ActiveCell.Row, 4).Text
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close()
    End Sub

    Private Sub FrmPenalSettNep_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        BimConn.Close()
    End Sub

    Private Sub BimGrid_Load(ByVal sender As Object, ByVal e As EventArgs) Handles BimGrid.Load

    End Sub
End Class
