' Declares the fields of a Windows Forms window: data grids and their text columns, buttons, text
' boxes, combo boxes, labels, link labels, a tab page, two BindingSource and typed table adapter
' pairs, and three Timer components. Every component field is declared Friend WithEvents, so
' handler methods in the class can attach to its events with Handles clauses, and other code in
' the same assembly can reach it. Four plain fields after the components hold a counter, a flag
' and two coordinates as form-level state that lasts between event calls.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SMSSettingFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents LoadBtn As Button
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents SendSingleBtn As Button
    Friend WithEvents LoadNumberBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Button3 As Button
    Friend WithEvents SMSMobNo As TextBox
    Friend WithEvents SMSConCode As TextBox
    Friend WithEvents TabPage4 As TabPage
    ''' <summary>
    ''' This binding source and the typed adapter on the next line are named for the same table.
    ''' </summary>
    Friend WithEvents SMSStoreTBLBindingSource As BindingSource
    Friend WithEvents SMSStoreTBLTableAdapter As DordaFenDBDataSetTableAdapters.SMSStoreTBLTableAdapter
    Friend WithEvents SMSStoreTBLDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so a handler for this timer or the
    ''' other two may update controls directly, but a long-running handler freezes the window until
    ''' it returns.
    ''' </summary>
    Friend WithEvents BulkSMSTimer As System.Windows.Forms.Timer
    Friend WithEvents TotalCountLBL As Label
    Friend WithEvents LineCountLBL As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents SMSSettCountryCodeTextBox2 As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents PlayBtn As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents AutoCloseLbl As Label
    Friend WithEvents AutoCloseTimer As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents SMSSenderTextBox As TextBox
    Friend WithEvents SMSSenderCodeTextBox As TextBox
    Friend WithEvents CenterTxt As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents SMSTempl As ComboBox
    ''' <summary>
    ''' This is the second binding source and adapter pair, named for a template table.
    ''' </summary>
    Friend WithEvents SMSTemplateTBLBindingSource As BindingSource
    Friend WithEvents SMSTemplateTBLTableAdapter As DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents SMSTemplateTextBox As TextBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Because it is a field and not a local, this counter keeps its value between calls and starts
    ''' at 0.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Fields default to False and 0 until set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Like i and drag, these are form-level Integer fields that start at 0 and keep their last
    ''' assigned values between event calls.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

End Class
