Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents OpeningBalanceAssetsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VoucherHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ItemsQureyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockLocationHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LocationTransferToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuickVoucherSearchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JournalsSearchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TransactionsSearchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JournalAdvacedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As ToolStripSeparator
    Friend WithEvents ContraReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JournalReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ItemHeadTblBindingSource As BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents LedgerMainTBLBindingSource As BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents LedgerVoucherTBLBindingSource As BindingSource
    Friend WithEvents LedgerVoucherTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents AssignRawMaterialsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BudgetAndControllingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockTransferConfermationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AreaOfPartyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BackcolorTimer As Timer
    Friend WithEvents CashBtn As Button
    Friend WithEvents UpdateDataEntryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdatateCostValueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdateStatementReferToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents DataEntryUpdBindingSource As BindingSource
    Friend WithEvents DataEntryUpdTableAdapter As DordaFenDBDataSetTableAdapters.DataEntryUpdTableAdapter
    Friend WithEvents UpdateAccountSpecificToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TransactionUpdV2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChequeRegisterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoginAcivitySaveTimer As Timer
    Friend WithEvents ActivityMonitorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReConnectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DashBoardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FinancialStatusDashboardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TransactionsDashboardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatementLockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ItemsearchToolStripMenuItem As ToolStripMenuItem
End Class
