Namespace Global.DordaFen
Partial Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents logopnl As PictureBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ReDesignTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImportNewTemplatesFromStoreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImportTemplatesFromFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents reportgeneratedtime As DateTimePicker
    Friend WithEvents generatedatpicker As DateTimePicker
    Friend WithEvents FillByMVoucherNameDateRangeToolStrip As ToolStrip
    Friend WithEvents MVoucherNameToolStripLabel As ToolStripLabel
    Friend WithEvents MVoucherNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents MDateToolStripLabel1 As ToolStripLabel
    Friend WithEvents MDateToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents MDate2ToolStripLabel1 As ToolStripLabel
    Friend WithEvents MDate2ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents FillByMVoucherNameDateRangeToolStripButton As ToolStripButton
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents Panel11 As Panel
    Friend WithEvents ViewTxt As TextBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents ColumnBtn As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents PrintBtn As Button
    Friend WithEvents CLTraItmRptBindingSource As BindingSource
    Friend WithEvents CLTraItmRptTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter
    Friend WithEvents CLTraItmRptDataGridView As DataGridView
    Friend WithEvents ColumnsBtn As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents taxtxt As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents grandtotaltxt As Label
    Friend WithEvents taxabletxt As Label
    Friend WithEvents discoundtxt As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents nontaxabletxt As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents SummarizeBtn As Button
    Friend WithEvents SummarizeMenu As ContextMenuStrip
    Friend WithEvents ByItemSummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByCategoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByManufacturerSummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BySectionSummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByPartySummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByEmployeeSummarizedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByUserSummarizedToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
