using Microsoft.VisualBasic.CompilerServices;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	[DesignerGenerated]
	public partial class TBFrm : Form
	{
		private System.ComponentModel.IContainer components;

		[AccessedThroughProperty("DordaFenDBDataSet")]
		private DordaFenDBDataSet _DordaFenDBDataSet;

		[AccessedThroughProperty("LedgerHeadTblBindingSource")]
		private BindingSource _LedgerHeadTblBindingSource;

		[AccessedThroughProperty("LedgerHeadTblTableAdapter")]
		private DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter _LedgerHeadTblTableAdapter;

		[AccessedThroughProperty("TableAdapterManager")]
		private DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

		[AccessedThroughProperty("LedgerHeadTblBindingNavigator")]
		private BindingNavigator _LedgerHeadTblBindingNavigator;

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

		[AccessedThroughProperty("LedgerHeadTblBindingNavigatorSaveItem")]
		private ToolStripButton _LedgerHeadTblBindingNavigatorSaveItem;

		[AccessedThroughProperty("LedgerHeadTblDataGridView")]
		private DataGridView _LedgerHeadTblDataGridView;

		[AccessedThroughProperty("DRBtn")]
		private Button _DRBtn;

		[AccessedThroughProperty("Button8")]
		private Button _Button8;

		[AccessedThroughProperty("Button9")]
		private Button _Button9;

		[AccessedThroughProperty("EndDate")]
		private DateTimePicker _EndDate;

		[AccessedThroughProperty("StartDate")]
		private DateTimePicker _StartDate;

		[AccessedThroughProperty("BranchHeadTblTableAdapter")]
		private DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter _BranchHeadTblTableAdapter;

		[AccessedThroughProperty("AllCheck")]
		private CheckBox _AllCheck;

		[AccessedThroughProperty("BranchCombo")]
		private ComboBox _BranchCombo;

		[AccessedThroughProperty("Button2")]
		private Button _Button2;

		[AccessedThroughProperty("BranchHeadTblBindingSource")]
		private BindingSource _BranchHeadTblBindingSource;

		[AccessedThroughProperty("CrBTN")]
		private Button _CrBTN;

		[AccessedThroughProperty("BalBtn")]
		private Button _BalBtn;

		[AccessedThroughProperty("OKBtn")]
		private Button _OKBtn;

		[AccessedThroughProperty("ShowBttnn")]
		private Button _ShowBttnn;

		[AccessedThroughProperty("AccTBtblTableAdapter")]
		private DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter _AccTBtblTableAdapter;

		[AccessedThroughProperty("AccTBtblBindingSource")]
		private BindingSource _AccTBtblBindingSource;

		[AccessedThroughProperty("AccTBtblDataGridView")]
		private DataGridView _AccTBtblDataGridView;

		[AccessedThroughProperty("AccountGroupHeadTableAdapter")]
		private DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter _AccountGroupHeadTableAdapter;

		[AccessedThroughProperty("AccountGroupHeadBindingSource")]
		private BindingSource _AccountGroupHeadBindingSource;

		[AccessedThroughProperty("AccountGroupHeadDataGridView")]
		private DataGridView _AccountGroupHeadDataGridView;

		[AccessedThroughProperty("DataGridViewTextBoxColumn5")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

		[AccessedThroughProperty("DataGridViewTextBoxColumn6")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

		[AccessedThroughProperty("DataGridViewTextBoxColumn7")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

		[AccessedThroughProperty("Button3")]
		private Button _Button3;

		[AccessedThroughProperty("TotalAsset")]
		private Button _TotalAsset;

		[AccessedThroughProperty("AssetCalc")]
		private Button _AssetCalc;

		[AccessedThroughProperty("tempanswer")]
		private TextBox _tempanswer;

		[AccessedThroughProperty("openingCalc")]
		private Button _openingCalc;

		[AccessedThroughProperty("OpeningTotal")]
		private Button _OpeningTotal;

		[AccessedThroughProperty("Button6")]
		private Button _Button6;

		[AccessedThroughProperty("liabiliticalc")]
		private Button _liabiliticalc;

		[AccessedThroughProperty("totalliabilities")]
		private Button _totalliabilities;

		[AccessedThroughProperty("Button7")]
		private Button _Button7;

		[AccessedThroughProperty("capitalcalc")]
		private Button _capitalcalc;

		[AccessedThroughProperty("capitaltotal")]
		private Button _capitaltotal;

		[AccessedThroughProperty("Button10")]
		private Button _Button10;

		[AccessedThroughProperty("directexpcalc")]
		private Button _directexpcalc;

		[AccessedThroughProperty("Direxptotal")]
		private Button _Direxptotal;

		[AccessedThroughProperty("Button11")]
		private Button _Button11;

		[AccessedThroughProperty("IndirectExpCalc")]
		private Button _IndirectExpCalc;

		[AccessedThroughProperty("IndirectExpTotal")]
		private Button _IndirectExpTotal;

		[AccessedThroughProperty("Button12")]
		private Button _Button12;

		[AccessedThroughProperty("DirIncCalc")]
		private Button _DirIncCalc;

		[AccessedThroughProperty("DirincTotal")]
		private Button _DirincTotal;

		[AccessedThroughProperty("Button13")]
		private Button _Button13;

		[AccessedThroughProperty("IndirectIncCalc")]
		private Button _IndirectIncCalc;

		[AccessedThroughProperty("IndirectIncTotal")]
		private Button _IndirectIncTotal;

		[AccessedThroughProperty("Button14")]
		private Button _Button14;

		[AccessedThroughProperty("totalbtn")]
		private Button _totalbtn;

		[AccessedThroughProperty("Panel1")]
		private Panel _Panel1;

		[AccessedThroughProperty("TableLayoutPanel1")]
		private TableLayoutPanel _TableLayoutPanel1;

		[AccessedThroughProperty("Panel4")]
		private Panel _Panel4;

		[AccessedThroughProperty("Panel11")]
		private Panel _Panel11;

		[AccessedThroughProperty("Panel2")]
		private Panel _Panel2;

		[AccessedThroughProperty("Panel10")]
		private Panel _Panel10;

		[AccessedThroughProperty("Button5")]
		private Button _Button5;

		[AccessedThroughProperty("pvrptgenat")]
		private Label _pvrptgenat;

		[AccessedThroughProperty("CloseBtn")]
		private Button _CloseBtn;

		[AccessedThroughProperty("pvdatebetween")]
		private Label _pvdatebetween;

		[AccessedThroughProperty("Panel9")]
		private Panel _Panel9;

		[AccessedThroughProperty("pvtittle")]
		private Label _pvtittle;

		[AccessedThroughProperty("CheckBox1")]
		private CheckBox _CheckBox1;

		[AccessedThroughProperty("Panel3")]
		private Panel _Panel3;

		[AccessedThroughProperty("Panel6")]
		private Panel _Panel6;

		[AccessedThroughProperty("pttempsettlink")]
		private LinkLabel _pttempsettlink;

		[AccessedThroughProperty("Button53")]
		private Button _Button53;

		[AccessedThroughProperty("pvtemplagridbtn")]
		private Button _pvtemplagridbtn;

		[AccessedThroughProperty("pvtemplatepreviewbtn")]
		private Button _pvtemplatepreviewbtn;

		[AccessedThroughProperty("pvtemplatescmb")]
		private ComboBox _pvtemplatescmb;

		[AccessedThroughProperty("ReportTittleBindingSource")]
		private BindingSource _ReportTittleBindingSource;

		[AccessedThroughProperty("ReportTittleTableAdapter")]
		private DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter _ReportTittleTableAdapter;

		[AccessedThroughProperty("ReportTittleDataGridView")]
		private DataGridView _ReportTittleDataGridView;

		[AccessedThroughProperty("DataGridViewTextBoxColumn1")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

		[AccessedThroughProperty("DataGridViewTextBoxColumn4")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

		[AccessedThroughProperty("DataGridViewTextBoxColumn8")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

		[AccessedThroughProperty("DataGridViewTextBoxColumn9")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

		[AccessedThroughProperty("DataGridViewTextBoxColumn10")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

		[AccessedThroughProperty("DataGridViewTextBoxColumn11")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

		[AccessedThroughProperty("CompanyTBLBindingSource")]
		private BindingSource _CompanyTBLBindingSource;

		[AccessedThroughProperty("CompanyTBLTableAdapter")]
		private DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter _CompanyTBLTableAdapter;

		[AccessedThroughProperty("CompanyTBLDataGridView")]
		private DataGridView _CompanyTBLDataGridView;

		[AccessedThroughProperty("DataGridViewTextBoxColumn16")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn16;

		[AccessedThroughProperty("DataGridViewTextBoxColumn17")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

		[AccessedThroughProperty("DataGridViewTextBoxColumn18")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

		[AccessedThroughProperty("DataGridViewTextBoxColumn19")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

		[AccessedThroughProperty("DataGridViewTextBoxColumn20")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

		[AccessedThroughProperty("DataGridViewTextBoxColumn21")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

		[AccessedThroughProperty("DataGridViewImageColumn1")]
		private DataGridViewImageColumn _DataGridViewImageColumn1;

		[AccessedThroughProperty("DataGridViewTextBoxColumn22")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

		[AccessedThroughProperty("DataGridViewTextBoxColumn23")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

		[AccessedThroughProperty("DataGridViewTextBoxColumn24")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

		[AccessedThroughProperty("DataGridViewTextBoxColumn25")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

		[AccessedThroughProperty("DataGridViewTextBoxColumn26")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

		[AccessedThroughProperty("DataGridViewTextBoxColumn27")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

		[AccessedThroughProperty("DataGridViewTextBoxColumn28")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

		[AccessedThroughProperty("DataGridViewTextBoxColumn29")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

		[AccessedThroughProperty("DataGridViewTextBoxColumn30")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn30;

		[AccessedThroughProperty("DataGridViewTextBoxColumn31")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn31;

		[AccessedThroughProperty("DataGridViewTextBoxColumn32")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn32;

		[AccessedThroughProperty("DataGridViewTextBoxColumn33")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn33;

		[AccessedThroughProperty("DataGridViewTextBoxColumn34")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn34;

		[AccessedThroughProperty("ReportViewer1")]
		private Microsoft.Reporting.WinForms.ReportViewer _ReportViewer1;

		[AccessedThroughProperty("Panel7")]
		private Panel _Panel7;

		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;

		[AccessedThroughProperty("ContextMenuStrip1")]
		private ContextMenuStrip _ContextMenuStrip1;

		[AccessedThroughProperty("ReDesignTemplateToolStripMenuItem")]
		private ToolStripMenuItem _ReDesignTemplateToolStripMenuItem;

		[AccessedThroughProperty("DeleteTemplateToolStripMenuItem")]
		private ToolStripMenuItem _DeleteTemplateToolStripMenuItem;

		[AccessedThroughProperty("RefreshTemplateToolStripMenuItem")]
		private ToolStripMenuItem _RefreshTemplateToolStripMenuItem;

		[AccessedThroughProperty("DownloadTemplatesToolStripMenuItem")]
		private ToolStripMenuItem _DownloadTemplatesToolStripMenuItem;

		[AccessedThroughProperty("OpenTemplateFolderToolStripMenuItem")]
		private ToolStripMenuItem _OpenTemplateFolderToolStripMenuItem;

		[AccessedThroughProperty("reportgeneratedtime")]
		private DateTimePicker _reportgeneratedtime;

		[AccessedThroughProperty("generatedatpicker")]
		private DateTimePicker _generatedatpicker;

		[AccessedThroughProperty("DataGridViewTextBoxColumn12")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

		[AccessedThroughProperty("LedLedgerType")]
		private DataGridViewTextBoxColumn _LedLedgerType;

		[AccessedThroughProperty("LedStatementBalance")]
		private DataGridViewTextBoxColumn _LedStatementBalance;

		[AccessedThroughProperty("LedgerUnder")]
		private DataGridViewTextBoxColumn _LedgerUnder;

		[AccessedThroughProperty("TotalDebit")]
		private DataGridViewTextBoxColumn _TotalDebit;

		[AccessedThroughProperty("TotalCredit")]
		private DataGridViewTextBoxColumn _TotalCredit;

		[AccessedThroughProperty("LedAct")]
		private DataGridViewTextBoxColumn _LedAct;

		[AccessedThroughProperty("DataGridViewTextBoxColumn2")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

		[AccessedThroughProperty("PreviousPeriodDR")]
		private DataGridViewTextBoxColumn _PreviousPeriodDR;

		[AccessedThroughProperty("PreviousPeriodCR")]
		private DataGridViewTextBoxColumn _PreviousPeriodCR;

		[AccessedThroughProperty("PreviousPeriodTotal")]
		private DataGridViewTextBoxColumn _PreviousPeriodTotal;

		[AccessedThroughProperty("veryolddate")]
		private DateTimePicker _veryolddate;

		[AccessedThroughProperty("openingdate")]
		private DateTimePicker _openingdate;

		[AccessedThroughProperty("totalassetpreviousbal")]
		private Button _totalassetpreviousbal;

		[AccessedThroughProperty("Tempanswer2")]
		private TextBox _Tempanswer2;

		[AccessedThroughProperty("liabilitiestot2")]
		private Button _liabilitiestot2;

		[AccessedThroughProperty("totalcapital2")]
		private Button _totalcapital2;

		[AccessedThroughProperty("DefInOpeningBalance")]
		private TextBox _DefInOpeningBalance;

		[AccessedThroughProperty("defopbtn")]
		private Button _defopbtn;

		[AccessedThroughProperty("CarryChk")]
		private CheckBox _CarryChk;

		[AccessedThroughProperty("diffbaltxt")]
		private TextBox _diffbaltxt;

		[AccessedThroughProperty("GroupBox1")]
		private GroupBox _GroupBox1;

		[AccessedThroughProperty("ItemHeadTblBindingSource")]
		private BindingSource _ItemHeadTblBindingSource;

		[AccessedThroughProperty("ItemHeadTblTableAdapter")]
		private DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;

		[AccessedThroughProperty("ItemHeadTblDataGridView")]
		private DataGridView _ItemHeadTblDataGridView;

		[AccessedThroughProperty("ItemName")]
		private DataGridViewTextBoxColumn _ItemName;

		[AccessedThroughProperty("ItemCode")]
		private DataGridViewTextBoxColumn _ItemCode;

		[AccessedThroughProperty("ItemBarcode")]
		private DataGridViewTextBoxColumn _ItemBarcode;

		[AccessedThroughProperty("ItemAvailableQty")]
		private DataGridViewTextBoxColumn _ItemAvailableQty;

		[AccessedThroughProperty("DataGridViewTextBoxColumn35")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn35;

		[AccessedThroughProperty("DataGridViewTextBoxColumn36")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn36;

		[AccessedThroughProperty("DataGridViewTextBoxColumn37")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn37;

		[AccessedThroughProperty("DataGridViewTextBoxColumn38")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn38;

		[AccessedThroughProperty("ItemCategory")]
		private DataGridViewTextBoxColumn _ItemCategory;

		[AccessedThroughProperty("ItemManufacturer")]
		private DataGridViewTextBoxColumn _ItemManufacturer;

		[AccessedThroughProperty("ItemRack")]
		private DataGridViewTextBoxColumn _ItemRack;

		[AccessedThroughProperty("ItemStockValue")]
		private DataGridViewTextBoxColumn _ItemStockValue;

		[AccessedThroughProperty("ItemReOrderLevel")]
		private DataGridViewTextBoxColumn _ItemReOrderLevel;

		[AccessedThroughProperty("ReOrderCalc")]
		private DataGridViewTextBoxColumn _ReOrderCalc;

		[AccessedThroughProperty("StockIN")]
		private DataGridViewTextBoxColumn _StockIN;

		[AccessedThroughProperty("StockOUT")]
		private DataGridViewTextBoxColumn _StockOUT;

		[AccessedThroughProperty("ItemTAXClass")]
		private DataGridViewTextBoxColumn _ItemTAXClass;

		[AccessedThroughProperty("ItemMode")]
		private DataGridViewTextBoxColumn _ItemMode;

		[AccessedThroughProperty("openingout")]
		private Button _openingout;

		[AccessedThroughProperty("openingin")]
		private Button _openingin;

		[AccessedThroughProperty("openingstkbtn")]
		private Button _openingstkbtn;

		[AccessedThroughProperty("OldDate")]
		private DateTimePicker _OldDate;

		[AccessedThroughProperty("OpeningstkLastDate")]
		private DateTimePicker _OpeningstkLastDate;

		[AccessedThroughProperty("OpeningStk")]
		private TextBox _OpeningStk;

		[AccessedThroughProperty("ComboBox1")]
		private ComboBox _ComboBox1;

		[AccessedThroughProperty("RadioButton2")]
		private RadioButton _RadioButton2;

		[AccessedThroughProperty("RadioButton1")]
		private RadioButton _RadioButton1;

		[AccessedThroughProperty("PhysicalInventoryRegisterBindingSource")]
		private BindingSource _PhysicalInventoryRegisterBindingSource;

		[AccessedThroughProperty("PhysicalInventoryRegisterTableAdapter")]
		private DordaFenDBDataSetTableAdapters.PhysicalInventoryRegisterTableAdapter _PhysicalInventoryRegisterTableAdapter;

		[AccessedThroughProperty("OpeningStockAmountTextBox")]
		private TextBox _OpeningStockAmountTextBox;

		[AccessedThroughProperty("OpeningStock")]
		private TextBox _OpeningStock;

		[AccessedThroughProperty("CheckBox2")]
		private CheckBox _CheckBox2;

		[AccessedThroughProperty("TBId")]
		private DataGridViewTextBoxColumn _TBId;

		[AccessedThroughProperty("DataGridViewTextBoxColumn3")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

		[AccessedThroughProperty("DataGridViewTextBoxColumn13")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

		[AccessedThroughProperty("LedGroup")]
		private DataGridViewTextBoxColumn _LedGroup;

		[AccessedThroughProperty("PreviousPeriod")]
		private DataGridViewTextBoxColumn _PreviousPeriod;

		[AccessedThroughProperty("CurrentPeriod")]
		private DataGridViewTextBoxColumn _CurrentPeriod;

		[AccessedThroughProperty("DataGridViewTextBoxColumn14")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn14;

		[AccessedThroughProperty("DataGridViewTextBoxColumn15")]
		private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn15;

		[AccessedThroughProperty("AccLedgerName")]
		private DataGridViewTextBoxColumn _AccLedgerName;

		[AccessedThroughProperty("openingprevious")]
		private Button _openingprevious;

		private System.Data.SqlClient.SqlConnection con250;

		private System.Data.SqlClient.SqlCommand cmd250;

		private System.Data.SqlClient.SqlConnection con251;

		private System.Data.SqlClient.SqlCommand cmd251;

		private System.Data.SqlClient.SqlConnection con252;

		private System.Data.SqlClient.SqlCommand cmd252;

		private System.Data.SqlClient.SqlConnection con253;

		private System.Data.SqlClient.SqlCommand cmd253;

		private System.Data.SqlClient.SqlConnection con254;

		private System.Data.SqlClient.SqlCommand cmd254;

		private System.Data.SqlClient.SqlConnection con260;

		private System.Data.SqlClient.SqlCommand cmd260;

		private System.Data.SqlClient.SqlConnection con261;

		private System.Data.SqlClient.SqlCommand cmd261;

		private System.Data.SqlClient.SqlConnection con262;

		private System.Data.SqlClient.SqlCommand cmd262;

		private System.Data.SqlClient.SqlConnection con;

		private System.Data.SqlClient.SqlCommand cmd;

		private System.Data.SqlClient.SqlConnection con2;

		private System.Data.SqlClient.SqlCommand cmd2;

		private System.Data.SqlClient.SqlConnection con21;

		private System.Data.SqlClient.SqlCommand cmd21;
	}
}
