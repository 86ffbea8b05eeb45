<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFaProduct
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFaProduct))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtDepCut = New System.Windows.Forms.Button()
        Me.ButtUpdate = New System.Windows.Forms.Button()
        Me.ButtDelete = New System.Windows.Forms.Button()
        Me.ButtPost = New System.Windows.Forms.Button()
        Me.ButtShow = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TxtPW = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtNote = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtDepRate = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtLedgNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtCurPrice = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtFstPrice = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtItemName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCode = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbGroup = New System.Windows.Forms.ComboBox()
        Me.TxtDate = New System.Windows.Forms.MaskedTextBox()
        Me.LblFrom = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblInfoz = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BimGrid = New FlexCell.Grid()
        Me.TxtUnit = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtDepCut)
        Me.Panel1.Controls.Add(Me.ButtUpdate)
        Me.Panel1.Controls.Add(Me.ButtDelete)
        Me.Panel1.Controls.Add(Me.ButtPost)
        Me.Panel1.Controls.Add(Me.ButtShow)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(858, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(126, 561)
        Me.Panel1.TabIndex = 2
        '
        'ButtDepCut
        '
        Me.ButtDepCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDepCut.BackColor = System.Drawing.Color.White
        Me.ButtDepCut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDepCut.FlatAppearance.BorderSize = 2
        Me.ButtDepCut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDepCut.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDepCut.Image = CType(resources.GetObject("ButtDepCut.Image"), System.Drawing.Image)
        Me.ButtDepCut.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDepCut.Location = New System.Drawing.Point(11, 389)
        Me.ButtDepCut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDepCut.Name = "ButtDepCut"
        Me.ButtDepCut.Size = New System.Drawing.Size(105, 35)
        Me.ButtDepCut.TabIndex = 4
        Me.ButtDepCut.Text = "ह्रासकट्टी"
        Me.ButtDepCut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDepCut.UseVisualStyleBackColor = False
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
        Me.ButtUpdate.Location = New System.Drawing.Point(11, 346)
        Me.ButtUpdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtUpdate.Name = "ButtUpdate"
        Me.ButtUpdate.Size = New System.Drawing.Size(105, 35)
        Me.ButtUpdate.TabIndex = 3
        Me.ButtUpdate.Text = "सच्याउने"
        Me.ButtUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtUpdate.UseVisualStyleBackColor = False
        '
        'ButtDelete
        '
        Me.ButtDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtDelete.BackColor = System.Drawing.Color.White
        Me.ButtDelete.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtDelete.FlatAppearance.BorderSize = 2
        Me.ButtDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtDelete.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtDelete.Image = CType(resources.GetObject("ButtDelete.Image"), System.Drawing.Image)
        Me.ButtDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtDelete.Location = New System.Drawing.Point(11, 303)
        Me.ButtDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtDelete.Name = "ButtDelete"
        Me.ButtDelete.Size = New System.Drawing.Size(105, 35)
        Me.ButtDelete.TabIndex = 2
        Me.ButtDelete.Text = "हटाउने"
        Me.ButtDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtDelete.UseVisualStyleBackColor = False
        '
        'ButtPost
        '
        Me.ButtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPost.BackColor = System.Drawing.Color.White
        Me.ButtPost.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPost.FlatAppearance.BorderSize = 2
        Me.ButtPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPost.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPost.Image = CType(resources.GetObject("ButtPost.Image"), System.Drawing.Image)
        Me.ButtPost.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPost.Location = New System.Drawing.Point(11, 260)
        Me.ButtPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPost.Name = "ButtPost"
        Me.ButtPost.Size = New System.Drawing.Size(105, 35)
        Me.ButtPost.TabIndex = 1
        Me.ButtPost.Text = "नयाँ थप्ने"
        Me.ButtPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPost.UseVisualStyleBackColor = False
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
        Me.ButtShow.Location = New System.Drawing.Point(11, 217)
        Me.ButtShow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtShow.Name = "ButtShow"
        Me.ButtShow.Size = New System.Drawing.Size(105, 35)
        Me.ButtShow.TabIndex = 0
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
        Me.ButtExit.Location = New System.Drawing.Point(11, 518)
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
        Me.ButtPrint.Location = New System.Drawing.Point(11, 432)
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
        Me.ButtExport.Location = New System.Drawing.Point(11, 475)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 6
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TxtUnit)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TxtPW)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TxtNote)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.TxtDepRate)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.TxtLedgNo)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.TxtCurPrice)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TxtFstPrice)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TxtItemName)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TxtCode)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.CmbGroup)
        Me.Panel2.Controls.Add(Me.TxtDate)
        Me.Panel2.Controls.Add(Me.LblFrom)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(858, 105)
        Me.Panel2.TabIndex = 3
        '
        'TxtPW
        '
        Me.TxtPW.BackColor = System.Drawing.Color.White
        Me.TxtPW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPW.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPW.ForeColor = System.Drawing.Color.Blue
        Me.TxtPW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtPW.Location = New System.Drawing.Point(752, 71)
        Me.TxtPW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPW.Name = "TxtPW"
        Me.TxtPW.Size = New System.Drawing.Size(91, 19)
        Me.TxtPW.TabIndex = 9
        Me.TxtPW.UseSystemPasswordChar = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(687, 68)
        Me.Label9.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(158, 24)
        Me.Label9.TabIndex = 169
        Me.Label9.Text = "पासवर्डः"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNote
        '
        Me.TxtNote.BackColor = System.Drawing.Color.White
        Me.TxtNote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNote.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNote.ForeColor = System.Drawing.Color.Blue
        Me.TxtNote.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtNote.Location = New System.Drawing.Point(752, 10)
        Me.TxtNote.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNote.Name = "TxtNote"
        Me.TxtNote.Size = New System.Drawing.Size(91, 19)
        Me.TxtNote.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(687, 7)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 24)
        Me.Label8.TabIndex = 167
        Me.Label8.Text = "कैफियतः"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDepRate
        '
        Me.TxtDepRate.BackColor = System.Drawing.Color.White
        Me.TxtDepRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDepRate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDepRate.ForeColor = System.Drawing.Color.Blue
        Me.TxtDepRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtDepRate.Location = New System.Drawing.Point(773, 40)
        Me.TxtDepRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtDepRate.Name = "TxtDepRate"
        Me.TxtDepRate.Size = New System.Drawing.Size(55, 19)
        Me.TxtDepRate.TabIndex = 6
        Me.TxtDepRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(687, 37)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 24)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "ह्रासकट्टी दरः"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtLedgNo
        '
        Me.TxtLedgNo.BackColor = System.Drawing.Color.White
        Me.TxtLedgNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLedgNo.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLedgNo.ForeColor = System.Drawing.Color.Blue
        Me.TxtLedgNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtLedgNo.Location = New System.Drawing.Point(335, 40)
        Me.TxtLedgNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtLedgNo.Name = "TxtLedgNo"
        Me.TxtLedgNo.Size = New System.Drawing.Size(55, 19)
        Me.TxtLedgNo.TabIndex = 5
        Me.TxtLedgNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(249, 37)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 24)
        Me.Label5.TabIndex = 163
        Me.Label5.Text = "जि.खा.पा.नंः"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCurPrice
        '
        Me.TxtCurPrice.BackColor = System.Drawing.Color.White
        Me.TxtCurPrice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCurPrice.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCurPrice.ForeColor = System.Drawing.Color.Blue
        Me.TxtCurPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCurPrice.Location = New System.Drawing.Point(517, 68)
        Me.TxtCurPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCurPrice.Name = "TxtCurPrice"
        Me.TxtCurPrice.Size = New System.Drawing.Size(68, 19)
        Me.TxtCurPrice.TabIndex = 8
        Me.TxtCurPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(428, 65)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 24)
        Me.Label4.TabIndex = 161
        Me.Label4.Text = "हालको मुल्यः"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFstPrice
        '
        Me.TxtFstPrice.BackColor = System.Drawing.Color.White
        Me.TxtFstPrice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFstPrice.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFstPrice.ForeColor = System.Drawing.Color.Blue
        Me.TxtFstPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtFstPrice.Location = New System.Drawing.Point(338, 71)
        Me.TxtFstPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtFstPrice.Name = "TxtFstPrice"
        Me.TxtFstPrice.Size = New System.Drawing.Size(68, 19)
        Me.TxtFstPrice.TabIndex = 7
        Me.TxtFstPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(249, 68)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 24)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "शुरु खरिद दरः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtItemName
        '
        Me.TxtItemName.BackColor = System.Drawing.Color.White
        Me.TxtItemName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtItemName.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtItemName.ForeColor = System.Drawing.Color.Blue
        Me.TxtItemName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtItemName.Location = New System.Drawing.Point(517, 10)
        Me.TxtItemName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtItemName.Name = "TxtItemName"
        Me.TxtItemName.Size = New System.Drawing.Size(132, 19)
        Me.TxtItemName.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(428, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 24)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = "सामानको नामः"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCode
        '
        Me.TxtCode.BackColor = System.Drawing.Color.White
        Me.TxtCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCode.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtCode.Location = New System.Drawing.Point(335, 10)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(55, 19)
        Me.TxtCode.TabIndex = 2
        Me.TxtCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(249, 7)
        Me.Label7.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 24)
        Me.Label7.TabIndex = 155
        Me.Label7.Text = "कोड नम्वरः"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbGroup
        '
        Me.CmbGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbGroup.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbGroup.FormattingEnabled = True
        Me.CmbGroup.Items.AddRange(New Object() {"ejg tyf hUuf", ";jf/L ;fwg", "kmlg{r/", "pks/)f", ":^s tyf cGo"})
        Me.CmbGroup.Location = New System.Drawing.Point(104, 58)
        Me.CmbGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbGroup.Name = "CmbGroup"
        Me.CmbGroup.Size = New System.Drawing.Size(109, 26)
        Me.CmbGroup.TabIndex = 1
        '
        'TxtDate
        '
        Me.TxtDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(104, 9)
        Me.TxtDate.Mask = "0000.00.00"
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(109, 26)
        Me.TxtDate.TabIndex = 0
        Me.TxtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblFrom
        '
        Me.LblFrom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFrom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblFrom.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFrom.ForeColor = System.Drawing.Color.Maroon
        Me.LblFrom.Location = New System.Drawing.Point(6, 7)
        Me.LblFrom.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblFrom.Name = "LblFrom"
        Me.LblFrom.Size = New System.Drawing.Size(211, 31)
        Me.LblFrom.TabIndex = 11
        Me.LblFrom.Text = "शुरु खरिद मितिः"
        Me.LblFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(6, 55)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 33)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "सामानको समुहः"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblInfoz.Location = New System.Drawing.Point(0, 531)
        Me.lblInfoz.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblInfoz.Name = "lblInfoz"
        Me.lblInfoz.Size = New System.Drawing.Size(858, 30)
        Me.lblInfoz.TabIndex = 190
        Me.lblInfoz.Text = "..."
        Me.lblInfoz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.BimGrid)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 105)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(858, 426)
        Me.Panel3.TabIndex = 192
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(858, 426)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'TxtUnit
        '
        Me.TxtUnit.BackColor = System.Drawing.Color.White
        Me.TxtUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUnit.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUnit.ForeColor = System.Drawing.Color.Blue
        Me.TxtUnit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtUnit.Location = New System.Drawing.Point(517, 39)
        Me.TxtUnit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtUnit.Name = "TxtUnit"
        Me.TxtUnit.Size = New System.Drawing.Size(132, 19)
        Me.TxtUnit.TabIndex = 170
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(428, 36)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(223, 24)
        Me.Label10.TabIndex = 171
        Me.Label10.Text = "इकाइः"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmFaProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblInfoz)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmFaProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "स्थिर सम्पत्ति दर्ता"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ButtDepCut As Button
    Friend WithEvents ButtUpdate As Button
    Friend WithEvents ButtDelete As Button
    Friend WithEvents ButtPost As Button
    Friend WithEvents ButtShow As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents ButtPrint As Button
    Friend WithEvents ButtExport As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TxtPW As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtNote As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtDepRate As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtLedgNo As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtCurPrice As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtFstPrice As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtItemName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtCode As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents CmbGroup As ComboBox
    Friend WithEvents TxtDate As MaskedTextBox
    Friend WithEvents LblFrom As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblInfoz As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents TxtUnit As TextBox
    Friend WithEvents Label10 As Label
End Class
