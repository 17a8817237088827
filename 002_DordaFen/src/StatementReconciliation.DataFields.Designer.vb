Namespace Global.DordaFen
Partial Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerMainTBLBindingSource As BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMainTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents LedgerMainTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents LedgerMainTBLDataGridView As DataGridView
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents StartDate As DateTimePicker
    Friend WithEvents EndDate As DateTimePicker
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents VeryOldDate As DateTimePicker
    Friend WithEvents StartDateMin1 As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents BranchCombo As ComboBox
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents OpBal As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DashBordCalcTimer As Timer
    Friend WithEvents Label3 As Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents ReportTittleBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ReportTittleTableAdapter As DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents RptIDTextBox As TextBox
    Friend WithEvents RptBranchTextBox As TextBox
    Friend WithEvents RptTittleTextBox As TextBox
    Friend WithEvents RptDateFrmAndToTextBox As TextBox
    Friend WithEvents ReportGeneratedAtTextBox As TextBox
    Friend WithEvents OpeningBalanceTextBox As TextBox
    Friend WithEvents RptIDTextBox1 As TextBox
    Friend WithEvents RptBranchTextBox1 As TextBox
    Friend WithEvents RptTittleTextBox1 As TextBox
    Friend WithEvents RptDateFrmAndToTextBox1 As TextBox
    Friend WithEvents ReportGeneratedAtTextBox1 As TextBox
    Friend WithEvents OpeningBalanceTextBox1 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents TemplateCmb As ComboBox
    Friend WithEvents Button7 As Button
    Friend WithEvents clickload As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Panel4 As Panel
    Friend WithEvents pdcpicker As DateTimePicker
    Friend WithEvents AllCheck As CheckBox
    Friend WithEvents FillByLedLedgerNameStatementToolStrip As ToolStrip
End Class
End Namespace
