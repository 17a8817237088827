/*
 * Declares the state of a Windows Forms form for editing item records: input controls for names,
 * codes, barcodes, rates, tax percentages and unit conversions, plus binding sources and typed
 * table adapters over one typed DataSet. Because the class is partial, every field here is
 * reachable from any other declaration of the same class. The SqlConnection and SqlCommand fields
 * are built by their initializers whenever a form instance is constructed, before any constructor
 * body runs. The drag and mouse fields start at their language defaults of false and zero.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Windows.Forms;

namespace DordaFen
{
    /// <summary>
    /// Edit Item Form
    /// </summary>
    [DesignerGenerated]
    public partial class EditItemFrm : System.Windows.Forms.Form
    {
        #region"Designer Controls"
        /// <summary>
        /// Like every reference-type field in this class, it is null until assigned; an IContainer
        /// can hold non-visual components such as timers and binding sources so that a single
        /// Dispose call releases all of them.
        /// </summary>
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.ComboBox _MinMaxStatusCmb;
        private System.Windows.Forms.Button _Button45;
        private System.Windows.Forms.Button _Button48;
        private System.Windows.Forms.Button _Button49;
        /// <summary>
        /// The min and max rate boxes each have two percentage counterparts further down
        /// (_minratepercentage and _MINRatePercentageTextBox, _maxratepercentage and
        /// _MAXRatePercentageTextBox), so any change to how a rate is handled involves several
        /// fields.
        /// </summary>
        private System.Windows.Forms.TextBox _MaxRateTxt;
        private System.Windows.Forms.TextBox _MinRateTxt;
        private System.Windows.Forms.TextBox _NewImportImg;
        private System.Windows.Forms.ComboBox _ExpiryCmb;
        private System.Windows.Forms.Button _Button28;
        private System.Windows.Forms.Button _Button27;
        private System.Windows.Forms.TextBox _DescriptionTxt;
        private System.Windows.Forms.Button _Button25;
        private System.Windows.Forms.TextBox _DiscountPerTxt;
        private System.Windows.Forms.Button _Button24;
        private System.Windows.Forms.TextBox _ReOrderLevelTxt;
        private System.Windows.Forms.Button _Button16;
        /// <summary>
        /// Tax class is chosen here, while _CategoryDefTaxClassTextBox and _TCDiscriptionLabel1 are
        /// separate controls, so the item's own tax class and the category's default are held
        /// apart.
        /// </summary>
        private System.Windows.Forms.ComboBox _TaxClassCmb;
        private System.Windows.Forms.TextBox _MRPTxt;
        private System.Windows.Forms.Button _Button15;
        private System.Windows.Forms.TextBox _WholeSaleRateTxt;
        private System.Windows.Forms.Button _Button14;
        private System.Windows.Forms.TextBox _SalesRateTxt;
        private System.Windows.Forms.Button _Button13;
        private System.Windows.Forms.TextBox _CostRateTxt;
        private System.Windows.Forms.Button _Button12;
        private System.Windows.Forms.Button _Button11;
        private System.Windows.Forms.ComboBox _RackCmb;
        private System.Windows.Forms.Button _Button10;
        private System.Windows.Forms.ComboBox _ManufactCmb;
        private System.Windows.Forms.Button _Button9;
        private System.Windows.Forms.ComboBox _CategoryCmb;
        private System.Windows.Forms.Button _Button8;
        private System.Windows.Forms.ComboBox _UnitCmb;
        private System.Windows.Forms.Button _Button7;
        private System.Windows.Forms.ComboBox _ItemModeCmb;
        private System.Windows.Forms.Button _Button6;
        private System.Windows.Forms.TextBox _BarCodeTxt;
        private System.Windows.Forms.Button _Button3;
        private System.Windows.Forms.TextBox _ItemCodeTxt;
        private System.Windows.Forms.Button _Button2;
        private System.Windows.Forms.TextBox _ItemNameDefLangTxt;
        private System.Windows.Forms.Button _Button1;
        private System.Windows.Forms.TextBox _ItemNameTxt;
        private System.Windows.Forms.Button _SaveBtn2;
        /// <summary>
        /// Every adapter field below is a type from DordaFen.DordaFenDBDataSetTableAdapters. A Fill
        /// call on an adapter copies rows into the matching DataTable of this DataSet, and the
        /// paired BindingSource exposes that table to controls, so bound combos show no rows until
        /// their table has been filled.
        /// </summary>
        private DordaFenDBDataSet _DordaFenDBDataSet;
        private System.Windows.Forms.BindingSource _CategoryHeadBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter _CategoryHeadTableAdapter;
        private System.Windows.Forms.BindingSource _UnitTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter _UnitTblTableAdapter;
        private System.Windows.Forms.BindingSource _ManufacturerTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter _ManufacturerTblTableAdapter;
        private System.Windows.Forms.BindingSource _RackHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter _RackHeadTblTableAdapter;
        private System.Windows.Forms.BindingSource _TaxHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter _TaxHeadTblTableAdapter;
        /// <summary>
        /// UpdateAll on a TableAdapterManager sends the DataSet's pending inserts, updates and
        /// deletes through the adapters assigned to its properties, ordered by the table relations;
        /// a table whose adapter is not assigned to the manager cannot be saved through it.
        /// </summary>
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;
        /// <summary>
        /// Six separate tax percentage boxes (purchase VAT, sales VAT, CGST, SGST, IGST and Cess);
        /// each TextBox.Text is a string, so any arithmetic on them needs a numeric conversion that
        /// can fail on blank or non-numeric input.
        /// </summary>
        private System.Windows.Forms.TextBox _PurchaseVATPerTextBox;
        private System.Windows.Forms.TextBox _SalesVatPerTextBox;
        private System.Windows.Forms.TextBox _CGSTPerTextBox;
        private System.Windows.Forms.TextBox _SGSTPerTextBox;
        private System.Windows.Forms.TextBox _IGSTPerTextBox;
        private System.Windows.Forms.TextBox _CessPerTextBox;
        private System.Windows.Forms.LinkLabel _LinkLabel1;
        private System.Windows.Forms.PictureBox _ItemImagePictureBox1;
        private System.Windows.Forms.Button _Button4;
        private System.Windows.Forms.Button _Button17;
        private System.Windows.Forms.Button _Button18;
        private System.Windows.Forms.Button _Button19;
        private System.Windows.Forms.Button _Button20;
        private System.Windows.Forms.Button _Button21;
        private System.Windows.Forms.Button _Button22;
        private System.Windows.Forms.Panel _Panel1;
        /// <summary>
        /// A Power Packs RectangleShape is drawn only after it is added to the Shapes collection of
        /// a ShapeContainer such as _ShapeContainer1, which is the control that hosts and paints
        /// shapes on its parent.
        /// </summary>
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;
        private System.Windows.Forms.Button _Button23;
        private System.Windows.Forms.Button _Button26;
        private System.Windows.Forms.Button _Button29;
        private System.Windows.Forms.Button _Button30;
        private System.Windows.Forms.Button _Button31;
        private System.Windows.Forms.TextBox _newpermission;
        /// <summary>
        /// A Windows Forms Timer raises Tick on the UI thread and only while Enabled, at its
        /// Interval in milliseconds, so its handlers can read and set controls such as
        /// _newpermission directly.
        /// </summary>
        private System.Windows.Forms.Timer _PermissionTimer;
        private System.Windows.Forms.BindingSource _ItemHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;
        /// <summary>
        /// ShowDialog returns DialogResult.OK only when the user picks a file, and only then does
        /// FileName hold a chosen path.
        /// </summary>
        private System.Windows.Forms.OpenFileDialog _OpenFileDialog1;
        private System.Windows.Forms.Button _Button32;
        /// <summary>
        /// The lowercase percentage boxes form one set of five (retail, wholesale, MRP, min and
        /// max), and the five PercentageTextBox fields next to the ItemHeadSettings binding source
        /// form a second set with the same five rates.
        /// </summary>
        private System.Windows.Forms.TextBox _srpercentage;
        private System.Windows.Forms.Button _Button33;
        private System.Windows.Forms.Button _Button35;
        private System.Windows.Forms.Button _Button36;
        private System.Windows.Forms.Button _Button37;
        private System.Windows.Forms.TextBox _wsrpercentage;
        private System.Windows.Forms.TextBox _mrppercentage;
        private System.Windows.Forms.TextBox _minratepercentage;
        private System.Windows.Forms.TextBox _maxratepercentage;
        private System.Windows.Forms.BindingSource _ItemHeadSettingsBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter _ItemHeadSettingsTableAdapter;
        private System.Windows.Forms.TextBox _SalesRatePercentageTextBox;
        private System.Windows.Forms.TextBox _WholeSaleRatePercentageTextBox;
        private System.Windows.Forms.TextBox _MRPRatePercentageTextBox;
        private System.Windows.Forms.TextBox _MINRatePercentageTextBox;
        private System.Windows.Forms.TextBox _MAXRatePercentageTextBox;
        private System.Windows.Forms.GroupBox _GroupBox2;
        private System.Windows.Forms.Button _DecimalPlaceBtn;
        private System.Windows.Forms.TextBox _MessageTxt;
        private System.Windows.Forms.Label _MoveLbl;
        private System.Windows.Forms.Button _Button5;
        /// <summary>
        /// Separate barcode and item code edit boxes sit beside _BarCodeTxt and _ItemCodeTxt, so
        /// each of those two values has two text boxes on the form.
        /// </summary>
        private System.Windows.Forms.TextBox _barcodeedit;
        private System.Windows.Forms.Button _Button38;
        private System.Windows.Forms.TextBox _itemcodeedit;
        private System.Windows.Forms.Timer _Timer1;
        /// <summary>
        /// This grid has four text columns holding the item name, the other-language name, the item
        /// code and the barcode, bound through _ItemHeadTblBindingSource.
        /// </summary>
        private System.Windows.Forms.DataGridView _ItemHeadTblDataGridView1;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemNameDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemNameOthLangDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemCodeDataGridViewTextBoxColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn _ItemBarcodeDataGridViewTextBoxColumn;
        private System.Windows.Forms.TextBox _ShowCostTxt;
        private System.Windows.Forms.TextBox _CategoryDefTaxClassTextBox;
        /// <summary>
        /// Section selection has its own binding source and adapter pair, following the same
        /// Fill-then-bind rule as the other lookup combos.
        /// </summary>
        private System.Windows.Forms.ComboBox _SectionCmb;
        private System.Windows.Forms.BindingSource _SectionsTBLBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter _SectionsTBLTableAdapter;
        private System.Windows.Forms.Button _Button34;
        private System.Windows.Forms.Button _NewSectionBtn;
        /// <summary>
        /// Reminder controls: a CheckBox starts unchecked (Checked is false by default), alongside
        /// two combos and a text box that share the reminder prefix or sit next to it.
        /// </summary>
        private System.Windows.Forms.ComboBox _SrvRemindercmb;
        private System.Windows.Forms.CheckBox _ReminderChk;
        private System.Windows.Forms.ComboBox _DueTittleCmb;
        private System.Windows.Forms.Button _Button39;
        private System.Windows.Forms.Button _Button40;
        private System.Windows.Forms.Button _Button41;
        private System.Windows.Forms.TextBox _SrvReminderTxt;
        private System.Windows.Forms.Label _TCDiscriptionLabel1;
        private System.Windows.Forms.Button _Button42;
        private System.Windows.Forms.TextBox _ItmNameTmpTxt;
        private System.Windows.Forms.Button _Button43;
        private System.Windows.Forms.TextBox _CountryofOrgintxt;
        /// <summary>
        /// The conversion area repeats one block of fields for four rows, suffixed Bigger, 2nd, 3rd
        /// and 4th; each row has a ConvUnit combo, Qty, UnitName, Cost, RetailPer/RetailAmt,
        /// WholePer/WholeSale, MRPBPer/MRPPrice, Barcode and ItemName, so any field in one row has
        /// a same-named counterpart in the other three.
        /// </summary>
        private System.Windows.Forms.Panel _ConversionPnl;
        /// <summary>
        /// _MoreConverChk and _MoreConvPnl are a separate checkbox and panel from _ConversionPnl; a
        /// CheckBox starts unchecked.
        /// </summary>
        private System.Windows.Forms.CheckBox _MoreConverChk;
        private System.Windows.Forms.Panel _MoreConvPnl;
        private System.Windows.Forms.TextBox _ItemName4th;
        private System.Windows.Forms.TextBox _Barcode4th;
        private System.Windows.Forms.TextBox _ItemName3rd;
        private System.Windows.Forms.TextBox _Barcode3rd;
        private System.Windows.Forms.Button _Button46;
        private System.Windows.Forms.TextBox _MRPPrice4th;
        private System.Windows.Forms.TextBox _MRPBPer4th;
        private System.Windows.Forms.TextBox _WholeSale4th;
        private System.Windows.Forms.TextBox _WholePer4th;
        private System.Windows.Forms.TextBox _RetailAmt4th;
        private System.Windows.Forms.TextBox _RetailPer4th;
        private System.Windows.Forms.TextBox _Cost4th;
        private System.Windows.Forms.TextBox _UnitName4th;
        private System.Windows.Forms.TextBox _Qty4th;
        private System.Windows.Forms.ComboBox _ConvUnit4th;
        private System.Windows.Forms.Button _Button44;
        private System.Windows.Forms.TextBox _MRPPrice3rd;
        private System.Windows.Forms.TextBox _MRPBPer3rd;
        private System.Windows.Forms.TextBox _WholeSale3rd;
        private System.Windows.Forms.TextBox _WholePer3rd;
        private System.Windows.Forms.TextBox _RetailAmt3rd;
        private System.Windows.Forms.TextBox _RetailPer3rd;
        private System.Windows.Forms.TextBox _Cost3rd;
        private System.Windows.Forms.TextBox _UnitName3rd;
        private System.Windows.Forms.TextBox _Qty3rd;
        private System.Windows.Forms.ComboBox _ConvUnit3rd;
        private System.Windows.Forms.TextBox _ItemName2nd;
        private System.Windows.Forms.TextBox _Barcode2nd;
        private System.Windows.Forms.Label _Label13;
        private System.Windows.Forms.Label _Label12;
        private System.Windows.Forms.TextBox _ItemNameBigger;
        private System.Windows.Forms.TextBox _BarcodeBigger;
        private System.Windows.Forms.Label _Label10;
        private System.Windows.Forms.Label _Label11;
        private System.Windows.Forms.Label _Label9;
        private System.Windows.Forms.Label _Label8;
        private System.Windows.Forms.Button _Button47;
        private System.Windows.Forms.TextBox _MRPPrice2nd;
        private System.Windows.Forms.TextBox _MRPBPer2nd;
        private System.Windows.Forms.TextBox _WholeSale2nd;
        private System.Windows.Forms.TextBox _WholePer2nd;
        private System.Windows.Forms.TextBox _RetailAmt2nd;
        private System.Windows.Forms.TextBox _RetailPer2nd;
        private System.Windows.Forms.TextBox _Cost2nd;
        private System.Windows.Forms.TextBox _UnitName2nd;
        private System.Windows.Forms.TextBox _Qty2nd;
        private System.Windows.Forms.ComboBox _ConvUnit2nd;
        private System.Windows.Forms.Button _Button50;
        private System.Windows.Forms.TextBox _MRPPriceBigger;
        private System.Windows.Forms.TextBox _MRPBPerBigger;
        private System.Windows.Forms.TextBox _WholeSaleBigger;
        private System.Windows.Forms.TextBox _WholePerBigger;
        private System.Windows.Forms.TextBox _RetailAmtBigger;
        private System.Windows.Forms.TextBox _RetailPerBigger;
        private System.Windows.Forms.TextBox _CostBigger;
        private System.Windows.Forms.TextBox _UnitNameBigger;
        private System.Windows.Forms.TextBox _QtyBigger;
        private System.Windows.Forms.ComboBox _ConvUnitBigger;
        private System.Windows.Forms.Label _Label7;
        private System.Windows.Forms.Label _Label6;
        private System.Windows.Forms.Label _Label5;
        private System.Windows.Forms.Label _Label3;
        private System.Windows.Forms.Label _Label2;
        private System.Windows.Forms.Label _Label1;
        /// <summary>
        /// Unit conversion rows are read through this binding source and adapter and shown in a
        /// grid with ten text columns, numbered 2 through 11.
        /// </summary>
        private System.Windows.Forms.BindingSource _UnitConvertionHeadBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter _UnitConvertionHeadTableAdapter;
        private System.Windows.Forms.DataGridView _UnitConvertionHeadDataGridView;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;
        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;
        /// <summary>
        /// The strip holds a label, a text box and a button named for a FillByConvItemCode query;
        /// the text box is the strip's only input and yields a string, which must be converted if
        /// the query parameter is not textual.
        /// </summary>
        private System.Windows.Forms.ToolStrip _FillByConvItemCodeToolStrip;
        private System.Windows.Forms.ToolStripLabel _ConvItemCodeToolStripLabel;
        private System.Windows.Forms.ToolStripTextBox _ConvItemCodeToolStripTextBox;
        private System.Windows.Forms.ToolStripButton _FillByConvItemCodeToolStripButton;
        private System.Windows.Forms.Button _testbtn;
        /// <summary>
        /// A second BindingSource over the unit table keeps its own Current position, so a control
        /// bound to it moves independently of controls bound to _UnitTblBindingSource.
        /// </summary>
        private System.Windows.Forms.BindingSource _UnitTblBindingSource1;
        /// <summary>
        /// The supplier combo is paired by name with the ledger binding source and adapter, and the
        /// strip at the end of this group is named for a FillByLedLedgerType query with one text
        /// box as input.
        /// </summary>
        private System.Windows.Forms.ComboBox _SupplierCMB;
        private System.Windows.Forms.Button _Button51;
        private System.Windows.Forms.BindingSource _LedgerHeadTblBindingSource;
        private DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;
        private System.Windows.Forms.Button _Button52;
        private System.Windows.Forms.TextBox _RebatePer;
        private System.Windows.Forms.ToolStrip _FillByLedLedgerTypeToolStrip;
        private System.Windows.Forms.ToolStripLabel _LedLedgerTypeToolStripLabel;
        private System.Windows.Forms.ToolStripTextBox _LedLedgerTypeToolStripTextBox;
        private System.Windows.Forms.ToolStripButton _FillByLedLedgerTypeToolStripButton;
        #endregion"Designer Controls"

        #region"Class Level Variable Declaration"
        /// <summary>
        /// Six connection and command pairs. A new SqlConnection has no connection string set and
        /// is closed, so Open throws InvalidOperationException until one is assigned. A new
        /// SqlCommand has a null Connection, so executing it throws until a connection is assigned
        /// and opened. Nothing here links cmd23 to con23 or any command to any connection, and as
        /// fields they last as long as the form instance.
        /// </summary>
        SqlConnection con23 = new SqlConnection();
        SqlCommand cmd23 = new SqlCommand();
        SqlConnection con = new SqlConnection();
        SqlCommand cmd = new SqlCommand();
        SqlConnection con21 = new SqlConnection();
        SqlCommand cmd21 = new SqlCommand();
        SqlConnection con2 = new SqlConnection();
        SqlCommand cmd2 = new SqlCommand();
        SqlConnection con3 = new SqlConnection();
        SqlCommand cmd3 = new SqlCommand();
        SqlConnection con31 = new SqlConnection();
        SqlCommand cmd31 = new SqlCommand();
        /// <summary>
        /// A flag and an x/y pair of integers, starting at false, 0 and 0; nothing in these
        /// declarations sets them.
        /// </summary>
        bool drag;
        int mousex;
        int mousey;
        #endregion"Class Level Variable Declaration"
    }
}
