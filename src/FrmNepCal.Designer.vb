<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNepCal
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblCode = New System.Windows.Forms.Label
        Me.TxtNepDate = New System.Windows.Forms.MaskedTextBox
        Me.BtnPrv = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LstMonth = New System.Windows.Forms.ListBox
        Me.TxtMonth = New System.Windows.Forms.TextBox
        Me.TxtTotDays = New System.Windows.Forms.TextBox
        Me.TxtStDay = New System.Windows.Forms.TextBox
        Me.BimGrid = New FlexCell.Grid
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblCode)
        Me.Panel1.Controls.Add(Me.TxtNepDate)
        Me.Panel1.Controls.Add(Me.BtnPrv)
        Me.Panel1.Controls.Add(Me.BtnNext)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(214, 36)
        Me.Panel1.TabIndex = 14
        '
        'LblCode
        '
        Me.LblCode.AutoSize = True
        Me.LblCode.Location = New System.Drawing.Point(104, 7)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(15, 17)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "0"
        Me.LblCode.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblCode.Visible = False
        '
        'TxtNepDate
        '
        Me.TxtNepDate.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNepDate.Location = New System.Drawing.Point(3, 4)
        Me.TxtNepDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNepDate.Mask = "0000.00.00"
        Me.TxtNepDate.Name = "TxtNepDate"
        Me.TxtNepDate.Size = New System.Drawing.Size(95, 26)
        Me.TxtNepDate.TabIndex = 5
        '
        'BtnPrv
        '
        Me.BtnPrv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrv.Location = New System.Drawing.Point(152, 3)
        Me.BtnPrv.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnPrv.Name = "BtnPrv"
        Me.BtnPrv.Size = New System.Drawing.Size(29, 30)
        Me.BtnPrv.TabIndex = 3
        Me.BtnPrv.Text = "<"
        Me.BtnPrv.UseVisualStyleBackColor = True
        '
        'BtnNext
        '
        Me.BtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnNext.Location = New System.Drawing.Point(183, 3)
        Me.BtnNext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(29, 30)
        Me.BtnNext.TabIndex = 4
        Me.BtnNext.Text = ">"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LstMonth)
        Me.Panel2.Controls.Add(Me.TxtMonth)
        Me.Panel2.Controls.Add(Me.TxtTotDays)
        Me.Panel2.Controls.Add(Me.TxtStDay)
        Me.Panel2.Controls.Add(Me.BimGrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(214, 179)
        Me.Panel2.TabIndex = 15
        '
        'LstMonth
        '
        Me.LstMonth.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstMonth.FormattingEnabled = True
        Me.LstMonth.ItemHeight = 18
        Me.LstMonth.Items.AddRange(New Object() {"a}zfv", "h]i&", "c;f/", ">fj)f", "efb|", "cflZjg", "sflt{s", "d+l;/", "kf}if", "df#", "kmfNu"")f", "r}q"})
        Me.LstMonth.Location = New System.Drawing.Point(14, 346)
        Me.LstMonth.Name = "LstMonth"
        Me.LstMonth.Size = New System.Drawing.Size(52, 76)
        Me.LstMonth.TabIndex = 21
        '
        'TxtMonth
        '
        Me.TxtMonth.Font = New System.Drawing.Font("Soldavo", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMonth.Location = New System.Drawing.Point(98, 308)
        Me.TxtMonth.Name = "TxtMonth"
        Me.TxtMonth.Size = New System.Drawing.Size(36, 24)
        Me.TxtMonth.TabIndex = 20
        Me.TxtMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTotDays
        '
        Me.TxtTotDays.Font = New System.Drawing.Font("Soldavo", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotDays.Location = New System.Drawing.Point(56, 308)
        Me.TxtTotDays.Name = "TxtTotDays"
        Me.TxtTotDays.Size = New System.Drawing.Size(36, 24)
        Me.TxtTotDays.TabIndex = 19
        Me.TxtTotDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtStDay
        '
        Me.TxtStDay.Font = New System.Drawing.Font("Soldavo", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStDay.Location = New System.Drawing.Point(14, 308)
        Me.TxtStDay.Name = "TxtStDay"
        Me.TxtStDay.Size = New System.Drawing.Size(36, 24)
        Me.TxtStDay.TabIndex = 18
        Me.TxtStDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BimGrid
        '
        Me.BimGrid.CheckedImage = Nothing
        Me.BimGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BimGrid.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BimGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BimGrid.Location = New System.Drawing.Point(0, 0)
        Me.BimGrid.Name = "BimGrid"
        Me.BimGrid.Size = New System.Drawing.Size(214, 179)
        Me.BimGrid.TabIndex = 0
        Me.BimGrid.UncheckedImage = Nothing
        '
        'FrmNepCal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(214, 215)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmNepCal"
        Me.Text = "नेपाली पात्रो"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtNepDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BtnPrv As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LstMonth As System.Windows.Forms.ListBox
    Friend WithEvents TxtMonth As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotDays As System.Windows.Forms.TextBox
    Friend WithEvents TxtStDay As System.Windows.Forms.TextBox
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents LblCode As System.Windows.Forms.Label
End Class
