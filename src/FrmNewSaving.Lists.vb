' Sets up a form for opening a new savings account. On load it opens the shared BimConn
' connection, fills the account-type, nominee and collector lists, and takes defaults from cells
' of the main form's grid. Typing a member ID looks up that member, shows their details and photo,
' and decides whether the add and update buttons appear. Each reader on BimConn is closed before
' the next command runs, because a MySQL connection allows only one open reader.
Imports MySqlConnector

Partial Public Class FrmNewSaving
    Inherits System.Windows.Forms.Form

    Private Sub FrmNewSaving_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BimConn = New MySqlConnection
        BimConn.ConnectionString = MuliFormNep.ConnStr
        Try
            BimConn.Open()
            ' All three loaders share BimConn. If any of them throws, the rest of the setup is
            ' skipped and only the message is shown.
            Call Load_subledgers()
            Call Lod_Colectr()
            Call Load_Branchs()

            TxtAccDate.Text = MuliFormNep.MainGrid.Cell(30, 2).Text
            ' Setting index 0 throws when a combo is empty, which jumps straight to the Catch.
            CmbSMS.SelectedIndex = 0
            CmbAccStat.SelectedIndex = 0
            CmbNature.SelectedIndex = 0

            BimGrid.OpenFile(Application.StartupPath & "\ReportNp\DepAccList.flx")
            ' The report's file name is stored without its extension, so DepAccList.flx is stored
            ' as DepAccList.
            MuliFormNep.MainGrid.Cell(40, 2).Text = System.IO.Path.GetFileNameWithoutExtension(BimGrid.Filename)

            ' The cell's value becomes the check state: 0 is unchecked, 1 is checked and 2 is
            ' indeterminate.
            ChkKlear.CheckState = CInt(Val(MuliFormNep.MainGrid.Cell(49, 8).Text))
            ' Only the second character of the cell is read. "11" enables the rate box, while "10"
            ' or an empty cell disables it.
            TxtIntRate.Enabled = Not Val(Mid(MuliFormNep.MainGrid.Cell(26, 2).Text, 2, 1)) = 0
            ' This runs last because it fires CmbAccType_SelectedIndexChanged, which builds the
            ' report into the grid opened above.
            CmbAccType.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Load_subledgers()
        Dim bimCmd As New MySqlCommand("SELECT TitleText, TitleNo, DefIntPct, Defminbal FROM subledgers WHERE (TitleNo > 30 AND TitleNo < 31) ORDER BY TitleNo", BimConn)
        Dim bimrder As MySqlDataReader = bimCmd.ExecuteReader
        While bimrder.Read
            ' Each row feeds five lists in the same order, so one index points to the same
            ' subledger in all of them.
            CmbAccType.Items.Add(bimrder(0).ToString & " M " & bimrder(1).ToString) 'abo khata
            LstAccType.Items.Add(bimrder(1)) 'yesko ko ano hunxa khata
            CmbNomini.Items.Add(bimrder(0).ToString & " M " & bimrder(1).ToString) 'dui thau ho namami nominee ko janakari rkhnu parxa khataha bhit
            lstDefInt.Items.Add(bimrder(2).ToString)
            LstDefMinBal.Items.Add(bimrder(3).ToString)
        End While
        ' The reader is closed so the next loader can run its command on the same connection.
        bimrder.Close()
    End Sub

    Private Sub CmbAccType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAccType.SelectedIndexChanged
        LstAccType.SelectedIndex = CmbAccType.SelectedIndex
        LstDefMinBal.SelectedIndex = CmbAccType.SelectedIndex
        ' Setting this also fires CmbNomini_SelectedIndexChanged.
        CmbNomini.SelectedIndex = CmbAccType.SelectedIndex 'khata chnage huda hami nominee ko index change hune bnayeko

        txtDefInt.Text = lstDefInt.Items(LstAccType.SelectedIndex) 'select vayeko khatako index anusar byaj autofill
        Txtminbal.Text = LstDefMinBal.Items(LstAccType.SelectedIndex)

        ' Clearing the member ID fires its TextChanged handler, which runs a lookup with ID 0.
        TxtMembIDNo.Clear()
        TxtIDNO.Clear()
        Call Degin_Rpt()
        Call Sho_Saving_List()
    End Sub

    Public Sub Fnd_Memb_Detail()
        Try
            Call ClrFields()
            LstDetail.Items.Clear()
            If BimConn.State = ConnectionState.Closed Then BimConn.Open()
            Dim foundCmd As New MySqlCommand("Select MemName, MemFather, MemVDCMP, MemWardNo, MemTole, MemMobile, BrCode From infomember Where MembIDNO = @MembIDNO", BimConn)
            ' Val reads leading digits only. "12abc" becomes 12, and text with no leading digits
            ' becomes 0.
            foundCmd.Parameters.AddWithValue("@MembIDNO", Val(TxtMembIDNo.Text))
            Using foundRder As MySqlDataReader = foundCmd.ExecuteReader
            If foundRder.Read Then
                LstDetail.Items.Add("gfdM " & foundRder(0).ToString)
                LstDetail.Items.Add("lktfM " & foundRder(1).ToString)
                LstDetail.Items.Add("&]ufgfM " & foundRder(2).ToString & " " & foundRder(3).ToString & ", " & foundRder(4).ToString)
                LstDetail.Items.Add("df]jfO{n gDj/M " & foundRder(5).ToString)
                LstDetail.Items.Add(";b:otf zfvf sf]*M " & foundRder(6).ToString)
                ' BrCode is treated as 1-based, so branch 3 selects item 2.
                CmbMembBranch.SelectedIndex = CInt(Val(foundRder(6).ToString) - 1)
                TxtNomMID.Text = TxtMembIDNo.Text
                TxtNomID.Text = TxtIDNO.Text
                ' The buttons are shown when the member's branch matches the grid's branch cell,
                ' or when the third character of another grid cell is 1.
                If Val(foundRder(6).ToString) = Val(MuliFormNep.MainGrid.Cell(19, 2).Text) Or Val(Mid(MuliFormNep.MainGrid.Cell(23, 4).Text, 3, 1)) = 1 Then
                    ButtAddNew.Visible = True : ButtUpdate.Visible = True
                Else
                    ButtAddNew.Visible = False : ButtUpdate.Visible = False
                End If
                Call Lod_Cust_Photo()
            Else
                ButtAddNew.Enabled = False : ButtUpdate.Enabled = False
            End If
            End Using
            LblInfoz.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Lod_Cust_Photo()
        Try
            ' The placeholder images and empty tags stay in place if a file is missing. A failed
            ' photo load also skips the signature.
            MemPhoto.Image = MemPhoto.ErrorImage
            MemSign.Image = MemSign.ErrorImage
            MemPhoto.Tag = ""
            MemSign.Tag = ""

            MemPhoto.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Pict_" & Val(TxtMembIDNo.Text) & ".jpg")
            ' A tag of 1 marks an image that loaded from disk.
            MemPhoto.Tag = 1
            MemSign.Image = Image.FromFile(Application.StartupPath & PhotoDir & "Sign_" & Val(TxtMembIDNo.Text) & ".jpg")
            MemSign.Tag = 1
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtMembIDNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMembIDNo.TextChanged
        Call Fnd_Memb_Detail()
    End Sub

    Private Sub ButtExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtExit.Click
        Me.Close() : MuliFormNep.GrpNameList.Visible = False : Exit Sub
    End Sub

    Private Sub CmbNomini_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbNomini.SelectedIndexChanged
        Try
            ' An invalid index, such as -1, is ignored silently and Ato_AC is not called.
            TxtNomGrp.Text = LstAccType.Items(CmbNomini.SelectedIndex)
            Call Ato_AC()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Lod_Colectr()
        ' Only staff with StatCode 0 are listed, matched to members by member ID and sorted by
        ' name.
        Dim bimCmd As New MySqlCommand("SELECT i.MemName, s.IDNO from infomember i, infostaff s Where (i.MembIDNO = s.MembIDNO) AND (s.StatCode = 0) Order by i.MemName", BimConn)
        Dim bimrder As MySqlDataReader = bimCmd.ExecuteReader
        While bimrder.Read
            CmbColl.Items.Add(bimrder(0).ToString & " -" & bimrder(1).ToString & "_")
            ' LstColl holds the staff ID at the same index as the combo entry.
            LstColl.Items.Add(bimrder(1).ToString)
        End While
        bimrder.Close()
    End Sub

End Class
