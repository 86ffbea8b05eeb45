Imports MySqlConnector
''' <summary>
''' Milk report: the milkcoll rows of one kind (CmbInType index = milkcoll.InType; 2 = sales, as
''' FrmMilkSalesRet posts them) between two dates, with the totals of quantity and amount.
''' </summary>
Public Class FrmMilkCollRep
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Opened at load and reopened by Sho_Report when it is found closed.
    ''' </summary>
    Dim BimConn As MySqlConnection

    Friend WithEvents CmbInType As ComboBox
    Friend WithEvents TxtStDate As MaskedTextBox
    Friend WithEvents TxtEnDate As MaskedTextBox
    Friend WithEvents ButtShow As Button
    Friend WithEvents LblTotal As Label
    Friend WithEvents BimGrid As FlexCell.Grid

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.CmbInType = New ComboBox()
        Me.TxtStDate = New MaskedTextBox()
        Me.TxtEnDate = New MaskedTextBox()
        Me.ButtShow = New Button()
        Me.LblTotal = New Label()
        Me.BimGrid = New FlexCell.Grid()
        Me.SuspendLayout()
        Me.CmbInType.DropDownStyle = ComboBoxStyle.DropDownList
        Me.CmbInType.Items.AddRange(New Object() {"दुध संकलन", "दुध खरिद", "दुध बिक्री"})
        Me.CmbInType.Location = New Point(12, 12)
        Me.CmbInType.Size = New Size(140, 26)
        Me.TxtStDate.Location = New Point(158, 12)
        Me.TxtStDate.Mask = "0000.00.00"
        Me.TxtStDate.Size = New Size(100, 26)
        Me.TxtEnDate.Location = New Point(264, 12)
        Me.TxtEnDate.Mask = "0000.00.00"
        Me.TxtEnDate.Size = New Size(100, 26)
        Me.ButtShow.Location = New Point(370, 10)
        Me.ButtShow.Size = New Size(100, 30)
        Me.ButtShow.Text = "देखाउनुहोस्"
        Me.LblTotal.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.LblTotal.Location = New Point(12, 410)
        Me.LblTotal.Size = New Size(600, 22)
        Me.BimGrid.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.BimGrid.Location = New Point(12, 48)
        Me.BimGrid.Size = New Size(760, 356)
        Me.ClientSize = New Size(784, 440)
        Me.Controls.AddRange(New Control() {Me.CmbInType, Me.TxtStDate, Me.TxtEnDate, Me.ButtShow, Me.LblTotal, Me.BimGrid})
        Me.Font = New Font("Nirmala UI", 9.75!)
        Me.Name = "FrmMilkCollRep"
        Me.Text = "दुध संकलन / बिक्री प्रतिवेदन"
        Me.ResumeLayout(False)
    End Sub

    Private Sub FrmMilkCollRep_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both dates start on the main form's date in MainGrid cell (30,2), so the first report
        ' covers that single day.
        TxtStDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        TxtEnDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The report runs on the button and on a change of kind, so picking a kind shows it at once
    ''' for the dates already entered.
    ''' </summary>
    Private Sub Sho_Report(sender As Object, e As EventArgs) Handles ButtShow.Click, CmbInType.SelectedIndexChanged
        Try
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Collection rows are matched to infomilk by its IDNO, then to the member through
            ' infomilk's MembIDNO. The LEFT JOINs keep rows with no match, with an empty name. The
            ' amount is computed per row as quantity times rate, rounded to two decimals.
            Dim RepCmd As New MySqlCommand("SELECT c.TheDate AS `मिति`, c.MembIDNO AS `सदस्य नं.`, m.MemName AS `नाम`, c.MilkQty AS `परिमाण`, c.FatRead AS `फ्याट`, c.SNFRead AS `एस.एन.एफ.`, " &
                "c.MilkRate AS `दर`, ROUND(c.MilkQty * c.MilkRate, 2) AS `रकम`, c.VoucherNo AS `भौचर नं.`, c.Remarks AS `कैफियत` " &
                "FROM milkcoll c LEFT JOIN infomilk k ON k.IDNO = c.MembIDNO LEFT JOIN infomember m ON m.MembIDNO = k.MembIDNO " &
                "WHERE IFNULL(c.InType, 0) = @InType AND c.TheDate >= @StDate AND c.TheDate <= @EnDate ORDER BY c.DateSN, c.RecNo", BimConn)
            ' Before any kind is chosen, a button press sends -1.
            RepCmd.Parameters.AddWithValue("@InType", CmbInType.SelectedIndex)
            RepCmd.Parameters.AddWithValue("@StDate", TxtStDate.Text)
            RepCmd.Parameters.AddWithValue("@EnDate", TxtEnDate.Text)
            Dim RepTbl As New DataTable
            Dim RepAdptr As New MySqlDataAdapter(RepCmd)
            RepAdptr.Fill(RepTbl)
            BimGrid.DataSource = RepTbl
            ' Compute returns DBNull on an empty table, and Val turns that into 0. For example,
            ' quantities 10.5 and 12 give a total of 22.5.
            LblTotal.Text = "जम्मा परिमाण : " & Val(RepTbl.Compute("SUM([परिमाण])", "").ToString) & ",  जम्मा रकम : " & Val(RepTbl.Compute("SUM([रकम])", "").ToString)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
