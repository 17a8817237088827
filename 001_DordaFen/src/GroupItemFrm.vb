' Defines a Windows Forms form as a designer-style partial class whose fields hold a typed data
' set with its binding source, table adapter and adapter manager, a binding navigator toolbar, a
' data grid, input controls, two fill tool strips, a timer and shapes. All control and data fields
' are declared WithEvents, so Handles clauses elsewhere in the class can subscribe to their
' events. The constructor only calls InitializeComponent, and Dispose releases the components
' container before the base form does its own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GroupItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves any Handles-clause
    ''' handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ItemGroupTblBindingSource As BindingSource
    Friend WithEvents ItemGroupTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemGroupTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemGroupTblBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ItemGroupTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ItemGroupTblDataGridView As DataGridView
    Friend WithEvents Button5 As Button
    Friend WithEvents totalcosttxt As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents GroupQtyText As TextBox
    Friend WithEvents AddGroup As Button
    Friend WithEvents ItemCode As Label
    Friend WithEvents FillByCodeToolStrip As ToolStrip
    Friend WithEvents GPItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents GPItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByCodeToolStripButton As ToolStripButton
    Friend WithEvents FillByBPMainItemCodeToolStrip As ToolStrip
    Friend WithEvents BPMainItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents BPMainItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByBPMainItemCodeToolStripButton As ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SearchSelection As Label
    Friend WithEvents CClossBTN As Button
    Friend WithEvents MovLbl As Label
    ''' <summary>
    ''' The two shapes come from the Visual Basic PowerPacks library, so the project must reference
    ''' that assembly for this class to compile.
    ''' </summary>
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents DataGridViewTextBoxColumn341 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn342 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn343 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn344 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn345 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn346 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn347 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn348 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' These three are plain Dim fields, private in a class and not WithEvents; drag starts as
    ''' False and both coordinates start at 0 until code assigns them.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' InitializeComponent runs before the new form is returned, so any setup it does on the fields
    ''' above is finished before a caller can use the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call, not when disposing is
            ' False, and AndAlso skips the call when components is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base form take the same explicit-or-finalizer
            ' path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
