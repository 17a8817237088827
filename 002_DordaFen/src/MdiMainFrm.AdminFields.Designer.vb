Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

#Region " Windows Form Designer generated code "

    Friend WithEvents AccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoteSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SMSConfigurationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemindersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndOfTheYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PassLBL As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UserLBL As System.Windows.Forms.Label
    Friend WithEvents ServerLink As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UpdateDBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyLbl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExpiryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelImpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemGroupingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarcodeManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents VoucherSettingTBLTableAdapter As DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VoucherSettingTBLBindingSource As BindingSource
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents inwordsseperatetimer As Timer
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents CostingTextBox As TextBox
    Friend WithEvents NegativeStockProcessTextBox As TextBox
    Friend WithEvents EditRateTextBox As TextBox
    Friend WithEvents DefaultItemSearchModeTextBox As TextBox
    Friend WithEvents ChaingeVCDateAndTimeTextBox As TextBox
    Friend WithEvents ZeroValueVoucherProcessTextBox As TextBox
    Friend WithEvents ItemDiscountAmtTextBox As TextBox
    Friend WithEvents ItemDiscountPerTextBox As TextBox
    Friend WithEvents BillDiscountTextBox As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents LastINVNoTextBox As TextBox
    Friend WithEvents PrintModeTextBox As TextBox
    Friend WithEvents VoucherBranchTextBox As TextBox
    Friend WithEvents WSearchMRPTextBox As TextBox
    Friend WithEvents WSearchWholeSaleTextBox As TextBox
    Friend WithEvents WSearchRetailTextBox As TextBox
    Friend WithEvents WSearchCostTextBox As TextBox
    Friend WithEvents WSearchBarcodeTextBox As TextBox
    Friend WithEvents WSearchItemCodeTextBox As TextBox
    Friend WithEvents WSearchDefLangTextBox As TextBox
    Friend WithEvents WSearchItemNameTextBox As TextBox
    Friend WithEvents DefMOPTextBox As TextBox
    Friend WithEvents DefEmployeeTextBox As TextBox
    Friend WithEvents DefPriceListTextBox As TextBox
    Friend WithEvents WNetAmtTextBox As TextBox
#End Region

End Class
End Namespace
