<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNewSavingEng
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNewSavingEng))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtAddNew = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.ButtSearch = New System.Windows.Forms.Button()
        Me.ButtList = New System.Windows.Forms.Button()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.TxtMembIDNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtIntRate = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabDeposit = New System.Windows.Forms.TabControl()
        Me.TabMore = New System.Windows.Forms.TabPage()
        Me.LblInfoz = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CmbSMS = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Txtminbal = New System.Windows.Forms.TextBox()
        Me.TxtCommit = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtPasDate = New System.Windows.Forms.MaskedTextBox()
        Me.CmbAccStat = New System.Windows.Forms.ComboBox()
        Me.TxtRetDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtAccDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtNomName = New System.Windows.Forms.TextBox()
        Me.TxtGname = New System.Windows.Forms.TextBox()
        Me.TxtNomRel = New System.Windows.Forms.TextBox()
        Me.TxtGrel = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbColl = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmbNomini = New System.Windows.Forms.ComboBox()
        Me.TxtNomMID = New System.Windows.Forms.TextBox()
        Me.TxtNomGrp = New System.Windows.Forms.TextBox()
        Me.TxtNomID = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabSaving = New System.Windows.Forms.TabPage()
        Me.BimGrid = New FlexCell.Grid()
        Me.LstAccType = New System.Windows.Forms.ListBox()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MemPhoto = New System.Windows.Forms.PictureBox()
        Me.MemSign = New System.Windows.Forms.PictureBox()
        Me.LstDetail = New System.Windows.Forms.ListBox()
        Me.LstColl = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.TabDeposit.SuspendLayout()
        Me.TabMore.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabSaving.SuspendLayout()
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtAddNew)
        Me.Panel1.Controls.Add(Me.ButtDelete)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.ButtSearch)
        Me.Panel1.Controls.Add(Me.ButtList)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(854, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(130, 561)
        Me.Panel1.TabIndex = 95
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
        Me.ButtPrint.Location = New System.Drawing.Point(13, 427)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
        Me.ButtPrint.TabIndex = 28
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
        Me.ButtExport.Location = New System.Drawing.Point(13, 472)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 29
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
        Me.ButtExit.Location = New System.Drawing.Point(13, 516)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 30
        Me.ButtExit.Text = "Close"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ButtAddNew
        '
        Me.ButtAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtAddNew.BackColor = System.Drawing.Color.White
        Me.ButtAddNew.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtAddNew.FlatAppearance.BorderSize = 2
        Me.ButtAddNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtAddNew.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtAddNew.Image = CType(resources.GetObject("ButtAddNew.Image"), System.Drawing.Image)
        Me.ButtAddNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtAddNew.Location = New System.Drawing.Point(13, 53)
        Me.ButtAddNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtAddNew.Name = "ButtAddNew"
        Me.ButtAddNew.Size = New System.Drawing.Size(105, 35)
        Me.ButtAddNew.TabIndex = 24
        Me.ButtAddNew.Text = "Add New"
        Me.ButtAddNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtAddNew.UseVisualStyleBackColor = False
        '
        'ButtDelete
        '
        Me.ButtDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDelete.BackColor = System.Drawing.Color.White
        Me.ButtDelete.Enabled = False
        Me.ButtDelete.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDelete.FlatAppearance.BorderSize = 2
        Me.ButtDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDelete.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDelete.Image = CType(resources.GetObject("ButtDelete.Image"), System.Drawing.Image)
        Me.ButtDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDelete.Location = New System.Drawing.Point(13, 139)
        Me.ButtDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(105, 35)
        Me.ButtDelete.TabIndex = 26
        Me.ButtDelete.Text = "Delete"
        Me.ButtDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDelete.UseVisualStyleBackColor = False
        '
        'ButtUpdate
        '
        Me.ButtUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtUpdate.BackColor = System.Drawing.Color.White
        Me.ButtUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtUpdate.FlatAppearance.BorderSize = 2
        Me.ButtUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtUpdate.Image = CType(resources.GetObject("ButtUpdate.Image"), System.Drawing.Image)
        Me.ButtUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtUpdate.Location = New System.Drawing.Point(13, 96)
        Me.ButtUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 35)
        Me.ButtUpdate.TabIndex = 25
        Me.ButtUpdate.Text = "Update"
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
        Me.ButtSearch.Location = New System.Drawing.Point(13, 10)
        Me.ButtSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtSearch.Name = "ButtSearch"
        Me.ButtSearch.Size = New System.Drawing.Size(105, 35)
        Me.ButtSearch.TabIndex = 23
        Me.ButtSearch.Text = "Find"
        Me.ButtSearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtSearch.UseVisualStyleBackColor = False
        '
        'ButtList
        '
        Me.ButtList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtList.BackColor = System.Drawing.Color.White
        Me.ButtList.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtList.FlatAppearance.BorderSize = 2
        Me.ButtList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtList.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtList.Image = CType(resources.GetObject("ButtList.Image"), System.Drawing.Image)
        Me.ButtList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtList.Location = New System.Drawing.Point(13, 383)
        Me.ButtList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtList.Name = "ButtList"
        Me.ButtList.Size = New System.Drawing.Size(105, 35)
        Me.ButtList.TabIndex = 27
        Me.ButtList.Text = "Name List"
        Me.ButtList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtList.UseVisualStyleBackColor = False
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(104, 20)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(270, 25)
        Me.CmbAccType.TabIndex = 0
        '
        'TxtMembIDNo
        '
        Me.TxtMembIDNo.BackColor = System.Drawing.Color.White
        Me.TxtMembIDNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMembIDNo.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMembIDNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtMembIDNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMembIDNo.Location = New System.Drawing.Point(104, 61)
        Me.TxtMembIDNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMembIDNo.Name = "TxtMembIDNo"
        Me.TxtMembIDNo.Size = New System.Drawing.Size(122, 18)
        Me.TxtMembIDNo.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 16)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(367, 35)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "A/C Type:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIntRate
        '
        Me.TxtIntRate.BackColor = System.Drawing.Color.White
        Me.TxtIntRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIntRate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIntRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtIntRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIntRate.Location = New System.Drawing.Point(133, 95)
        Me.TxtIntRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIntRate.MaxLength = 5
        Me.TxtIntRate.Name = "TxtIntRate"
        Me.TxtIntRate.Size = New System.Drawing.Size(102, 18)
        Me.TxtIntRate.TabIndex = 16
        Me.TxtIntRate.Text = "0"
        Me.TxtIntRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 59)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 24)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Cust. A/C No."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(14, 92)
        Me.Label13.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(225, 25)
        Me.Label13.TabIndex = 104
        Me.Label13.Text = "Interest Rate %:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabDeposit
        '
        Me.TabDeposit.Controls.Add(Me.TabMore)
        Me.TabDeposit.Controls.Add(Me.TabSaving)
        Me.TabDeposit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabDeposit.Font = New System.Drawing.Font("Nirmala UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabDeposit.Location = New System.Drawing.Point(0, 122)
        Me.TabDeposit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabDeposit.Name = "TabDeposit"
        Me.TabDeposit.SelectedIndex = 0
        Me.TabDeposit.Size = New System.Drawing.Size(854, 439)
        Me.TabDeposit.TabIndex = 31
        '
        'TabMore
        '
        Me.TabMore.BackColor = System.Drawing.Color.White
        Me.TabMore.Controls.Add(Me.LblInfoz)
        Me.TabMore.Controls.Add(Me.GroupBox5)
        Me.TabMore.Controls.Add(Me.GroupBox4)
        Me.TabMore.Controls.Add(Me.GroupBox3)
        Me.TabMore.Controls.Add(Me.GroupBox2)
        Me.TabMore.Controls.Add(Me.GroupBox1)
        Me.TabMore.Location = New System.Drawing.Point(4, 29)
        Me.TabMore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabMore.Name = "TabMore"
        Me.TabMore.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabMore.Size = New System.Drawing.Size(846, 406)
        Me.TabMore.TabIndex = 1
        Me.TabMore.Text = "More Information"
        '
        'LblInfoz
        '
        Me.LblInfoz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblInfoz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblInfoz.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfoz.Location = New System.Drawing.Point(3, 375)
        Me.LblInfoz.Name = "LblInfoz"
        Me.LblInfoz.Size = New System.Drawing.Size(840, 27)
        Me.LblInfoz.TabIndex = 151
        Me.LblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.CmbSMS)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(609, 221)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(223, 146)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Other Information"
        '
        'CmbSMS
        '
        Me.CmbSMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbSMS.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSMS.ForeColor = System.Drawing.Color.Blue
        Me.CmbSMS.FormattingEnabled = True
        Me.CmbSMS.Items.AddRange(New Object() {"नलिएको", "लिएको"})
        Me.CmbSMS.Location = New System.Drawing.Point(111, 33)
        Me.CmbSMS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbSMS.Name = "CmbSMS"
        Me.CmbSMS.Size = New System.Drawing.Size(103, 25)
        Me.CmbSMS.TabIndex = 22
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(15, 30)
        Me.Label20.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(202, 32)
        Me.Label20.TabIndex = 148
        Me.Label20.Text = "SMS service:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.TxtIntRate)
        Me.GroupBox4.Controls.Add(Me.Txtminbal)
        Me.GroupBox4.Controls.Add(Me.TxtCommit)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(9, 220)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(246, 146)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Minimum balance/Inteerst Rate"
        '
        'Txtminbal
        '
        Me.Txtminbal.BackColor = System.Drawing.Color.White
        Me.Txtminbal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txtminbal.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtminbal.ForeColor = System.Drawing.Color.Blue
        Me.Txtminbal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Txtminbal.Location = New System.Drawing.Point(133, 36)
        Me.Txtminbal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txtminbal.Name = "Txtminbal"
        Me.Txtminbal.Size = New System.Drawing.Size(102, 18)
        Me.Txtminbal.TabIndex = 14
        Me.Txtminbal.Text = "0"
        Me.Txtminbal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCommit
        '
        Me.TxtCommit.BackColor = System.Drawing.Color.White
        Me.TxtCommit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCommit.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCommit.ForeColor = System.Drawing.Color.Blue
        Me.TxtCommit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCommit.Location = New System.Drawing.Point(133, 64)
        Me.TxtCommit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCommit.Name = "TxtCommit"
        Me.TxtCommit.Size = New System.Drawing.Size(102, 18)
        Me.TxtCommit.TabIndex = 15
        Me.TxtCommit.Text = "0"
        Me.TxtCommit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(14, 32)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(225, 25)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "Minimum Balance:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(14, 61)
        Me.Label18.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(225, 25)
        Me.Label18.TabIndex = 141
        Me.Label18.Text = "Commited Saving:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.TxtPasDate)
        Me.GroupBox3.Controls.Add(Me.CmbAccStat)
        Me.GroupBox3.Controls.Add(Me.TxtRetDate)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TxtAccDate)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 24)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(246, 182)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Various Dates:"
        '
        'TxtPasDate
        '
        Me.TxtPasDate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPasDate.Location = New System.Drawing.Point(125, 142)
        Me.TxtPasDate.Mask = "0000.00.00"
        Me.TxtPasDate.Name = "TxtPasDate"
        Me.TxtPasDate.Size = New System.Drawing.Size(107, 25)
        Me.TxtPasDate.TabIndex = 150
        Me.TxtPasDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmbAccStat
        '
        Me.CmbAccStat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccStat.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccStat.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccStat.FormattingEnabled = True
        Me.CmbAccStat.Items.AddRange(New Object() {"सक्रिय", "निस्क्रिय"})
        Me.CmbAccStat.Location = New System.Drawing.Point(131, 106)
        Me.CmbAccStat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccStat.Name = "CmbAccStat"
        Me.CmbAccStat.Size = New System.Drawing.Size(102, 25)
        Me.CmbAccStat.TabIndex = 500
        '
        'TxtRetDate
        '
        Me.TxtRetDate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRetDate.Location = New System.Drawing.Point(128, 66)
        Me.TxtRetDate.Mask = "0000.00.00"
        Me.TxtRetDate.Name = "TxtRetDate"
        Me.TxtRetDate.Size = New System.Drawing.Size(107, 25)
        Me.TxtRetDate.TabIndex = 6
        Me.TxtRetDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(14, 103)
        Me.Label14.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(223, 29)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "A/C Status:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAccDate
        '
        Me.TxtAccDate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAccDate.Location = New System.Drawing.Point(127, 30)
        Me.TxtAccDate.Mask = "0000.00.00"
        Me.TxtAccDate.Name = "TxtAccDate"
        Me.TxtAccDate.Size = New System.Drawing.Size(107, 25)
        Me.TxtAccDate.TabIndex = 5
        Me.TxtAccDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(15, 27)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(222, 32)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "A/C Open Date:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(13, 140)
        Me.Label12.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(222, 32)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "Passive Date:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(15, 64)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(223, 32)
        Me.Label10.TabIndex = 121
        Me.Label10.Text = "payback Date:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.TxtNomName)
        Me.GroupBox2.Controls.Add(Me.TxtGname)
        Me.GroupBox2.Controls.Add(Me.TxtNomRel)
        Me.GroupBox2.Controls.Add(Me.TxtGrel)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CmbColl)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(275, 33)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(557, 134)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Collectors and Nominee information:"
        '
        'TxtNomName
        '
        Me.TxtNomName.BackColor = System.Drawing.Color.White
        Me.TxtNomName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNomName.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomName.ForeColor = System.Drawing.Color.Blue
        Me.TxtNomName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNomName.Location = New System.Drawing.Point(105, 71)
        Me.TxtNomName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNomName.Name = "TxtNomName"
        Me.TxtNomName.Size = New System.Drawing.Size(240, 18)
        Me.TxtNomName.TabIndex = 9
        Me.TxtNomName.Text = "-"
        '
        'TxtGname
        '
        Me.TxtGname.BackColor = System.Drawing.Color.White
        Me.TxtGname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGname.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGname.ForeColor = System.Drawing.Color.Blue
        Me.TxtGname.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtGname.Location = New System.Drawing.Point(105, 100)
        Me.TxtGname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGname.Name = "TxtGname"
        Me.TxtGname.Size = New System.Drawing.Size(240, 18)
        Me.TxtGname.TabIndex = 11
        Me.TxtGname.Text = "-"
        '
        'TxtNomRel
        '
        Me.TxtNomRel.BackColor = System.Drawing.Color.White
        Me.TxtNomRel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNomRel.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomRel.ForeColor = System.Drawing.Color.Blue
        Me.TxtNomRel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNomRel.Location = New System.Drawing.Point(445, 71)
        Me.TxtNomRel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNomRel.Name = "TxtNomRel"
        Me.TxtNomRel.Size = New System.Drawing.Size(103, 18)
        Me.TxtNomRel.TabIndex = 10
        Me.TxtNomRel.Text = "-"
        '
        'TxtGrel
        '
        Me.TxtGrel.BackColor = System.Drawing.Color.White
        Me.TxtGrel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGrel.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrel.ForeColor = System.Drawing.Color.Blue
        Me.TxtGrel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtGrel.Location = New System.Drawing.Point(445, 99)
        Me.TxtGrel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtGrel.Name = "TxtGrel"
        Me.TxtGrel.Size = New System.Drawing.Size(103, 18)
        Me.TxtGrel.TabIndex = 12
        Me.TxtGrel.Text = "-"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(14, 68)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(334, 24)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "Nominee:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbColl
        '
        Me.CmbColl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbColl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbColl.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbColl.ForeColor = System.Drawing.Color.Blue
        Me.CmbColl.FormattingEnabled = True
        Me.CmbColl.Location = New System.Drawing.Point(105, 34)
        Me.CmbColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbColl.Name = "CmbColl"
        Me.CmbColl.Size = New System.Drawing.Size(240, 25)
        Me.CmbColl.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(14, 97)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(334, 24)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Guardian:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(14, 31)
        Me.Label17.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(334, 31)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Collector:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(360, 68)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(191, 24)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Relation:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(360, 96)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(191, 24)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "Relation:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.CmbNomini)
        Me.GroupBox1.Controls.Add(Me.TxtNomMID)
        Me.GroupBox1.Controls.Add(Me.TxtNomGrp)
        Me.GroupBox1.Controls.Add(Me.TxtNomID)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(275, 220)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(308, 146)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Interest Nominee Account information"
        '
        'CmbNomini
        '
        Me.CmbNomini.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNomini.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbNomini.ForeColor = System.Drawing.Color.Blue
        Me.CmbNomini.FormattingEnabled = True
        Me.CmbNomini.Location = New System.Drawing.Point(14, 26)
        Me.CmbNomini.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbNomini.Name = "CmbNomini"
        Me.CmbNomini.Size = New System.Drawing.Size(271, 25)
        Me.CmbNomini.TabIndex = 18
        '
        'TxtNomMID
        '
        Me.TxtNomMID.BackColor = System.Drawing.Color.White
        Me.TxtNomMID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNomMID.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomMID.ForeColor = System.Drawing.Color.Blue
        Me.TxtNomMID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNomMID.Location = New System.Drawing.Point(91, 61)
        Me.TxtNomMID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNomMID.Name = "TxtNomMID"
        Me.TxtNomMID.Size = New System.Drawing.Size(103, 18)
        Me.TxtNomMID.TabIndex = 19
        '
        'TxtNomGrp
        '
        Me.TxtNomGrp.BackColor = System.Drawing.Color.White
        Me.TxtNomGrp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNomGrp.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomGrp.ForeColor = System.Drawing.Color.Blue
        Me.TxtNomGrp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNomGrp.Location = New System.Drawing.Point(91, 88)
        Me.TxtNomGrp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNomGrp.Name = "TxtNomGrp"
        Me.TxtNomGrp.Size = New System.Drawing.Size(103, 18)
        Me.TxtNomGrp.TabIndex = 555
        '
        'TxtNomID
        '
        Me.TxtNomID.BackColor = System.Drawing.Color.White
        Me.TxtNomID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNomID.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNomID.ForeColor = System.Drawing.Color.Blue
        Me.TxtNomID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNomID.Location = New System.Drawing.Point(91, 114)
        Me.TxtNomID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNomID.Name = "TxtNomID"
        Me.TxtNomID.Size = New System.Drawing.Size(103, 18)
        Me.TxtNomID.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(14, 57)
        Me.Label16.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(183, 22)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "Cust. A/C:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(14, 85)
        Me.Label15.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(183, 22)
        Me.Label15.TabIndex = 131
        Me.Label15.Text = "Type:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(14, 113)
        Me.Label19.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(183, 22)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "A/C No."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabSaving
        '
        Me.TabSaving.Controls.Add(Me.BimGrid)
        Me.TabSaving.Location = New System.Drawing.Point(4, 29)
        Me.TabSaving.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabSaving.Name = "TabSaving"
        Me.TabSaving.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabSaving.Size = New System.Drawing.Size(846, 406)
        Me.TabSaving.TabIndex = 0
        Me.TabSaving.Text = "Report"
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
        Me.BimGrid.Size = New System.Drawing.Size(840, 398)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'LstAccType
        '
        Me.LstAccType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstAccType.Enabled = False
        Me.LstAccType.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAccType.FormattingEnabled = True
        Me.LstAccType.ItemHeight = 15
        Me.LstAccType.Location = New System.Drawing.Point(318, 59)
        Me.LstAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstAccType.Name = "LstAccType"
        Me.LstAccType.Size = New System.Drawing.Size(56, 32)
        Me.LstAccType.TabIndex = 106
        Me.LstAccType.UseTabStops = False
        Me.LstAccType.Visible = False
        '
        'TxtIDNO
        '
        Me.TxtIDNO.BackColor = System.Drawing.Color.White
        Me.TxtIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDNO.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIDNO.Location = New System.Drawing.Point(104, 92)
        Me.TxtIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(122, 18)
        Me.TxtIDNO.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 89)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "A/C No.:-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MemPhoto
        '
        Me.MemPhoto.BackColor = System.Drawing.Color.Transparent
        Me.MemPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemPhoto.ErrorImage = Nothing
        Me.MemPhoto.Location = New System.Drawing.Point(639, 16)
        Me.MemPhoto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemPhoto.Name = "MemPhoto"
        Me.MemPhoto.Size = New System.Drawing.Size(101, 124)
        Me.MemPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemPhoto.TabIndex = 138
        Me.MemPhoto.TabStop = False
        '
        'MemSign
        '
        Me.MemSign.BackColor = System.Drawing.Color.Transparent
        Me.MemSign.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MemSign.ErrorImage = Nothing
        Me.MemSign.Location = New System.Drawing.Point(747, 16)
        Me.MemSign.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemSign.Name = "MemSign"
        Me.MemSign.Size = New System.Drawing.Size(101, 124)
        Me.MemSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MemSign.TabIndex = 139
        Me.MemSign.TabStop = False
        '
        'LstDetail
        '
        Me.LstDetail.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstDetail.FormattingEnabled = True
        Me.LstDetail.ItemHeight = 17
        Me.LstDetail.Location = New System.Drawing.Point(383, 16)
        Me.LstDetail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstDetail.Name = "LstDetail"
        Me.LstDetail.Size = New System.Drawing.Size(250, 123)
        Me.LstDetail.TabIndex = 143
        '
        'LstColl
        '
        Me.LstColl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LstColl.Enabled = False
        Me.LstColl.Font = New System.Drawing.Font("Nirmala UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstColl.FormattingEnabled = True
        Me.LstColl.ItemHeight = 15
        Me.LstColl.Location = New System.Drawing.Point(245, 59)
        Me.LstColl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LstColl.Name = "LstColl"
        Me.LstColl.Size = New System.Drawing.Size(52, 32)
        Me.LstColl.TabIndex = 144
        Me.LstColl.UseTabStops = False
        Me.LstColl.Visible = False
        '
        'FrmNewSavingEng
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.LstColl)
        Me.Controls.Add(Me.LstDetail)
        Me.Controls.Add(Me.MemSign)
        Me.Controls.Add(Me.LstAccType)
        Me.Controls.Add(Me.MemPhoto)
        Me.Controls.Add(Me.TxtIDNO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TabDeposit)
        Me.Controls.Add(Me.CmbAccType)
        Me.Controls.Add(Me.TxtMembIDNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmNewSavingEng"
        Me.Text = "Saving Account"
        Me.Panel1.ResumeLayout(False)
        Me.TabDeposit.ResumeLayout(False)
        Me.TabMore.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabSaving.ResumeLayout(False)
        CType(Me.MemPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtPrint As System.Windows.Forms.Button
    Friend WithEvents ButtExport As System.Windows.Forms.Button
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtAddNew As System.Windows.Forms.Button
    Friend WithEvents ButtDelete As System.Windows.Forms.Button
    Friend WithEvents ButtUpdate As System.Windows.Forms.Button
    Friend WithEvents ButtSearch As System.Windows.Forms.Button
    Friend WithEvents ButtList As System.Windows.Forms.Button
    Friend WithEvents CmbAccType As System.Windows.Forms.ComboBox
    Friend WithEvents TxtMembIDNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtIntRate As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabDeposit As System.Windows.Forms.TabControl
    Friend WithEvents TabSaving As System.Windows.Forms.TabPage
    Friend WithEvents TabMore As System.Windows.Forms.TabPage
    Friend WithEvents LstAccType As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtIDNO As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtGname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtGrel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtNomName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtNomRel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txtminbal As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtNomGrp As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtNomMID As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtNomID As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CmbColl As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAccStat As System.Windows.Forms.ComboBox
    Friend WithEvents MemPhoto As PictureBox
    Friend WithEvents MemSign As PictureBox
    Friend WithEvents TxtCommit As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbNomini As System.Windows.Forms.ComboBox
    Friend WithEvents LstDetail As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbSMS As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LstColl As System.Windows.Forms.ListBox
    Friend WithEvents TxtPasDate As MaskedTextBox
    Friend WithEvents TxtRetDate As MaskedTextBox
    Friend WithEvents TxtAccDate As MaskedTextBox
    Friend WithEvents LblInfoz As System.Windows.Forms.Label
End Class
