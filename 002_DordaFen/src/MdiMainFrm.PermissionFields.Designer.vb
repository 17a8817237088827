Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements System.Windows.Forms.IMessageFilter

    Friend WithEvents OpeningAmountReceivableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpeningAmountCashBankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpeningBalanceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsrPrmissBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsrPrmissTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter
    Friend WithEvents UsrPrmissDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn181 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn182 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn183 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn184 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn186 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn187 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn188 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents SQLCommandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PathTxt As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents UserRollLbl As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BusinessNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpeningBalanceAssetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherHeadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsQureyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockLocationHeadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationTransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickVoucherSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalsSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionsSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalAdvacedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContraReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents LedgerMainTBLBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
