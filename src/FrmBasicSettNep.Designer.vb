Partial Class FrmBasicSettNep
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBasicSettNep))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CmbLang = New System.Windows.Forms.ComboBox()
        Me.CmbRegdAct = New System.Windows.Forms.ComboBox()
        Me.lblPictLoct = New System.Windows.Forms.Label()
        Me.lblDBinfo = New System.Windows.Forms.Label()
        Me.txtEngName = New System.Windows.Forms.TextBox()
        Me.txtEngAdd = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TxtLicDate = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtFstDate = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtnCompany = New System.Windows.Forms.Button()
        Me.TxtChkNo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPhone = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtRegd = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtPan = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtUrl = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtFax = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCName = New System.Windows.Forms.TextBox()
        Me.TxtCAdd = New System.Windows.Forms.TextBox()
        Me.TxtEstd = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.BtnAutoCode = New System.Windows.Forms.Button()
        Me.GrdBasSett = New FlexCell.Grid()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LstCollTo = New System.Windows.Forms.ListBox()
        Me.LstCollFrom = New System.Windows.Forms.ListBox()
        Me.BtnTrnsColl = New System.Windows.Forms.Button()
        Me.CmbCollTo = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CmbCollFrom = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GridJati = New FlexCell.Grid()
        Me.BtnJatiAdd = New System.Windows.Forms.Button()
        Me.TxtJatiCode = New System.Windows.Forms.TextBox()
        Me.TxtJatJati = New System.Windows.Forms.TextBox()
        Me.BtnJatiUpdate = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ChkMinBal = New System.Windows.Forms.CheckBox()
        Me.ChkIntRate = New System.Windows.Forms.CheckBox()
        Me.TxtMinBal = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbBase = New System.Windows.Forms.ComboBox()
        Me.lblJanakari = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lstDefInt = New System.Windows.Forms.ListBox()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BtnUpdInt = New System.Windows.Forms.Button()
        Me.TxtDefInt = New System.Windows.Forms.TextBox()
        Me.LabNewRate = New System.Windows.Forms.Label()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CmbGroupz = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnUpdate = New System.Windows.Forms.Button()
        Me.LstAcType = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PnlUpdate = New System.Windows.Forms.Panel()
        Me.ChkUpdMembAcc = New System.Windows.Forms.CheckBox()
        Me.TxtNewIDNO = New System.Windows.Forms.TextBox()
        Me.TxtNName = New System.Windows.Forms.TextBox()
        Me.TxtNAName = New System.Windows.Forms.TextBox()
        Me.TxtNewCIDno = New System.Windows.Forms.TextBox()
        Me.BtnUpdAC = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtRecMidNo = New System.Windows.Forms.TextBox()
        Me.TxtXMname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtRecACno = New System.Windows.Forms.TextBox()
        Me.TxtXname = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CmbAcType2 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CmbGrp2 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ImLst = New System.Windows.Forms.ImageList(Me.components)
        Me.lblInfoz = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PnlUpdate.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(859, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(125, 561)
        Me.Panel1.TabIndex = 100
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
        Me.ButtExit.Location = New System.Drawing.Point(12, 513)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 46
        Me.ButtExit.Text = "बन्द गर्ने"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImLst
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(859, 531)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.CmbLang)
        Me.TabPage5.Controls.Add(Me.CmbRegdAct)
        Me.TabPage5.Controls.Add(Me.lblPictLoct)
        Me.TabPage5.Controls.Add(Me.lblDBinfo)
        Me.TabPage5.Controls.Add(Me.txtEngName)
        Me.TabPage5.Controls.Add(Me.txtEngAdd)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.TxtLicDate)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Controls.Add(Me.TxtFstDate)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.BtnCompany)
        Me.TabPage5.Controls.Add(Me.TxtChkNo)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.TxtPhone)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Controls.Add(Me.TxtRegd)
        Me.TabPage5.Controls.Add(Me.Label6)
        Me.TabPage5.Controls.Add(Me.TxtPan)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.TxtEmail)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.TxtUrl)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.TxtFax)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.TxtCName)
        Me.TabPage5.Controls.Add(Me.TxtCAdd)
        Me.TabPage5.Controls.Add(Me.TxtEstd)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage5.ImageIndex = 0
        Me.TabPage5.Location = New System.Drawing.Point(4, 31)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(851, 496)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "संस्थाको विवरण"
        '
        'CmbLang
        '
        Me.CmbLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbLang.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbLang.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbLang.ForeColor = System.Drawing.Color.Blue
        Me.CmbLang.FormattingEnabled = True
        Me.CmbLang.Items.AddRange(New Object() {"Soldavo to English", "Unicode to English"})
        Me.CmbLang.Location = New System.Drawing.Point(579, 310)
        Me.CmbLang.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbLang.Name = "CmbLang"
        Me.CmbLang.Size = New System.Drawing.Size(153, 23)
        Me.CmbLang.TabIndex = 187
        '
        'CmbRegdAct
        '
        Me.CmbRegdAct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRegdAct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbRegdAct.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRegdAct.ForeColor = System.Drawing.Color.Blue
        Me.CmbRegdAct.FormattingEnabled = True
        Me.CmbRegdAct.Items.AddRange(New Object() {"२०४८", "२०७४"})
        Me.CmbRegdAct.Location = New System.Drawing.Point(244, 311)
        Me.CmbRegdAct.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbRegdAct.Name = "CmbRegdAct"
        Me.CmbRegdAct.Size = New System.Drawing.Size(106, 26)
        Me.CmbRegdAct.TabIndex = 186
        '
        'lblPictLoct
        '
        Me.lblPictLoct.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPictLoct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPictLoct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPictLoct.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPictLoct.ForeColor = System.Drawing.Color.Maroon
        Me.lblPictLoct.Location = New System.Drawing.Point(395, 308)
        Me.lblPictLoct.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblPictLoct.Name = "lblPictLoct"
        Me.lblPictLoct.Size = New System.Drawing.Size(337, 29)
        Me.lblPictLoct.TabIndex = 170
        Me.lblPictLoct.Text = "English नाम रुपान्तर गर्ने आधारः"
        Me.lblPictLoct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPictLoct.Visible = False
        '
        'lblDBinfo
        '
        Me.lblDBinfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDBinfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDBinfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDBinfo.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBinfo.ForeColor = System.Drawing.Color.Maroon
        Me.lblDBinfo.Location = New System.Drawing.Point(17, 311)
        Me.lblDBinfo.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblDBinfo.Name = "lblDBinfo"
        Me.lblDBinfo.Size = New System.Drawing.Size(337, 29)
        Me.lblDBinfo.TabIndex = 168
        Me.lblDBinfo.Text = "यस संस्था स्थापना भएको आधार कानूनः"
        Me.lblDBinfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDBinfo.Visible = False
        '
        'txtEngName
        '
        Me.txtEngName.BackColor = System.Drawing.Color.White
        Me.txtEngName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEngName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngName.ForeColor = System.Drawing.Color.Blue
        Me.txtEngName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtEngName.Location = New System.Drawing.Point(143, 90)
        Me.txtEngName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEngName.Name = "txtEngName"
        Me.txtEngName.Size = New System.Drawing.Size(584, 19)
        Me.txtEngName.TabIndex = 2
        '
        'txtEngAdd
        '
        Me.txtEngAdd.BackColor = System.Drawing.Color.White
        Me.txtEngAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEngAdd.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngAdd.ForeColor = System.Drawing.Color.Blue
        Me.txtEngAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtEngAdd.Location = New System.Drawing.Point(143, 120)
        Me.txtEngAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEngAdd.Name = "txtEngAdd"
        Me.txtEngAdd.Size = New System.Drawing.Size(584, 19)
        Me.txtEngAdd.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(17, 88)
        Me.Label35.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(715, 23)
        Me.Label35.TabIndex = 164
        Me.Label35.Text = "English Name:-"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(17, 118)
        Me.Label37.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(715, 23)
        Me.Label37.TabIndex = 166
        Me.Label37.Text = "Address:-"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtLicDate
        '
        Me.TxtLicDate.BackColor = System.Drawing.Color.White
        Me.TxtLicDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLicDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLicDate.ForeColor = System.Drawing.Color.Blue
        Me.TxtLicDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtLicDate.Location = New System.Drawing.Point(616, 274)
        Me.TxtLicDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtLicDate.Name = "TxtLicDate"
        Me.TxtLicDate.Size = New System.Drawing.Size(112, 19)
        Me.TxtLicDate.TabIndex = 13
        Me.TxtLicDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(395, 272)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(337, 23)
        Me.Label11.TabIndex = 162
        Me.Label11.Text = "सफ्टवयर विधिवत दर्ता भएको मितिः"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFstDate
        '
        Me.TxtFstDate.BackColor = System.Drawing.Color.White
        Me.TxtFstDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFstDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFstDate.ForeColor = System.Drawing.Color.Blue
        Me.TxtFstDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtFstDate.Location = New System.Drawing.Point(244, 276)
        Me.TxtFstDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtFstDate.Name = "TxtFstDate"
        Me.TxtFstDate.Size = New System.Drawing.Size(106, 19)
        Me.TxtFstDate.TabIndex = 12
        Me.TxtFstDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(17, 274)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(337, 23)
        Me.Label10.TabIndex = 160
        Me.Label10.Text = "सफ्टवयरमा कारोवार शुरु भएको मितिः"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCompany
        '
        Me.BtnCompany.BackColor = System.Drawing.Color.White
        Me.BtnCompany.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnCompany.FlatAppearance.BorderSize = 2
        Me.BtnCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCompany.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCompany.Image = CType(resources.GetObject("BtnCompany.Image"), System.Drawing.Image)
        Me.BtnCompany.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCompany.Location = New System.Drawing.Point(17, 419)
        Me.BtnCompany.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnCompany.Name = "BtnCompany"
        Me.BtnCompany.Size = New System.Drawing.Size(105, 35)
        Me.BtnCompany.TabIndex = 16
        Me.BtnCompany.Text = "सच्याउने"
        Me.BtnCompany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnCompany.UseVisualStyleBackColor = False
        '
        'TxtChkNo
        '
        Me.TxtChkNo.BackColor = System.Drawing.Color.White
        Me.TxtChkNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtChkNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtChkNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtChkNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtChkNo.Location = New System.Drawing.Point(145, 245)
        Me.TxtChkNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtChkNo.Name = "TxtChkNo"
        Me.TxtChkNo.Size = New System.Drawing.Size(205, 19)
        Me.TxtChkNo.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(17, 243)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(337, 23)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "चेकबुक संख्याः"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPhone
        '
        Me.TxtPhone.BackColor = System.Drawing.Color.White
        Me.TxtPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPhone.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPhone.ForeColor = System.Drawing.Color.Blue
        Me.TxtPhone.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPhone.Location = New System.Drawing.Point(518, 184)
        Me.TxtPhone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPhone.Name = "TxtPhone"
        Me.TxtPhone.Size = New System.Drawing.Size(210, 19)
        Me.TxtPhone.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(395, 182)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(337, 23)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "फोन नम्वरः"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRegd
        '
        Me.TxtRegd.BackColor = System.Drawing.Color.White
        Me.TxtRegd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRegd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRegd.ForeColor = System.Drawing.Color.Blue
        Me.TxtRegd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtRegd.Location = New System.Drawing.Point(518, 154)
        Me.TxtRegd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtRegd.Name = "TxtRegd"
        Me.TxtRegd.Size = New System.Drawing.Size(210, 19)
        Me.TxtRegd.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(395, 152)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(337, 23)
        Me.Label6.TabIndex = 151
        Me.Label6.Text = "संस्था दर्ता नं."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPan
        '
        Me.TxtPan.BackColor = System.Drawing.Color.White
        Me.TxtPan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPan.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPan.ForeColor = System.Drawing.Color.Blue
        Me.TxtPan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPan.Location = New System.Drawing.Point(145, 184)
        Me.TxtPan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPan.Name = "TxtPan"
        Me.TxtPan.Size = New System.Drawing.Size(205, 19)
        Me.TxtPan.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(17, 182)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(337, 23)
        Me.Label4.TabIndex = 147
        Me.Label4.Text = "स्थायी लेखा नं."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtEmail
        '
        Me.TxtEmail.BackColor = System.Drawing.Color.White
        Me.TxtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEmail.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmail.ForeColor = System.Drawing.Color.Blue
        Me.TxtEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtEmail.Location = New System.Drawing.Point(518, 243)
        Me.TxtEmail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(210, 16)
        Me.TxtEmail.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(395, 241)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(337, 23)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "E-mail:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtUrl
        '
        Me.TxtUrl.BackColor = System.Drawing.Color.White
        Me.TxtUrl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUrl.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUrl.ForeColor = System.Drawing.Color.Blue
        Me.TxtUrl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtUrl.Location = New System.Drawing.Point(145, 215)
        Me.TxtUrl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtUrl.Name = "TxtUrl"
        Me.TxtUrl.Size = New System.Drawing.Size(205, 16)
        Me.TxtUrl.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(17, 213)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 23)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Website:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFax
        '
        Me.TxtFax.BackColor = System.Drawing.Color.White
        Me.TxtFax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFax.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFax.ForeColor = System.Drawing.Color.Blue
        Me.TxtFax.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtFax.Location = New System.Drawing.Point(518, 214)
        Me.TxtFax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.Size = New System.Drawing.Size(210, 19)
        Me.TxtFax.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(395, 212)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(337, 23)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "फ्याक्स नं."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCName
        '
        Me.TxtCName.BackColor = System.Drawing.Color.White
        Me.TxtCName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCName.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCName.ForeColor = System.Drawing.Color.Blue
        Me.TxtCName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCName.Location = New System.Drawing.Point(143, 27)
        Me.TxtCName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCName.Name = "TxtCName"
        Me.TxtCName.Size = New System.Drawing.Size(584, 19)
        Me.TxtCName.TabIndex = 0
        '
        'TxtCAdd
        '
        Me.TxtCAdd.BackColor = System.Drawing.Color.White
        Me.TxtCAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCAdd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCAdd.ForeColor = System.Drawing.Color.Blue
        Me.TxtCAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCAdd.Location = New System.Drawing.Point(143, 57)
        Me.TxtCAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCAdd.Name = "TxtCAdd"
        Me.TxtCAdd.Size = New System.Drawing.Size(584, 19)
        Me.TxtCAdd.TabIndex = 1
        '
        'TxtEstd
        '
        Me.TxtEstd.BackColor = System.Drawing.Color.White
        Me.TxtEstd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtEstd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEstd.ForeColor = System.Drawing.Color.Blue
        Me.TxtEstd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtEstd.Location = New System.Drawing.Point(145, 154)
        Me.TxtEstd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtEstd.Name = "TxtEstd"
        Me.TxtEstd.Size = New System.Drawing.Size(205, 19)
        Me.TxtEstd.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(17, 25)
        Me.Label16.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(715, 23)
        Me.Label16.TabIndex = 135
        Me.Label16.Text = "संस्थाको नामः"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(17, 55)
        Me.Label15.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(715, 23)
        Me.Label15.TabIndex = 137
        Me.Label15.Text = "पुरा ठेगानाः"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(17, 152)
        Me.Label19.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(337, 23)
        Me.Label19.TabIndex = 139
        Me.Label19.Text = "स्थापना मितिः"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.BtnAutoCode)
        Me.TabPage6.Controls.Add(Me.GrdBasSett)
        Me.TabPage6.ImageIndex = 4
        Me.TabPage6.Location = New System.Drawing.Point(4, 31)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(851, 496)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "स्वत कोड सेटीङ्ग"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'BtnAutoCode
        '
        Me.BtnAutoCode.BackColor = System.Drawing.Color.White
        Me.BtnAutoCode.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnAutoCode.FlatAppearance.BorderSize = 2
        Me.BtnAutoCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAutoCode.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAutoCode.Image = CType(resources.GetObject("BtnAutoCode.Image"), System.Drawing.Image)
        Me.BtnAutoCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAutoCode.Location = New System.Drawing.Point(732, 449)
        Me.BtnAutoCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAutoCode.Name = "BtnAutoCode"
        Me.BtnAutoCode.Size = New System.Drawing.Size(105, 35)
        Me.BtnAutoCode.TabIndex = 203
        Me.BtnAutoCode.Text = "सच्याउने"
        Me.BtnAutoCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnAutoCode.UseVisualStyleBackColor = False
        '
        'GrdBasSett
        '
        Me.GrdBasSett.CheckedImage = Nothing
        Me.GrdBasSett.Dock = System.Windows.Forms.DockStyle.Top
        Me.GrdBasSett.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdBasSett.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdBasSett.Location = New System.Drawing.Point(0, 0)
        Me.GrdBasSett.Name = "GrdBasSett"
        Me.GrdBasSett.Size = New System.Drawing.Size(851, 442)
        Me.GrdBasSett.TabIndex = 1
        Me.GrdBasSett.UncheckedImage = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.ImageIndex = 5
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(851, 496)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "अन्य सेटीङ्ग"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LstCollTo)
        Me.GroupBox4.Controls.Add(Me.LstCollFrom)
        Me.GroupBox4.Controls.Add(Me.BtnTrnsColl)
        Me.GroupBox4.Controls.Add(Me.CmbCollTo)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.CmbCollFrom)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 326)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(446, 158)
        Me.GroupBox4.TabIndex = 176
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "संकलक परिवर्तनः"
        '
        'LstCollTo
        '
        Me.LstCollTo.FormattingEnabled = True
        Me.LstCollTo.ItemHeight = 20
        Me.LstCollTo.Location = New System.Drawing.Point(56, 120)
        Me.LstCollTo.Name = "LstCollTo"
        Me.LstCollTo.Size = New System.Drawing.Size(41, 24)
        Me.LstCollTo.TabIndex = 190
        Me.LstCollTo.Visible = False
        '
        'LstCollFrom
        '
        Me.LstCollFrom.FormattingEnabled = True
        Me.LstCollFrom.ItemHeight = 20
        Me.LstCollFrom.Location = New System.Drawing.Point(9, 120)
        Me.LstCollFrom.Name = "LstCollFrom"
        Me.LstCollFrom.Size = New System.Drawing.Size(41, 24)
        Me.LstCollFrom.TabIndex = 189
        Me.LstCollFrom.Visible = False
        '
        'BtnTrnsColl
        '
        Me.BtnTrnsColl.BackColor = System.Drawing.Color.White
        Me.BtnTrnsColl.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnTrnsColl.FlatAppearance.BorderSize = 2
        Me.BtnTrnsColl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTrnsColl.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTrnsColl.Image = CType(resources.GetObject("BtnTrnsColl.Image"), System.Drawing.Image)
        Me.BtnTrnsColl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnTrnsColl.Location = New System.Drawing.Point(327, 116)
        Me.BtnTrnsColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnTrnsColl.Name = "BtnTrnsColl"
        Me.BtnTrnsColl.Size = New System.Drawing.Size(105, 35)
        Me.BtnTrnsColl.TabIndex = 188
        Me.BtnTrnsColl.Text = "सवै सार्ने"
        Me.BtnTrnsColl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnTrnsColl.UseVisualStyleBackColor = False
        '
        'CmbCollTo
        '
        Me.CmbCollTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCollTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbCollTo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCollTo.ForeColor = System.Drawing.Color.Blue
        Me.CmbCollTo.FormattingEnabled = True
        Me.CmbCollTo.Location = New System.Drawing.Point(197, 79)
        Me.CmbCollTo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCollTo.Name = "CmbCollTo"
        Me.CmbCollTo.Size = New System.Drawing.Size(232, 26)
        Me.CmbCollTo.TabIndex = 186
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(9, 76)
        Me.Label18.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(423, 33)
        Me.Label18.TabIndex = 187
        Me.Label18.Text = "संकलकको नामः"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbCollFrom
        '
        Me.CmbCollFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCollFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbCollFrom.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCollFrom.ForeColor = System.Drawing.Color.Blue
        Me.CmbCollFrom.FormattingEnabled = True
        Me.CmbCollFrom.Location = New System.Drawing.Point(197, 39)
        Me.CmbCollFrom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCollFrom.Name = "CmbCollFrom"
        Me.CmbCollFrom.Size = New System.Drawing.Size(232, 26)
        Me.CmbCollFrom.TabIndex = 184
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(9, 36)
        Me.Label17.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(423, 33)
        Me.Label17.TabIndex = 185
        Me.Label17.Text = "संकलकको नामः"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(446, 288)
        Me.GroupBox3.TabIndex = 175
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "जातजाती सेटीङ्ग"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GridJati)
        Me.Panel2.Controls.Add(Me.BtnJatiAdd)
        Me.Panel2.Controls.Add(Me.TxtJatiCode)
        Me.Panel2.Controls.Add(Me.TxtJatJati)
        Me.Panel2.Controls.Add(Me.BtnJatiUpdate)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 26)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(440, 259)
        Me.Panel2.TabIndex = 0
        '
        'GridJati
        '
        Me.GridJati.BackColorBkg = System.Drawing.Color.White
        Me.GridJati.BackColorFixed = System.Drawing.Color.White
        Me.GridJati.CellBorderColorFixed = System.Drawing.Color.Black
        Me.GridJati.CheckedImage = Nothing
        Me.GridJati.Cols = 2
        Me.GridJati.DefaultFont = New System.Drawing.Font("Soldavo", 9.75!)
        Me.GridJati.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridJati.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridJati.GridColor = System.Drawing.Color.Black
        Me.GridJati.Location = New System.Drawing.Point(0, 0)
        Me.GridJati.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridJati.Name = "GridJati"
        Me.GridJati.Rows = 200
        Me.GridJati.Size = New System.Drawing.Size(201, 259)
        Me.GridJati.TabIndex = 171
        Me.GridJati.UncheckedImage = Nothing
        '
        'BtnJatiAdd
        '
        Me.BtnJatiAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnJatiAdd.BackColor = System.Drawing.Color.White
        Me.BtnJatiAdd.Enabled = False
        Me.BtnJatiAdd.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnJatiAdd.FlatAppearance.BorderSize = 2
        Me.BtnJatiAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJatiAdd.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnJatiAdd.Image = CType(resources.GetObject("BtnJatiAdd.Image"), System.Drawing.Image)
        Me.BtnJatiAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnJatiAdd.Location = New System.Drawing.Point(207, 101)
        Me.BtnJatiAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnJatiAdd.Name = "BtnJatiAdd"
        Me.BtnJatiAdd.Size = New System.Drawing.Size(105, 35)
        Me.BtnJatiAdd.TabIndex = 174
        Me.BtnJatiAdd.Text = "नयाँ थप्ने"
        Me.BtnJatiAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnJatiAdd.UseVisualStyleBackColor = False
        '
        'TxtJatiCode
        '
        Me.TxtJatiCode.BackColor = System.Drawing.Color.White
        Me.TxtJatiCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtJatiCode.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJatiCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtJatiCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtJatiCode.Location = New System.Drawing.Point(324, 21)
        Me.TxtJatiCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtJatiCode.Name = "TxtJatiCode"
        Me.TxtJatiCode.Size = New System.Drawing.Size(102, 19)
        Me.TxtJatiCode.TabIndex = 172
        Me.TxtJatiCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtJatJati
        '
        Me.TxtJatJati.BackColor = System.Drawing.Color.White
        Me.TxtJatJati.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtJatJati.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJatJati.ForeColor = System.Drawing.Color.Blue
        Me.TxtJatJati.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtJatJati.Location = New System.Drawing.Point(273, 58)
        Me.TxtJatJati.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtJatJati.Name = "TxtJatJati"
        Me.TxtJatJati.Size = New System.Drawing.Size(153, 19)
        Me.TxtJatJati.TabIndex = 168
        '
        'BtnJatiUpdate
        '
        Me.BtnJatiUpdate.BackColor = System.Drawing.Color.White
        Me.BtnJatiUpdate.Enabled = False
        Me.BtnJatiUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnJatiUpdate.FlatAppearance.BorderSize = 2
        Me.BtnJatiUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJatiUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnJatiUpdate.Image = CType(resources.GetObject("BtnJatiUpdate.Image"), System.Drawing.Image)
        Me.BtnJatiUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnJatiUpdate.Location = New System.Drawing.Point(324, 101)
        Me.BtnJatiUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnJatiUpdate.Name = "BtnJatiUpdate"
        Me.BtnJatiUpdate.Size = New System.Drawing.Size(105, 35)
        Me.BtnJatiUpdate.TabIndex = 170
        Me.BtnJatiUpdate.Text = "सच्याउने"
        Me.BtnJatiUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnJatiUpdate.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(207, 17)
        Me.Label12.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(222, 26)
        Me.Label12.TabIndex = 173
        Me.Label12.Text = "कोड नम्वरः"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(207, 53)
        Me.Label13.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(222, 29)
        Me.Label13.TabIndex = 169
        Me.Label13.Text = "विवरणः"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.ChkMinBal)
        Me.TabPage3.Controls.Add(Me.ChkIntRate)
        Me.TabPage3.Controls.Add(Me.TxtMinBal)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.cmbBase)
        Me.TabPage3.Controls.Add(Me.lblJanakari)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.lstDefInt)
        Me.TabPage3.Controls.Add(Me.LstAccType)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.BtnUpdInt)
        Me.TabPage3.Controls.Add(Me.TxtDefInt)
        Me.TabPage3.Controls.Add(Me.LabNewRate)
        Me.TabPage3.Controls.Add(Me.CmbAccType)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.CmbGroupz)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(851, 496)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "व्याजदर परिवर्तन"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ChkMinBal
        '
        Me.ChkMinBal.AutoSize = True
        Me.ChkMinBal.Location = New System.Drawing.Point(188, 161)
        Me.ChkMinBal.Name = "ChkMinBal"
        Me.ChkMinBal.Size = New System.Drawing.Size(191, 24)
        Me.ChkMinBal.TabIndex = 197
        Me.ChkMinBal.Text = "न्युनतम मौज्दात परिवर्तन गर्ने"
        Me.ChkMinBal.UseVisualStyleBackColor = True
        '
        'ChkIntRate
        '
        Me.ChkIntRate.AutoSize = True
        Me.ChkIntRate.Location = New System.Drawing.Point(12, 161)
        Me.ChkIntRate.Name = "ChkIntRate"
        Me.ChkIntRate.Size = New System.Drawing.Size(147, 24)
        Me.ChkIntRate.TabIndex = 196
        Me.ChkIntRate.Text = "ब्याजदर परिवर्तन गर्ने"
        Me.ChkIntRate.UseVisualStyleBackColor = True
        '
        'TxtMinBal
        '
        Me.TxtMinBal.BackColor = System.Drawing.Color.White
        Me.TxtMinBal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMinBal.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMinBal.ForeColor = System.Drawing.Color.Blue
        Me.TxtMinBal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMinBal.Location = New System.Drawing.Point(141, 117)
        Me.TxtMinBal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMinBal.Name = "TxtMinBal"
        Me.TxtMinBal.Size = New System.Drawing.Size(50, 19)
        Me.TxtMinBal.TabIndex = 195
        Me.TxtMinBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(12, 113)
        Me.Label14.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(183, 27)
        Me.Label14.TabIndex = 194
        Me.Label14.Text = "न्युनतम बचत रकमः"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbBase
        '
        Me.cmbBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBase.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBase.ForeColor = System.Drawing.Color.Blue
        Me.cmbBase.FormattingEnabled = True
        Me.cmbBase.Items.AddRange(New Object() {"सवै जनालाई एउटै दर गर्ने", "उक्त अङ्कदरले सवैमा थप गर्ने", "उक्त अङ्कदरले सवैमा घटाउने"})
        Me.cmbBase.Location = New System.Drawing.Point(385, 63)
        Me.cmbBase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBase.Name = "cmbBase"
        Me.cmbBase.Size = New System.Drawing.Size(183, 26)
        Me.cmbBase.TabIndex = 188
        '
        'lblJanakari
        '
        Me.lblJanakari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJanakari.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJanakari.ForeColor = System.Drawing.Color.Blue
        Me.lblJanakari.Location = New System.Drawing.Point(12, 334)
        Me.lblJanakari.Name = "lblJanakari"
        Me.lblJanakari.Size = New System.Drawing.Size(645, 116)
        Me.lblJanakari.TabIndex = 192
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(219, 60)
        Me.Label32.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(351, 34)
        Me.Label32.TabIndex = 189
        Me.Label32.Text = "ब्याजदर परिवर्तनको आधारः"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstDefInt
        '
        Me.lstDefInt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstDefInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstDefInt.Enabled = False
        Me.lstDefInt.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDefInt.FormattingEnabled = True
        Me.lstDefInt.ItemHeight = 15
        Me.lstDefInt.Location = New System.Drawing.Point(791, 57)
        Me.lstDefInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lstDefInt.Name = "lstDefInt"
        Me.lstDefInt.Size = New System.Drawing.Size(55, 47)
        Me.lstDefInt.TabIndex = 193
        Me.lstDefInt.UseTabStops = False
        Me.lstDefInt.Visible = False
        '
        'LstAccType
        '
        Me.LstAccType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstAccType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAccType.Enabled = False
        Me.LstAccType.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccType.FormattingEnabled = True
        Me.LstAccType.ItemHeight = 15
        Me.LstAccType.Location = New System.Drawing.Point(791, 4)
        Me.LstAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccType.Name = "LstAccType"
        Me.LstAccType.Size = New System.Drawing.Size(55, 47)
        Me.LstAccType.TabIndex = 192
        Me.LstAccType.UseTabStops = False
        Me.LstAccType.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(8, 220)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(649, 100)
        Me.Label29.TabIndex = 191
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'BtnUpdInt
        '
        Me.BtnUpdInt.BackColor = System.Drawing.Color.White
        Me.BtnUpdInt.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnUpdInt.FlatAppearance.BorderSize = 2
        Me.BtnUpdInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdInt.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdInt.Image = CType(resources.GetObject("BtnUpdInt.Image"), System.Drawing.Image)
        Me.BtnUpdInt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdInt.Location = New System.Drawing.Point(465, 150)
        Me.BtnUpdInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnUpdInt.Name = "BtnUpdInt"
        Me.BtnUpdInt.Size = New System.Drawing.Size(105, 35)
        Me.BtnUpdInt.TabIndex = 190
        Me.BtnUpdInt.Text = "सच्याउने"
        Me.BtnUpdInt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUpdInt.UseVisualStyleBackColor = False
        '
        'TxtDefInt
        '
        Me.TxtDefInt.BackColor = System.Drawing.Color.White
        Me.TxtDefInt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDefInt.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDefInt.ForeColor = System.Drawing.Color.Blue
        Me.TxtDefInt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtDefInt.Location = New System.Drawing.Point(141, 67)
        Me.TxtDefInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtDefInt.Name = "TxtDefInt"
        Me.TxtDefInt.Size = New System.Drawing.Size(50, 19)
        Me.TxtDefInt.TabIndex = 189
        Me.TxtDefInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabNewRate
        '
        Me.LabNewRate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabNewRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabNewRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabNewRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabNewRate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabNewRate.ForeColor = System.Drawing.Color.Maroon
        Me.LabNewRate.Location = New System.Drawing.Point(12, 64)
        Me.LabNewRate.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LabNewRate.Name = "LabNewRate"
        Me.LabNewRate.Size = New System.Drawing.Size(183, 27)
        Me.LabNewRate.TabIndex = 188
        Me.LabNewRate.Text = "नयाँ व्याज दरः"
        Me.LabNewRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(310, 18)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(258, 26)
        Me.CmbAccType.TabIndex = 184
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(219, 15)
        Me.Label26.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(351, 33)
        Me.Label26.TabIndex = 186
        Me.Label26.Text = "खाताको प्रकारः"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbGroupz
        '
        Me.CmbGroupz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGroupz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbGroupz.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbGroupz.ForeColor = System.Drawing.Color.Blue
        Me.CmbGroupz.FormattingEnabled = True
        Me.CmbGroupz.Items.AddRange(New Object() {"निक्षेप", "ऋण"})
        Me.CmbGroupz.Location = New System.Drawing.Point(87, 18)
        Me.CmbGroupz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbGroupz.Name = "CmbGroupz"
        Me.CmbGroupz.Size = New System.Drawing.Size(106, 26)
        Me.CmbGroupz.TabIndex = 185
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(12, 15)
        Me.Label27.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(183, 33)
        Me.Label27.TabIndex = 187
        Me.Label27.Text = "खाता समुहः"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.LstAcType)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.CmbAcType2)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.CmbGrp2)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.ImageIndex = 3
        Me.TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(851, 496)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "खाता नं. परिवर्तन"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.BtnUpdate)
        Me.GroupBox2.Location = New System.Drawing.Point(602, 101)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(238, 298)
        Me.GroupBox2.TabIndex = 205
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "खाता नम्वर सच्याउने"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(6, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(226, 206)
        Me.Label9.TabIndex = 192
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'BtnUpdate
        '
        Me.BtnUpdate.BackColor = System.Drawing.Color.White
        Me.BtnUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnUpdate.FlatAppearance.BorderSize = 2
        Me.BtnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdate.Image = CType(resources.GetObject("BtnUpdate.Image"), System.Drawing.Image)
        Me.BtnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdate.Location = New System.Drawing.Point(127, 254)
        Me.BtnUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(105, 35)
        Me.BtnUpdate.TabIndex = 3
        Me.BtnUpdate.Text = "अपडेट गर्ने"
        Me.BtnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUpdate.UseVisualStyleBackColor = False
        '
        'LstAcType
        '
        Me.LstAcType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstAcType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAcType.Enabled = False
        Me.LstAcType.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAcType.FormattingEnabled = True
        Me.LstAcType.ItemHeight = 15
        Me.LstAcType.Location = New System.Drawing.Point(503, 47)
        Me.LstAcType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAcType.Name = "LstAcType"
        Me.LstAcType.Size = New System.Drawing.Size(67, 17)
        Me.LstAcType.TabIndex = 204
        Me.LstAcType.UseTabStops = False
        Me.LstAcType.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PnlUpdate)
        Me.GroupBox1.Controls.Add(Me.TxtRecMidNo)
        Me.GroupBox1.Controls.Add(Me.TxtXMname)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtRecACno)
        Me.GroupBox1.Controls.Add(Me.TxtXname)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 299)
        Me.GroupBox1.TabIndex = 203
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "खाता नम्वर एकिकृत / परिवर्तन गर्ने"
        '
        'PnlUpdate
        '
        Me.PnlUpdate.Controls.Add(Me.ChkUpdMembAcc)
        Me.PnlUpdate.Controls.Add(Me.TxtNewIDNO)
        Me.PnlUpdate.Controls.Add(Me.TxtNName)
        Me.PnlUpdate.Controls.Add(Me.TxtNAName)
        Me.PnlUpdate.Controls.Add(Me.TxtNewCIDno)
        Me.PnlUpdate.Controls.Add(Me.BtnUpdAC)
        Me.PnlUpdate.Controls.Add(Me.Label31)
        Me.PnlUpdate.Controls.Add(Me.Label30)
        Me.PnlUpdate.Enabled = False
        Me.PnlUpdate.Location = New System.Drawing.Point(11, 127)
        Me.PnlUpdate.Name = "PnlUpdate"
        Me.PnlUpdate.Size = New System.Drawing.Size(559, 162)
        Me.PnlUpdate.TabIndex = 207
        '
        'ChkUpdMembAcc
        '
        Me.ChkUpdMembAcc.AutoSize = True
        Me.ChkUpdMembAcc.Enabled = False
        Me.ChkUpdMembAcc.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkUpdMembAcc.Location = New System.Drawing.Point(12, 125)
        Me.ChkUpdMembAcc.Name = "ChkUpdMembAcc"
        Me.ChkUpdMembAcc.Size = New System.Drawing.Size(263, 21)
        Me.ChkUpdMembAcc.TabIndex = 204
        Me.ChkUpdMembAcc.Text = "ग्राहक खाता पनि सच्याएर नयाँ नम्वर कायम गर्ने "
        Me.ChkUpdMembAcc.UseVisualStyleBackColor = True
        '
        'TxtNewIDNO
        '
        Me.TxtNewIDNO.BackColor = System.Drawing.Color.White
        Me.TxtNewIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNewIDNO.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtNewIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNewIDNO.Location = New System.Drawing.Point(181, 78)
        Me.TxtNewIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNewIDNO.Name = "TxtNewIDNO"
        Me.TxtNewIDNO.Size = New System.Drawing.Size(75, 19)
        Me.TxtNewIDNO.TabIndex = 1
        Me.TxtNewIDNO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNName
        '
        Me.TxtNName.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNName.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNName.ForeColor = System.Drawing.Color.Blue
        Me.TxtNName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNName.Location = New System.Drawing.Point(266, 17)
        Me.TxtNName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNName.Name = "TxtNName"
        Me.TxtNName.Size = New System.Drawing.Size(283, 19)
        Me.TxtNName.TabIndex = 198
        '
        'TxtNAName
        '
        Me.TxtNAName.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtNAName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNAName.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNAName.ForeColor = System.Drawing.Color.Blue
        Me.TxtNAName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNAName.Location = New System.Drawing.Point(266, 78)
        Me.TxtNAName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNAName.Name = "TxtNAName"
        Me.TxtNAName.Size = New System.Drawing.Size(283, 19)
        Me.TxtNAName.TabIndex = 203
        '
        'TxtNewCIDno
        '
        Me.TxtNewCIDno.BackColor = System.Drawing.Color.White
        Me.TxtNewCIDno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNewCIDno.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewCIDno.ForeColor = System.Drawing.Color.Blue
        Me.TxtNewCIDno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNewCIDno.Location = New System.Drawing.Point(181, 19)
        Me.TxtNewCIDno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNewCIDno.Name = "TxtNewCIDno"
        Me.TxtNewCIDno.Size = New System.Drawing.Size(75, 19)
        Me.TxtNewCIDno.TabIndex = 0
        Me.TxtNewCIDno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnUpdAC
        '
        Me.BtnUpdAC.BackColor = System.Drawing.Color.White
        Me.BtnUpdAC.Enabled = False
        Me.BtnUpdAC.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnUpdAC.FlatAppearance.BorderSize = 2
        Me.BtnUpdAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdAC.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdAC.Image = CType(resources.GetObject("BtnUpdAC.Image"), System.Drawing.Image)
        Me.BtnUpdAC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdAC.Location = New System.Drawing.Point(444, 114)
        Me.BtnUpdAC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnUpdAC.Name = "BtnUpdAC"
        Me.BtnUpdAC.Size = New System.Drawing.Size(105, 35)
        Me.BtnUpdAC.TabIndex = 2
        Me.BtnUpdAC.Text = "सच्याउने"
        Me.BtnUpdAC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUpdAC.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(12, 15)
        Me.Label31.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(248, 27)
        Me.Label31.TabIndex = 194
        Me.Label31.Text = "अव हुनुपर्ने सदस्यता नम्वरः"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(12, 74)
        Me.Label30.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(248, 27)
        Me.Label30.TabIndex = 196
        Me.Label30.Text = "अव हुनुपर्ने खाता नम्वरः"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRecMidNo
        '
        Me.TxtRecMidNo.BackColor = System.Drawing.Color.White
        Me.TxtRecMidNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRecMidNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecMidNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtRecMidNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtRecMidNo.Location = New System.Drawing.Point(180, 37)
        Me.TxtRecMidNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtRecMidNo.Name = "TxtRecMidNo"
        Me.TxtRecMidNo.Size = New System.Drawing.Size(75, 19)
        Me.TxtRecMidNo.TabIndex = 0
        Me.TxtRecMidNo.Tag = "0"
        Me.TxtRecMidNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtXMname
        '
        Me.TxtXMname.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtXMname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtXMname.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtXMname.ForeColor = System.Drawing.Color.Blue
        Me.TxtXMname.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtXMname.Location = New System.Drawing.Point(265, 37)
        Me.TxtXMname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtXMname.Name = "TxtXMname"
        Me.TxtXMname.Size = New System.Drawing.Size(283, 19)
        Me.TxtXMname.TabIndex = 204
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(11, 33)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(248, 27)
        Me.Label5.TabIndex = 205
        Me.Label5.Text = "हाल भैरहेको सदस्यता खाता नं."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRecACno
        '
        Me.TxtRecACno.BackColor = System.Drawing.Color.White
        Me.TxtRecACno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtRecACno.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecACno.ForeColor = System.Drawing.Color.Blue
        Me.TxtRecACno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtRecACno.Location = New System.Drawing.Point(180, 75)
        Me.TxtRecACno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtRecACno.Name = "TxtRecACno"
        Me.TxtRecACno.Size = New System.Drawing.Size(75, 19)
        Me.TxtRecACno.TabIndex = 1
        Me.TxtRecACno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtXname
        '
        Me.TxtXname.BackColor = System.Drawing.Color.Gainsboro
        Me.TxtXname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtXname.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtXname.ForeColor = System.Drawing.Color.Blue
        Me.TxtXname.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtXname.Location = New System.Drawing.Point(265, 75)
        Me.TxtXname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtXname.Name = "TxtXname"
        Me.TxtXname.Size = New System.Drawing.Size(283, 19)
        Me.TxtXname.TabIndex = 199
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(11, 71)
        Me.Label36.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(248, 27)
        Me.Label36.TabIndex = 200
        Me.Label36.Text = "हाल भैरहेको खाता नम्वरः"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbAcType2
        '
        Me.CmbAcType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAcType2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAcType2.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAcType2.ForeColor = System.Drawing.Color.Blue
        Me.CmbAcType2.FormattingEnabled = True
        Me.CmbAcType2.Location = New System.Drawing.Point(312, 15)
        Me.CmbAcType2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAcType2.Name = "CmbAcType2"
        Me.CmbAcType2.Size = New System.Drawing.Size(258, 26)
        Me.CmbAcType2.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(219, 12)
        Me.Label33.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(351, 33)
        Me.Label33.TabIndex = 192
        Me.Label33.Text = "खाताको प्रकारः"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbGrp2
        '
        Me.CmbGrp2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGrp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbGrp2.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbGrp2.ForeColor = System.Drawing.Color.Blue
        Me.CmbGrp2.FormattingEnabled = True
        Me.CmbGrp2.Items.AddRange(New Object() {"निक्षेप", "ऋण", "शेयर"})
        Me.CmbGrp2.Location = New System.Drawing.Point(89, 14)
        Me.CmbGrp2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbGrp2.Name = "CmbGrp2"
        Me.CmbGrp2.Size = New System.Drawing.Size(106, 26)
        Me.CmbGrp2.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(12, 12)
        Me.Label34.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(183, 33)
        Me.Label34.TabIndex = 193
        Me.Label34.Text = "खाता समुहः"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImLst
        '
        Me.ImLst.ImageStream = CType(resources.GetObject("ImLst.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImLst.TransparentColor = System.Drawing.Color.Transparent
        Me.ImLst.Images.SetKeyName(0, "_Certificate.png")
        Me.ImLst.Images.SetKeyName(1, "_Check.png")
        Me.ImLst.Images.SetKeyName(2, "_Fax.png")
        Me.ImLst.Images.SetKeyName(3, "_Journal.png")
        Me.ImLst.Images.SetKeyName(4, "_Letter3.png")
        Me.ImLst.Images.SetKeyName(5, "_User2.png")
        Me.ImLst.Images.SetKeyName(6, "_User3.png")
        Me.ImLst.Images.SetKeyName(7, "Report0.png")
        Me.ImLst.Images.SetKeyName(8, "GreenStar.png")
        Me.ImLst.Images.SetKeyName(9, "RedStar.png")
        Me.ImLst.Images.SetKeyName(10, "_OK.png")
        Me.ImLst.Images.SetKeyName(11, "_Blog.png")
        '
        'lblInfoz
        '
        Me.lblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfoz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfoz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInfoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInfoz.Font = New System.Drawing.Font("Soldavo", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoz.ForeColor = System.Drawing.Color.Maroon
        Me.lblInfoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoz.ImageIndex = 2
        Me.lblInfoz.ImageList = Me.ImLst
        Me.lblInfoz.Location = New System.Drawing.Point(0, 531)
        Me.lblInfoz.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblInfoz.Name = "lblInfoz"
        Me.lblInfoz.Size = New System.Drawing.Size(859, 30)
        Me.lblInfoz.TabIndex = 189
        Me.lblInfoz.Text = "..."
        Me.lblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmBasicSettNep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lblInfoz)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmBasicSettNep"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "आधारभुत सेटीङ्ग"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PnlUpdate.ResumeLayout(False)
        Me.PnlUpdate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
