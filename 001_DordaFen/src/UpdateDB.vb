' Designer-generated half of a Windows Forms window that declares its buttons, labels, text boxes,
' timers, panels and binding navigator, a typed DataSet with adapters for the DBverTBL table, and
' form-level fields for a provider, data file, connection string and SQL data reader.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UpdateDB
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes each control reachable within the assembly and lets methods marked
    ''' Handles receive its events; assigning a new object to the field moves those subscriptions to
    ''' it.
    ''' </summary>
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' A typed DataSet with its BindingSource, table adapter and adapter manager, the designer's
    ''' set for filling DBverTBL and saving edits made through bound controls.
    ''' </summary>
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents DBverTBLBindingSource As BindingSource
    Friend WithEvents DBverTBLTableAdapter As DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DBverTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents DBverTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents DBLastUpdTextBox As TextBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents DBUpdStatusTextBox As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents adminPass As TextBox
    Friend WithEvents startfromTxt As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents UpdatingNumberTextBox As TextBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents LoadingTimeNumberTXT As TextBox
    Friend WithEvents UpdatingTimeNumberTXT As TextBox
    Friend WithEvents countlbl As Label
    Friend WithEvents startingpnl As Panel
    Friend WithEvents Label5 As Label

    ''' <summary>
    ''' Dim at class level makes these private fields, so every method of the form shares the same
    ''' values.
    ''' </summary>
    Dim provider As String
    Dim dataFile As String
    Dim connString As String

    ''' <summary>
    ''' A SqlDataReader keeps its connection busy until it is closed, so this shared reader must be
    ''' closed before that connection runs another command.
    ''' </summary>
    Dim rd As SqlDataReader


End Class
