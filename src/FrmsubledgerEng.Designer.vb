<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmsubledgerEng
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmsubledgerEng))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtLastBal = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ChkAll = New System.Windows.Forms.CheckBox()
        Me.CmbSType = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txtminbal = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtIntRate = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtDivPct = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbType = New System.Windows.Forms.ComboBox()
        Me.CmbMainLedg = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtTitle = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtSLCode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.ButtAddNew = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.BimGrid = New FlexCell.Grid()
        Me.GrpBox = New System.Windows.Forms.GroupBox()
        Me.TxtGrptext = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButtEdit = New System.Windows.Forms.Button()
        Me.ButtHide = New System.Windows.Forms.Button()
        Me.LstGrp = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.GrpBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.TxtLastBal)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.ChkAll)
        Me.Panel1.Controls.Add(Me.CmbSType)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Txtminbal)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxtIntRate)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtDivPct)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.CmbType)
        Me.Panel1.Controls.Add(Me.CmbMainLedg)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxtTitle)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtSLCode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.ButtDelete)
        Me.Panel1.Controls.Add(Me.ButtAddNew)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(638, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(346, 561)
        Me.Panel1.TabIndex = 1
        '
        'TxtLastBal
        '
        Me.TxtLastBal.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.TxtLastBal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtLastBal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtLastBal.BackColor = System.Drawing.Color.White
        Me.TxtLastBal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLastBal.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLastBal.ForeColor = System.Drawing.Color.Blue
        Me.TxtLastBal.Location = New System.Drawing.Point(218, 207)
        Me.TxtLastBal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtLastBal.Name = "TxtLastBal"
        Me.TxtLastBal.Size = New System.Drawing.Size(112, 18)
        Me.TxtLastBal.TabIndex = 165
        Me.TxtLastBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(12, 203)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(322, 24)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "Balance Amount of Last Year:-"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkAll
        '
        Me.ChkAll.AutoSize = True
        Me.ChkAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChkAll.Enabled = False
        Me.ChkAll.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAll.ForeColor = System.Drawing.Color.Maroon
        Me.ChkAll.Location = New System.Drawing.Point(11, 306)
        Me.ChkAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkAll.Name = "ChkAll"
        Me.ChkAll.Size = New System.Drawing.Size(227, 21)
        Me.ChkAll.TabIndex = 8
        Me.ChkAll.Text = "Update all records in a single click"
        Me.ChkAll.UseVisualStyleBackColor = False
        '
        'CmbSType
        '
        Me.CmbSType.BackColor = System.Drawing.Color.White
        Me.CmbSType.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSType.FormattingEnabled = True
        Me.CmbSType.Location = New System.Drawing.Point(145, 273)
        Me.CmbSType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbSType.Name = "CmbSType"
        Me.CmbSType.Size = New System.Drawing.Size(185, 25)
        Me.CmbSType.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(12, 271)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(322, 29)
        Me.Label8.TabIndex = 164
        Me.Label8.Text = "Type of Ledger:-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txtminbal
        '
        Me.Txtminbal.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.Txtminbal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Txtminbal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Txtminbal.BackColor = System.Drawing.Color.White
        Me.Txtminbal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txtminbal.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtminbal.ForeColor = System.Drawing.Color.Blue
        Me.Txtminbal.Location = New System.Drawing.Point(218, 175)
        Me.Txtminbal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txtminbal.Name = "Txtminbal"
        Me.Txtminbal.Size = New System.Drawing.Size(112, 18)
        Me.Txtminbal.TabIndex = 5
        Me.Txtminbal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(322, 24)
        Me.Label7.TabIndex = 163
        Me.Label7.Text = "Mandetory Saving Amount:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIntRate
        '
        Me.TxtIntRate.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.TxtIntRate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtIntRate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtIntRate.BackColor = System.Drawing.Color.White
        Me.TxtIntRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIntRate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIntRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtIntRate.Location = New System.Drawing.Point(218, 143)
        Me.TxtIntRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIntRate.Name = "TxtIntRate"
        Me.TxtIntRate.Size = New System.Drawing.Size(112, 18)
        Me.TxtIntRate.TabIndex = 4
        Me.TxtIntRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(12, 140)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(322, 23)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Anual Interest Rate (Default):-"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDivPct
        '
        Me.TxtDivPct.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.TxtDivPct.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtDivPct.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtDivPct.BackColor = System.Drawing.Color.White
        Me.TxtDivPct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDivPct.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDivPct.ForeColor = System.Drawing.Color.Blue
        Me.TxtDivPct.Location = New System.Drawing.Point(218, 114)
        Me.TxtDivPct.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtDivPct.Name = "TxtDivPct"
        Me.TxtDivPct.Size = New System.Drawing.Size(112, 18)
        Me.TxtDivPct.TabIndex = 3
        Me.TxtDivPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(12, 111)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(322, 23)
        Me.Label5.TabIndex = 159
        Me.Label5.Text = "Funding distribution %:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbType
        '
        Me.CmbType.BackColor = System.Drawing.Color.White
        Me.CmbType.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbType.FormattingEnabled = True
        Me.CmbType.Location = New System.Drawing.Point(145, 235)
        Me.CmbType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbType.Name = "CmbType"
        Me.CmbType.Size = New System.Drawing.Size(185, 25)
        Me.CmbType.TabIndex = 6
        '
        'CmbMainLedg
        '
        Me.CmbMainLedg.BackColor = System.Drawing.Color.White
        Me.CmbMainLedg.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMainLedg.FormattingEnabled = True
        Me.CmbMainLedg.Items.AddRange(New Object() {"खर्च खाता - २", "आम्दानी खाता - ३", "सम्पत्ती खाता - ४", "दायित्व खाता - ५"})
        Me.CmbMainLedg.Location = New System.Drawing.Point(97, 17)
        Me.CmbMainLedg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbMainLedg.Name = "CmbMainLedg"
        Me.CmbMainLedg.Size = New System.Drawing.Size(233, 25)
        Me.CmbMainLedg.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(12, 233)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(322, 30)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "Select Group:-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTitle
        '
        Me.TxtTitle.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.TxtTitle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtTitle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtTitle.BackColor = System.Drawing.Color.White
        Me.TxtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTitle.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.ForeColor = System.Drawing.Color.Blue
        Me.TxtTitle.Location = New System.Drawing.Point(97, 83)
        Me.TxtTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(233, 18)
        Me.TxtTitle.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(12, 80)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(322, 24)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "Title:-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtSLCode
        '
        Me.TxtSLCode.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.TxtSLCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtSLCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtSLCode.BackColor = System.Drawing.Color.White
        Me.TxtSLCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSLCode.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSLCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtSLCode.Location = New System.Drawing.Point(97, 53)
        Me.TxtSLCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtSLCode.Name = "TxtSLCode"
        Me.TxtSLCode.Size = New System.Drawing.Size(109, 18)
        Me.TxtSLCode.TabIndex = 1
        Me.TxtSLCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(197, 24)
        Me.Label2.TabIndex = 149
        Me.Label2.Text = "Code No.:-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(322, 29)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Ledger:-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ButtPrint.Location = New System.Drawing.Point(122, 517)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
        Me.ButtPrint.TabIndex = 13
        Me.ButtPrint.Text = "Print"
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
        Me.ButtExport.Location = New System.Drawing.Point(11, 517)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 12
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'ButtUpdate
        '
        Me.ButtUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtUpdate.BackColor = System.Drawing.Color.White
        Me.ButtUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtUpdate.FlatAppearance.BorderSize = 2
        Me.ButtUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtUpdate.Image = CType(resources.GetObject("ButtUpdate.Image"), System.Drawing.Image)
        Me.ButtUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtUpdate.Location = New System.Drawing.Point(122, 474)
        Me.ButtUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 35)
        Me.ButtUpdate.TabIndex = 10
        Me.ButtUpdate.Text = "Update"
        Me.ButtUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtUpdate.UseVisualStyleBackColor = False
        '
        'ButtDelete
        '
        Me.ButtDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDelete.BackColor = System.Drawing.Color.White
        Me.ButtDelete.Enabled = False
        Me.ButtDelete.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDelete.FlatAppearance.BorderSize = 2
        Me.ButtDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDelete.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDelete.Image = CType(resources.GetObject("ButtDelete.Image"), System.Drawing.Image)
        Me.ButtDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDelete.Location = New System.Drawing.Point(233, 474)
        Me.ButtDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(105, 35)
        Me.ButtDelete.TabIndex = 11
        Me.ButtDelete.Text = "Delete"
        Me.ButtDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDelete.UseVisualStyleBackColor = False
        '
        'ButtAddNew
        '
        Me.ButtAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtAddNew.BackColor = System.Drawing.Color.White
        Me.ButtAddNew.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtAddNew.FlatAppearance.BorderSize = 2
        Me.ButtAddNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtAddNew.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtAddNew.Image = CType(resources.GetObject("ButtAddNew.Image"), System.Drawing.Image)
        Me.ButtAddNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtAddNew.Location = New System.Drawing.Point(11, 474)
        Me.ButtAddNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtAddNew.Name = "ButtAddNew"
        Me.ButtAddNew.Size = New System.Drawing.Size(105, 35)
        Me.ButtAddNew.TabIndex = 9
        Me.ButtAddNew.Text = "Add New"
        Me.ButtAddNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtAddNew.UseVisualStyleBackColor = False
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
        Me.ButtExit.Location = New System.Drawing.Point(233, 517)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 14
        Me.ButtExit.Text = "Close"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(638, 561)
        Me.BimGrid.TabIndex = 2
        Me.BimGrid.UncheckedImage = Nothing
        '
        'GrpBox
        '
        Me.GrpBox.Controls.Add(Me.TxtGrptext)
        Me.GrpBox.Controls.Add(Me.Label9)
        Me.GrpBox.Controls.Add(Me.ButtEdit)
        Me.GrpBox.Controls.Add(Me.ButtHide)
        Me.GrpBox.Controls.Add(Me.LstGrp)
        Me.GrpBox.Location = New System.Drawing.Point(14, 18)
        Me.GrpBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpBox.Name = "GrpBox"
        Me.GrpBox.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GrpBox.Size = New System.Drawing.Size(315, 360)
        Me.GrpBox.TabIndex = 3
        Me.GrpBox.TabStop = False
        Me.GrpBox.Visible = False
        '
        'TxtGrptext
        '
        Me.TxtGrptext.AutoCompleteCustomSource.AddRange(New String() {"Nursery", "L.K.G.", "U.K.G.", "Standard 1", "Standard 2", "Standard 3", "Standard 4", "Standard 5", "Standard 6", "Standard 7", "Standard 8", "Standard 9", "Standard 10"})
        Me.TxtGrptext.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtGrptext.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtGrptext.BackColor = System.Drawing.Color.White
        Me.TxtGrptext.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGrptext.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrptext.ForeColor = System.Drawing.Color.Blue
        Me.TxtGrptext.Location = New System.Drawing.Point(83, 277)
        Me.TxtGrptext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGrptext.Name = "TxtGrptext"
        Me.TxtGrptext.Size = New System.Drawing.Size(205, 18)
        Me.TxtGrptext.TabIndex = 154
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(13, 271)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(287, 31)
        Me.Label9.TabIndex = 155
        Me.Label9.Text = "Name:-"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtEdit
        '
        Me.ButtEdit.BackColor = System.Drawing.Color.White
        Me.ButtEdit.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtEdit.FlatAppearance.BorderSize = 2
        Me.ButtEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtEdit.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtEdit.Image = CType(resources.GetObject("ButtEdit.Image"), System.Drawing.Image)
        Me.ButtEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtEdit.Location = New System.Drawing.Point(13, 315)
        Me.ButtEdit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtEdit.Name = "ButtEdit"
        Me.ButtEdit.Size = New System.Drawing.Size(105, 35)
        Me.ButtEdit.TabIndex = 22
        Me.ButtEdit.Text = "Update"
        Me.ButtEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtEdit.UseVisualStyleBackColor = False
        '
        'ButtHide
        '
        Me.ButtHide.BackColor = System.Drawing.Color.White
        Me.ButtHide.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtHide.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtHide.FlatAppearance.BorderSize = 2
        Me.ButtHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtHide.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtHide.Image = CType(resources.GetObject("ButtHide.Image"), System.Drawing.Image)
        Me.ButtHide.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtHide.Location = New System.Drawing.Point(195, 315)
        Me.ButtHide.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtHide.Name = "ButtHide"
        Me.ButtHide.Size = New System.Drawing.Size(105, 35)
        Me.ButtHide.TabIndex = 23
        Me.ButtHide.Text = "Close"
        Me.ButtHide.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtHide.UseVisualStyleBackColor = False
        '
        'LstGrp
        '
        Me.LstGrp.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstGrp.FormattingEnabled = True
        Me.LstGrp.ItemHeight = 17
        Me.LstGrp.Location = New System.Drawing.Point(14, 21)
        Me.LstGrp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstGrp.Name = "LstGrp"
        Me.LstGrp.Size = New System.Drawing.Size(286, 242)
        Me.LstGrp.TabIndex = 0
        '
        'FrmsubledgerEng
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.GrpBox)
        Me.Controls.Add(Me.BimGrid)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmsubledgerEng"
        Me.Text = "Sub-Ledger"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GrpBox.ResumeLayout(False)
        Me.GrpBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmbType As ComboBox
    Friend WithEvents CmbMainLedg As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtTitle As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtSLCode As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtPrint As Button
    Friend WithEvents ButtExport As Button
    Friend WithEvents ButtUpdate As Button
    Friend WithEvents ButtDelete As Button
    Friend WithEvents ButtAddNew As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents CmbSType As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Txtminbal As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtIntRate As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtDivPct As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents GrpBox As GroupBox
    Friend WithEvents ButtEdit As Button
    Friend WithEvents ButtHide As Button
    Friend WithEvents LstGrp As ListBox
    Friend WithEvents TxtGrptext As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ChkAll As CheckBox
    Friend WithEvents TxtLastBal As TextBox
    Friend WithEvents Label10 As Label
End Class
