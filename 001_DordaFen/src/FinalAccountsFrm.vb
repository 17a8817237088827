' Declares fields for the FinalAccountsFrm form: Friend WithEvents references to its text boxes,
' buttons, panels, date pickers, combo box, check box, link label, item grid and grid text
' columns, plus three drag-state fields that keep their values between events. Because the fields
' are WithEvents, any handler that names one of them in a Handles clause follows whichever control
' instance the field currently holds.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents ReceiptNotes As TextBox
    ''' <summary>
    ''' Assigning a new control to any of these WithEvents fields detaches Handles-clause handlers
    ''' from the old instance and attaches them to the new one, so a control swapped in through the
    ''' field keeps its event wiring.
    ''' </summary>
    Friend WithEvents Button7 As Button
    Friend WithEvents StockTransferInTxt As TextBox
    Friend WithEvents Button18 As Button
    Friend WithEvents StockInTxt As TextBox
    Friend WithEvents Button19 As Button
    Friend WithEvents OpeningStkTxt As TextBox
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents SalesRtnTxt As TextBox
    Friend WithEvents Button33 As Button
    Friend WithEvents SalesAmtTxt As TextBox
    Friend WithEvents ClosingStk As TextBox
    Friend WithEvents OpeningStk As TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents OutBtn As Button
    Friend WithEvents StkInBtn As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents OldDate As DateTimePicker
    Friend WithEvents OpeningstkLastDate As DateTimePicker
    ''' <summary>
    ''' The DataGridViewTextBoxColumn fields that follow are column objects; each one appears in a
    ''' grid only after it is added to that grid's Columns collection.
    ''' </summary>
    Friend WithEvents ItemHeadTblDataGridView As DataGridView
    Friend WithEvents ItemName As DataGridViewTextBoxColumn
    Friend WithEvents ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As DataGridViewTextBoxColumn
    Friend WithEvents ItemAvailableQty As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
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
    Friend WithEvents closingout As Button
    Friend WithEvents closingin As Button
    Friend WithEvents closingload As Button
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As DataGridViewTextBoxColumn
    Friend WithEvents LedStatementBalance As DataGridViewTextBoxColumn
    Friend WithEvents LedgerUnder As DataGridViewTextBoxColumn
    Friend WithEvents TotalDebit As DataGridViewTextBoxColumn
    Friend WithEvents TotalCredit As DataGridViewTextBoxColumn
    Friend WithEvents LedAct As DataGridViewTextBoxColumn
    ''' <summary>
    ''' This ComboBox's selected item or text is Nothing until the user or code chooses a value, so
    ''' code that reads it must handle that case.
    ''' </summary>
    Friend WithEvents stockvaluationcmb As ComboBox
    Friend WithEvents Button35 As Button
    Friend WithEvents CarryCheck As CheckBox
    Friend WithEvents LinkLabel1 As LinkLabel

    ''' <summary>
    ''' These start as False and 0 when the form is created and keep their values between events
    ''' until reassigned.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Dim at class level makes these fields Private to this form, so only this class can read or
    ''' change the drag state.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

End Class
