Namespace Global.DordaFen
Partial Class MdiMainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents POSLogo As System.Windows.Forms.PictureBox
    Friend WithEvents DaySummaryPOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShiftTXT As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CompNHRATextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZreportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShiftTimer As System.Windows.Forms.Timer
    Friend WithEvents ZrptBtn As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RepairDordaFenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhysicalStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompKOTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CompolsoryTenderTxt As System.Windows.Forms.TextBox
    Friend WithEvents TendersZReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForceDeleteTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateAnywhereSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProformaInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpiryTrackingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptFromCustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentToSuppliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiscountAllowedToCustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiscountReceivedFromSuppliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteOffUnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsSummaryBtn As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NorranixTxt As System.Windows.Forms.TextBox
    Friend WithEvents StockTransferRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents WScaleWeightFractionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WScaleRateDigitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WScaleWeightDigitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WScaleBarcodeDigitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WScaleQtyIdendificationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WScaleWeightIdendificationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeighingScaleStatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WeighingScalePriceUpdaterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RebateAnalysisReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateInventoryLedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrialBalanceNewBetaReleaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CompolsoryShiftTxt As TextBox
End Class
End Namespace
