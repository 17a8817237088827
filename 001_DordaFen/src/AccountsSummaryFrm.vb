' Declares, as Friend WithEvents fields, the controls of a Windows Forms form: text box columns
' for a DataGridView, panels, check boxes, two date pickers, a combo box and several buttons.
' WithEvents lets any method of the class handle these controls' events through a Handles clause,
' and Friend lets other code in the same assembly reach them.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AccountsSummaryFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each field stays Nothing until a control is assigned to it, and handlers declared with
    ''' Handles attach only at that assignment.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CarryChk As CheckBox
    Friend WithEvents Button9 As Button
    ''' <summary>
    ''' StartDate and EndDate are separate pickers, and nothing in this class ties their values to
    ''' each other.
    ''' </summary>
    Friend WithEvents StartDate As DateTimePicker
    Friend WithEvents AllCheck As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents BranchCombo As ComboBox
    Friend WithEvents EndDate As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents PrintBtn As Button

End Class
