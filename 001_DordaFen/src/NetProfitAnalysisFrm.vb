' Declares the fields of a Windows Forms form: buttons, panels, labels, grid text columns, a
' picture box, a timer and two tool strips that each pair two text boxes with a button. It also
' keeps a SQL Server connection and command, plus a flag and two integer coordinates. Every part
' of this partial class shares these fields.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetProfitAnalysisFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses, and Visual Basic
    ''' moves those handlers over whenever a field is given a new control.
    ''' </summary>
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Exptotalgr As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents NetProTot As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents ViewReport As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents HedderLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes are not controls on their own; a RectangleShape is drawn only when it
    ''' belongs to a ShapeContainer, which is itself the control placed on the form.
    ''' </summary>
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button29 As System.Windows.Forms.Button
    ''' <summary>
    ''' Grid columns held as fields can be reached by name, for example to read cell values by
    ''' column.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MTaxTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Each ToolStripTextBox exposes only text, so any values read from these strips arrive as
    ''' strings.
    ''' </summary>
    Friend WithEvents FillByDateRangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByDateRangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByDateRangeToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents LedDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByDateRangeToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents netprofitpnl As Panel
    Friend WithEvents exppnl As Panel
    Friend WithEvents incomepnl As Panel
    Friend WithEvents rtnpnl As Panel
    Friend WithEvents profitpnl As Panel

    ''' <summary>
    ''' The connection is created with no connection string, so ConnectionString must be set before
    ''' Open; otherwise Open throws InvalidOperationException.
    ''' </summary>
    Dim con21 As New SqlConnection
    ''' <summary>
    ''' Stays Nothing until some method assigns a command to it.
    ''' </summary>
    Dim cmd21 As SqlCommand
    ''' <summary>
    ''' Dim at class level makes these fields Private to the form. The flag starts False and both
    ''' integers start at 0 until code sets them.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
End Class
