' Declares the controls of a Windows Forms window as Friend WithEvents fields: buttons, two date
' pickers, text boxes, tool strips of label and text box pairs, a data grid with its binding
' source, grid columns, panels, labels and a report viewer. Because each control field is
' WithEvents, methods in the class can attach to its events with Handles clauses, and assigning a
' new object to the field moves those handlers to that object. Three plain fields at the end hold
' a flag and two integers that keep their values between event calls on the same form instance.
Imports System
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports QRCoder
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Math
Imports System.Threading
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.ApplicationServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CounterClossingFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' code inside this form.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Collection As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents adduseractivity As System.Windows.Forms.Button
    Friend WithEvents cltxt As System.Windows.Forms.TextBox
    Friend WithEvents optxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This tool strip groups four label and text box pairs, followed by one tool strip button, so
    ''' the values typed into the boxes sit beside the button that acts on them.
    ''' </summary>
    Friend WithEvents FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ConUserToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ConUserToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ConUsrDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ConUsrDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ConUsrBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ConUsrBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ConUsrLedgerToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ConUsrLedgerToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents UserAct As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' These text box columns are numbered with gaps in the sequence, and a column only appears in
    ''' a grid once it is added to that grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents balancetxt As System.Windows.Forms.Label
    Friend WithEvents totalcr As System.Windows.Forms.Label
    Friend WithEvents totaldr As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid and LedgerHeadTblBindingSource1 are separate fields, so the grid shows bound rows
    ''' only if its DataSource is set to that binding source.
    ''' </summary>
    Friend WithEvents LedgerHeadTblDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A second tool strip with a single label, text box and button pair.
    ''' </summary>
    Friend WithEvents FillByLedAccountSpecificToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedAccountSpecificToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedAccountSpecificToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedAccountSpecificToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerHeadTblBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRINTPNL As System.Windows.Forms.Panel
    ''' <summary>
    ''' The ReportViewer renders a report only after its LocalReport or ServerReport is given a
    ''' report definition and any data sources the report needs.
    ''' </summary>
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so drag starts False and mousex and
    ''' mousey start at 0 for each new form; unlike the controls they are not WithEvents.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
