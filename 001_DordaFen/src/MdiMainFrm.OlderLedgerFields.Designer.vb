Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SearchText2 As System.Windows.Forms.TextBox
    Friend WithEvents serchbtn As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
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
    Friend WithEvents ManagementToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServiceCenterManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMCAnnualMaintanceManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSTAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BranchSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutstandingBillsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BatchCodeRateUpdaterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dailysummarybtn As System.Windows.Forms.Button
    Friend WithEvents SalesOrderShiftTimer As System.Windows.Forms.Timer
    Friend WithEvents SalesShiftTimer As System.Windows.Forms.Timer
    Friend WithEvents HorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorizontalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
