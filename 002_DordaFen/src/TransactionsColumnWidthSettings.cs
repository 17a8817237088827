/*
 * Declares the controls and data components of a Windows Forms settings form as private fields,
 * with no logic of its own. The data side is a typed DordaFenDBDataSet, a BindingSource over it, a
 * VoucherSettingTBLTableAdapter and a TableAdapterManager, plus a BindingNavigator whose ToolStrip
 * items can page through the source's rows. The rest are text boxes, check boxes, combo boxes,
 * buttons, panels, radio buttons and labels. Every field except components is hidden from debugger
 * variable windows and tagged with the name of the property meant to reach it, so state is read
 * and changed through those properties rather than the raw fields.
 */
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.DordaFenDBDataSetTableAdapters;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	[DesignerGenerated]
	public partial class TransactionsColumnWidthSettings : global::System.Windows.Forms.Form
	{
		/// <summary>
		/// Holds non-control components; disposing an IContainer disposes each component added to
		/// it, so anything placed here shares the form's lifetime. Unlike every other field here it
		/// has neither attribute, so it stays visible in the debugger and names no property. The
		/// global:: prefix resolves System from the root namespace, so nothing called System inside
		/// DordaFen can shadow it.
		/// </summary>
		private global::System.ComponentModel.IContainer components;

		/// <summary>
		/// Typed in-memory copy of database tables. Edits made through bound controls stay in this
		/// DataSet until an adapter or the TableAdapterManager writes them back. DebuggerBrowsable
		/// Never hides the raw field from the Locals and Watch windows, and AccessedThroughProperty
		/// records that the property named DordaFenDBDataSet is the intended way in. The string is
		/// not checked against any property, so a rename must change both.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DordaFenDBDataSet")]
		private DordaFenDBDataSet _DordaFenDBDataSet;

		/// <summary>
		/// Keeps one current row, Position, which is zero-based and is -1 when the list is empty.
		/// Controls bound through a BindingSource all follow that row, so moving Position changes
		/// what every bound box shows at once. Edits on the current row reach the DataSet only
		/// after EndEdit, which has to run before saving or the last typed value can be left out.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherSettingTBLBindingSource")]
		private BindingSource _VoucherSettingTBLBindingSource;

		/// <summary>
		/// The type comes from the DordaFenDBDataSetTableAdapters namespace imported above. A table
		/// adapter's Update sends inserts, updates and deletes according to each row's RowState,
		/// and rows left Unchanged send nothing.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherSettingTBLTableAdapter")]
		private VoucherSettingTBLTableAdapter _VoucherSettingTBLTableAdapter;

		/// <summary>
		/// UpdateAll on a TableAdapterManager saves the changes of several tables of one DataSet in
		/// a single pass, ordering the inserts, updates and deletes so related rows stay
		/// consistent. It saves only through adapters assigned to its properties, so a table whose
		/// adapter is not assigned there is not written by it.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("TableAdapterManager")]
		private TableAdapterManager _TableAdapterManager;

		/// <summary>
		/// A BindingNavigator drives a BindingSource: its move buttons change the source's Position
		/// and its delete item removes the current item. It acts only once its BindingSource
		/// property is set and its item properties, such as MoveFirstItem, PositionItem and
		/// CountItem, point at the ToolStrip items declared below; an item not assigned there is a
		/// plain button with no built-in behaviour.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherSettingTBLBindingNavigator")]
		private global::System.Windows.Forms.BindingNavigator _VoucherSettingTBLBindingNavigator;

		/// <summary>
		/// When assigned as a navigator's AddNewItem, this button calls AddNew on the
		/// BindingSource, appending a blank row and moving Position onto it. That row is not in the
		/// database until it is saved, and the navigator disables the button whenever the source
		/// does not allow new items.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorAddNewItem")]
		private ToolStripButton _BindingNavigatorAddNewItem;

		/// <summary>
		/// As CountItem this label shows the source's Count through the navigator's
		/// CountItemFormat, whose default "of {0}" turns a count of 12 into "of 12"; an empty list
		/// shows "of 0".
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorCountItem")]
		private ToolStripLabel _BindingNavigatorCountItem;

		/// <summary>
		/// As DeleteItem it calls RemoveCurrent on the BindingSource. A row loaded from the
		/// database is only marked Deleted in the DataSet and stays in the database until changes
		/// are saved, while a row added and never saved is dropped outright. The navigator disables
		/// it when the list is empty.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorDeleteItem")]
		private ToolStripButton _BindingNavigatorDeleteItem;

		/// <summary>
		/// MoveFirst sets Position to 0; when Position is already 0 the navigator disables
		/// MoveFirst and MovePrevious, and it disables MoveNext and MoveLast in the same way at the
		/// end of the list.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorMoveFirstItem")]
		private ToolStripButton _BindingNavigatorMoveFirstItem;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorMovePreviousItem")]
		private ToolStripButton _BindingNavigatorMovePreviousItem;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorSeparator")]
		private ToolStripSeparator _BindingNavigatorSeparator;

		/// <summary>
		/// The position box shows Position + 1, so zero-based row 0 reads as 1. Typing a number and
		/// pressing Enter, or leaving the box, sets Position to that number minus one, clamped into
		/// range: with 12 rows, typing 50 lands on Position 11, shown as 12. Text that does not
		/// parse as a number is ignored and the box is restored.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorPositionItem")]
		private ToolStripTextBox _BindingNavigatorPositionItem;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorSeparator1")]
		private ToolStripSeparator _BindingNavigatorSeparator1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorMoveNextItem")]
		private ToolStripButton _BindingNavigatorMoveNextItem;

		/// <summary>
		/// MoveLast sets Position to Count - 1; with 12 rows that is 11, which the position box
		/// shows as 12.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorMoveLastItem")]
		private ToolStripButton _BindingNavigatorMoveLastItem;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BindingNavigatorSeparator2")]
		private ToolStripSeparator _BindingNavigatorSeparator2;

		/// <summary>
		/// A BindingNavigator has no save item of its own, so this button gets no automatic
		/// behaviour from the navigator; any saving happens only in a Click handler attached to it.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherSettingTBLBindingNavigatorSaveItem")]
		private ToolStripButton _VoucherSettingTBLBindingNavigatorSaveItem;

		/// <summary>
		/// If a TextBox like this is bound to a BindingSource column, its Text is by default
		/// written back to the current row on validation, so a value typed into a box that still
		/// has focus is not yet in the row.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VcSetIDTextBox")]
		private TextBox _VcSetIDTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherTypeTextBox")]
		private TextBox _VoucherTypeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherNameTextBox")]
		private TextBox _VoucherNameTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSnoTextBox")]
		private TextBox _WSnoTextBox;

		/// <summary>
		/// These text boxes hold their values as strings in Text. Code that treats one as a number
		/// must parse it, and an empty box yields no number at all, so empty Text has to be handled
		/// rather than passed to a strict parse such as int.Parse, which throws on it.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WItemTextBox")]
		private TextBox _WItemTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WDefLangTextBox")]
		private TextBox _WDefLangTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WItemCodeTextBox")]
		private TextBox _WItemCodeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WBarCodeTextBox")]
		private TextBox _WBarCodeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WModeTextBox")]
		private TextBox _WModeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUnitTextBox")]
		private TextBox _WUnitTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCategoryTextBox")]
		private TextBox _WCategoryTextBox;

		/// <summary>
		/// The attribute string has to match the property's spelling exactly, WManufacurerTextBox
		/// as written here, because nothing checks the string at build time.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WManufacurerTextBox")]
		private TextBox _WManufacurerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WRackTextBox")]
		private TextBox _WRackTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WBatchCodeTextBox")]
		private TextBox _WBatchCodeTextBox;

		/// <summary>
		/// A date kept in a TextBox is plain text. DateTime.Parse reads it with the current
		/// culture's format unless an explicit format or culture is given, so the same text can
		/// mean different days on machines with different regional settings.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WExpDateTextBox")]
		private TextBox _WExpDateTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WTaxClassTextBox")]
		private TextBox _WTaxClassTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WTaxPerTextBox")]
		private TextBox _WTaxPerTextBox;

		/// <summary>
		/// Numbers parsed from Text also follow the current culture: decimal.Parse reads "1,5" as
		/// 1.5 where the comma is the decimal separator but as 15 where the comma separates groups
		/// of digits.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WQtyTextBox")]
		private TextBox _WQtyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WRateTextBox")]
		private TextBox _WRateTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WDiscPerPerQtyTextBox")]
		private TextBox _WDiscPerPerQtyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WDiscAmtPerQtyTextBox")]
		private TextBox _WDiscAmtPerQtyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WTaxablePerQtyTextBox")]
		private TextBox _WTaxablePerQtyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WTaxPerQtyTextBox")]
		private TextBox _WTaxPerQtyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WWithTaxPerQtyTextBox")]
		private TextBox _WWithTaxPerQtyTextBox;

		/// <summary>
		/// The fields from WSGSTPerTextBox to WCESSAmtTextBox alternate Per and Amt boxes in
		/// declaration order. Field order has no effect at runtime; tab order comes from each
		/// control's TabIndex and placement from its Location or docking.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSGSTPerTextBox")]
		private TextBox _WSGSTPerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSGSTAmtTextBox")]
		private TextBox _WSGSTAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCGSTPerTextBox")]
		private TextBox _WCGSTPerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCGSTAmtTextBox")]
		private TextBox _WCGSTAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WIGSTPerTextBox")]
		private TextBox _WIGSTPerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WIGSTAmtTextBox")]
		private TextBox _WIGSTAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCESSPerTextBox")]
		private TextBox _WCESSPerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCESSAmtTextBox")]
		private TextBox _WCESSAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WGrandTotalTextBox")]
		private TextBox _WGrandTotalTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WDiscTotalTextBox")]
		private TextBox _WDiscTotalTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WTaxableTotalTextBox")]
		private TextBox _WTaxableTotalTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WTaxTotalTextBox")]
		private TextBox _WTaxTotalTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WNetAmtTextBox")]
		private TextBox _WNetAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherBranchTextBox")]
		private TextBox _VoucherBranchTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCustomize3TextBox")]
		private TextBox _WCustomize3TextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCustomize2TextBox")]
		private TextBox _WCustomize2TextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCustomize1TextBox")]
		private TextBox _WCustomize1TextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCountryOfOriginTextBox")]
		private TextBox _WCountryOfOriginTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WWarrantyTextBox")]
		private TextBox _WWarrantyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WPartyItemReferenceTextBox")]
		private TextBox _WPartyItemReferenceTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WImportingReferenceTextBox")]
		private TextBox _WImportingReferenceTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WItemDescriptionTextBox")]
		private TextBox _WItemDescriptionTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ColumnWidthSave")]
		private Button _ColumnWidthSave;

		/// <summary>
		/// Like every tagged field, the attribute repeats the field name without its underscore,
		/// spelled DefaultColumnWitdth exactly as the field is; changing one spelling without the
		/// other breaks the match.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefaultColumnWitdth")]
		private Button _DefaultColumnWitdth;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUpdMRPAmtTextBox")]
		private TextBox _WUpdMRPAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUpdMRPPerTextBox")]
		private TextBox _WUpdMRPPerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUpdWholesalePriceAmtTextBox")]
		private TextBox _WUpdWholesalePriceAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUpdWholesalePricePerTextBox")]
		private TextBox _WUpdWholesalePricePerTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUpdRetailPriceAmtTextBox")]
		private TextBox _WUpdRetailPriceAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WUpdRetailPricePerTextBox")]
		private TextBox _WUpdRetailPricePerTextBox;

		/// <summary>
		/// CheckBox.Checked is a bool. With ThreeState left false, CheckState is only Checked or
		/// Unchecked, so code reading Checked never meets the indeterminate state.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("SerialNochk")]
		private CheckBox _SerialNochk;

		/// <summary>
		/// A Panel is a container: moving, hiding or disabling it moves, hides or disables every
		/// control inside it as well.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Panel2")]
		private Panel _Panel2;

		/// <summary>
		/// RadioButtons with the same parent container form one group in which checking one
		/// unchecks the others, as long as AutoCheck stays true, its default. Buttons in different
		/// panels are independent of each other, so the parent each one is placed in decides the
		/// grouping.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("RadioButton1")]
		private RadioButton _RadioButton1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("RadioButton2")]
		private RadioButton _RadioButton2;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Panel4")]
		private Panel _Panel4;

		/// <summary>
		/// A generic name such as Button35 carries no role; the button's Text and its Click handler
		/// are the only things that decide what it shows and does.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button35")]
		private Button _Button35;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ItemNameChk")]
		private CheckBox _ItemNameChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefLangChk")]
		private CheckBox _DefLangChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ItemCodeChk")]
		private CheckBox _ItemCodeChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BarcodeChk")]
		private CheckBox _BarcodeChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Modechk")]
		private CheckBox _Modechk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CheckBox1")]
		private CheckBox _CheckBox1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("mrpchk")]
		private CheckBox _mrpchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("mrpper")]
		private CheckBox _mrpper;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("wholesaleamtchk")]
		private CheckBox _wholesaleamtchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("whperchk")]
		private CheckBox _whperchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("retailamtchk")]
		private CheckBox _retailamtchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Retailperchk")]
		private CheckBox _Retailperchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("custom3chk")]
		private CheckBox _custom3chk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("custom2chk")]
		private CheckBox _custom2chk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("custom1chk")]
		private CheckBox _custom1chk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("contryoforiginchk")]
		private CheckBox _contryoforiginchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("waranntychk")]
		private CheckBox _waranntychk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("partyitemrefchk")]
		private CheckBox _partyitemrefchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("importingrefchk")]
		private CheckBox _importingrefchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("itemdeschk")]
		private CheckBox _itemdeschk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("totalinclchk")]
		private CheckBox _totalinclchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("taxchk")]
		private CheckBox _taxchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("totaltaxablechk")]
		private CheckBox _totaltaxablechk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("totaldischk")]
		private CheckBox _totaldischk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("totexclchk")]
		private CheckBox _totexclchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CessAmtchk")]
		private CheckBox _CessAmtchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("cessperchk")]
		private CheckBox _cessperchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("igistamtchk")]
		private CheckBox _igistamtchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("IGSTperchk")]
		private CheckBox _IGSTperchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CGSTAmtChk")]
		private CheckBox _CGSTAmtChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CGSTPerchk")]
		private CheckBox _CGSTPerchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("SGSTAmtchk")]
		private CheckBox _SGSTAmtchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("SGSTPerchk")]
		private CheckBox _SGSTPerchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("NetRateChk")]
		private CheckBox _NetRateChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("TaxAmtChk")]
		private CheckBox _TaxAmtChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("TaxableChk")]
		private CheckBox _TaxableChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DiscountAmtChk")]
		private CheckBox _DiscountAmtChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DiscountPerChk")]
		private CheckBox _DiscountPerChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("RateChk")]
		private CheckBox _RateChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("QtyChk")]
		private CheckBox _QtyChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("TaxClassChk")]
		private CheckBox _TaxClassChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ExpiryChk")]
		private CheckBox _ExpiryChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BatchChk")]
		private CheckBox _BatchChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("RackChk")]
		private CheckBox _RackChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ManufacurerChk")]
		private CheckBox _ManufacurerChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CategoryChk")]
		private CheckBox _CategoryChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("UnitChk")]
		private CheckBox _UnitChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Panel1")]
		private Panel _Panel1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchMRPTextBox")]
		private TextBox _WSearchMRPTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchWholeSaleTextBox")]
		private TextBox _WSearchWholeSaleTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchRetailTextBox")]
		private TextBox _WSearchRetailTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchCostTextBox")]
		private TextBox _WSearchCostTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchBarcodeTextBox")]
		private TextBox _WSearchBarcodeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchItemCodeTextBox")]
		private TextBox _WSearchItemCodeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchDefLangTextBox")]
		private TextBox _WSearchDefLangTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WSearchItemNameTextBox")]
		private TextBox _WSearchItemNameTextBox;

		/// <summary>
		/// Each check box holds its own state. Nothing in these declarations links a chk field to a
		/// text box with a similar name, so any pairing exists only in code that reads both.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkmrp")]
		private CheckBox _chkmrp;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkwholesale")]
		private CheckBox _chkwholesale;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkretail")]
		private CheckBox _chkretail;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkcost")]
		private CheckBox _chkcost;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkbarcode")]
		private CheckBox _chkbarcode;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkitmcode")]
		private CheckBox _chkitmcode;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkotherlang")]
		private CheckBox _chkotherlang;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("chkitem")]
		private CheckBox _chkitem;

		/// <summary>
		/// A LinkLabel reacts only through its LinkClicked event, and LinkVisited is not set by the
		/// control itself, so a link stays unvisited in colour until code sets it.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("LinkLabel1")]
		private LinkLabel _LinkLabel1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCostRateTextBox")]
		private TextBox _WCostRateTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CostPriceChk")]
		private CheckBox _CostPriceChk;

		/// <summary>
		/// A Label never takes focus; with UseMnemonic on, an ampersand in its Text makes Alt plus
		/// that letter move focus to the next control in tab order.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Label1")]
		private Label _Label1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("freeamtchk")]
		private CheckBox _freeamtchk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("freeqtychk")]
		private CheckBox _freeqtychk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WFreeAmtTextBox")]
		private TextBox _WFreeAmtTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WFreeQtyTextBox")]
		private TextBox _WFreeQtyTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button1")]
		private Button _Button1;

		/// <summary>
		/// ComboBox.SelectedIndex is -1 and SelectedItem is null while nothing is chosen. In the
		/// default DropDown style a user can type text that matches no item, so Text and
		/// SelectedItem can disagree.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("AutoSalesPriceUpdateComboBox")]
		private ComboBox _AutoSalesPriceUpdateComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VcSettingSave")]
		private Button _VcSettingSave;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VcSettingDefault")]
		private Button _VcSettingDefault;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button76")]
		private Button _Button76;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("MinMaxPriceVouchersComboBox")]
		private ComboBox _MinMaxPriceVouchersComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button42")]
		private Button _Button42;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button43")]
		private Button _Button43;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("NegativeStockProcessComboBox")]
		private ComboBox _NegativeStockProcessComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("EditRateComboBox")]
		private ComboBox _EditRateComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Label2")]
		private Label _Label2;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button39")]
		private Button _Button39;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button40")]
		private Button _Button40;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button37")]
		private Button _Button37;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button38")]
		private Button _Button38;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button36")]
		private Button _Button36;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button2")]
		private Button _Button2;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CostingComboBox")]
		private ComboBox _CostingComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ChaingeVCDateAndTimeComboBox")]
		private ComboBox _ChaingeVCDateAndTimeComboBox;

		/// <summary>
		/// Under DropDownStyle.DropDownList only listed items can be chosen, so once a choice is
		/// made SelectedIndex stays between 0 and Items.Count - 1; with three items that is 0, 1 or
		/// 2.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ZeroValueVoucherProcessComboBox")]
		private ComboBox _ZeroValueVoucherProcessComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ItemDiscountAmtComboBox")]
		private ComboBox _ItemDiscountAmtComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ItemDiscountPerComboBox")]
		private ComboBox _ItemDiscountPerComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("BillDiscountComboBox")]
		private ComboBox _BillDiscountComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("LastVcNoBTextBox")]
		private TextBox _LastVcNoBTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button74")]
		private Button _Button74;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("PrintSaveBtn")]
		private Button _PrintSaveBtn;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("PrintDefaultBtn")]
		private Button _PrintDefaultBtn;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button64")]
		private Button _Button64;

		/// <summary>
		/// If Multiline is set, Enter inserts a line break when AcceptsReturn is true, and each
		/// break comes back in Text as two characters, carriage return and line feed, which count
		/// toward MaxLength, 32767 by default.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("TandCTextBox")]
		private TextBox _TandCTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button41")]
		private Button _Button41;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("PrintModeComboBox")]
		private ComboBox _PrintModeComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Label3")]
		private Label _Label3;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button48")]
		private Button _Button48;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button49")]
		private Button _Button49;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button50")]
		private Button _Button50;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button51")]
		private Button _Button51;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button45")]
		private Button _Button45;

		/// <summary>
		/// When a ComboBox is filled from a DataSource, SelectedValue follows ValueMember and is
		/// null while nothing matches; reading it before the list is bound gives no value.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefaultPrintTemplateComboBox")]
		private ComboBox _DefaultPrintTemplateComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VoucherHeadTextBox")]
		private TextBox _VoucherHeadTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VCToHeadTextBox")]
		private TextBox _VCToHeadTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VCNoHeadTextBox")]
		private TextBox _VCNoHeadTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("PrefixTextBox")]
		private TextBox _PrefixTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button3")]
		private Button _Button3;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("PriceListSelectionComboBox")]
		private ComboBox _PriceListSelectionComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button89")]
		private Button _Button89;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefaultSearchFocusComboBox")]
		private ComboBox _DefaultSearchFocusComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefTAXCatShortNoComboBox")]
		private ComboBox _DefTAXCatShortNoComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button81")]
		private Button _Button81;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VcDefSaveBtn")]
		private Button _VcDefSaveBtn;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("VcDefDefBtn")]
		private Button _VcDefDefBtn;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button44")]
		private Button _Button44;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefaultItemSearchModeComboBox")]
		private ComboBox _DefaultItemSearchModeComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button75")]
		private Button _Button75;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefaultStkLocationComboBox")]
		private ComboBox _DefaultStkLocationComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("TaxCalcModeComboBox")]
		private ComboBox _TaxCalcModeComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button65")]
		private Button _Button65;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Label4")]
		private Label _Label4;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button53")]
		private Button _Button53;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button52")]
		private Button _Button52;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button46")]
		private Button _Button46;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefMOPComboBox")]
		private ComboBox _DefMOPComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefEmployeeComboBox")]
		private ComboBox _DefEmployeeComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("DefPriceListComboBox")]
		private ComboBox _DefPriceListComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WCostPlusTaxTextBox")]
		private TextBox _WCostPlusTaxTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("CostPlusTaxChk")]
		private CheckBox _CostPlusTaxChk;

		/// <summary>
		/// Shares its leading name with ItemwisePrintSelectionComboBox below, but it is a separate
		/// control of a different type, reached through its own property.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ItemwisePrintSelectionTextBox")]
		private TextBox _ItemwisePrintSelectionTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("EmployeeChk")]
		private CheckBox _EmployeeChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WEmployeeTextBox")]
		private TextBox _WEmployeeTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WLineDescriptionTextBox")]
		private TextBox _WLineDescriptionTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("LineDiscChk")]
		private CheckBox _LineDiscChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button5")]
		private Button _Button5;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("SummarizeItemsOnBarcodeScanComboBox")]
		private ComboBox _SummarizeItemsOnBarcodeScanComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button4")]
		private Button _Button4;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("ItemwisePrintSelectionComboBox")]
		private ComboBox _ItemwisePrintSelectionComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("Button6")]
		private Button _Button6;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("HoldTransactionComboBox")]
		private ComboBox _HoldTransactionComboBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WStockLocationTextBox")]
		private TextBox _WStockLocationTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("StockLocChk")]
		private CheckBox _StockLocChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("PictureChk")]
		private CheckBox _PictureChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WPictureTextBox")]
		private TextBox _WPictureTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WLastCostTextBox")]
		private TextBox _WLastCostTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WAverageCostTextBox")]
		private TextBox _WAverageCostTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("WLandingCostTextBox")]
		private TextBox _WLandingCostTextBox;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("AvgCostChk")]
		private CheckBox _AvgCostChk;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("LandingCostChk")]
		private CheckBox _LandingCostChk;

		/// <summary>
		/// Last control field. A new control follows the same pattern: a private field named with a
		/// leading underscore, DebuggerBrowsable Never, and AccessedThroughProperty naming the
		/// property that is the field name without the underscore.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("LastCostChk")]
		private CheckBox _LastCostChk;
	}
}
