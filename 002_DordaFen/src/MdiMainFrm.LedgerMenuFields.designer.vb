Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ItemSearchModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents PackageLBL As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LedgersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuppliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncomesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgersToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CapitalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixedAssetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanReceivablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanPayablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msglbl As System.Windows.Forms.Label
    Friend WithEvents distseclbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents ManagementToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProjectManagementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServiceCenterManagementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AMCAnnualMaintanceManagementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesManagementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseManagementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GSTAnalysisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrdtSelectTXT As TextBox
    Friend WithEvents BranchSummaryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OutstandingBillsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComTransactionQRcodeTextBox As TextBox
    Friend WithEvents ComBatchWiseCostingTextBox As TextBox
    Friend WithEvents StartDate As DateTimePicker
    Friend WithEvents Timer1 As Timer
    Friend WithEvents EndDate As DateTimePicker
    Friend WithEvents UpcomingCount As Button
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents BatchCodeRateUpdaterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents dailysummarybtn As Button
    Friend WithEvents DutyAndTaxesPostingTextBox As TextBox
    Friend WithEvents PermissionLBL As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents CompBasicSettingsTextBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Uinterface As TextBox
    Friend WithEvents SalesOrderShiftTimer As Timer
    Friend WithEvents SalesShiftTimer As Timer
End Class
End Namespace
