Partial Class MuliFormNep
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblWord As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblLastVch As System.Windows.Forms.ToolStripStatusLabel

    Friend WithEvents mcOpnImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RtfHelp As System.Windows.Forms.RichTextBox
    Friend WithEvents OPDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mcVertFrm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcHorzFrm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcTulbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcStbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcClozFrm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblDayStrt As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SVDlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GrpNameList As System.Windows.Forms.GroupBox
    Friend WithEvents CmbNameFind As System.Windows.Forms.ComboBox
    Friend WithEvents LstCustAcc As System.Windows.Forms.ListBox
    Friend WithEvents TxtFrm As System.Windows.Forms.TextBox
    Friend WithEvents mcPhotoSign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SMDayBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMJournal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMCashDep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMCashWD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SMRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SMAcnts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMDepAc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMLonAc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMShrAc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMEmpAc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMCstmrAc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMmainLedg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMNewTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOthTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcCoopShop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcCoopMilk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcCoopElect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcPenalRate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMode As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mcAutoRec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msBanerz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFixAset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewFAreg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFaMagform As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFaOrder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFaDakhila As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuJinsiRep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcErrChecking As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBankStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msSMSform As System.Windows.Forms.ToolStripMenuItem

    Private Sub InitializeComponentPart5()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ConHlpMenu.ResumeLayout(False)
        Me.GrpNameList.ResumeLayout(False)
        Me.GrpNameList.PerformLayout()
        Me.ConMenu.ResumeLayout(False)
        Me.GrpBrCode.ResumeLayout(False)
        Me.GrpBrCode.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
