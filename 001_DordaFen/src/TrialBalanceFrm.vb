' Declares the controls and private fields of a form class marked as designer generated. The
' controls are buttons, text boxes named after sales, purchase and stock movements, a date picker,
' a timer, a picture box and a panel. A context menu carries template commands. The class also
' holds a SQL Server connection and command, a flag and two coordinates.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Microsoft.Reporting.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TrialBalanceFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so Handles clauses bind to whatever instance the field
    ''' holds, and assigning a new instance moves those bindings to it.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents PurchaseTot As TextBox
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents StkValTot As Button
    Friend WithEvents TotStockoutVal As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents TotStkinVal As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents StoTranOutTxt As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents DeliveryNoteTxt As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents JobCardsTxt As TextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents StockOutTxt As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents PurchasertnTxt As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents ReceiptNotes As TextBox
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
    Friend WithEvents OpeningstkLastDate As DateTimePicker
    Friend WithEvents OpeningStockBtn As Button
    Friend WithEvents ClosingStkBtn As Button
    Friend WithEvents Panel5 As Panel
    ''' <summary>
    ''' The six items declared after this menu are named for template actions, and Friend access
    ''' lets any code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ReDesignTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImportNewTemplatesFromStoreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImportTemplatesFromFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteTemplateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshTemplateToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Dim in a class body makes private fields, so con and cmd start as Nothing and must be
    ''' assigned before any use.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    ''' <summary>
    ''' drag starts as False, and mousex and mousey start at 0, until code sets them.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
