' Declares the fields this Windows Forms partial class keeps for its controls and its own state.
' The grid columns and text boxes are declared Friend and WithEvents, so each stays Nothing until
' assigned, can be named in a Handles clause and can be reached from other code in the assembly.
' Alongside them sit one SQL Server connection with a command slot, plus a drag flag and two mouse
' coordinates. These last fields are private and last as long as the form instance. The Imports
' only bring namespaces into scope for the class and run nothing by themselves.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports System.ComponentModel
Imports QRCoder
Imports zxing
Imports System.Data.SqlClient
Imports EAN_Codes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ImportingFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numeric suffixes are generated names and carry no meaning, so code should refer to these
    ''' fields, or to a column's Name, rather than inferring anything from the number. Because each
    ''' field is WithEvents, assigning a different column object to it moves any Handles-clause
    ''' handlers off the old object and onto the new one.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn132 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Until a column field is assigned it holds Nothing, and reading any of its properties in that
    ''' state throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The order of these declarations has no effect on where columns appear in a grid. The order
    ''' in which columns are added to a grid's Columns collection, together with each column's
    ''' DisplayIndex, decides that.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn177 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike its neighbours, this is a check box column, so its cells hold a Boolean check state
    ''' rather than text. Any code reading it as a string or number must convert the value first.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn178 As DataGridViewCheckBoxColumn
    ''' <summary>
    ''' These columns have descriptive names, but nothing in their declarations ties a name to the
    ''' data a cell holds. Only the code that fills and reads the grid fixes that meaning. As Friend
    ''' fields they can be referenced from anywhere in the assembly, so renaming one breaks every
    ''' outside reference to it.
    ''' </summary>
    Friend WithEvents MBatchPackingDt As DataGridViewTextBoxColumn
    Friend WithEvents MItemDescription As DataGridViewTextBoxColumn
    Friend WithEvents MImportingReference As DataGridViewTextBoxColumn
    Friend WithEvents MPartyItemReference As DataGridViewTextBoxColumn
    Friend WithEvents MWarranty As DataGridViewTextBoxColumn
    Friend WithEvents MCountryOfOrigin As DataGridViewTextBoxColumn
    Friend WithEvents MCustomize1 As DataGridViewTextBoxColumn
    Friend WithEvents MCustomize2 As DataGridViewTextBoxColumn
    Friend WithEvents MCustomize3 As DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucher As DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucherNo As DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucherReference As DataGridViewTextBoxColumn
    Friend WithEvents MImportVoucherDate As DataGridViewTextBoxColumn
    Friend WithEvents MStkLocation As DataGridViewTextBoxColumn
    Friend WithEvents MProjectRef As DataGridViewTextBoxColumn
    Friend WithEvents MArea As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Every column in this group is a text box column, and a cell's Value property is typed
    ''' Object. Arithmetic on cost, rate or total columns therefore needs an explicit conversion. A
    ''' cell that was never filled can hold Nothing, or DBNull when bound to a data source, rather
    ''' than 0, and a direct numeric conversion of either fails.
    ''' </summary>
    Friend WithEvents MTotalCost As DataGridViewTextBoxColumn
    Friend WithEvents MTAXCatShortNo As DataGridViewTextBoxColumn
    Friend WithEvents MRateExtraAddDivided As DataGridViewTextBoxColumn
    Friend WithEvents MTotalLandingCost As DataGridViewTextBoxColumn
    Friend WithEvents MLandingCostPerUnit As DataGridViewTextBoxColumn
    Friend WithEvents MPartyState As DataGridViewTextBoxColumn
    Friend WithEvents MPartyStateCode As DataGridViewTextBoxColumn
    Friend WithEvents MGSTTransactonType As DataGridViewTextBoxColumn
    Friend WithEvents MGSTBusinessType As DataGridViewTextBoxColumn
    Friend WithEvents MConvCurrencyNM As DataGridViewTextBoxColumn
    Friend WithEvents MConvCurrencyRate As DataGridViewTextBoxColumn
    Friend WithEvents MConvItemRate As DataGridViewTextBoxColumn
    Friend WithEvents MConvPriceTotal As DataGridViewTextBoxColumn
    Friend WithEvents MConvDiscTotal As DataGridViewTextBoxColumn
    Friend WithEvents MConvNetPrice As DataGridViewTextBoxColumn
    Friend WithEvents MConvTaxTotal As DataGridViewTextBoxColumn
    Friend WithEvents MConvNetTotal As DataGridViewTextBoxColumn
    Friend WithEvents MUpdRetaiPricePer As DataGridViewTextBoxColumn
    Friend WithEvents MUpdRetaiPriceAmt As DataGridViewTextBoxColumn
    Friend WithEvents MUpdWholesalePricePer As DataGridViewTextBoxColumn
    Friend WithEvents MUpdWholesalePriceAmt As DataGridViewTextBoxColumn
    Friend WithEvents MUpdMRPPer As DataGridViewTextBoxColumn
    Friend WithEvents MUpdMRPAmt As DataGridViewTextBoxColumn
    Friend WithEvents MSection As DataGridViewTextBoxColumn
    Friend WithEvents MServiceReminder As DataGridViewTextBoxColumn
    Friend WithEvents MServiceRemindDays As DataGridViewTextBoxColumn
    Friend WithEvents MServiceDueDate As DataGridViewTextBoxColumn
    Friend WithEvents MDueTittle As DataGridViewTextBoxColumn
    Friend WithEvents MNonTaxableValue As DataGridViewTextBoxColumn
    Friend WithEvents MOrderType As DataGridViewTextBoxColumn
    Friend WithEvents MSOrderRef As DataGridViewTextBoxColumn
    Friend WithEvents MProfitPer As DataGridViewTextBoxColumn
    Friend WithEvents MFreeQty As DataGridViewTextBoxColumn
    Friend WithEvents MFreeAmt As DataGridViewTextBoxColumn
    Friend WithEvents MFreePandL As DataGridViewTextBoxColumn
    Friend WithEvents MCountedQty As DataGridViewTextBoxColumn
    Friend WithEvents MNetCosting As DataGridViewTextBoxColumn
    Friend WithEvents MCoxtPlusTax As DataGridViewTextBoxColumn
    Friend WithEvents MOrderID As DataGridViewTextBoxColumn
    Friend WithEvents MPrint As DataGridViewTextBoxColumn
    Friend WithEvents MKOTPass As DataGridViewTextBoxColumn
    Friend WithEvents MRebatePer As DataGridViewTextBoxColumn
    Friend WithEvents MRebateAmt As DataGridViewTextBoxColumn
    Friend WithEvents MRebateSupplier As DataGridViewTextBoxColumn
    Friend WithEvents MLastCost As DataGridViewTextBoxColumn
    Friend WithEvents MLastCostTotal As DataGridViewTextBoxColumn
    Friend WithEvents MAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents MAverageCostTotal As DataGridViewTextBoxColumn
    Friend WithEvents MlandingCost As DataGridViewTextBoxColumn
    Friend WithEvents MlandingCostTotal As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These six text boxes form two groups of three with matching suffixes, but no declaration
    ''' links a box to any grid column. A TextBox's Text property is a String, so any numeric use
    ''' needs parsing that copes with text that is not a valid number.
    ''' </summary>
    Friend WithEvents ItemLastCostTextBox As TextBox
    Friend WithEvents ItemAverageCostTextBox As TextBox
    Friend WithEvents ItemLandingCostTextBox As TextBox
    Friend WithEvents ConvLastCostTextBox As TextBox
    Friend WithEvents ConvAverageCostTextBox As TextBox
    Friend WithEvents ConvLandingCostTextBox As TextBox

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to the form. The connection is created
    ''' with the form; cmd starts as Nothing until con.CreateCommand assigns it.
    ''' </summary>
    Dim con As New SqlConnection
    ''' <summary>
    ''' A SqlConnection created with New has an empty connection string, so one must be set before
    ''' Open, which otherwise throws InvalidOperationException. A command from con.CreateCommand is
    ''' attached to con, so executing it requires con to be open. Since the form holds one
    ''' connection, only one data reader can be open on it at a time unless the connection string
    ''' enables multiple active result sets.
    ''' </summary>
    Dim cmd As SqlCommand

    ''' <summary>
    ''' These fields are also Private and form-wide. drag starts as False, and mousex and mousey
    ''' start at 0 until something assigns them. Every handler on the form shares one copy of each.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' MouseEventArgs.X and Y are Integer, so mouse positions can be stored in these fields without
    ''' conversion. A value stored during one event is still there for any later event on the same
    ''' form instance to read.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' Nothing in the declarations keeps mousex and mousey assigned together. Code that sets one
    ''' should set the other in the same step, or a later reader sees a mixed pair.
    ''' </summary>
    Dim mousey As Integer

End Class
