' Declares the fields of a Windows Forms window for unit conversion. It holds text boxes for
' converted prices, unit and barcode, a searchable item grid with its columns, and two binding
' sources. It also holds permission text boxes with a timer, and several buttons. Each control is
' Friend WithEvents, so other code in the assembly can reach it and handlers can attach to it
' through Handles clauses. The three private fields at the end keep state between mouse events,
' and only declarations appear here.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UnitConversionHead
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents ConvMRPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConvWholesalePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConvRetailPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConvCostPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ConvtedUnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitConvertionHeadBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ConvBarcodeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ItemHeadTblBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ItemBarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents ItemSearchModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SearchText2 As System.Windows.Forms.TextBox
    Friend WithEvents ItemHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents perdeltxt As System.Windows.Forms.TextBox
    Friend WithEvents peredittxt As System.Windows.Forms.TextBox
    Friend WithEvents pernewtxt As System.Windows.Forms.TextBox
    Friend WithEvents perviewtxt As System.Windows.Forms.TextBox
    Friend WithEvents PermissionTimer As System.Windows.Forms.Timer
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' The column fields let code address a grid column by name. A column's position is decided
    ''' when it is added to the grid, not by the order of these declarations, so the numbered names
    ''' say nothing about where a column appears.
    ''' </summary>
    Friend WithEvents ItemCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewConv As System.Windows.Forms.Button
    Friend WithEvents ConvName1 As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConvItemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A class-level Dim makes these Private instance fields. drag starts as False and both
    ''' coordinates start at 0. Their values persist between event calls, so one handler can record
    ''' a position that a later handler reads.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
