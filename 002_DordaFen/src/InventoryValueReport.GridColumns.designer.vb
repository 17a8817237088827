Namespace Global.DordaFen
Partial Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn67 As DataGridViewTextBoxColumn
    Friend WithEvents OpeningPendingInQty As DataGridViewTextBoxColumn
    Friend WithEvents OpeningPendingOutQty As DataGridViewTextBoxColumn
    Friend WithEvents OpeningPendingQty As DataGridViewTextBoxColumn
    Friend WithEvents OpeningPendingInValue As DataGridViewTextBoxColumn
    Friend WithEvents OpeningPendingOutValue As DataGridViewTextBoxColumn
    Friend WithEvents OpeningPendingValue As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodInQty As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodOutQty As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodQty As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodInValue As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodOutValue As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodValue As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodPendingInQty As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodPendingOutQty As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodPendingQty As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodPendingInValue As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodPendingOutValue As DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriodPendingValue As DataGridViewTextBoxColumn
    Friend WithEvents TotalInQty As DataGridViewTextBoxColumn
    Friend WithEvents TotalOutQty As DataGridViewTextBoxColumn
    Friend WithEvents TotalQty As DataGridViewTextBoxColumn
    Friend WithEvents TotalInValue As DataGridViewTextBoxColumn
    Friend WithEvents TotalOutValue As DataGridViewTextBoxColumn
    Friend WithEvents TotalValue As DataGridViewTextBoxColumn
    Friend WithEvents CostPerUnit As DataGridViewTextBoxColumn
    Friend WithEvents TotalPendingInQty As DataGridViewTextBoxColumn
    Friend WithEvents TotalPendingOutQty As DataGridViewTextBoxColumn
    Friend WithEvents TotalPendingQty As DataGridViewTextBoxColumn
    Friend WithEvents TotalPendingInValue As DataGridViewTextBoxColumn
    Friend WithEvents TotalPendingOutValue As DataGridViewTextBoxColumn
    Friend WithEvents TotalPendingValue As DataGridViewTextBoxColumn
    Friend WithEvents PendingCheckBox As CheckBox
    Friend WithEvents ShowAll As RadioButton
    Friend WithEvents ShowTotalOnlyRadio As RadioButton
    Friend WithEvents ShowCategoryColumns As CheckBox
    Friend WithEvents CompanyTBLBindingSource As BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ComNameTextBox As TextBox
    Friend WithEvents ComTaxNoTextBox As TextBox
    Friend WithEvents ComAddressTextBox As TextBox
    Friend WithEvents ComLogoPictureBox As PictureBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PreviewExportTopPanel As Panel
    Friend WithEvents PreviewExportBottomPanel As Panel
    Friend WithEvents PreviewExportTopBtn As Button
    Friend WithEvents PreviewExportBottomBtn As Button
    Friend WithEvents PreviewExportTitle As Label
    Friend WithEvents PreviewExportStatus As Label
    Friend WithEvents PreviewExportMenu As ContextMenuStrip
    Friend WithEvents PreviewExportPdf As ToolStripMenuItem
    Friend WithEvents PreviewExportExcel As ToolStripMenuItem
    Friend WithEvents PreviewExportWord As ToolStripMenuItem
    Friend WithEvents PreviewMenuSeparator As ToolStripSeparator
    Friend WithEvents PreviewMenuPrint As ToolStripMenuItem
    Friend WithEvents PreviewMenuPageSetup As ToolStripMenuItem
    Friend WithEvents Button7 As Button
    Friend WithEvents Manufacturer As ComboBox
    Friend WithEvents Button6 As Button
End Class
End Namespace
