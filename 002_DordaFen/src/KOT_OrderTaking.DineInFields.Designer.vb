Namespace Global.DordaFen
Partial Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents DataTab As TabPage
    Friend WithEvents DineInTab As System.Windows.Forms.TabPage
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents KOT_OrderSectionHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KOT_OrderSectionHeadTableAdapter As DordaFenDBDataSetTableAdapters.KOT_OrderSectionHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KOT_OrderSectionHeadBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents KOT_OrderSectionHeadBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KOT_OrderSectionHeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FillByOrderTypeBranchLocationToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OrderTypeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OrderTypeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LocationToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LocationToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByOrderTypeBranchLocationToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LocationCmb As System.Windows.Forms.ComboBox
    Friend WithEvents FillByOrderTypeBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OrderTypeToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OrderTypeToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByOrderTypeBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DineinLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableServeingBtn As System.Windows.Forms.Button
    Friend WithEvents TableEmptyBtn As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Employee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeAwayTab As System.Windows.Forms.TabPage
    Friend WithEvents DeliveryTab As System.Windows.Forms.TabPage
    Friend WithEvents PlatformsTab As System.Windows.Forms.TabPage
    Friend WithEvents DriveTrhroughTab As System.Windows.Forms.TabPage
    Friend WithEvents BookingTab As System.Windows.Forms.TabPage
    Friend WithEvents ProcessingTab As System.Windows.Forms.TabPage
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents FillByLedLedgerTypeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HomeTab As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DriveThroughBtn As System.Windows.Forms.Button
    Friend WithEvents PlatformBtn As System.Windows.Forms.Button
    Friend WithEvents dineinbtn As Button
    Friend WithEvents takeawaybtn As System.Windows.Forms.Button

End Class
End Namespace
