Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HeadCreationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CategoryHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UnitHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ItemHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ManufacturerHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RackHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CustomerHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SupplierHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TAXClassificationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BatchHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BranchHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AccountGroupsHeadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TransactionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ApplicationSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UnitConversionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseReturnToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JournalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesReturnToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents QuotationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeliveryNoteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptNoteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JobCardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServiceRegisterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents POSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CashMemoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesOrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseOrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LocalPurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents OpeningStockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents StockAdjustmentINToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
