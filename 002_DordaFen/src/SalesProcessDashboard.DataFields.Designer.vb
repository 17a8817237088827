Namespace Global.DordaFen
Partial Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedgerMainTBLBindingSource As BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents FillByLedStatusLedBranchLedVoucherTypeToolStrip As ToolStrip
    Friend WithEvents LedStatusToolStripLabel As ToolStripLabel
    Friend WithEvents LedStatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedBranchToolStripLabel As ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedStatusLedBranchLedVoucherTypeToolStripButton As ToolStripButton
    Friend WithEvents FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip As ToolStrip
    Friend WithEvents LedStatusToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedStatusToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedBranchToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedVoucherTypeToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedVoucherTypeToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedDateToolStripLabel As ToolStripLabel
    Friend WithEvents LedDateToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedDate2ToolStripLabel As ToolStripLabel
    Friend WithEvents LedDate2ToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton As ToolStripButton
    Friend WithEvents TransactionSingleTBLDataGridView As DataGridView
    Friend WithEvents TransactionsTBLBindingSource As BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TransactionsTBLDataGridView As DataGridView
    Friend WithEvents FillByMVoucherNameMPartyMInvNoMBranchToolStrip As ToolStrip
    Friend WithEvents MVoucherNameToolStripLabel As ToolStripLabel
    Friend WithEvents MVoucherNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents MPartyToolStripLabel As ToolStripLabel
    Friend WithEvents MPartyToolStripTextBox As ToolStripTextBox
    Friend WithEvents MInvNoToolStripLabel As ToolStripLabel
    Friend WithEvents MInvNoToolStripTextBox As ToolStripTextBox
    Friend WithEvents MBranchToolStripLabel As ToolStripLabel
    Friend WithEvents MBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMVoucherNameMPartyMInvNoMBranchToolStripButton As ToolStripButton
    Friend WithEvents LedgerMainTBLDataGridView As DataGridView
    Friend WithEvents Button7 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents transactionpnl As Panel
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents MProcessStatus As DataGridViewTextBoxColumn
    Friend WithEvents BackBtn As Button
    Friend WithEvents journalpnl As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents MSParyt As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents MSProcessStatus As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
End Class
End Namespace
