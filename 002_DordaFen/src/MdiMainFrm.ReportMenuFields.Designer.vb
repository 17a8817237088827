Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StockAdjustmentOUTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpeningBalanceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents StockTransferToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents branchlbl As Label
    Friend WithEvents ReportsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AccountHeadReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents SalesReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CashMemoReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServiceReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents POSReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesReturnReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents PurchaseReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LocalPurchaseReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseReturnReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents StockTransferRepoertToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents QuotationReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents DeliveryNoteReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptNoteReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JobcardReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesOrderReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseOrderReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents OpeningStockReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents StockAdjustmentINReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockAdjustmentOUTReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents AnalysisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesProfitAnalysisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NetProfitAnalysisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TAXToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TAXReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PriceUpdaterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AttachDocumentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataBackupRestoreToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
