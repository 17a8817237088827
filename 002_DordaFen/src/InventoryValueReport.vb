' Declares the fields of an inventory value report form: data-bound controls with their
' BindingSource and TableAdapter pairs, a transactions grid with an item-code fill toolbar, a
' second grid with its own columns for uncleared rows, and a split tracking layout. Private fields
' alongside them hold the working state for display, preview, export, tracking and cost
' recalculation. That state is made of cached DataTables, Boolean flags, cancellation sources and
' string constants.
Imports System.Threading

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each TableAdapter below is paired with the BindingSource declared just before it, and both
    ''' are typed by the DordaFenDBDataSetTableAdapters namespace.
    ''' </summary>
    Friend WithEvents CatergoryNm As ComboBox
    Friend WithEvents CategoryHeadBindingSource As BindingSource
    Friend WithEvents CategoryHeadTableAdapter As DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter
    Friend WithEvents ManufacturerTblBindingSource As BindingSource
    Friend WithEvents ManufacturerTblTableAdapter As DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TransactionsTBLBindingSource As BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TransactionsTBLDataGridView As DataGridView
    Friend WithEvents FillByMItemCodeToolStrip As ToolStrip
    Friend WithEvents MItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents MItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMItemCodeToolStripButton As ToolStripButton
    ''' <summary>
    ''' The uncleared grid has its own column set, prefixed Uncleared, so its columns stay separate
    ''' from the TransactionsTBLDataGridView columns.
    ''' </summary>
    Friend WithEvents UnclearedTransactionsDataGridView As DataGridView
    Friend WithEvents UnclearedTrackingBindingSource As BindingSource
    Friend WithEvents TrackingLayout As TableLayoutPanel
    Friend WithEvents TrackingScopeLabel As Label
    Friend WithEvents TrackingLegendPanel As FlowLayoutPanel
    Friend WithEvents RecalculateFocCostBtn As Button
    Friend WithEvents TrackingOpeningLegend As Label
    Friend WithEvents TrackingCurrentLegend As Label
    Friend WithEvents TrackingSplitContainer As SplitContainer
    Friend WithEvents TrackingClearedTitle As Label
    Friend WithEvents TrackingUnclearedTitle As Label
    Friend WithEvents TrackingClearedTotals As Label
    Friend WithEvents TrackingUnclearedTotals As Label
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' FocInQty and FocOutQty are named columns beside the numbered designer columns, so code can
    ''' address them by field name.
    ''' </summary>
    Friend WithEvents FocInQty As DataGridViewTextBoxColumn
    Friend WithEvents FocOutQty As DataGridViewTextBoxColumn
    Friend WithEvents MTotalCost As DataGridViewTextBoxColumn
    Friend WithEvents InValue As DataGridViewTextBoxColumn
    Friend WithEvents OutValue As DataGridViewTextBoxColumn
    Friend WithEvents ComBalance As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedDate As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedVoucher As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedInvoice As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedBranch As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedSerial As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedItemName As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedItemCode As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedInQty As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedOutQty As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedFocInQty As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedFocOutQty As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedCost As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedInValue As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedOutValue As DataGridViewTextBoxColumn
    Friend WithEvents UnclearedBalance As DataGridViewTextBoxColumn
    Friend WithEvents MoveLbl As Label

    ''' <summary>
    ''' This starts as Nothing until a source is assigned, and calling Cancel on it only signals the
    ''' tokens it issued.
    ''' </summary>
    Private quantityCancellation As CancellationTokenSource

    ''' <summary>
    ''' The leading underscores keep this marker column name apart from the data field names: every
    ''' name in FocMovementFields starts with M.
    ''' </summary>
    Private Const InventoryTotalRowColumn As String = "__InventoryTotalRow"
    ''' <summary>
    ''' This constant holds the per-unit cost column name, so every reference to that column uses
    ''' one spelling.
    ''' </summary>
    Private Const InventoryCostPerUnitColumn As String = "CostPerUnit"
    Private inventoryDisplayTable As DataTable
    Private inventoryTotalRowStyle As DataGridViewCellStyle
    Private inventoryTotalFont As Font
    ''' <summary>
    ''' These Boolean flags all start as False, because that is the default for a field.
    ''' </summary>
    Private inventorySortDescending As Boolean
    Private inventoryAttributeFiltersUpdating As Boolean
    Private inventoryPrintedTable As DataTable
    Private inventoryPreviewReady As Boolean
    Private inventoryPreviewRendering As Boolean
    Private inventoryPreviewExporting As Boolean
    Private loadedInventoryPrintContext As InventoryPrintContext
    Private inventoryTrackingInitialized As Boolean
    Private inventoryTrackingValuesUpdating As Boolean
    ''' <summary>
    ''' The tracking table, context, item code and connection string are kept as fields, so the
    ''' tracking view can be refreshed without fetching them again.
    ''' </summary>
    Private inventoryTrackingTable As DataTable
    Private inventoryTrackingContext As InventoryPrintContext
    Private inventoryTrackingItemCode As String
    Private inventoryTrackingConnectionString As String
    Private inventoryTrackingValueSaved As Boolean
    ''' <summary>
    ''' In DataColumn expression syntax, IsNull turns a DBNull voucher type into an empty string
    ''' before Trim runs, so null rows are excluded without an error. The IN clause then matches
    ''' only the two exact names, so " Receipt Note " matches but "" does not.
    ''' </summary>
    Private Const TrackingNoteFilter As String = "Trim(IsNull([MVoucherType], '')) IN ('Delivery Note', 'Receipt Note')"
    ''' <summary>
    ''' This is one comma-separated string of column names, and each name must match its column
    ''' exactly as spelled here, MCoxtPlusTax included.
    ''' </summary>
    Private Const FocMovementFields As String = "MID, MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MSlNo, MItemCode, MBarcode, MBatchCode, MUnit, MModeOfItem, MQty, MQtyIN, MQtyOUT, MTotalCost, MCostRate, MProfitPerQty, MProfitTotal, MProfitPer, MFreeQty, MFreePandL, MRate, MDiscAmtPerItem, MTaxClass, MDestinationBranch, MProcessStatus, MNetCosting, MCoxtPlusTax, MAverageCost, MAverageCostTotal, MTaxPer, MSgstPer, MCgstPer, MIGstPer, MCessPer"
    Private inventoryCostRecalculating As Boolean
    ''' <summary>
    ''' This source is separate from quantityCancellation, so the cost recalculation for all items
    ''' can be cancelled apart from the quantity work.
    ''' </summary>
    Private inventoryAllCostCancellation As CancellationTokenSource
End Class
End Namespace
