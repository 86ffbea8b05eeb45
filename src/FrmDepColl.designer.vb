Partial Class FrmDepColl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDepColl))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmbBranch = New System.Windows.Forms.ComboBox
        Me.lblBranch = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.txtDateUpto = New System.Windows.Forms.MaskedTextBox
        Me.TxtParticular = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtDate = New System.Windows.Forms.MaskedTextBox
        Me.ButtShow = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtDeb = New System.Windows.Forms.Button
        Me.TxtAddress = New System.Windows.Forms.TextBox
        Me.TxtName = New System.Windows.Forms.TextBox
        Me.ButtLoad = New System.Windows.Forms.Button
        Me.ButtPost = New System.Windows.Forms.Button
        Me.TxtAmount = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtAccNo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CmbCrd = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CmbColl = New System.Windows.Forms.ComboBox
        Me.LblCollName = New System.Windows.Forms.Label
        Me.ButtExit = New System.Windows.Forms.Button
        Me.ButtPrint = New System.Windows.Forms.Button
        Me.ButtExport = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtKamisan = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GrpBox = New System.Windows.Forms.GroupBox
        Me.TxtPassWord = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.BtnShoBal = New System.Windows.Forms.Button
        Me.btnShoDepBal = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LstColl = New System.Windows.Forms.ListBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnOpnXML = New System.Windows.Forms.Button
        Me.btnSaveXML = New System.Windows.Forms.Button
        Me.LstCrd = New System.Windows.Forms.ListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RBTotals = New System.Windows.Forms.RadioButton
        Me.RBSavings = New System.Windows.Forms.RadioButton
        Me.TxtComPct = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnForm = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ChkShareOnly = New System.Windows.Forms.CheckBox
        Me.BtnFastPost = New System.Windows.Forms.Button
        Me.ChkAprv = New System.Windows.Forms.CheckBox
        Me.RBRet = New System.Windows.Forms.RadioButton
        Me.RBDep = New System.Windows.Forms.RadioButton
        Me.ButtLodAll = New System.Windows.Forms.Button
        Me.ChkAuto = New System.Windows.Forms.CheckBox
        Me.TxtSMS = New System.Windows.Forms.TextBox
        Me.TxtMemID = New System.Windows.Forms.TextBox
        Me.TxtBillNo = New System.Windows.Forms.TextBox
        Me.TxtDrCode = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtMobNo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.BimGrid = New FlexCell.Grid
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GrpBox.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.cmbBranch)
        Me.Panel1.Controls.Add(Me.lblBranch)
        Me.Panel1.Controls.Add(Me.btnClear)
        Me.Panel1.Controls.Add(Me.txtDateUpto)
        Me.Panel1.Controls.Add(Me.TxtParticular)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TxtDate)
        Me.Panel1.Controls.Add(Me.ButtShow)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.ButtDeb)
        Me.Panel1.Controls.Add(Me.TxtAddress)
        Me.Panel1.Controls.Add(Me.TxtName)
        Me.Panel1.Controls.Add(Me.ButtLoad)
        Me.Panel1.Controls.Add(Me.ButtPost)
        Me.Panel1.Controls.Add(Me.TxtAmount)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxtAccNo)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CmbCrd)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.CmbColl)
        Me.Panel1.Controls.Add(Me.LblCollName)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(747, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(237, 561)
        Me.Panel1.TabIndex = 121
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(10, 346)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(218, 34)
        Me.Button1.TabIndex = 215
        Me.Button1.Text = "सेभ भएको रकम प्रमाणित गर्ने फर्म"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmbBranch
        '
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.Enabled = False
        Me.cmbBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBranch.FormattingEnabled = True
        Me.cmbBranch.Location = New System.Drawing.Point(116, 72)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(103, 25)
        Me.cmbBranch.TabIndex = 214
        '
        'lblBranch
        '
        Me.lblBranch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBranch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBranch.Enabled = False
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranch.ForeColor = System.Drawing.Color.Maroon
        Me.lblBranch.Location = New System.Drawing.Point(9, 68)
        Me.lblBranch.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(217, 33)
        Me.lblBranch.TabIndex = 213
        Me.lblBranch.Text = "शाखा रोज्नुहोस"
        Me.lblBranch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.BackColor = System.Drawing.Color.White
        Me.btnClear.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnClear.FlatAppearance.BorderSize = 2
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Image = CType(resources.GetObject("btnClear.Image"), System.Drawing.Image)
        Me.btnClear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(10, 433)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(105, 35)
        Me.btnClear.TabIndex = 209
        Me.btnClear.Text = "सफा गर्ने"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'txtDateUpto
        '
        Me.txtDateUpto.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateUpto.Location = New System.Drawing.Point(123, 33)
        Me.txtDateUpto.Mask = "0000.00.00"
        Me.txtDateUpto.Name = "txtDateUpto"
        Me.txtDateUpto.Size = New System.Drawing.Size(100, 26)
        Me.txtDateUpto.TabIndex = 208
        Me.txtDateUpto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtParticular
        '
        Me.TxtParticular.BackColor = System.Drawing.Color.White
        Me.TxtParticular.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtParticular.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParticular.ForeColor = System.Drawing.Color.Blue
        Me.TxtParticular.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtParticular.Location = New System.Drawing.Point(61, 256)
        Me.TxtParticular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtParticular.Name = "TxtParticular"
        Me.TxtParticular.ReadOnly = True
        Me.TxtParticular.Size = New System.Drawing.Size(163, 19)
        Me.TxtParticular.TabIndex = 205
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(9, 254)
        Me.Label13.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(219, 23)
        Me.Label13.TabIndex = 206
        Me.Label13.Text = "विवरणः"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDate
        '
        Me.TxtDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(10, 33)
        Me.TxtDate.Mask = "0000.00.00"
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtDate.TabIndex = 204
        Me.TxtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtShow
        '
        Me.ButtShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtShow.BackColor = System.Drawing.Color.White
        Me.ButtShow.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtShow.FlatAppearance.BorderSize = 2
        Me.ButtShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtShow.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtShow.Image = CType(resources.GetObject("ButtShow.Image"), System.Drawing.Image)
        Me.ButtShow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtShow.Location = New System.Drawing.Point(123, 433)
        Me.ButtShow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtShow.Name = "ButtShow"
        Me.ButtShow.Size = New System.Drawing.Size(105, 35)
        Me.ButtShow.TabIndex = 202
        Me.ButtShow.Text = "देखाउने"
        Me.ButtShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtShow.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(7, 13)
        Me.Label12.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(218, 44)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "प्रतिवेदन अवधि (देखि-सम्म)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtDeb
        '
        Me.ButtDeb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDeb.BackColor = System.Drawing.Color.White
        Me.ButtDeb.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDeb.FlatAppearance.BorderSize = 2
        Me.ButtDeb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDeb.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDeb.Image = CType(resources.GetObject("ButtDeb.Image"), System.Drawing.Image)
        Me.ButtDeb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDeb.Location = New System.Drawing.Point(123, 475)
        Me.ButtDeb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDeb.Name = "ButtDeb"
        Me.ButtDeb.Size = New System.Drawing.Size(105, 35)
        Me.ButtDeb.TabIndex = 197
        Me.ButtDeb.Text = "थप विवरण"
        Me.ButtDeb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDeb.UseVisualStyleBackColor = False
        '
        'TxtAddress
        '
        Me.TxtAddress.BackColor = System.Drawing.Color.White
        Me.TxtAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAddress.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAddress.ForeColor = System.Drawing.Color.Blue
        Me.TxtAddress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtAddress.Location = New System.Drawing.Point(60, 312)
        Me.TxtAddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.ReadOnly = True
        Me.TxtAddress.Size = New System.Drawing.Size(164, 19)
        Me.TxtAddress.TabIndex = 196
        '
        'TxtName
        '
        Me.TxtName.BackColor = System.Drawing.Color.White
        Me.TxtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtName.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtName.ForeColor = System.Drawing.Color.Blue
        Me.TxtName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtName.Location = New System.Drawing.Point(61, 284)
        Me.TxtName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.ReadOnly = True
        Me.TxtName.Size = New System.Drawing.Size(164, 19)
        Me.TxtName.TabIndex = 195
        '
        'ButtLoad
        '
        Me.ButtLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtLoad.BackColor = System.Drawing.Color.White
        Me.ButtLoad.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtLoad.FlatAppearance.BorderSize = 2
        Me.ButtLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtLoad.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtLoad.Image = CType(resources.GetObject("ButtLoad.Image"), System.Drawing.Image)
        Me.ButtLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtLoad.Location = New System.Drawing.Point(10, 391)
        Me.ButtLoad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtLoad.Name = "ButtLoad"
        Me.ButtLoad.Size = New System.Drawing.Size(105, 34)
        Me.ButtLoad.TabIndex = 193
        Me.ButtLoad.Text = "चढाउने"
        Me.ButtLoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtLoad.UseVisualStyleBackColor = False
        '
        'ButtPost
        '
        Me.ButtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPost.BackColor = System.Drawing.Color.White
        Me.ButtPost.Enabled = False
        Me.ButtPost.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPost.FlatAppearance.BorderSize = 2
        Me.ButtPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPost.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPost.Image = CType(resources.GetObject("ButtPost.Image"), System.Drawing.Image)
        Me.ButtPost.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPost.Location = New System.Drawing.Point(123, 391)
        Me.ButtPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPost.Name = "ButtPost"
        Me.ButtPost.Size = New System.Drawing.Size(105, 34)
        Me.ButtPost.TabIndex = 194
        Me.ButtPost.Text = "सेभ गर्ने"
        Me.ButtPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPost.UseVisualStyleBackColor = False
        '
        'TxtAmount
        '
        Me.TxtAmount.BackColor = System.Drawing.Color.White
        Me.TxtAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAmount.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmount.ForeColor = System.Drawing.Color.Blue
        Me.TxtAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtAmount.Location = New System.Drawing.Point(116, 227)
        Me.TxtAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtAmount.Name = "TxtAmount"
        Me.TxtAmount.Size = New System.Drawing.Size(108, 19)
        Me.TxtAmount.TabIndex = 191
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(7, 226)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(219, 23)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "जम्मा रकमः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAccNo
        '
        Me.TxtAccNo.BackColor = System.Drawing.Color.White
        Me.TxtAccNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAccNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAccNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtAccNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtAccNo.Location = New System.Drawing.Point(116, 198)
        Me.TxtAccNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtAccNo.Name = "TxtAccNo"
        Me.TxtAccNo.Size = New System.Drawing.Size(108, 19)
        Me.TxtAccNo.TabIndex = 189
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(7, 197)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 23)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "खाता नम्वरः"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbCrd
        '
        Me.CmbCrd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCrd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbCrd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCrd.ForeColor = System.Drawing.Color.Blue
        Me.CmbCrd.FormattingEnabled = True
        Me.CmbCrd.Location = New System.Drawing.Point(73, 159)
        Me.CmbCrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCrd.Name = "CmbCrd"
        Me.CmbCrd.Size = New System.Drawing.Size(151, 26)
        Me.CmbCrd.TabIndex = 187
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(7, 155)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(219, 33)
        Me.Label2.TabIndex = 188
        Me.Label2.Text = "प्रकारः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbColl
        '
        Me.CmbColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColl.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColl.ForeColor = System.Drawing.Color.Blue
        Me.CmbColl.FormattingEnabled = True
        Me.CmbColl.Location = New System.Drawing.Point(73, 118)
        Me.CmbColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbColl.Name = "CmbColl"
        Me.CmbColl.Size = New System.Drawing.Size(151, 26)
        Me.CmbColl.TabIndex = 184
        '
        'LblCollName
        '
        Me.LblCollName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblCollName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCollName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblCollName.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCollName.ForeColor = System.Drawing.Color.Maroon
        Me.LblCollName.Location = New System.Drawing.Point(7, 114)
        Me.LblCollName.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblCollName.Name = "LblCollName"
        Me.LblCollName.Size = New System.Drawing.Size(219, 33)
        Me.LblCollName.TabIndex = 185
        Me.LblCollName.Text = "संकलकः"
        Me.LblCollName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ButtExit.Location = New System.Drawing.Point(123, 518)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 34)
        Me.ButtExit.TabIndex = 115
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ButtPrint
        '
        Me.ButtPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPrint.BackColor = System.Drawing.Color.White
        Me.ButtPrint.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPrint.FlatAppearance.BorderSize = 2
        Me.ButtPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPrint.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPrint.Image = CType(resources.GetObject("ButtPrint.Image"), System.Drawing.Image)
        Me.ButtPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPrint.Location = New System.Drawing.Point(10, 475)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 34)
        Me.ButtPrint.TabIndex = 114
        Me.ButtPrint.Text = "प्रिन्ट गर्ने"
        Me.ButtPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPrint.UseVisualStyleBackColor = False
        '
        'ButtExport
        '
        Me.ButtExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExport.BackColor = System.Drawing.Color.White
        Me.ButtExport.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtExport.FlatAppearance.BorderSize = 2
        Me.ButtExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExport.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExport.Image = CType(resources.GetObject("ButtExport.Image"), System.Drawing.Image)
        Me.ButtExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExport.Location = New System.Drawing.Point(10, 518)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 34)
        Me.ButtExport.TabIndex = 113
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(9, 310)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 23)
        Me.Label5.TabIndex = 199
        Me.Label5.Text = "ठेगानाः"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(9, 282)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(219, 23)
        Me.Label6.TabIndex = 198
        Me.Label6.Text = "नामः"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtKamisan
        '
        Me.ButtKamisan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtKamisan.BackColor = System.Drawing.Color.White
        Me.ButtKamisan.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtKamisan.FlatAppearance.BorderSize = 2
        Me.ButtKamisan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtKamisan.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtKamisan.Image = CType(resources.GetObject("ButtKamisan.Image"), System.Drawing.Image)
        Me.ButtKamisan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtKamisan.Location = New System.Drawing.Point(158, 134)
        Me.ButtKamisan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtKamisan.Name = "ButtKamisan"
        Me.ButtKamisan.Size = New System.Drawing.Size(105, 34)
        Me.ButtKamisan.TabIndex = 200
        Me.ButtKamisan.Text = "कमिशन"
        Me.ButtKamisan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtKamisan.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GrpBox)
        Me.Panel2.Controls.Add(Me.BimGrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(747, 561)
        Me.Panel2.TabIndex = 122
        '
        'GrpBox
        '
        Me.GrpBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GrpBox.Controls.Add(Me.TxtPassWord)
        Me.GrpBox.Controls.Add(Me.Label19)
        Me.GrpBox.Controls.Add(Me.GroupBox5)
        Me.GrpBox.Controls.Add(Me.GroupBox4)
        Me.GrpBox.Controls.Add(Me.GroupBox3)
        Me.GrpBox.Controls.Add(Me.GroupBox2)
        Me.GrpBox.Controls.Add(Me.GroupBox1)
        Me.GrpBox.Controls.Add(Me.ChkAuto)
        Me.GrpBox.Controls.Add(Me.TxtSMS)
        Me.GrpBox.Controls.Add(Me.TxtMemID)
        Me.GrpBox.Controls.Add(Me.TxtBillNo)
        Me.GrpBox.Controls.Add(Me.TxtDrCode)
        Me.GrpBox.Controls.Add(Me.Label11)
        Me.GrpBox.Controls.Add(Me.Label8)
        Me.GrpBox.Controls.Add(Me.Label7)
        Me.GrpBox.Controls.Add(Me.Label1)
        Me.GrpBox.Controls.Add(Me.TxtMobNo)
        Me.GrpBox.Controls.Add(Me.Label10)
        Me.GrpBox.Location = New System.Drawing.Point(12, 22)
        Me.GrpBox.Name = "GrpBox"
        Me.GrpBox.Size = New System.Drawing.Size(699, 516)
        Me.GrpBox.TabIndex = 123
        Me.GrpBox.TabStop = False
        Me.GrpBox.Text = "थप विवरणः"
        Me.GrpBox.Visible = False
        '
        'TxtPassWord
        '
        Me.TxtPassWord.Location = New System.Drawing.Point(172, 48)
        Me.TxtPassWord.Name = "TxtPassWord"
        Me.TxtPassWord.Size = New System.Drawing.Size(91, 23)
        Me.TxtPassWord.TabIndex = 220
        Me.TxtPassWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtPassWord.UseSystemPasswordChar = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(167, 26)
        Me.Label19.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 44)
        Me.Label19.TabIndex = 221
        Me.Label19.Text = "पासवर्डः"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.BtnShoBal)
        Me.GroupBox5.Controls.Add(Me.btnShoDepBal)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Location = New System.Drawing.Point(222, 333)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(189, 177)
        Me.GroupBox5.TabIndex = 219
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "मौज्दात सहितको चलान सिट"
        '
        'BtnShoBal
        '
        Me.BtnShoBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnShoBal.BackColor = System.Drawing.Color.White
        Me.BtnShoBal.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnShoBal.FlatAppearance.BorderSize = 2
        Me.BtnShoBal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnShoBal.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnShoBal.Image = CType(resources.GetObject("BtnShoBal.Image"), System.Drawing.Image)
        Me.BtnShoBal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnShoBal.Location = New System.Drawing.Point(78, 92)
        Me.BtnShoBal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnShoBal.Name = "BtnShoBal"
        Me.BtnShoBal.Size = New System.Drawing.Size(105, 35)
        Me.BtnShoBal.TabIndex = 210
        Me.BtnShoBal.Text = "मौज्दात मात्र"
        Me.BtnShoBal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnShoBal.UseVisualStyleBackColor = False
        '
        'btnShoDepBal
        '
        Me.btnShoDepBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShoDepBal.BackColor = System.Drawing.Color.White
        Me.btnShoDepBal.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnShoDepBal.FlatAppearance.BorderSize = 2
        Me.btnShoDepBal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShoDepBal.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShoDepBal.Image = CType(resources.GetObject("btnShoDepBal.Image"), System.Drawing.Image)
        Me.btnShoDepBal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShoDepBal.Location = New System.Drawing.Point(78, 135)
        Me.btnShoDepBal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnShoDepBal.Name = "btnShoDepBal"
        Me.btnShoDepBal.Size = New System.Drawing.Size(105, 35)
        Me.btnShoDepBal.TabIndex = 209
        Me.btnShoDepBal.Text = "देखाउने"
        Me.btnShoDepBal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnShoDepBal.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(7, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(177, 52)
        Me.Label17.TabIndex = 208
        Me.Label17.Text = "संकलन प्रतिवेदनमा निक्षेपको अल्या मौज्दात सहितको चलान सिट देखाउन तलको बटन click गर्न" & _
            "ुहोस । "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LstColl)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.btnOpnXML)
        Me.GroupBox4.Controls.Add(Me.btnSaveXML)
        Me.GroupBox4.Controls.Add(Me.LstCrd)
        Me.GroupBox4.Location = New System.Drawing.Point(417, 333)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(263, 177)
        Me.GroupBox4.TabIndex = 218
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "सेभ तथा लोड गर्ने"
        '
        'LstColl
        '
        Me.LstColl.FormattingEnabled = True
        Me.LstColl.ItemHeight = 15
        Me.LstColl.Location = New System.Drawing.Point(152, 79)
        Me.LstColl.Name = "LstColl"
        Me.LstColl.Size = New System.Drawing.Size(70, 34)
        Me.LstColl.TabIndex = 200
        Me.LstColl.Visible = False
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(6, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(251, 80)
        Me.Label16.TabIndex = 208
        Me.Label16.Text = "संकलन सिटमा विवरण पोष्ट गर्दा गर्दै बीचैमा रोक्नु परेको अवस्थामा सो विवरण पुन प्र" & _
            "ाप्त गर्नको लागि पहिला सेभ गरी राख्न र पछि सो सेभ गरेको विवरण पुनः प्राप्त गर्न" & _
            " लोड गर्ने गर्नुपर्दछ ।"
        '
        'btnOpnXML
        '
        Me.btnOpnXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpnXML.BackColor = System.Drawing.Color.White
        Me.btnOpnXML.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnOpnXML.FlatAppearance.BorderSize = 2
        Me.btnOpnXML.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpnXML.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpnXML.Image = CType(resources.GetObject("btnOpnXML.Image"), System.Drawing.Image)
        Me.btnOpnXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpnXML.Location = New System.Drawing.Point(152, 136)
        Me.btnOpnXML.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOpnXML.Name = "btnOpnXML"
        Me.btnOpnXML.Size = New System.Drawing.Size(105, 34)
        Me.btnOpnXML.TabIndex = 217
        Me.btnOpnXML.Text = "लोड गर्ने"
        Me.btnOpnXML.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpnXML.UseVisualStyleBackColor = False
        '
        'btnSaveXML
        '
        Me.btnSaveXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveXML.BackColor = System.Drawing.Color.White
        Me.btnSaveXML.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveXML.FlatAppearance.BorderSize = 2
        Me.btnSaveXML.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveXML.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveXML.Image = CType(resources.GetObject("btnSaveXML.Image"), System.Drawing.Image)
        Me.btnSaveXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveXML.Location = New System.Drawing.Point(9, 136)
        Me.btnSaveXML.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSaveXML.Name = "btnSaveXML"
        Me.btnSaveXML.Size = New System.Drawing.Size(105, 34)
        Me.btnSaveXML.TabIndex = 216
        Me.btnSaveXML.Text = "सेभ गर्ने"
        Me.btnSaveXML.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveXML.UseVisualStyleBackColor = False
        '
        'LstCrd
        '
        Me.LstCrd.FormattingEnabled = True
        Me.LstCrd.ItemHeight = 15
        Me.LstCrd.Location = New System.Drawing.Point(124, 21)
        Me.LstCrd.Name = "LstCrd"
        Me.LstCrd.Size = New System.Drawing.Size(59, 49)
        Me.LstCrd.TabIndex = 196
        Me.LstCrd.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBTotals)
        Me.GroupBox3.Controls.Add(Me.RBSavings)
        Me.GroupBox3.Controls.Add(Me.TxtComPct)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.ButtKamisan)
        Me.GroupBox3.Location = New System.Drawing.Point(417, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(276, 180)
        Me.GroupBox3.TabIndex = 215
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "कमिशन गणना"
        '
        'RBTotals
        '
        Me.RBTotals.AutoSize = True
        Me.RBTotals.Location = New System.Drawing.Point(9, 149)
        Me.RBTotals.Name = "RBTotals"
        Me.RBTotals.Size = New System.Drawing.Size(133, 19)
        Me.RBTotals.TabIndex = 214
        Me.RBTotals.Text = "जम्मा रकमको आधारमा"
        Me.RBTotals.UseVisualStyleBackColor = True
        '
        'RBSavings
        '
        Me.RBSavings.AutoSize = True
        Me.RBSavings.Checked = True
        Me.RBSavings.Location = New System.Drawing.Point(9, 126)
        Me.RBSavings.Name = "RBSavings"
        Me.RBSavings.Size = New System.Drawing.Size(131, 19)
        Me.RBSavings.TabIndex = 213
        Me.RBSavings.TabStop = True
        Me.RBSavings.Text = "बचत रकमको आधारमा"
        Me.RBSavings.UseVisualStyleBackColor = True
        '
        'TxtComPct
        '
        Me.TxtComPct.BackColor = System.Drawing.Color.White
        Me.TxtComPct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtComPct.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtComPct.ForeColor = System.Drawing.Color.Blue
        Me.TxtComPct.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtComPct.Location = New System.Drawing.Point(215, 104)
        Me.TxtComPct.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtComPct.Name = "TxtComPct"
        Me.TxtComPct.Size = New System.Drawing.Size(48, 19)
        Me.TxtComPct.TabIndex = 209
        Me.TxtComPct.Text = "0.05"
        Me.TxtComPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(158, 98)
        Me.Label18.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 25)
        Me.Label18.TabIndex = 210
        Me.Label18.Text = "प्रतिशतः"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(9, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(261, 60)
        Me.Label15.TabIndex = 208
        Me.Label15.Text = "हरेक संकलकले सङ्कलन गरेको रकमको आधारमा कमिशन गणना गर्न कमिशन प्रतिशत तथा कमिशन" & _
            " गणनाको प्रकार उल्लेख गरी तलको बटन click गर्नुहोस ।"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.btnForm)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 333)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(195, 177)
        Me.GroupBox2.TabIndex = 214
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "स‌कलन फाराम देखाउन"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(12, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(177, 75)
        Me.Label14.TabIndex = 208
        Me.Label14.Text = "रोजिएको संकलकका मात्र बचत खाताको स‌ंकलन फाराम देखाउनका लागि तलको बटन click गर्नु" & _
            "होस ।"
        '
        'btnForm
        '
        Me.btnForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnForm.BackColor = System.Drawing.Color.White
        Me.btnForm.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnForm.FlatAppearance.BorderSize = 2
        Me.btnForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForm.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForm.Image = CType(resources.GetObject("btnForm.Image"), System.Drawing.Image)
        Me.btnForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnForm.Location = New System.Drawing.Point(84, 136)
        Me.btnForm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnForm.Name = "btnForm"
        Me.btnForm.Size = New System.Drawing.Size(105, 34)
        Me.btnForm.TabIndex = 207
        Me.btnForm.Text = "फाराम मात्र"
        Me.btnForm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnForm.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkShareOnly)
        Me.GroupBox1.Controls.Add(Me.BtnFastPost)
        Me.GroupBox1.Controls.Add(Me.ChkAprv)
        Me.GroupBox1.Controls.Add(Me.RBRet)
        Me.GroupBox1.Controls.Add(Me.RBDep)
        Me.GroupBox1.Controls.Add(Me.ButtLodAll)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 118)
        Me.GroupBox1.TabIndex = 213
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "सवै खातामा कारोवार चढाउन"
        '
        'ChkShareOnly
        '
        Me.ChkShareOnly.AutoSize = True
        Me.ChkShareOnly.Location = New System.Drawing.Point(6, 95)
        Me.ChkShareOnly.Name = "ChkShareOnly"
        Me.ChkShareOnly.Size = New System.Drawing.Size(69, 19)
        Me.ChkShareOnly.TabIndex = 222
        Me.ChkShareOnly.Text = "शेयर मात्र"
        Me.ChkShareOnly.UseVisualStyleBackColor = True
        '
        'BtnFastPost
        '
        Me.BtnFastPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFastPost.BackColor = System.Drawing.Color.White
        Me.BtnFastPost.Enabled = False
        Me.BtnFastPost.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnFastPost.FlatAppearance.BorderSize = 2
        Me.BtnFastPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFastPost.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFastPost.Image = CType(resources.GetObject("BtnFastPost.Image"), System.Drawing.Image)
        Me.BtnFastPost.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFastPost.Location = New System.Drawing.Point(285, 72)
        Me.BtnFastPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnFastPost.Name = "BtnFastPost"
        Me.BtnFastPost.Size = New System.Drawing.Size(105, 34)
        Me.BtnFastPost.TabIndex = 222
        Me.BtnFastPost.Text = "फास्ट सेभ "
        Me.BtnFastPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnFastPost.UseVisualStyleBackColor = False
        '
        'ChkAprv
        '
        Me.ChkAprv.AutoSize = True
        Me.ChkAprv.Enabled = False
        Me.ChkAprv.Location = New System.Drawing.Point(6, 72)
        Me.ChkAprv.Name = "ChkAprv"
        Me.ChkAprv.Size = New System.Drawing.Size(65, 19)
        Me.ChkAprv.TabIndex = 220
        Me.ChkAprv.Text = "रुजु भयो"
        Me.ChkAprv.UseVisualStyleBackColor = True
        '
        'RBRet
        '
        Me.RBRet.AutoSize = True
        Me.RBRet.Location = New System.Drawing.Point(6, 47)
        Me.RBRet.Name = "RBRet"
        Me.RBRet.Size = New System.Drawing.Size(91, 19)
        Me.RBRet.TabIndex = 212
        Me.RBRet.Text = "बचत फिर्ता गर्ने"
        Me.RBRet.UseVisualStyleBackColor = True
        '
        'RBDep
        '
        Me.RBDep.AutoSize = True
        Me.RBDep.Checked = True
        Me.RBDep.Location = New System.Drawing.Point(6, 22)
        Me.RBDep.Name = "RBDep"
        Me.RBDep.Size = New System.Drawing.Size(91, 19)
        Me.RBDep.TabIndex = 211
        Me.RBDep.TabStop = True
        Me.RBDep.Text = "बचत जम्मा गर्ने"
        Me.RBDep.UseVisualStyleBackColor = True
        '
        'ButtLodAll
        '
        Me.ButtLodAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtLodAll.BackColor = System.Drawing.Color.White
        Me.ButtLodAll.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtLodAll.FlatAppearance.BorderSize = 2
        Me.ButtLodAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtLodAll.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtLodAll.Image = CType(resources.GetObject("ButtLodAll.Image"), System.Drawing.Image)
        Me.ButtLodAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtLodAll.Location = New System.Drawing.Point(285, 26)
        Me.ButtLodAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtLodAll.Name = "ButtLodAll"
        Me.ButtLodAll.Size = New System.Drawing.Size(105, 35)
        Me.ButtLodAll.TabIndex = 208
        Me.ButtLodAll.Text = "चढाउने"
        Me.ButtLodAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtLodAll.UseVisualStyleBackColor = False
        '
        'ChkAuto
        '
        Me.ChkAuto.AutoSize = True
        Me.ChkAuto.Location = New System.Drawing.Point(297, 60)
        Me.ChkAuto.Name = "ChkAuto"
        Me.ChkAuto.Size = New System.Drawing.Size(108, 19)
        Me.ChkAuto.TabIndex = 210
        Me.ChkAuto.Text = "विल नं. स्वतः बढ्ने"
        Me.ChkAuto.UseVisualStyleBackColor = True
        '
        'TxtSMS
        '
        Me.TxtSMS.BackColor = System.Drawing.Color.White
        Me.TxtSMS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSMS.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSMS.ForeColor = System.Drawing.Color.Blue
        Me.TxtSMS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtSMS.Location = New System.Drawing.Point(315, 106)
        Me.TxtSMS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtSMS.Name = "TxtSMS"
        Me.TxtSMS.Size = New System.Drawing.Size(90, 19)
        Me.TxtSMS.TabIndex = 199
        Me.TxtSMS.Visible = False
        '
        'TxtMemID
        '
        Me.TxtMemID.BackColor = System.Drawing.Color.White
        Me.TxtMemID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMemID.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMemID.ForeColor = System.Drawing.Color.Blue
        Me.TxtMemID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMemID.Location = New System.Drawing.Point(112, 94)
        Me.TxtMemID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMemID.Name = "TxtMemID"
        Me.TxtMemID.Size = New System.Drawing.Size(96, 19)
        Me.TxtMemID.TabIndex = 197
        Me.TxtMemID.Visible = False
        '
        'TxtBillNo
        '
        Me.TxtBillNo.BackColor = System.Drawing.Color.White
        Me.TxtBillNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBillNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBillNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtBillNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtBillNo.Location = New System.Drawing.Point(342, 30)
        Me.TxtBillNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtBillNo.Name = "TxtBillNo"
        Me.TxtBillNo.Size = New System.Drawing.Size(53, 19)
        Me.TxtBillNo.TabIndex = 204
        Me.TxtBillNo.Text = "0"
        Me.TxtBillNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDrCode
        '
        Me.TxtDrCode.BackColor = System.Drawing.Color.White
        Me.TxtDrCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDrCode.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDrCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtDrCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtDrCode.Location = New System.Drawing.Point(96, 32)
        Me.TxtDrCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtDrCode.Name = "TxtDrCode"
        Me.TxtDrCode.ReadOnly = True
        Me.TxtDrCode.Size = New System.Drawing.Size(53, 19)
        Me.TxtDrCode.TabIndex = 202
        Me.TxtDrCode.Text = "80"
        Me.TxtDrCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(244, 102)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 25)
        Me.Label11.TabIndex = 207
        Me.Label11.Text = "SMS:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(15, 91)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(195, 25)
        Me.Label8.TabIndex = 205
        Me.Label8.Text = "सदस्यता खा.नं."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(297, 26)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 25)
        Me.Label7.TabIndex = 203
        Me.Label7.Text = "बिल नं."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(15, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 25)
        Me.Label1.TabIndex = 201
        Me.Label1.Text = "कोन्ट्रा कोडः"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMobNo
        '
        Me.TxtMobNo.BackColor = System.Drawing.Color.White
        Me.TxtMobNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMobNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMobNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtMobNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMobNo.Location = New System.Drawing.Point(311, 170)
        Me.TxtMobNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMobNo.Name = "TxtMobNo"
        Me.TxtMobNo.Size = New System.Drawing.Size(90, 19)
        Me.TxtMobNo.TabIndex = 198
        Me.TxtMobNo.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(240, 166)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(165, 25)
        Me.Label10.TabIndex = 206
        Me.Label10.Text = "मोवाईल नं."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Visible = False
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(747, 561)
        Me.BimGrid.TabIndex = 122
        Me.BimGrid.Tag = "CollList"
        Me.BimGrid.UncheckedImage = Nothing
        '
        'FrmDepColl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmDepColl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "संकलन फर्म"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GrpBox.ResumeLayout(False)
        Me.GrpBox.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
