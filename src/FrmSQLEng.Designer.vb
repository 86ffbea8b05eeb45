<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSQLEng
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSQLEng))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TxtSQL = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtFire = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtShow = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtTble = New System.Windows.Forms.Button()
        Me.ButtStru = New System.Windows.Forms.Button()
        Me.CmbTable = New System.Windows.Forms.ComboBox()
        Me.BimGrid = New FlexCell.Grid()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TxtSQL)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(863, 39)
        Me.Panel2.TabIndex = 115
        '
        'TxtSQL
        '
        Me.TxtSQL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSQL.Location = New System.Drawing.Point(57, 7)
        Me.TxtSQL.Name = "TxtSQL"
        Me.TxtSQL.Size = New System.Drawing.Size(795, 13)
        Me.TxtSQL.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(847, 24)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "SQL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtFire
        '
        Me.ButtFire.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtFire.BackColor = System.Drawing.Color.White
        Me.ButtFire.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtFire.FlatAppearance.BorderSize = 2
        Me.ButtFire.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtFire.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtFire.Image = CType(resources.GetObject("ButtFire.Image"), System.Drawing.Image)
        Me.ButtFire.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtFire.Location = New System.Drawing.Point(11, 330)
        Me.ButtFire.Name = "ButtFire"
        Me.ButtFire.Size = New System.Drawing.Size(101, 32)
        Me.ButtFire.TabIndex = 110
        Me.ButtFire.Text = "Fire"
        Me.ButtFire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtFire.UseVisualStyleBackColor = False
        '
        'ButtExit
        '
        Me.ButtExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExit.BackColor = System.Drawing.Color.White
        Me.ButtExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtExit.FlatAppearance.BorderSize = 2
        Me.ButtExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExit.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExit.Image = CType(resources.GetObject("ButtExit.Image"), System.Drawing.Image)
        Me.ButtExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExit.Location = New System.Drawing.Point(11, 520)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(101, 32)
        Me.ButtExit.TabIndex = 108
        Me.ButtExit.Text = "Exit"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ButtShow
        '
        Me.ButtShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtShow.BackColor = System.Drawing.Color.White
        Me.ButtShow.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtShow.FlatAppearance.BorderSize = 2
        Me.ButtShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtShow.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtShow.Image = CType(resources.GetObject("ButtShow.Image"), System.Drawing.Image)
        Me.ButtShow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtShow.Location = New System.Drawing.Point(12, 368)
        Me.ButtShow.Name = "ButtShow"
        Me.ButtShow.Size = New System.Drawing.Size(101, 32)
        Me.ButtShow.TabIndex = 109
        Me.ButtShow.Text = "Show"
        Me.ButtShow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtShow.UseVisualStyleBackColor = False
        '
        'ButtExport
        '
        Me.ButtExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtExport.BackColor = System.Drawing.Color.White
        Me.ButtExport.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtExport.FlatAppearance.BorderSize = 2
        Me.ButtExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExport.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExport.Image = CType(resources.GetObject("ButtExport.Image"), System.Drawing.Image)
        Me.ButtExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExport.Location = New System.Drawing.Point(11, 482)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(101, 32)
        Me.ButtExport.TabIndex = 106
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'ButtPrint
        '
        Me.ButtPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPrint.BackColor = System.Drawing.Color.White
        Me.ButtPrint.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPrint.FlatAppearance.BorderSize = 2
        Me.ButtPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPrint.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPrint.Image = CType(resources.GetObject("ButtPrint.Image"), System.Drawing.Image)
        Me.ButtPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPrint.Location = New System.Drawing.Point(12, 444)
        Me.ButtPrint.Name = "ButtPrint"
        Me.ButtPrint.Size = New System.Drawing.Size(101, 32)
        Me.ButtPrint.TabIndex = 107
        Me.ButtPrint.Text = "Print"
        Me.ButtPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPrint.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.ButtTble)
        Me.Panel1.Controls.Add(Me.ButtStru)
        Me.Panel1.Controls.Add(Me.CmbTable)
        Me.Panel1.Controls.Add(Me.ButtFire)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtShow)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(863, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(121, 561)
        Me.Panel1.TabIndex = 114
        '
        'ButtTble
        '
        Me.ButtTble.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtTble.BackColor = System.Drawing.Color.White
        Me.ButtTble.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtTble.FlatAppearance.BorderSize = 2
        Me.ButtTble.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtTble.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtTble.Image = CType(resources.GetObject("ButtTble.Image"), System.Drawing.Image)
        Me.ButtTble.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtTble.Location = New System.Drawing.Point(12, 54)
        Me.ButtTble.Name = "ButtTble"
        Me.ButtTble.Size = New System.Drawing.Size(101, 32)
        Me.ButtTble.TabIndex = 113
        Me.ButtTble.Text = "Tables"
        Me.ButtTble.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtTble.UseVisualStyleBackColor = False
        '
        'ButtStru
        '
        Me.ButtStru.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtStru.BackColor = System.Drawing.Color.White
        Me.ButtStru.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtStru.FlatAppearance.BorderSize = 2
        Me.ButtStru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtStru.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtStru.Image = CType(resources.GetObject("ButtStru.Image"), System.Drawing.Image)
        Me.ButtStru.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtStru.Location = New System.Drawing.Point(12, 406)
        Me.ButtStru.Name = "ButtStru"
        Me.ButtStru.Size = New System.Drawing.Size(101, 32)
        Me.ButtStru.TabIndex = 112
        Me.ButtStru.Text = "Structure"
        Me.ButtStru.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtStru.UseVisualStyleBackColor = False
        '
        'CmbTable
        '
        Me.CmbTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTable.FormattingEnabled = True
        Me.CmbTable.Location = New System.Drawing.Point(12, 12)
        Me.CmbTable.Name = "CmbTable"
        Me.CmbTable.Size = New System.Drawing.Size(101, 24)
        Me.CmbTable.TabIndex = 111
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 39)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(863, 522)
        Me.BimGrid.TabIndex = 116
        Me.BimGrid.UncheckedImage = Nothing
        '
        'FrmSQLEng
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.BimGrid)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmSQLEng"
        Me.Text = "FrmSQL"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents TxtSQL As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtFire As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents ButtShow As Button
    Friend WithEvents ButtExport As Button
    Friend WithEvents ButtPrint As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ButtTble As Button
    Friend WithEvents ButtStru As Button
    Friend WithEvents CmbTable As ComboBox
    Friend WithEvents BimGrid As FlexCell.Grid
End Class
