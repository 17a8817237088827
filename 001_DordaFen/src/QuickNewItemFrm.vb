' Declares the fields of a Windows Forms form: text boxes, combo boxes, check boxes, panels,
' labels and many buttons named only by number, plus the typed DataSet, binding sources and table
' adapters used for data binding. Six BindingSource fields sit beside TableAdapter fields named
' after the same tables, and a seventh BindingSource wraps the unit table a second time. Four
' groups of conversion fields repeat one pattern of twelve controls each. Declaring a field
' creates no object, so each field stays Nothing until something assigns it. The Imports alias
' makes Font always mean System.Drawing.Font, even if another imported namespace also defines a
' Font type.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms.Design.AxImporter
Imports System.Data.Common
Imports System.Drawing.Printing
Imports zxing
Imports Microsoft.VisualBasic.ApplicationServices
Imports Font = System.Drawing.Font
Imports IDAutomation.Windows.Forms.LinearBarCode
Imports System.Drawing.Text.PrivateFontCollection
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is the container for non-visual components. Anything registered with it is disposed
    ''' when it is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets Handles clauses attach to these fields. Assigning a new instance to
    ''' one of them detaches the handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents MinMaxStatusCmb As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Buttons named only by a number carry no meaning in their names. What each one does depends
    ''' entirely on the Click handler attached to it, so find that handler before reusing or
    ''' removing one.
    ''' </summary>
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TextBox only holds a string, so every numeric field on this form has to be parsed before
    ''' any arithmetic. An empty box or non-numeric text fails a strict conversion and needs
    ''' handling.
    ''' </summary>
    Friend WithEvents MaxRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents MinRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents ExpiryCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    ''' <summary>
    ''' A multiline TextBox needs its Multiline property set before line breaks in Text are shown as
    ''' separate lines.
    ''' </summary>
    Friend WithEvents DescriptionTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents DiscountPerTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents ReOrderLevelTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TaxClassCmb As System.Windows.Forms.ComboBox
    Friend WithEvents MRPTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents WholeSaleRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents SalesRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CostRateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    ''' <summary>
    ''' A ComboBox set to DropDownList style only accepts items in its list, while the default
    ''' DropDown style also lets the user type free text. Code that reads SelectedValue should
    ''' therefore expect Nothing when the typed text matches no item.
    ''' </summary>
    Friend WithEvents RackCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ManufactCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CategoryCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents UnitCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ItemModeCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents BarCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ItemCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ItemNameDefLangTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ItemNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents SaveBtn2 As System.Windows.Forms.Button
    ''' <summary>
    ''' In the typed DataSet pattern, the DataSet's tables hold rows in memory, and a table
    ''' adapter's Fill loads them while its Update writes changes back. Edits made through bound
    ''' controls stay in memory until Update runs.
    ''' </summary>
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    ''' <summary>
    ''' A BindingSource exposes Position and Current for the list it wraps. Changing Position moves
    ''' every control bound through that same BindingSource to another row together.
    ''' </summary>
    Friend WithEvents CategoryHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter
    Friend WithEvents UnitTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter
    Friend WithEvents ManufacturerTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ManufacturerTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter
    Friend WithEvents RackHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RackHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter
    Friend WithEvents TaxHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter
    ''' <summary>
    ''' With a typed DataSet, TableAdapterManager.UpdateAll saves several tables in one call and
    ''' orders the inserts, updates and deletes so that related tables are processed in a workable
    ''' order.
    ''' </summary>
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PurchaseVATPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenLastValue As System.Windows.Forms.Button
    Friend WithEvents MessageTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ToolStripMenuItem raises Click like a button does, and its ShortcutKeys property can
    ''' trigger it from the keyboard while its menu is attached to the form.
    ''' </summary>
    Friend WithEvents ShortKeysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    ''' <summary>
    ''' A column object shows data only after it is added to a grid's Columns collection. Its
    ''' DataPropertyName chooses which field of the bound list fills the column.
    ''' </summary>
    Friend WithEvents ItemNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemNameOthLangDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDefTaxClassTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This pair follows the same BindingSource and TableAdapter pattern as the other tables above,
    ''' here for the sections table.
    ''' </summary>
    Friend WithEvents SectionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SectionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter
    Friend WithEvents SectionCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents NewSectionBtn As System.Windows.Forms.Button
    Friend WithEvents SrvRemindercmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents SrvReminderTxt As System.Windows.Forms.TextBox
    Friend WithEvents DueTittleCmb As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Checked is a Boolean, and CheckedChanged is raised on every change to it, including changes
    ''' made from code as well as user clicks.
    ''' </summary>
    Friend WithEvents ReminderChk As System.Windows.Forms.CheckBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents TCDiscriptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents CountryofOrgintxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting a Panel's Visible or Enabled property also applies to every child control placed
    ''' inside it, so a whole group can be shown, hidden or disabled at once.
    ''' </summary>
    Friend WithEvents ConversionPnl As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Bigger, 2nd, 3rd and 4th groups each hold one ComboBox and eleven TextBoxes with
    ''' matching name stems. Code that handles one group usually has to be mirrored for the other
    ''' three, so adding a field means adding it to all four groups.
    ''' </summary>
    Friend WithEvents UnitNameBigger As System.Windows.Forms.TextBox
    Friend WithEvents QtyBigger As System.Windows.Forms.TextBox
    Friend WithEvents ConvUnitBigger As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MRPPriceBigger As System.Windows.Forms.TextBox
    Friend WithEvents MRPBPerBigger As System.Windows.Forms.TextBox
    Friend WithEvents WholeSaleBigger As System.Windows.Forms.TextBox
    Friend WithEvents WholePerBigger As System.Windows.Forms.TextBox
    Friend WithEvents RetailAmtBigger As System.Windows.Forms.TextBox
    Friend WithEvents RetailPerBigger As System.Windows.Forms.TextBox
    Friend WithEvents CostBigger As System.Windows.Forms.TextBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents MRPPrice2nd As System.Windows.Forms.TextBox
    Friend WithEvents MRPBPer2nd As System.Windows.Forms.TextBox
    Friend WithEvents WholeSale2nd As System.Windows.Forms.TextBox
    Friend WithEvents WholePer2nd As System.Windows.Forms.TextBox
    Friend WithEvents RetailAmt2nd As System.Windows.Forms.TextBox
    Friend WithEvents RetailPer2nd As System.Windows.Forms.TextBox
    Friend WithEvents Cost2nd As System.Windows.Forms.TextBox
    Friend WithEvents UnitName2nd As System.Windows.Forms.TextBox
    Friend WithEvents Qty2nd As System.Windows.Forms.TextBox
    Friend WithEvents ConvUnit2nd As System.Windows.Forms.ComboBox
    Friend WithEvents ItemName2nd As System.Windows.Forms.TextBox
    Friend WithEvents Barcode2nd As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ItemNameBigger As System.Windows.Forms.TextBox
    Friend WithEvents BarcodeBigger As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' MoreConverChk and MoreConvPnl are separate objects. Any link between the check box state and
    ''' the panel comes only from handler code, not from these declarations.
    ''' </summary>
    Friend WithEvents MoreConverChk As System.Windows.Forms.CheckBox
    Friend WithEvents MoreConvPnl As System.Windows.Forms.Panel
    Friend WithEvents ItemName4th As System.Windows.Forms.TextBox
    Friend WithEvents Barcode4th As System.Windows.Forms.TextBox
    Friend WithEvents ItemName3rd As System.Windows.Forms.TextBox
    Friend WithEvents Barcode3rd As System.Windows.Forms.TextBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents MRPPrice4th As System.Windows.Forms.TextBox
    Friend WithEvents MRPBPer4th As System.Windows.Forms.TextBox
    Friend WithEvents WholeSale4th As System.Windows.Forms.TextBox
    Friend WithEvents WholePer4th As System.Windows.Forms.TextBox
    Friend WithEvents RetailAmt4th As System.Windows.Forms.TextBox
    Friend WithEvents RetailPer4th As System.Windows.Forms.TextBox
    Friend WithEvents Cost4th As System.Windows.Forms.TextBox
    Friend WithEvents UnitName4th As System.Windows.Forms.TextBox
    Friend WithEvents Qty4th As System.Windows.Forms.TextBox
    Friend WithEvents ConvUnit4th As System.Windows.Forms.ComboBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents MRPPrice3rd As System.Windows.Forms.TextBox
    Friend WithEvents MRPBPer3rd As System.Windows.Forms.TextBox
    Friend WithEvents WholeSale3rd As System.Windows.Forms.TextBox
    Friend WithEvents WholePer3rd As System.Windows.Forms.TextBox
    Friend WithEvents RetailAmt3rd As System.Windows.Forms.TextBox
    Friend WithEvents RetailPer3rd As System.Windows.Forms.TextBox
    Friend WithEvents Cost3rd As System.Windows.Forms.TextBox
    Friend WithEvents UnitName3rd As System.Windows.Forms.TextBox
    Friend WithEvents Qty3rd As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the last control of the 3rd group, whose fields follow the same twelve-name pattern
    ''' as the 4th group declared just above.
    ''' </summary>
    Friend WithEvents ConvUnit3rd As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This second BindingSource over the unit table keeps its own Position. Controls bound through
    ''' it do not follow selection changes made through UnitTblBindingSource, and the reverse also
    ''' holds.
    ''' </summary>
    Friend WithEvents UnitTblBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link text is clicked, in addition to the Click event
    ''' inherited from Control.
    ''' </summary>
    Friend WithEvents RefreshBarcode As System.Windows.Forms.LinkLabel
    Friend WithEvents SearchModeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panels used as containers are owned by the form's control tree. Disposing the form disposes
    ''' them together with every control they hold.
    ''' </summary>
    Friend WithEvents KeyBoardPanel As System.Windows.Forms.Panel
    Friend WithEvents NewImportImg As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button here is the same System.Windows.Forms.Button type as the fully qualified declarations
    ''' above, only written without the namespace.
    ''' </summary>
    Friend WithEvents ClearBtn As Button
    ''' <summary>
    ''' This stays Nothing until it is first assigned. Code that reads it must allow for Nothing.
    ''' </summary>
    Dim ActiveControlBox As Windows.Forms.Control
    ''' <summary>
    ''' drag starts False, and mousex and mousey start at 0, until code assigns them.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field, so these are visible only inside this form's
    ''' class.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
End Class
