' Declares, as one partial part of a Windows Forms form, the designer-created controls and grid
' columns plus a few plain fields. The controls form two tool strips of text boxes with a button
' each, a set of grid columns, a panel with a combo box, note box and buttons, and date, time and
' timer controls. Every control field is WithEvents, so the form's methods can bind to its events
' with Handles clauses.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.PowerPacks
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StockTransferRequestDashboardFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Tool strip with a supplier and a status text box and a button; the boxes expose their values
    ''' only as strings.
    ''' </summary>
    Friend WithEvents FillByoutsupplierToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ORToSupplierToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ORToSupplierToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ORStatusToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ORStatusToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByoutsupplierToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Second tool strip with branch, supplier and status boxes; these are separate fields from the
    ''' strip above, told apart by their numeric suffix.
    ''' </summary>
    Friend WithEvents FillByOutBranchSupplierToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ORBranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ORBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ORToSupplierToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ORToSupplierToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ORStatusToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ORStatusToolStripTextBox5 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByOutBranchSupplierToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents importBtn As System.Windows.Forms.Button
    Friend WithEvents RTimeLBL As System.Windows.Forms.Label
    Friend WithEvents RDate As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a handler may update controls such as
    ''' RTimeLBL directly, and it raises nothing until enabled.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Reassigning any WithEvents field, such as this panel's controls, detaches handlers bound to
    ''' the old object.
    ''' </summary>
    Friend WithEvents updatePnl As System.Windows.Forms.Panel
    Friend WithEvents CloseUpdateBtn As System.Windows.Forms.Button
    Friend WithEvents UpdateBtn As System.Windows.Forms.Button
    Friend WithEvents UpdateNote As System.Windows.Forms.TextBox
    Friend WithEvents UpdateCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Column fields let code address grid columns by field rather than by index, so reordering
    ''' columns does not change which column a field refers to.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORBranch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORToBranch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORToLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORToSupplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORItemCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORBarcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORAvailableQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORTransferredQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORNotes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SearchBtn As System.Windows.Forms.Button

    ''' <summary>
    ''' Class-level Dim is Private; con and cmd stay Nothing until assigned.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    ''' <summary>
    ''' drag, mousex and mousey start at False and 0.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

End Class
