' Declares the controls and data components of a Windows Forms form that presents bill settlement
' rows in data grids, with labels for bill, settled and balance totals, a party name label, a logo
' picture box, timers and several buttons. Because the class is Partial, every member here joins
' its other partial declarations to form one form type. WithEvents on each field lets Handles
' clauses attach to that control's events, and the re-binding of handlers happens whenever a field
' is reassigned. Two typed TableAdapter fields, each paired with a BindingSource by name, link the
' form to the DordaFenDBDataSet tables.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class BillWisePrintForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents LedgerMainTBLDataGridView As DataGridView
    Friend WithEvents BVSettleBindingSource As BindingSource
    ''' <summary>
    ''' Written with the DordaFen root namespace in full, while the adapter field further down omits
    ''' it; both forms resolve to the same adapters namespace inside this project.
    ''' </summary>
    Friend WithEvents BVSettleTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter
    Friend WithEvents BVSettleDataGridView As DataGridView
    ''' <summary>
    ''' The three total fields are Labels, so any numeric total reaches the form only as display
    ''' text through their Text property.
    ''' </summary>
    Friend WithEvents TotBalAmt As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TotSettAmt As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TotBillAmt As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents PartyTXT As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents logopnl As PictureBox
    Friend WithEvents DataGridViewTextBoxColumn169 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As DataGridViewTextBoxColumn
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel9 As Panel
    ''' <summary>
    ''' All three timers are declared WithEvents, so their Tick events can be handled through
    ''' Handles clauses without a manual AddHandler.
    ''' </summary>
    Friend WithEvents Timer2 As Timer
    Friend WithEvents showtimer As Timer
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    ''' <summary>
    ''' Paired by name with LedgerHeadTblBindingSource, just as BVSettleTableAdapter is paired with
    ''' BVSettleBindingSource above.
    ''' </summary>
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedNameTextBox As TextBox
    ''' <summary>
    ''' The strip groups a label, a text box and a button as ToolStrip items, so the text typed
    ''' there lives in LedNameToolStripTextBox, a separate control from LedNameTextBox.
    ''' </summary>
    Friend WithEvents FillByEqlLedNameToolStrip As ToolStrip
    Friend WithEvents LedNameToolStripLabel As ToolStripLabel
    Friend WithEvents LedNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByEqlLedNameToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn142 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike the numbered columns above, these three grid columns carry descriptive names, so code
    ''' can refer to them directly by field name.
    ''' </summary>
    Friend WithEvents SettledVoucher As DataGridViewTextBoxColumn
    Friend WithEvents SettledVoucherNo As DataGridViewTextBoxColumn
    Friend WithEvents LedOverdueDays As DataGridViewTextBoxColumn
    Friend WithEvents Button5 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents PrintBtn As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel11 As Panel
    Friend WithEvents BlinkTimer As Timer
    ''' <summary>
    ''' Declared as a plain Button, so whatever it does comes from a Click handler and not from its
    ''' type.
    ''' </summary>
    Friend WithEvents ToExcel As Button

    ''' <summary>
    ''' These are also Private. drag starts as False and both coordinates start at 0 until something
    ''' sets them.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Integer matches the type of Point.X and MouseEventArgs.X, so screen or mouse coordinates can
    ''' be stored here without conversion.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
End Class
