' Declares part of a Windows Forms form class: a set of DataGridView text-box columns held as
' Friend WithEvents fields, plus three private fields that keep a Boolean and two integers between
' event handlers. Friend lets any code in the same assembly reach the columns. WithEvents lets
' methods bind to their events through Handles clauses. Because the class is Partial, these
' members join any other Partial declarations of ExpiryReportFrm to form a single class.
Imports System.Math
Imports System.Threading
Imports System.Drawing.Printing
Imports System.Windows.Forms.ListView
Imports QRCoder
Imports System.Data.SqlClient
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ExpiryReportFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning one attaches any handler whose Handles clause
    ''' names it, and detaches that handler from the column the field held before.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Like the numbered columns above, each field starts as Nothing and holds no column until code
    ''' assigns it, so reading a property through it before then raises NullReferenceException.
    ''' </summary>
    Friend WithEvents MBatchStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUnitConvStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDestinationBranch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MTransactionBranch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MProcessStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MBatchPackingDt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MItemDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MImportingReference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MPartyItemReference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MWarranty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCountryOfOrigin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCustomize1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCustomize2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCustomize3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucher As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucherNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucherReference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucherDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MStkLocation As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A Dim at class level is Private and starts as False. The value persists between event
    ''' handlers for the life of the form.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Starts at 0 and keeps its last value between events until it is assigned again.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' Like mousex, this field is private to the class, starts at 0 and keeps its last value
    ''' between events until it is assigned again.
    ''' </summary>
    Dim mousey As Integer

End Class
