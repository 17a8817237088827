Namespace Global.DordaFen
Partial Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents LedgerMainTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMainTBLBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LedgerMainTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerMainTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FillByLedLedgerNameLedBranchLedDateToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedLedgerNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedLedgerNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedLedgerNameLedBranchLedDateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BranchCmb As System.Windows.Forms.ComboBox
    Friend WithEvents BranchHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents BranchLabel As System.Windows.Forms.Label
    Friend WithEvents FromDateLabel As System.Windows.Forms.Label
    Friend WithEvents ToDateLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransactionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TransactionsTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GridsSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DifferenceLabel As System.Windows.Forms.Label
    Friend WithEvents VoucherComparisonLabel As System.Windows.Forms.Label
    Friend WithEvents VoucherCountDifferenceLabel As System.Windows.Forms.Label
    Friend WithEvents VoucherViewLabel As System.Windows.Forms.Label
    Friend WithEvents VoucherViewCmb As System.Windows.Forms.ComboBox
    Friend WithEvents ReconciliationNoticeLabel As Label
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
End Class
End Namespace
