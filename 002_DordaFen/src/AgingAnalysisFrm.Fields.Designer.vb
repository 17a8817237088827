Namespace Global.DordaFen
Partial Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents LedgerHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents TotalsPanel As Panel
    Friend WithEvents TotalsDataGridView As DataGridView
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents AsOfDateTimePicker As DateTimePicker
    Friend WithEvents PartyCombo As ComboBox
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton
    Friend WithEvents GenerateBtn As Button
    Friend WithEvents VeryOldDatePicker As DateTimePicker
    Friend WithEvents EmployeeCombo As ComboBox
    Friend WithEvents BranchCombo As ComboBox
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblBindingSource1 As BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents LedDefaultSalesMan As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents Days0to30 As DataGridViewTextBoxColumn
    Friend WithEvents Days31to60 As DataGridViewTextBoxColumn
    Friend WithEvents Days61to90 As DataGridViewTextBoxColumn
    Friend WithEvents Days91to120 As DataGridViewTextBoxColumn
    Friend WithEvents Over120Days As DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents CloseBtn As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents ToExcel As Button
    Friend WithEvents PrintBtn As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
End Class
End Namespace
