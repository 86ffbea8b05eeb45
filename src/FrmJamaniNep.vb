Imports MySqlConnector
''' <summary>
''' The guarantors (jamani) of one loan: the infojamani rows of borrower TxtLonMID, loan type
''' CmbAccType and account TxtIDNO, and the details of the guarantor in TxtMembIDNo.
''' </summary>
Public Class FrmJamaniNep
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared by every query on this form. It is opened at load and reopened on demand when it is
    ''' found closed.
    ''' </summary>
    Dim BimConn As MySqlConnection

    Friend WithEvents TxtMembIDNo As TextBox
    Friend WithEvents LblJamName As Label
    Friend WithEvents CmbAccType As ComboBox
    Friend WithEvents LstAccType As ListBox
    Friend WithEvents TxtLonMID As TextBox
    Friend WithEvents TxtIDNO As TextBox
    Friend WithEvents BimGrid As FlexCell.Grid

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.TxtMembIDNo = New TextBox()
        Me.LblJamName = New Label()
        Me.CmbAccType = New ComboBox()
        Me.LstAccType = New ListBox()
        Me.TxtLonMID = New TextBox()
        Me.TxtIDNO = New TextBox()
        Me.BimGrid = New FlexCell.Grid()
        Me.SuspendLayout()
        Me.CmbAccType.DropDownStyle = ComboBoxStyle.DropDownList
        Me.CmbAccType.Location = New Point(12, 12)
        Me.CmbAccType.Size = New Size(220, 26)
        Me.LstAccType.Visible = False
        Me.TxtLonMID.Location = New Point(238, 12)
        Me.TxtLonMID.Size = New Size(80, 26)
        Me.TxtIDNO.Location = New Point(324, 12)
        Me.TxtIDNO.Size = New Size(80, 26)
        Me.TxtMembIDNo.Location = New Point(12, 46)
        Me.TxtMembIDNo.Size = New Size(80, 26)
        Me.LblJamName.Location = New Point(98, 49)
        Me.LblJamName.Size = New Size(500, 22)
        Me.BimGrid.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.BimGrid.Location = New Point(12, 80)
        Me.BimGrid.Size = New Size(600, 200)
        Me.ClientSize = New Size(624, 292)
        Me.Controls.AddRange(New Control() {Me.CmbAccType, Me.LstAccType, Me.TxtLonMID, Me.TxtIDNO, Me.TxtMembIDNo, Me.LblJamName, Me.BimGrid})
        Me.Font = New Font("Nirmala UI", 9.75!)
        Me.Name = "FrmJamaniNep"
        Me.Text = "जमानी विवरण"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The loan types are loaded once, at load. If the open fails, CmbAccType stays empty and every
    ''' later lookup sends AccGroup 0.
    ''' </summary>
    Private Sub FrmJamaniNep_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            ' The same list, in the same order, as FrmNewLoan's CmbAccType: the loan types.
            Dim SubRdr As MySqlDataReader = New MySqlCommand("SELECT TitleText, TitleNo FROM subledgers WHERE mid(TitleNo, 1,3) = 110 ORDER BY TitleNo", BimConn).ExecuteReader()
            ' Each row adds the readable "TitleText M TitleNo" to CmbAccType and the bare code to
            ' LstAccType at the same index. Sho_Jamani relies on that pairing.
            While SubRdr.Read()
                CmbAccType.Items.Add(SubRdr(0).ToString & " M " & SubRdr(1).ToString)
                LstAccType.Items.Add(SubRdr(1))
            End While
            SubRdr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lookup runs on every keystroke, so each partial number is queried as it is typed. Val
    ''' turns blank or non-numeric text into 0.
    ''' </summary>
    Private Sub TxtMembIDNo_TextChanged(sender As Object, e As EventArgs) Handles TxtMembIDNo.TextChanged
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim MemCmd As New MySqlCommand("SELECT MemName, MemTAddress, MemMobile FROM infomember WHERE MembIDNO = @MembIDNO LIMIT 1", BimConn)
            MemCmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
            Dim MemRdr As MySqlDataReader = MemCmd.ExecuteReader()
            ' The label is cleared before the read, so a member number with no infomember row
            ' leaves it blank instead of showing the last guarantor found.
            LblJamName.Text = ""
            ' Name, address and mobile are joined with ", ". LIMIT 1 keeps only the first match.
            If MemRdr.Read() Then LblJamName.Text = MemRdr(0).ToString & ", " & MemRdr(1).ToString & ", " & MemRdr(2).ToString
            MemRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any change to the borrower, the loan type or the account number reloads the grid. Typing
    ''' into either text box therefore requeries on each keystroke.
    ''' </summary>
    Private Sub Loan_Changed(sender As Object, e As EventArgs) Handles TxtLonMID.TextChanged, TxtIDNO.TextChanged, CmbAccType.SelectedIndexChanged
        Sho_Jamani()
    End Sub

    Sub Sho_Jamani()
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' The LEFT JOIN keeps a guarantor row even when no infomember row matches it; the
            ' name, address and mobile cells are then empty. The aliases become the grid's column
            ' headers.
            Dim JamCmd As New MySqlCommand("SELECT j.MembIDNO AS `जमानी सदस्य नं.`, m.MemName AS `नाम`, m.MemTAddress AS `ठेगाना`, m.MemMobile AS `मोबाइल`, j.JamNotes AS `कैफियत` " &
                "FROM infojamani j LEFT JOIN infomember m ON m.MembIDNO = j.MembIDNO WHERE j.JamMIDNo = @LonMID AND j.AccGroup = @AccGroup AND j.IDNO = @IDNO ORDER BY j.RecNo", BimConn)
            JamCmd.Parameters.AddWithValue("@LonMID", Val(TxtLonMID.Text))
            ' With no loan type chosen, AccGroup is sent as 0. Otherwise the TitleNo at the same
            ' index in LstAccType is used.
            JamCmd.Parameters.AddWithValue("@AccGroup", If(CmbAccType.SelectedIndex < 0, 0, Val(LstAccType.Items(CmbAccType.SelectedIndex))))
            JamCmd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
            Dim JamTbl As New DataTable
            Dim JamAdptr As New MySqlDataAdapter(JamCmd)
            JamAdptr.Fill(JamTbl)
            BimGrid.DataSource = JamTbl
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
