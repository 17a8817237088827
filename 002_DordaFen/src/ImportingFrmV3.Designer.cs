using System.ComponentModel;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ImportingFrmV3 : Form
    {
        private IContainer components;

        [AccessedThroughProperty("ProcessBtn")]
        private Button _ProcessBtn;

        [AccessedThroughProperty("Label45")]
        private Label _Label45;

        [AccessedThroughProperty("Button2")]
        private Button _Button2;

        [AccessedThroughProperty("DordaFenDBDataSet")]
        private DordaFenDBDataSet _DordaFenDBDataSet;

        [AccessedThroughProperty("TransactionSingleTBLBindingSource")]
        private BindingSource _TransactionSingleTBLBindingSource;

        [AccessedThroughProperty("TransactionSingleTBLTableAdapter")]
        private DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter _TransactionSingleTBLTableAdapter;

        [AccessedThroughProperty("TableAdapterManager")]
        private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        [AccessedThroughProperty("TransactionSingleTBLBindingNavigator")]
        private BindingNavigator _TransactionSingleTBLBindingNavigator;

        [AccessedThroughProperty("BindingNavigatorAddNewItem")]
        private ToolStripButton _BindingNavigatorAddNewItem;

        [AccessedThroughProperty("BindingNavigatorCountItem")]
        private ToolStripLabel _BindingNavigatorCountItem;

        [AccessedThroughProperty("BindingNavigatorDeleteItem")]
        private ToolStripButton _BindingNavigatorDeleteItem;

        [AccessedThroughProperty("BindingNavigatorMoveFirstItem")]
        private ToolStripButton _BindingNavigatorMoveFirstItem;

        [AccessedThroughProperty("BindingNavigatorMovePreviousItem")]
        private ToolStripButton _BindingNavigatorMovePreviousItem;

        [AccessedThroughProperty("BindingNavigatorSeparator")]
        private ToolStripSeparator _BindingNavigatorSeparator;

        [AccessedThroughProperty("BindingNavigatorPositionItem")]
        private ToolStripTextBox _BindingNavigatorPositionItem;

        [AccessedThroughProperty("BindingNavigatorSeparator1")]
        private ToolStripSeparator _BindingNavigatorSeparator1;

        [AccessedThroughProperty("BindingNavigatorMoveNextItem")]
        private ToolStripButton _BindingNavigatorMoveNextItem;

        [AccessedThroughProperty("BindingNavigatorMoveLastItem")]
        private ToolStripButton _BindingNavigatorMoveLastItem;

        [AccessedThroughProperty("BindingNavigatorSeparator2")]
        private ToolStripSeparator _BindingNavigatorSeparator2;

        [AccessedThroughProperty("TransactionSingleTBLBindingNavigatorSaveItem")]
        private ToolStripButton _TransactionSingleTBLBindingNavigatorSaveItem;

        [AccessedThroughProperty("TransactionsTBLTableAdapter")]
        private DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter _TransactionsTBLTableAdapter;

        [AccessedThroughProperty("TransactionsTBLBindingSource")]
        private BindingSource _TransactionsTBLBindingSource;

        [AccessedThroughProperty("TransactionsTBLDataGridView1")]
        private DataGridView _TransactionsTBLDataGridView1;

        [AccessedThroughProperty("TransactionSingleTBLDataGridView")]
        private DataGridView _TransactionSingleTBLDataGridView;

        [AccessedThroughProperty("Panel2")]
        private Panel _Panel2;

        [AccessedThroughProperty("RectangleShape2")]
        private RectangleShape _RectangleShape2;

        [AccessedThroughProperty("ShapeContainer1")]
        private ShapeContainer _ShapeContainer1;

        [AccessedThroughProperty("QtyDisplay")]
        private Button _QtyDisplay;

        [AccessedThroughProperty("ChkCount")]
        private Button _ChkCount;

        [AccessedThroughProperty("VoucherSettingTBLBindingSource")]
        private BindingSource _VoucherSettingTBLBindingSource;

        [AccessedThroughProperty("VoucherSettingTBLTableAdapter")]
        private DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter _VoucherSettingTBLTableAdapter;

        [AccessedThroughProperty("PrefixTextBox")]
        private TextBox _PrefixTextBox;

        [AccessedThroughProperty("SuffixTextBox")]
        private TextBox _SuffixTextBox;

        [AccessedThroughProperty("MSStkLocationTextBox")]
        private TextBox _MSStkLocationTextBox;

        [AccessedThroughProperty("FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip")]
        private ToolStrip _FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip;

        [AccessedThroughProperty("MSVoucherTypeToolStripLabel")]
        private ToolStripLabel _MSVoucherTypeToolStripLabel;

        [AccessedThroughProperty("MSVoucherTypeToolStripTextBox")]
        private ToolStripTextBox _MSVoucherTypeToolStripTextBox;

        [AccessedThroughProperty("MSParytToolStripLabel")]
        private ToolStripLabel _MSParytToolStripLabel;

        [AccessedThroughProperty("MSParytToolStripTextBox")]
        private ToolStripTextBox _MSParytToolStripTextBox;

        [AccessedThroughProperty("MSBranchToolStripLabel")]
        private ToolStripLabel _MSBranchToolStripLabel;

        [AccessedThroughProperty("MSBranchToolStripTextBox")]
        private ToolStripTextBox _MSBranchToolStripTextBox;

        [AccessedThroughProperty("MSProcessStatusToolStripLabel")]
        private ToolStripLabel _MSProcessStatusToolStripLabel;

        [AccessedThroughProperty("MSProcessStatusToolStripTextBox")]
        private ToolStripTextBox _MSProcessStatusToolStripTextBox;

        [AccessedThroughProperty("FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton")]
        private ToolStripButton _FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton;

        [AccessedThroughProperty("RadioButton1")]
        private RadioButton _RadioButton1;

        [AccessedThroughProperty("RadioButton2")]
        private RadioButton _RadioButton2;

        [AccessedThroughProperty("FillByMSVoucherTypeMSParytMSBranchToolStrip")]
        private ToolStrip _FillByMSVoucherTypeMSParytMSBranchToolStrip;

        [AccessedThroughProperty("MSVoucherTypeToolStripLabel1")]
        private ToolStripLabel _MSVoucherTypeToolStripLabel1;

        [AccessedThroughProperty("MSVoucherTypeToolStripTextBox1")]
        private ToolStripTextBox _MSVoucherTypeToolStripTextBox1;

        [AccessedThroughProperty("MSParytToolStripLabel1")]
        private ToolStripLabel _MSParytToolStripLabel1;

        [AccessedThroughProperty("MSParytToolStripTextBox1")]
        private ToolStripTextBox _MSParytToolStripTextBox1;

        [AccessedThroughProperty("MSBranchToolStripLabel1")]
        private ToolStripLabel _MSBranchToolStripLabel1;

        [AccessedThroughProperty("MSBranchToolStripTextBox1")]
        private ToolStripTextBox _MSBranchToolStripTextBox1;

        [AccessedThroughProperty("FillByMSVoucherTypeMSParytMSBranchToolStripButton")]
        private ToolStripButton _FillByMSVoucherTypeMSParytMSBranchToolStripButton;

        [AccessedThroughProperty("RadioButton3")]
        private RadioButton _RadioButton3;

        [AccessedThroughProperty("StatusTxt")]
        private TextBox _StatusTxt;

        [AccessedThroughProperty("importcountlbl")]
        private Label _importcountlbl;

        [AccessedThroughProperty("nonimportcountlbl")]
        private Label _nonimportcountlbl;

        [AccessedThroughProperty("FillByMVoucherNameMPartyMBranchToolStrip")]
        private ToolStrip _FillByMVoucherNameMPartyMBranchToolStrip;

        [AccessedThroughProperty("MVoucherNameToolStripLabel1")]
        private ToolStripLabel _MVoucherNameToolStripLabel1;

        [AccessedThroughProperty("MVoucherNameToolStripTextBox1")]
        private ToolStripTextBox _MVoucherNameToolStripTextBox1;

        [AccessedThroughProperty("MPartyToolStripLabel1")]
        private ToolStripLabel _MPartyToolStripLabel1;

        [AccessedThroughProperty("MPartyToolStripTextBox1")]
        private ToolStripTextBox _MPartyToolStripTextBox1;

        [AccessedThroughProperty("MBranchToolStripLabel1")]
        private ToolStripLabel _MBranchToolStripLabel1;

        [AccessedThroughProperty("MBranchToolStripTextBox1")]
        private ToolStripTextBox _MBranchToolStripTextBox1;

        [AccessedThroughProperty("FillByMVoucherNameMPartyMBranchToolStripButton")]
        private ToolStripButton _FillByMVoucherNameMPartyMBranchToolStripButton;

        [AccessedThroughProperty("RadioButton4")]
        private RadioButton _RadioButton4;

        [AccessedThroughProperty("GroupBox1")]
        private GroupBox _GroupBox1;

        [AccessedThroughProperty("SelectAllBtn")]
        private Button _SelectAllBtn;

        [AccessedThroughProperty("CheckBox1")]
        private CheckBox _CheckBox1;

        [AccessedThroughProperty("ImportAgainBtn")]
        private Button _ImportAgainBtn;

        [AccessedThroughProperty("DontCloseChk")]
        private CheckBox _DontCloseChk;

        [AccessedThroughProperty("ItemHeadTblBindingSource")]
        private BindingSource _ItemHeadTblBindingSource;

        [AccessedThroughProperty("ItemHeadTblTableAdapter")]
        private DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;

        [AccessedThroughProperty("ItemCodeTextBox")]
        private TextBox _ItemCodeTextBox;

        [AccessedThroughProperty("ItemCostRateTextBox")]
        private TextBox _ItemCostRateTextBox;

        [AccessedThroughProperty("ComboBox1")]
        private ComboBox _ComboBox1;

        [AccessedThroughProperty("searchbtn")]
        private Button _searchbtn;

        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        [AccessedThroughProperty("Label2")]
        private Label _Label2;

        [AccessedThroughProperty("DataGridViewTextBoxColumn118")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn118;

        [AccessedThroughProperty("MSVoucherName")]
        private DataGridViewTextBoxColumn _MSVoucherName;

        [AccessedThroughProperty("DataGridViewTextBoxColumn114")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn114;

        [AccessedThroughProperty("DataGridViewTextBoxColumn117")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn117;

        [AccessedThroughProperty("DataGridViewTextBoxColumn123")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn123;

        [AccessedThroughProperty("MSProcessStatus")]
        private DataGridViewTextBoxColumn _MSProcessStatus;

        [AccessedThroughProperty("MSStkLocation")]
        private DataGridViewTextBoxColumn _MSStkLocation;

        [AccessedThroughProperty("DataGridViewTextBoxColumn1")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        [AccessedThroughProperty("MSTotalQty")]
        private DataGridViewTextBoxColumn _MSTotalQty;

        [AccessedThroughProperty("MSNetTotal")]
        private DataGridViewTextBoxColumn _MSNetTotal;

        [AccessedThroughProperty("MSConvCurrencyNM")]
        private DataGridViewTextBoxColumn _MSConvCurrencyNM;

        [AccessedThroughProperty("MSConvCurrencyRate")]
        private DataGridViewTextBoxColumn _MSConvCurrencyRate;

        [AccessedThroughProperty("MSRef1")]
        private DataGridViewTextBoxColumn _MSRef1;

        [AccessedThroughProperty("MSRef2")]
        private DataGridViewTextBoxColumn _MSRef2;

        [AccessedThroughProperty("MSRef3")]
        private DataGridViewTextBoxColumn _MSRef3;

        [AccessedThroughProperty("MSRef4")]
        private DataGridViewTextBoxColumn _MSRef4;

        [AccessedThroughProperty("MSRef5")]
        private DataGridViewTextBoxColumn _MSRef5;

        [AccessedThroughProperty("MSRef6")]
        private DataGridViewTextBoxColumn _MSRef6;

        [AccessedThroughProperty("MSRef7")]
        private DataGridViewTextBoxColumn _MSRef7;

        [AccessedThroughProperty("MSRef8")]
        private DataGridViewTextBoxColumn _MSRef8;

        [AccessedThroughProperty("MSRef9")]
        private DataGridViewTextBoxColumn _MSRef9;

        [AccessedThroughProperty("MSRef10")]
        private DataGridViewTextBoxColumn _MSRef10;

        [AccessedThroughProperty("MSRoudSymbol")]
        private DataGridViewTextBoxColumn _MSRoudSymbol;

        [AccessedThroughProperty("MSRoud")]
        private DataGridViewTextBoxColumn _MSRoud;

        [AccessedThroughProperty("MSNarration")]
        private DataGridViewTextBoxColumn _MSNarration;

        [AccessedThroughProperty("UnitConvertionHeadBindingSource")]
        private BindingSource _UnitConvertionHeadBindingSource;

        [AccessedThroughProperty("UnitConvertionHeadTableAdapter")]
        private DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter _UnitConvertionHeadTableAdapter;

        [AccessedThroughProperty("ConvItemCodeTextBox")]
        private TextBox _ConvItemCodeTextBox;

        [AccessedThroughProperty("ConvMainUnitTextBox")]
        private TextBox _ConvMainUnitTextBox;

        [AccessedThroughProperty("ConvCostPriceTextBox")]
        private TextBox _ConvCostPriceTextBox;

        [AccessedThroughProperty("StkBlkTxt")]
        private TextBox _StkBlkTxt;

        [AccessedThroughProperty("ItemLastCostTextBox")]
        private TextBox _ItemLastCostTextBox;

        [AccessedThroughProperty("ItemAverageCostTextBox")]
        private TextBox _ItemAverageCostTextBox;

        [AccessedThroughProperty("ItemLandingCostTextBox")]
        private TextBox _ItemLandingCostTextBox;

        [AccessedThroughProperty("ConvLastCostTextBox")]
        private TextBox _ConvLastCostTextBox;

        [AccessedThroughProperty("ConvAverageCostTextBox")]
        private TextBox _ConvAverageCostTextBox;

        [AccessedThroughProperty("ConvLandingCostTextBox")]
        private TextBox _ConvLandingCostTextBox;

        [AccessedThroughProperty("FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip")]
        private ToolStrip _FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip;

        [AccessedThroughProperty("MSVoucherTypeToolStripLabel2")]
        private ToolStripLabel _MSVoucherTypeToolStripLabel2;

        [AccessedThroughProperty("MSVoucherTypeToolStripTextBox2")]
        private ToolStripTextBox _MSVoucherTypeToolStripTextBox2;

        [AccessedThroughProperty("MSParytToolStripLabel2")]
        private ToolStripLabel _MSParytToolStripLabel2;

        [AccessedThroughProperty("MSParytToolStripTextBox2")]
        private ToolStripTextBox _MSParytToolStripTextBox2;

        [AccessedThroughProperty("MSBranchToolStripLabel2")]
        private ToolStripLabel _MSBranchToolStripLabel2;

        [AccessedThroughProperty("MSBranchToolStripTextBox2")]
        private ToolStripTextBox _MSBranchToolStripTextBox2;

        [AccessedThroughProperty("MSProcessStatusToolStripLabel1")]
        private ToolStripLabel _MSProcessStatusToolStripLabel1;

        [AccessedThroughProperty("MSProcessStatusToolStripTextBox1")]
        private ToolStripTextBox _MSProcessStatusToolStripTextBox1;

        [AccessedThroughProperty("FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton")]
        private ToolStripButton _FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton;

        [AccessedThroughProperty("DataGridViewTextBoxColumn111")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn111;

        [AccessedThroughProperty("DataGridViewTextBoxColumn112")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn112;

        [AccessedThroughProperty("DataGridViewTextBoxColumn113")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn113;

        [AccessedThroughProperty("DataGridViewTextBoxColumn115")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn115;

        [AccessedThroughProperty("DataGridViewTextBoxColumn116")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn116;

        [AccessedThroughProperty("DataGridViewTextBoxColumn119")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn119;

        [AccessedThroughProperty("DataGridViewTextBoxColumn120")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn120;

        [AccessedThroughProperty("DataGridViewTextBoxColumn121")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn121;

        [AccessedThroughProperty("DataGridViewTextBoxColumn122")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn122;

        [AccessedThroughProperty("DataGridViewTextBoxColumn124")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn124;

        [AccessedThroughProperty("DataGridViewTextBoxColumn125")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn125;

        [AccessedThroughProperty("DataGridViewTextBoxColumn126")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn126;

        [AccessedThroughProperty("DataGridViewTextBoxColumn127")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn127;

        [AccessedThroughProperty("DataGridViewTextBoxColumn128")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn128;

        [AccessedThroughProperty("DataGridViewTextBoxColumn129")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn129;

        [AccessedThroughProperty("DataGridViewTextBoxColumn130")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn130;

        [AccessedThroughProperty("DataGridViewTextBoxColumn131")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn131;

        [AccessedThroughProperty("DataGridViewTextBoxColumn132")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn132;

        [AccessedThroughProperty("DataGridViewTextBoxColumn133")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn133;

        [AccessedThroughProperty("DataGridViewTextBoxColumn134")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn134;

        [AccessedThroughProperty("DataGridViewTextBoxColumn135")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn135;

        [AccessedThroughProperty("DataGridViewTextBoxColumn136")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn136;

        [AccessedThroughProperty("DataGridViewTextBoxColumn137")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn137;

        [AccessedThroughProperty("DataGridViewTextBoxColumn138")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn138;

        [AccessedThroughProperty("DataGridViewTextBoxColumn139")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn139;

        [AccessedThroughProperty("DataGridViewTextBoxColumn140")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn140;

        [AccessedThroughProperty("DataGridViewTextBoxColumn141")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn141;

        [AccessedThroughProperty("DataGridViewTextBoxColumn142")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn142;

        [AccessedThroughProperty("DataGridViewTextBoxColumn143")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn143;

        [AccessedThroughProperty("DataGridViewTextBoxColumn144")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn144;

        [AccessedThroughProperty("DataGridViewTextBoxColumn145")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn145;

        [AccessedThroughProperty("DataGridViewTextBoxColumn146")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn146;

        [AccessedThroughProperty("DataGridViewTextBoxColumn147")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn147;

        [AccessedThroughProperty("DataGridViewTextBoxColumn148")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn148;

        [AccessedThroughProperty("DataGridViewTextBoxColumn149")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn149;

        [AccessedThroughProperty("DataGridViewTextBoxColumn150")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn150;

        [AccessedThroughProperty("DataGridViewTextBoxColumn151")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn151;

        [AccessedThroughProperty("DataGridViewTextBoxColumn152")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn152;

        [AccessedThroughProperty("DataGridViewTextBoxColumn153")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn153;

        [AccessedThroughProperty("DataGridViewTextBoxColumn154")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn154;

        [AccessedThroughProperty("DataGridViewTextBoxColumn155")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn155;

        [AccessedThroughProperty("DataGridViewTextBoxColumn156")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn156;

        [AccessedThroughProperty("DataGridViewTextBoxColumn157")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn157;

        [AccessedThroughProperty("DataGridViewTextBoxColumn158")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn158;

        [AccessedThroughProperty("DataGridViewTextBoxColumn159")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn159;

        [AccessedThroughProperty("DataGridViewTextBoxColumn160")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn160;

        [AccessedThroughProperty("DataGridViewTextBoxColumn161")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn161;

        [AccessedThroughProperty("DataGridViewTextBoxColumn162")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn162;

        [AccessedThroughProperty("DataGridViewTextBoxColumn163")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn163;

        [AccessedThroughProperty("DataGridViewTextBoxColumn164")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn164;

        [AccessedThroughProperty("DataGridViewTextBoxColumn165")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn165;

        [AccessedThroughProperty("DataGridViewTextBoxColumn166")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn166;

        [AccessedThroughProperty("DataGridViewTextBoxColumn167")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn167;

        [AccessedThroughProperty("DataGridViewTextBoxColumn168")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn168;

        [AccessedThroughProperty("DataGridViewTextBoxColumn169")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn169;

        [AccessedThroughProperty("DataGridViewTextBoxColumn170")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn170;

        [AccessedThroughProperty("DataGridViewTextBoxColumn171")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn171;

        [AccessedThroughProperty("DataGridViewTextBoxColumn172")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn172;

        [AccessedThroughProperty("DataGridViewTextBoxColumn173")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn173;

        [AccessedThroughProperty("DataGridViewTextBoxColumn174")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn174;

        [AccessedThroughProperty("DataGridViewTextBoxColumn176")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn176;

        [AccessedThroughProperty("DataGridViewTextBoxColumn177")]
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn177;

        [AccessedThroughProperty("DataGridViewTextBoxColumn178")]
        private DataGridViewCheckBoxColumn _DataGridViewTextBoxColumn178;

        [AccessedThroughProperty("MBatchPackingDt")]
        private DataGridViewTextBoxColumn _MBatchPackingDt;

        [AccessedThroughProperty("MItemDescription")]
        private DataGridViewTextBoxColumn _MItemDescription;

        [AccessedThroughProperty("MImportingReference")]
        private DataGridViewTextBoxColumn _MImportingReference;

        [AccessedThroughProperty("MPartyItemReference")]
        private DataGridViewTextBoxColumn _MPartyItemReference;

        [AccessedThroughProperty("MWarranty")]
        private DataGridViewTextBoxColumn _MWarranty;

        [AccessedThroughProperty("MCountryOfOrigin")]
        private DataGridViewTextBoxColumn _MCountryOfOrigin;

        [AccessedThroughProperty("MCustomize1")]
        private DataGridViewTextBoxColumn _MCustomize1;

        [AccessedThroughProperty("MCustomize2")]
        private DataGridViewTextBoxColumn _MCustomize2;

        [AccessedThroughProperty("MCustomize3")]
        private DataGridViewTextBoxColumn _MCustomize3;

        [AccessedThroughProperty("MImportVoucher")]
        private DataGridViewTextBoxColumn _MImportVoucher;

        [AccessedThroughProperty("MImportVoucherNo")]
        private DataGridViewTextBoxColumn _MImportVoucherNo;

        [AccessedThroughProperty("MImportVoucherReference")]
        private DataGridViewTextBoxColumn _MImportVoucherReference;

        [AccessedThroughProperty("MImportVoucherDate")]
        private DataGridViewTextBoxColumn _MImportVoucherDate;

        [AccessedThroughProperty("MStkLocation")]
        private DataGridViewTextBoxColumn _MStkLocation;

        [AccessedThroughProperty("MProjectRef")]
        private DataGridViewTextBoxColumn _MProjectRef;

        [AccessedThroughProperty("MArea")]
        private DataGridViewTextBoxColumn _MArea;

        [AccessedThroughProperty("MTotalCost")]
        private DataGridViewTextBoxColumn _MTotalCost;

        [AccessedThroughProperty("MTAXCatShortNo")]
        private DataGridViewTextBoxColumn _MTAXCatShortNo;

        [AccessedThroughProperty("MRateExtraAddDivided")]
        private DataGridViewTextBoxColumn _MRateExtraAddDivided;

        [AccessedThroughProperty("MTotalLandingCost")]
        private DataGridViewTextBoxColumn _MTotalLandingCost;

        [AccessedThroughProperty("MLandingCostPerUnit")]
        private DataGridViewTextBoxColumn _MLandingCostPerUnit;

        [AccessedThroughProperty("MPartyState")]
        private DataGridViewTextBoxColumn _MPartyState;

        [AccessedThroughProperty("MPartyStateCode")]
        private DataGridViewTextBoxColumn _MPartyStateCode;

        [AccessedThroughProperty("MGSTTransactonType")]
        private DataGridViewTextBoxColumn _MGSTTransactonType;

        [AccessedThroughProperty("MGSTBusinessType")]
        private DataGridViewTextBoxColumn _MGSTBusinessType;

        [AccessedThroughProperty("MConvCurrencyNM")]
        private DataGridViewTextBoxColumn _MConvCurrencyNM;

        [AccessedThroughProperty("MConvCurrencyRate")]
        private DataGridViewTextBoxColumn _MConvCurrencyRate;

        [AccessedThroughProperty("MConvItemRate")]
        private DataGridViewTextBoxColumn _MConvItemRate;

        [AccessedThroughProperty("MConvPriceTotal")]
        private DataGridViewTextBoxColumn _MConvPriceTotal;

        [AccessedThroughProperty("MConvDiscTotal")]
        private DataGridViewTextBoxColumn _MConvDiscTotal;

        [AccessedThroughProperty("MConvNetPrice")]
        private DataGridViewTextBoxColumn _MConvNetPrice;

        [AccessedThroughProperty("MConvTaxTotal")]
        private DataGridViewTextBoxColumn _MConvTaxTotal;

        [AccessedThroughProperty("MConvNetTotal")]
        private DataGridViewTextBoxColumn _MConvNetTotal;

        [AccessedThroughProperty("MUpdRetaiPricePer")]
        private DataGridViewTextBoxColumn _MUpdRetaiPricePer;

        [AccessedThroughProperty("MUpdRetaiPriceAmt")]
        private DataGridViewTextBoxColumn _MUpdRetaiPriceAmt;

        [AccessedThroughProperty("MUpdWholesalePricePer")]
        private DataGridViewTextBoxColumn _MUpdWholesalePricePer;

        [AccessedThroughProperty("MUpdWholesalePriceAmt")]
        private DataGridViewTextBoxColumn _MUpdWholesalePriceAmt;

        [AccessedThroughProperty("MUpdMRPPer")]
        private DataGridViewTextBoxColumn _MUpdMRPPer;

        [AccessedThroughProperty("MUpdMRPAmt")]
        private DataGridViewTextBoxColumn _MUpdMRPAmt;

        [AccessedThroughProperty("MSection")]
        private DataGridViewTextBoxColumn _MSection;

        [AccessedThroughProperty("MServiceReminder")]
        private DataGridViewTextBoxColumn _MServiceReminder;

        [AccessedThroughProperty("MServiceRemindDays")]
        private DataGridViewTextBoxColumn _MServiceRemindDays;

        [AccessedThroughProperty("MServiceDueDate")]
        private DataGridViewTextBoxColumn _MServiceDueDate;

        [AccessedThroughProperty("MDueTittle")]
        private DataGridViewTextBoxColumn _MDueTittle;

        [AccessedThroughProperty("MNonTaxableValue")]
        private DataGridViewTextBoxColumn _MNonTaxableValue;

        [AccessedThroughProperty("MOrderType")]
        private DataGridViewTextBoxColumn _MOrderType;

        [AccessedThroughProperty("MSOrderRef")]
        private DataGridViewTextBoxColumn _MSOrderRef;

        [AccessedThroughProperty("MProfitPer")]
        private DataGridViewTextBoxColumn _MProfitPer;

        [AccessedThroughProperty("MFreeQty")]
        private DataGridViewTextBoxColumn _MFreeQty;

        [AccessedThroughProperty("MFreeAmt")]
        private DataGridViewTextBoxColumn _MFreeAmt;

        [AccessedThroughProperty("MFreePandL")]
        private DataGridViewTextBoxColumn _MFreePandL;

        [AccessedThroughProperty("MCountedQty")]
        private DataGridViewTextBoxColumn _MCountedQty;

        [AccessedThroughProperty("MNetCosting")]
        private DataGridViewTextBoxColumn _MNetCosting;

        [AccessedThroughProperty("MCoxtPlusTax")]
        private DataGridViewTextBoxColumn _MCoxtPlusTax;

        [AccessedThroughProperty("MOrderID")]
        private DataGridViewTextBoxColumn _MOrderID;

        [AccessedThroughProperty("MPrint")]
        private DataGridViewTextBoxColumn _MPrint;

        [AccessedThroughProperty("MKOTPass")]
        private DataGridViewTextBoxColumn _MKOTPass;

        [AccessedThroughProperty("MRebatePer")]
        private DataGridViewTextBoxColumn _MRebatePer;

        [AccessedThroughProperty("MRebateAmt")]
        private DataGridViewTextBoxColumn _MRebateAmt;

        [AccessedThroughProperty("MRebateSupplier")]
        private DataGridViewTextBoxColumn _MRebateSupplier;

        [AccessedThroughProperty("MLastCost")]
        private DataGridViewTextBoxColumn _MLastCost;

        [AccessedThroughProperty("MLastCostTotal")]
        private DataGridViewTextBoxColumn _MLastCostTotal;

        [AccessedThroughProperty("MAverageCost")]
        private DataGridViewTextBoxColumn _MAverageCost;

        [AccessedThroughProperty("MAverageCostTotal")]
        private DataGridViewTextBoxColumn _MAverageCostTotal;

        [AccessedThroughProperty("MlandingCost")]
        private DataGridViewTextBoxColumn _MlandingCost;

        [AccessedThroughProperty("MlandingCostTotal")]
        private DataGridViewTextBoxColumn _MlandingCostTotal;

        [AccessedThroughProperty("MImageURL")]
        private DataGridViewTextBoxColumn _MImageURL;

        [AccessedThroughProperty("MImage")]
        private DataGridViewImageColumn _MImage;

        [AccessedThroughProperty("MUniqueLineIDVoucher")]
        private DataGridViewTextBoxColumn _MUniqueLineIDVoucher;

        [AccessedThroughProperty("MImportedQty")]
        private DataGridViewTextBoxColumn _MImportedQty;

        [AccessedThroughProperty("MPendingQty")]
        private DataGridViewTextBoxColumn _MPendingQty;

        [AccessedThroughProperty("QtyImport")]
        private DataGridViewTextBoxColumn _QtyImport;

        [AccessedThroughProperty("MUniqueLineIDTargetVcType")]
        private DataGridViewTextBoxColumn _MUniqueLineIDTargetVcType;

        [AccessedThroughProperty("chk")]
        private Button _chk;

        private SqlConnection con;

        private SqlCommand cmd;

        private bool drag;

        private int mousex;

        private int mousey;
    }
}
