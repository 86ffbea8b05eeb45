Partial Class MuliFormNep
    Inherits System.Windows.Forms.Form

    Friend WithEvents mcPayStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcPayable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcSalSheet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcPayAmtList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecvl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcRecStmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcReceivable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcRecAmtList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcMulKhata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcSingleLedg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mcFixAset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcEOD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mcEOY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuReport As ToolStripMenuItem
    Friend WithEvents mcDayBook As ToolStripMenuItem
    Friend WithEvents mcJournal As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MenuMoreReports As ToolStripMenuItem
    Friend WithEvents mcIncExp As ToolStripMenuItem
    Friend WithEvents mcProfitLoss As ToolStripMenuItem
    Friend WithEvents mcBalSheet As ToolStripMenuItem
    Friend WithEvents mcTrialBal As ToolStripMenuItem
    Friend WithEvents MenuSetting As ToolStripMenuItem
    Friend WithEvents mcSQL As ToolStripMenuItem
    Friend WithEvents mcRegister As ToolStripMenuItem
    Friend WithEvents mcUserSetting As ToolStripMenuItem
    Friend WithEvents mcDBkUP As ToolStripMenuItem
    Friend WithEvents चरटपरतवदनToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mcSamabesi As ToolStripMenuItem
    Friend WithEvents mcMfinRep As ToolStripMenuItem
    Friend WithEvents mcBasicSett As ToolStripMenuItem
    Friend WithEvents mcSubLedg As ToolStripMenuItem
    Friend WithEvents mcRptDgnr As ToolStripMenuItem
    Friend WithEvents mcSpreadRate As ToolStripMenuItem
    Friend WithEvents mcPEARLS As ToolStripMenuItem
    Friend WithEvents mcMembStmnt As ToolStripMenuItem
    Friend WithEvents mcFatbari As ToolStripMenuItem
    Friend WithEvents mcCashFlow As ToolStripMenuItem
    Friend WithEvents mcDepCheck As ToolStripMenuItem
    Friend WithEvents mnuBanka As ToolStripMenuItem
    Friend WithEvents mcBankDep As ToolStripMenuItem
    Friend WithEvents mcBankWdl As ToolStripMenuItem
    Friend WithEvents mcBankCheq As ToolStripMenuItem
    Friend WithEvents mcpayback As ToolStripMenuItem
    Friend WithEvents MenuEdit As ToolStripMenuItem
    Friend WithEvents mcEditTrans As ToolStripMenuItem
    Friend WithEvents mcNewTrans As ToolStripMenuItem
    Friend WithEvents mcWindows As ToolStripMenuItem
    Friend WithEvents mcNewMicroGrp As ToolStripMenuItem

    Private Sub InitializeComponentPart4()
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 742)
        Me.Controls.Add(Me.GrpBrCode)
        Me.Controls.Add(Me.GrpNameList)
        Me.Controls.Add(Me.LstEng)
        Me.Controls.Add(Me.LstNep)
        Me.Controls.Add(Me.LstFont)
        Me.Controls.Add(Me.RtfHelp)
        Me.Controls.Add(Me.MainGrid)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.ContextMenuStrip = Me.ConMenu
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MuliFormNep"
        Me.Text = "Soldavo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

End Class
