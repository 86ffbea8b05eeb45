Imports MySqlConnector
''' <summary>
''' Lists the earlier versions of one account (the rows copied to historydeposit or historyloan
''' before each update). CmbAcc picks the kind: 2 = saving, 3 = loan; CmbAccType then lists the
''' same types, in the same order, as the saving or loan form that opened it (FrmNewLoan: loan types only).
''' </summary>
Public Class FrmHistory
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One connection for the whole form, opened in FrmHistory_Load. Each query method reopens it
    ''' if it has been closed since.
    ''' </summary>
    Dim BimConn As MySqlConnection

    Friend WithEvents TxtMembIDNo As TextBox
    Friend WithEvents TxtIDNO As TextBox
    Friend WithEvents CmbAcc As ComboBox
    Friend WithEvents CmbAccType As ComboBox
    Friend WithEvents LstAccType As ListBox
    Friend WithEvents ButtShow As Button
    Friend WithEvents BimGrid As FlexCell.Grid

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.TxtMembIDNo = New TextBox()
        Me.TxtIDNO = New TextBox()
        Me.CmbAcc = New ComboBox()
        Me.CmbAccType = New ComboBox()
        Me.LstAccType = New ListBox()
        Me.ButtShow = New Button()
        Me.BimGrid = New FlexCell.Grid()
        Me.SuspendLayout()
        Me.CmbAcc.DropDownStyle = ComboBoxStyle.DropDownList
        Me.CmbAcc.Items.AddRange(New Object() {"सदस्य", "शेयर", "बचत", "ऋण"})
        Me.CmbAcc.Location = New Point(12, 12)
        Me.CmbAcc.Size = New Size(90, 26)
        Me.CmbAccType.DropDownStyle = ComboBoxStyle.DropDownList
        Me.CmbAccType.Location = New Point(108, 12)
        Me.CmbAccType.Size = New Size(220, 26)
        Me.LstAccType.Visible = False
        Me.TxtMembIDNo.Location = New Point(334, 12)
        Me.TxtMembIDNo.Size = New Size(80, 26)
        Me.TxtIDNO.Location = New Point(420, 12)
        Me.TxtIDNO.Size = New Size(80, 26)
        Me.ButtShow.Location = New Point(506, 10)
        Me.ButtShow.Size = New Size(90, 30)
        Me.ButtShow.Text = "देखाउनुहोस्"
        Me.BimGrid.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.BimGrid.Location = New Point(12, 48)
        Me.BimGrid.Size = New Size(760, 380)
        Me.ClientSize = New Size(784, 440)
        Me.Controls.AddRange(New Control() {Me.CmbAcc, Me.CmbAccType, Me.LstAccType, Me.TxtMembIDNo, Me.TxtIDNO, Me.ButtShow, Me.BimGrid})
        Me.Font = New Font("Nirmala UI", 9.75!)
        Me.Name = "FrmHistory"
        Me.Text = "खाताको परिवर्तन विवरण"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' A failed open is only reported here. The later queries check the state and try to open the
    ''' connection again before they run.
    ''' </summary>
    Private Sub FrmHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CmbAcc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbAcc.SelectedIndexChanged
        ' Both lists are cleared together so that an index in CmbAccType still points to the code
        ' at the same index in LstAccType.
        CmbAccType.Items.Clear()
        LstAccType.Items.Clear()
        ' The same lists, in the same order, as FrmNewSaving and FrmNewLoan load.
        Dim SQLSl As String
        ' Index 2 (saving) and index 3 (loan) are the only kinds that load types. Picking member
        ' (0) or share (1) leaves both lists empty, and ButtShow_Click then does nothing for those
        ' kinds.
        If CmbAcc.SelectedIndex = 2 Then
            SQLSl = "SELECT TitleText, TitleNo FROM subledgers WHERE (TitleNo > 30 AND TitleNo < 31) ORDER BY TitleNo"
        ElseIf CmbAcc.SelectedIndex = 3 Then
            SQLSl = "SELECT TitleText, TitleNo FROM subledgers WHERE mid(TitleNo, 1,3) = 110 ORDER BY TitleNo"
        Else
            Exit Sub
        End If
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim SubRdr As MySqlDataReader = New MySqlCommand(SQLSl, BimConn).ExecuteReader()
            While SubRdr.Read()
                ' The visible text is "TitleText M TitleNo", while LstAccType keeps the bare
                ' TitleNo at the same index. Sho_History reads the code from LstAccType, not from
                ' this text.
                CmbAccType.Items.Add(SubRdr(0).ToString & " M " & SubRdr(1).ToString)
                LstAccType.Items.Add(SubRdr(1))
            End While
            SubRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The loan and saving wrappers differ only in the history table they pass to Sho_History.
    ''' </summary>
    Sub Sho_Loan_History()
        Sho_History("historyloan")
    End Sub

    Sub Sho_Saving_History()
        Sho_History("historydeposit")
    End Sub

    ''' <summary>
    ''' HistTable is joined into the SQL text as it stands, so it must be a table name. Its two
    ''' callers pass fixed names. The member, type and account numbers go in as parameters.
    ''' </summary>
    Private Sub Sho_History(ByVal HistTable As String)
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim HistCmd As New MySqlCommand("SELECT * FROM " & HistTable & " WHERE MembIDNO = @MembIDNO AND AccGroup = @AccGroup AND IDNO = @IDNO ORDER BY RecordNo", BimConn)
            HistCmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
            ' With no type chosen, AccGroup is sent as 0. Otherwise the code at the same index in
            ' LstAccType is used; for example, the second entry of CmbAccType gives the second
            ' TitleNo.
            HistCmd.Parameters.AddWithValue("@AccGroup", If(CmbAccType.SelectedIndex < 0, 0, Val(LstAccType.Items(CmbAccType.SelectedIndex))))
            HistCmd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
            Dim HistTbl As New DataTable
            Dim HistAdptr As New MySqlDataAdapter(HistCmd)
            ' The adapter opens no connection of its own here; it runs HistCmd on BimConn, which
            ' the line above made sure is open. The rows come back in RecordNo order.
            HistAdptr.Fill(HistTbl)
            BimGrid.DataSource = HistTbl
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtShow_Click(sender As Object, e As EventArgs) Handles ButtShow.Click
        ' The kind is taken from CmbAcc at the moment of the click. Changing CmbAcc after picking
        ' a type reloads CmbAccType, so the type must then be chosen again.
        If CmbAcc.SelectedIndex = 3 Then
            Sho_Loan_History()
        ElseIf CmbAcc.SelectedIndex = 2 Then
            Sho_Saving_History()
        End If
    End Sub
End Class
