' Declares the controls and shared fields of the NewItemFrm form. Each control sits in a Friend
' WithEvents field, so code in any part of this partial class can handle its events with Handles
' clauses. The fields cover input boxes for a third and a fourth conversion unit, two binding
' sources over unit data, a binding source and table adapter for ledger heads, a tool strip for
' filling by ledger type, and three private fields of drag state.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents MoreConverChk As CheckBox
    Friend WithEvents MoreConvPnl As Panel
    ''' <summary>
    ''' Each 4th-suffixed field below has a 3rd-suffixed twin of the same control type, giving two
    ''' parallel sets of name, barcode, price, percentage, cost, unit and quantity inputs.
    ''' </summary>
    Friend WithEvents ItemName4th As TextBox
    Friend WithEvents Barcode4th As TextBox
    Friend WithEvents ItemName3rd As TextBox
    Friend WithEvents Barcode3rd As TextBox
    Friend WithEvents Button46 As Button
    Friend WithEvents MRPPrice4th As TextBox
    Friend WithEvents MRPBPer4th As TextBox
    Friend WithEvents WholeSale4th As TextBox
    Friend WithEvents WholePer4th As TextBox
    Friend WithEvents RetailAmt4th As TextBox
    Friend WithEvents RetailPer4th As TextBox
    Friend WithEvents Cost4th As TextBox
    Friend WithEvents UnitName4th As TextBox
    Friend WithEvents Qty4th As TextBox
    Friend WithEvents ConvUnit4th As ComboBox
    Friend WithEvents Button44 As Button
    Friend WithEvents MRPPrice3rd As TextBox
    Friend WithEvents MRPBPer3rd As TextBox
    Friend WithEvents WholeSale3rd As TextBox
    Friend WithEvents WholePer3rd As TextBox
    Friend WithEvents RetailAmt3rd As TextBox
    Friend WithEvents RetailPer3rd As TextBox
    Friend WithEvents Cost3rd As TextBox
    Friend WithEvents UnitName3rd As TextBox
    Friend WithEvents Qty3rd As TextBox
    Friend WithEvents ConvUnit3rd As ComboBox
    ''' <summary>
    ''' This second unit binding source keeps its own current position, so moving through it does
    ''' not change the row selected through UnitTblBindingSource, and the reverse.
    ''' </summary>
    Friend WithEvents UnitTblBindingSource1 As BindingSource
    Friend WithEvents RefreshBarcode As LinkLabel
    Friend WithEvents SearchModeTxt As TextBox
    Friend WithEvents Button47 As Button
    Friend WithEvents SupplierCMB As ComboBox
    Friend WithEvents Button50 As Button
    Friend WithEvents RebatePer As TextBox
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    ''' <summary>
    ''' The Global prefix makes this type name resolve from the root namespace, so a nested
    ''' namespace that is also called DordaFen cannot hide the dataset's adapter type.
    ''' </summary>
    Friend WithEvents LedgerHeadTblTableAdapter As Global.DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton

    ''' <summary>
    ''' Form-level state shared between handlers; until assigned, drag is False and both coordinates
    ''' are 0.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Being Private, these can be read or set only by code inside NewItemFrm's own partial parts.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

End Class
