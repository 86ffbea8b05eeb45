' Opens the shared connection BimConn when the form loads, fills the account-type, nominee and
' collector lists from the database, and sets dates and defaults from cells of the main form's
' grid. Each combo box is paired with a list box filled in the same loop, so an item's index in
' the combo box finds its number in the list box. Whenever the member ID text changes, the
' member's details are looked up again and the add and update buttons are shown or hidden.
Imports MySqlConnector

Partial Public Class FrmNewLoan
    Inherits System.Windows.Forms.Form

    Private Sub FrmNewLoan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load_subledgers and Lod_Colectr use BimConn without opening it, so they must run after
        ' Open.
        BimConn = New MySqlConnection()
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            Call Load_subledgers()
            Call Lod_Colectr()
            Call Load_Branchs()
            TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            TxtInvstDate.Text = TxtAccDate.Text
            CmbSMS.SelectedIndex = 0
            CmbAccStat.SelectedIndex = 0
            BimGrid.OpenFile(Application.StartupPath + "\ReportNp\LonAccList.flx")
            MuliFormNep.MainGrid.Cell(40, 2).Text = IO.Path.GetFileNameWithoutExtension(BimGrid.Filename)
            ' Val of the cell text becomes the check state: 0 is unchecked, 1 is checked and 2 is
            ' indeterminate.
            ChkKlear.CheckState = Val(MuliFormNep.MainGrid.Cell(49, 8).Text)
            ' Only the second character of the cell is tested. For example, "10" gives 0 and
            ' disables the rate box, while "11" enables it. Non-numeric text also gives 0.
            TxtIntRate.Enabled = Val(Mid(MuliFormNep.MainGrid.Cell(26, 2).Text, 2, 1)) <> 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Load_subledgers()
        ' Only ledgers whose TitleNo starts with 30 or 110 are read.
        Dim Loadcmd As New MySqlCommand("SELECT TitleText, TitleNo, DefIntPct, Defminbal FROM subledgers WHERE mid(TitleNo, 1, 2) = 30 OR mid(TitleNo, 1,3) = 110 ORDER BY TitleNo", BimConn)
        Dim SubRdr As MySqlDataReader = Loadcmd.ExecuteReader()
        While SubRdr.Read
            ' For example, TitleNo 3005 goes to the account-type lists. Only numbers up to 31
            ' reach the nominee lists.
            If SubRdr.Item(1) > 31 Then
                CmbAccType.Items.Add(SubRdr.Item(0) & " M " & SubRdr.Item(1))
                ' One item is added to each of the three lists per row, which keeps their indexes
                ' aligned.
                LstAccType.Items.Add(SubRdr.Item(1))
                lstDefInt.Items.Add(SubRdr.Item(2))
            Else
                CmbNomini.Items.Add(SubRdr.Item(0) & " M " & SubRdr.Item(1))
                LstNomini.Items.Add(SubRdr.Item(1))
            End If
        End While
        SubRdr.Close()
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAccType.SelectedIndexChanged
        ' This relies on the alignment kept in Load_subledgers to find the matching default rate.
        LstAccType.SelectedIndex = CmbAccType.SelectedIndex
        txtDefInt.Text = lstDefInt.Items.Item(LstAccType.SelectedIndex)
        TxtIntRate.Text = txtDefInt.Text
        TxtMembIDNo.Clear()
        TxtIDNO.Clear()
        Degin_Rpt()
        Sho_Loan_List()
    End Sub

    Public Sub Fnd_Memb_Detail()
        ' Any error here is shown in a message, and the steps after the failing line do not
        ' run.
        Try
            Call ClrFields()
            LstDetail.Items.Clear()
            Dim SelCmd As MySqlCommand
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            ' Val turns empty or non-numeric text into 0.
            SelCmd = New MySqlCommand("Select MemName, MemFather, MemVDCMP, MemWardNo, MemTole, MemMobile, BrCode From infomember Where MembIDNO = " & Val(TxtMembIDNo.Text) & "", BimConn)
            Using InfoRdr As MySqlDataReader = SelCmd.ExecuteReader()
            If InfoRdr.Read Then
                LstDetail.Items.Add("gfdM " & InfoRdr.Item(0).ToString())
                LstDetail.Items.Add("lktfM " & InfoRdr.Item(1).ToString())
                LstDetail.Items.Add("&]ufgfM " & InfoRdr.Item(2).ToString() & " " & InfoRdr.Item(3).ToString() & ", " & InfoRdr.Item(4).ToString())
                LstDetail.Items.Add("df]jfO{n gDj/M " & InfoRdr.Item(5).ToString())
                LstDetail.Items.Add("zfvf sf]*M " & InfoRdr.Item(6).ToString())
                ' Branch code 1 selects index 0, so the branch combo box must hold branches in
                ' code order.
                CmbMembBranch.SelectedIndex = Val(InfoRdr.Item(6).ToString()) - 1
                TxtNomMID.Text = TxtMembIDNo.Text
                TxtNomID.Text = TxtIDNO.Text
                ' The buttons are shown when the member's branch matches the branch in the main
                ' grid, or when the third character of the other cell is 1.
                If Val(InfoRdr.Item(6).ToString()) = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) Or Val(Mid(MuliFormNep.MainGrid.Cell(23, 4).Text, 3, 1)) = 1 Then
                    ButtAddNew.Visible = True
                    ButtUpdate.Visible = True
                Else
                    ButtAddNew.Visible = False
                    ButtUpdate.Visible = False
                End If
                Call Lod_Cust_Photo()
            Else
                ButtAddNew.Visible = False
                ButtUpdate.Visible = False
            End If
            End Using
            LblInfoz.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TxtMembIDNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMembIDNo.TextChanged
        Call Fnd_Memb_Detail()
        ' The buttons may be visible after the lookup, but they start disabled.
        ButtUpdate.Enabled = False
        ButtAddNew.Enabled = False
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Close()
        MuliFormNep.GrpNameList.Visible = False
    End Sub

    Public Sub Lod_Colectr()
        Dim StfCmd As New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
        Dim StfRd As MySqlDataReader = StfCmd.ExecuteReader()
        While StfRd.Read()
            ' The text shows as "Name -ID_", and LstColl holds the same IDNO at the same index.
            ' Only staff with StatCode 0 are listed.
            CmbColl.Items.Add(StfRd.Item(0) & " -" & StfRd.Item(1).ToString() & "_")
            LstColl.Items.Add(StfRd.Item(1))
        End While
        StfRd.Close()
    End Sub

End Class
