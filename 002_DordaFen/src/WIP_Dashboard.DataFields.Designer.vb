Namespace Global.DordaFen
Partial Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents WIPStagesBindingSource As BindingSource
    Friend WithEvents WIPStagesTableAdapter As DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents WIPStagesBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents WIPStagesBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents WIPStagesDataGridView As DataGridView
    Friend WithEvents ProjectHeadTableAdapter As DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter
    Friend WithEvents ProjectHeadBindingSource As BindingSource
    Friend WithEvents FillByStatusBranchToolStrip As ToolStrip
    Friend WithEvents ProjectStatusToolStripLabel As ToolStripLabel
    Friend WithEvents ProjectStatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents ProjBranchToolStripLabel As ToolStripLabel
    Friend WithEvents ProjBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByStatusBranchToolStripButton As ToolStripButton
    Friend WithEvents AddStageButton As Button
    Friend WithEvents EditStageBtn As Button
    Friend WithEvents StageReOrderCheck As CheckBox
    Friend WithEvents SaveSortOrder As Button
    Friend WithEvents DeletStageBtn As Button
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents NewBtn As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents StagePanel As Panel
    Friend WithEvents UpdateStagesChk As CheckBox
    Friend WithEvents TransactionSingleTBLBindingSource As BindingSource
    Friend WithEvents TransactionSingleTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter
    Friend WithEvents TransactionSingleTBLDataGridView As DataGridView
    Friend WithEvents LedgerVoucherTBLBindingSource As BindingSource
    Friend WithEvents LedgerVoucherTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents LedgerVoucherTBLDataGridView As DataGridView
    Friend WithEvents FillByMSBranchMSWIPRefToolStrip As ToolStrip
    Friend WithEvents MSBranchToolStripLabel As ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents MSWIPRefToolStripLabel As ToolStripLabel
    Friend WithEvents MSWIPRefToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMSBranchMSWIPRefToolStripButton As ToolStripButton
    Friend WithEvents FillByPBToolStrip As ToolStrip
    Friend WithEvents LedSingProjectRefToolStripLabel As ToolStripLabel
    Friend WithEvents LedSingProjectRefToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedSinBranchToolStripLabel As ToolStripLabel
    Friend WithEvents LedSinBranchToolStripTextBox As ToolStripTextBox
End Class
End Namespace
