<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPearls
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPearls))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmbFilter = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtEnDate = New System.Windows.Forms.MaskedTextBox()
        Me.TxtStDate = New System.Windows.Forms.MaskedTextBox()
        Me.LblUpto = New System.Windows.Forms.Label()
        Me.ButtShow = New System.Windows.Forms.Button()
        Me.LblFrom = New System.Windows.Forms.Label()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.BimGrid = New FlexCell.Grid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CmbFilter)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtEnDate)
        Me.Panel1.Controls.Add(Me.TxtStDate)
        Me.Panel1.Controls.Add(Me.LblUpto)
        Me.Panel1.Controls.Add(Me.ButtShow)
        Me.Panel1.Controls.Add(Me.LblFrom)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(858, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(126, 561)
        Me.Panel1.TabIndex = 122
        '
        'CmbFilter
        '
        Me.CmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFilter.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbFilter.FormattingEnabled = True
        Me.CmbFilter.Items.AddRange(New Object() {"gb]vfpg]", "b]vfpg]"})
        Me.CmbFilter.Location = New System.Drawing.Point(13, 156)
        Me.CmbFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFilter.Name = "CmbFilter"
        Me.CmbFilter.Size = New System.Drawing.Size(100, 26)
        Me.CmbFilter.TabIndex = 132
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(7, 132)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 54)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "थप जानकारी"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtEnDate
        '
        Me.TxtEnDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEnDate.Location = New System.Drawing.Point(13, 89)
        Me.TxtEnDate.Mask = "0000.00.00"
        Me.TxtEnDate.Name = "TxtEnDate"
        Me.TxtEnDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtEnDate.TabIndex = 125
        Me.TxtEnDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtEnDate.Visible = False
        '
        'TxtStDate
        '
        Me.TxtStDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStDate.Location = New System.Drawing.Point(13, 32)
        Me.TxtStDate.Mask = "0000.00.00"
        Me.TxtStDate.Name = "TxtStDate"
        Me.TxtStDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtStDate.TabIndex = 124
        Me.TxtStDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtStDate.Visible = False
        '
        'LblUpto
        '
        Me.LblUpto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblUpto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblUpto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblUpto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblUpto.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUpto.ForeColor = System.Drawing.Color.Maroon
        Me.LblUpto.Location = New System.Drawing.Point(7, 69)
        Me.LblUpto.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblUpto.Name = "LblUpto"
        Me.LblUpto.Size = New System.Drawing.Size(113, 50)
        Me.LblUpto.TabIndex = 121
        Me.LblUpto.Text = "मिति सम्मः"
        Me.LblUpto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblUpto.Visible = False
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
        Me.ButtShow.Location = New System.Drawing.Point(10, 389)
        Me.ButtShow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtShow.Name = "ButtShow"
        Me.ButtShow.Size = New System.Drawing.Size(105, 35)
        Me.ButtShow.TabIndex = 116
        Me.ButtShow.Text = "देखाउने"
        Me.ButtShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtShow.UseVisualStyleBackColor = False
        '
        'LblFrom
        '
        Me.LblFrom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblFrom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblFrom.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFrom.ForeColor = System.Drawing.Color.Maroon
        Me.LblFrom.Location = New System.Drawing.Point(7, 14)
        Me.LblFrom.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblFrom.Name = "LblFrom"
        Me.LblFrom.Size = New System.Drawing.Size(113, 47)
        Me.LblFrom.TabIndex = 119
        Me.LblFrom.Text = "मिति देखिः"
        Me.LblFrom.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblFrom.Visible = False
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
        Me.ButtExit.Location = New System.Drawing.Point(10, 518)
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
        Me.ButtPrint.Location = New System.Drawing.Point(10, 432)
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
        Me.ButtExport.Location = New System.Drawing.Point(10, 475)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 113
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(858, 561)
        Me.BimGrid.TabIndex = 123
        Me.BimGrid.UncheckedImage = Nothing
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BimGrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(858, 561)
        Me.Panel2.TabIndex = 124
        '
        'FrmPearls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmPearls"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PEARLS प्रतिवेदन"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents TxtEnDate As MaskedTextBox
    Friend WithEvents TxtStDate As MaskedTextBox
    Friend WithEvents LblUpto As Label
    Friend WithEvents ButtShow As Button
    Friend WithEvents LblFrom As Label
    Friend WithEvents ButtExit As Button
    Friend WithEvents ButtPrint As Button
    Friend WithEvents ButtExport As Button
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CmbFilter As ComboBox
    Friend WithEvents Label3 As Label
End Class
