' Partial form class holding the designer-managed members of a statement window: grid text
' columns, typed table adapters and binding sources, four header text boxes, a combo box, a check
' box and buttons. It also holds two private pairs of SQL connection and command fields, kept at
' form level so they outlive any single method call.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Microsoft

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class StatementAllStd
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses, so renaming a
    ''' field means renaming every Handles clause and reference that uses it. Friend exposes each
    ''' field to the rest of the assembly.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The typed adapters fill tables of the DordaFenDBDataSet; a binding source passes those rows
    ''' to the controls bound to it.
    ''' </summary>
    Friend WithEvents CompanyTBLTableAdapter As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents ReportTittleBindingSource As BindingSource
    Friend WithEvents ReportTittleTableAdapter As DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents ReportGeneratedAtTextBox As TextBox
    Friend WithEvents RptDateFrmAndToTextBox As TextBox
    Friend WithEvents RptTittleTextBox As TextBox
    Friend WithEvents RptBranchTextBox As TextBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents LedgerHeadTblBindingSource1 As BindingSource
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents PrintBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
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

    ''' <summary>
    ''' Dim at class level makes these fields Private. A SqlConnection without multiple active
    ''' result sets allows only one open data reader at a time, so the second pair lets a second
    ''' command run while a reader on the first connection is still open.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim con2 As SqlConnection
    Dim cmd2 As SqlCommand

End Class
