using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class ImportingFrm : System.Windows.Forms.Form
	{
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.Windows.Forms.Label PrefixLabel;
			System.Windows.Forms.Label SuffixLabel;
			System.Windows.Forms.Label MSStkLocationLabel;
			System.Windows.Forms.Label ItemCodeLabel;
			System.Windows.Forms.Label ItemCostRateLabel;
			System.Windows.Forms.Label ConvItemCodeLabel;
			System.Windows.Forms.Label ConvMainUnitLabel;
			System.Windows.Forms.Label ConvCostPriceLabel;
			System.Windows.Forms.Label ItemLastCostLabel;
			System.Windows.Forms.Label ItemAverageCostLabel;
			System.Windows.Forms.Label ItemLandingCostLabel;
			System.Windows.Forms.Label ConvLastCostLabel;
			System.Windows.Forms.Label ConvAverageCostLabel;
			System.Windows.Forms.Label ConvLandingCostLabel;
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(ImportingFrm));
			this.TransactionsTBLDataGridView1 = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn111 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn112 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn113 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn115 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn116 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn119 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn120 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn121 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn122 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn124 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn125 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn126 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn127 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn128 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn129 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn130 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn131 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn132 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn133 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn134 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn135 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn136 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn137 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn138 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn139 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn140 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn141 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn142 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn143 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn144 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn145 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn146 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn147 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn148 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn149 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn150 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn151 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn152 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn153 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn154 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn155 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn156 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn157 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn158 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn159 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn160 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn161 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn162 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn163 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn164 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn165 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn166 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn167 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn168 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn169 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn170 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn171 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn172 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn173 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn174 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn176 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn177 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn178 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.MBatchPackingDt = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MItemDescription = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImportingReference = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MPartyItemReference = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MWarranty = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MCountryOfOrigin = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MCustomize1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MCustomize2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MCustomize3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImportVoucher = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImportVoucherNo = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImportVoucherReference = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImportVoucherDate = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MStkLocation = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MProjectRef = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MArea = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MTotalCost = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MTAXCatShortNo = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MRateExtraAddDivided = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MTotalLandingCost = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MLandingCostPerUnit = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MPartyState = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MPartyStateCode = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MGSTTransactonType = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MGSTBusinessType = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvCurrencyNM = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvCurrencyRate = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvItemRate = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvPriceTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvDiscTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvNetPrice = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvTaxTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MConvNetTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MUpdRetaiPricePer = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MUpdRetaiPriceAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MUpdWholesalePricePer = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MUpdWholesalePriceAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MUpdMRPPer = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MUpdMRPAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSection = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MServiceReminder = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MServiceRemindDays = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MServiceDueDate = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MDueTittle = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MNonTaxableValue = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MOrderType = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSOrderRef = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MProfitPer = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MFreeQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MFreeAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MFreePandL = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MCountedQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MNetCosting = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MCoxtPlusTax = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MOrderID = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MPrint = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MKOTPass = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MRebatePer = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MRebateAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MRebateSupplier = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MLastCost = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MLastCostTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MAverageCost = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MAverageCostTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MlandingCost = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MlandingCostTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImageURL = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MImage = new System.Windows.Forms.DataGridViewImageColumn();
			this.TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.DordaFenDBDataSet = new DordaFenDBDataSet();
			this.TransactionSingleTBLDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn118 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSVoucherName = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn114 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn117 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn123 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSProcessStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSStkLocation = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSTotalQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSNetTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSConvCurrencyNM = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSConvCurrencyRate = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRef10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRoudSymbol = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSRoud = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.MSNarration = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.TransactionSingleTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.ProcessBtn = new System.Windows.Forms.Button();
			this.Label45 = new System.Windows.Forms.Label();
			this.Button2 = new System.Windows.Forms.Button();
			this.TransactionSingleTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
			this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
			this.BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
			this.BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
			this.BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
			this.BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
			this.BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
			this.TransactionSingleTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
			this.Panel2 = new System.Windows.Forms.Panel();
			this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
			this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
			this.QtyDisplay = new System.Windows.Forms.Button();
			this.ChkCount = new System.Windows.Forms.Button();
			this.PrefixTextBox = new System.Windows.Forms.TextBox();
			this.VoucherSettingTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.SuffixTextBox = new System.Windows.Forms.TextBox();
			this.MSStkLocationTextBox = new System.Windows.Forms.TextBox();
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip = new System.Windows.Forms.ToolStrip();
			this.MSVoucherTypeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
			this.MSVoucherTypeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
			this.MSParytToolStripLabel = new System.Windows.Forms.ToolStripLabel();
			this.MSParytToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
			this.MSBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
			this.MSBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
			this.MSProcessStatusToolStripLabel = new System.Windows.Forms.ToolStripLabel();
			this.MSProcessStatusToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton = new System.Windows.Forms.ToolStripButton();
			this.RadioButton1 = new System.Windows.Forms.RadioButton();
			this.RadioButton2 = new System.Windows.Forms.RadioButton();
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip = new System.Windows.Forms.ToolStrip();
			this.MSVoucherTypeToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
			this.MSVoucherTypeToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
			this.MSParytToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
			this.MSParytToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
			this.MSBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
			this.MSBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
			this.FillByMSVoucherTypeMSParytMSBranchToolStripButton = new System.Windows.Forms.ToolStripButton();
			this.RadioButton3 = new System.Windows.Forms.RadioButton();
			this.StatusTxt = new System.Windows.Forms.TextBox();
			this.importcountlbl = new System.Windows.Forms.Label();
			this.nonimportcountlbl = new System.Windows.Forms.Label();
			this.FillByMVoucherNameMPartyMBranchToolStrip = new System.Windows.Forms.ToolStrip();
			this.MVoucherNameToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
			this.MVoucherNameToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
			this.MPartyToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
			this.MPartyToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
			this.MBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
			this.MBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
			this.FillByMVoucherNameMPartyMBranchToolStripButton = new System.Windows.Forms.ToolStripButton();
			this.TransactionSingleTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
			this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
			this.TransactionsTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
			this.VoucherSettingTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
			this.RadioButton4 = new System.Windows.Forms.RadioButton();
			this.GroupBox1 = new System.Windows.Forms.GroupBox();
			this.SelectAllBtn = new System.Windows.Forms.Button();
			this.CheckBox1 = new System.Windows.Forms.CheckBox();
			this.ImportAgainBtn = new System.Windows.Forms.Button();
			this.DontCloseChk = new System.Windows.Forms.CheckBox();
			PrefixLabel = new System.Windows.Forms.Label();
			SuffixLabel = new System.Windows.Forms.Label();
			MSStkLocationLabel = new System.Windows.Forms.Label();
			this.ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.ItemHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
			this.ItemCodeTextBox = new System.Windows.Forms.TextBox();
			ItemCodeLabel = new System.Windows.Forms.Label();
			ItemCostRateLabel = new System.Windows.Forms.Label();
			this.ItemCostRateTextBox = new System.Windows.Forms.TextBox();
			ConvItemCodeLabel = new System.Windows.Forms.Label();
			ConvMainUnitLabel = new System.Windows.Forms.Label();
			ConvCostPriceLabel = new System.Windows.Forms.Label();
			this.ComboBox1 = new System.Windows.Forms.ComboBox();
			this.searchbtn = new System.Windows.Forms.Button();
			this.Label1 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.UnitConvertionHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.UnitConvertionHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter();
			this.ConvItemCodeTextBox = new System.Windows.Forms.TextBox();
			this.ConvMainUnitTextBox = new System.Windows.Forms.TextBox();
			this.ConvCostPriceTextBox = new System.Windows.Forms.TextBox();
			this.StkBlkTxt = new System.Windows.Forms.TextBox();
			this.ItemLastCostTextBox = new System.Windows.Forms.TextBox();
			ItemLastCostLabel = new System.Windows.Forms.Label();
			this.ItemAverageCostTextBox = new System.Windows.Forms.TextBox();
			ItemAverageCostLabel = new System.Windows.Forms.Label();
			this.ItemLandingCostTextBox = new System.Windows.Forms.TextBox();
			ItemLandingCostLabel = new System.Windows.Forms.Label();
			this.ConvLastCostTextBox = new System.Windows.Forms.TextBox();
			ConvLastCostLabel = new System.Windows.Forms.Label();
			this.ConvAverageCostTextBox = new System.Windows.Forms.TextBox();
			ConvAverageCostLabel = new System.Windows.Forms.Label();
			this.ConvLandingCostTextBox = new System.Windows.Forms.TextBox();
			ConvLandingCostLabel = new System.Windows.Forms.Label();
			((System.ComponentModel.ISupportInitialize)this.TransactionsTBLDataGridView1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLBindingNavigator).BeginInit();
			this.TransactionSingleTBLBindingNavigator.SuspendLayout();
			this.Panel2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.VoucherSettingTBLBindingSource).BeginInit();
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.SuspendLayout();
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.SuspendLayout();
			this.FillByMVoucherNameMPartyMBranchToolStrip.SuspendLayout();
			this.GroupBox1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.ItemHeadTblBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.UnitConvertionHeadBindingSource).BeginInit();
			this.SuspendLayout();
			// 
			// TransactionsTBLDataGridView1
			// 
			this.TransactionsTBLDataGridView1.AllowUserToAddRows = false;
			this.TransactionsTBLDataGridView1.AllowUserToDeleteRows = false;
			this.TransactionsTBLDataGridView1.AutoGenerateColumns = false;
			this.TransactionsTBLDataGridView1.BackgroundColor = System.Drawing.Color.White;
			this.TransactionsTBLDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TransactionsTBLDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
			this.TransactionsTBLDataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
			var withBlock = this.TransactionsTBLDataGridView1.ColumnHeadersDefaultCellStyle;
			withBlock.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			withBlock.BackColor = System.Drawing.Color.White;
			withBlock.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			withBlock.ForeColor = System.Drawing.SystemColors.WindowText;
			withBlock.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			withBlock.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			withBlock.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
			this.TransactionsTBLDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.TransactionsTBLDataGridView1.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
				this.DataGridViewTextBoxColumn111,
				this.DataGridViewTextBoxColumn112,
				this.DataGridViewTextBoxColumn113,
				this.DataGridViewTextBoxColumn115,
				this.DataGridViewTextBoxColumn116,
				this.DataGridViewTextBoxColumn119,
				this.DataGridViewTextBoxColumn120,
				this.DataGridViewTextBoxColumn121,
				this.DataGridViewTextBoxColumn122,
				this.DataGridViewTextBoxColumn124,
				this.DataGridViewTextBoxColumn125,
				this.DataGridViewTextBoxColumn126,
				this.DataGridViewTextBoxColumn127,
				this.DataGridViewTextBoxColumn128,
				this.DataGridViewTextBoxColumn129,
				this.DataGridViewTextBoxColumn130,
				this.DataGridViewTextBoxColumn131,
				this.DataGridViewTextBoxColumn132,
				this.DataGridViewTextBoxColumn133,
				this.DataGridViewTextBoxColumn134,
				this.DataGridViewTextBoxColumn135,
				this.DataGridViewTextBoxColumn136,
				this.DataGridViewTextBoxColumn137,
				this.DataGridViewTextBoxColumn138,
				this.DataGridViewTextBoxColumn139,
				this.DataGridViewTextBoxColumn140,
				this.DataGridViewTextBoxColumn141,
				this.DataGridViewTextBoxColumn142,
				this.DataGridViewTextBoxColumn143,
				this.DataGridViewTextBoxColumn144,
				this.DataGridViewTextBoxColumn145,
				this.DataGridViewTextBoxColumn146,
				this.DataGridViewTextBoxColumn147,
				this.DataGridViewTextBoxColumn148,
				this.DataGridViewTextBoxColumn149,
				this.DataGridViewTextBoxColumn150,
				this.DataGridViewTextBoxColumn151,
				this.DataGridViewTextBoxColumn152,
				this.DataGridViewTextBoxColumn153,
				this.DataGridViewTextBoxColumn154,
				this.DataGridViewTextBoxColumn155,
				this.DataGridViewTextBoxColumn156,
				this.DataGridViewTextBoxColumn157,
				this.DataGridViewTextBoxColumn158,
				this.DataGridViewTextBoxColumn159,
				this.DataGridViewTextBoxColumn160,
				this.DataGridViewTextBoxColumn161,
				this.DataGridViewTextBoxColumn162,
				this.DataGridViewTextBoxColumn163,
				this.DataGridViewTextBoxColumn164,
				this.DataGridViewTextBoxColumn165,
				this.DataGridViewTextBoxColumn166,
				this.DataGridViewTextBoxColumn167,
				this.DataGridViewTextBoxColumn168,
				this.DataGridViewTextBoxColumn169,
				this.DataGridViewTextBoxColumn170,
				this.DataGridViewTextBoxColumn171,
				this.DataGridViewTextBoxColumn172,
				this.DataGridViewTextBoxColumn173,
				this.DataGridViewTextBoxColumn174,
				this.DataGridViewTextBoxColumn176,
				this.DataGridViewTextBoxColumn177,
				this.DataGridViewTextBoxColumn178,
				this.MBatchPackingDt,
				this.MItemDescription,
				this.MImportingReference,
				this.MPartyItemReference,
				this.MWarranty,
				this.MCountryOfOrigin,
				this.MCustomize1,
				this.MCustomize2,
				this.MCustomize3,
				this.MImportVoucher,
				this.MImportVoucherNo,
				this.MImportVoucherReference,
				this.MImportVoucherDate,
				this.MStkLocation,
				this.MProjectRef,
				this.MArea,
				this.MTotalCost,
				this.MTAXCatShortNo,
				this.MRateExtraAddDivided,
				this.MTotalLandingCost,
				this.MLandingCostPerUnit,
				this.MPartyState,
				this.MPartyStateCode,
				this.MGSTTransactonType,
				this.MGSTBusinessType,
				this.MConvCurrencyNM,
				this.MConvCurrencyRate,
				this.MConvItemRate,
				this.MConvPriceTotal,
				this.MConvDiscTotal,
				this.MConvNetPrice,
				this.MConvTaxTotal,
				this.MConvNetTotal,
				this.MUpdRetaiPricePer,
				this.MUpdRetaiPriceAmt,
				this.MUpdWholesalePricePer,
				this.MUpdWholesalePriceAmt,
				this.MUpdMRPPer,
				this.MUpdMRPAmt,
				this.MSection,
				this.MServiceReminder,
				this.MServiceRemindDays,
				this.MServiceDueDate,
				this.MDueTittle,
				this.MNonTaxableValue,
				this.MOrderType,
				this.MSOrderRef,
				this.MProfitPer,
				this.MFreeQty,
				this.MFreeAmt,
				this.MFreePandL,
				this.MCountedQty,
				this.MNetCosting,
				this.MCoxtPlusTax,
				this.MOrderID,
				this.MPrint,
				this.MKOTPass,
				this.MRebatePer,
				this.MRebateAmt,
				this.MRebateSupplier,
				this.MLastCost,
				this.MLastCostTotal,
				this.MAverageCost,
				this.MAverageCostTotal,
				this.MlandingCost,
				this.MlandingCostTotal,
				this.MImageURL,
				this.MImage
			});
			this.TransactionsTBLDataGridView1.DataSource = this.TransactionsTBLBindingSource;
			var withBlock1 = this.TransactionsTBLDataGridView1.DefaultCellStyle;
			withBlock1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			withBlock1.BackColor = System.Drawing.SystemColors.Control;
			withBlock1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			withBlock1.ForeColor = System.Drawing.SystemColors.ControlText;
			withBlock1.SelectionBackColor = System.Drawing.Color.Turquoise;
			withBlock1.SelectionForeColor = System.Drawing.Color.Black;
			withBlock1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.TransactionsTBLDataGridView1.Location = new System.Drawing.Point(409, 56);
			this.TransactionsTBLDataGridView1.Name = "TransactionsTBLDataGridView1";
			this.TransactionsTBLDataGridView1.RowHeadersVisible = false;
			this.TransactionsTBLDataGridView1.RowHeadersWidth = 51;
			this.TransactionsTBLDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.TransactionsTBLDataGridView1.Size = new System.Drawing.Size(616, 448);
			this.TransactionsTBLDataGridView1.TabIndex = 376;
			this.TransactionsTBLDataGridView1.Visible = false;
			// 
			// DataGridViewTextBoxColumn111
			// 
			this.DataGridViewTextBoxColumn111.DataPropertyName = "MID";
			this.DataGridViewTextBoxColumn111.HeaderText = "ID";
			this.DataGridViewTextBoxColumn111.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
			this.DataGridViewTextBoxColumn111.ReadOnly = true;
			this.DataGridViewTextBoxColumn111.Visible = false;
			this.DataGridViewTextBoxColumn111.Width = 6;
			// 
			// DataGridViewTextBoxColumn112
			// 
			this.DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName";
			this.DataGridViewTextBoxColumn112.HeaderText = "Voucher";
			this.DataGridViewTextBoxColumn112.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
			this.DataGridViewTextBoxColumn112.Visible = false;
			this.DataGridViewTextBoxColumn112.Width = 125;
			// 
			// DataGridViewTextBoxColumn113
			// 
			this.DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType";
			this.DataGridViewTextBoxColumn113.HeaderText = "MVoucherType";
			this.DataGridViewTextBoxColumn113.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
			this.DataGridViewTextBoxColumn113.Visible = false;
			this.DataGridViewTextBoxColumn113.Width = 125;
			// 
			// DataGridViewTextBoxColumn115
			// 
			this.DataGridViewTextBoxColumn115.DataPropertyName = "MInvNo";
			this.DataGridViewTextBoxColumn115.HeaderText = "Invoice";
			this.DataGridViewTextBoxColumn115.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
			this.DataGridViewTextBoxColumn115.Visible = false;
			this.DataGridViewTextBoxColumn115.Width = 125;
			// 
			// DataGridViewTextBoxColumn116
			// 
			this.DataGridViewTextBoxColumn116.DataPropertyName = "MParty";
			this.DataGridViewTextBoxColumn116.HeaderText = "MParty";
			this.DataGridViewTextBoxColumn116.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
			this.DataGridViewTextBoxColumn116.Visible = false;
			this.DataGridViewTextBoxColumn116.Width = 125;
			// 
			// DataGridViewTextBoxColumn119
			// 
			this.DataGridViewTextBoxColumn119.DataPropertyName = "MTaxNo";
			this.DataGridViewTextBoxColumn119.HeaderText = "MTaxNo";
			this.DataGridViewTextBoxColumn119.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
			this.DataGridViewTextBoxColumn119.Visible = false;
			this.DataGridViewTextBoxColumn119.Width = 125;
			// 
			// DataGridViewTextBoxColumn120
			// 
			this.DataGridViewTextBoxColumn120.DataPropertyName = "MReference";
			this.DataGridViewTextBoxColumn120.HeaderText = "Reference";
			this.DataGridViewTextBoxColumn120.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
			this.DataGridViewTextBoxColumn120.Visible = false;
			this.DataGridViewTextBoxColumn120.Width = 125;
			// 
			// DataGridViewTextBoxColumn121
			// 
			this.DataGridViewTextBoxColumn121.DataPropertyName = "MDate";
			this.DataGridViewTextBoxColumn121.HeaderText = "MDate";
			this.DataGridViewTextBoxColumn121.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121";
			this.DataGridViewTextBoxColumn121.Visible = false;
			this.DataGridViewTextBoxColumn121.Width = 125;
			// 
			// DataGridViewTextBoxColumn122
			// 
			this.DataGridViewTextBoxColumn122.DataPropertyName = "MTime";
			this.DataGridViewTextBoxColumn122.HeaderText = "MTime";
			this.DataGridViewTextBoxColumn122.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122";
			this.DataGridViewTextBoxColumn122.Visible = false;
			this.DataGridViewTextBoxColumn122.Width = 125;
			// 
			// DataGridViewTextBoxColumn124
			// 
			this.DataGridViewTextBoxColumn124.DataPropertyName = "MPriceList";
			this.DataGridViewTextBoxColumn124.HeaderText = "MPriceList";
			this.DataGridViewTextBoxColumn124.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124";
			this.DataGridViewTextBoxColumn124.Visible = false;
			this.DataGridViewTextBoxColumn124.Width = 125;
			// 
			// DataGridViewTextBoxColumn125
			// 
			this.DataGridViewTextBoxColumn125.DataPropertyName = "MEmployee";
			this.DataGridViewTextBoxColumn125.HeaderText = "MEmployee";
			this.DataGridViewTextBoxColumn125.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125";
			this.DataGridViewTextBoxColumn125.Visible = false;
			this.DataGridViewTextBoxColumn125.Width = 125;
			// 
			// DataGridViewTextBoxColumn126
			// 
			this.DataGridViewTextBoxColumn126.DataPropertyName = "MMop";
			this.DataGridViewTextBoxColumn126.HeaderText = "MMop";
			this.DataGridViewTextBoxColumn126.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126";
			this.DataGridViewTextBoxColumn126.Visible = false;
			this.DataGridViewTextBoxColumn126.Width = 125;
			// 
			// DataGridViewTextBoxColumn127
			// 
			this.DataGridViewTextBoxColumn127.DataPropertyName = "MUser";
			this.DataGridViewTextBoxColumn127.HeaderText = "MUser";
			this.DataGridViewTextBoxColumn127.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127";
			this.DataGridViewTextBoxColumn127.Visible = false;
			this.DataGridViewTextBoxColumn127.Width = 125;
			// 
			// DataGridViewTextBoxColumn128
			// 
			this.DataGridViewTextBoxColumn128.DataPropertyName = "MBranch";
			this.DataGridViewTextBoxColumn128.HeaderText = "MBranch";
			this.DataGridViewTextBoxColumn128.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128";
			this.DataGridViewTextBoxColumn128.Visible = false;
			this.DataGridViewTextBoxColumn128.Width = 125;
			// 
			// DataGridViewTextBoxColumn129
			// 
			this.DataGridViewTextBoxColumn129.DataPropertyName = "MSlNo";
			this.DataGridViewTextBoxColumn129.HeaderText = "MSlNo";
			this.DataGridViewTextBoxColumn129.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129";
			this.DataGridViewTextBoxColumn129.Visible = false;
			this.DataGridViewTextBoxColumn129.Width = 125;
			// 
			// DataGridViewTextBoxColumn130
			// 
			this.DataGridViewTextBoxColumn130.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
			this.DataGridViewTextBoxColumn130.DataPropertyName = "MItemName";
			this.DataGridViewTextBoxColumn130.HeaderText = "ItemName";
			this.DataGridViewTextBoxColumn130.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130";
			this.DataGridViewTextBoxColumn130.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn131
			// 
			this.DataGridViewTextBoxColumn131.DataPropertyName = "MItemNameOthLang";
			this.DataGridViewTextBoxColumn131.HeaderText = "MItemNameOthLang";
			this.DataGridViewTextBoxColumn131.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131";
			this.DataGridViewTextBoxColumn131.Visible = false;
			this.DataGridViewTextBoxColumn131.Width = 125;
			// 
			// DataGridViewTextBoxColumn132
			// 
			this.DataGridViewTextBoxColumn132.DataPropertyName = "MItemCode";
			this.DataGridViewTextBoxColumn132.HeaderText = "ItemCode";
			this.DataGridViewTextBoxColumn132.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132";
			this.DataGridViewTextBoxColumn132.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn133
			// 
			this.DataGridViewTextBoxColumn133.DataPropertyName = "MBarcode";
			this.DataGridViewTextBoxColumn133.HeaderText = "MBarcode";
			this.DataGridViewTextBoxColumn133.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133";
			this.DataGridViewTextBoxColumn133.Visible = false;
			this.DataGridViewTextBoxColumn133.Width = 125;
			// 
			// DataGridViewTextBoxColumn134
			// 
			this.DataGridViewTextBoxColumn134.DataPropertyName = "MModeOfItem";
			this.DataGridViewTextBoxColumn134.HeaderText = "MModeOfItem";
			this.DataGridViewTextBoxColumn134.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134";
			this.DataGridViewTextBoxColumn134.Visible = false;
			this.DataGridViewTextBoxColumn134.Width = 125;
			// 
			// DataGridViewTextBoxColumn135
			// 
			this.DataGridViewTextBoxColumn135.DataPropertyName = "MUnit";
			this.DataGridViewTextBoxColumn135.HeaderText = "Unit";
			this.DataGridViewTextBoxColumn135.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135";
			this.DataGridViewTextBoxColumn135.ReadOnly = true;
			this.DataGridViewTextBoxColumn135.Visible = false;
			this.DataGridViewTextBoxColumn135.Width = 80;
			// 
			// DataGridViewTextBoxColumn136
			// 
			this.DataGridViewTextBoxColumn136.DataPropertyName = "MCategory";
			this.DataGridViewTextBoxColumn136.HeaderText = "MCategory";
			this.DataGridViewTextBoxColumn136.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136";
			this.DataGridViewTextBoxColumn136.Visible = false;
			this.DataGridViewTextBoxColumn136.Width = 125;
			// 
			// DataGridViewTextBoxColumn137
			// 
			this.DataGridViewTextBoxColumn137.DataPropertyName = "MManufacturer";
			this.DataGridViewTextBoxColumn137.HeaderText = "MManufacturer";
			this.DataGridViewTextBoxColumn137.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137";
			this.DataGridViewTextBoxColumn137.Visible = false;
			this.DataGridViewTextBoxColumn137.Width = 125;
			// 
			// DataGridViewTextBoxColumn138
			// 
			this.DataGridViewTextBoxColumn138.DataPropertyName = "MRack";
			this.DataGridViewTextBoxColumn138.HeaderText = "MRack";
			this.DataGridViewTextBoxColumn138.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138";
			this.DataGridViewTextBoxColumn138.Visible = false;
			this.DataGridViewTextBoxColumn138.Width = 125;
			// 
			// DataGridViewTextBoxColumn139
			// 
			this.DataGridViewTextBoxColumn139.DataPropertyName = "MBatchCode";
			this.DataGridViewTextBoxColumn139.HeaderText = "MBatchCode";
			this.DataGridViewTextBoxColumn139.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139";
			this.DataGridViewTextBoxColumn139.Visible = false;
			this.DataGridViewTextBoxColumn139.Width = 125;
			// 
			// DataGridViewTextBoxColumn140
			// 
			this.DataGridViewTextBoxColumn140.DataPropertyName = "MBatchExpiry";
			this.DataGridViewTextBoxColumn140.HeaderText = "MBatchExpiry";
			this.DataGridViewTextBoxColumn140.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140";
			this.DataGridViewTextBoxColumn140.Visible = false;
			this.DataGridViewTextBoxColumn140.Width = 125;
			// 
			// DataGridViewTextBoxColumn141
			// 
			this.DataGridViewTextBoxColumn141.DataPropertyName = "MTaxClass";
			this.DataGridViewTextBoxColumn141.HeaderText = "MTaxClass";
			this.DataGridViewTextBoxColumn141.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141";
			this.DataGridViewTextBoxColumn141.Visible = false;
			this.DataGridViewTextBoxColumn141.Width = 125;
			// 
			// DataGridViewTextBoxColumn142
			// 
			this.DataGridViewTextBoxColumn142.DataPropertyName = "MTaxPer";
			this.DataGridViewTextBoxColumn142.HeaderText = "MTaxPer";
			this.DataGridViewTextBoxColumn142.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
			this.DataGridViewTextBoxColumn142.Visible = false;
			this.DataGridViewTextBoxColumn142.Width = 125;
			// 
			// DataGridViewTextBoxColumn143
			// 
			this.DataGridViewTextBoxColumn143.DataPropertyName = "MQty";
			this.DataGridViewTextBoxColumn143.HeaderText = "Qty";
			this.DataGridViewTextBoxColumn143.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
			this.DataGridViewTextBoxColumn143.ReadOnly = true;
			this.DataGridViewTextBoxColumn143.Width = 60;
			// 
			// DataGridViewTextBoxColumn144
			// 
			this.DataGridViewTextBoxColumn144.DataPropertyName = "MQtyIN";
			this.DataGridViewTextBoxColumn144.HeaderText = "MQtyIN";
			this.DataGridViewTextBoxColumn144.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
			this.DataGridViewTextBoxColumn144.Visible = false;
			this.DataGridViewTextBoxColumn144.Width = 125;
			// 
			// DataGridViewTextBoxColumn145
			// 
			this.DataGridViewTextBoxColumn145.DataPropertyName = "MQtyOUT";
			this.DataGridViewTextBoxColumn145.HeaderText = "MQtyOUT";
			this.DataGridViewTextBoxColumn145.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
			this.DataGridViewTextBoxColumn145.Visible = false;
			this.DataGridViewTextBoxColumn145.Width = 125;
			// 
			// DataGridViewTextBoxColumn146
			// 
			this.DataGridViewTextBoxColumn146.DataPropertyName = "MRate";
			this.DataGridViewTextBoxColumn146.HeaderText = "Rate";
			this.DataGridViewTextBoxColumn146.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
			this.DataGridViewTextBoxColumn146.ReadOnly = true;
			this.DataGridViewTextBoxColumn146.Width = 80;
			// 
			// DataGridViewTextBoxColumn147
			// 
			this.DataGridViewTextBoxColumn147.DataPropertyName = "MDiscountPercPerItem";
			this.DataGridViewTextBoxColumn147.HeaderText = "MDiscountPercPerItem";
			this.DataGridViewTextBoxColumn147.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
			this.DataGridViewTextBoxColumn147.Visible = false;
			this.DataGridViewTextBoxColumn147.Width = 125;
			// 
			// DataGridViewTextBoxColumn148
			// 
			this.DataGridViewTextBoxColumn148.DataPropertyName = "MDiscAmtPerItem";
			this.DataGridViewTextBoxColumn148.HeaderText = "DiscAmtPerItem";
			this.DataGridViewTextBoxColumn148.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
			this.DataGridViewTextBoxColumn148.Visible = false;
			this.DataGridViewTextBoxColumn148.Width = 125;
			// 
			// DataGridViewTextBoxColumn149
			// 
			this.DataGridViewTextBoxColumn149.DataPropertyName = "MTaxableRatePerItem";
			this.DataGridViewTextBoxColumn149.HeaderText = "MTaxableRatePerItem";
			this.DataGridViewTextBoxColumn149.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
			this.DataGridViewTextBoxColumn149.Visible = false;
			this.DataGridViewTextBoxColumn149.Width = 125;
			// 
			// DataGridViewTextBoxColumn150
			// 
			this.DataGridViewTextBoxColumn150.DataPropertyName = "MTaxRatePerItem";
			this.DataGridViewTextBoxColumn150.HeaderText = "MTaxRatePerItem";
			this.DataGridViewTextBoxColumn150.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
			this.DataGridViewTextBoxColumn150.Visible = false;
			this.DataGridViewTextBoxColumn150.Width = 125;
			// 
			// DataGridViewTextBoxColumn151
			// 
			this.DataGridViewTextBoxColumn151.DataPropertyName = "MTaxableRateWithTax";
			this.DataGridViewTextBoxColumn151.HeaderText = "MTaxableRateWithTax";
			this.DataGridViewTextBoxColumn151.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151";
			this.DataGridViewTextBoxColumn151.Visible = false;
			this.DataGridViewTextBoxColumn151.Width = 125;
			// 
			// DataGridViewTextBoxColumn152
			// 
			this.DataGridViewTextBoxColumn152.DataPropertyName = "MSgstPer";
			this.DataGridViewTextBoxColumn152.HeaderText = "MSgstPer";
			this.DataGridViewTextBoxColumn152.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152";
			this.DataGridViewTextBoxColumn152.Visible = false;
			this.DataGridViewTextBoxColumn152.Width = 125;
			// 
			// DataGridViewTextBoxColumn153
			// 
			this.DataGridViewTextBoxColumn153.DataPropertyName = "MSgstAmtTotal";
			this.DataGridViewTextBoxColumn153.HeaderText = "MSgstAmtTotal";
			this.DataGridViewTextBoxColumn153.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153";
			this.DataGridViewTextBoxColumn153.Visible = false;
			this.DataGridViewTextBoxColumn153.Width = 125;
			// 
			// DataGridViewTextBoxColumn154
			// 
			this.DataGridViewTextBoxColumn154.DataPropertyName = "MCgstPer";
			this.DataGridViewTextBoxColumn154.HeaderText = "MCgstPer";
			this.DataGridViewTextBoxColumn154.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154";
			this.DataGridViewTextBoxColumn154.Visible = false;
			this.DataGridViewTextBoxColumn154.Width = 125;
			// 
			// DataGridViewTextBoxColumn155
			// 
			this.DataGridViewTextBoxColumn155.DataPropertyName = "MCgstAmtTotal";
			this.DataGridViewTextBoxColumn155.HeaderText = "MCgstAmtTotal";
			this.DataGridViewTextBoxColumn155.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155";
			this.DataGridViewTextBoxColumn155.Visible = false;
			this.DataGridViewTextBoxColumn155.Width = 125;
			// 
			// DataGridViewTextBoxColumn156
			// 
			this.DataGridViewTextBoxColumn156.DataPropertyName = "MIGstPer";
			this.DataGridViewTextBoxColumn156.HeaderText = "MIGstPer";
			this.DataGridViewTextBoxColumn156.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
			this.DataGridViewTextBoxColumn156.Visible = false;
			this.DataGridViewTextBoxColumn156.Width = 125;
			// 
			// DataGridViewTextBoxColumn157
			// 
			this.DataGridViewTextBoxColumn157.DataPropertyName = "MIgstAmtTotal";
			this.DataGridViewTextBoxColumn157.HeaderText = "MIgstAmtTotal";
			this.DataGridViewTextBoxColumn157.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
			this.DataGridViewTextBoxColumn157.Visible = false;
			this.DataGridViewTextBoxColumn157.Width = 125;
			// 
			// DataGridViewTextBoxColumn158
			// 
			this.DataGridViewTextBoxColumn158.DataPropertyName = "MCessPer";
			this.DataGridViewTextBoxColumn158.HeaderText = "MCessPer";
			this.DataGridViewTextBoxColumn158.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158";
			this.DataGridViewTextBoxColumn158.Visible = false;
			this.DataGridViewTextBoxColumn158.Width = 125;
			// 
			// DataGridViewTextBoxColumn159
			// 
			this.DataGridViewTextBoxColumn159.DataPropertyName = "MCessAmtTotal";
			this.DataGridViewTextBoxColumn159.HeaderText = "MCessAmtTotal";
			this.DataGridViewTextBoxColumn159.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159";
			this.DataGridViewTextBoxColumn159.Visible = false;
			this.DataGridViewTextBoxColumn159.Width = 125;
			// 
			// DataGridViewTextBoxColumn160
			// 
			this.DataGridViewTextBoxColumn160.DataPropertyName = "MGrandTotal";
			this.DataGridViewTextBoxColumn160.HeaderText = "MGrandTotal";
			this.DataGridViewTextBoxColumn160.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160";
			this.DataGridViewTextBoxColumn160.Visible = false;
			this.DataGridViewTextBoxColumn160.Width = 125;
			// 
			// DataGridViewTextBoxColumn161
			// 
			this.DataGridViewTextBoxColumn161.DataPropertyName = "MDiscountTotal";
			this.DataGridViewTextBoxColumn161.HeaderText = "MDiscountTotal";
			this.DataGridViewTextBoxColumn161.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161";
			this.DataGridViewTextBoxColumn161.Visible = false;
			this.DataGridViewTextBoxColumn161.Width = 125;
			// 
			// DataGridViewTextBoxColumn162
			// 
			this.DataGridViewTextBoxColumn162.DataPropertyName = "MTaxableTotal";
			this.DataGridViewTextBoxColumn162.HeaderText = "MTaxableTotal";
			this.DataGridViewTextBoxColumn162.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162";
			this.DataGridViewTextBoxColumn162.Visible = false;
			this.DataGridViewTextBoxColumn162.Width = 125;
			// 
			// DataGridViewTextBoxColumn163
			// 
			this.DataGridViewTextBoxColumn163.DataPropertyName = "MTaxTotal";
			this.DataGridViewTextBoxColumn163.HeaderText = "MTaxTotal";
			this.DataGridViewTextBoxColumn163.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163";
			this.DataGridViewTextBoxColumn163.Visible = false;
			this.DataGridViewTextBoxColumn163.Width = 125;
			// 
			// DataGridViewTextBoxColumn164
			// 
			this.DataGridViewTextBoxColumn164.DataPropertyName = "MNetTotal";
			this.DataGridViewTextBoxColumn164.HeaderText = "NetTotal";
			this.DataGridViewTextBoxColumn164.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164";
			this.DataGridViewTextBoxColumn164.ReadOnly = true;
			this.DataGridViewTextBoxColumn164.Width = 80;
			// 
			// DataGridViewTextBoxColumn165
			// 
			this.DataGridViewTextBoxColumn165.DataPropertyName = "MCostRate";
			this.DataGridViewTextBoxColumn165.HeaderText = "MCostRate";
			this.DataGridViewTextBoxColumn165.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165";
			this.DataGridViewTextBoxColumn165.Visible = false;
			this.DataGridViewTextBoxColumn165.Width = 125;
			// 
			// DataGridViewTextBoxColumn166
			// 
			this.DataGridViewTextBoxColumn166.DataPropertyName = "MSalesRate";
			this.DataGridViewTextBoxColumn166.HeaderText = "MSalesRate";
			this.DataGridViewTextBoxColumn166.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166";
			this.DataGridViewTextBoxColumn166.Visible = false;
			this.DataGridViewTextBoxColumn166.Width = 125;
			// 
			// DataGridViewTextBoxColumn167
			// 
			this.DataGridViewTextBoxColumn167.DataPropertyName = "MWholeSaleRate";
			this.DataGridViewTextBoxColumn167.HeaderText = "MWholeSaleRate";
			this.DataGridViewTextBoxColumn167.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167";
			this.DataGridViewTextBoxColumn167.Visible = false;
			this.DataGridViewTextBoxColumn167.Width = 125;
			// 
			// DataGridViewTextBoxColumn168
			// 
			this.DataGridViewTextBoxColumn168.DataPropertyName = "MMrpRate";
			this.DataGridViewTextBoxColumn168.HeaderText = "MMrpRate";
			this.DataGridViewTextBoxColumn168.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168";
			this.DataGridViewTextBoxColumn168.Visible = false;
			this.DataGridViewTextBoxColumn168.Width = 125;
			// 
			// DataGridViewTextBoxColumn169
			// 
			this.DataGridViewTextBoxColumn169.DataPropertyName = "MProfitPerQty";
			this.DataGridViewTextBoxColumn169.HeaderText = "MProfitPerQty";
			this.DataGridViewTextBoxColumn169.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169";
			this.DataGridViewTextBoxColumn169.Visible = false;
			this.DataGridViewTextBoxColumn169.Width = 125;
			// 
			// DataGridViewTextBoxColumn170
			// 
			this.DataGridViewTextBoxColumn170.DataPropertyName = "MProfitTotal";
			this.DataGridViewTextBoxColumn170.HeaderText = "MProfitTotal";
			this.DataGridViewTextBoxColumn170.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170";
			this.DataGridViewTextBoxColumn170.Visible = false;
			this.DataGridViewTextBoxColumn170.Width = 125;
			// 
			// DataGridViewTextBoxColumn171
			// 
			this.DataGridViewTextBoxColumn171.DataPropertyName = "MLineDescription";
			this.DataGridViewTextBoxColumn171.HeaderText = "MLineDescription";
			this.DataGridViewTextBoxColumn171.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171";
			this.DataGridViewTextBoxColumn171.Visible = false;
			this.DataGridViewTextBoxColumn171.Width = 125;
			// 
			// DataGridViewTextBoxColumn172
			// 
			this.DataGridViewTextBoxColumn172.DataPropertyName = "MProcessingStatus";
			this.DataGridViewTextBoxColumn172.HeaderText = "MProcessingStatus";
			this.DataGridViewTextBoxColumn172.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172";
			this.DataGridViewTextBoxColumn172.Visible = false;
			this.DataGridViewTextBoxColumn172.Width = 125;
			// 
			// DataGridViewTextBoxColumn173
			// 
			this.DataGridViewTextBoxColumn173.DataPropertyName = "MBatchStatus";
			this.DataGridViewTextBoxColumn173.HeaderText = "MBatchStatus";
			this.DataGridViewTextBoxColumn173.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173";
			this.DataGridViewTextBoxColumn173.Visible = false;
			this.DataGridViewTextBoxColumn173.Width = 125;
			// 
			// DataGridViewTextBoxColumn174
			// 
			this.DataGridViewTextBoxColumn174.DataPropertyName = "MUnitConvStatus";
			this.DataGridViewTextBoxColumn174.HeaderText = "MUnitConvStatus";
			this.DataGridViewTextBoxColumn174.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174";
			this.DataGridViewTextBoxColumn174.Visible = false;
			this.DataGridViewTextBoxColumn174.Width = 125;
			// 
			// DataGridViewTextBoxColumn176
			// 
			this.DataGridViewTextBoxColumn176.DataPropertyName = "MDestinationBranch";
			this.DataGridViewTextBoxColumn176.HeaderText = "MDestinationBranch";
			this.DataGridViewTextBoxColumn176.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176";
			this.DataGridViewTextBoxColumn176.Visible = false;
			this.DataGridViewTextBoxColumn176.Width = 125;
			// 
			// DataGridViewTextBoxColumn177
			// 
			this.DataGridViewTextBoxColumn177.DataPropertyName = "MTransactionBranch";
			this.DataGridViewTextBoxColumn177.HeaderText = "MTransactionBranch";
			this.DataGridViewTextBoxColumn177.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177";
			this.DataGridViewTextBoxColumn177.Visible = false;
			this.DataGridViewTextBoxColumn177.Width = 125;
			// 
			// DataGridViewTextBoxColumn178
			// 
			this.DataGridViewTextBoxColumn178.DataPropertyName = "MProcessStatus";
			this.DataGridViewTextBoxColumn178.FalseValue = "Non Imported";
			this.DataGridViewTextBoxColumn178.HeaderText = "Status";
			this.DataGridViewTextBoxColumn178.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178";
			this.DataGridViewTextBoxColumn178.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn178.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn178.TrueValue = "Imported";
			this.DataGridViewTextBoxColumn178.Width = 75;
			// 
			// MBatchPackingDt
			// 
			this.MBatchPackingDt.DataPropertyName = "MBatchPackingDt";
			this.MBatchPackingDt.HeaderText = "MBatchPackingDt";
			this.MBatchPackingDt.MinimumWidth = 6;
			this.MBatchPackingDt.Name = "MBatchPackingDt";
			this.MBatchPackingDt.Visible = false;
			this.MBatchPackingDt.Width = 125;
			// 
			// MItemDescription
			// 
			this.MItemDescription.DataPropertyName = "MItemDescription";
			this.MItemDescription.HeaderText = "MItemDescription";
			this.MItemDescription.MinimumWidth = 6;
			this.MItemDescription.Name = "MItemDescription";
			this.MItemDescription.Visible = false;
			this.MItemDescription.Width = 125;
			// 
			// MImportingReference
			// 
			this.MImportingReference.DataPropertyName = "MImportingReference";
			this.MImportingReference.HeaderText = "MImportingReference";
			this.MImportingReference.MinimumWidth = 6;
			this.MImportingReference.Name = "MImportingReference";
			this.MImportingReference.Visible = false;
			this.MImportingReference.Width = 125;
			// 
			// MPartyItemReference
			// 
			this.MPartyItemReference.DataPropertyName = "MPartyItemReference";
			this.MPartyItemReference.HeaderText = "MPartyItemReference";
			this.MPartyItemReference.MinimumWidth = 6;
			this.MPartyItemReference.Name = "MPartyItemReference";
			this.MPartyItemReference.Visible = false;
			this.MPartyItemReference.Width = 125;
			// 
			// MWarranty
			// 
			this.MWarranty.DataPropertyName = "MWarranty";
			this.MWarranty.HeaderText = "MWarranty";
			this.MWarranty.MinimumWidth = 6;
			this.MWarranty.Name = "MWarranty";
			this.MWarranty.Visible = false;
			this.MWarranty.Width = 125;
			// 
			// MCountryOfOrigin
			// 
			this.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin";
			this.MCountryOfOrigin.HeaderText = "MCountryOfOrigin";
			this.MCountryOfOrigin.MinimumWidth = 6;
			this.MCountryOfOrigin.Name = "MCountryOfOrigin";
			this.MCountryOfOrigin.Visible = false;
			this.MCountryOfOrigin.Width = 125;
			// 
			// MCustomize1
			// 
			this.MCustomize1.DataPropertyName = "MCustomize1";
			this.MCustomize1.HeaderText = "MCustomize1";
			this.MCustomize1.MinimumWidth = 6;
			this.MCustomize1.Name = "MCustomize1";
			this.MCustomize1.Visible = false;
			this.MCustomize1.Width = 125;
			// 
			// MCustomize2
			// 
			this.MCustomize2.DataPropertyName = "MCustomize2";
			this.MCustomize2.HeaderText = "MCustomize2";
			this.MCustomize2.MinimumWidth = 6;
			this.MCustomize2.Name = "MCustomize2";
			this.MCustomize2.Visible = false;
			this.MCustomize2.Width = 125;
			// 
			// MCustomize3
			// 
			this.MCustomize3.DataPropertyName = "MCustomize3";
			this.MCustomize3.HeaderText = "MCustomize3";
			this.MCustomize3.MinimumWidth = 6;
			this.MCustomize3.Name = "MCustomize3";
			this.MCustomize3.Visible = false;
			this.MCustomize3.Width = 125;
			// 
			// MImportVoucher
			// 
			this.MImportVoucher.DataPropertyName = "MImportVoucher";
			this.MImportVoucher.HeaderText = "MImportVoucher";
			this.MImportVoucher.Name = "MImportVoucher";
			this.MImportVoucher.Visible = false;
			// 
			// MImportVoucherNo
			// 
			this.MImportVoucherNo.DataPropertyName = "MImportVoucherNo";
			this.MImportVoucherNo.HeaderText = "MImportVoucherNo";
			this.MImportVoucherNo.Name = "MImportVoucherNo";
			this.MImportVoucherNo.Visible = false;
			// 
			// MImportVoucherReference
			// 
			this.MImportVoucherReference.DataPropertyName = "MImportVoucherReference";
			this.MImportVoucherReference.HeaderText = "MImportVoucherReference";
			this.MImportVoucherReference.Name = "MImportVoucherReference";
			this.MImportVoucherReference.Visible = false;
			// 
			// MImportVoucherDate
			// 
			this.MImportVoucherDate.DataPropertyName = "MImportVoucherDate";
			this.MImportVoucherDate.HeaderText = "MImportVoucherDate";
			this.MImportVoucherDate.Name = "MImportVoucherDate";
			this.MImportVoucherDate.Visible = false;
			// 
			// MStkLocation
			// 
			this.MStkLocation.DataPropertyName = "MStkLocation";
			this.MStkLocation.HeaderText = "MStkLocation";
			this.MStkLocation.Name = "MStkLocation";
			this.MStkLocation.Visible = false;
			// 
			// MProjectRef
			// 
			this.MProjectRef.DataPropertyName = "MProjectRef";
			this.MProjectRef.HeaderText = "MProjectRef";
			this.MProjectRef.Name = "MProjectRef";
			this.MProjectRef.Visible = false;
			// 
			// MArea
			// 
			this.MArea.DataPropertyName = "MArea";
			this.MArea.HeaderText = "MArea";
			this.MArea.Name = "MArea";
			this.MArea.Visible = false;
			// 
			// MTotalCost
			// 
			this.MTotalCost.DataPropertyName = "MTotalCost";
			this.MTotalCost.HeaderText = "MTotalCost";
			this.MTotalCost.Name = "MTotalCost";
			this.MTotalCost.Visible = false;
			// 
			// MTAXCatShortNo
			// 
			this.MTAXCatShortNo.DataPropertyName = "MTAXCatShortNo";
			this.MTAXCatShortNo.HeaderText = "MTAXCatShortNo";
			this.MTAXCatShortNo.Name = "MTAXCatShortNo";
			this.MTAXCatShortNo.Visible = false;
			// 
			// MRateExtraAddDivided
			// 
			this.MRateExtraAddDivided.DataPropertyName = "MRateExtraAddDivided";
			this.MRateExtraAddDivided.HeaderText = "MRateExtraAddDivided";
			this.MRateExtraAddDivided.Name = "MRateExtraAddDivided";
			this.MRateExtraAddDivided.Visible = false;
			// 
			// MTotalLandingCost
			// 
			this.MTotalLandingCost.DataPropertyName = "MTotalLandingCost";
			this.MTotalLandingCost.HeaderText = "MTotalLandingCost";
			this.MTotalLandingCost.Name = "MTotalLandingCost";
			this.MTotalLandingCost.Visible = false;
			// 
			// MLandingCostPerUnit
			// 
			this.MLandingCostPerUnit.DataPropertyName = "MLandingCostPerUnit";
			this.MLandingCostPerUnit.HeaderText = "MLandingCostPerUnit";
			this.MLandingCostPerUnit.Name = "MLandingCostPerUnit";
			this.MLandingCostPerUnit.Visible = false;
			// 
			// MPartyState
			// 
			this.MPartyState.DataPropertyName = "MPartyState";
			this.MPartyState.HeaderText = "MPartyState";
			this.MPartyState.Name = "MPartyState";
			this.MPartyState.Visible = false;
			// 
			// MPartyStateCode
			// 
			this.MPartyStateCode.DataPropertyName = "MPartyStateCode";
			this.MPartyStateCode.HeaderText = "MPartyStateCode";
			this.MPartyStateCode.Name = "MPartyStateCode";
			this.MPartyStateCode.Visible = false;
			// 
			// MGSTTransactonType
			// 
			this.MGSTTransactonType.DataPropertyName = "MGSTTransactonType";
			this.MGSTTransactonType.HeaderText = "MGSTTransactonType";
			this.MGSTTransactonType.Name = "MGSTTransactonType";
			this.MGSTTransactonType.Visible = false;
			// 
			// MGSTBusinessType
			// 
			this.MGSTBusinessType.DataPropertyName = "MGSTBusinessType";
			this.MGSTBusinessType.HeaderText = "MGSTBusinessType";
			this.MGSTBusinessType.Name = "MGSTBusinessType";
			this.MGSTBusinessType.Visible = false;
			// 
			// MConvCurrencyNM
			// 
			this.MConvCurrencyNM.DataPropertyName = "MConvCurrencyNM";
			this.MConvCurrencyNM.HeaderText = "MConvCurrencyNM";
			this.MConvCurrencyNM.Name = "MConvCurrencyNM";
			this.MConvCurrencyNM.Visible = false;
			// 
			// MConvCurrencyRate
			// 
			this.MConvCurrencyRate.DataPropertyName = "MConvCurrencyRate";
			this.MConvCurrencyRate.HeaderText = "MConvCurrencyRate";
			this.MConvCurrencyRate.Name = "MConvCurrencyRate";
			this.MConvCurrencyRate.Visible = false;
			// 
			// MConvItemRate
			// 
			this.MConvItemRate.DataPropertyName = "MConvItemRate";
			this.MConvItemRate.HeaderText = "MConvItemRate";
			this.MConvItemRate.Name = "MConvItemRate";
			this.MConvItemRate.Visible = false;
			// 
			// MConvPriceTotal
			// 
			this.MConvPriceTotal.DataPropertyName = "MConvPriceTotal";
			this.MConvPriceTotal.HeaderText = "MConvPriceTotal";
			this.MConvPriceTotal.Name = "MConvPriceTotal";
			this.MConvPriceTotal.Visible = false;
			// 
			// MConvDiscTotal
			// 
			this.MConvDiscTotal.DataPropertyName = "MConvDiscTotal";
			this.MConvDiscTotal.HeaderText = "MConvDiscTotal";
			this.MConvDiscTotal.Name = "MConvDiscTotal";
			this.MConvDiscTotal.Visible = false;
			// 
			// MConvNetPrice
			// 
			this.MConvNetPrice.DataPropertyName = "MConvNetPrice";
			this.MConvNetPrice.HeaderText = "MConvNetPrice";
			this.MConvNetPrice.Name = "MConvNetPrice";
			this.MConvNetPrice.Visible = false;
			// 
			// MConvTaxTotal
			// 
			this.MConvTaxTotal.DataPropertyName = "MConvTaxTotal";
			this.MConvTaxTotal.HeaderText = "MConvTaxTotal";
			this.MConvTaxTotal.Name = "MConvTaxTotal";
			this.MConvTaxTotal.Visible = false;
			// 
			// MConvNetTotal
			// 
			this.MConvNetTotal.DataPropertyName = "MConvNetTotal";
			this.MConvNetTotal.HeaderText = "MConvNetTotal";
			this.MConvNetTotal.Name = "MConvNetTotal";
			this.MConvNetTotal.Visible = false;
			// 
			// MUpdRetaiPricePer
			// 
			this.MUpdRetaiPricePer.DataPropertyName = "MUpdRetaiPricePer";
			this.MUpdRetaiPricePer.HeaderText = "MUpdRetaiPricePer";
			this.MUpdRetaiPricePer.Name = "MUpdRetaiPricePer";
			this.MUpdRetaiPricePer.Visible = false;
			// 
			// MUpdRetaiPriceAmt
			// 
			this.MUpdRetaiPriceAmt.DataPropertyName = "MUpdRetaiPriceAmt";
			this.MUpdRetaiPriceAmt.HeaderText = "MUpdRetaiPriceAmt";
			this.MUpdRetaiPriceAmt.Name = "MUpdRetaiPriceAmt";
			this.MUpdRetaiPriceAmt.Visible = false;
			// 
			// MUpdWholesalePricePer
			// 
			this.MUpdWholesalePricePer.DataPropertyName = "MUpdWholesalePricePer";
			this.MUpdWholesalePricePer.HeaderText = "MUpdWholesalePricePer";
			this.MUpdWholesalePricePer.Name = "MUpdWholesalePricePer";
			this.MUpdWholesalePricePer.Visible = false;
			// 
			// MUpdWholesalePriceAmt
			// 
			this.MUpdWholesalePriceAmt.DataPropertyName = "MUpdWholesalePriceAmt";
			this.MUpdWholesalePriceAmt.HeaderText = "MUpdWholesalePriceAmt";
			this.MUpdWholesalePriceAmt.Name = "MUpdWholesalePriceAmt";
			this.MUpdWholesalePriceAmt.Visible = false;
			// 
			// MUpdMRPPer
			// 
			this.MUpdMRPPer.DataPropertyName = "MUpdMRPPer";
			this.MUpdMRPPer.HeaderText = "MUpdMRPPer";
			this.MUpdMRPPer.Name = "MUpdMRPPer";
			this.MUpdMRPPer.Visible = false;
			// 
			// MUpdMRPAmt
			// 
			this.MUpdMRPAmt.DataPropertyName = "MUpdMRPAmt";
			this.MUpdMRPAmt.HeaderText = "MUpdMRPAmt";
			this.MUpdMRPAmt.Name = "MUpdMRPAmt";
			this.MUpdMRPAmt.Visible = false;
			// 
			// MSection
			// 
			this.MSection.DataPropertyName = "MSection";
			this.MSection.HeaderText = "MSection";
			this.MSection.Name = "MSection";
			this.MSection.Visible = false;
			// 
			// MServiceReminder
			// 
			this.MServiceReminder.DataPropertyName = "MServiceReminder";
			this.MServiceReminder.HeaderText = "MServiceReminder";
			this.MServiceReminder.Name = "MServiceReminder";
			this.MServiceReminder.Visible = false;
			// 
			// MServiceRemindDays
			// 
			this.MServiceRemindDays.DataPropertyName = "MServiceRemindDays";
			this.MServiceRemindDays.HeaderText = "MServiceRemindDays";
			this.MServiceRemindDays.Name = "MServiceRemindDays";
			this.MServiceRemindDays.Visible = false;
			// 
			// MServiceDueDate
			// 
			this.MServiceDueDate.DataPropertyName = "MServiceDueDate";
			this.MServiceDueDate.HeaderText = "MServiceDueDate";
			this.MServiceDueDate.Name = "MServiceDueDate";
			this.MServiceDueDate.Visible = false;
			// 
			// MDueTittle
			// 
			this.MDueTittle.DataPropertyName = "MDueTittle";
			this.MDueTittle.HeaderText = "MDueTittle";
			this.MDueTittle.Name = "MDueTittle";
			this.MDueTittle.Visible = false;
			// 
			// MNonTaxableValue
			// 
			this.MNonTaxableValue.DataPropertyName = "MNonTaxableValue";
			this.MNonTaxableValue.HeaderText = "MNonTaxableValue";
			this.MNonTaxableValue.Name = "MNonTaxableValue";
			this.MNonTaxableValue.Visible = false;
			// 
			// MOrderType
			// 
			this.MOrderType.DataPropertyName = "MOrderType";
			this.MOrderType.HeaderText = "MOrderType";
			this.MOrderType.Name = "MOrderType";
			this.MOrderType.Visible = false;
			// 
			// MSOrderRef
			// 
			this.MSOrderRef.DataPropertyName = "MSOrderRef";
			this.MSOrderRef.HeaderText = "MSOrderRef";
			this.MSOrderRef.Name = "MSOrderRef";
			this.MSOrderRef.Visible = false;
			// 
			// MProfitPer
			// 
			this.MProfitPer.DataPropertyName = "MProfitPer";
			this.MProfitPer.HeaderText = "MProfitPer";
			this.MProfitPer.Name = "MProfitPer";
			this.MProfitPer.Visible = false;
			// 
			// MFreeQty
			// 
			this.MFreeQty.DataPropertyName = "MFreeQty";
			this.MFreeQty.HeaderText = "MFreeQty";
			this.MFreeQty.Name = "MFreeQty";
			this.MFreeQty.Visible = false;
			// 
			// MFreeAmt
			// 
			this.MFreeAmt.DataPropertyName = "MFreeAmt";
			this.MFreeAmt.HeaderText = "MFreeAmt";
			this.MFreeAmt.Name = "MFreeAmt";
			this.MFreeAmt.Visible = false;
			// 
			// MFreePandL
			// 
			this.MFreePandL.DataPropertyName = "MFreePandL";
			this.MFreePandL.HeaderText = "MFreePandL";
			this.MFreePandL.Name = "MFreePandL";
			this.MFreePandL.Visible = false;
			// 
			// MCountedQty
			// 
			this.MCountedQty.DataPropertyName = "MCountedQty";
			this.MCountedQty.HeaderText = "MCountedQty";
			this.MCountedQty.Name = "MCountedQty";
			this.MCountedQty.Visible = false;
			// 
			// MNetCosting
			// 
			this.MNetCosting.DataPropertyName = "MNetCosting";
			this.MNetCosting.HeaderText = "MNetCosting";
			this.MNetCosting.Name = "MNetCosting";
			this.MNetCosting.Visible = false;
			// 
			// MCoxtPlusTax
			// 
			this.MCoxtPlusTax.DataPropertyName = "MCoxtPlusTax";
			this.MCoxtPlusTax.HeaderText = "MCoxtPlusTax";
			this.MCoxtPlusTax.Name = "MCoxtPlusTax";
			this.MCoxtPlusTax.Visible = false;
			// 
			// MOrderID
			// 
			this.MOrderID.DataPropertyName = "MOrderID";
			this.MOrderID.HeaderText = "MOrderID";
			this.MOrderID.Name = "MOrderID";
			this.MOrderID.Visible = false;
			// 
			// MPrint
			// 
			this.MPrint.DataPropertyName = "MPrint";
			this.MPrint.HeaderText = "MPrint";
			this.MPrint.Name = "MPrint";
			this.MPrint.Visible = false;
			// 
			// MKOTPass
			// 
			this.MKOTPass.DataPropertyName = "MKOTPass";
			this.MKOTPass.HeaderText = "MKOTPass";
			this.MKOTPass.Name = "MKOTPass";
			this.MKOTPass.Visible = false;
			// 
			// MRebatePer
			// 
			this.MRebatePer.DataPropertyName = "MRebatePer";
			this.MRebatePer.HeaderText = "MRebatePer";
			this.MRebatePer.Name = "MRebatePer";
			this.MRebatePer.Visible = false;
			// 
			// MRebateAmt
			// 
			this.MRebateAmt.DataPropertyName = "MRebateAmt";
			this.MRebateAmt.HeaderText = "MRebateAmt";
			this.MRebateAmt.Name = "MRebateAmt";
			this.MRebateAmt.Visible = false;
			// 
			// MRebateSupplier
			// 
			this.MRebateSupplier.DataPropertyName = "MRebateSupplier";
			this.MRebateSupplier.HeaderText = "MRebateSupplier";
			this.MRebateSupplier.Name = "MRebateSupplier";
			this.MRebateSupplier.Visible = false;
			// 
			// MLastCost
			// 
			this.MLastCost.DataPropertyName = "MLastCost";
			this.MLastCost.HeaderText = "MLastCost";
			this.MLastCost.Name = "MLastCost";
			this.MLastCost.Visible = false;
			// 
			// MLastCostTotal
			// 
			this.MLastCostTotal.DataPropertyName = "MLastCostTotal";
			this.MLastCostTotal.HeaderText = "MLastCostTotal";
			this.MLastCostTotal.Name = "MLastCostTotal";
			this.MLastCostTotal.Visible = false;
			// 
			// MAverageCost
			// 
			this.MAverageCost.DataPropertyName = "MAverageCost";
			this.MAverageCost.HeaderText = "MAverageCost";
			this.MAverageCost.Name = "MAverageCost";
			this.MAverageCost.Visible = false;
			// 
			// MAverageCostTotal
			// 
			this.MAverageCostTotal.DataPropertyName = "MAverageCostTotal";
			this.MAverageCostTotal.HeaderText = "MAverageCostTotal";
			this.MAverageCostTotal.Name = "MAverageCostTotal";
			this.MAverageCostTotal.Visible = false;
			// 
			// MlandingCost
			// 
			this.MlandingCost.DataPropertyName = "MlandingCost";
			this.MlandingCost.HeaderText = "MlandingCost";
			this.MlandingCost.Name = "MlandingCost";
			this.MlandingCost.Visible = false;
			// 
			// MlandingCostTotal
			// 
			this.MlandingCostTotal.DataPropertyName = "MlandingCostTotal";
			this.MlandingCostTotal.HeaderText = "MlandingCostTotal";
			this.MlandingCostTotal.Name = "MlandingCostTotal";
			this.MlandingCostTotal.Visible = false;
			// 
			// MImageURL
			// 
			this.MImageURL.DataPropertyName = "MImageURL";
			this.MImageURL.HeaderText = "MImageURL";
			this.MImageURL.Name = "MImageURL";
			this.MImageURL.Visible = false;
			// 
			// MImage
			// 
			this.MImage.DataPropertyName = "MImage";
			this.MImage.HeaderText = "MImage";
			this.MImage.Name = "MImage";
			this.MImage.Visible = false;
			// 
			// TransactionsTBLBindingSource
			// 
			this.TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
			this.TransactionsTBLBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// DordaFenDBDataSet
			// 
			this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
			this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// TransactionSingleTBLDataGridView
			// 
			this.TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
			this.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
			this.TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
			this.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight;
			this.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
			this.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
			var withBlock2 = this.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle;
			withBlock2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			withBlock2.BackColor = System.Drawing.Color.White;
			withBlock2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			withBlock2.ForeColor = System.Drawing.SystemColors.WindowText;
			withBlock2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			withBlock2.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			withBlock2.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
			this.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.TransactionSingleTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
				this.DataGridViewTextBoxColumn118,
				this.MSVoucherName,
				this.DataGridViewTextBoxColumn114,
				this.DataGridViewTextBoxColumn117,
				this.DataGridViewTextBoxColumn123,
				this.MSProcessStatus,
				this.MSStkLocation,
				this.DataGridViewTextBoxColumn1,
				this.MSTotalQty,
				this.MSNetTotal,
				this.MSConvCurrencyNM,
				this.MSConvCurrencyRate,
				this.MSRef1,
				this.MSRef2,
				this.MSRef3,
				this.MSRef4,
				this.MSRef5,
				this.MSRef6,
				this.MSRef7,
				this.MSRef8,
				this.MSRef9,
				this.MSRef10,
				this.MSRoudSymbol,
				this.MSRoud,
				this.MSNarration
			});
			this.TransactionSingleTBLDataGridView.DataSource = this.TransactionSingleTBLBindingSource;
			var withBlock3 = this.TransactionSingleTBLDataGridView.DefaultCellStyle;
			withBlock3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			withBlock3.BackColor = System.Drawing.SystemColors.Control;
			withBlock3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			withBlock3.ForeColor = System.Drawing.SystemColors.ControlText;
			withBlock3.SelectionBackColor = System.Drawing.Color.Turquoise;
			withBlock3.SelectionForeColor = System.Drawing.Color.Black;
			withBlock3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.TransactionSingleTBLDataGridView.Location = new System.Drawing.Point(12, 124);
			this.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
			this.TransactionSingleTBLDataGridView.ReadOnly = true;
			this.TransactionSingleTBLDataGridView.RowHeadersVisible = false;
			this.TransactionSingleTBLDataGridView.RowHeadersWidth = 51;
			this.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.TransactionSingleTBLDataGridView.Size = new System.Drawing.Size(374, 413);
			this.TransactionSingleTBLDataGridView.TabIndex = 377;
			this.TransactionSingleTBLDataGridView.Visible = false;
			// 
			// DataGridViewTextBoxColumn118
			// 
			this.DataGridViewTextBoxColumn118.DataPropertyName = "MSDate";
			this.DataGridViewTextBoxColumn118.HeaderText = "Date";
			this.DataGridViewTextBoxColumn118.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
			this.DataGridViewTextBoxColumn118.ReadOnly = true;
			this.DataGridViewTextBoxColumn118.Width = 90;
			// 
			// MSVoucherName
			// 
			this.MSVoucherName.DataPropertyName = "MSVoucherName";
			this.MSVoucherName.HeaderText = "Voucher";
			this.MSVoucherName.MinimumWidth = 6;
			this.MSVoucherName.Name = "MSVoucherName";
			this.MSVoucherName.ReadOnly = true;
			this.MSVoucherName.Width = 80;
			// 
			// DataGridViewTextBoxColumn114
			// 
			this.DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo";
			this.DataGridViewTextBoxColumn114.HeaderText = "No";
			this.DataGridViewTextBoxColumn114.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
			this.DataGridViewTextBoxColumn114.ReadOnly = true;
			this.DataGridViewTextBoxColumn114.Width = 80;
			// 
			// DataGridViewTextBoxColumn117
			// 
			this.DataGridViewTextBoxColumn117.DataPropertyName = "MSReference";
			this.DataGridViewTextBoxColumn117.HeaderText = "Reference";
			this.DataGridViewTextBoxColumn117.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
			this.DataGridViewTextBoxColumn117.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn123
			// 
			this.DataGridViewTextBoxColumn123.DataPropertyName = "MSBranch";
			this.DataGridViewTextBoxColumn123.HeaderText = "Branch";
			this.DataGridViewTextBoxColumn123.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123";
			this.DataGridViewTextBoxColumn123.ReadOnly = true;
			this.DataGridViewTextBoxColumn123.Visible = false;
			this.DataGridViewTextBoxColumn123.Width = 130;
			// 
			// MSProcessStatus
			// 
			this.MSProcessStatus.DataPropertyName = "MSProcessStatus";
			this.MSProcessStatus.HeaderText = "ProcessStatus";
			this.MSProcessStatus.MinimumWidth = 6;
			this.MSProcessStatus.Name = "MSProcessStatus";
			this.MSProcessStatus.ReadOnly = true;
			this.MSProcessStatus.Visible = false;
			this.MSProcessStatus.Width = 125;
			// 
			// MSStkLocation
			// 
			this.MSStkLocation.DataPropertyName = "MSStkLocation";
			this.MSStkLocation.HeaderText = "Stk Location";
			this.MSStkLocation.MinimumWidth = 6;
			this.MSStkLocation.Name = "MSStkLocation";
			this.MSStkLocation.ReadOnly = true;
			this.MSStkLocation.Visible = false;
			this.MSStkLocation.Width = 125;
			// 
			// DataGridViewTextBoxColumn1
			// 
			this.DataGridViewTextBoxColumn1.DataPropertyName = "MSProcessStatus";
			this.DataGridViewTextBoxColumn1.HeaderText = "Status";
			this.DataGridViewTextBoxColumn1.MinimumWidth = 6;
			this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
			this.DataGridViewTextBoxColumn1.ReadOnly = true;
			this.DataGridViewTextBoxColumn1.Visible = false;
			// 
			// MSTotalQty
			// 
			this.MSTotalQty.DataPropertyName = "MSTotalQty";
			var withBlock4 = this.MSTotalQty.DefaultCellStyle;
			withBlock4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
			withBlock4.Format = "N2";
			withBlock4.NullValue = null;
			this.MSTotalQty.HeaderText = "Total Qty";
			this.MSTotalQty.Name = "MSTotalQty";
			this.MSTotalQty.ReadOnly = true;
			this.MSTotalQty.Visible = false;
			// 
			// MSNetTotal
			// 
			this.MSNetTotal.DataPropertyName = "MSNetTotal";
			var withBlock5 = this.MSNetTotal.DefaultCellStyle;
			withBlock5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
			withBlock5.Format = "N3";
			withBlock5.NullValue = null;
			this.MSNetTotal.HeaderText = "Total";
			this.MSNetTotal.Name = "MSNetTotal";
			this.MSNetTotal.ReadOnly = true;
			this.MSNetTotal.Visible = false;
			this.MSNetTotal.Width = 150;
			// 
			// MSConvCurrencyNM
			// 
			this.MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM";
			this.MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM";
			this.MSConvCurrencyNM.Name = "MSConvCurrencyNM";
			this.MSConvCurrencyNM.ReadOnly = true;
			this.MSConvCurrencyNM.Visible = false;
			// 
			// MSConvCurrencyRate
			// 
			this.MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate";
			this.MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate";
			this.MSConvCurrencyRate.Name = "MSConvCurrencyRate";
			this.MSConvCurrencyRate.ReadOnly = true;
			this.MSConvCurrencyRate.Visible = false;
			// 
			// MSRef1
			// 
			this.MSRef1.DataPropertyName = "MSRef1";
			this.MSRef1.HeaderText = "MSRef1";
			this.MSRef1.Name = "MSRef1";
			this.MSRef1.ReadOnly = true;
			this.MSRef1.Visible = false;
			// 
			// MSRef2
			// 
			this.MSRef2.DataPropertyName = "MSRef2";
			this.MSRef2.HeaderText = "MSRef2";
			this.MSRef2.Name = "MSRef2";
			this.MSRef2.ReadOnly = true;
			this.MSRef2.Visible = false;
			// 
			// MSRef3
			// 
			this.MSRef3.DataPropertyName = "MSRef3";
			this.MSRef3.HeaderText = "MSRef3";
			this.MSRef3.Name = "MSRef3";
			this.MSRef3.ReadOnly = true;
			this.MSRef3.Visible = false;
			// 
			// MSRef4
			// 
			this.MSRef4.DataPropertyName = "MSRef4";
			this.MSRef4.HeaderText = "MSRef4";
			this.MSRef4.Name = "MSRef4";
			this.MSRef4.ReadOnly = true;
			this.MSRef4.Visible = false;
			// 
			// MSRef5
			// 
			this.MSRef5.DataPropertyName = "MSRef5";
			this.MSRef5.HeaderText = "MSRef5";
			this.MSRef5.Name = "MSRef5";
			this.MSRef5.ReadOnly = true;
			this.MSRef5.Visible = false;
			// 
			// MSRef6
			// 
			this.MSRef6.DataPropertyName = "MSRef6";
			this.MSRef6.HeaderText = "MSRef6";
			this.MSRef6.Name = "MSRef6";
			this.MSRef6.ReadOnly = true;
			this.MSRef6.Visible = false;
			// 
			// MSRef7
			// 
			this.MSRef7.DataPropertyName = "MSRef7";
			this.MSRef7.HeaderText = "MSRef7";
			this.MSRef7.Name = "MSRef7";
			this.MSRef7.ReadOnly = true;
			this.MSRef7.Visible = false;
			// 
			// MSRef8
			// 
			this.MSRef8.DataPropertyName = "MSRef8";
			this.MSRef8.HeaderText = "MSRef8";
			this.MSRef8.Name = "MSRef8";
			this.MSRef8.ReadOnly = true;
			this.MSRef8.Visible = false;
			// 
			// MSRef9
			// 
			this.MSRef9.DataPropertyName = "MSRef9";
			this.MSRef9.HeaderText = "MSRef9";
			this.MSRef9.Name = "MSRef9";
			this.MSRef9.ReadOnly = true;
			this.MSRef9.Visible = false;
			// 
			// MSRef10
			// 
			this.MSRef10.DataPropertyName = "MSRef10";
			this.MSRef10.HeaderText = "MSRef10";
			this.MSRef10.Name = "MSRef10";
			this.MSRef10.ReadOnly = true;
			this.MSRef10.Visible = false;
			// 
			// MSRoudSymbol
			// 
			this.MSRoudSymbol.DataPropertyName = "MSRoudSymbol";
			this.MSRoudSymbol.HeaderText = "MSRoudSymbol";
			this.MSRoudSymbol.Name = "MSRoudSymbol";
			this.MSRoudSymbol.ReadOnly = true;
			this.MSRoudSymbol.Visible = false;
			// 
			// MSRoud
			// 
			this.MSRoud.DataPropertyName = "MSRoud";
			this.MSRoud.HeaderText = "MSRoud";
			this.MSRoud.Name = "MSRoud";
			this.MSRoud.ReadOnly = true;
			this.MSRoud.Visible = false;
			// 
			// MSNarration
			// 
			this.MSNarration.DataPropertyName = "MSNarration";
			this.MSNarration.HeaderText = "MSNarration";
			this.MSNarration.Name = "MSNarration";
			this.MSNarration.ReadOnly = true;
			this.MSNarration.Visible = false;
			// 
			// TransactionSingleTBLBindingSource
			// 
			this.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
			this.TransactionSingleTBLBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// ProcessBtn
			// 
			this.ProcessBtn.BackColor = System.Drawing.Color.Teal;
			this.ProcessBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.ProcessBtn.Enabled = false;
			this.ProcessBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.ProcessBtn.FlatAppearance.BorderSize = 0;
			this.ProcessBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.ProcessBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.ProcessBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.ProcessBtn.Font = new System.Drawing.Font("Arial", 12F);
			this.ProcessBtn.ForeColor = System.Drawing.Color.White;
			this.ProcessBtn.Location = new System.Drawing.Point(801, 511);
			this.ProcessBtn.Name = "ProcessBtn";
			this.ProcessBtn.Size = new System.Drawing.Size(224, 29);
			this.ProcessBtn.TabIndex = 364;
			this.ProcessBtn.Text = "Import    >>";
			this.ProcessBtn.UseVisualStyleBackColor = false;
			// 
			// Label45
			// 
			this.Label45.AutoSize = true;
			this.Label45.BackColor = System.Drawing.Color.Teal;
			this.Label45.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.Label45.ForeColor = System.Drawing.Color.White;
			this.Label45.Location = new System.Drawing.Point(19, 12);
			this.Label45.Name = "Label45";
			this.Label45.Size = new System.Drawing.Size(95, 24);
			this.Label45.TabIndex = 367;
			this.Label45.Text = "Importing";
			this.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Button2
			// 
			this.Button2.BackColor = System.Drawing.Color.Teal;
			this.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.Button2.Dock = System.Windows.Forms.DockStyle.Right;
			this.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.Button2.FlatAppearance.BorderSize = 0;
			this.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
			this.Button2.ForeColor = System.Drawing.Color.White;
			this.Button2.Location = new System.Drawing.Point(931, 0);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(101, 50);
			this.Button2.TabIndex = 366;
			this.Button2.Text = "X";
			this.Button2.UseVisualStyleBackColor = false;
			// 
			// TransactionSingleTBLBindingNavigator
			// 
			this.TransactionSingleTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
			this.TransactionSingleTBLBindingNavigator.BindingSource = this.TransactionSingleTBLBindingSource;
			this.TransactionSingleTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
			this.TransactionSingleTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
			this.TransactionSingleTBLBindingNavigator.ImageScalingSize = new System.Drawing.Size(20, 20);
			this.TransactionSingleTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.BindingNavigatorMoveFirstItem,
				this.BindingNavigatorMovePreviousItem,
				this.BindingNavigatorSeparator,
				this.BindingNavigatorPositionItem,
				this.BindingNavigatorCountItem,
				this.BindingNavigatorSeparator1,
				this.BindingNavigatorMoveNextItem,
				this.BindingNavigatorMoveLastItem,
				this.BindingNavigatorSeparator2,
				this.BindingNavigatorAddNewItem,
				this.BindingNavigatorDeleteItem,
				this.TransactionSingleTBLBindingNavigatorSaveItem
			});
			this.TransactionSingleTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
			this.TransactionSingleTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
			this.TransactionSingleTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
			this.TransactionSingleTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
			this.TransactionSingleTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
			this.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator";
			this.TransactionSingleTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
			this.TransactionSingleTBLBindingNavigator.Size = new System.Drawing.Size(1104, 25);
			this.TransactionSingleTBLBindingNavigator.TabIndex = 397;
			this.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1";
			this.TransactionSingleTBLBindingNavigator.Visible = false;
			// 
			// BindingNavigatorAddNewItem
			// 
			this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
			this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
			this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(24, 22);
			this.BindingNavigatorAddNewItem.Text = "Add new";
			// 
			// BindingNavigatorCountItem
			// 
			this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
			this.BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
			this.BindingNavigatorCountItem.Text = "of {0}";
			this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
			// 
			// BindingNavigatorDeleteItem
			// 
			this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
			this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
			this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(24, 22);
			this.BindingNavigatorDeleteItem.Text = "Delete";
			// 
			// BindingNavigatorMoveFirstItem
			// 
			this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
			this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
			this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(24, 22);
			this.BindingNavigatorMoveFirstItem.Text = "Move first";
			// 
			// BindingNavigatorMovePreviousItem
			// 
			this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
			this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
			this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(24, 22);
			this.BindingNavigatorMovePreviousItem.Text = "Move previous";
			// 
			// BindingNavigatorSeparator
			// 
			this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
			this.BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorPositionItem
			// 
			this.BindingNavigatorPositionItem.AccessibleName = "Position";
			this.BindingNavigatorPositionItem.AutoSize = false;
			this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
			this.BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
			this.BindingNavigatorPositionItem.Text = "0";
			this.BindingNavigatorPositionItem.ToolTipText = "Current position";
			// 
			// BindingNavigatorSeparator1
			// 
			this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
			this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorMoveNextItem
			// 
			this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
			this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
			this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(24, 22);
			this.BindingNavigatorMoveNextItem.Text = "Move next";
			// 
			// BindingNavigatorMoveLastItem
			// 
			this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
			this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
			this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(24, 22);
			this.BindingNavigatorMoveLastItem.Text = "Move last";
			// 
			// BindingNavigatorSeparator2
			// 
			this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
			this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
			// 
			// TransactionSingleTBLBindingNavigatorSaveItem
			// 
			this.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.TransactionSingleTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image");
			this.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem";
			this.TransactionSingleTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(24, 22);
			this.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data";
			// 
			// Panel2
			// 
			this.Panel2.BackColor = System.Drawing.Color.Teal;
			this.Panel2.Controls.Add(this.Label45);
			this.Panel2.Controls.Add(this.Button2);
			this.Panel2.Dock = System.Windows.Forms.DockStyle.Top;
			this.Panel2.Location = new System.Drawing.Point(0, 0);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(1032, 50);
			this.Panel2.TabIndex = 398;
			// 
			// RectangleShape2
			// 
			this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
			this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
			this.RectangleShape2.BorderWidth = 6;
			this.RectangleShape2.Location = new System.Drawing.Point(1287, 620);
			this.RectangleShape2.Name = "RectangleShape2";
			this.RectangleShape2.Size = new System.Drawing.Size(55, 18);
			// 
			// ShapeContainer1
			// 
			this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
			this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
			this.ShapeContainer1.Name = "ShapeContainer1";
			this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { this.RectangleShape2 });
			this.ShapeContainer1.Size = new System.Drawing.Size(1032, 550);
			this.ShapeContainer1.TabIndex = 399;
			this.ShapeContainer1.TabStop = false;
			// 
			// QtyDisplay
			// 
			this.QtyDisplay.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			this.QtyDisplay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.QtyDisplay.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.QtyDisplay.FlatAppearance.BorderSize = 0;
			this.QtyDisplay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.QtyDisplay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.QtyDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.QtyDisplay.ForeColor = System.Drawing.Color.White;
			this.QtyDisplay.Location = new System.Drawing.Point(277, 694);
			this.QtyDisplay.Name = "QtyDisplay";
			this.QtyDisplay.Size = new System.Drawing.Size(123, 25);
			this.QtyDisplay.TabIndex = 400;
			this.QtyDisplay.Text = "0";
			this.QtyDisplay.UseVisualStyleBackColor = false;
			this.QtyDisplay.Visible = false;
			// 
			// ChkCount
			// 
			this.ChkCount.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			this.ChkCount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.ChkCount.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.ChkCount.FlatAppearance.BorderSize = 0;
			this.ChkCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.ChkCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.ChkCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.ChkCount.ForeColor = System.Drawing.Color.White;
			this.ChkCount.Location = new System.Drawing.Point(204, 681);
			this.ChkCount.Name = "ChkCount";
			this.ChkCount.Size = new System.Drawing.Size(67, 25);
			this.ChkCount.TabIndex = 401;
			this.ChkCount.Text = "0";
			this.ChkCount.UseVisualStyleBackColor = false;
			this.ChkCount.Visible = false;
			// 
			// PrefixTextBox
			// 
			this.PrefixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Prefix", true));
			this.PrefixTextBox.Enabled = false;
			this.PrefixTextBox.Location = new System.Drawing.Point(489, 668);
			this.PrefixTextBox.Name = "PrefixTextBox";
			this.PrefixTextBox.Size = new System.Drawing.Size(100, 20);
			this.PrefixTextBox.TabIndex = 1;
			// 
			// VoucherSettingTBLBindingSource
			// 
			this.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
			this.VoucherSettingTBLBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// SuffixTextBox
			// 
			this.SuffixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Suffix", true));
			this.SuffixTextBox.Enabled = false;
			this.SuffixTextBox.Location = new System.Drawing.Point(489, 703);
			this.SuffixTextBox.Name = "SuffixTextBox";
			this.SuffixTextBox.Size = new System.Drawing.Size(100, 20);
			this.SuffixTextBox.TabIndex = 3;
			// 
			// MSStkLocationTextBox
			// 
			this.MSStkLocationTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.TransactionSingleTBLBindingSource, "MSStkLocation", true));
			this.MSStkLocationTextBox.Enabled = false;
			this.MSStkLocationTextBox.Location = new System.Drawing.Point(649, 684);
			this.MSStkLocationTextBox.Name = "MSStkLocationTextBox";
			this.MSStkLocationTextBox.Size = new System.Drawing.Size(100, 20);
			this.MSStkLocationTextBox.TabIndex = 1;
			// 
			// FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip
			// 
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ImageScalingSize = new System.Drawing.Size(20, 20);
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.MSVoucherTypeToolStripLabel,
				this.MSVoucherTypeToolStripTextBox,
				this.MSParytToolStripLabel,
				this.MSParytToolStripTextBox,
				this.MSBranchToolStripLabel,
				this.MSBranchToolStripTextBox,
				this.MSProcessStatusToolStripLabel,
				this.MSProcessStatusToolStripTextBox,
				this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton
			});
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Location = new System.Drawing.Point(0, 0);
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip";
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Size = new System.Drawing.Size(1264, 25);
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.TabIndex = 403;
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip";
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Visible = false;
			// 
			// MSVoucherTypeToolStripLabel
			// 
			this.MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel";
			this.MSVoucherTypeToolStripLabel.Size = new System.Drawing.Size(95, 22);
			this.MSVoucherTypeToolStripLabel.Text = "MSVoucherType:";
			// 
			// MSVoucherTypeToolStripTextBox
			// 
			this.MSVoucherTypeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSVoucherTypeToolStripTextBox.Name = "MSVoucherTypeToolStripTextBox";
			this.MSVoucherTypeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// MSParytToolStripLabel
			// 
			this.MSParytToolStripLabel.Name = "MSParytToolStripLabel";
			this.MSParytToolStripLabel.Size = new System.Drawing.Size(54, 22);
			this.MSParytToolStripLabel.Text = "MSParyt:";
			// 
			// MSParytToolStripTextBox
			// 
			this.MSParytToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSParytToolStripTextBox.Name = "MSParytToolStripTextBox";
			this.MSParytToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// MSBranchToolStripLabel
			// 
			this.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
			this.MSBranchToolStripLabel.Size = new System.Drawing.Size(64, 22);
			this.MSBranchToolStripLabel.Text = "MSBranch:";
			// 
			// MSBranchToolStripTextBox
			// 
			this.MSBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
			this.MSBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// MSProcessStatusToolStripLabel
			// 
			this.MSProcessStatusToolStripLabel.Name = "MSProcessStatusToolStripLabel";
			this.MSProcessStatusToolStripLabel.Size = new System.Drawing.Size(99, 22);
			this.MSProcessStatusToolStripLabel.Text = "MSProcessStatus:";
			// 
			// MSProcessStatusToolStripTextBox
			// 
			this.MSProcessStatusToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSProcessStatusToolStripTextBox.Name = "MSProcessStatusToolStripTextBox";
			this.MSProcessStatusToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton
			// 
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton";
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Size = new System.Drawing.Size(311, 22);
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatus";
			// 
			// RadioButton1
			// 
			this.RadioButton1.AutoSize = true;
			this.RadioButton1.BackColor = System.Drawing.SystemColors.ControlLight;
			this.RadioButton1.Checked = true;
			this.RadioButton1.ForeColor = System.Drawing.Color.Black;
			this.RadioButton1.Location = new System.Drawing.Point(12, 66);
			this.RadioButton1.Name = "RadioButton1";
			this.RadioButton1.Size = new System.Drawing.Size(89, 17);
			this.RadioButton1.TabIndex = 405;
			this.RadioButton1.TabStop = true;
			this.RadioButton1.Text = "Non Imported";
			this.RadioButton1.UseVisualStyleBackColor = false;
			// 
			// RadioButton2
			// 
			this.RadioButton2.AutoSize = true;
			this.RadioButton2.BackColor = System.Drawing.SystemColors.ControlLight;
			this.RadioButton2.ForeColor = System.Drawing.Color.Black;
			this.RadioButton2.Location = new System.Drawing.Point(249, 66);
			this.RadioButton2.Name = "RadioButton2";
			this.RadioButton2.Size = new System.Drawing.Size(66, 17);
			this.RadioButton2.TabIndex = 407;
			this.RadioButton2.Text = "Imported";
			this.RadioButton2.UseVisualStyleBackColor = false;
			// 
			// FillByMSVoucherTypeMSParytMSBranchToolStrip
			// 
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.ImageScalingSize = new System.Drawing.Size(20, 20);
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.MSVoucherTypeToolStripLabel1,
				this.MSVoucherTypeToolStripTextBox1,
				this.MSParytToolStripLabel1,
				this.MSParytToolStripTextBox1,
				this.MSBranchToolStripLabel1,
				this.MSBranchToolStripTextBox1,
				this.FillByMSVoucherTypeMSParytMSBranchToolStripButton
			});
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.Location = new System.Drawing.Point(0, 0);
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchToolStrip";
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.Size = new System.Drawing.Size(1440, 25);
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.TabIndex = 409;
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchToolStrip";
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.Visible = false;
			// 
			// MSVoucherTypeToolStripLabel1
			// 
			this.MSVoucherTypeToolStripLabel1.Name = "MSVoucherTypeToolStripLabel1";
			this.MSVoucherTypeToolStripLabel1.Size = new System.Drawing.Size(95, 22);
			this.MSVoucherTypeToolStripLabel1.Text = "MSVoucherType:";
			// 
			// MSVoucherTypeToolStripTextBox1
			// 
			this.MSVoucherTypeToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSVoucherTypeToolStripTextBox1.Name = "MSVoucherTypeToolStripTextBox1";
			this.MSVoucherTypeToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// MSParytToolStripLabel1
			// 
			this.MSParytToolStripLabel1.Name = "MSParytToolStripLabel1";
			this.MSParytToolStripLabel1.Size = new System.Drawing.Size(54, 22);
			this.MSParytToolStripLabel1.Text = "MSParyt:";
			// 
			// MSParytToolStripTextBox1
			// 
			this.MSParytToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSParytToolStripTextBox1.Name = "MSParytToolStripTextBox1";
			this.MSParytToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// MSBranchToolStripLabel1
			// 
			this.MSBranchToolStripLabel1.Name = "MSBranchToolStripLabel1";
			this.MSBranchToolStripLabel1.Size = new System.Drawing.Size(64, 22);
			this.MSBranchToolStripLabel1.Text = "MSBranch:";
			// 
			// MSBranchToolStripTextBox1
			// 
			this.MSBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MSBranchToolStripTextBox1.Name = "MSBranchToolStripTextBox1";
			this.MSBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByMSVoucherTypeMSParytMSBranchToolStripButton
			// 
			this.FillByMSVoucherTypeMSParytMSBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			this.FillByMSVoucherTypeMSParytMSBranchToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchToolStripButton";
			this.FillByMSVoucherTypeMSParytMSBranchToolStripButton.Size = new System.Drawing.Size(222, 22);
			this.FillByMSVoucherTypeMSParytMSBranchToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranch";
			// 
			// RadioButton3
			// 
			this.RadioButton3.AutoSize = true;
			this.RadioButton3.BackColor = System.Drawing.SystemColors.ControlLight;
			this.RadioButton3.ForeColor = System.Drawing.Color.Black;
			this.RadioButton3.Location = new System.Drawing.Point(350, 66);
			this.RadioButton3.Name = "RadioButton3";
			this.RadioButton3.Size = new System.Drawing.Size(36, 17);
			this.RadioButton3.TabIndex = 411;
			this.RadioButton3.Text = "All";
			this.RadioButton3.UseVisualStyleBackColor = false;
			// 
			// StatusTxt
			// 
			this.StatusTxt.Location = new System.Drawing.Point(19, 36);
			this.StatusTxt.Name = "StatusTxt";
			this.StatusTxt.Size = new System.Drawing.Size(100, 20);
			this.StatusTxt.TabIndex = 412;
			// 
			// importcountlbl
			// 
			this.importcountlbl.AutoSize = true;
			this.importcountlbl.Location = new System.Drawing.Point(16, 17);
			this.importcountlbl.Name = "importcountlbl";
			this.importcountlbl.Size = new System.Drawing.Size(13, 13);
			this.importcountlbl.TabIndex = 413;
			this.importcountlbl.Text = "0";
			// 
			// nonimportcountlbl
			// 
			this.nonimportcountlbl.AutoSize = true;
			this.nonimportcountlbl.Location = new System.Drawing.Point(80, 17);
			this.nonimportcountlbl.Name = "nonimportcountlbl";
			this.nonimportcountlbl.Size = new System.Drawing.Size(13, 13);
			this.nonimportcountlbl.TabIndex = 414;
			this.nonimportcountlbl.Text = "0";
			// 
			// FillByMVoucherNameMPartyMBranchToolStrip
			// 
			this.FillByMVoucherNameMPartyMBranchToolStrip.ImageScalingSize = new System.Drawing.Size(20, 20);
			this.FillByMVoucherNameMPartyMBranchToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
				this.MVoucherNameToolStripLabel1,
				this.MVoucherNameToolStripTextBox1,
				this.MPartyToolStripLabel1,
				this.MPartyToolStripTextBox1,
				this.MBranchToolStripLabel1,
				this.MBranchToolStripTextBox1,
				this.FillByMVoucherNameMPartyMBranchToolStripButton
			});
			this.FillByMVoucherNameMPartyMBranchToolStrip.Location = new System.Drawing.Point(0, 0);
			this.FillByMVoucherNameMPartyMBranchToolStrip.Name = "FillByMVoucherNameMPartyMBranchToolStrip";
			this.FillByMVoucherNameMPartyMBranchToolStrip.Size = new System.Drawing.Size(1209, 25);
			this.FillByMVoucherNameMPartyMBranchToolStrip.TabIndex = 416;
			this.FillByMVoucherNameMPartyMBranchToolStrip.Text = "FillByMVoucherNameMPartyMBranchToolStrip";
			this.FillByMVoucherNameMPartyMBranchToolStrip.Visible = false;
			// 
			// MVoucherNameToolStripLabel1
			// 
			this.MVoucherNameToolStripLabel1.Name = "MVoucherNameToolStripLabel1";
			this.MVoucherNameToolStripLabel1.Size = new System.Drawing.Size(96, 22);
			this.MVoucherNameToolStripLabel1.Text = "MVoucherName:";
			// 
			// MVoucherNameToolStripTextBox1
			// 
			this.MVoucherNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MVoucherNameToolStripTextBox1.Name = "MVoucherNameToolStripTextBox1";
			this.MVoucherNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// MPartyToolStripLabel1
			// 
			this.MPartyToolStripLabel1.Name = "MPartyToolStripLabel1";
			this.MPartyToolStripLabel1.Size = new System.Drawing.Size(48, 22);
			this.MPartyToolStripLabel1.Text = "MParty:";
			// 
			// MPartyToolStripTextBox1
			// 
			this.MPartyToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MPartyToolStripTextBox1.Name = "MPartyToolStripTextBox1";
			this.MPartyToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// MBranchToolStripLabel1
			// 
			this.MBranchToolStripLabel1.Name = "MBranchToolStripLabel1";
			this.MBranchToolStripLabel1.Size = new System.Drawing.Size(58, 22);
			this.MBranchToolStripLabel1.Text = "MBranch:";
			// 
			// MBranchToolStripTextBox1
			// 
			this.MBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			this.MBranchToolStripTextBox1.Name = "MBranchToolStripTextBox1";
			this.MBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByMVoucherNameMPartyMBranchToolStripButton
			// 
			this.FillByMVoucherNameMPartyMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			this.FillByMVoucherNameMPartyMBranchToolStripButton.Name = "FillByMVoucherNameMPartyMBranchToolStripButton";
			this.FillByMVoucherNameMPartyMBranchToolStripButton.Size = new System.Drawing.Size(211, 22);
			this.FillByMVoucherNameMPartyMBranchToolStripButton.Text = "FillByMVoucherNameMPartyMBranch";
			// 
			// TransactionSingleTBLTableAdapter
			// 
			this.TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
			// 
			// TableAdapterManager
			// 
			this.TableAdapterManager.AccountGroupHeadTableAdapter = null;
			this.TableAdapterManager.AccountUndersTblTableAdapter = null;
			this.TableAdapterManager.AccTBtblTableAdapter = null;
			this.TableAdapterManager.ActivityMonitor2TableAdapter = null;
			this.TableAdapterManager.AlternativeItemsTableAdapter = null;
			this.TableAdapterManager.AMCTBLTableAdapter = null;
			this.TableAdapterManager.AreaPartyTBLTableAdapter = null;
			this.TableAdapterManager.AttachDocTblTableAdapter = null;
			this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
			this.TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
			this.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
			this.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = null;
			this.TableAdapterManager.BarcodeImageTblTableAdapter = null;
			this.TableAdapterManager.BatchAutoGenTableAdapter = null;
			this.TableAdapterManager.BatchHeadTableAdapter = null;
			this.TableAdapterManager.BranchHeadTblTableAdapter = null;
			this.TableAdapterManager.BudgetAssignTableAdapter = null;
			this.TableAdapterManager.BudgetMainTableAdapter = null;
			this.TableAdapterManager.BVSettleTableAdapter = null;
			this.TableAdapterManager.CategoryHeadTableAdapter = null;
			this.TableAdapterManager.ChartOfAccountsTableAdapter = null;
			this.TableAdapterManager.CLTraItmRptTableAdapter = null;
			this.TableAdapterManager.CLTraSingleRptTableAdapter = null;
			this.TableAdapterManager.CompanyTBLTableAdapter = null;
			this.TableAdapterManager.CounterClossingTableAdapter = null;
			this.TableAdapterManager.CounterTrSummaryTableAdapter = null;
			this.TableAdapterManager.CounterUserLoginTableAdapter = null;
			this.TableAdapterManager.CountryListTBLTableAdapter = null;
			this.TableAdapterManager.CurrencyHeadTableAdapter = null;
			this.TableAdapterManager.CusTAndCTableAdapter = null;
			this.TableAdapterManager.DataEntryUpdTableAdapter = null;
			this.TableAdapterManager.DaySummaryCategoryTableAdapter = null;
			this.TableAdapterManager.DaySummaryItemTableAdapter = null;
			this.TableAdapterManager.DBverTBLTableAdapter = null;
			this.TableAdapterManager.ERGTableAdapter = null;
			this.TableAdapterManager.FinancialYearTBLTableAdapter = null;
			this.TableAdapterManager.FTP_TblTableAdapter = null;
			this.TableAdapterManager.InquiryListTblTableAdapter = null;
			this.TableAdapterManager.InquiryStatusTblTableAdapter = null;
			this.TableAdapterManager.ItemAddonsTableAdapter = null;
			this.TableAdapterManager.ItemDescriptionTableAdapter = null;
			this.TableAdapterManager.ItemGroupTblTableAdapter = null;
			this.TableAdapterManager.ItemHeadSettingsTableAdapter = null;
			this.TableAdapterManager.ItemHeadTblTableAdapter = null;
			this.TableAdapterManager.KOTStatusTBLTableAdapter = null;
			this.TableAdapterManager.LedgerAllMainTableAdapter = null;
			this.TableAdapterManager.LedgerHeadTblTableAdapter = null;
			this.TableAdapterManager.LedgerMainTBLTableAdapter = null;
			this.TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
			this.TableAdapterManager.ManufacturerTblTableAdapter = null;
			this.TableAdapterManager.MOPBankSummaryTableAdapter = null;
			this.TableAdapterManager.MOPCreditSummaryTableAdapter = null;
			this.TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
			this.TableAdapterManager.MOPSummaryTableAdapter = null;
			this.TableAdapterManager.MOPUserSummaryTableAdapter = null;
			this.TableAdapterManager.NotesTBLTableAdapter = null;
			this.TableAdapterManager.OrderMgmtTableAdapter = null;
			this.TableAdapterManager.OrderTBLTableAdapter = null;
			this.TableAdapterManager.PandLAccountTableAdapter = null;
			this.TableAdapterManager.PandLVerticalTBLTableAdapter = null;
			this.TableAdapterManager.PartyDataTableAdapter = null;
			this.TableAdapterManager.PaymentFileTBLTableAdapter = null;
			this.TableAdapterManager.PayRollTableAdapter = null;
			this.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = null;
			this.TableAdapterManager.PRAttendanceTBLTableAdapter = null;
			this.TableAdapterManager.PREmployeeTBLTableAdapter = null;
			this.TableAdapterManager.ProfitMarginTBLTableAdapter = null;
			this.TableAdapterManager.ProjectHeadTableAdapter = null;
			this.TableAdapterManager.ProjectItemHeadTableAdapter = null;
			this.TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
			this.TableAdapterManager.RackHeadTblTableAdapter = null;
			this.TableAdapterManager.ReminderTableAdapter = null;
			this.TableAdapterManager.ReportTittleTableAdapter = null;
			this.TableAdapterManager.SectionsTBLTableAdapter = null;
			this.TableAdapterManager.SerialsLedTBLTableAdapter = null;
			this.TableAdapterManager.SerialsTBLTableAdapter = null;
			this.TableAdapterManager.ShiftsTableAdapter = null;
			this.TableAdapterManager.ShiftTenderTblTableAdapter = null;
			this.TableAdapterManager.SMSSettingsTBLTableAdapter = null;
			this.TableAdapterManager.SMSStoreTBLTableAdapter = null;
			this.TableAdapterManager.SMSTemplateTBLTableAdapter = null;
			this.TableAdapterManager.StateListTBLTableAdapter = null;
			this.TableAdapterManager.StkRptWidthRpTableAdapter = null;
			this.TableAdapterManager.StockLocationHeadTableAdapter = null;
			this.TableAdapterManager.StockOrderRequestTableAdapter = null;
			this.TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
			this.TableAdapterManager.SummariseSingleRptTableAdapter = null;
			this.TableAdapterManager.TaxCategoryHeadTableAdapter = null;
			this.TableAdapterManager.TaxHeadTblTableAdapter = null;
			this.TableAdapterManager.TaxSummaryTBLTableAdapter = null;
			this.TableAdapterManager.TradingAccountTableAdapter = null;
			this.TableAdapterManager.TransactionSingleTBLTableAdapter = this.TransactionSingleTBLTableAdapter;
			this.TableAdapterManager.TransactionsTBLTableAdapter = this.TransactionsTBLTableAdapter;
			this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
			this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
			this.TableAdapterManager.UnitTblTableAdapter = null;
			this.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
			this.TableAdapterManager.UserAcc2TableAdapter = null;
			this.TableAdapterManager.UsrPrmissTableAdapter = null;
			this.TableAdapterManager.VCRefHeadTableAdapter = null;
			this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
			this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
			this.TableAdapterManager.WIPCategoryHeadTableAdapter = null;
			this.TableAdapterManager.WIPStagesTableAdapter = null;
			this.TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
			this.TableAdapterManager.ZPOSReportTableAdapter = null;
			// 
			// TransactionsTBLTableAdapter
			// 
			this.TransactionsTBLTableAdapter.ClearBeforeFill = true;
			// 
			// VoucherSettingTBLTableAdapter
			// 
			this.VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
			// 
			// RadioButton4
			// 
			this.RadioButton4.AutoSize = true;
			this.RadioButton4.BackColor = System.Drawing.SystemColors.ControlLight;
			this.RadioButton4.ForeColor = System.Drawing.Color.Black;
			this.RadioButton4.Location = new System.Drawing.Point(123, 66);
			this.RadioButton4.Name = "RadioButton4";
			this.RadioButton4.Size = new System.Drawing.Size(105, 17);
			this.RadioButton4.TabIndex = 417;
			this.RadioButton4.Text = "Partially Imported";
			this.RadioButton4.UseVisualStyleBackColor = false;
			// 
			// GroupBox1
			// 
			this.GroupBox1.Controls.Add(this.nonimportcountlbl);
			this.GroupBox1.Controls.Add(this.importcountlbl);
			this.GroupBox1.Controls.Add(this.StatusTxt);
			this.GroupBox1.Location = new System.Drawing.Point(840, 700);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new System.Drawing.Size(141, 14);
			this.GroupBox1.TabIndex = 418;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "PartialImportCalculation";
			// 
			// SelectAllBtn
			// 
			this.SelectAllBtn.BackColor = System.Drawing.Color.Teal;
			this.SelectAllBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.SelectAllBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.SelectAllBtn.FlatAppearance.BorderSize = 0;
			this.SelectAllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.SelectAllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.SelectAllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.SelectAllBtn.Font = new System.Drawing.Font("Arial", 12F);
			this.SelectAllBtn.ForeColor = System.Drawing.Color.White;
			this.SelectAllBtn.Location = new System.Drawing.Point(405, 511);
			this.SelectAllBtn.Name = "SelectAllBtn";
			this.SelectAllBtn.Size = new System.Drawing.Size(85, 29);
			this.SelectAllBtn.TabIndex = 419;
			this.SelectAllBtn.Text = "Select All";
			this.SelectAllBtn.UseVisualStyleBackColor = false;
			// 
			// CheckBox1
			// 
			this.CheckBox1.AutoSize = true;
			this.CheckBox1.Location = new System.Drawing.Point(496, 523);
			this.CheckBox1.Name = "CheckBox1";
			this.CheckBox1.Size = new System.Drawing.Size(85, 17);
			this.CheckBox1.TabIndex = 420;
			this.CheckBox1.Text = "Import Again";
			this.CheckBox1.UseVisualStyleBackColor = true;
			// 
			// ImportAgainBtn
			// 
			this.ImportAgainBtn.BackColor = System.Drawing.Color.Crimson;
			this.ImportAgainBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.ImportAgainBtn.Enabled = false;
			this.ImportAgainBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.ImportAgainBtn.FlatAppearance.BorderSize = 0;
			this.ImportAgainBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.ImportAgainBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.ImportAgainBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.ImportAgainBtn.Font = new System.Drawing.Font("Arial", 12F);
			this.ImportAgainBtn.ForeColor = System.Drawing.Color.White;
			this.ImportAgainBtn.Location = new System.Drawing.Point(801, 511);
			this.ImportAgainBtn.Name = "ImportAgainBtn";
			this.ImportAgainBtn.Size = new System.Drawing.Size(224, 29);
			this.ImportAgainBtn.TabIndex = 421;
			this.ImportAgainBtn.Text = "Import Again  >>";
			this.ImportAgainBtn.UseVisualStyleBackColor = false;
			this.ImportAgainBtn.Visible = false;
			// 
			// DontCloseChk
			// 
			this.DontCloseChk.AutoSize = true;
			this.DontCloseChk.Location = new System.Drawing.Point(717, 523);
			this.DontCloseChk.Name = "DontCloseChk";
			this.DontCloseChk.Size = new System.Drawing.Size(78, 17);
			this.DontCloseChk.TabIndex = 422;
			this.DontCloseChk.Text = "Dont Close";
			this.DontCloseChk.UseVisualStyleBackColor = true;
			// 
			// PrefixLabel
			// 
			PrefixLabel.AutoSize = true;
			PrefixLabel.Enabled = false;
			PrefixLabel.Location = new System.Drawing.Point(447, 671);
			PrefixLabel.Name = "PrefixLabel";
			PrefixLabel.Size = new System.Drawing.Size(36, 13);
			PrefixLabel.TabIndex = 0;
			PrefixLabel.Text = "Prefix:";
			// 
			// SuffixLabel
			// 
			SuffixLabel.AutoSize = true;
			SuffixLabel.Enabled = false;
			SuffixLabel.Location = new System.Drawing.Point(447, 706);
			SuffixLabel.Name = "SuffixLabel";
			SuffixLabel.Size = new System.Drawing.Size(36, 13);
			SuffixLabel.TabIndex = 2;
			SuffixLabel.Text = "Suffix:";
			// 
			// MSStkLocationLabel
			// 
			MSStkLocationLabel.AutoSize = true;
			MSStkLocationLabel.Location = new System.Drawing.Point(646, 668);
			MSStkLocationLabel.Name = "MSStkLocationLabel";
			MSStkLocationLabel.Size = new System.Drawing.Size(86, 13);
			MSStkLocationLabel.TabIndex = 0;
			MSStkLocationLabel.Text = "MSStk Location:";
			// 
			// ItemHeadTblBindingSource
			// 
			this.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
			this.ItemHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// ItemHeadTblTableAdapter
			// 
			this.ItemHeadTblTableAdapter.ClearBeforeFill = true;
			// 
			// ItemCodeTextBox
			// 
			this.ItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemCode", true));
			this.ItemCodeTextBox.Enabled = false;
			this.ItemCodeTextBox.Location = new System.Drawing.Point(215, 767);
			this.ItemCodeTextBox.Name = "ItemCodeTextBox";
			this.ItemCodeTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemCodeTextBox.TabIndex = 1;
			// 
			// ItemCodeLabel
			// 
			ItemCodeLabel.AutoSize = true;
			ItemCodeLabel.Location = new System.Drawing.Point(151, 770);
			ItemCodeLabel.Name = "ItemCodeLabel";
			ItemCodeLabel.Size = new System.Drawing.Size(58, 13);
			ItemCodeLabel.TabIndex = 0;
			ItemCodeLabel.Text = "Item Code:";
			// 
			// ItemCostRateLabel
			// 
			ItemCostRateLabel.AutoSize = true;
			ItemCostRateLabel.Location = new System.Drawing.Point(129, 794);
			ItemCostRateLabel.Name = "ItemCostRateLabel";
			ItemCostRateLabel.Size = new System.Drawing.Size(80, 13);
			ItemCostRateLabel.TabIndex = 2;
			ItemCostRateLabel.Text = "Item Cost Rate:";
			// 
			// ItemCostRateTextBox
			// 
			this.ItemCostRateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemCostRate", true));
			this.ItemCostRateTextBox.Enabled = false;
			this.ItemCostRateTextBox.Location = new System.Drawing.Point(215, 791);
			this.ItemCostRateTextBox.Name = "ItemCostRateTextBox";
			this.ItemCostRateTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemCostRateTextBox.TabIndex = 3;
			// 
			// ConvItemCodeLabel
			// 
			ConvItemCodeLabel.AutoSize = true;
			ConvItemCodeLabel.Location = new System.Drawing.Point(358, 766);
			ConvItemCodeLabel.Name = "ConvItemCodeLabel";
			ConvItemCodeLabel.Size = new System.Drawing.Size(86, 13);
			ConvItemCodeLabel.TabIndex = 0;
			ConvItemCodeLabel.Text = "Conv Item Code:";
			// 
			// ConvMainUnitLabel
			// 
			ConvMainUnitLabel.AutoSize = true;
			ConvMainUnitLabel.Location = new System.Drawing.Point(361, 792);
			ConvMainUnitLabel.Name = "ConvMainUnitLabel";
			ConvMainUnitLabel.Size = new System.Drawing.Size(83, 13);
			ConvMainUnitLabel.TabIndex = 2;
			ConvMainUnitLabel.Text = "Conv Main Unit:";
			// 
			// ConvCostPriceLabel
			// 
			ConvCostPriceLabel.AutoSize = true;
			ConvCostPriceLabel.Location = new System.Drawing.Point(358, 818);
			ConvCostPriceLabel.Name = "ConvCostPriceLabel";
			ConvCostPriceLabel.Size = new System.Drawing.Size(86, 13);
			ConvCostPriceLabel.TabIndex = 0;
			ConvCostPriceLabel.Text = "Conv Cost Price:";
			// 
			// ComboBox1
			// 
			this.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.ComboBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.ComboBox1.FormattingEnabled = true;
			this.ComboBox1.Items.AddRange(new object[] {
				"Delivery Note",
				"Quotation",
				"Sales Order",
				"Receipt Note",
				"Purchase Order",
				"Sales",
				"Job Card",
				"Proforma Invoice"
			});
			this.ComboBox1.Location = new System.Drawing.Point(15, 88);
			this.ComboBox1.Name = "ComboBox1";
			this.ComboBox1.Size = new System.Drawing.Size(264, 28);
			this.ComboBox1.TabIndex = 423;
			// 
			// searchbtn
			// 
			this.searchbtn.BackColor = System.Drawing.Color.Teal;
			this.searchbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.searchbtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.searchbtn.FlatAppearance.BorderSize = 0;
			this.searchbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.searchbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.searchbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.searchbtn.Font = new System.Drawing.Font("Arial", 12F);
			this.searchbtn.ForeColor = System.Drawing.Color.White;
			this.searchbtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.searchbtn.Location = new System.Drawing.Point(282, 86);
			this.searchbtn.Name = "searchbtn";
			this.searchbtn.Size = new System.Drawing.Size(104, 32);
			this.searchbtn.TabIndex = 424;
			this.searchbtn.Text = "Search";
			this.searchbtn.UseVisualStyleBackColor = false;
			// 
			// Label1
			// 
			this.Label1.BackColor = System.Drawing.SystemColors.ControlLight;
			this.Label1.Location = new System.Drawing.Point(3, 50);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(397, 496);
			this.Label1.TabIndex = 425;
			// 
			// Label2
			// 
			this.Label2.BackColor = System.Drawing.Color.Teal;
			this.Label2.Location = new System.Drawing.Point(12, 86);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(270, 32);
			this.Label2.TabIndex = 426;
			// 
			// UnitConvertionHeadBindingSource
			// 
			this.UnitConvertionHeadBindingSource.DataMember = "UnitConvertionHead";
			this.UnitConvertionHeadBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// UnitConvertionHeadTableAdapter
			// 
			this.UnitConvertionHeadTableAdapter.ClearBeforeFill = true;
			// 
			// ConvItemCodeTextBox
			// 
			this.ConvItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UnitConvertionHeadBindingSource, "ConvItemCode", true));
			this.ConvItemCodeTextBox.Location = new System.Drawing.Point(450, 763);
			this.ConvItemCodeTextBox.Name = "ConvItemCodeTextBox";
			this.ConvItemCodeTextBox.Size = new System.Drawing.Size(100, 20);
			this.ConvItemCodeTextBox.TabIndex = 1;
			// 
			// ConvMainUnitTextBox
			// 
			this.ConvMainUnitTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UnitConvertionHeadBindingSource, "ConvMainUnit", true));
			this.ConvMainUnitTextBox.Location = new System.Drawing.Point(450, 789);
			this.ConvMainUnitTextBox.Name = "ConvMainUnitTextBox";
			this.ConvMainUnitTextBox.Size = new System.Drawing.Size(100, 20);
			this.ConvMainUnitTextBox.TabIndex = 3;
			// 
			// ConvCostPriceTextBox
			// 
			this.ConvCostPriceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UnitConvertionHeadBindingSource, "ConvCostPrice", true));
			this.ConvCostPriceTextBox.Location = new System.Drawing.Point(450, 815);
			this.ConvCostPriceTextBox.Name = "ConvCostPriceTextBox";
			this.ConvCostPriceTextBox.Size = new System.Drawing.Size(100, 20);
			this.ConvCostPriceTextBox.TabIndex = 1;
			// 
			// StkBlkTxt
			// 
			this.StkBlkTxt.Enabled = false;
			this.StkBlkTxt.Location = new System.Drawing.Point(1072, 224);
			this.StkBlkTxt.Name = "StkBlkTxt";
			this.StkBlkTxt.Size = new System.Drawing.Size(100, 20);
			this.StkBlkTxt.TabIndex = 428;
			// 
			// ItemLastCostTextBox
			// 
			this.ItemLastCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemLastCost", true));
			this.ItemLastCostTextBox.Location = new System.Drawing.Point(215, 818);
			this.ItemLastCostTextBox.Name = "ItemLastCostTextBox";
			this.ItemLastCostTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemLastCostTextBox.TabIndex = 1;
			// 
			// ItemLastCostLabel
			// 
			ItemLastCostLabel.AutoSize = true;
			ItemLastCostLabel.Location = new System.Drawing.Point(132, 821);
			ItemLastCostLabel.Name = "ItemLastCostLabel";
			ItemLastCostLabel.Size = new System.Drawing.Size(77, 13);
			ItemLastCostLabel.TabIndex = 0;
			ItemLastCostLabel.Text = "Item Last Cost:";
			// 
			// ItemAverageCostTextBox
			// 
			this.ItemAverageCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemAverageCost", true));
			this.ItemAverageCostTextBox.Location = new System.Drawing.Point(215, 844);
			this.ItemAverageCostTextBox.Name = "ItemAverageCostTextBox";
			this.ItemAverageCostTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemAverageCostTextBox.TabIndex = 1;
			// 
			// ItemAverageCostLabel
			// 
			ItemAverageCostLabel.AutoSize = true;
			ItemAverageCostLabel.Location = new System.Drawing.Point(112, 847);
			ItemAverageCostLabel.Name = "ItemAverageCostLabel";
			ItemAverageCostLabel.Size = new System.Drawing.Size(97, 13);
			ItemAverageCostLabel.TabIndex = 0;
			ItemAverageCostLabel.Text = "Item Average Cost:";
			// 
			// ItemLandingCostTextBox
			// 
			this.ItemLandingCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemLandingCost", true));
			this.ItemLandingCostTextBox.Location = new System.Drawing.Point(215, 870);
			this.ItemLandingCostTextBox.Name = "ItemLandingCostTextBox";
			this.ItemLandingCostTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemLandingCostTextBox.TabIndex = 1;
			// 
			// ItemLandingCostLabel
			// 
			ItemLandingCostLabel.AutoSize = true;
			ItemLandingCostLabel.Location = new System.Drawing.Point(114, 873);
			ItemLandingCostLabel.Name = "ItemLandingCostLabel";
			ItemLandingCostLabel.Size = new System.Drawing.Size(95, 13);
			ItemLandingCostLabel.TabIndex = 0;
			ItemLandingCostLabel.Text = "Item Landing Cost:";
			// 
			// ConvLastCostTextBox
			// 
			this.ConvLastCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UnitConvertionHeadBindingSource, "ConvLastCost", true));
			this.ConvLastCostTextBox.Location = new System.Drawing.Point(450, 841);
			this.ConvLastCostTextBox.Name = "ConvLastCostTextBox";
			this.ConvLastCostTextBox.Size = new System.Drawing.Size(100, 20);
			this.ConvLastCostTextBox.TabIndex = 1;
			// 
			// ConvLastCostLabel
			// 
			ConvLastCostLabel.AutoSize = true;
			ConvLastCostLabel.Location = new System.Drawing.Point(362, 844);
			ConvLastCostLabel.Name = "ConvLastCostLabel";
			ConvLastCostLabel.Size = new System.Drawing.Size(82, 13);
			ConvLastCostLabel.TabIndex = 0;
			ConvLastCostLabel.Text = "Conv Last Cost:";
			// 
			// ConvAverageCostTextBox
			// 
			this.ConvAverageCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UnitConvertionHeadBindingSource, "ConvAverageCost", true));
			this.ConvAverageCostTextBox.Location = new System.Drawing.Point(450, 870);
			this.ConvAverageCostTextBox.Name = "ConvAverageCostTextBox";
			this.ConvAverageCostTextBox.Size = new System.Drawing.Size(100, 20);
			this.ConvAverageCostTextBox.TabIndex = 1;
			// 
			// ConvAverageCostLabel
			// 
			ConvAverageCostLabel.AutoSize = true;
			ConvAverageCostLabel.Location = new System.Drawing.Point(342, 873);
			ConvAverageCostLabel.Name = "ConvAverageCostLabel";
			ConvAverageCostLabel.Size = new System.Drawing.Size(102, 13);
			ConvAverageCostLabel.TabIndex = 0;
			ConvAverageCostLabel.Text = "Conv Average Cost:";
			// 
			// ConvLandingCostTextBox
			// 
			this.ConvLandingCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UnitConvertionHeadBindingSource, "ConvLandingCost", true));
			this.ConvLandingCostTextBox.Location = new System.Drawing.Point(450, 896);
			this.ConvLandingCostTextBox.Name = "ConvLandingCostTextBox";
			this.ConvLandingCostTextBox.Size = new System.Drawing.Size(100, 20);
			this.ConvLandingCostTextBox.TabIndex = 1;
			// 
			// ConvLandingCostLabel
			// 
			ConvLandingCostLabel.AutoSize = true;
			ConvLandingCostLabel.Location = new System.Drawing.Point(344, 899);
			ConvLandingCostLabel.Name = "ConvLandingCostLabel";
			ConvLandingCostLabel.Size = new System.Drawing.Size(100, 13);
			ConvLandingCostLabel.TabIndex = 0;
			ConvLandingCostLabel.Text = "Conv Landing Cost:";
			// 
			// ImportingFrm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.BackColor = System.Drawing.Color.White;
			this.ClientSize = new System.Drawing.Size(1032, 550);
			this.Controls.Add(ConvLandingCostLabel);
			this.Controls.Add(this.ConvLandingCostTextBox);
			this.Controls.Add(ConvAverageCostLabel);
			this.Controls.Add(this.ConvAverageCostTextBox);
			this.Controls.Add(ConvLastCostLabel);
			this.Controls.Add(this.ConvLastCostTextBox);
			this.Controls.Add(ItemLandingCostLabel);
			this.Controls.Add(this.ItemLandingCostTextBox);
			this.Controls.Add(ItemAverageCostLabel);
			this.Controls.Add(this.ItemAverageCostTextBox);
			this.Controls.Add(ItemLastCostLabel);
			this.Controls.Add(this.ItemLastCostTextBox);
			this.Controls.Add(this.StkBlkTxt);
			this.Controls.Add(ConvCostPriceLabel);
			this.Controls.Add(this.ConvCostPriceTextBox);
			this.Controls.Add(ConvMainUnitLabel);
			this.Controls.Add(this.ConvMainUnitTextBox);
			this.Controls.Add(ConvItemCodeLabel);
			this.Controls.Add(this.ConvItemCodeTextBox);
			this.Controls.Add(this.ComboBox1);
			this.Controls.Add(this.searchbtn);
			this.Controls.Add(this.Label2);
			this.Controls.Add(ItemCostRateLabel);
			this.Controls.Add(this.ItemCostRateTextBox);
			this.Controls.Add(ItemCodeLabel);
			this.Controls.Add(this.ItemCodeTextBox);
			this.Controls.Add(this.DontCloseChk);
			this.Controls.Add(this.ImportAgainBtn);
			this.Controls.Add(this.CheckBox1);
			this.Controls.Add(this.SelectAllBtn);
			this.Controls.Add(this.GroupBox1);
			this.Controls.Add(this.RadioButton4);
			this.Controls.Add(this.RadioButton3);
			this.Controls.Add(this.RadioButton2);
			this.Controls.Add(this.RadioButton1);
			this.Controls.Add(MSStkLocationLabel);
			this.Controls.Add(this.MSStkLocationTextBox);
			this.Controls.Add(SuffixLabel);
			this.Controls.Add(this.SuffixTextBox);
			this.Controls.Add(PrefixLabel);
			this.Controls.Add(this.PrefixTextBox);
			this.Controls.Add(this.ChkCount);
			this.Controls.Add(this.QtyDisplay);
			this.Controls.Add(this.ProcessBtn);
			this.Controls.Add(this.TransactionsTBLDataGridView1);
			this.Controls.Add(this.Panel2);
			this.Controls.Add(this.TransactionSingleTBLDataGridView);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.TransactionSingleTBLBindingNavigator);
			this.Controls.Add(this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip);
			this.Controls.Add(this.FillByMSVoucherTypeMSParytMSBranchToolStrip);
			this.Controls.Add(this.FillByMVoucherNameMPartyMBranchToolStrip);
			this.Controls.Add(this.ShapeContainer1);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
			this.Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
			this.Name = "ImportingFrm";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "ImportingFrm";
			((System.ComponentModel.ISupportInitialize)this.TransactionsTBLDataGridView1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TransactionSingleTBLBindingNavigator).EndInit();
			this.TransactionSingleTBLBindingNavigator.ResumeLayout(false);
			this.TransactionSingleTBLBindingNavigator.PerformLayout();
			this.Panel2.ResumeLayout(false);
			this.Panel2.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.VoucherSettingTBLBindingSource).EndInit();
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ResumeLayout(false);
			this.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.PerformLayout();
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.ResumeLayout(false);
			this.FillByMSVoucherTypeMSParytMSBranchToolStrip.PerformLayout();
			this.FillByMVoucherNameMPartyMBranchToolStrip.ResumeLayout(false);
			this.FillByMVoucherNameMPartyMBranchToolStrip.PerformLayout();
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.ItemHeadTblBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.UnitConvertionHeadBindingSource).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
