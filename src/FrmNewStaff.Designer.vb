<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNewStaff
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNewStaff))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.ChkKlear = New System.Windows.Forms.CheckBox()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtAddNew = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.ButtSearch = New System.Windows.Forms.Button()
        Me.lblBranch = New System.Windows.Forms.Label()
        Me.LstDetail = New System.Windows.Forms.ListBox()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtMembIDNo = New System.Windows.Forms.TextBox()
        Me.LblFinder = New System.Windows.Forms.Label()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.LblInfoz = New System.Windows.Forms.Label()
        Me.ImgLst = New System.Windows.Forms.ImageList(Me.components)
        Me.TabDeposit = New System.Windows.Forms.TabControl()
        Me.TabMore = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtPasDate = New System.Windows.Forms.MaskedTextBox()
        Me.TxtApntMiti = New System.Windows.Forms.MaskedTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtAccDate = New System.Windows.Forms.MaskedTextBox()
        Me.TxtPost = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtFName = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CmbAccStat = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CmbStaffBranch = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtIncTax = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtNLKAdd = New System.Windows.Forms.TextBox()
        Me.TxtNLKCut = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtInsAdd = New System.Windows.Forms.TextBox()
        Me.TxtInsCut = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtGrantAdd = New System.Windows.Forms.TextBox()
        Me.TxtGrantCut = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtGrdNo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPANno = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtPFAdd = New System.Windows.Forms.TextBox()
        Me.TxtPFCut = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtBasic = New System.Windows.Forms.TextBox()
        Me.TxtGrade = New System.Windows.Forms.TextBox()
        Me.TxtAllow = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabSaving = New System.Windows.Forms.TabPage()
        Me.BimGrid = New FlexCell.Grid()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDeposit.SuspendLayout()
        Me.TabMore.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabSaving.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.cmbBranch)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.ChkKlear)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtAddNew)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.ButtSearch)
        Me.Panel1.Controls.Add(Me.lblBranch)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(856, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(128, 561)
        Me.Panel1.TabIndex = 2
        '
        'cmbBranch
        '
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.Enabled = False
        Me.cmbBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBranch.FormattingEnabled = True
        Me.cmbBranch.Location = New System.Drawing.Point(13, 243)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(103, 25)
        Me.cmbBranch.TabIndex = 5
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(128, 30)
        Me.Panel3.TabIndex = 84
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(30, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(68, 30)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Help"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(98, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(30, 30)
        Me.Panel5.TabIndex = 1
        '
        'BtnYouTube
        '
        Me.BtnYouTube.BackgroundImage = CType(resources.GetObject("BtnYouTube.BackgroundImage"), System.Drawing.Image)
        Me.BtnYouTube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnYouTube.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnYouTube.ForeColor = System.Drawing.Color.Transparent
        Me.BtnYouTube.Location = New System.Drawing.Point(0, 0)
        Me.BtnYouTube.Name = "BtnYouTube"
        Me.BtnYouTube.Size = New System.Drawing.Size(30, 30)
        Me.BtnYouTube.TabIndex = 81
        Me.BtnYouTube.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.BtnHlpBook)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(30, 30)
        Me.Panel4.TabIndex = 0
        '
        'BtnHlpBook
        '
        Me.BtnHlpBook.BackgroundImage = CType(resources.GetObject("BtnHlpBook.BackgroundImage"), System.Drawing.Image)
        Me.BtnHlpBook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHlpBook.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnHlpBook.Location = New System.Drawing.Point(0, 0)
        Me.BtnHlpBook.Name = "BtnHlpBook"
        Me.BtnHlpBook.Size = New System.Drawing.Size(30, 30)
        Me.BtnHlpBook.TabIndex = 82
        Me.BtnHlpBook.UseVisualStyleBackColor = True
        '
        'ChkKlear
        '
        Me.ChkKlear.AutoSize = True
        Me.ChkKlear.Location = New System.Drawing.Point(11, 188)
        Me.ChkKlear.Name = "ChkKlear"
        Me.ChkKlear.Size = New System.Drawing.Size(93, 21)
        Me.ChkKlear.TabIndex = 4
        Me.ChkKlear.Text = "फिल्ड क्लियर"
        Me.ChkKlear.UseVisualStyleBackColor = True
        '
        'ButtPrint
        '
        Me.ButtPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPrint.BackColor = System.Drawing.Color.White
        Me.ButtPrint.Enabled = False
        Me.ButtPrint.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPrint.FlatAppearance.BorderSize = 2
        Me.ButtPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPrint.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPrint.Image = CType(resources.GetObject("ButtPrint.Image"), System.Drawing.Image)
        Me.ButtPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPrint.Location = New System.Drawing.Point(11, 422)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
        Me.ButtPrint.TabIndex = 6
        Me.ButtPrint.Text = "प्रिन्ट गर्ने"
        Me.ButtPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPrint.UseVisualStyleBackColor = False
        '
        'ButtExport
        '
        Me.ButtExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExport.BackColor = System.Drawing.Color.White
        Me.ButtExport.Enabled = False
        Me.ButtExport.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtExport.FlatAppearance.BorderSize = 2
        Me.ButtExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExport.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExport.Image = CType(resources.GetObject("ButtExport.Image"), System.Drawing.Image)
        Me.ButtExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExport.Location = New System.Drawing.Point(11, 467)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 7
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'ButtExit
        '
        Me.ButtExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExit.BackColor = System.Drawing.Color.White
        Me.ButtExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtExit.FlatAppearance.BorderSize = 2
        Me.ButtExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExit.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExit.Image = CType(resources.GetObject("ButtExit.Image"), System.Drawing.Image)
        Me.ButtExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExit.Location = New System.Drawing.Point(11, 511)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 8
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ButtAddNew
        '
        Me.ButtAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtAddNew.BackColor = System.Drawing.Color.White
        Me.ButtAddNew.Enabled = False
        Me.ButtAddNew.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtAddNew.FlatAppearance.BorderSize = 2
        Me.ButtAddNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtAddNew.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtAddNew.Image = CType(resources.GetObject("ButtAddNew.Image"), System.Drawing.Image)
        Me.ButtAddNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtAddNew.Location = New System.Drawing.Point(11, 80)
        Me.ButtAddNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtAddNew.Name = "ButtAddNew"
        Me.ButtAddNew.Size = New System.Drawing.Size(105, 35)
        Me.ButtAddNew.TabIndex = 1
        Me.ButtAddNew.Text = "नयाँ थप्ने"
        Me.ButtAddNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtAddNew.UseVisualStyleBackColor = False
        '
        'ButtUpdate
        '
        Me.ButtUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtUpdate.BackColor = System.Drawing.Color.White
        Me.ButtUpdate.Enabled = False
        Me.ButtUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtUpdate.FlatAppearance.BorderSize = 2
        Me.ButtUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtUpdate.Image = CType(resources.GetObject("ButtUpdate.Image"), System.Drawing.Image)
        Me.ButtUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtUpdate.Location = New System.Drawing.Point(11, 123)
        Me.ButtUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 35)
        Me.ButtUpdate.TabIndex = 2
        Me.ButtUpdate.Text = "सच्याउने"
        Me.ButtUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtUpdate.UseVisualStyleBackColor = False
        '
        'ButtSearch
        '
        Me.ButtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtSearch.BackColor = System.Drawing.Color.White
        Me.ButtSearch.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtSearch.FlatAppearance.BorderSize = 2
        Me.ButtSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtSearch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtSearch.Image = CType(resources.GetObject("ButtSearch.Image"), System.Drawing.Image)
        Me.ButtSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtSearch.Location = New System.Drawing.Point(11, 37)
        Me.ButtSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtSearch.Name = "ButtSearch"
        Me.ButtSearch.Size = New System.Drawing.Size(105, 35)
        Me.ButtSearch.TabIndex = 0
        Me.ButtSearch.Text = "ताजा गर्ने"
        Me.ButtSearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtSearch.UseVisualStyleBackColor = False
        '
        'lblBranch
        '
        Me.lblBranch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBranch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranch.ForeColor = System.Drawing.Color.Maroon
        Me.lblBranch.Location = New System.Drawing.Point(9, 218)
        Me.lblBranch.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(113, 50)
        Me.lblBranch.TabIndex = 153
        Me.lblBranch.Text = "शाखा रोज्नुहोस"
        Me.lblBranch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LstDetail
        '
        Me.LstDetail.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstDetail.FormattingEnabled = True
        Me.LstDetail.ItemHeight = 18
        Me.LstDetail.Location = New System.Drawing.Point(259, 19)
        Me.LstDetail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstDetail.Name = "LstDetail"
        Me.LstDetail.Size = New System.Drawing.Size(451, 130)
        Me.LstDetail.TabIndex = 148
        '
        'TxtIDNO
        '
        Me.TxtIDNO.BackColor = System.Drawing.Color.White
        Me.TxtIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDNO.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIDNO.Location = New System.Drawing.Point(124, 54)
        Me.TxtIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(124, 19)
        Me.TxtIDNO.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(12, 53)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(241, 23)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "कर्मचारी खाता नं."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMembIDNo
        '
        Me.TxtMembIDNo.BackColor = System.Drawing.Color.White
        Me.TxtMembIDNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMembIDNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMembIDNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtMembIDNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMembIDNo.Location = New System.Drawing.Point(124, 25)
        Me.TxtMembIDNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMembIDNo.Name = "TxtMembIDNo"
        Me.TxtMembIDNo.Size = New System.Drawing.Size(103, 19)
        Me.TxtMembIDNo.TabIndex = 0
        '
        'LblFinder
        '
        Me.LblFinder.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblFinder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFinder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblFinder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblFinder.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFinder.ForeColor = System.Drawing.Color.Maroon
        Me.LblFinder.Image = CType(resources.GetObject("LblFinder.Image"), System.Drawing.Image)
        Me.LblFinder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblFinder.Location = New System.Drawing.Point(12, 23)
        Me.LblFinder.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.LblFinder.Name = "LblFinder"
        Me.LblFinder.Size = New System.Drawing.Size(241, 23)
        Me.LblFinder.TabIndex = 145
        Me.LblFinder.Text = "सदस्यता खाता नं."
        Me.LblFinder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MemPhoto
        '
        Me.MemPhoto.BackColor = System.Drawing.Color.Transparent
        Me.MemPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemPhoto.ErrorImage = CType(resources.GetObject("MemPhoto.ErrorImage"), System.Drawing.Image)
        Me.MemPhoto.Image = CType(resources.GetObject("MemPhoto.Image"), System.Drawing.Image)
        Me.MemPhoto.Location = New System.Drawing.Point(722, 19)
        Me.MemPhoto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(116, 130)
        Me.MemPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemPhoto.TabIndex = 149
        Me.MemPhoto.TabStop = False
        '
        'LblInfoz
        '
        Me.LblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblInfoz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblInfoz.Font = New System.Drawing.Font("Nirmala UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblInfoz.ImageList = Me.ImgLst
        Me.LblInfoz.Location = New System.Drawing.Point(0, 534)
        Me.LblInfoz.Name = "LblInfoz"
        Me.LblInfoz.Size = New System.Drawing.Size(856, 27)
        Me.LblInfoz.TabIndex = 155
        Me.LblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImgLst
        '
        Me.ImgLst.ImageStream = CType(resources.GetObject("ImgLst.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLst.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgLst.Images.SetKeyName(0, "_Report6.png")
        Me.ImgLst.Images.SetKeyName(1, "_User3.png")
        Me.ImgLst.Images.SetKeyName(2, "GreenStar.png")
        Me.ImgLst.Images.SetKeyName(3, "RedStar.png")
        Me.ImgLst.Images.SetKeyName(4, "_OK.png")
        '
        'TabDeposit
        '
        Me.TabDeposit.Controls.Add(Me.TabMore)
        Me.TabDeposit.Controls.Add(Me.TabSaving)
        Me.TabDeposit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabDeposit.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDeposit.ImageList = Me.ImgLst
        Me.TabDeposit.Location = New System.Drawing.Point(0, 182)
        Me.TabDeposit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabDeposit.Name = "TabDeposit"
        Me.TabDeposit.SelectedIndex = 0
        Me.TabDeposit.Size = New System.Drawing.Size(856, 352)
        Me.TabDeposit.TabIndex = 156
        '
        'TabMore
        '
        Me.TabMore.BackColor = System.Drawing.Color.White
        Me.TabMore.Controls.Add(Me.GroupBox3)
        Me.TabMore.Controls.Add(Me.GroupBox1)
        Me.TabMore.ImageIndex = 0
        Me.TabMore.Location = New System.Drawing.Point(4, 31)
        Me.TabMore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabMore.Name = "TabMore"
        Me.TabMore.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabMore.Size = New System.Drawing.Size(848, 317)
        Me.TabMore.TabIndex = 1
        Me.TabMore.Text = "अन्य विवरणः"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.TxtPasDate)
        Me.GroupBox3.Controls.Add(Me.TxtApntMiti)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TxtAccDate)
        Me.GroupBox3.Controls.Add(Me.TxtPost)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TxtFName)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.CmbAccStat)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.CmbStaffBranch)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(269, 301)
        Me.GroupBox3.TabIndex = 146
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "व्यक्तिगत विवरणः"
        '
        'TxtPasDate
        '
        Me.TxtPasDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPasDate.Location = New System.Drawing.Point(141, 227)
        Me.TxtPasDate.Mask = "0000.00.00"
        Me.TxtPasDate.Name = "TxtPasDate"
        Me.TxtPasDate.Size = New System.Drawing.Size(108, 26)
        Me.TxtPasDate.TabIndex = 173
        '
        'TxtApntMiti
        '
        Me.TxtApntMiti.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtApntMiti.Location = New System.Drawing.Point(141, 189)
        Me.TxtApntMiti.Mask = "0000.00.00"
        Me.TxtApntMiti.Name = "TxtApntMiti"
        Me.TxtApntMiti.Size = New System.Drawing.Size(107, 26)
        Me.TxtApntMiti.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(16, 226)
        Me.Label22.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(237, 27)
        Me.Label22.TabIndex = 172
        Me.Label22.Text = "निस्क्रिय भएको मितिः"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(15, 186)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(237, 32)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "नियुक्ति मितिः-"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAccDate
        '
        Me.TxtAccDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAccDate.Location = New System.Drawing.Point(142, 151)
        Me.TxtAccDate.Mask = "0000.00.00"
        Me.TxtAccDate.Name = "TxtAccDate"
        Me.TxtAccDate.Size = New System.Drawing.Size(107, 26)
        Me.TxtAccDate.TabIndex = 3
        '
        'TxtPost
        '
        Me.TxtPost.BackColor = System.Drawing.Color.White
        Me.TxtPost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPost.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPost.ForeColor = System.Drawing.Color.Blue
        Me.TxtPost.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPost.Location = New System.Drawing.Point(111, 74)
        Me.TxtPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPost.Name = "TxtPost"
        Me.TxtPost.Size = New System.Drawing.Size(138, 19)
        Me.TxtPost.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(16, 148)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 32)
        Me.Label5.TabIndex = 151
        Me.Label5.Text = "खाता खोलेको मितिः"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFName
        '
        Me.TxtFName.BackColor = System.Drawing.Color.White
        Me.TxtFName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFName.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFName.ForeColor = System.Drawing.Color.Blue
        Me.TxtFName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtFName.Location = New System.Drawing.Point(111, 35)
        Me.TxtFName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtFName.Name = "TxtFName"
        Me.TxtFName.Size = New System.Drawing.Size(138, 19)
        Me.TxtFName.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(16, 32)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(237, 27)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "शुरु/पहिलो नामः"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(16, 70)
        Me.Label12.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(237, 27)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "पद/जिम्मेवारीः"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbAccStat
        '
        Me.CmbAccStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccStat.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccStat.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccStat.FormattingEnabled = True
        Me.CmbAccStat.Items.AddRange(New Object() {";lj|mo", "lgl:j|mo"})
        Me.CmbAccStat.Location = New System.Drawing.Point(111, 108)
        Me.CmbAccStat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccStat.Name = "CmbAccStat"
        Me.CmbAccStat.Size = New System.Drawing.Size(138, 26)
        Me.CmbAccStat.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(16, 107)
        Me.Label14.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(237, 31)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "खाताको अवस्थाः"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbStaffBranch
        '
        Me.CmbStaffBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbStaffBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbStaffBranch.FormattingEnabled = True
        Me.CmbStaffBranch.Location = New System.Drawing.Point(92, 267)
        Me.CmbStaffBranch.Name = "CmbStaffBranch"
        Me.CmbStaffBranch.Size = New System.Drawing.Size(103, 25)
        Me.CmbStaffBranch.TabIndex = 157
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(15, 261)
        Me.Label21.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 33)
        Me.Label21.TabIndex = 156
        Me.Label21.Text = "शाखा कोडः"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TxtIncTax)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TxtNLKAdd)
        Me.GroupBox1.Controls.Add(Me.TxtNLKCut)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TxtInsAdd)
        Me.GroupBox1.Controls.Add(Me.TxtInsCut)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TxtGrantAdd)
        Me.GroupBox1.Controls.Add(Me.TxtGrantCut)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TxtGrdNo)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtPANno)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TxtPFAdd)
        Me.GroupBox1.Controls.Add(Me.TxtPFCut)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtBasic)
        Me.GroupBox1.Controls.Add(Me.TxtGrade)
        Me.GroupBox1.Controls.Add(Me.TxtAllow)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(306, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(528, 301)
        Me.GroupBox1.TabIndex = 144
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "तलव भत्ता सम्वन्धि विवरणः"
        '
        'TxtIncTax
        '
        Me.TxtIncTax.BackColor = System.Drawing.Color.White
        Me.TxtIncTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIncTax.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIncTax.ForeColor = System.Drawing.Color.Blue
        Me.TxtIncTax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIncTax.Location = New System.Drawing.Point(432, 228)
        Me.TxtIncTax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIncTax.Name = "TxtIncTax"
        Me.TxtIncTax.Size = New System.Drawing.Size(86, 19)
        Me.TxtIncTax.TabIndex = 170
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(275, 226)
        Me.Label20.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(247, 25)
        Me.Label20.TabIndex = 171
        Me.Label20.Text = "आयकरकट्टी रकमः"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNLKAdd
        '
        Me.TxtNLKAdd.BackColor = System.Drawing.Color.White
        Me.TxtNLKAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNLKAdd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNLKAdd.ForeColor = System.Drawing.Color.Blue
        Me.TxtNLKAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNLKAdd.Location = New System.Drawing.Point(432, 164)
        Me.TxtNLKAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNLKAdd.Name = "TxtNLKAdd"
        Me.TxtNLKAdd.Size = New System.Drawing.Size(86, 19)
        Me.TxtNLKAdd.TabIndex = 166
        '
        'TxtNLKCut
        '
        Me.TxtNLKCut.BackColor = System.Drawing.Color.White
        Me.TxtNLKCut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNLKCut.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNLKCut.ForeColor = System.Drawing.Color.Blue
        Me.TxtNLKCut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNLKCut.Location = New System.Drawing.Point(432, 196)
        Me.TxtNLKCut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNLKCut.Name = "TxtNLKCut"
        Me.TxtNLKCut.Size = New System.Drawing.Size(86, 19)
        Me.TxtNLKCut.TabIndex = 167
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(275, 162)
        Me.Label17.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(247, 25)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "ना.ल.कोष थप रकमः"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(275, 194)
        Me.Label18.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(247, 25)
        Me.Label18.TabIndex = 169
        Me.Label18.Text = "ना.ल.कोष कट्टी रकमः"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtInsAdd
        '
        Me.TxtInsAdd.BackColor = System.Drawing.Color.White
        Me.TxtInsAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtInsAdd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInsAdd.ForeColor = System.Drawing.Color.Blue
        Me.TxtInsAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtInsAdd.Location = New System.Drawing.Point(432, 99)
        Me.TxtInsAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtInsAdd.Name = "TxtInsAdd"
        Me.TxtInsAdd.Size = New System.Drawing.Size(86, 19)
        Me.TxtInsAdd.TabIndex = 162
        '
        'TxtInsCut
        '
        Me.TxtInsCut.BackColor = System.Drawing.Color.White
        Me.TxtInsCut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtInsCut.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInsCut.ForeColor = System.Drawing.Color.Blue
        Me.TxtInsCut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtInsCut.Location = New System.Drawing.Point(432, 131)
        Me.TxtInsCut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtInsCut.Name = "TxtInsCut"
        Me.TxtInsCut.Size = New System.Drawing.Size(86, 19)
        Me.TxtInsCut.TabIndex = 163
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(275, 97)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(247, 25)
        Me.Label11.TabIndex = 164
        Me.Label11.Text = "बीमाकोष थप रकमः"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(275, 129)
        Me.Label13.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 25)
        Me.Label13.TabIndex = 165
        Me.Label13.Text = "बीमाकोष कट्टी रकमः"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGrantAdd
        '
        Me.TxtGrantAdd.BackColor = System.Drawing.Color.White
        Me.TxtGrantAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGrantAdd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrantAdd.ForeColor = System.Drawing.Color.Blue
        Me.TxtGrantAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtGrantAdd.Location = New System.Drawing.Point(432, 33)
        Me.TxtGrantAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGrantAdd.Name = "TxtGrantAdd"
        Me.TxtGrantAdd.Size = New System.Drawing.Size(86, 19)
        Me.TxtGrantAdd.TabIndex = 158
        '
        'TxtGrantCut
        '
        Me.TxtGrantCut.BackColor = System.Drawing.Color.White
        Me.TxtGrantCut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGrantCut.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrantCut.ForeColor = System.Drawing.Color.Blue
        Me.TxtGrantCut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtGrantCut.Location = New System.Drawing.Point(432, 65)
        Me.TxtGrantCut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGrantCut.Name = "TxtGrantCut"
        Me.TxtGrantCut.Size = New System.Drawing.Size(86, 19)
        Me.TxtGrantCut.TabIndex = 159
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(275, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(247, 25)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "उपदानकोष रकमः"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(275, 63)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(247, 25)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "उपदानकोष  कट्टी रकमः"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGrdNo
        '
        Me.TxtGrdNo.BackColor = System.Drawing.Color.White
        Me.TxtGrdNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGrdNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrdNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtGrdNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtGrdNo.Location = New System.Drawing.Point(206, 100)
        Me.TxtGrdNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGrdNo.Name = "TxtGrdNo"
        Me.TxtGrdNo.Size = New System.Drawing.Size(49, 19)
        Me.TxtGrdNo.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(12, 97)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(247, 25)
        Me.Label8.TabIndex = 141
        Me.Label8.Text = "हालसम्मको जम्मा ग्रेड संख्याः-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPANno
        '
        Me.TxtPANno.BackColor = System.Drawing.Color.White
        Me.TxtPANno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPANno.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPANno.ForeColor = System.Drawing.Color.Blue
        Me.TxtPANno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPANno.Location = New System.Drawing.Point(169, 228)
        Me.TxtPANno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPANno.MaxLength = 9
        Me.TxtPANno.Name = "TxtPANno"
        Me.TxtPANno.Size = New System.Drawing.Size(86, 19)
        Me.TxtPANno.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(12, 226)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(247, 25)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "स्थायी लेखा नम्वरः PAN"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPFAdd
        '
        Me.TxtPFAdd.BackColor = System.Drawing.Color.White
        Me.TxtPFAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPFAdd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPFAdd.ForeColor = System.Drawing.Color.Blue
        Me.TxtPFAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPFAdd.Location = New System.Drawing.Point(169, 164)
        Me.TxtPFAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPFAdd.Name = "TxtPFAdd"
        Me.TxtPFAdd.Size = New System.Drawing.Size(86, 19)
        Me.TxtPFAdd.TabIndex = 4
        '
        'TxtPFCut
        '
        Me.TxtPFCut.BackColor = System.Drawing.Color.White
        Me.TxtPFCut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPFCut.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPFCut.ForeColor = System.Drawing.Color.Blue
        Me.TxtPFCut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPFCut.Location = New System.Drawing.Point(169, 196)
        Me.TxtPFCut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPFCut.Name = "TxtPFCut"
        Me.TxtPFCut.Size = New System.Drawing.Size(86, 19)
        Me.TxtPFCut.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(12, 162)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(247, 25)
        Me.Label2.TabIndex = 135
        Me.Label2.Text = "संचयकोष थप रकमः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(12, 194)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(247, 25)
        Me.Label4.TabIndex = 137
        Me.Label4.Text = "संचयकोष कट्टी रकमः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtBasic
        '
        Me.TxtBasic.BackColor = System.Drawing.Color.White
        Me.TxtBasic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBasic.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBasic.ForeColor = System.Drawing.Color.Blue
        Me.TxtBasic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtBasic.Location = New System.Drawing.Point(169, 34)
        Me.TxtBasic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtBasic.Name = "TxtBasic"
        Me.TxtBasic.Size = New System.Drawing.Size(86, 19)
        Me.TxtBasic.TabIndex = 0
        '
        'TxtGrade
        '
        Me.TxtGrade.BackColor = System.Drawing.Color.White
        Me.TxtGrade.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGrade.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrade.ForeColor = System.Drawing.Color.Blue
        Me.TxtGrade.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtGrade.Location = New System.Drawing.Point(169, 66)
        Me.TxtGrade.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGrade.Name = "TxtGrade"
        Me.TxtGrade.Size = New System.Drawing.Size(86, 19)
        Me.TxtGrade.TabIndex = 1
        '
        'TxtAllow
        '
        Me.TxtAllow.BackColor = System.Drawing.Color.White
        Me.TxtAllow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAllow.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAllow.ForeColor = System.Drawing.Color.Blue
        Me.TxtAllow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtAllow.Location = New System.Drawing.Point(169, 135)
        Me.TxtAllow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtAllow.Name = "TxtAllow"
        Me.TxtAllow.Size = New System.Drawing.Size(86, 19)
        Me.TxtAllow.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(12, 32)
        Me.Label16.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(247, 25)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "शुरु तलव स्केलः"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(12, 63)
        Me.Label15.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(247, 25)
        Me.Label15.TabIndex = 131
        Me.Label15.Text = "मासिक ग्रेड दरः-"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(12, 132)
        Me.Label19.Margin = New System.Windows.Forms.Padding(12, 66, 3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(247, 25)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "मासिक भत्ता रकमः"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabSaving
        '
        Me.TabSaving.Controls.Add(Me.BimGrid)
        Me.TabSaving.ImageIndex = 1
        Me.TabSaving.Location = New System.Drawing.Point(4, 31)
        Me.TabSaving.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabSaving.Name = "TabSaving"
        Me.TabSaving.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabSaving.Size = New System.Drawing.Size(848, 317)
        Me.TabSaving.TabIndex = 0
        Me.TabSaving.Text = "नामावली सुची"
        Me.TabSaving.UseVisualStyleBackColor = True
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(3, 4)
        Me.BimGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(842, 309)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'FrmNewStaff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.TabDeposit)
        Me.Controls.Add(Me.LblInfoz)
        Me.Controls.Add(Me.MemPhoto)
        Me.Controls.Add(Me.LstDetail)
        Me.Controls.Add(Me.TxtIDNO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtMembIDNo)
        Me.Controls.Add(Me.LblFinder)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmNewStaff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "नयाँ कर्मचारी खाता"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDeposit.ResumeLayout(False)
        Me.TabMore.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabSaving.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ButtPrint As Button
    Friend WithEvents ButtExport As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents ButtAddNew As Button
    Friend WithEvents ButtUpdate As Button
    Friend WithEvents ButtSearch As Button
    Friend WithEvents LstDetail As ListBox
    Friend WithEvents TxtIDNO As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtMembIDNo As TextBox
    Friend WithEvents LblFinder As Label
    Friend WithEvents MemPhoto As PictureBox
    Friend WithEvents LblInfoz As Label
    Friend WithEvents TabDeposit As TabControl
    Friend WithEvents TabMore As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TxtAccDate As MaskedTextBox
    Friend WithEvents TxtPost As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtFName As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents CmbAccStat As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TxtPFAdd As TextBox
    Friend WithEvents TxtPFCut As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtBasic As TextBox
    Friend WithEvents TxtGrade As TextBox
    Friend WithEvents TxtAllow As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents TabSaving As TabPage
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents TxtPANno As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ImgLst As ImageList
    Friend WithEvents ChkKlear As CheckBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label44 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents BtnYouTube As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents BtnHlpBook As Button
    Friend WithEvents cmbBranch As ComboBox
    Friend WithEvents lblBranch As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TxtApntMiti As MaskedTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtGrdNo As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents CmbStaffBranch As ComboBox
    Friend WithEvents TxtNLKAdd As TextBox
    Friend WithEvents TxtNLKCut As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TxtInsAdd As TextBox
    Friend WithEvents TxtInsCut As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TxtGrantAdd As TextBox
    Friend WithEvents TxtGrantCut As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TxtIncTax As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TxtPasDate As MaskedTextBox
    Friend WithEvents Label22 As Label
End Class
