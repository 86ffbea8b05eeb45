<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDayEndEng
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDayEndEng))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtClosing = New System.Windows.Forms.Button()
        Me.TxtDE = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtLastDE = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtClosing)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(859, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(125, 561)
        Me.Panel1.TabIndex = 121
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
        Me.ButtExit.Location = New System.Drawing.Point(9, 518)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(105, 35)
        Me.ButtExit.TabIndex = 115
        Me.ButtExit.Text = "Close"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ButtClosing
        '
        Me.ButtClosing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtClosing.BackColor = System.Drawing.Color.White
        Me.ButtClosing.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtClosing.FlatAppearance.BorderSize = 2
        Me.ButtClosing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtClosing.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtClosing.Image = CType(resources.GetObject("ButtClosing.Image"), System.Drawing.Image)
        Me.ButtClosing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtClosing.Location = New System.Drawing.Point(9, 475)
        Me.ButtClosing.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtClosing.Name = "ButtClosing"
        Me.ButtClosing.Size = New System.Drawing.Size(105, 35)
        Me.ButtClosing.TabIndex = 114
        Me.ButtClosing.Text = "Day Close"
        Me.ButtClosing.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtClosing.UseVisualStyleBackColor = False
        '
        'TxtDE
        '
        Me.TxtDE.AutoCompleteCustomSource.AddRange(New String() {"Male", "Female", "Other"})
        Me.TxtDE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtDE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtDE.BackColor = System.Drawing.Color.White
        Me.TxtDE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDE.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDE.ForeColor = System.Drawing.Color.Blue
        Me.TxtDE.Location = New System.Drawing.Point(562, 29)
        Me.TxtDE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtDE.Name = "TxtDE"
        Me.TxtDE.ReadOnly = True
        Me.TxtDE.Size = New System.Drawing.Size(122, 18)
        Me.TxtDE.TabIndex = 124
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(363, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 26)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Date to Close:-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtLastDE
        '
        Me.TxtLastDE.AutoCompleteCustomSource.AddRange(New String() {"Male", "Female", "Other"})
        Me.TxtLastDE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TxtLastDE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtLastDE.BackColor = System.Drawing.Color.White
        Me.TxtLastDE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtLastDE.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLastDE.ForeColor = System.Drawing.Color.Blue
        Me.TxtLastDE.Location = New System.Drawing.Point(211, 29)
        Me.TxtLastDE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtLastDE.Name = "TxtLastDE"
        Me.TxtLastDE.ReadOnly = True
        Me.TxtLastDE.Size = New System.Drawing.Size(122, 18)
        Me.TxtLastDE.TabIndex = 122
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(12, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(325, 28)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Last date of Day End:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmDayEndEng
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.TxtDE)
        Me.Controls.Add(Me.TxtLastDE)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmDayEndEng"
        Me.Text = "Day End"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents ButtClosing As System.Windows.Forms.Button
    Friend WithEvents TxtDE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtLastDE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
