Namespace Global.DordaFen
Partial Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedLedgerNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedLedgerNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedLedgerNameStatementToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByLedLedgerNameLedBranchLedgerToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedLedgerNameToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedLedgerNameToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedLedgerNameLedBranchLedgerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByLedLedgerNameLedBranchLedDateToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedLedgerNameToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedLedgerNameToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedBranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedLedgerNameLedBranchLedDateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents pdcpickerstart As System.Windows.Forms.DateTimePicker
    Friend WithEvents FillByLedLedgerNameLedDateRangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedLedgerNameToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedLedgerNameToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDateToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDateToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDate2ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDate2ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedLedgerNameLedDateRangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImportNewTemplatesFromStoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportTemplatesFromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ReDesignTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillByLedNameAnyWhereToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedNameAnyWhereToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents SerchTimer As System.Windows.Forms.Timer
    Friend WithEvents AccountNameLBL As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
End Class
End Namespace
