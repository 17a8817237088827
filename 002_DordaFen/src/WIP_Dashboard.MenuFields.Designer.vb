Namespace Global.DordaFen
Partial Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip4 As ContextMenuStrip
    Friend WithEvents SalesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CashMemoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServiceRegisterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents POSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesReturnToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents PurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LocalPurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseReturnToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents SalesOrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuotationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseOrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptNoteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeliveryNoteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProformaInvoiceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProductionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JobCardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockTransferToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LocationTransferToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents OpeningStockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockAdjustmentINToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockAdjustmentOUTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PhysicalStockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ByReceiveReceiptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ReceiptFromCustomersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscountAllowedToCustomersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WriteOffUncollectableBillsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToPayPaymentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentToSuppliersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscountReceivedFromSuppliersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FundTransferContraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AccountAdjustmentJournalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshBtn As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents WIPLabel As Label
    Friend WithEvents CutomerLBL As Label
End Class
End Namespace
