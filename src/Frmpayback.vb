Imports MySqlConnector
''' <summary>
''' Repayment schedule of one loan account: its intloan rows up to TxtDate (balance, principal
''' and days past due, interest and penalties). The type lists are filled when the form is made,
''' because FrmPBUpdates looks a type up in LstCrd before it shows the form.
''' </summary>
Public Class Frmpayback
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Opened in the constructor while the type lists are filled; Sho_Schedule reopens it if it has
    ''' been closed.
    ''' </summary>
    Dim BimConn As MySqlConnection

    Friend WithEvents LblDate As Label
    Friend WithEvents TxtDate As MaskedTextBox
    Friend WithEvents CmbAccType As ComboBox
    Friend WithEvents LstCrd As ListBox
    Friend WithEvents TxtIDNO As TextBox
    Friend WithEvents ButtShow As Button
    Friend WithEvents BimGrid As FlexCell.Grid

    Public Sub New()
        InitializeComponent()
        ' The schedule date starts as the working date that day start writes to MainGrid cell (30,
        ' 2).
        TxtDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            ' Loan types: CmbAccType shows the names, LstCrd the type codes in the same order.
            Dim SubRdr As MySqlDataReader = New MySqlCommand("SELECT TitleText, TitleNo FROM subledgers WHERE mid(TitleNo, 1,3) = 110 ORDER BY TitleNo", BimConn).ExecuteReader()
            While SubRdr.Read()
                CmbAccType.Items.Add(SubRdr(0).ToString & " M " & SubRdr(1).ToString)
                LstCrd.Items.Add(SubRdr(1).ToString)
            End While
            SubRdr.Close()
        Catch ex As Exception
            ' After a load error the lists stay partly filled or empty, and the form still opens.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub InitializeComponent()
        Me.LblDate = New Label()
        Me.TxtDate = New MaskedTextBox()
        Me.CmbAccType = New ComboBox()
        Me.LstCrd = New ListBox()
        Me.TxtIDNO = New TextBox()
        Me.ButtShow = New Button()
        Me.BimGrid = New FlexCell.Grid()
        Me.SuspendLayout()
        Me.CmbAccType.DropDownStyle = ComboBoxStyle.DropDownList
        Me.CmbAccType.Location = New Point(12, 12)
        Me.CmbAccType.Size = New Size(220, 26)
        Me.LstCrd.Visible = False
        Me.TxtIDNO.Location = New Point(238, 12)
        Me.TxtIDNO.Size = New Size(80, 26)
        Me.LblDate.Cursor = Cursors.Hand
        Me.LblDate.Location = New Point(324, 15)
        Me.LblDate.Size = New Size(70, 22)
        Me.LblDate.Text = "मिति सम्म"
        Me.TxtDate.Location = New Point(398, 12)
        Me.TxtDate.Mask = "0000.00.00"
        Me.TxtDate.Size = New Size(100, 26)
        Me.ButtShow.Location = New Point(504, 10)
        Me.ButtShow.Size = New Size(100, 30)
        Me.ButtShow.Text = "देखाउनुहोस्"
        Me.BimGrid.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.BimGrid.Location = New Point(12, 48)
        Me.BimGrid.Size = New Size(760, 380)
        Me.ClientSize = New Size(784, 440)
        Me.Controls.AddRange(New Control() {Me.CmbAccType, Me.LstCrd, Me.TxtIDNO, Me.LblDate, Me.TxtDate, Me.ButtShow, Me.BimGrid})
        Me.Font = New Font("Nirmala UI", 9.75!)
        Me.Name = "Frmpayback"
        Me.Text = "असुली तालिका"
        Me.ResumeLayout(False)
    End Sub

    Private Sub LblDate_Click(sender As Object, e As EventArgs) Handles LblDate.Click
        FrmNepCal.MdiParent = MuliFormNep
        FrmNepCal.TxtNepDate.Text = TxtDate.Text
        FrmNepCal.LblCode.Text = 38
        FrmNepCal.Show()
    End Sub

    ''' <summary>
    ''' This also runs on every change to TxtIDNO, so each keystroke queries the schedule again with
    ''' the partial account number.
    ''' </summary>
    Private Sub Sho_Schedule(sender As Object, e As EventArgs) Handles ButtShow.Click, TxtIDNO.TextChanged
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim PbCmd As New MySqlCommand("SELECT TheNepDate AS `मिति`, BalanceRs AS `बाँकी साँवा`, ExpLoan AS `भाखा नाघेको साँवा`, ExpDays AS `भाखा नाघेको दिन`, " &
                "IntRate AS `ब्याज दर`, IntAmt AS `ब्याज`, PenalPrn AS `साँवा हर्जाना`, PenalInt AS `ब्याज हर्जाना`, PostCode AS `असुली` " &
                "FROM intloan WHERE AccGroup = @AccGroup AND IDNO = @IDNO AND TheNepDate <= @UptoDate ORDER BY TheNepDate", BimConn)
            ' With no type chosen, AccGroup is 0. Otherwise the code is read from LstCrd at the
            ' combo's index, which relies on the two lists having been filled together.
            PbCmd.Parameters.AddWithValue("@AccGroup", If(CmbAccType.SelectedIndex < 0, 0, Val(LstCrd.Items(CmbAccType.SelectedIndex))))
            ' Val gives 0 for an empty or non-numeric account number.
            PbCmd.Parameters.AddWithValue("@IDNO", Val(TxtIDNO.Text))
            PbCmd.Parameters.AddWithValue("@UptoDate", TxtDate.Text)
            Dim PbTbl As New DataTable
            Dim PbAdptr As New MySqlDataAdapter(PbCmd)
            PbAdptr.Fill(PbTbl)
            ' Each run binds a fresh table, so the grid shows only the latest query's rows.
            BimGrid.DataSource = PbTbl
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
