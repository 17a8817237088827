' Declares the designer-managed controls and data components of OrderProcessingFrm, a Windows
' Forms form, as fields shared across the partial class. Grids, combo boxes, check boxes, radio
' buttons, date pickers, buttons and panels sit beside binding-source and table-adapter pairs for
' the area-party and ledger-head tables of the typed DordaFenDBDataSet. Every control field is
' Friend WithEvents, so event handlers in other parts of the class attach through Handles clauses.
' Three plain fields at the end hold a Boolean and two integers for the form's own code.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports ZXing
Imports ZXing.Common
Imports Microsoft.Reporting.WinForms
Imports System.DateTime
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These text columns, up to DataGridViewTextBoxColumn177, belong to grids declared elsewhere
    ''' in the class; WithEvents lets any column's events be handled, and assigning a new object to
    ''' a field moves its Handles-bound handlers to that object.
    ''' </summary>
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
    ''' <summary>
    ''' Unlike its neighbours this column is a check-box column, so its cells hold a check state
    ''' rather than free text; code reading it must expect a Boolean-like or null cell value.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn178 As DataGridViewCheckBoxColumn
    ''' <summary>
    ''' The M-prefixed columns that follow are named by the designer from their field names;
    ''' renaming one means updating every reference to the field in the other parts of the class.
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
    ''' <summary>
    ''' MSParyt is used by this name everywhere it is referenced, so it must stay spelled this way
    ''' unless all references change with it.
    ''' </summary>
    Friend WithEvents MSParyt As DataGridViewTextBoxColumn
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents ComboBox1 As ComboBox
    ''' <summary>
    ''' Each BindingSource here pairs with the TableAdapter declared after it: the adapter fills a
    ''' table of the typed dataset and the binding source exposes that table's rows and current
    ''' position to bound controls.
    ''' </summary>
    Friend WithEvents AreaPartyTBLBindingSource As BindingSource
    Friend WithEvents AreaPartyTBLTableAdapter As DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter
    Friend WithEvents AreaWiseBtn As Button
    Friend WithEvents CustomerWistBtn As Button
    ''' <summary>
    ''' Same pairing as the area-party components, for the ledger-head table.
    ''' </summary>
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedMobNoComboBox As ComboBox
    Friend WithEvents LedgIDComboBox As ComboBox
    Friend WithEvents LedNameComboBox As ComboBox
    ''' <summary>
    ''' A designer tool strip that groups a label, a text box and a button, so all three show, hide
    ''' and move together.
    ''' </summary>
    Friend WithEvents FillByLedLedgerTypeToolStrip As ToolStrip
    Friend WithEvents LedLedgerTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedLedgerTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedLedgerTypeToolStripButton As ToolStripButton
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    ''' <summary>
    ''' A combo box field; any list of choices it offers is set outside these declarations.
    ''' </summary>
    Friend WithEvents DeliverdOrNonDeliverdCMB As ComboBox
    Friend WithEvents CustomRptBtn As Button
    Friend WithEvents PartyCmb As ComboBox
    Friend WithEvents AreaCmb As ComboBox
    Friend WithEvents Button5 As Button
    Friend WithEvents StatusCheck As CheckBox
    Friend WithEvents AreaCheck As CheckBox
    Friend WithEvents Button6 As Button
    Friend WithEvents PartyChk As CheckBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    ''' <summary>
    ''' A panel that holds child controls; hiding or disabling it applies to everything placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents OrderPnl As Panel
    Friend WithEvents OrderTakingBtn2 As Button
    Friend WithEvents LedTaxRegTextBox As TextBox
    Friend WithEvents LedDefaultPricelistTextBox As TextBox
    Friend WithEvents LedDefaultMOPTextBox As TextBox
    Friend WithEvents LedDefaultDiscPerTextBox As TextBox
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents LedAddressLabel1 As Label
    Friend WithEvents PartyAreaDelDriverTextBox1 As TextBox
    Friend WithEvents LedAreaTextBox As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    ''' <summary>
    ''' A DataGridView whose columns are declared just below it; because the field is WithEvents,
    ''' its cell and selection events can be wired through Handles clauses.
    ''' </summary>
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button9 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button16 As Button
    ''' <summary>
    ''' A second BindingSource named after the same area-party table; each BindingSource keeps its
    ''' own current position and filter, so controls bound to this one can show a different row from
    ''' those bound to the first.
    ''' </summary>
    Friend WithEvents AreaPartyTBLBindingSource1 As BindingSource
    Friend WithEvents PartyAreaDelDriverTextBox As TextBox
    ''' <summary>
    ''' Likewise a second ledger-head BindingSource with a position and filter independent of
    ''' LedgerHeadTblBindingSource.
    ''' </summary>
    Friend WithEvents LedgerHeadTblBindingSource1 As BindingSource
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ImportAgainBtn As Button

    ''' <summary>
    ''' Dim at class level makes these fields Private; they start as False and 0 and hold their
    ''' values between event calls for the life of the form.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

End Class
