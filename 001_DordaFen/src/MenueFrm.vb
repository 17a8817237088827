' Declares the controls of a designer-generated Windows Forms menu window: link labels, labels,
' buttons, two context menus with their menu items, and a SQL Server connection and command. Every
' control field is declared WithEvents, so handlers in other parts of this partial class can
' attach to its events through Handles clauses. None of these fields is initialised here, so each
' holds Nothing until it is assigned.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports QRCoder

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls. Reassigning a
    ''' WithEvents field detaches Handles-bound handlers from the old object and attaches them to
    ''' the new one.
    ''' </summary>
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents expiryreport As Button
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LinkLabel9 As LinkLabel
    Friend WithEvents LinkLabel8 As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents inquirybtn As Button
    Friend WithEvents PhysicalStockBTN As Button
    Friend WithEvents ZrtpBtn As Button
    Friend WithEvents alertLink As LinkLabel
    Friend WithEvents LinkLabel10 As LinkLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel12 As LinkLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents LinkLabel11 As LinkLabel
    Friend WithEvents LinkLabel13 As LinkLabel
    Friend WithEvents Label6 As Label
    Friend WithEvents LinkLabel14 As LinkLabel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ordermgmtbtn As Button
    Friend WithEvents ProformaInvBtn As Button
    Friend WithEvents ExpiryDashBtn As Button
    Friend WithEvents WalkinCustBtn As Button
    Friend WithEvents ReceiptMenu As ContextMenuStrip
    Friend WithEvents ReceiptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReceiptFromCustomersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentMenu As ContextMenuStrip
    Friend WithEvents PaymentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentToSuppliersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscountAllowedToCustomersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscountReceivedFromSuppliersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WriteOffUncollectableBillsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NorranixBtn As Button

    ''' <summary>
    ''' Dim at class level makes these fields private to the form. Both start as Nothing, so the
    ''' connection must be assigned before the command can use it.
    ''' </summary>
    Dim con21 As SqlConnection
    Dim cmd21 As SqlCommand

End Class
