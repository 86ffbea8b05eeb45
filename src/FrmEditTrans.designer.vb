<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditTrans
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEditTrans))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnMore = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.TxtDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtTC = New System.Windows.Forms.TextBox()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.TxtVoucher = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtShow = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.LabTCNo = New System.Windows.Forms.Label()
        Me.BimGrid = New FlexCell.Grid()
        Me.GrpBox = New System.Windows.Forms.GroupBox()
        Me.BtnFrmClose = New System.Windows.Forms.Button()
        Me.BtnDelAll = New System.Windows.Forms.Button()
        Me.BtnUpdAll = New System.Windows.Forms.Button()
        Me.TxtNewBrCode = New System.Windows.Forms.TextBox()
        Me.ChkNewBrCode = New System.Windows.Forms.CheckBox()
        Me.TxtNewDate = New System.Windows.Forms.MaskedTextBox()
        Me.ChkNewMiti = New System.Windows.Forms.CheckBox()
        Me.BtnFilter = New System.Windows.Forms.Button()
        Me.TxtTrnEnd = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtTrnFrm = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GrpBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.BtnMore)
        Me.Panel1.Controls.Add(Me.ButtDelete)
        Me.Panel1.Controls.Add(Me.TxtDate)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtTC)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.TxtVoucher)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ButtShow)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.LabTCNo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(854, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(130, 561)
        Me.Panel1.TabIndex = 122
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
        Me.BtnMore.Location = New System.Drawing.Point(16, 388)
        Me.BtnMore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnMore.Name = "BtnMore"
        Me.BtnMore.Size = New System.Drawing.Size(105, 35)
        Me.BtnMore.TabIndex = 199
        Me.BtnMore.Text = "थप विवरण"
        Me.BtnMore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMore.UseVisualStyleBackColor = False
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
        Me.ButtDelete.Location = New System.Drawing.Point(16, 302)
        Me.ButtDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(105, 35)
        Me.ButtDelete.TabIndex = 139
        Me.ButtDelete.Text = "हटाउने"
        Me.ButtDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDelete.UseVisualStyleBackColor = False
        '
        'TxtDate
        '
        Me.TxtDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(15, 35)
        Me.TxtDate.Mask = "0000.00.00"
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtDate.TabIndex = 2
        Me.TxtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 52)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "मितिः"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtTC
        '
        Me.TxtTC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTC.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTC.ForeColor = System.Drawing.Color.Blue
        Me.TxtTC.Location = New System.Drawing.Point(16, 143)
        Me.TxtTC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTC.Name = "TxtTC"
        Me.TxtTC.Size = New System.Drawing.Size(98, 19)
        Me.TxtTC.TabIndex = 135
        Me.TxtTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtUpdate
        '
        Me.ButtUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtUpdate.BackColor = System.Drawing.Color.White
        Me.ButtUpdate.Enabled = False
        Me.ButtUpdate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtUpdate.FlatAppearance.BorderSize = 2
        Me.ButtUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtUpdate.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtUpdate.Image = CType(resources.GetObject("ButtUpdate.Image"), System.Drawing.Image)
        Me.ButtUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtUpdate.Location = New System.Drawing.Point(16, 345)
        Me.ButtUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 35)
        Me.ButtUpdate.TabIndex = 4
        Me.ButtUpdate.Text = "सच्याउने"
        Me.ButtUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtUpdate.UseVisualStyleBackColor = False
        '
        'TxtVoucher
        '
        Me.TxtVoucher.AutoCompleteCustomSource.AddRange(New String() {"Male", "Female", "Other"})
        Me.TxtVoucher.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtVoucher.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtVoucher.BackColor = System.Drawing.Color.White
        Me.TxtVoucher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtVoucher.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVoucher.ForeColor = System.Drawing.Color.Blue
        Me.TxtVoucher.Location = New System.Drawing.Point(16, 91)
        Me.TxtVoucher.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtVoucher.Name = "TxtVoucher"
        Me.TxtVoucher.Size = New System.Drawing.Size(98, 19)
        Me.TxtVoucher.TabIndex = 0
        Me.TxtVoucher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 70)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 44)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "भौचर नं."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.ButtShow.Location = New System.Drawing.Point(16, 259)
        Me.ButtShow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtShow.Name = "ButtShow"
        Me.ButtShow.Size = New System.Drawing.Size(105, 35)
        Me.ButtShow.TabIndex = 3
        Me.ButtShow.Text = "देखाउने"
        Me.ButtShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtShow.UseVisualStyleBackColor = False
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
        Me.ButtExit.Location = New System.Drawing.Point(16, 517)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 7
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
        Me.ButtPrint.Location = New System.Drawing.Point(16, 431)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(105, 35)
        Me.ButtPrint.TabIndex = 5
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
        Me.ButtExport.Location = New System.Drawing.Point(16, 474)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 6
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'LabTCNo
        '
        Me.LabTCNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabTCNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTCNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabTCNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabTCNo.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTCNo.ForeColor = System.Drawing.Color.Maroon
        Me.LabTCNo.Location = New System.Drawing.Point(11, 122)
        Me.LabTCNo.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LabTCNo.Name = "LabTCNo"
        Me.LabTCNo.Size = New System.Drawing.Size(109, 44)
        Me.LabTCNo.TabIndex = 138
        Me.LabTCNo.Text = "कारोवार नम्वर"
        Me.LabTCNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.DefaultRowHeight = CType(24, Short)
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(854, 561)
        Me.BimGrid.TabIndex = 123
        Me.BimGrid.UncheckedImage = Nothing
        '
        'GrpBox
        '
        Me.GrpBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpBox.Controls.Add(Me.BtnFrmClose)
        Me.GrpBox.Controls.Add(Me.BtnDelAll)
        Me.GrpBox.Controls.Add(Me.BtnUpdAll)
        Me.GrpBox.Controls.Add(Me.TxtNewBrCode)
        Me.GrpBox.Controls.Add(Me.ChkNewBrCode)
        Me.GrpBox.Controls.Add(Me.TxtNewDate)
        Me.GrpBox.Controls.Add(Me.ChkNewMiti)
        Me.GrpBox.Controls.Add(Me.BtnFilter)
        Me.GrpBox.Controls.Add(Me.TxtTrnEnd)
        Me.GrpBox.Controls.Add(Me.Label4)
        Me.GrpBox.Controls.Add(Me.TxtTrnFrm)
        Me.GrpBox.Controls.Add(Me.Label2)
        Me.GrpBox.Location = New System.Drawing.Point(412, 241)
        Me.GrpBox.Name = "GrpBox"
        Me.GrpBox.Size = New System.Drawing.Size(413, 308)
        Me.GrpBox.TabIndex = 124
        Me.GrpBox.TabStop = False
        Me.GrpBox.Text = "एकै पटकमा धेरै कारोवार सच्याउने"
        Me.GrpBox.Visible = False
        '
        'BtnFrmClose
        '
        Me.BtnFrmClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFrmClose.BackColor = System.Drawing.Color.White
        Me.BtnFrmClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnFrmClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnFrmClose.FlatAppearance.BorderSize = 2
        Me.BtnFrmClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFrmClose.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFrmClose.Image = CType(resources.GetObject("BtnFrmClose.Image"), System.Drawing.Image)
        Me.BtnFrmClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFrmClose.Location = New System.Drawing.Point(302, 262)
        Me.BtnFrmClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnFrmClose.Name = "BtnFrmClose"
        Me.BtnFrmClose.Size = New System.Drawing.Size(105, 35)
        Me.BtnFrmClose.TabIndex = 150
        Me.BtnFrmClose.Text = "बन्द गर्ने"
        Me.BtnFrmClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnFrmClose.UseVisualStyleBackColor = False
        '
        'BtnDelAll
        '
        Me.BtnDelAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelAll.BackColor = System.Drawing.Color.White
        Me.BtnDelAll.Enabled = False
        Me.BtnDelAll.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnDelAll.FlatAppearance.BorderSize = 2
        Me.BtnDelAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDelAll.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelAll.Image = CType(resources.GetObject("BtnDelAll.Image"), System.Drawing.Image)
        Me.BtnDelAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDelAll.Location = New System.Drawing.Point(15, 262)
        Me.BtnDelAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnDelAll.Name = "BtnDelAll"
        Me.BtnDelAll.Size = New System.Drawing.Size(105, 35)
        Me.BtnDelAll.TabIndex = 149
        Me.BtnDelAll.Text = "हटाउने"
        Me.BtnDelAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDelAll.UseVisualStyleBackColor = False
        '
        'BtnUpdAll
        '
        Me.BtnUpdAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdAll.BackColor = System.Drawing.Color.White
        Me.BtnUpdAll.Enabled = False
        Me.BtnUpdAll.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnUpdAll.FlatAppearance.BorderSize = 2
        Me.BtnUpdAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdAll.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdAll.Image = CType(resources.GetObject("BtnUpdAll.Image"), System.Drawing.Image)
        Me.BtnUpdAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdAll.Location = New System.Drawing.Point(166, 262)
        Me.BtnUpdAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnUpdAll.Name = "BtnUpdAll"
        Me.BtnUpdAll.Size = New System.Drawing.Size(105, 35)
        Me.BtnUpdAll.TabIndex = 148
        Me.BtnUpdAll.Text = "सच्याउने"
        Me.BtnUpdAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnUpdAll.UseVisualStyleBackColor = False
        '
        'TxtNewBrCode
        '
        Me.TxtNewBrCode.AutoCompleteCustomSource.AddRange(New String() {"Male", "Female", "Other"})
        Me.TxtNewBrCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtNewBrCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtNewBrCode.BackColor = System.Drawing.Color.White
        Me.TxtNewBrCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNewBrCode.Enabled = False
        Me.TxtNewBrCode.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewBrCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtNewBrCode.Location = New System.Drawing.Point(205, 202)
        Me.TxtNewBrCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNewBrCode.Name = "TxtNewBrCode"
        Me.TxtNewBrCode.Size = New System.Drawing.Size(66, 19)
        Me.TxtNewBrCode.TabIndex = 147
        Me.TxtNewBrCode.Text = "1"
        Me.TxtNewBrCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChkNewBrCode
        '
        Me.ChkNewBrCode.AutoSize = True
        Me.ChkNewBrCode.Location = New System.Drawing.Point(15, 200)
        Me.ChkNewBrCode.Name = "ChkNewBrCode"
        Me.ChkNewBrCode.Size = New System.Drawing.Size(144, 21)
        Me.ChkNewBrCode.TabIndex = 146
        Me.ChkNewBrCode.Text = "बनाउनु पर्ने शाखा कोडः"
        Me.ChkNewBrCode.UseVisualStyleBackColor = True
        '
        'TxtNewDate
        '
        Me.TxtNewDate.Enabled = False
        Me.TxtNewDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewDate.Location = New System.Drawing.Point(171, 154)
        Me.TxtNewDate.Mask = "0000.00.00"
        Me.TxtNewDate.Name = "TxtNewDate"
        Me.TxtNewDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtNewDate.TabIndex = 145
        Me.TxtNewDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkNewMiti
        '
        Me.ChkNewMiti.AutoSize = True
        Me.ChkNewMiti.Location = New System.Drawing.Point(15, 156)
        Me.ChkNewMiti.Name = "ChkNewMiti"
        Me.ChkNewMiti.Size = New System.Drawing.Size(113, 21)
        Me.ChkNewMiti.TabIndex = 144
        Me.ChkNewMiti.Text = "बनाउनु पर्ने मितिः"
        Me.ChkNewMiti.UseVisualStyleBackColor = True
        '
        'BtnFilter
        '
        Me.BtnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFilter.BackColor = System.Drawing.Color.White
        Me.BtnFilter.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnFilter.FlatAppearance.BorderSize = 2
        Me.BtnFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFilter.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFilter.Image = CType(resources.GetObject("BtnFilter.Image"), System.Drawing.Image)
        Me.BtnFilter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnFilter.Location = New System.Drawing.Point(288, 44)
        Me.BtnFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnFilter.Name = "BtnFilter"
        Me.BtnFilter.Size = New System.Drawing.Size(105, 35)
        Me.BtnFilter.TabIndex = 143
        Me.BtnFilter.Text = "देखाउने"
        Me.BtnFilter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnFilter.UseVisualStyleBackColor = False
        '
        'TxtTrnEnd
        '
        Me.TxtTrnEnd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTrnEnd.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnEnd.ForeColor = System.Drawing.Color.Blue
        Me.TxtTrnEnd.Location = New System.Drawing.Point(144, 60)
        Me.TxtTrnEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTrnEnd.Name = "TxtTrnEnd"
        Me.TxtTrnEnd.Size = New System.Drawing.Size(98, 19)
        Me.TxtTrnEnd.TabIndex = 141
        Me.TxtTrnEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(139, 39)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 44)
        Me.Label4.TabIndex = 142
        Me.Label4.Text = "कारोवार नं.सम्मः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtTrnFrm
        '
        Me.TxtTrnFrm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtTrnFrm.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnFrm.ForeColor = System.Drawing.Color.Blue
        Me.TxtTrnFrm.Location = New System.Drawing.Point(20, 60)
        Me.TxtTrnFrm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtTrnFrm.Name = "TxtTrnFrm"
        Me.TxtTrnFrm.Size = New System.Drawing.Size(98, 19)
        Me.TxtTrnFrm.TabIndex = 139
        Me.TxtTrnFrm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(15, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 44)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "कारोवार नं. देखिः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrmEditTrans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.GrpBox)
        Me.Controls.Add(Me.BimGrid)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmEditTrans"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "कारोवार सच्याउने"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GrpBox.ResumeLayout(False)
        Me.GrpBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtTC As System.Windows.Forms.TextBox
    Friend WithEvents ButtUpdate As System.Windows.Forms.Button
    Friend WithEvents TxtVoucher As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtShow As System.Windows.Forms.Button
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtPrint As System.Windows.Forms.Button
    Friend WithEvents ButtExport As System.Windows.Forms.Button
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents TxtDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabTCNo As System.Windows.Forms.Label
    Friend WithEvents ButtDelete As System.Windows.Forms.Button
    Friend WithEvents GrpBox As System.Windows.Forms.GroupBox
    Friend WithEvents BtnMore As System.Windows.Forms.Button
    Friend WithEvents TxtTrnEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtTrnFrm As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtNewBrCode As System.Windows.Forms.TextBox
    Friend WithEvents ChkNewBrCode As System.Windows.Forms.CheckBox
    Friend WithEvents TxtNewDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ChkNewMiti As System.Windows.Forms.CheckBox
    Friend WithEvents BtnFilter As System.Windows.Forms.Button
    Friend WithEvents BtnFrmClose As System.Windows.Forms.Button
    Friend WithEvents BtnDelAll As System.Windows.Forms.Button
    Friend WithEvents BtnUpdAll As System.Windows.Forms.Button
End Class
