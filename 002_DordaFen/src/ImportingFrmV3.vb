' Declares the fields of a Windows Forms window: a long run of DataGridView column objects, a SQL
' Server connection and command, and three values kept between mouse events. Being a partial
' class, ImportingFrmV3 can be spread over several declarations that share these members, so
' methods anywhere in the class reach the columns, con, cmd, drag, mousex and mousey directly.
' Column fields only describe columns; the cell values themselves live in the grid's rows. These
' Imports are file level and take precedence over project-wide imports. Importing a type such as
' MediaTypeNames brings its nested types into scope, so unqualified names like Application or
' Image in this file can bind to those rather than to the Windows Forms or drawing types.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Deployment.Internal.CodeSigning
Imports System.Net.Mime.MediaTypeNames
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImportingFrmV3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to whichever object the field currently
    ''' holds. Assigning a new column object moves those handlers to it, and assigning Nothing
    ''' detaches them. Friend makes each field reachable from any code in the same assembly, not
    ''' only from this form. A column's position in a grid comes from the order in which columns are
    ''' added, not from the number in its field name, and these numbers are not consecutive in any
    ''' case.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn112 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As DataGridViewTextBoxColumn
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
    Friend WithEvents DataGridViewTextBoxColumn177 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The M-prefixed text columns follow. A text column's cells hold their values as Object, so
    ''' numeric-looking entries such as MTotalCost or MRebatePer must be converted before any
    ''' arithmetic. An empty cell can hold Nothing or DBNull rather than zero, and a conversion has
    ''' to allow for both.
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
    ''' MImageURL is a text column, so it carries a string, while the MImage column beside it
    ''' carries image values. Filling one does not fill the other unless code copies between them.
    ''' </summary>
    Friend WithEvents MImageURL As DataGridViewTextBoxColumn
    ''' <summary>
    ''' MImage is the only image column here. Its cells carry image values, unlike the text columns
    ''' around it.
    ''' </summary>
    Friend WithEvents MImage As DataGridViewImageColumn
    ''' <summary>
    ''' MUniqueLineIDVoucher and MUniqueLineIDTargetVcType are ordinary text columns. Nothing in a
    ''' DataGridView keeps their values unique, so uniqueness holds only as far as the code that
    ''' fills the rows enforces it.
    ''' </summary>
    Friend WithEvents MUniqueLineIDVoucher As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each cell in a row is set on its own. A value derived from other cells in the same row goes
    ''' stale if a source cell changes and the derived cell is not rewritten.
    ''' </summary>
    Friend WithEvents MImportedQty As DataGridViewTextBoxColumn
    Friend WithEvents MPendingQty As DataGridViewTextBoxColumn
    ''' <summary>
    ''' QtyImport breaks the M prefix used by its neighbours, so code that picks columns by that
    ''' prefix will skip it.
    ''' </summary>
    Friend WithEvents QtyImport As DataGridViewTextBoxColumn
    Friend WithEvents MUniqueLineIDTargetVcType As DataGridViewTextBoxColumn

    ''' <summary>
    ''' At class level Dim makes these private to the form and shared by all its handlers. An open
    ''' SqlConnection holds a connection until it is closed, so any code that opens con must close
    ''' it on every path, including when a command fails.
    ''' </summary>
    Dim con As SqlConnection
    ''' <summary>
    ''' cmd is shared across handlers in the same way as con. A SqlCommand runs only while its
    ''' Connection is open. Its Parameters collection persists between uses, so reusing cmd means
    ''' resetting both CommandText and Parameters, or parameters left over from an earlier call stay
    ''' attached.
    ''' </summary>
    Dim cmd As SqlCommand

    ''' <summary>
    ''' As fields, these keep their values from one event to the next. Until first set they read
    ''' False and 0.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey are Integer, matching the X and Y of MouseEventArgs, so a position copied
    ''' from a mouse event fits without conversion. MouseEventArgs reports positions in the client
    ''' coordinates of the control that raised the event, so values stored from different controls
    ''' are not directly comparable.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

End Class
End Namespace
