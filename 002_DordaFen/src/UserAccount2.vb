' Declares the designer half of a Windows Forms window: three panels, a one-column grid, three
' labels, and private state fields.
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UserAccount2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach to the grid with Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label

    ''' <summary>
    ''' These fields start as False and 0 until assigned.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

End Class
End Namespace
