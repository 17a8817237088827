' Declares part of a Windows Forms window that holds a grid of WIP notes fed through a binding
' source and a table adapter, plus a tool strip with two labels, two text boxes and a button.
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class attach to these objects' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents DateModified As DataGridViewTextBoxColumn
    Friend WithEvents ProjectWIPCategory As DataGridViewTextBoxColumn
    Friend WithEvents WIPNotesBindingSource As BindingSource
    Friend WithEvents WIPNotesTableAdapter As DordaFenDBDataSetTableAdapters.WIPNotesTableAdapter
    Friend WithEvents WIPNotesDataGridView As DataGridView
    Friend WithEvents FillByWIPNoBranchToolStrip As ToolStrip
    Friend WithEvents WIPNoteNoToolStripLabel As ToolStripLabel
    Friend WithEvents WIPNoteNoToolStripTextBox As ToolStripTextBox
    Friend WithEvents WIPNoteBranchToolStripLabel As ToolStripLabel
    Friend WithEvents WIPNoteBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByWIPNoBranchToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Instance state kept between calls on the form: a flag and two integer coordinates, which
    ''' start as False and zero until assigned.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer

End Class
End Namespace
