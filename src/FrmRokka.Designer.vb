<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRokka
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRokka))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtRokka = New System.Windows.Forms.Button()
        Me.ButtFukuwa = New System.Windows.Forms.Button()
        Me.ButtShow = New System.Windows.Forms.Button()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.ButtPrint = New System.Windows.Forms.Button()
        Me.ButtExport = New System.Windows.Forms.Button()
        Me.CmbFilter = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BimGrid = New FlexCell.Grid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.CmbNameList = New System.Windows.Forms.ComboBox()
        Me.TxtReson = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstAccType = New System.Windows.Forms.ListBox()
        Me.TxtMembID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtIDNO = New System.Windows.Forms.TextBox()
        Me.lblAC = New System.Windows.Forms.Label()
        Me.CmbAccType = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LstAccNo = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.ButtRokka)
        Me.Panel1.Controls.Add(Me.ButtFukuwa)
        Me.Panel1.Controls.Add(Me.ButtShow)
        Me.Panel1.Controls.Add(Me.ButtExit)
        Me.Panel1.Controls.Add(Me.ButtPrint)
        Me.Panel1.Controls.Add(Me.ButtExport)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(861, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(123, 561)
        Me.Panel1.TabIndex = 122
        '
        'ButtRokka
        '
        Me.ButtRokka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtRokka.BackColor = System.Drawing.Color.White
        Me.ButtRokka.Enabled = False
        Me.ButtRokka.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtRokka.FlatAppearance.BorderSize = 2
        Me.ButtRokka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtRokka.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtRokka.Image = CType(resources.GetObject("ButtRokka.Image"), System.Drawing.Image)
        Me.ButtRokka.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtRokka.Location = New System.Drawing.Point(11, 336)
        Me.ButtRokka.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtRokka.Name = "ButtRokka"
        Me.ButtRokka.Size = New System.Drawing.Size(105, 35)
        Me.ButtRokka.TabIndex = 127
        Me.ButtRokka.Text = "रोक्का गर्ने"
        Me.ButtRokka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtRokka.UseVisualStyleBackColor = False
        '
        'ButtFukuwa
        '
        Me.ButtFukuwa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtFukuwa.BackColor = System.Drawing.Color.White
        Me.ButtFukuwa.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ButtFukuwa.FlatAppearance.BorderSize = 2
        Me.ButtFukuwa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtFukuwa.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtFukuwa.Image = CType(resources.GetObject("ButtFukuwa.Image"), System.Drawing.Image)
        Me.ButtFukuwa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtFukuwa.Location = New System.Drawing.Point(11, 381)
        Me.ButtFukuwa.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtFukuwa.Name = "ButtFukuwa"
        Me.ButtFukuwa.Size = New System.Drawing.Size(105, 35)
        Me.ButtFukuwa.TabIndex = 125
        Me.ButtFukuwa.Text = "फुकुवा गर्ने"
        Me.ButtFukuwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtFukuwa.UseVisualStyleBackColor = False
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
        Me.ButtShow.Location = New System.Drawing.Point(11, 291)
        Me.ButtShow.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtShow.Name = "ButtShow"
        Me.ButtShow.Size = New System.Drawing.Size(105, 35)
        Me.ButtShow.TabIndex = 116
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
        Me.ButtExit.Location = New System.Drawing.Point(11, 516)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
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
        Me.ButtPrint.Location = New System.Drawing.Point(11, 426)
        Me.ButtPrint.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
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
        Me.ButtExport.Location = New System.Drawing.Point(11, 471)
        Me.ButtExport.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtExport.Name = "ButtExport"
        Me.ButtExport.Size = New System.Drawing.Size(105, 35)
        Me.ButtExport.TabIndex = 113
        Me.ButtExport.Text = "Export"
        Me.ButtExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtExport.UseVisualStyleBackColor = False
        '
        'CmbFilter
        '
        Me.CmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFilter.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbFilter.FormattingEnabled = True
        Me.CmbFilter.Items.AddRange(New Object() {"शेयर", "निक्षेप"})
        Me.CmbFilter.Location = New System.Drawing.Point(127, 13)
        Me.CmbFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFilter.Name = "CmbFilter"
        Me.CmbFilter.Size = New System.Drawing.Size(100, 26)
        Me.CmbFilter.TabIndex = 130
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(12, 10)
        Me.Label3.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 33)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "कारोवारको प्रकारः"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.BimGrid.Size = New System.Drawing.Size(861, 466)
        Me.BimGrid.TabIndex = 123
        Me.BimGrid.UncheckedImage = Nothing
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BimGrid)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(861, 466)
        Me.Panel2.TabIndex = 124
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LstAccNo)
        Me.Panel3.Controls.Add(Me.txtCode)
        Me.Panel3.Controls.Add(Me.CmbNameList)
        Me.Panel3.Controls.Add(Me.TxtReson)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.lstAccType)
        Me.Panel3.Controls.Add(Me.TxtMembID)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.TxtIDNO)
        Me.Panel3.Controls.Add(Me.lblAC)
        Me.Panel3.Controls.Add(Me.CmbAccType)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.CmbFilter)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(861, 95)
        Me.Panel3.TabIndex = 125
        '
        'txtCode
        '
        Me.txtCode.Enabled = False
        Me.txtCode.Location = New System.Drawing.Point(774, 118)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(78, 25)
        Me.txtCode.TabIndex = 191
        '
        'CmbNameList
        '
        Me.CmbNameList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbNameList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbNameList.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbNameList.FormattingEnabled = True
        Me.CmbNameList.Location = New System.Drawing.Point(12, 54)
        Me.CmbNameList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbNameList.Name = "CmbNameList"
        Me.CmbNameList.Size = New System.Drawing.Size(237, 26)
        Me.CmbNameList.TabIndex = 190
        Me.CmbNameList.Tag = "0"
        Me.CmbNameList.Text = "नाम खोज्न यहाँ लेख्नुहोस"
        '
        'TxtReson
        '
        Me.TxtReson.BackColor = System.Drawing.Color.White
        Me.TxtReson.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtReson.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReson.ForeColor = System.Drawing.Color.Blue
        Me.TxtReson.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtReson.Location = New System.Drawing.Point(374, 57)
        Me.TxtReson.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtReson.Name = "TxtReson"
        Me.TxtReson.Size = New System.Drawing.Size(309, 19)
        Me.TxtReson.TabIndex = 189
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(280, 52)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(403, 27)
        Me.Label2.TabIndex = 188
        Me.Label2.Text = "रोक्काको कारणः"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstAccType
        '
        Me.lstAccType.FormattingEnabled = True
        Me.lstAccType.ItemHeight = 17
        Me.lstAccType.Location = New System.Drawing.Point(747, 149)
        Me.lstAccType.Name = "lstAccType"
        Me.lstAccType.Size = New System.Drawing.Size(105, 21)
        Me.lstAccType.TabIndex = 187
        Me.lstAccType.Visible = False
        '
        'TxtMembID
        '
        Me.TxtMembID.BackColor = System.Drawing.Color.White
        Me.TxtMembID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtMembID.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMembID.ForeColor = System.Drawing.Color.Blue
        Me.TxtMembID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtMembID.Location = New System.Drawing.Point(772, 59)
        Me.TxtMembID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMembID.Name = "TxtMembID"
        Me.TxtMembID.Size = New System.Drawing.Size(80, 19)
        Me.TxtMembID.TabIndex = 186
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(715, 54)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 27)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "सदस्य नं."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIDNO
        '
        Me.TxtIDNO.BackColor = System.Drawing.Color.White
        Me.TxtIDNO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIDNO.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDNO.ForeColor = System.Drawing.Color.Blue
        Me.TxtIDNO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtIDNO.Location = New System.Drawing.Point(772, 17)
        Me.TxtIDNO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtIDNO.Name = "TxtIDNO"
        Me.TxtIDNO.Size = New System.Drawing.Size(80, 19)
        Me.TxtIDNO.TabIndex = 184
        '
        'lblAC
        '
        Me.lblAC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAC.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAC.ForeColor = System.Drawing.Color.Maroon
        Me.lblAC.Location = New System.Drawing.Point(715, 12)
        Me.lblAC.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.lblAC.Name = "lblAC"
        Me.lblAC.Size = New System.Drawing.Size(140, 27)
        Me.lblAC.TabIndex = 183
        Me.lblAC.Text = "खाता नं.:"
        Me.lblAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmbAccType
        '
        Me.CmbAccType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAccType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbAccType.Font = New System.Drawing.Font("Soldavo", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAccType.ForeColor = System.Drawing.Color.Blue
        Me.CmbAccType.FormattingEnabled = True
        Me.CmbAccType.Location = New System.Drawing.Point(374, 13)
        Me.CmbAccType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccType.Name = "CmbAccType"
        Me.CmbAccType.Size = New System.Drawing.Size(309, 26)
        Me.CmbAccType.TabIndex = 181
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(280, 10)
        Me.Label11.Margin = New System.Windows.Forms.Padding(12, 65, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(403, 33)
        Me.Label11.TabIndex = 182
        Me.Label11.Text = "खाताको प्रकारः"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LstAccNo
        '
        Me.LstAccNo.FormattingEnabled = True
        Me.LstAccNo.ItemHeight = 17
        Me.LstAccNo.Location = New System.Drawing.Point(482, 150)
        Me.LstAccNo.Name = "LstAccNo"
        Me.LstAccNo.Size = New System.Drawing.Size(101, 21)
        Me.LstAccNo.TabIndex = 192
        '
        'FrmRokka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Nirmala UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmRokka"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "खाता रोक्का/फुकुवा"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CmbFilter As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtRokka As Button
    Friend WithEvents ButtFukuwa As Button
    Friend WithEvents ButtShow As Button
    Friend WithEvents ButtExit As Button
    Friend WithEvents ButtPrint As Button
    Friend WithEvents ButtExport As Button
    Friend WithEvents BimGrid As FlexCell.Grid
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CmbAccType As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TxtIDNO As TextBox
    Friend WithEvents lblAC As Label
    Friend WithEvents TxtMembID As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents lstAccType As ListBox
    Friend WithEvents TxtReson As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CmbNameList As ComboBox
    Friend WithEvents txtCode As TextBox
    Friend WithEvents LstAccNo As ListBox
End Class
