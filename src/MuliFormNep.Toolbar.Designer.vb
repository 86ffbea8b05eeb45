Partial Class MuliFormNep
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents TulMainGrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents HelpSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents mcNewEmployee As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mcExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcNewShare As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcNewCustomer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcNewSaving As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcNewLoan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuSaving As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepSaving As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainGrid As FlexCell.Grid
    Friend WithEvents TSSLblUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblJodJamma As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mcDepWithdraw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDepInt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepInt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepTalika As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDepAmtList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLoan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuShare As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLonStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLoanInvest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLoanReceive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLonInt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mdLoanInt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLonDetailz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLonAmtList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcMatDeps As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mdDepositDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLoanMat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcLonList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcShrStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcShareSale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcShareRet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSbShr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcShrKitta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcShrMasterList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcDvdnt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcShrAmtList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaybl As System.Windows.Forms.ToolStripMenuItem

    Private Sub InitializeComponentPart3()
        Me.LstEng.Location = New System.Drawing.Point(700, 560)
        Me.LstEng.Name = "LstEng"
        Me.LstEng.Size = New System.Drawing.Size(60, 20)
        Me.LstEng.Visible = False
        Me.LstNep.FormattingEnabled = True
        Me.LstNep.Location = New System.Drawing.Point(760, 560)
        Me.LstNep.Name = "LstNep"
        Me.LstNep.Size = New System.Drawing.Size(60, 20)
        Me.LstNep.Visible = False
        Me.LstFont.FormattingEnabled = True
        Me.LstFont.Location = New System.Drawing.Point(820, 560)
        Me.LstFont.Name = "LstFont"
        Me.LstFont.Size = New System.Drawing.Size(60, 20)
        Me.LstFont.Visible = False
        Me.PrivivikTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainGrid.Rows = 51
        Me.MainGrid.Cols = 13
    End Sub

End Class
