Imports System.Data.SqlClient

Partial Class MenueFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AnalysisPnl As Panel
    Friend WithEvents NetProfitBtn As Button
    Friend WithEvents ProfitAnBtn As Button
    Friend WithEvents SettingPnl As Panel
    Friend WithEvents Button17 As Button
    Friend WithEvents SMSSettings As Button
    Friend WithEvents BkpRstrBtn As Button
    Friend WithEvents PriceUpdatorBtn As Button
    Friend WithEvents UserAccounts As Button
    Friend WithEvents ApplicationSetBtn As Button
    Friend WithEvents StockTransferBtn As Button
    Friend WithEvents UnitConvBtn As Button
    Friend WithEvents Manufacturerbtn As Button
    Friend WithEvents RackBtn As Button
    Friend WithEvents TaxClassBtn As Button
    Friend WithEvents BatchBtn As Button
    Friend WithEvents BranchBtn As Button
    Friend WithEvents AccgrpBtn As Button
    Friend WithEvents StkTransferReport As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents VoucherSettingTBLBindingSource As BindingSource
    Friend WithEvents VoucherSettingTBLTableAdapter As DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VoucherSettingTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents VoucherSettingTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents OpenVcBtn As Button
    Friend WithEvents VoucherSettingTBLDataGridView As DataGridView
    Friend WithEvents Button18 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents LocationTransferBtn As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents SalesSubMenue As Panel
    Friend WithEvents PosBtn As Button
    Friend WithEvents ServiceBtn As Button
    Friend WithEvents CashMemoBtn As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents PurchaseSubMenue As Panel
    Friend WithEvents LocalPurchaseBtn As Button
    Friend WithEvents JournalAdvancedBtn As Button
    Friend WithEvents OpeningSubMenue As Panel
End Class
