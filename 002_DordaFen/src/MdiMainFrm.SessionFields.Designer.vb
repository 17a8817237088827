Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents InwordsGenerateBtn As System.Windows.Forms.Button
    Friend WithEvents MajorTxt As System.Windows.Forms.TextBox
    Friend WithEvents LoadLetterTxt As System.Windows.Forms.TextBox
    Friend WithEvents FullAmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents AssignRawMaterialsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BudgetAndControllingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockTransferConfermationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreaOfPartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackColorTxt As System.Windows.Forms.TextBox
    Friend WithEvents BackcolorTimer As System.Windows.Forms.Timer
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CashBtn As System.Windows.Forms.Button
    Friend WithEvents UpdateDataEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatateCostValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateStatementReferToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataEntryUpdBindingSource As BindingSource
    Friend WithEvents DataEntryUpdTableAdapter As DordaFenDBDataSetTableAdapters.DataEntryUpdTableAdapter
    Friend WithEvents UpdNameTextBox As TextBox
    Friend WithEvents StatusTextBox As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents UpdateAccountSpecificToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents AutoBackupTxt As TextBox
    Friend WithEvents AutoBackupBtn As Button
    Friend WithEvents TransactionUpdV2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChequeRegisterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DTConText As TextBox
    Friend WithEvents PCNameTxt As TextBox
    Friend WithEvents MainDate As DateTimePicker
    Friend WithEvents MainTime As DateTimePicker
    Friend WithEvents LoginAcivitySaveTimer As Timer
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents ActivityMonitorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InterFaceTxt As TextBox
    Friend WithEvents ReConnectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComCountryLabel2 As Label
    Friend WithEvents ComStateLabel2 As Label
    Friend WithEvents ComTaxTypeLabel1 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents TransactionsDate As DateTimePicker
    Friend WithEvents AutoloadDashTXT As TextBox
    Friend WithEvents DashBoardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FinancialStatusDashboardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TransactionsDashboardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatementLockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ItemsearchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComStockCalculationModeTextBox As TextBox
    Friend WithEvents Button14 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents serchbtn As Button
    Friend WithEvents Button2 As Button
End Class
End Namespace
