' Declares one part of a partial Windows Forms class that holds the controls and data components
' of an item editing form, plus three private fields for drag state and mouse position. Text boxes
' hold quantity, unit name, cost and retail values for a bigger unit, and last, average and landed
' costs for several unit levels. Binding sources and typed table adapters cover unit conversion
' heads and ledger heads. Each of these is paired with a tool strip holding a label, a text box
' and a button.
#Region "Imports statements"

Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Resources
Imports System.Threading

#End Region
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents RetailAmtBigger As TextBox
    ''' <summary>
    ''' Friend access lets any class in the same assembly reach these controls directly. WithEvents
    ''' lets a Handles clause attach methods to their events.
    ''' </summary>
    Friend WithEvents RetailPerBigger As TextBox
    Friend WithEvents CostBigger As TextBox
    Friend WithEvents UnitNameBigger As TextBox
    Friend WithEvents QtyBigger As TextBox
    Friend WithEvents ConvUnitBigger As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents UnitConvertionHeadBindingSource As BindingSource
    ''' <summary>
    ''' The adapter's fill methods load rows into a data table. The binding source then passes the
    ''' current row to any controls bound to it.
    ''' </summary>
    Friend WithEvents UnitConvertionHeadTableAdapter As DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter
    Friend WithEvents UnitConvertionHeadDataGridView As DataGridView
    ''' <summary>
    ''' The strip's text box and button are separate controls, so the text typed into the box has no
    ''' effect until code reads it.
    ''' </summary>
    Friend WithEvents FillByConvItemCodeToolStrip As ToolStrip
    Friend WithEvents ConvItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents ConvItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByConvItemCodeToolStripButton As ToolStripButton
    ''' <summary>
    ''' Reassigning this field rewires any handler bound to it through Handles, the same as for the
    ''' other WithEvents controls.
    ''' </summary>
    Friend WithEvents testbtn As Button
    Friend WithEvents UnitTblBindingSource1 As BindingSource
    Friend WithEvents SupplierCMB As ComboBox
    Friend WithEvents Button51 As Button
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    ''' <summary>
    ''' This adapter has its own table and binding source, so loading ledger heads leaves the unit
    ''' conversion data untouched.
    ''' </summary>
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents Button52 As Button
    Friend WithEvents RebatePer As TextBox
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton
    ''' <summary>
    ''' Each unit level has its own last, average and landed cost box, so writing one level's costs
    ''' leaves the other levels' text unchanged.
    ''' </summary>
    Friend WithEvents LandedCost2nd As TextBox
    Friend WithEvents AvgCost2nd As TextBox
    Friend WithEvents LastCost2nd As TextBox
    Friend WithEvents LandedCostBigger As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents AvgCostBigger As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents LastCostBigger As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LandedCost4th As TextBox
    Friend WithEvents AvgCost4th As TextBox
    Friend WithEvents LastCost4th As TextBox
    Friend WithEvents LandedCost3rd As TextBox
    Friend WithEvents AvgCost3rd As TextBox
    Friend WithEvents LastCost3rd As TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These grid columns show each cell as text, so the cost values must be parsed back into
    ''' numbers before any calculation.
    ''' </summary>
    Friend WithEvents ConvLastCost As DataGridViewTextBoxColumn
    Friend WithEvents ConvAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents ConvLandingCost As DataGridViewTextBoxColumn


#Region "Variable"


    ''' <summary>
    ''' The drag flag starts as False, and mousex and mousey start at 0 until code sets them.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer


#End Region

End Class
