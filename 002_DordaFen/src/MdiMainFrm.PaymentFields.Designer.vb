Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements System.Windows.Forms.IMessageFilter

    Friend WithEvents ShiftBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents BankTranferIDorIBANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BankPaymetnQRPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents FTP_TblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FTP_TblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.FTP_TblTableAdapter
    Friend WithEvents BaseFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FTPPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FTPUsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FTPHostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CompolsoryWIPTxt As System.Windows.Forms.TextBox
    Friend WithEvents EmployeePINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiscontinuedModulesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrialBalanceToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ProfitAndLossAccountToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HorizontalToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents VerticalToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents BalanceSheetToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HorizontalToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents VerticalToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents DayBookToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClientIDLBL As System.Windows.Forms.Label
    Friend WithEvents PaymentFileTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentFileTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.PaymentFileTBLTableAdapter
    Friend WithEvents PaymentFileTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayMessageLBL As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SwitchUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryLedgerPostingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentVatIsEnableTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StockReportInternalQtyAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryValueReportForAuditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgingAnalysisStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryReconciliationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllOpenedVoucherToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CountryCodeTextBox As TextBox
    Friend WithEvents CityTextBox As TextBox
    Friend WithEvents RoomUnitTextBox As TextBox
    Friend WithEvents BuildingTextBox As TextBox
    Friend WithEvents BlockTextBox As TextBox
    Friend WithEvents StreetTextBox As TextBox
    Friend WithEvents CRIdentifierTextBox As TextBox
End Class
End Namespace
