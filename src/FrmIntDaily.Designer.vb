<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIntDaily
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmIntDaily))
        Me.BimGrid = New FlexCell.Grid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtLastPaid = New System.Windows.Forms.TextBox()
        Me.RBSave = New System.Windows.Forms.RadioButton()
        Me.RBLoan = New System.Windows.Forms.RadioButton()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.TxtAccGroup = New System.Windows.Forms.TextBox()
        Me.TxtEnDate = New System.Windows.Forms.MaskedTextBox()
        Me.TxtStDate = New System.Windows.Forms.MaskedTextBox()
        Me.LblDupto = New System.Windows.Forms.Label()
        Me.LblDFrom = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 49)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(436, 512)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TxtLastPaid)
        Me.Panel1.Controls.Add(Me.RBSave)
        Me.Panel1.Controls.Add(Me.RBLoan)
        Me.Panel1.Controls.Add(Me.TxtIDNO)
        Me.Panel1.Controls.Add(Me.TxtAccGroup)
        Me.Panel1.Controls.Add(Me.TxtEnDate)
        Me.Panel1.Controls.Add(Me.TxtStDate)
        Me.Panel1.Controls.Add(Me.LblDupto)
        Me.Panel1.Controls.Add(Me.LblDFrom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 49)
        Me.Panel1.TabIndex = 1
        '
        'TxtLastPaid
        '
        Me.TxtLastPaid.Location = New System.Drawing.Point(194, 75)
        Me.TxtLastPaid.Name = "TxtLastPaid"
        Me.TxtLastPaid.Size = New System.Drawing.Size(74, 20)
        Me.TxtLastPaid.TabIndex = 142
        '
        'RBSave
        '
        Me.RBSave.AutoSize = True
        Me.RBSave.Location = New System.Drawing.Point(366, 74)
        Me.RBSave.Name = "RBSave"
        Me.RBSave.Size = New System.Drawing.Size(58, 17)
        Me.RBSave.TabIndex = 141
        Me.RBSave.Text = "Saving"
        Me.RBSave.UseVisualStyleBackColor = True
        '
        'RBLoan
        '
        Me.RBLoan.AutoSize = True
        Me.RBLoan.Checked = True
        Me.RBLoan.Location = New System.Drawing.Point(297, 74)
        Me.RBLoan.Name = "RBLoan"
        Me.RBLoan.Size = New System.Drawing.Size(49, 17)
        Me.RBLoan.TabIndex = 140
        Me.RBLoan.TabStop = True
        Me.RBLoan.Text = "Loan"
        Me.RBLoan.UseVisualStyleBackColor = True
        '
        'TxtIDNO
        '
        Me.TxtIDNO.Location = New System.Drawing.Point(103, 75)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(74, 20)
        Me.TxtIDNO.TabIndex = 139
        '
        'TxtAccGroup
        '
        Me.TxtAccGroup.Location = New System.Drawing.Point(12, 75)
        Me.TxtAccGroup.Name = "TxtAccGroup"
        Me.TxtAccGroup.Size = New System.Drawing.Size(74, 20)
        Me.TxtAccGroup.TabIndex = 138
        '
        'TxtEnDate
        '
        Me.TxtEnDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtEnDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEnDate.Location = New System.Drawing.Point(297, 9)
        Me.TxtEnDate.Mask = "0000.00.00"
        Me.TxtEnDate.Name = "TxtEnDate"
        Me.TxtEnDate.Size = New System.Drawing.Size(97, 26)
        Me.TxtEnDate.TabIndex = 137
        Me.TxtEnDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtStDate
        '
        Me.TxtStDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStDate.Location = New System.Drawing.Point(82, 9)
        Me.TxtStDate.Mask = "0000.00.00"
        Me.TxtStDate.Name = "TxtStDate"
        Me.TxtStDate.Size = New System.Drawing.Size(100, 26)
        Me.TxtStDate.TabIndex = 136
        Me.TxtStDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblDupto
        '
        Me.LblDupto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblDupto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDupto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDupto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblDupto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblDupto.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDupto.ForeColor = System.Drawing.Color.Maroon
        Me.LblDupto.Image = CType(resources.GetObject("LblDupto.Image"), System.Drawing.Image)
        Me.LblDupto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblDupto.Location = New System.Drawing.Point(261, 6)
        Me.LblDupto.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblDupto.Name = "LblDupto"
        Me.LblDupto.Size = New System.Drawing.Size(163, 30)
        Me.LblDupto.TabIndex = 135
        Me.LblDupto.Text = "सम्मः"
        Me.LblDupto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDFrom
        '
        Me.LblDFrom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDFrom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblDFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblDFrom.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDFrom.ForeColor = System.Drawing.Color.Maroon
        Me.LblDFrom.Location = New System.Drawing.Point(12, 6)
        Me.LblDFrom.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.LblDFrom.Name = "LblDFrom"
        Me.LblDFrom.Size = New System.Drawing.Size(173, 31)
        Me.LblDFrom.TabIndex = 134
        Me.LblDFrom.Text = "मिति देखिः"
        Me.LblDFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FrmIntDaily
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 561)
        Me.Controls.Add(Me.BimGrid)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmIntDaily"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "दैनिक व्याज विवरण"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtEnDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtStDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents LblDupto As System.Windows.Forms.Label
    Friend WithEvents LblDFrom As System.Windows.Forms.Label
    Friend WithEvents TxtIDNO As System.Windows.Forms.TextBox
    Friend WithEvents TxtAccGroup As System.Windows.Forms.TextBox
    Friend WithEvents RBSave As System.Windows.Forms.RadioButton
    Friend WithEvents RBLoan As System.Windows.Forms.RadioButton
    Friend WithEvents TxtLastPaid As System.Windows.Forms.TextBox
End Class
