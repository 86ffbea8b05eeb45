<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRegister))
        Me.TxtMCode = New System.Windows.Forms.MaskedTextBox()
        Me.LblAcc = New System.Windows.Forms.Label()
        Me.ButtLoad = New System.Windows.Forms.Button()
        Me.BtnRegister = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TxtDBMac = New System.Windows.Forms.TextBox()
        Me.TxtMyMac = New System.Windows.Forms.TextBox()
        Me.BtnActivate = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TxtPCode = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtMCode
        '
        Me.TxtMCode.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtMCode.Location = New System.Drawing.Point(240, 10)
        Me.TxtMCode.Mask = "0000-0000-0000-0000"
        Me.TxtMCode.Name = "TxtMCode"
        Me.TxtMCode.Size = New System.Drawing.Size(179, 29)
        Me.TxtMCode.TabIndex = 135
        '
        'LblAcc
        '
        Me.LblAcc.BackColor = System.Drawing.Color.White
        Me.LblAcc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblAcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAcc.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAcc.ForeColor = System.Drawing.Color.Maroon
        Me.LblAcc.Location = New System.Drawing.Point(98, 13)
        Me.LblAcc.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.LblAcc.Name = "LblAcc"
        Me.LblAcc.Size = New System.Drawing.Size(149, 24)
        Me.LblAcc.TabIndex = 132
        Me.LblAcc.Text = "Machine Code:-"
        Me.LblAcc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtLoad
        '
        Me.ButtLoad.BackColor = System.Drawing.Color.White
        Me.ButtLoad.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtLoad.FlatAppearance.BorderSize = 2
        Me.ButtLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtLoad.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtLoad.Image = CType(resources.GetObject("ButtLoad.Image"), System.Drawing.Image)
        Me.ButtLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtLoad.Location = New System.Drawing.Point(279, 147)
        Me.ButtLoad.Name = "ButtLoad"
        Me.ButtLoad.Size = New System.Drawing.Size(104, 32)
        Me.ButtLoad.TabIndex = 107
        Me.ButtLoad.Text = "Load"
        Me.ButtLoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtLoad.UseVisualStyleBackColor = False
        '
        'BtnRegister
        '
        Me.BtnRegister.BackColor = System.Drawing.Color.White
        Me.BtnRegister.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnRegister.FlatAppearance.BorderSize = 2
        Me.BtnRegister.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRegister.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRegister.Image = CType(resources.GetObject("BtnRegister.Image"), System.Drawing.Image)
        Me.BtnRegister.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRegister.Location = New System.Drawing.Point(217, 183)
        Me.BtnRegister.Name = "BtnRegister"
        Me.BtnRegister.Size = New System.Drawing.Size(98, 32)
        Me.BtnRegister.TabIndex = 130
        Me.BtnRegister.Text = "Register"
        Me.BtnRegister.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnRegister.UseVisualStyleBackColor = False
        '
        'ButtExit
        '
        Me.ButtExit.BackColor = System.Drawing.Color.White
        Me.ButtExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtExit.FlatAppearance.BorderSize = 2
        Me.ButtExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtExit.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtExit.Image = CType(resources.GetObject("ButtExit.Image"), System.Drawing.Image)
        Me.ButtExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtExit.Location = New System.Drawing.Point(321, 183)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(98, 32)
        Me.ButtExit.TabIndex = 131
        Me.ButtExit.Text = "Exit"
        Me.ButtExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExit.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 14)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(377, 121)
        Me.ListBox1.TabIndex = 115
        '
        'TxtDBMac
        '
        Me.TxtDBMac.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDBMac.Location = New System.Drawing.Point(6, 146)
        Me.TxtDBMac.Name = "TxtDBMac"
        Me.TxtDBMac.Size = New System.Drawing.Size(249, 29)
        Me.TxtDBMac.TabIndex = 116
        '
        'TxtMyMac
        '
        Me.TxtMyMac.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMyMac.Location = New System.Drawing.Point(6, 181)
        Me.TxtMyMac.Name = "TxtMyMac"
        Me.TxtMyMac.Size = New System.Drawing.Size(249, 29)
        Me.TxtMyMac.TabIndex = 117
        '
        'BtnActivate
        '
        Me.BtnActivate.BackColor = System.Drawing.Color.White
        Me.BtnActivate.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BtnActivate.FlatAppearance.BorderSize = 2
        Me.BtnActivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnActivate.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnActivate.Image = CType(resources.GetObject("BtnActivate.Image"), System.Drawing.Image)
        Me.BtnActivate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnActivate.Location = New System.Drawing.Point(15, 183)
        Me.BtnActivate.Name = "BtnActivate"
        Me.BtnActivate.Size = New System.Drawing.Size(104, 32)
        Me.BtnActivate.TabIndex = 139
        Me.BtnActivate.Text = "Activate"
        Me.BtnActivate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnActivate.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(407, 94)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GBox
        '
        Me.GBox.Controls.Add(Me.ListBox1)
        Me.GBox.Controls.Add(Me.TxtDBMac)
        Me.GBox.Controls.Add(Me.TxtMyMac)
        Me.GBox.Controls.Add(Me.ButtLoad)
        Me.GBox.Location = New System.Drawing.Point(15, 230)
        Me.GBox.Name = "GBox"
        Me.GBox.Size = New System.Drawing.Size(389, 222)
        Me.GBox.TabIndex = 136
        Me.GBox.TabStop = False
        Me.GBox.Visible = False
        '
        'TxtPCode
        '
        Me.TxtPCode.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPCode.ForeColor = System.Drawing.Color.Blue
        Me.TxtPCode.Location = New System.Drawing.Point(240, 48)
        Me.TxtPCode.Mask = "0000-0000-0000-0000"
        Me.TxtPCode.Name = "TxtPCode"
        Me.TxtPCode.Size = New System.Drawing.Size(179, 29)
        Me.TxtPCode.TabIndex = 134
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(97, 48)
        Me.Label4.Margin = New System.Windows.Forms.Padding(10, 50, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 24)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "Product ID Code:-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(82, 73)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 138
        Me.PictureBox1.TabStop = False
        '
        'FrmRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(426, 224)
        Me.Controls.Add(Me.TxtMCode)
        Me.Controls.Add(Me.LblAcc)
        Me.Controls.Add(Me.BtnRegister)
        Me.Controls.Add(Me.ButtExit)
        Me.Controls.Add(Me.BtnActivate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GBox)
        Me.Controls.Add(Me.TxtPCode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "FrmRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "सफ्टवयर रजिष्ट्रर"
        Me.GBox.ResumeLayout(False)
        Me.GBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtMCode As MaskedTextBox
    Friend WithEvents LblAcc As Label
    Friend WithEvents ButtLoad As Button
    Friend WithEvents BtnRegister As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents TxtDBMac As TextBox
    Friend WithEvents TxtMyMac As TextBox
    Friend WithEvents BtnActivate As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GBox As GroupBox
    Friend WithEvents TxtPCode As MaskedTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
