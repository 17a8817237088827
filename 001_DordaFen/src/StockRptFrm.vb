' Declares the controls of a Windows Forms report form, together with a few private fields and
' constants for report loading and spreadsheet export. The controls include filter combo boxes,
' buttons, a check box, a context menu, text columns for a data grid, a binding source and two
' typed table adapters. Because every control field is declared WithEvents, event handlers can
' attach to it through Handles clauses. Each private field and constant starts at its declared
' default, since nothing here assigns them.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class StockRptFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' code in this form.
    ''' </summary>
    Friend WithEvents Button11 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents SectionCmb As ComboBox
    Friend WithEvents Manufacturer As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents CatergoryNm As ComboBox
    Friend WithEvents Panel14 As Panel
    ''' <summary>
    ''' Each column field is a separate grid column object, so the order and visibility of these
    ''' columns come from how they are added to a grid, not from the order of these declarations.
    ''' </summary>
    Friend WithEvents ItemName As DataGridViewTextBoxColumn
    Friend WithEvents ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As DataGridViewTextBoxColumn
    Friend WithEvents ItemAvailableQty As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents ItemCategory As DataGridViewTextBoxColumn
    Friend WithEvents ItemManufacturer As DataGridViewTextBoxColumn
    Friend WithEvents ItemRack As DataGridViewTextBoxColumn
    Friend WithEvents ItemStockValue As DataGridViewTextBoxColumn
    Friend WithEvents ItemReOrderLevel As DataGridViewTextBoxColumn
    Friend WithEvents ReOrderCalc As DataGridViewTextBoxColumn
    Friend WithEvents StockIN As DataGridViewTextBoxColumn
    Friend WithEvents StockOUT As DataGridViewTextBoxColumn
    Friend WithEvents ItemTAXClass As DataGridViewTextBoxColumn
    Friend WithEvents ItemMode As DataGridViewTextBoxColumn
    Friend WithEvents ItemSection As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As DataGridViewTextBoxColumn
    Friend WithEvents Section As DataGridViewTextBoxColumn
    Friend WithEvents HeavyChk As CheckBox
    ''' <summary>
    ''' Typed table adapter from the generated DordaFenDBDataSetTableAdapters namespace; its Fill
    ''' and Update calls work against the matching typed DataTable.
    ''' </summary>
    Friend WithEvents LedgerVoucherTBLTableAdapter1 As DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents ToExcel As Button
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents StockTransferRequestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RackCmb As ComboBox
    Friend WithEvents Button4 As Button
    ''' <summary>
    ''' A BindingSource sits between its data source and any bound controls, so every control bound
    ''' through it shares one current position and current item.
    ''' </summary>
    Friend WithEvents RackHeadTblBindingSource As BindingSource
    Friend WithEvents RackHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter

    ''' <summary>
    ''' Five minutes, in seconds.
    ''' </summary>
    Private Const ReportTimeoutSeconds As Integer = 300
    ''' <summary>
    ''' A Boolean field is False until something assigns it.
    ''' </summary>
    Private _isBusy As Boolean
    ''' <summary>
    ''' Nothing until assigned, so code that reads it before loading must check for Nothing.
    ''' </summary>
    Private _reportData As DataTable
    ''' <summary>
    ''' Calling Cancel on a source sets IsCancellationRequested on every token taken from it. A
    ''' source cannot be reset after that, so each new cancellable operation needs a new instance,
    ''' and the old one should be disposed.
    ''' </summary>
    Private _operationCancellation As CancellationTokenSource
    ''' <summary>
    ''' ReadOnly fixes only the reference; entries can still be added
    ''' and removed. Keys are controls, so each control has at most one stored flag.
    ''' </summary>
    Private ReadOnly _enabledBeforeOperation As New Dictionary(Of Control, Boolean)
    ''' <summary>
    ''' Standard Open XML namespace URIs; a part written with any other value, even one character
    ''' off, is not read as a spreadsheet part.
    ''' </summary>
    Private Const SpreadsheetNamespace As String = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
    ''' <summary>
    ''' In Open XML, this namespace qualifies relationship id attributes, such as those that link a
    ''' workbook's sheet entries to their sheet parts.
    ''' </summary>
    Private Const OfficeRelationshipNamespace As String = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
    ''' <summary>
    ''' Export rows are counted from this row, so changing it shifts every written row and also the
    ''' last row a full sheet reaches.
    ''' </summary>
    Private Const ExportHeaderRow As Integer = 6

End Class
