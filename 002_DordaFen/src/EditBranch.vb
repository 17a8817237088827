' Declares the fields of a Windows Forms form: text boxes, combo boxes, buttons, two pictures, a
' link label, a two-page tab control and a data grid view with its columns. It also declares an
' OLE DB adapter with a dataset, and mouse-tracking fields. The Imports line lets OleDbDataAdapter
' be written without its namespace. Controls are declared WithEvents, so handlers can bind to them
' with Handles clauses.
Imports System.Data.OleDb

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class EditBranch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DesignerGenerated attribute marks this class as maintained by the Windows Forms
    ''' designer, so hand edits in this file can be overwritten when the form is saved in the
    ''' designer.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields unhooks Handles-bound
    ''' handlers from the old control and hooks them to the new one. Friend access lets any code in
    ''' the same assembly reach the control.
    ''' </summary>
    Friend WithEvents BranchNameTextBox As TextBox
    Friend WithEvents ComLogoPictureBox As PictureBox
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button30 As Button
    Friend WithEvents Button29 As Button
    ''' <summary>
    ''' Until an item is chosen, a ComboBox returns Nothing from SelectedItem and -1 from
    ''' SelectedIndex, so code that reads these boxes has to handle that case.
    ''' </summary>
    Friend WithEvents ComTransactionQRcodeComboBox As ComboBox
    Friend WithEvents ComBatchWiseCostingComboBox As ComboBox
    Friend WithEvents Button31 As Button
    Friend WithEvents DutyAndTaxesPostingComboBox As ComboBox
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents locationtxt As TextBox
    Friend WithEvents emailtxt As TextBox
    Friend WithEvents contactnotxt As TextBox
    ''' <summary>
    ''' Controls on a tab page that is not selected still exist and keep their values, so code can
    ''' read fields on both pages whichever page is showing.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents CountryCodeTXT As TextBox
    Friend WithEvents Button27 As Button
    Friend WithEvents CityTXT As TextBox
    Friend WithEvents Button23 As Button
    Friend WithEvents FlatTXT As TextBox
    Friend WithEvents Button24 As Button
    Friend WithEvents BldgTXT As TextBox
    Friend WithEvents Button21 As Button
    Friend WithEvents BlockTXT As TextBox
    Friend WithEvents Button22 As Button
    Friend WithEvents StreetTXT As TextBox
    Friend WithEvents Button20 As Button
    Friend WithEvents CRTxt As TextBox
    Friend WithEvents Button19 As Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents NextBtn As Button
    ''' <summary>
    ''' The column fields below only hold references. A column shows in the grid only after it is
    ''' added to the grid's Columns collection, and the grid orders columns by that collection, not
    ''' by the order of these declarations.
    ''' </summary>
    Friend WithEvents CompanyTBLDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Cells in this column draw image values instead of text.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents ComBatchWiseCosting As DataGridViewTextBoxColumn
    Friend WithEvents ComTransactionQRcode As DataGridViewTextBoxColumn
    Friend WithEvents DutyAndTaxesPosting As DataGridViewTextBoxColumn
    Friend WithEvents CompContactNo As DataGridViewTextBoxColumn
    Friend WithEvents CompEmail As DataGridViewTextBoxColumn
    Friend WithEvents CompLocation As DataGridViewTextBoxColumn
    Friend WithEvents InventoryLedgerPosting As DataGridViewTextBoxColumn
    Friend WithEvents CRIdentifier As DataGridViewTextBoxColumn
    Friend WithEvents Street As DataGridViewTextBoxColumn
    Friend WithEvents Block As DataGridViewTextBoxColumn
    Friend WithEvents Building As DataGridViewTextBoxColumn
    Friend WithEvents RoomUnit As DataGridViewTextBoxColumn
    Friend WithEvents City As DataGridViewTextBoxColumn
    Friend WithEvents CountryCode As DataGridViewTextBoxColumn

    ''' <summary>
    ''' These image fields sit outside the typed dataset. daImage and dsImage stay Nothing until
    ''' they are assigned, so using them before that throws a NullReferenceException.
    ''' </summary>
    Private imgName As String
    ''' <summary>
    ''' An adapter's Fill throws InvalidOperationException while it has no SelectCommand, so a
    ''' command has to be set before it is used.
    ''' </summary>
    Private daImage As OleDbDataAdapter
    Private dsImage As DataSet
    ''' <summary>
    ''' drag starts as False and mousex and mousey start at 0 until code assigns them.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
End Class
End Namespace
