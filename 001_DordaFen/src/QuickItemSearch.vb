' Declares the fields of a Windows Forms window, QuickItemSearch, that hold the controls it works
' with: a panel, grid text columns, buttons, a tool strip for filling by batch item code,
' PowerPacks shapes, three timers, two labels and several text boxes. The grid columns include IN
' and OUT stock pairs at branch, location and batch level, plus cost and sale rate columns. Every
' control field is declared WithEvents, so Handles clauses in the class can bind to its events.
' Three private fields at the end keep a drag flag and two mouse coordinates.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class QuickItemSearch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' WithEvents on a field means any Handles clause naming it is attached to whatever object the
    ''' field currently holds, and moves to the new object when the field is assigned again.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Stock columns come in IN and OUT pairs: the branch pair here, then a location pair and a
    ''' batch pair further down.
    ''' </summary>
    Friend WithEvents BranchStkIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchStkOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationStkIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationStkOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchStkIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchStkOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents FillByBatchItemCodeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BatchItemCodeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BatchItemCodeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByBatchItemCodeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button21 As System.Windows.Forms.Button
    ''' <summary>
    ''' RectangleShape comes from the Visual Basic PowerPacks library, which draws shapes through a
    ''' ShapeContainer such as ShapeContainer1 rather than as ordinary controls.
    ''' </summary>
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' A Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers for Timer1,
    ''' PermissionTimer and ShowCostTimer can touch these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents balstk2 As System.Windows.Forms.Button
    Friend WithEvents stockout2 As System.Windows.Forms.Button
    Friend WithEvents stockin2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents newpermission As System.Windows.Forms.TextBox
    Friend WithEvents PermissionTimer As System.Windows.Forms.Timer
    Friend WithEvents ShowCostCtrG As System.Windows.Forms.TextBox
    Friend WithEvents ShowCostTxt As System.Windows.Forms.TextBox
    Friend WithEvents ViewTxt As System.Windows.Forms.TextBox
    Friend WithEvents ShowCostTimer As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCostRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemSaleRate As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These are Private and not WithEvents, so only code of this class sets them; drag starts as
    ''' False and both coordinates start at 0 until assigned.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

End Class
