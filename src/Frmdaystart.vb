Imports MySqlConnector
''' <summary>
''' Opens a new working day: writes the open daystart row (daystart = 1) for the date in
''' TxtDstart, marks the voucher counter's day open and makes the date the working date.
''' </summary>
Public Class Frmdaystart
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Opened in Frmdaystart_Load; ButtStart_Click reopens it if it is still closed, so a failed
    ''' open on load does not stop the day from starting.
    ''' </summary>
    Dim BimConn As MySqlConnection

    Friend WithEvents LblDate As Label
    Friend WithEvents TxtDstart As MaskedTextBox
    Friend WithEvents ButtStart As Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LblDate = New Label()
        Me.TxtDstart = New MaskedTextBox()
        Me.ButtStart = New Button()
        Me.SuspendLayout()
        Me.LblDate.Location = New Point(12, 18)
        Me.LblDate.Size = New Size(120, 22)
        Me.LblDate.Text = "मिति (पात्रो) :"
        Me.LblDate.Cursor = Cursors.Hand
        Me.TxtDstart.Location = New Point(140, 15)
        Me.TxtDstart.Mask = "0000.00.00"
        Me.TxtDstart.Name = "TxtDstart"
        Me.TxtDstart.Size = New Size(100, 26)
        Me.TxtDstart.TabIndex = 0
        Me.ButtStart.Location = New Point(12, 55)
        Me.ButtStart.Name = "ButtStart"
        Me.ButtStart.Size = New Size(228, 32)
        Me.ButtStart.TabIndex = 1
        Me.ButtStart.Text = "दैनिक कारोबार सुरु गर्नुहोस्"
        Me.ClientSize = New Size(254, 100)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me.TxtDstart)
        Me.Controls.Add(Me.ButtStart)
        Me.Font = New Font("Nirmala UI", 9.75!)
        Me.Name = "Frmdaystart"
        Me.Text = "दिन सुरु"
        Me.ResumeLayout(False)
    End Sub

    Private Sub Frmdaystart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            ' A failed open is only shown here; the form stays usable and the click retries the
            ' connection.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LblDate_Click(sender As Object, e As EventArgs) Handles LblDate.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtDstart.Text
        FrmNepCal.LblCode.Text = 7
        FrmNepCal.Show()
    End Sub

    Private Sub ButtStart_Click(sender As Object, e As EventArgs) Handles ButtStart.Click
        ' DateSN gives 0 for any text that is not a whole date in the calendar table, such as
        ' "2080.13.01" or a half-typed mask. A real date gives at least 1, e.g. 2000.01.02 gives
        ' 2.
        If DateSN(TxtDstart.Text) <= 0 Then
            MsgBox("मिति मिलेन ।")
            Exit Sub
        End If
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' A day still open must be closed (day end) before the next one starts.
            Dim OpenCmd As New MySqlCommand("SELECT COUNT(*) FROM daystart WHERE daystart = 1", BimConn)
            ' Any row still at daystart = 1 blocks this start, so at most one day is open through
            ' this form.
            If Val(OpenCmd.ExecuteScalar()) > 0 Then
                MsgBox("अघिल्लो दिन खुलै छ, पहिले दैनिक खातावन्दी गर्नुहोस् ।")
                Exit Sub
            End If
            ' Both statements run in one command and share @TheDate, so the daystart row and the
            ' voucher counter get the same date text as typed.
            Dim StartCmd As New MySqlCommand("INSERT INTO daystart (TheDate, daystart, BrNo1) VALUES (@TheDate, 1, @BrNo1); UPDATE voucherno SET DayOpen = 1, TheDate = @TheDate", BimConn)
            StartCmd.Parameters.AddWithValue("@TheDate", TxtDstart.Text)
            ' Val turns a blank or non-numeric branch cell into 0 instead of failing.
            StartCmd.Parameters.AddWithValue("@BrNo1", Val(MuliFormNep.MainGrid.Cell(19, 2).Text))
            StartCmd.ExecuteNonQuery()
            ' Write_Logs stores MainGrid cell (30, 2) as the log date, and that cell is only
            ' changed below, so this row carries the previous working date.
            Write_Logs(StartCmd.CommandText & " [ " & TxtDstart.Text & " ]")
            With MuliFormNep
                .MainGrid.Cell(30, 2).Text = TxtDstart.Text
                ' Cell (31, 2) keeps the day serial beside the date text in cell (30, 2).
                .MainGrid.Cell(31, 2).Text = DateSN(TxtDstart.Text)
                .lblDayStrt.Text = TxtDstart.Text
            End With
            MsgBox("दैनिक कारोबार सुरु भयो ।")
            ' The form closes only after the insert succeeds; on any error it stays open with the
            ' message shown.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
