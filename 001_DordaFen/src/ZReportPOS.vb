' Declares the fields of a Windows Forms window: text columns for data grids, two binding sources,
' labels, a grid, and a SQL Server connection and command held per form instance. The control
' fields are WithEvents, so any handler declared with a Handles clause on one of them is attached
' whenever that field is assigned.
Imports Microsoft.Reporting.WinForms
Imports System
Imports System.Drawing.Printing
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ZReportPOS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning a WithEvents field detaches Handles-clause handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As DataGridViewTextBoxColumn
    Friend WithEvents TransactionSingleTBLBindingSource2 As BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ZBranch As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingSaveLabel3 As Label
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn60 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As DataGridViewTextBoxColumn
    Friend WithEvents ZPOSReportBindingSource1 As BindingSource
    Friend WithEvents ZClosingSaveLabel5 As Label
    Friend WithEvents ZOpeningSaveLabel3 As Label
    ''' <summary>
    ''' Created with an empty ConnectionString, so one must be assigned before Open is called.
    ''' </summary>
    Private conRT As New SqlConnection
    ''' <summary>
    ''' Stays Nothing until assigned, so using it earlier throws a NullReferenceException.
    ''' </summary>
    Private cmdRT As SqlCommand

End Class
