' Declares the fields of the ExcelImportFrm Windows Forms form, with no methods in this file.
' There are controls held as Friend WithEvents fields (tax-percentage text boxes, a label, a
' timer, a link label and many grid text columns). There are also private fields for an OLE DB
' connection, data adapter and data set, a web client, a string named excel, and a drag flag with
' two integer mouse coordinates. Each field holds Nothing, False or 0 until some code assigns it.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelImportFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents IGSTPerTextBox As TextBox
    ''' <summary>
    ''' Friend lets any code in the same assembly reach these boxes. Because they are WithEvents,
    ''' assigning a new TextBox to a field moves its Handles-clause handlers from the old control to
    ''' the new one.
    ''' </summary>
    Friend WithEvents SGSTPerTextBox As TextBox
    Friend WithEvents CGSTPerTextBox As TextBox
    Friend WithEvents MoveLbl As Label
    Friend WithEvents newpermission As TextBox
    ''' <summary>
    ''' Like the other WithEvents fields, this timer's events reach handlers only through Handles
    ''' clauses or AddHandler, and only after an instance is assigned.
    ''' </summary>
    Friend WithEvents PermissionTimer As Timer
    Friend WithEvents LinkLabel1 As LinkLabel
    ''' <summary>
    ''' Declaring these columns creates only the references. Each column must be constructed and
    ''' added to a DataGridView's Columns collection before it shows.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These named columns follow the same rule: the field name does not set the header text or the
    ''' bound property.
    ''' </summary>
    Friend WithEvents ItemReOrderLevel As DataGridViewTextBoxColumn
    Friend WithEvents ItemDiscountPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemMinMaxStatus As DataGridViewTextBoxColumn
    Friend WithEvents ItemMinRate As DataGridViewTextBoxColumn
    Friend WithEvents ItemMaxRate As DataGridViewTextBoxColumn
    Friend WithEvents StockIN As DataGridViewTextBoxColumn
    Friend WithEvents StockOUT As DataGridViewTextBoxColumn
    Friend WithEvents ItemSection As DataGridViewTextBoxColumn
    Friend WithEvents ItemServiceReminder As DataGridViewTextBoxColumn
    Friend WithEvents ItemServiceRemindDays As DataGridViewTextBoxColumn
    Friend WithEvents ItemDueTittle As DataGridViewTextBoxColumn
    Friend WithEvents ItemContinuation As DataGridViewTextBoxColumn
    Friend WithEvents ItemAddons As DataGridViewTextBoxColumn
    Friend WithEvents ItemAnywareSearch As DataGridViewTextBoxColumn
    Friend WithEvents ItemSupplier As DataGridViewTextBoxColumn
    Friend WithEvents ItemRebatePer As DataGridViewTextBoxColumn
    Friend WithEvents ItemLastCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemLandingCost As DataGridViewTextBoxColumn
    Friend WithEvents IsEnableTextBox As TextBox
    Friend WithEvents CategorySortTextBox As TextBox
    Friend WithEvents CategoryDefTaxClassTextBox As TextBox

    ''' <summary>
    ''' Being Private and not WithEvents, the web client's events can be handled only through
    ''' AddHandler. Any call on it before assignment throws NullReferenceException.
    ''' </summary>
    Private webclient As System.Net.WebClient
    ''' <summary>
    ''' These fields are Private and not WithEvents, so no Handles clause can attach to them. They
    ''' stay Nothing until code assigns them.
    ''' </summary>
    Private conn As OleDbConnection
    ''' <summary>
    ''' OleDbDataAdapter.Fill opens a closed connection and closes it again afterwards, so conn need
    ''' not be opened before filling dts.
    ''' </summary>
    Private dta As OleDbDataAdapter
    Private dts As DataSet
    ''' <summary>
    ''' Calling a String method on excel before it is assigned throws NullReferenceException, since
    ''' it starts as Nothing.
    ''' </summary>
    Private excel As String
    ''' <summary>
    ''' drag starts False and mousex and mousey start at 0 until code sets them.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' As instance fields, drag, mousex and mousey keep their values between event calls on one
    ''' form instance and are not shared with other open instances.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
End Class
