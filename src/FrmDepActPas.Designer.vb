<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDepActPas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDepActPas))
        Me.TxtDayCount = New System.Windows.Forms.TextBox()
        Me.BimGrid = New FlexCell.Grid()
        Me.GrpDayCalc = New System.Windows.Forms.GroupBox()
        Me.ChkByajBonus = New System.Windows.Forms.CheckBox()
        Me.CmbOrder = New System.Windows.Forms.ComboBox()
        Me.TxtTodayDate = New System.Windows.Forms.MaskedTextBox()
        Me.LblDupto = New System.Windows.Forms.Label()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbBranch = New System.Windows.Forms.ComboBox()
        Me.lblBranch = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmbDepWdw = New System.Windows.Forms.ComboBox()
        Me.BtnShow = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbRegIrreg = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnYouTube = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnHlpBook = New System.Windows.Forms.Button()
        Me.CmbAcStat = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LstAccGroup = New System.Windows.Forms.ComboBox()
        Me.LblAccType = New System.Windows.Forms.Label()
        Me.BtnMore = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblInfoz = New System.Windows.Forms.Label()
        Me.GrpDayCalc.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtDayCount
        '
        Me.TxtDayCount.BackColor = System.Drawing.Color.White
        Me.TxtDayCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDayCount.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDayCount.ForeColor = System.Drawing.Color.Blue
        Me.TxtDayCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtDayCount.Location = New System.Drawing.Point(173, 109)
        Me.TxtDayCount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtDayCount.Name = "TxtDayCount"
        Me.TxtDayCount.Size = New System.Drawing.Size(95, 19)
        Me.TxtDayCount.TabIndex = 194
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.FrozenBottomRows = 1
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(858, 531)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'GrpDayCalc
        '
        Me.GrpDayCalc.Controls.Add(Me.ChkByajBonus)
        Me.GrpDayCalc.Controls.Add(Me.TxtDayCount)
        Me.GrpDayCalc.Controls.Add(Me.CmbOrder)
        Me.GrpDayCalc.Controls.Add(Me.TxtTodayDate)
        Me.GrpDayCalc.Controls.Add(Me.LblDupto)
        Me.GrpDayCalc.Controls.Add(Me.CmbAccType)
        Me.GrpDayCalc.Controls.Add(Me.Label45)
        Me.GrpDayCalc.Controls.Add(Me.Label11)
        Me.GrpDayCalc.Controls.Add(Me.Label1)
        Me.GrpDayCalc.Location = New System.Drawing.Point(256, 113)
        Me.GrpDayCalc.Name = "GrpDayCalc"
        Me.GrpDayCalc.Size = New System.Drawing.Size(472, 248)
        Me.GrpDayCalc.TabIndex = 199
        Me.GrpDayCalc.TabStop = False
        Me.GrpDayCalc.Visible = False
        '
        'ChkByajBonus
        '
        Me.ChkByajBonus.AutoSize = True
        Me.ChkByajBonus.Location = New System.Drawing.Point(36, 158)
        Me.ChkByajBonus.Name = "ChkByajBonus"
        Me.ChkByajBonus.Size = New System.Drawing.Size(191, 19)
        Me.ChkByajBonus.TabIndex = 223
        Me.ChkByajBonus.Text = "ब्याज तथा बोनस दिएको पनि देखाउने"
        Me.ChkByajBonus.UseVisualStyleBackColor = True
        '
        'CmbOrder
        '
        Me.CmbOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbOrder.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbOrder.FormattingEnabled = True
        Me.CmbOrder.Items.AddRange(New Object() {"बढ्दोक्रम", "घट्दोक्रम"})
        Me.CmbOrder.Location = New System.Drawing.Point(299, 107)
        Me.CmbOrder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbOrder.Name = "CmbOrder"
        Me.CmbOrder.Size = New System.Drawing.Size(100, 26)
        Me.CmbOrder.TabIndex = 206
        '
        'TxtTodayDate
        '
        Me.TxtTodayDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTodayDate.Location = New System.Drawing.Point(42, 106)
        Me.TxtTodayDate.Mask = "0000.00.00"
        Me.TxtTodayDate.Name = "TxtTodayDate"
        Me.TxtTodayDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtTodayDate.TabIndex = 216
        Me.TxtTodayDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblDupto
        '
        Me.LblDupto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDupto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDupto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblDupto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblDupto.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDupto.ForeColor = System.Drawing.Color.Maroon
        Me.LblDupto.Location = New System.Drawing.Point(36, 84)
        Me.LblDupto.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblDupto.Name = "LblDupto"
        Me.LblDupto.Size = New System.Drawing.Size(113, 50)
        Me.LblDupto.TabIndex = 214
        Me.LblDupto.Text = "आजको मिति:"
        Me.LblDupto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(123, 36)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(211, 26)
        Me.CmbAccType.TabIndex = 218
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(292, 84)
        Me.Label45.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 50)
        Me.Label45.TabIndex = 207
        Me.Label45.Text = "क्रम मिलाउने"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(36, 33)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(304, 33)
        Me.Label11.TabIndex = 219
        Me.Label11.Text = "निक्षेपको प्रकारः"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(164, 84)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 50)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = " दिन गणना :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbBranch
        '
        Me.cmbBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBranch.Enabled = False
        Me.cmbBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBranch.FormattingEnabled = True
        Me.cmbBranch.Location = New System.Drawing.Point(12, 173)
        Me.cmbBranch.Name = "cmbBranch"
        Me.cmbBranch.Size = New System.Drawing.Size(103, 25)
        Me.cmbBranch.TabIndex = 221
        '
        'lblBranch
        '
        Me.lblBranch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBranch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranch.ForeColor = System.Drawing.Color.Maroon
        Me.lblBranch.Location = New System.Drawing.Point(7, 152)
        Me.lblBranch.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(113, 48)
        Me.lblBranch.TabIndex = 220
        Me.lblBranch.Text = "शाखा रोज्नुहोस"
        Me.lblBranch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CmbDepWdw)
        Me.Panel1.Controls.Add(Me.BtnShow)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CmbRegIrreg)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.cmbBranch)
        Me.Panel1.Controls.Add(Me.CmbAcStat)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblBranch)
        Me.Panel1.Controls.Add(Me.LstAccGroup)
        Me.Panel1.Controls.Add(Me.LblAccType)
        Me.Panel1.Controls.Add(Me.BtnMore)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(858, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(126, 561)
        Me.Panel1.TabIndex = 191
        '
        'CmbDepWdw
        '
        Me.CmbDepWdw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDepWdw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbDepWdw.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDepWdw.FormattingEnabled = True
        Me.CmbDepWdw.Items.AddRange(New Object() {"निक्षेप जम्मा", "निक्षेप फिर्ता", "दुबै"})
        Me.CmbDepWdw.Location = New System.Drawing.Point(13, 294)
        Me.CmbDepWdw.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbDepWdw.Name = "CmbDepWdw"
        Me.CmbDepWdw.Size = New System.Drawing.Size(100, 26)
        Me.CmbDepWdw.TabIndex = 225
        '
        'BtnShow
        '
        Me.BtnShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnShow.BackColor = System.Drawing.Color.White
        Me.BtnShow.Enabled = False
        Me.BtnShow.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnShow.FlatAppearance.BorderSize = 2
        Me.BtnShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnShow.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnShow.Image = CType(resources.GetObject("BtnShow.Image"), System.Drawing.Image)
        Me.BtnShow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnShow.Location = New System.Drawing.Point(11, 346)
        Me.BtnShow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnShow.Name = "BtnShow"
        Me.BtnShow.Size = New System.Drawing.Size(105, 35)
        Me.BtnShow.TabIndex = 224
        Me.BtnShow.Text = "देखाउने"
        Me.BtnShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnShow.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(7, 271)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 51)
        Me.Label3.TabIndex = 224
        Me.Label3.Text = "जम्मा/फिर्ता आधार"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CmbRegIrreg
        '
        Me.CmbRegIrreg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRegIrreg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbRegIrreg.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRegIrreg.FormattingEnabled = True
        Me.CmbRegIrreg.Items.AddRange(New Object() {" नियमित", "अनियमित"})
        Me.CmbRegIrreg.Location = New System.Drawing.Point(14, 229)
        Me.CmbRegIrreg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbRegIrreg.Name = "CmbRegIrreg"
        Me.CmbRegIrreg.Size = New System.Drawing.Size(100, 26)
        Me.CmbRegIrreg.TabIndex = 223
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(7, 210)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 51)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "प्रतिवेदन"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.Panel3.Size = New System.Drawing.Size(126, 30)
        Me.Panel3.TabIndex = 208
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(30, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 30)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Help"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.BtnYouTube)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(96, 0)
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
        'CmbAcStat
        '
        Me.CmbAcStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAcStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAcStat.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAcStat.FormattingEnabled = True
        Me.CmbAcStat.Items.AddRange(New Object() {"सवै खाताहरु", "सक्रिय खातामात्र", "निस्क्रिय खातामात्र"})
        Me.CmbAcStat.Location = New System.Drawing.Point(13, 113)
        Me.CmbAcStat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAcStat.Name = "CmbAcStat"
        Me.CmbAcStat.Size = New System.Drawing.Size(100, 26)
        Me.CmbAcStat.TabIndex = 201
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(7, 92)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 51)
        Me.Label7.TabIndex = 202
        Me.Label7.Text = "खाताको अवस्थाः"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LstAccGroup
        '
        Me.LstAccGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LstAccGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LstAccGroup.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccGroup.FormattingEnabled = True
        Me.LstAccGroup.Location = New System.Drawing.Point(11, 56)
        Me.LstAccGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccGroup.Name = "LstAccGroup"
        Me.LstAccGroup.Size = New System.Drawing.Size(100, 26)
        Me.LstAccGroup.TabIndex = 199
        '
        'LblAccType
        '
        Me.LblAccType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblAccType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAccType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAccType.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAccType.ForeColor = System.Drawing.Color.Maroon
        Me.LblAccType.Location = New System.Drawing.Point(5, 35)
        Me.LblAccType.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblAccType.Name = "LblAccType"
        Me.LblAccType.Size = New System.Drawing.Size(113, 51)
        Me.LblAccType.TabIndex = 200
        Me.LblAccType.Text = "खाताको प्रकारः"
        Me.LblAccType.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtnMore
        '
        Me.BtnMore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMore.BackColor = System.Drawing.Color.White
        Me.BtnMore.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnMore.FlatAppearance.BorderSize = 2
        Me.BtnMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMore.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMore.Image = CType(resources.GetObject("BtnMore.Image"), System.Drawing.Image)
        Me.BtnMore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMore.Location = New System.Drawing.Point(11, 389)
        Me.BtnMore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnMore.Name = "BtnMore"
        Me.BtnMore.Size = New System.Drawing.Size(105, 35)
        Me.BtnMore.TabIndex = 198
        Me.BtnMore.Text = "थप विवरण"
        Me.BtnMore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMore.UseVisualStyleBackColor = False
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
        Me.ButtExit.Location = New System.Drawing.Point(11, 518)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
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
        Me.ButtPrint.Location = New System.Drawing.Point(11, 432)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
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
        Me.ButtExport.Location = New System.Drawing.Point(11, 475)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 113
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GrpDayCalc)
        Me.Panel2.Controls.Add(Me.BimGrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(858, 531)
        Me.Panel2.TabIndex = 193
        '
        'lblInfoz
        '
        Me.lblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfoz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfoz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInfoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInfoz.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoz.ForeColor = System.Drawing.Color.Maroon
        Me.lblInfoz.Image = CType(resources.GetObject("lblInfoz.Image"), System.Drawing.Image)
        Me.lblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoz.Location = New System.Drawing.Point(0, 531)
        Me.lblInfoz.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblInfoz.Name = "lblInfoz"
        Me.lblInfoz.Size = New System.Drawing.Size(858, 30)
        Me.lblInfoz.TabIndex = 192
        Me.lblInfoz.Text = "..."
        Me.lblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmDepActPas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblInfoz)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmDepActPas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "निक्षेपको नियमितता"
        Me.GrpDayCalc.ResumeLayout(False)
        Me.GrpDayCalc.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtDayCount As System.Windows.Forms.TextBox
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents GrpDayCalc As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BtnYouTube As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BtnHlpBook As System.Windows.Forms.Button
    Friend WithEvents CmbOrder As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents CmbAcStat As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LstAccGroup As System.Windows.Forms.ComboBox
    Friend WithEvents LblAccType As System.Windows.Forms.Label
    Friend WithEvents BtnMore As System.Windows.Forms.Button
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtPrint As System.Windows.Forms.Button
    Friend WithEvents ButtExport As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblInfoz As System.Windows.Forms.Label
    Friend WithEvents CmbAccType As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbBranch As System.Windows.Forms.ComboBox
    Friend WithEvents lblBranch As System.Windows.Forms.Label
    Friend WithEvents TxtTodayDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LblDupto As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmbRegIrreg As System.Windows.Forms.ComboBox
    Friend WithEvents BtnShow As System.Windows.Forms.Button
    Friend WithEvents CmbDepWdw As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChkByajBonus As System.Windows.Forms.CheckBox

End Class
