<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPBUpdates
    Inherits System.Windows.Forms.Form

    'फारमले कम्पोनेन्ट सफा गर्ने विधिलाई ओभरराइड गर्छ।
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

    'विन्डोज फार्म डिजाइनर द्वारा आवश्यक
    Private components As System.ComponentModel.IContainer

    'नोट: निम्न प्रक्रिया विन्डोज फार्म डिजाइनर द्वारा आवश्यक छ।
    'यसलाई विन्डोज फार्म डिजाइनर प्रयोग गरेर परिमार्जन गर्न सकिन्छ।  
    'यसलाई कोड सम्पादक प्रयोग गरेर परिमार्जन नगर्नुहोस्।
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPBUpdates))
        Me.PnlGrid = New System.Windows.Forms.Panel()
        Me.BimGrid = New FlexCell.Grid()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtPost = New System.Windows.Forms.Button()
        Me.PnlGrid.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlGrid
        '
        Me.PnlGrid.Controls.Add(Me.BimGrid)
        Me.PnlGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlGrid.Location = New System.Drawing.Point(0, 127)
        Me.PnlGrid.Name = "PnlGrid"
        Me.PnlGrid.Size = New System.Drawing.Size(498, 176)
        Me.PnlGrid.TabIndex = 0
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
        Me.BimGrid.Size = New System.Drawing.Size(498, 176)
        Me.BimGrid.TabIndex = 224
        Me.BimGrid.UncheckedImage = Nothing
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(498, 101)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'ButtPost
        '
        Me.ButtPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtPost.BackColor = System.Drawing.Color.White
        Me.ButtPost.Enabled = False
        Me.ButtPost.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtPost.FlatAppearance.BorderSize = 2
        Me.ButtPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtPost.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtPost.Image = CType(resources.GetObject("ButtPost.Image"), System.Drawing.Image)
        Me.ButtPost.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtPost.Location = New System.Drawing.Point(12, 84)
        Me.ButtPost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtPost.Name = "ButtPost"
        Me.ButtPost.Size = New System.Drawing.Size(474, 35)
        Me.ButtPost.TabIndex = 3
        Me.ButtPost.Text = "काम सम्पन्न भयो ।"
        Me.ButtPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtPost.UseVisualStyleBackColor = False
        '
        'FrmPBUpdates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 303)
        Me.Controls.Add(Me.ButtPost)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PnlGrid)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmPBUpdates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "असुली तालिका अपडेट"
        Me.PnlGrid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PnlGrid As Panel
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtPost As Button
End Class
