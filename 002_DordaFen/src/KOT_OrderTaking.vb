' Declares the fields behind a Windows form: an order text box, a grid with many item columns, a
' private order string, and a small set of printing members. The printing members are a
' PrintDocument, a RichTextBox, a window-message base constant and a native SendMessage import.
' Together they let rich text be printed by sending messages to the text box's window handle.
' Controls are declared Friend WithEvents, so code in the same assembly can reach them and handle
' their events with Handles clauses.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Windows.Interop
Imports DordaFen.DordaFenDBDataSetTableAdapters
Imports System.IO.Compression
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like every WithEvents field here, assigning a new control to this field moves any
    ''' Handles-clause handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents ordernumbtxt As TextBox
    ''' <summary>
    ''' The column fields that follow only hold references. A column appears in this grid only once
    ''' its object is created and added to the grid's Columns collection.
    ''' </summary>
    Friend WithEvents ItemHeadTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn83 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' An image column shows each cell's value as a picture rather than text. Its cell values need
    ''' to be Image objects or image data, not strings.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn2 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As DataGridViewTextBoxColumn
    Friend WithEvents ItemBatchStatus As DataGridViewTextBoxColumn
    Friend WithEvents ItemWarranty As DataGridViewTextBoxColumn
    Friend WithEvents ItemCountryOfOrigin As DataGridViewTextBoxColumn
    Friend WithEvents ItemSection As DataGridViewTextBoxColumn
    Friend WithEvents ItemServiceReminder As DataGridViewTextBoxColumn
    Friend WithEvents ItemServiceRemindDays As DataGridViewTextBoxColumn
    Friend WithEvents ItemDueTittle As DataGridViewTextBoxColumn
    ''' <summary>
    ''' There are five price-list columns, numbered 01 to 05. Any code that picks one by number has
    ''' to keep within that range.
    ''' </summary>
    Friend WithEvents PriceList01 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList02 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList03 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList04 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList05 As DataGridViewTextBoxColumn
    Friend WithEvents ItemAddons As DataGridViewTextBoxColumn
    Friend WithEvents ItemSupplier As DataGridViewTextBoxColumn
    Friend WithEvents ItemRebatePer As DataGridViewTextBoxColumn
    Friend WithEvents ItemLastCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemLandingCost As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These last four columns end the grid's declared column set.
    ''' </summary>
    Friend WithEvents UserNM As DataGridViewTextBoxColumn
    Friend WithEvents Customer As DataGridViewTextBoxColumn
    Friend WithEvents Address As DataGridViewTextBoxColumn
    Friend WithEvents Note As DataGridViewTextBoxColumn

    ''' <summary>
    ''' A private string that stays Nothing until some code assigns it. Any reader must allow for
    ''' that null value.
    ''' </summary>
    Private ordernotemp As String

#Region "Kot print"

    ''' <summary>
    ''' Unlike the controls, this field is not WithEvents. Its PrintPage and related events have to
    ''' be wired with AddHandler, and the field is Nothing until an instance is created.
    ''' </summary>
    Private PrintDoc As PrintDocument

    ''' <summary>
    ''' Holds the rich text box whose content is printed. It is also not WithEvents and remains
    ''' Nothing until assigned.
    ''' </summary>
    Private printRTB As RichTextBox
    ' Declare the printing constants
    Private Const WM_USER As Integer = &H400
    ''' <summary>
    ''' Native user32 SendMessage is synchronous: it returns only after the target window's
    ''' procedure has handled the message. IntPtr arguments keep the handle and parameters
    ''' pointer-sized on both 32-bit and 64-bit processes. WM_USER (&amp;H400, 1024) is the base of
    ''' the control-specific message range. Messages for a control are formed as offsets from it and
    ''' sent through this function.
    ''' </summary>
    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

#End Region
End Class
End Namespace
