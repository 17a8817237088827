' Declares the designer-managed half of the NewProperty form: a component container, the controls
' and data-binding objects it exposes with WithEvents, and fields that keep mouse state between
' events. The Imports apply only to code in this file.
Imports System.ComponentModel
Imports System.Threading
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewProperty
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls, and Friend makes
    ''' them reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents MessageTxt As TextBox
    Friend WithEvents ShortKeysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoveLbl As Label
    Friend WithEvents ItemNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemNameOthLangDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CategoryDefTaxClassTextBox As TextBox
    Friend WithEvents SectionsTBLBindingSource As BindingSource
    ''' <summary>
    ''' This is a typed table adapter from the generated DordaFenDBDataSet adapters namespace, used
    ''' to move SectionsTBL rows between the database and the dataset.
    ''' </summary>
    Friend WithEvents SectionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter
    Friend WithEvents SectionCmb As ComboBox
    Friend WithEvents Button5 As Button
    Friend WithEvents NewSectionBtn As Button
    Friend WithEvents SrvRemindercmb As ComboBox
    Friend WithEvents Button38 As Button
    Friend WithEvents SrvReminderTxt As TextBox
    Friend WithEvents DueTittleCmb As ComboBox
    Friend WithEvents ReminderChk As CheckBox
    Friend WithEvents Button39 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents TCDiscriptionLabel1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents payschemecombo As ComboBox
    Friend WithEvents Button32 As Button

    ''' <summary>
    ''' These fields keep their values between separate mouse events, and drag starts as False until
    ''' something sets it.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' These are instance fields, so each open NewProperty form keeps its own values.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

End Class
