using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class ImportingFrmV3 : global::System.Windows.Forms.Form
	{
		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			components = new global::System.ComponentModel.Container();
			global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new global::System.Windows.Forms.DataGridViewCellStyle();
			global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new global::System.Windows.Forms.DataGridViewCellStyle();
			global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new global::System.Windows.Forms.DataGridViewCellStyle();
			global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new global::System.Windows.Forms.DataGridViewCellStyle();
			global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle6 = new global::System.Windows.Forms.DataGridViewCellStyle();
			global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new global::System.Windows.Forms.DataGridViewCellStyle();
			global::System.Windows.Forms.Label PrefixLabel;
			global::System.Windows.Forms.Label SuffixLabel;
			global::System.Windows.Forms.Label MSStkLocationLabel;
			global::System.Windows.Forms.Label ItemCodeLabel;
			global::System.Windows.Forms.Label ItemCostRateLabel;
			global::System.Windows.Forms.Label ConvItemCodeLabel;
			global::System.Windows.Forms.Label ConvMainUnitLabel;
			global::System.Windows.Forms.Label ConvCostPriceLabel;
			global::System.Windows.Forms.Label ItemLastCostLabel;
			global::System.Windows.Forms.Label ItemAverageCostLabel;
			global::System.Windows.Forms.Label ItemLandingCostLabel;
			global::System.Windows.Forms.Label ConvLastCostLabel;
			global::System.Windows.Forms.Label ConvAverageCostLabel;
			global::System.Windows.Forms.Label ConvLandingCostLabel;
			global::System.ComponentModel.ComponentResourceManager resources = new global::System.ComponentModel.ComponentResourceManager(typeof(ImportingFrmV3));
			TransactionsTBLDataGridView1 = new global::System.Windows.Forms.DataGridView();
			DataGridViewTextBoxColumn111 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn112 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn113 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn115 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn116 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn119 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn120 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn121 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn122 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn124 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn125 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn126 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn127 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn128 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn129 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn130 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn131 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn132 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn133 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn134 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn135 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn136 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn137 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn138 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn139 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn140 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn141 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn142 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn143 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn144 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn145 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn146 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn147 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn148 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn149 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn150 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn151 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn152 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn153 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn154 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn155 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn156 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn157 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn158 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn159 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn160 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn161 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn162 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn163 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn164 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn165 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn166 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn167 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn168 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn169 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn170 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn171 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn172 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn173 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn174 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn176 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn177 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn178 = new global::System.Windows.Forms.DataGridViewCheckBoxColumn();
			MBatchPackingDt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MItemDescription = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImportingReference = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MPartyItemReference = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MWarranty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MCountryOfOrigin = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MCustomize1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MCustomize2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MCustomize3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImportVoucher = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImportVoucherNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImportVoucherReference = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImportVoucherDate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MStkLocation = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MProjectRef = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MArea = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MTotalCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MTAXCatShortNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MRateExtraAddDivided = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MTotalLandingCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MLandingCostPerUnit = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MPartyState = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MPartyStateCode = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MGSTTransactonType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MGSTBusinessType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvCurrencyNM = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvCurrencyRate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvItemRate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvPriceTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvDiscTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvNetPrice = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvTaxTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MConvNetTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUpdRetaiPricePer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUpdRetaiPriceAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUpdWholesalePricePer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUpdWholesalePriceAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUpdMRPPer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUpdMRPAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSection = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MServiceReminder = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MServiceRemindDays = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MServiceDueDate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MDueTittle = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MNonTaxableValue = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MOrderType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSOrderRef = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MProfitPer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MFreeQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MFreeAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MFreePandL = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MCountedQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MNetCosting = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MCoxtPlusTax = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MOrderID = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MPrint = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MKOTPass = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MRebatePer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MRebateAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MRebateSupplier = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MLastCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MLastCostTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MAverageCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MAverageCostTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MlandingCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MlandingCostTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImageURL = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImage = new global::System.Windows.Forms.DataGridViewImageColumn();
			MUniqueLineIDVoucher = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MImportedQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MPendingQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			QtyImport = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MUniqueLineIDTargetVcType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			TransactionsTBLBindingSource = new global::System.Windows.Forms.BindingSource(components);
			DordaFenDBDataSet = new DordaFenDBDataSet();
			TransactionSingleTBLDataGridView = new global::System.Windows.Forms.DataGridView();
			DataGridViewTextBoxColumn118 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSVoucherName = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn114 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn117 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn123 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSProcessStatus = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSStkLocation = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSTotalQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSNetTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSConvCurrencyNM = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSConvCurrencyRate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef4 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef5 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef6 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef7 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef8 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef9 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRef10 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRoudSymbol = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSRoud = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			MSNarration = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
			TransactionSingleTBLBindingSource = new global::System.Windows.Forms.BindingSource(components);
			ProcessBtn = new global::System.Windows.Forms.Button();
			Label45 = new global::System.Windows.Forms.Label();
			Button2 = new global::System.Windows.Forms.Button();
			TransactionSingleTBLBindingNavigator = new global::System.Windows.Forms.BindingNavigator(components);
			BindingNavigatorAddNewItem = new global::System.Windows.Forms.ToolStripButton();
			BindingNavigatorCountItem = new global::System.Windows.Forms.ToolStripLabel();
			BindingNavigatorDeleteItem = new global::System.Windows.Forms.ToolStripButton();
			BindingNavigatorMoveFirstItem = new global::System.Windows.Forms.ToolStripButton();
			BindingNavigatorMovePreviousItem = new global::System.Windows.Forms.ToolStripButton();
			BindingNavigatorSeparator = new global::System.Windows.Forms.ToolStripSeparator();
			BindingNavigatorPositionItem = new global::System.Windows.Forms.ToolStripTextBox();
			BindingNavigatorSeparator1 = new global::System.Windows.Forms.ToolStripSeparator();
			BindingNavigatorMoveNextItem = new global::System.Windows.Forms.ToolStripButton();
			BindingNavigatorMoveLastItem = new global::System.Windows.Forms.ToolStripButton();
			BindingNavigatorSeparator2 = new global::System.Windows.Forms.ToolStripSeparator();
			TransactionSingleTBLBindingNavigatorSaveItem = new global::System.Windows.Forms.ToolStripButton();
			Panel2 = new global::System.Windows.Forms.Panel();
			RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
			ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
			QtyDisplay = new global::System.Windows.Forms.Button();
			ChkCount = new global::System.Windows.Forms.Button();
			PrefixTextBox = new global::System.Windows.Forms.TextBox();
			VoucherSettingTBLBindingSource = new global::System.Windows.Forms.BindingSource(components);
			SuffixTextBox = new global::System.Windows.Forms.TextBox();
			MSStkLocationTextBox = new global::System.Windows.Forms.TextBox();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip = new global::System.Windows.Forms.ToolStrip();
			MSVoucherTypeToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
			MSVoucherTypeToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
			MSParytToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
			MSParytToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
			MSBranchToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
			MSBranchToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
			MSProcessStatusToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
			MSProcessStatusToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton = new global::System.Windows.Forms.ToolStripButton();
			RadioButton1 = new global::System.Windows.Forms.RadioButton();
			RadioButton2 = new global::System.Windows.Forms.RadioButton();
			FillByMSVoucherTypeMSParytMSBranchToolStrip = new global::System.Windows.Forms.ToolStrip();
			MSVoucherTypeToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MSVoucherTypeToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			MSParytToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MSParytToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			MSBranchToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MSBranchToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			FillByMSVoucherTypeMSParytMSBranchToolStripButton = new global::System.Windows.Forms.ToolStripButton();
			RadioButton3 = new global::System.Windows.Forms.RadioButton();
			StatusTxt = new global::System.Windows.Forms.TextBox();
			importcountlbl = new global::System.Windows.Forms.Label();
			nonimportcountlbl = new global::System.Windows.Forms.Label();
			FillByMVoucherNameMPartyMBranchToolStrip = new global::System.Windows.Forms.ToolStrip();
			MVoucherNameToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MVoucherNameToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			MPartyToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MPartyToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			MBranchToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MBranchToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			FillByMVoucherNameMPartyMBranchToolStripButton = new global::System.Windows.Forms.ToolStripButton();
			RadioButton4 = new global::System.Windows.Forms.RadioButton();
			GroupBox1 = new global::System.Windows.Forms.GroupBox();
			SelectAllBtn = new global::System.Windows.Forms.Button();
			CheckBox1 = new global::System.Windows.Forms.CheckBox();
			ImportAgainBtn = new global::System.Windows.Forms.Button();
			DontCloseChk = new global::System.Windows.Forms.CheckBox();
			ItemCodeTextBox = new global::System.Windows.Forms.TextBox();
			ItemHeadTblBindingSource = new global::System.Windows.Forms.BindingSource(components);
			ItemCostRateTextBox = new global::System.Windows.Forms.TextBox();
			ComboBox1 = new global::System.Windows.Forms.ComboBox();
			searchbtn = new global::System.Windows.Forms.Button();
			Label1 = new global::System.Windows.Forms.Label();
			Label2 = new global::System.Windows.Forms.Label();
			ConvItemCodeTextBox = new global::System.Windows.Forms.TextBox();
			UnitConvertionHeadBindingSource = new global::System.Windows.Forms.BindingSource(components);
			ConvMainUnitTextBox = new global::System.Windows.Forms.TextBox();
			ConvCostPriceTextBox = new global::System.Windows.Forms.TextBox();
			StkBlkTxt = new global::System.Windows.Forms.TextBox();
			ItemLastCostTextBox = new global::System.Windows.Forms.TextBox();
			ItemAverageCostTextBox = new global::System.Windows.Forms.TextBox();
			ItemLandingCostTextBox = new global::System.Windows.Forms.TextBox();
			ConvLastCostTextBox = new global::System.Windows.Forms.TextBox();
			ConvAverageCostTextBox = new global::System.Windows.Forms.TextBox();
			ConvLandingCostTextBox = new global::System.Windows.Forms.TextBox();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip = new global::System.Windows.Forms.ToolStrip();
			MSVoucherTypeToolStripLabel2 = new global::System.Windows.Forms.ToolStripLabel();
			MSVoucherTypeToolStripTextBox2 = new global::System.Windows.Forms.ToolStripTextBox();
			MSParytToolStripLabel2 = new global::System.Windows.Forms.ToolStripLabel();
			MSParytToolStripTextBox2 = new global::System.Windows.Forms.ToolStripTextBox();
			MSBranchToolStripLabel2 = new global::System.Windows.Forms.ToolStripLabel();
			MSBranchToolStripTextBox2 = new global::System.Windows.Forms.ToolStripTextBox();
			MSProcessStatusToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
			MSProcessStatusToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton = new global::System.Windows.Forms.ToolStripButton();
			TransactionSingleTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
			TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
			TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
			VoucherSettingTBLTableAdapter = new DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
			ItemHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
			UnitConvertionHeadTableAdapter = new DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter();
			PrefixLabel = new global::System.Windows.Forms.Label();
			SuffixLabel = new global::System.Windows.Forms.Label();
			MSStkLocationLabel = new global::System.Windows.Forms.Label();
			ItemCodeLabel = new global::System.Windows.Forms.Label();
			ItemCostRateLabel = new global::System.Windows.Forms.Label();
			ConvItemCodeLabel = new global::System.Windows.Forms.Label();
			ConvMainUnitLabel = new global::System.Windows.Forms.Label();
			ConvCostPriceLabel = new global::System.Windows.Forms.Label();
			ItemLastCostLabel = new global::System.Windows.Forms.Label();
			ItemAverageCostLabel = new global::System.Windows.Forms.Label();
			ItemLandingCostLabel = new global::System.Windows.Forms.Label();
			ConvLastCostLabel = new global::System.Windows.Forms.Label();
			ConvAverageCostLabel = new global::System.Windows.Forms.Label();
			ConvLandingCostLabel = new global::System.Windows.Forms.Label();
			chk = new global::System.Windows.Forms.Button();
			((global::System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView1).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingNavigator).BeginInit();
			TransactionSingleTBLBindingNavigator.SuspendLayout();
			Panel2.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.SuspendLayout();
			FillByMSVoucherTypeMSParytMSBranchToolStrip.SuspendLayout();
			FillByMVoucherNameMPartyMBranchToolStrip.SuspendLayout();
			GroupBox1.SuspendLayout();
			((global::System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
			((global::System.ComponentModel.ISupportInitialize)UnitConvertionHeadBindingSource).BeginInit();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.SuspendLayout();
			SuspendLayout();
			// 
			// PrefixLabel
			// 
			PrefixLabel.AutoSize = true;
			PrefixLabel.Enabled = false;
			PrefixLabel.Location = new global::System.Drawing.Point(447, 671);
			PrefixLabel.Name = "PrefixLabel";
			PrefixLabel.Size = new global::System.Drawing.Size(36, 13);
			PrefixLabel.TabIndex = 0;
			PrefixLabel.Text = "Prefix:";
			// 
			// SuffixLabel
			// 
			SuffixLabel.AutoSize = true;
			SuffixLabel.Enabled = false;
			SuffixLabel.Location = new global::System.Drawing.Point(447, 706);
			SuffixLabel.Name = "SuffixLabel";
			SuffixLabel.Size = new global::System.Drawing.Size(36, 13);
			SuffixLabel.TabIndex = 2;
			SuffixLabel.Text = "Suffix:";
			// 
			// MSStkLocationLabel
			// 
			MSStkLocationLabel.AutoSize = true;
			MSStkLocationLabel.Location = new global::System.Drawing.Point(646, 668);
			MSStkLocationLabel.Name = "MSStkLocationLabel";
			MSStkLocationLabel.Size = new global::System.Drawing.Size(86, 13);
			MSStkLocationLabel.TabIndex = 0;
			MSStkLocationLabel.Text = "MSStk Location:";
			// 
			// ItemCodeLabel
			// 
			ItemCodeLabel.AutoSize = true;
			ItemCodeLabel.Location = new global::System.Drawing.Point(151, 770);
			ItemCodeLabel.Name = "ItemCodeLabel";
			ItemCodeLabel.Size = new global::System.Drawing.Size(58, 13);
			ItemCodeLabel.TabIndex = 0;
			ItemCodeLabel.Text = "Item Code:";
			// 
			// ItemCostRateLabel
			// 
			ItemCostRateLabel.AutoSize = true;
			ItemCostRateLabel.Location = new global::System.Drawing.Point(129, 794);
			ItemCostRateLabel.Name = "ItemCostRateLabel";
			ItemCostRateLabel.Size = new global::System.Drawing.Size(80, 13);
			ItemCostRateLabel.TabIndex = 2;
			ItemCostRateLabel.Text = "Item Cost Rate:";
			// 
			// ConvItemCodeLabel
			// 
			ConvItemCodeLabel.AutoSize = true;
			ConvItemCodeLabel.Location = new global::System.Drawing.Point(358, 766);
			ConvItemCodeLabel.Name = "ConvItemCodeLabel";
			ConvItemCodeLabel.Size = new global::System.Drawing.Size(86, 13);
			ConvItemCodeLabel.TabIndex = 0;
			ConvItemCodeLabel.Text = "Conv Item Code:";
			// 
			// ConvMainUnitLabel
			// 
			ConvMainUnitLabel.AutoSize = true;
			ConvMainUnitLabel.Location = new global::System.Drawing.Point(361, 792);
			ConvMainUnitLabel.Name = "ConvMainUnitLabel";
			ConvMainUnitLabel.Size = new global::System.Drawing.Size(83, 13);
			ConvMainUnitLabel.TabIndex = 2;
			ConvMainUnitLabel.Text = "Conv Main Unit:";
			// 
			// ConvCostPriceLabel
			// 
			ConvCostPriceLabel.AutoSize = true;
			ConvCostPriceLabel.Location = new global::System.Drawing.Point(358, 818);
			ConvCostPriceLabel.Name = "ConvCostPriceLabel";
			ConvCostPriceLabel.Size = new global::System.Drawing.Size(86, 13);
			ConvCostPriceLabel.TabIndex = 0;
			ConvCostPriceLabel.Text = "Conv Cost Price:";
			// 
			// ItemLastCostLabel
			// 
			ItemLastCostLabel.AutoSize = true;
			ItemLastCostLabel.Location = new global::System.Drawing.Point(132, 821);
			ItemLastCostLabel.Name = "ItemLastCostLabel";
			ItemLastCostLabel.Size = new global::System.Drawing.Size(77, 13);
			ItemLastCostLabel.TabIndex = 0;
			ItemLastCostLabel.Text = "Item Last Cost:";
			// 
			// ItemAverageCostLabel
			// 
			ItemAverageCostLabel.AutoSize = true;
			ItemAverageCostLabel.Location = new global::System.Drawing.Point(112, 847);
			ItemAverageCostLabel.Name = "ItemAverageCostLabel";
			ItemAverageCostLabel.Size = new global::System.Drawing.Size(97, 13);
			ItemAverageCostLabel.TabIndex = 0;
			ItemAverageCostLabel.Text = "Item Average Cost:";
			// 
			// ItemLandingCostLabel
			// 
			ItemLandingCostLabel.AutoSize = true;
			ItemLandingCostLabel.Location = new global::System.Drawing.Point(114, 873);
			ItemLandingCostLabel.Name = "ItemLandingCostLabel";
			ItemLandingCostLabel.Size = new global::System.Drawing.Size(95, 13);
			ItemLandingCostLabel.TabIndex = 0;
			ItemLandingCostLabel.Text = "Item Landing Cost:";
			// 
			// ConvLastCostLabel
			// 
			ConvLastCostLabel.AutoSize = true;
			ConvLastCostLabel.Location = new global::System.Drawing.Point(362, 844);
			ConvLastCostLabel.Name = "ConvLastCostLabel";
			ConvLastCostLabel.Size = new global::System.Drawing.Size(82, 13);
			ConvLastCostLabel.TabIndex = 0;
			ConvLastCostLabel.Text = "Conv Last Cost:";
			// 
			// ConvAverageCostLabel
			// 
			ConvAverageCostLabel.AutoSize = true;
			ConvAverageCostLabel.Location = new global::System.Drawing.Point(342, 873);
			ConvAverageCostLabel.Name = "ConvAverageCostLabel";
			ConvAverageCostLabel.Size = new global::System.Drawing.Size(102, 13);
			ConvAverageCostLabel.TabIndex = 0;
			ConvAverageCostLabel.Text = "Conv Average Cost:";
			// 
			// ConvLandingCostLabel
			// 
			ConvLandingCostLabel.AutoSize = true;
			ConvLandingCostLabel.Location = new global::System.Drawing.Point(344, 899);
			ConvLandingCostLabel.Name = "ConvLandingCostLabel";
			ConvLandingCostLabel.Size = new global::System.Drawing.Size(100, 13);
			ConvLandingCostLabel.TabIndex = 0;
			ConvLandingCostLabel.Text = "Conv Landing Cost:";
			// 
			// TransactionsTBLDataGridView1
			// 
			TransactionsTBLDataGridView1.AllowUserToAddRows = false;
			TransactionsTBLDataGridView1.AllowUserToDeleteRows = false;
			TransactionsTBLDataGridView1.AutoGenerateColumns = false;
			TransactionsTBLDataGridView1.BackgroundColor = global::System.Drawing.Color.White;
			TransactionsTBLDataGridView1.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
			TransactionsTBLDataGridView1.CellBorderStyle = global::System.Windows.Forms.DataGridViewCellBorderStyle.None;
			TransactionsTBLDataGridView1.ColumnHeadersBorderStyle = global::System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
			dataGridViewCellStyle2.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle2.BackColor = global::System.Drawing.Color.White;
			dataGridViewCellStyle2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			dataGridViewCellStyle2.ForeColor = global::System.Drawing.SystemColors.WindowText;
			dataGridViewCellStyle2.SelectionBackColor = global::System.Drawing.SystemColors.Highlight;
			dataGridViewCellStyle2.SelectionForeColor = global::System.Drawing.SystemColors.HighlightText;
			dataGridViewCellStyle2.WrapMode = global::System.Windows.Forms.DataGridViewTriState.True;
			TransactionsTBLDataGridView1.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle2;
			TransactionsTBLDataGridView1.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			TransactionsTBLDataGridView1.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn111, DataGridViewTextBoxColumn112, DataGridViewTextBoxColumn113, DataGridViewTextBoxColumn115, DataGridViewTextBoxColumn116, DataGridViewTextBoxColumn119, DataGridViewTextBoxColumn120, DataGridViewTextBoxColumn121, DataGridViewTextBoxColumn122, DataGridViewTextBoxColumn124, DataGridViewTextBoxColumn125, DataGridViewTextBoxColumn126, DataGridViewTextBoxColumn127, DataGridViewTextBoxColumn128, DataGridViewTextBoxColumn129, DataGridViewTextBoxColumn130, DataGridViewTextBoxColumn131, DataGridViewTextBoxColumn132, DataGridViewTextBoxColumn133, DataGridViewTextBoxColumn134, DataGridViewTextBoxColumn135, DataGridViewTextBoxColumn136, DataGridViewTextBoxColumn137, DataGridViewTextBoxColumn138, DataGridViewTextBoxColumn139, DataGridViewTextBoxColumn140, DataGridViewTextBoxColumn141, DataGridViewTextBoxColumn142, DataGridViewTextBoxColumn143, DataGridViewTextBoxColumn144, DataGridViewTextBoxColumn145, DataGridViewTextBoxColumn146, DataGridViewTextBoxColumn147, DataGridViewTextBoxColumn148, DataGridViewTextBoxColumn149, DataGridViewTextBoxColumn150, DataGridViewTextBoxColumn151, DataGridViewTextBoxColumn152, DataGridViewTextBoxColumn153, DataGridViewTextBoxColumn154, DataGridViewTextBoxColumn155, DataGridViewTextBoxColumn156, DataGridViewTextBoxColumn157, DataGridViewTextBoxColumn158, DataGridViewTextBoxColumn159, DataGridViewTextBoxColumn160, DataGridViewTextBoxColumn161, DataGridViewTextBoxColumn162, DataGridViewTextBoxColumn163, DataGridViewTextBoxColumn164, DataGridViewTextBoxColumn165, DataGridViewTextBoxColumn166, DataGridViewTextBoxColumn167, DataGridViewTextBoxColumn168, DataGridViewTextBoxColumn169, DataGridViewTextBoxColumn170, DataGridViewTextBoxColumn171, DataGridViewTextBoxColumn172, DataGridViewTextBoxColumn173, DataGridViewTextBoxColumn174, DataGridViewTextBoxColumn176, DataGridViewTextBoxColumn177, DataGridViewTextBoxColumn178, MBatchPackingDt, MItemDescription, MImportingReference, MPartyItemReference, MWarranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVoucher, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, MProjectRef, MArea, MTotalCost, MTAXCatShortNo, MRateExtraAddDivided, MTotalLandingCost, MLandingCostPerUnit, MPartyState, MPartyStateCode, MGSTTransactonType, MGSTBusinessType, MConvCurrencyNM, MConvCurrencyRate, MConvItemRate, MConvPriceTotal, MConvDiscTotal, MConvNetPrice, MConvTaxTotal, MConvNetTotal, MUpdRetaiPricePer, MUpdRetaiPriceAmt, MUpdWholesalePricePer, MUpdWholesalePriceAmt, MUpdMRPPer, MUpdMRPAmt, MSection, MServiceReminder, MServiceRemindDays, MServiceDueDate, MDueTittle, MNonTaxableValue, MOrderType, MSOrderRef, MProfitPer, MFreeQty, MFreeAmt, MFreePandL, MCountedQty, MNetCosting, MCoxtPlusTax, MOrderID, MPrint, MKOTPass, MRebatePer, MRebateAmt, MRebateSupplier, MLastCost, MLastCostTotal, MAverageCost, MAverageCostTotal, MlandingCost, MlandingCostTotal, MImageURL, MImage, MUniqueLineIDVoucher, MImportedQty, MPendingQty, QtyImport, MUniqueLineIDTargetVcType });
			TransactionsTBLDataGridView1.DataSource = TransactionsTBLBindingSource;
			dataGridViewCellStyle3.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle3.BackColor = global::System.Drawing.SystemColors.Control;
			dataGridViewCellStyle3.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			dataGridViewCellStyle3.ForeColor = global::System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle3.SelectionBackColor = global::System.Drawing.Color.Turquoise;
			dataGridViewCellStyle3.SelectionForeColor = global::System.Drawing.Color.Black;
			dataGridViewCellStyle3.WrapMode = global::System.Windows.Forms.DataGridViewTriState.False;
			TransactionsTBLDataGridView1.DefaultCellStyle = dataGridViewCellStyle3;
			TransactionsTBLDataGridView1.Location = new global::System.Drawing.Point(409, 56);
			TransactionsTBLDataGridView1.Name = "TransactionsTBLDataGridView1";
			TransactionsTBLDataGridView1.RowHeadersVisible = false;
			TransactionsTBLDataGridView1.RowHeadersWidth = 51;
			TransactionsTBLDataGridView1.SelectionMode = global::System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			TransactionsTBLDataGridView1.Size = new global::System.Drawing.Size(806, 448);
			TransactionsTBLDataGridView1.TabIndex = 376;
			TransactionsTBLDataGridView1.Visible = false;
			// 
			// DataGridViewTextBoxColumn111
			// 
			DataGridViewTextBoxColumn111.DataPropertyName = "MID";
			DataGridViewTextBoxColumn111.HeaderText = "ID";
			DataGridViewTextBoxColumn111.MinimumWidth = 6;
			DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
			DataGridViewTextBoxColumn111.ReadOnly = true;
			DataGridViewTextBoxColumn111.Visible = false;
			DataGridViewTextBoxColumn111.Width = 6;
			// 
			// DataGridViewTextBoxColumn112
			// 
			DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName";
			DataGridViewTextBoxColumn112.HeaderText = "Voucher";
			DataGridViewTextBoxColumn112.MinimumWidth = 6;
			DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
			DataGridViewTextBoxColumn112.Visible = false;
			DataGridViewTextBoxColumn112.Width = 125;
			// 
			// DataGridViewTextBoxColumn113
			// 
			DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType";
			DataGridViewTextBoxColumn113.HeaderText = "MVoucherType";
			DataGridViewTextBoxColumn113.MinimumWidth = 6;
			DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
			DataGridViewTextBoxColumn113.Visible = false;
			DataGridViewTextBoxColumn113.Width = 125;
			// 
			// DataGridViewTextBoxColumn115
			// 
			DataGridViewTextBoxColumn115.DataPropertyName = "MInvNo";
			DataGridViewTextBoxColumn115.HeaderText = "Invoice";
			DataGridViewTextBoxColumn115.MinimumWidth = 6;
			DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
			DataGridViewTextBoxColumn115.Visible = false;
			DataGridViewTextBoxColumn115.Width = 125;
			// 
			// DataGridViewTextBoxColumn116
			// 
			DataGridViewTextBoxColumn116.DataPropertyName = "MParty";
			DataGridViewTextBoxColumn116.HeaderText = "MParty";
			DataGridViewTextBoxColumn116.MinimumWidth = 6;
			DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
			DataGridViewTextBoxColumn116.Visible = false;
			DataGridViewTextBoxColumn116.Width = 125;
			// 
			// DataGridViewTextBoxColumn119
			// 
			DataGridViewTextBoxColumn119.DataPropertyName = "MTaxNo";
			DataGridViewTextBoxColumn119.HeaderText = "MTaxNo";
			DataGridViewTextBoxColumn119.MinimumWidth = 6;
			DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
			DataGridViewTextBoxColumn119.Visible = false;
			DataGridViewTextBoxColumn119.Width = 125;
			// 
			// DataGridViewTextBoxColumn120
			// 
			DataGridViewTextBoxColumn120.DataPropertyName = "MReference";
			DataGridViewTextBoxColumn120.HeaderText = "Reference";
			DataGridViewTextBoxColumn120.MinimumWidth = 6;
			DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
			DataGridViewTextBoxColumn120.Visible = false;
			DataGridViewTextBoxColumn120.Width = 125;
			// 
			// DataGridViewTextBoxColumn121
			// 
			DataGridViewTextBoxColumn121.DataPropertyName = "MDate";
			DataGridViewTextBoxColumn121.HeaderText = "MDate";
			DataGridViewTextBoxColumn121.MinimumWidth = 6;
			DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121";
			DataGridViewTextBoxColumn121.Visible = false;
			DataGridViewTextBoxColumn121.Width = 125;
			// 
			// DataGridViewTextBoxColumn122
			// 
			DataGridViewTextBoxColumn122.DataPropertyName = "MTime";
			DataGridViewTextBoxColumn122.HeaderText = "MTime";
			DataGridViewTextBoxColumn122.MinimumWidth = 6;
			DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122";
			DataGridViewTextBoxColumn122.Visible = false;
			DataGridViewTextBoxColumn122.Width = 125;
			// 
			// DataGridViewTextBoxColumn124
			// 
			DataGridViewTextBoxColumn124.DataPropertyName = "MPriceList";
			DataGridViewTextBoxColumn124.HeaderText = "MPriceList";
			DataGridViewTextBoxColumn124.MinimumWidth = 6;
			DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124";
			DataGridViewTextBoxColumn124.Visible = false;
			DataGridViewTextBoxColumn124.Width = 125;
			// 
			// DataGridViewTextBoxColumn125
			// 
			DataGridViewTextBoxColumn125.DataPropertyName = "MEmployee";
			DataGridViewTextBoxColumn125.HeaderText = "MEmployee";
			DataGridViewTextBoxColumn125.MinimumWidth = 6;
			DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125";
			DataGridViewTextBoxColumn125.Visible = false;
			DataGridViewTextBoxColumn125.Width = 125;
			// 
			// DataGridViewTextBoxColumn126
			// 
			DataGridViewTextBoxColumn126.DataPropertyName = "MMop";
			DataGridViewTextBoxColumn126.HeaderText = "MMop";
			DataGridViewTextBoxColumn126.MinimumWidth = 6;
			DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126";
			DataGridViewTextBoxColumn126.Visible = false;
			DataGridViewTextBoxColumn126.Width = 125;
			// 
			// DataGridViewTextBoxColumn127
			// 
			DataGridViewTextBoxColumn127.DataPropertyName = "MUser";
			DataGridViewTextBoxColumn127.HeaderText = "MUser";
			DataGridViewTextBoxColumn127.MinimumWidth = 6;
			DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127";
			DataGridViewTextBoxColumn127.Visible = false;
			DataGridViewTextBoxColumn127.Width = 125;
			// 
			// DataGridViewTextBoxColumn128
			// 
			DataGridViewTextBoxColumn128.DataPropertyName = "MBranch";
			DataGridViewTextBoxColumn128.HeaderText = "MBranch";
			DataGridViewTextBoxColumn128.MinimumWidth = 6;
			DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128";
			DataGridViewTextBoxColumn128.Visible = false;
			DataGridViewTextBoxColumn128.Width = 125;
			// 
			// DataGridViewTextBoxColumn129
			// 
			DataGridViewTextBoxColumn129.DataPropertyName = "MSlNo";
			DataGridViewTextBoxColumn129.HeaderText = "MSlNo";
			DataGridViewTextBoxColumn129.MinimumWidth = 6;
			DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129";
			DataGridViewTextBoxColumn129.Visible = false;
			DataGridViewTextBoxColumn129.Width = 125;
			// 
			// DataGridViewTextBoxColumn130
			// 
			DataGridViewTextBoxColumn130.AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.None;
			DataGridViewTextBoxColumn130.DataPropertyName = "MItemName";
			DataGridViewTextBoxColumn130.HeaderText = "ItemName";
			DataGridViewTextBoxColumn130.MinimumWidth = 6;
			DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130";
			DataGridViewTextBoxColumn130.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn131
			// 
			DataGridViewTextBoxColumn131.DataPropertyName = "MItemNameOthLang";
			DataGridViewTextBoxColumn131.HeaderText = "MItemNameOthLang";
			DataGridViewTextBoxColumn131.MinimumWidth = 6;
			DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131";
			DataGridViewTextBoxColumn131.Visible = false;
			DataGridViewTextBoxColumn131.Width = 125;
			// 
			// DataGridViewTextBoxColumn132
			// 
			DataGridViewTextBoxColumn132.DataPropertyName = "MItemCode";
			DataGridViewTextBoxColumn132.HeaderText = "ItemCode";
			DataGridViewTextBoxColumn132.MinimumWidth = 6;
			DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132";
			DataGridViewTextBoxColumn132.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn133
			// 
			DataGridViewTextBoxColumn133.DataPropertyName = "MBarcode";
			DataGridViewTextBoxColumn133.HeaderText = "MBarcode";
			DataGridViewTextBoxColumn133.MinimumWidth = 6;
			DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133";
			DataGridViewTextBoxColumn133.Visible = false;
			DataGridViewTextBoxColumn133.Width = 125;
			// 
			// DataGridViewTextBoxColumn134
			// 
			DataGridViewTextBoxColumn134.DataPropertyName = "MModeOfItem";
			DataGridViewTextBoxColumn134.HeaderText = "MModeOfItem";
			DataGridViewTextBoxColumn134.MinimumWidth = 6;
			DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134";
			DataGridViewTextBoxColumn134.Visible = false;
			DataGridViewTextBoxColumn134.Width = 125;
			// 
			// DataGridViewTextBoxColumn135
			// 
			DataGridViewTextBoxColumn135.DataPropertyName = "MUnit";
			DataGridViewTextBoxColumn135.HeaderText = "Unit";
			DataGridViewTextBoxColumn135.MinimumWidth = 6;
			DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135";
			DataGridViewTextBoxColumn135.ReadOnly = true;
			DataGridViewTextBoxColumn135.Visible = false;
			DataGridViewTextBoxColumn135.Width = 80;
			// 
			// DataGridViewTextBoxColumn136
			// 
			DataGridViewTextBoxColumn136.DataPropertyName = "MCategory";
			DataGridViewTextBoxColumn136.HeaderText = "MCategory";
			DataGridViewTextBoxColumn136.MinimumWidth = 6;
			DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136";
			DataGridViewTextBoxColumn136.Visible = false;
			DataGridViewTextBoxColumn136.Width = 125;
			// 
			// DataGridViewTextBoxColumn137
			// 
			DataGridViewTextBoxColumn137.DataPropertyName = "MManufacturer";
			DataGridViewTextBoxColumn137.HeaderText = "MManufacturer";
			DataGridViewTextBoxColumn137.MinimumWidth = 6;
			DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137";
			DataGridViewTextBoxColumn137.Visible = false;
			DataGridViewTextBoxColumn137.Width = 125;
			// 
			// DataGridViewTextBoxColumn138
			// 
			DataGridViewTextBoxColumn138.DataPropertyName = "MRack";
			DataGridViewTextBoxColumn138.HeaderText = "MRack";
			DataGridViewTextBoxColumn138.MinimumWidth = 6;
			DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138";
			DataGridViewTextBoxColumn138.Visible = false;
			DataGridViewTextBoxColumn138.Width = 125;
			// 
			// DataGridViewTextBoxColumn139
			// 
			DataGridViewTextBoxColumn139.DataPropertyName = "MBatchCode";
			DataGridViewTextBoxColumn139.HeaderText = "MBatchCode";
			DataGridViewTextBoxColumn139.MinimumWidth = 6;
			DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139";
			DataGridViewTextBoxColumn139.Visible = false;
			DataGridViewTextBoxColumn139.Width = 125;
			// 
			// DataGridViewTextBoxColumn140
			// 
			DataGridViewTextBoxColumn140.DataPropertyName = "MBatchExpiry";
			DataGridViewTextBoxColumn140.HeaderText = "MBatchExpiry";
			DataGridViewTextBoxColumn140.MinimumWidth = 6;
			DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140";
			DataGridViewTextBoxColumn140.Visible = false;
			DataGridViewTextBoxColumn140.Width = 125;
			// 
			// DataGridViewTextBoxColumn141
			// 
			DataGridViewTextBoxColumn141.DataPropertyName = "MTaxClass";
			DataGridViewTextBoxColumn141.HeaderText = "MTaxClass";
			DataGridViewTextBoxColumn141.MinimumWidth = 6;
			DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141";
			DataGridViewTextBoxColumn141.Visible = false;
			DataGridViewTextBoxColumn141.Width = 125;
			// 
			// DataGridViewTextBoxColumn142
			// 
			DataGridViewTextBoxColumn142.DataPropertyName = "MTaxPer";
			DataGridViewTextBoxColumn142.HeaderText = "MTaxPer";
			DataGridViewTextBoxColumn142.MinimumWidth = 6;
			DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
			DataGridViewTextBoxColumn142.Visible = false;
			DataGridViewTextBoxColumn142.Width = 125;
			// 
			// DataGridViewTextBoxColumn143
			// 
			DataGridViewTextBoxColumn143.DataPropertyName = "MQty";
			DataGridViewTextBoxColumn143.HeaderText = "Qty";
			DataGridViewTextBoxColumn143.MinimumWidth = 6;
			DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
			DataGridViewTextBoxColumn143.ReadOnly = true;
			DataGridViewTextBoxColumn143.Width = 60;
			// 
			// DataGridViewTextBoxColumn144
			// 
			DataGridViewTextBoxColumn144.DataPropertyName = "MQtyIN";
			DataGridViewTextBoxColumn144.HeaderText = "MQtyIN";
			DataGridViewTextBoxColumn144.MinimumWidth = 6;
			DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
			DataGridViewTextBoxColumn144.Visible = false;
			DataGridViewTextBoxColumn144.Width = 125;
			// 
			// DataGridViewTextBoxColumn145
			// 
			DataGridViewTextBoxColumn145.DataPropertyName = "MQtyOUT";
			DataGridViewTextBoxColumn145.HeaderText = "MQtyOUT";
			DataGridViewTextBoxColumn145.MinimumWidth = 6;
			DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
			DataGridViewTextBoxColumn145.Visible = false;
			DataGridViewTextBoxColumn145.Width = 125;
			// 
			// DataGridViewTextBoxColumn146
			// 
			DataGridViewTextBoxColumn146.DataPropertyName = "MRate";
			DataGridViewTextBoxColumn146.HeaderText = "Rate";
			DataGridViewTextBoxColumn146.MinimumWidth = 6;
			DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
			DataGridViewTextBoxColumn146.ReadOnly = true;
			DataGridViewTextBoxColumn146.Width = 80;
			// 
			// DataGridViewTextBoxColumn147
			// 
			DataGridViewTextBoxColumn147.DataPropertyName = "MDiscountPercPerItem";
			DataGridViewTextBoxColumn147.HeaderText = "MDiscountPercPerItem";
			DataGridViewTextBoxColumn147.MinimumWidth = 6;
			DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
			DataGridViewTextBoxColumn147.Visible = false;
			DataGridViewTextBoxColumn147.Width = 125;
			// 
			// DataGridViewTextBoxColumn148
			// 
			DataGridViewTextBoxColumn148.DataPropertyName = "MDiscAmtPerItem";
			DataGridViewTextBoxColumn148.HeaderText = "DiscAmtPerItem";
			DataGridViewTextBoxColumn148.MinimumWidth = 6;
			DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
			DataGridViewTextBoxColumn148.Visible = false;
			DataGridViewTextBoxColumn148.Width = 125;
			// 
			// DataGridViewTextBoxColumn149
			// 
			DataGridViewTextBoxColumn149.DataPropertyName = "MTaxableRatePerItem";
			DataGridViewTextBoxColumn149.HeaderText = "MTaxableRatePerItem";
			DataGridViewTextBoxColumn149.MinimumWidth = 6;
			DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
			DataGridViewTextBoxColumn149.Visible = false;
			DataGridViewTextBoxColumn149.Width = 125;
			// 
			// DataGridViewTextBoxColumn150
			// 
			DataGridViewTextBoxColumn150.DataPropertyName = "MTaxRatePerItem";
			DataGridViewTextBoxColumn150.HeaderText = "MTaxRatePerItem";
			DataGridViewTextBoxColumn150.MinimumWidth = 6;
			DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
			DataGridViewTextBoxColumn150.Visible = false;
			DataGridViewTextBoxColumn150.Width = 125;
			// 
			// DataGridViewTextBoxColumn151
			// 
			DataGridViewTextBoxColumn151.DataPropertyName = "MTaxableRateWithTax";
			DataGridViewTextBoxColumn151.HeaderText = "MTaxableRateWithTax";
			DataGridViewTextBoxColumn151.MinimumWidth = 6;
			DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151";
			DataGridViewTextBoxColumn151.Visible = false;
			DataGridViewTextBoxColumn151.Width = 125;
			// 
			// DataGridViewTextBoxColumn152
			// 
			DataGridViewTextBoxColumn152.DataPropertyName = "MSgstPer";
			DataGridViewTextBoxColumn152.HeaderText = "MSgstPer";
			DataGridViewTextBoxColumn152.MinimumWidth = 6;
			DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152";
			DataGridViewTextBoxColumn152.Visible = false;
			DataGridViewTextBoxColumn152.Width = 125;
			// 
			// DataGridViewTextBoxColumn153
			// 
			DataGridViewTextBoxColumn153.DataPropertyName = "MSgstAmtTotal";
			DataGridViewTextBoxColumn153.HeaderText = "MSgstAmtTotal";
			DataGridViewTextBoxColumn153.MinimumWidth = 6;
			DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153";
			DataGridViewTextBoxColumn153.Visible = false;
			DataGridViewTextBoxColumn153.Width = 125;
			// 
			// DataGridViewTextBoxColumn154
			// 
			DataGridViewTextBoxColumn154.DataPropertyName = "MCgstPer";
			DataGridViewTextBoxColumn154.HeaderText = "MCgstPer";
			DataGridViewTextBoxColumn154.MinimumWidth = 6;
			DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154";
			DataGridViewTextBoxColumn154.Visible = false;
			DataGridViewTextBoxColumn154.Width = 125;
			// 
			// DataGridViewTextBoxColumn155
			// 
			DataGridViewTextBoxColumn155.DataPropertyName = "MCgstAmtTotal";
			DataGridViewTextBoxColumn155.HeaderText = "MCgstAmtTotal";
			DataGridViewTextBoxColumn155.MinimumWidth = 6;
			DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155";
			DataGridViewTextBoxColumn155.Visible = false;
			DataGridViewTextBoxColumn155.Width = 125;
			// 
			// DataGridViewTextBoxColumn156
			// 
			DataGridViewTextBoxColumn156.DataPropertyName = "MIGstPer";
			DataGridViewTextBoxColumn156.HeaderText = "MIGstPer";
			DataGridViewTextBoxColumn156.MinimumWidth = 6;
			DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
			DataGridViewTextBoxColumn156.Visible = false;
			DataGridViewTextBoxColumn156.Width = 125;
			// 
			// DataGridViewTextBoxColumn157
			// 
			DataGridViewTextBoxColumn157.DataPropertyName = "MIgstAmtTotal";
			DataGridViewTextBoxColumn157.HeaderText = "MIgstAmtTotal";
			DataGridViewTextBoxColumn157.MinimumWidth = 6;
			DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
			DataGridViewTextBoxColumn157.Visible = false;
			DataGridViewTextBoxColumn157.Width = 125;
			// 
			// DataGridViewTextBoxColumn158
			// 
			DataGridViewTextBoxColumn158.DataPropertyName = "MCessPer";
			DataGridViewTextBoxColumn158.HeaderText = "MCessPer";
			DataGridViewTextBoxColumn158.MinimumWidth = 6;
			DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158";
			DataGridViewTextBoxColumn158.Visible = false;
			DataGridViewTextBoxColumn158.Width = 125;
			// 
			// DataGridViewTextBoxColumn159
			// 
			DataGridViewTextBoxColumn159.DataPropertyName = "MCessAmtTotal";
			DataGridViewTextBoxColumn159.HeaderText = "MCessAmtTotal";
			DataGridViewTextBoxColumn159.MinimumWidth = 6;
			DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159";
			DataGridViewTextBoxColumn159.Visible = false;
			DataGridViewTextBoxColumn159.Width = 125;
			// 
			// DataGridViewTextBoxColumn160
			// 
			DataGridViewTextBoxColumn160.DataPropertyName = "MGrandTotal";
			DataGridViewTextBoxColumn160.HeaderText = "MGrandTotal";
			DataGridViewTextBoxColumn160.MinimumWidth = 6;
			DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160";
			DataGridViewTextBoxColumn160.Visible = false;
			DataGridViewTextBoxColumn160.Width = 125;
			// 
			// DataGridViewTextBoxColumn161
			// 
			DataGridViewTextBoxColumn161.DataPropertyName = "MDiscountTotal";
			DataGridViewTextBoxColumn161.HeaderText = "MDiscountTotal";
			DataGridViewTextBoxColumn161.MinimumWidth = 6;
			DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161";
			DataGridViewTextBoxColumn161.Visible = false;
			DataGridViewTextBoxColumn161.Width = 125;
			// 
			// DataGridViewTextBoxColumn162
			// 
			DataGridViewTextBoxColumn162.DataPropertyName = "MTaxableTotal";
			DataGridViewTextBoxColumn162.HeaderText = "MTaxableTotal";
			DataGridViewTextBoxColumn162.MinimumWidth = 6;
			DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162";
			DataGridViewTextBoxColumn162.Visible = false;
			DataGridViewTextBoxColumn162.Width = 125;
			// 
			// DataGridViewTextBoxColumn163
			// 
			DataGridViewTextBoxColumn163.DataPropertyName = "MTaxTotal";
			DataGridViewTextBoxColumn163.HeaderText = "MTaxTotal";
			DataGridViewTextBoxColumn163.MinimumWidth = 6;
			DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163";
			DataGridViewTextBoxColumn163.Visible = false;
			DataGridViewTextBoxColumn163.Width = 125;
			// 
			// DataGridViewTextBoxColumn164
			// 
			DataGridViewTextBoxColumn164.DataPropertyName = "MNetTotal";
			DataGridViewTextBoxColumn164.HeaderText = "NetTotal";
			DataGridViewTextBoxColumn164.MinimumWidth = 6;
			DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164";
			DataGridViewTextBoxColumn164.ReadOnly = true;
			DataGridViewTextBoxColumn164.Width = 80;
			// 
			// DataGridViewTextBoxColumn165
			// 
			DataGridViewTextBoxColumn165.DataPropertyName = "MCostRate";
			DataGridViewTextBoxColumn165.HeaderText = "MCostRate";
			DataGridViewTextBoxColumn165.MinimumWidth = 6;
			DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165";
			DataGridViewTextBoxColumn165.Visible = false;
			DataGridViewTextBoxColumn165.Width = 125;
			// 
			// DataGridViewTextBoxColumn166
			// 
			DataGridViewTextBoxColumn166.DataPropertyName = "MSalesRate";
			DataGridViewTextBoxColumn166.HeaderText = "MSalesRate";
			DataGridViewTextBoxColumn166.MinimumWidth = 6;
			DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166";
			DataGridViewTextBoxColumn166.Visible = false;
			DataGridViewTextBoxColumn166.Width = 125;
			// 
			// DataGridViewTextBoxColumn167
			// 
			DataGridViewTextBoxColumn167.DataPropertyName = "MWholeSaleRate";
			DataGridViewTextBoxColumn167.HeaderText = "MWholeSaleRate";
			DataGridViewTextBoxColumn167.MinimumWidth = 6;
			DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167";
			DataGridViewTextBoxColumn167.Visible = false;
			DataGridViewTextBoxColumn167.Width = 125;
			// 
			// DataGridViewTextBoxColumn168
			// 
			DataGridViewTextBoxColumn168.DataPropertyName = "MMrpRate";
			DataGridViewTextBoxColumn168.HeaderText = "MMrpRate";
			DataGridViewTextBoxColumn168.MinimumWidth = 6;
			DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168";
			DataGridViewTextBoxColumn168.Visible = false;
			DataGridViewTextBoxColumn168.Width = 125;
			// 
			// DataGridViewTextBoxColumn169
			// 
			DataGridViewTextBoxColumn169.DataPropertyName = "MProfitPerQty";
			DataGridViewTextBoxColumn169.HeaderText = "MProfitPerQty";
			DataGridViewTextBoxColumn169.MinimumWidth = 6;
			DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169";
			DataGridViewTextBoxColumn169.Visible = false;
			DataGridViewTextBoxColumn169.Width = 125;
			// 
			// DataGridViewTextBoxColumn170
			// 
			DataGridViewTextBoxColumn170.DataPropertyName = "MProfitTotal";
			DataGridViewTextBoxColumn170.HeaderText = "MProfitTotal";
			DataGridViewTextBoxColumn170.MinimumWidth = 6;
			DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170";
			DataGridViewTextBoxColumn170.Visible = false;
			DataGridViewTextBoxColumn170.Width = 125;
			// 
			// DataGridViewTextBoxColumn171
			// 
			DataGridViewTextBoxColumn171.DataPropertyName = "MLineDescription";
			DataGridViewTextBoxColumn171.HeaderText = "MLineDescription";
			DataGridViewTextBoxColumn171.MinimumWidth = 6;
			DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171";
			DataGridViewTextBoxColumn171.Visible = false;
			DataGridViewTextBoxColumn171.Width = 125;
			// 
			// DataGridViewTextBoxColumn172
			// 
			DataGridViewTextBoxColumn172.DataPropertyName = "MProcessingStatus";
			DataGridViewTextBoxColumn172.HeaderText = "MProcessingStatus";
			DataGridViewTextBoxColumn172.MinimumWidth = 6;
			DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172";
			DataGridViewTextBoxColumn172.Visible = false;
			DataGridViewTextBoxColumn172.Width = 125;
			// 
			// DataGridViewTextBoxColumn173
			// 
			DataGridViewTextBoxColumn173.DataPropertyName = "MBatchStatus";
			DataGridViewTextBoxColumn173.HeaderText = "MBatchStatus";
			DataGridViewTextBoxColumn173.MinimumWidth = 6;
			DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173";
			DataGridViewTextBoxColumn173.Visible = false;
			DataGridViewTextBoxColumn173.Width = 125;
			// 
			// DataGridViewTextBoxColumn174
			// 
			DataGridViewTextBoxColumn174.DataPropertyName = "MUnitConvStatus";
			DataGridViewTextBoxColumn174.HeaderText = "MUnitConvStatus";
			DataGridViewTextBoxColumn174.MinimumWidth = 6;
			DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174";
			DataGridViewTextBoxColumn174.Visible = false;
			DataGridViewTextBoxColumn174.Width = 125;
			// 
			// DataGridViewTextBoxColumn176
			// 
			DataGridViewTextBoxColumn176.DataPropertyName = "MDestinationBranch";
			DataGridViewTextBoxColumn176.HeaderText = "MDestinationBranch";
			DataGridViewTextBoxColumn176.MinimumWidth = 6;
			DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176";
			DataGridViewTextBoxColumn176.Visible = false;
			DataGridViewTextBoxColumn176.Width = 125;
			// 
			// DataGridViewTextBoxColumn177
			// 
			DataGridViewTextBoxColumn177.DataPropertyName = "MTransactionBranch";
			DataGridViewTextBoxColumn177.HeaderText = "MTransactionBranch";
			DataGridViewTextBoxColumn177.MinimumWidth = 6;
			DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177";
			DataGridViewTextBoxColumn177.Visible = false;
			DataGridViewTextBoxColumn177.Width = 125;
			// 
			// DataGridViewTextBoxColumn178
			// 
			DataGridViewTextBoxColumn178.DataPropertyName = "MProcessStatus";
			DataGridViewTextBoxColumn178.FalseValue = "Non Imported";
			DataGridViewTextBoxColumn178.HeaderText = "Status";
			DataGridViewTextBoxColumn178.MinimumWidth = 6;
			DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178";
			DataGridViewTextBoxColumn178.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
			DataGridViewTextBoxColumn178.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			DataGridViewTextBoxColumn178.TrueValue = "Imported";
			DataGridViewTextBoxColumn178.Width = 75;
			// 
			// MBatchPackingDt
			// 
			MBatchPackingDt.DataPropertyName = "MBatchPackingDt";
			MBatchPackingDt.HeaderText = "MBatchPackingDt";
			MBatchPackingDt.MinimumWidth = 6;
			MBatchPackingDt.Name = "MBatchPackingDt";
			MBatchPackingDt.Visible = false;
			MBatchPackingDt.Width = 125;
			// 
			// MItemDescription
			// 
			MItemDescription.DataPropertyName = "MItemDescription";
			MItemDescription.HeaderText = "MItemDescription";
			MItemDescription.MinimumWidth = 6;
			MItemDescription.Name = "MItemDescription";
			MItemDescription.Visible = false;
			MItemDescription.Width = 125;
			// 
			// MImportingReference
			// 
			MImportingReference.DataPropertyName = "MImportingReference";
			MImportingReference.HeaderText = "MImportingReference";
			MImportingReference.MinimumWidth = 6;
			MImportingReference.Name = "MImportingReference";
			MImportingReference.Visible = false;
			MImportingReference.Width = 125;
			// 
			// MPartyItemReference
			// 
			MPartyItemReference.DataPropertyName = "MPartyItemReference";
			MPartyItemReference.HeaderText = "MPartyItemReference";
			MPartyItemReference.MinimumWidth = 6;
			MPartyItemReference.Name = "MPartyItemReference";
			MPartyItemReference.Visible = false;
			MPartyItemReference.Width = 125;
			// 
			// MWarranty
			// 
			MWarranty.DataPropertyName = "MWarranty";
			MWarranty.HeaderText = "MWarranty";
			MWarranty.MinimumWidth = 6;
			MWarranty.Name = "MWarranty";
			MWarranty.Visible = false;
			MWarranty.Width = 125;
			// 
			// MCountryOfOrigin
			// 
			MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin";
			MCountryOfOrigin.HeaderText = "MCountryOfOrigin";
			MCountryOfOrigin.MinimumWidth = 6;
			MCountryOfOrigin.Name = "MCountryOfOrigin";
			MCountryOfOrigin.Visible = false;
			MCountryOfOrigin.Width = 125;
			// 
			// MCustomize1
			// 
			MCustomize1.DataPropertyName = "MCustomize1";
			MCustomize1.HeaderText = "MCustomize1";
			MCustomize1.MinimumWidth = 6;
			MCustomize1.Name = "MCustomize1";
			MCustomize1.Visible = false;
			MCustomize1.Width = 125;
			// 
			// MCustomize2
			// 
			MCustomize2.DataPropertyName = "MCustomize2";
			MCustomize2.HeaderText = "MCustomize2";
			MCustomize2.MinimumWidth = 6;
			MCustomize2.Name = "MCustomize2";
			MCustomize2.Visible = false;
			MCustomize2.Width = 125;
			// 
			// MCustomize3
			// 
			MCustomize3.DataPropertyName = "MCustomize3";
			MCustomize3.HeaderText = "MCustomize3";
			MCustomize3.MinimumWidth = 6;
			MCustomize3.Name = "MCustomize3";
			MCustomize3.Visible = false;
			MCustomize3.Width = 125;
			// 
			// MImportVoucher
			// 
			MImportVoucher.DataPropertyName = "MImportVoucher";
			MImportVoucher.HeaderText = "MImportVoucher";
			MImportVoucher.Name = "MImportVoucher";
			MImportVoucher.Visible = false;
			// 
			// MImportVoucherNo
			// 
			MImportVoucherNo.DataPropertyName = "MImportVoucherNo";
			MImportVoucherNo.HeaderText = "MImportVoucherNo";
			MImportVoucherNo.Name = "MImportVoucherNo";
			MImportVoucherNo.Visible = false;
			// 
			// MImportVoucherReference
			// 
			MImportVoucherReference.DataPropertyName = "MImportVoucherReference";
			MImportVoucherReference.HeaderText = "MImportVoucherReference";
			MImportVoucherReference.Name = "MImportVoucherReference";
			MImportVoucherReference.Visible = false;
			// 
			// MImportVoucherDate
			// 
			MImportVoucherDate.DataPropertyName = "MImportVoucherDate";
			MImportVoucherDate.HeaderText = "MImportVoucherDate";
			MImportVoucherDate.Name = "MImportVoucherDate";
			MImportVoucherDate.Visible = false;
			// 
			// MStkLocation
			// 
			MStkLocation.DataPropertyName = "MStkLocation";
			MStkLocation.HeaderText = "MStkLocation";
			MStkLocation.Name = "MStkLocation";
			MStkLocation.Visible = false;
			// 
			// MProjectRef
			// 
			MProjectRef.DataPropertyName = "MProjectRef";
			MProjectRef.HeaderText = "MProjectRef";
			MProjectRef.Name = "MProjectRef";
			MProjectRef.Visible = false;
			// 
			// MArea
			// 
			MArea.DataPropertyName = "MArea";
			MArea.HeaderText = "MArea";
			MArea.Name = "MArea";
			MArea.Visible = false;
			// 
			// MTotalCost
			// 
			MTotalCost.DataPropertyName = "MTotalCost";
			MTotalCost.HeaderText = "MTotalCost";
			MTotalCost.Name = "MTotalCost";
			MTotalCost.Visible = false;
			// 
			// MTAXCatShortNo
			// 
			MTAXCatShortNo.DataPropertyName = "MTAXCatShortNo";
			MTAXCatShortNo.HeaderText = "MTAXCatShortNo";
			MTAXCatShortNo.Name = "MTAXCatShortNo";
			MTAXCatShortNo.Visible = false;
			// 
			// MRateExtraAddDivided
			// 
			MRateExtraAddDivided.DataPropertyName = "MRateExtraAddDivided";
			MRateExtraAddDivided.HeaderText = "MRateExtraAddDivided";
			MRateExtraAddDivided.Name = "MRateExtraAddDivided";
			MRateExtraAddDivided.Visible = false;
			// 
			// MTotalLandingCost
			// 
			MTotalLandingCost.DataPropertyName = "MTotalLandingCost";
			MTotalLandingCost.HeaderText = "MTotalLandingCost";
			MTotalLandingCost.Name = "MTotalLandingCost";
			MTotalLandingCost.Visible = false;
			// 
			// MLandingCostPerUnit
			// 
			MLandingCostPerUnit.DataPropertyName = "MLandingCostPerUnit";
			MLandingCostPerUnit.HeaderText = "MLandingCostPerUnit";
			MLandingCostPerUnit.Name = "MLandingCostPerUnit";
			MLandingCostPerUnit.Visible = false;
			// 
			// MPartyState
			// 
			MPartyState.DataPropertyName = "MPartyState";
			MPartyState.HeaderText = "MPartyState";
			MPartyState.Name = "MPartyState";
			MPartyState.Visible = false;
			// 
			// MPartyStateCode
			// 
			MPartyStateCode.DataPropertyName = "MPartyStateCode";
			MPartyStateCode.HeaderText = "MPartyStateCode";
			MPartyStateCode.Name = "MPartyStateCode";
			MPartyStateCode.Visible = false;
			// 
			// MGSTTransactonType
			// 
			MGSTTransactonType.DataPropertyName = "MGSTTransactonType";
			MGSTTransactonType.HeaderText = "MGSTTransactonType";
			MGSTTransactonType.Name = "MGSTTransactonType";
			MGSTTransactonType.Visible = false;
			// 
			// MGSTBusinessType
			// 
			MGSTBusinessType.DataPropertyName = "MGSTBusinessType";
			MGSTBusinessType.HeaderText = "MGSTBusinessType";
			MGSTBusinessType.Name = "MGSTBusinessType";
			MGSTBusinessType.Visible = false;
			// 
			// MConvCurrencyNM
			// 
			MConvCurrencyNM.DataPropertyName = "MConvCurrencyNM";
			MConvCurrencyNM.HeaderText = "MConvCurrencyNM";
			MConvCurrencyNM.Name = "MConvCurrencyNM";
			MConvCurrencyNM.Visible = false;
			// 
			// MConvCurrencyRate
			// 
			MConvCurrencyRate.DataPropertyName = "MConvCurrencyRate";
			MConvCurrencyRate.HeaderText = "MConvCurrencyRate";
			MConvCurrencyRate.Name = "MConvCurrencyRate";
			MConvCurrencyRate.Visible = false;
			// 
			// MConvItemRate
			// 
			MConvItemRate.DataPropertyName = "MConvItemRate";
			MConvItemRate.HeaderText = "MConvItemRate";
			MConvItemRate.Name = "MConvItemRate";
			MConvItemRate.Visible = false;
			// 
			// MConvPriceTotal
			// 
			MConvPriceTotal.DataPropertyName = "MConvPriceTotal";
			MConvPriceTotal.HeaderText = "MConvPriceTotal";
			MConvPriceTotal.Name = "MConvPriceTotal";
			MConvPriceTotal.Visible = false;
			// 
			// MConvDiscTotal
			// 
			MConvDiscTotal.DataPropertyName = "MConvDiscTotal";
			MConvDiscTotal.HeaderText = "MConvDiscTotal";
			MConvDiscTotal.Name = "MConvDiscTotal";
			MConvDiscTotal.Visible = false;
			// 
			// MConvNetPrice
			// 
			MConvNetPrice.DataPropertyName = "MConvNetPrice";
			MConvNetPrice.HeaderText = "MConvNetPrice";
			MConvNetPrice.Name = "MConvNetPrice";
			MConvNetPrice.Visible = false;
			// 
			// MConvTaxTotal
			// 
			MConvTaxTotal.DataPropertyName = "MConvTaxTotal";
			MConvTaxTotal.HeaderText = "MConvTaxTotal";
			MConvTaxTotal.Name = "MConvTaxTotal";
			MConvTaxTotal.Visible = false;
			// 
			// MConvNetTotal
			// 
			MConvNetTotal.DataPropertyName = "MConvNetTotal";
			MConvNetTotal.HeaderText = "MConvNetTotal";
			MConvNetTotal.Name = "MConvNetTotal";
			MConvNetTotal.Visible = false;
			// 
			// MUpdRetaiPricePer
			// 
			MUpdRetaiPricePer.DataPropertyName = "MUpdRetaiPricePer";
			MUpdRetaiPricePer.HeaderText = "MUpdRetaiPricePer";
			MUpdRetaiPricePer.Name = "MUpdRetaiPricePer";
			MUpdRetaiPricePer.Visible = false;
			// 
			// MUpdRetaiPriceAmt
			// 
			MUpdRetaiPriceAmt.DataPropertyName = "MUpdRetaiPriceAmt";
			MUpdRetaiPriceAmt.HeaderText = "MUpdRetaiPriceAmt";
			MUpdRetaiPriceAmt.Name = "MUpdRetaiPriceAmt";
			MUpdRetaiPriceAmt.Visible = false;
			// 
			// MUpdWholesalePricePer
			// 
			MUpdWholesalePricePer.DataPropertyName = "MUpdWholesalePricePer";
			MUpdWholesalePricePer.HeaderText = "MUpdWholesalePricePer";
			MUpdWholesalePricePer.Name = "MUpdWholesalePricePer";
			MUpdWholesalePricePer.Visible = false;
			// 
			// MUpdWholesalePriceAmt
			// 
			MUpdWholesalePriceAmt.DataPropertyName = "MUpdWholesalePriceAmt";
			MUpdWholesalePriceAmt.HeaderText = "MUpdWholesalePriceAmt";
			MUpdWholesalePriceAmt.Name = "MUpdWholesalePriceAmt";
			MUpdWholesalePriceAmt.Visible = false;
			// 
			// MUpdMRPPer
			// 
			MUpdMRPPer.DataPropertyName = "MUpdMRPPer";
			MUpdMRPPer.HeaderText = "MUpdMRPPer";
			MUpdMRPPer.Name = "MUpdMRPPer";
			MUpdMRPPer.Visible = false;
			// 
			// MUpdMRPAmt
			// 
			MUpdMRPAmt.DataPropertyName = "MUpdMRPAmt";
			MUpdMRPAmt.HeaderText = "MUpdMRPAmt";
			MUpdMRPAmt.Name = "MUpdMRPAmt";
			MUpdMRPAmt.Visible = false;
			// 
			// MSection
			// 
			MSection.DataPropertyName = "MSection";
			MSection.HeaderText = "MSection";
			MSection.Name = "MSection";
			MSection.Visible = false;
			// 
			// MServiceReminder
			// 
			MServiceReminder.DataPropertyName = "MServiceReminder";
			MServiceReminder.HeaderText = "MServiceReminder";
			MServiceReminder.Name = "MServiceReminder";
			MServiceReminder.Visible = false;
			// 
			// MServiceRemindDays
			// 
			MServiceRemindDays.DataPropertyName = "MServiceRemindDays";
			MServiceRemindDays.HeaderText = "MServiceRemindDays";
			MServiceRemindDays.Name = "MServiceRemindDays";
			MServiceRemindDays.Visible = false;
			// 
			// MServiceDueDate
			// 
			MServiceDueDate.DataPropertyName = "MServiceDueDate";
			MServiceDueDate.HeaderText = "MServiceDueDate";
			MServiceDueDate.Name = "MServiceDueDate";
			MServiceDueDate.Visible = false;
			// 
			// MDueTittle
			// 
			MDueTittle.DataPropertyName = "MDueTittle";
			MDueTittle.HeaderText = "MDueTittle";
			MDueTittle.Name = "MDueTittle";
			MDueTittle.Visible = false;
			// 
			// MNonTaxableValue
			// 
			MNonTaxableValue.DataPropertyName = "MNonTaxableValue";
			MNonTaxableValue.HeaderText = "MNonTaxableValue";
			MNonTaxableValue.Name = "MNonTaxableValue";
			MNonTaxableValue.Visible = false;
			// 
			// MOrderType
			// 
			MOrderType.DataPropertyName = "MOrderType";
			MOrderType.HeaderText = "MOrderType";
			MOrderType.Name = "MOrderType";
			MOrderType.Visible = false;
			// 
			// MSOrderRef
			// 
			MSOrderRef.DataPropertyName = "MSOrderRef";
			MSOrderRef.HeaderText = "MSOrderRef";
			MSOrderRef.Name = "MSOrderRef";
			MSOrderRef.Visible = false;
			// 
			// MProfitPer
			// 
			MProfitPer.DataPropertyName = "MProfitPer";
			MProfitPer.HeaderText = "MProfitPer";
			MProfitPer.Name = "MProfitPer";
			MProfitPer.Visible = false;
			// 
			// MFreeQty
			// 
			MFreeQty.DataPropertyName = "MFreeQty";
			MFreeQty.HeaderText = "MFreeQty";
			MFreeQty.Name = "MFreeQty";
			MFreeQty.Visible = false;
			// 
			// MFreeAmt
			// 
			MFreeAmt.DataPropertyName = "MFreeAmt";
			MFreeAmt.HeaderText = "MFreeAmt";
			MFreeAmt.Name = "MFreeAmt";
			MFreeAmt.Visible = false;
			// 
			// MFreePandL
			// 
			MFreePandL.DataPropertyName = "MFreePandL";
			MFreePandL.HeaderText = "MFreePandL";
			MFreePandL.Name = "MFreePandL";
			MFreePandL.Visible = false;
			// 
			// MCountedQty
			// 
			MCountedQty.DataPropertyName = "MCountedQty";
			MCountedQty.HeaderText = "MCountedQty";
			MCountedQty.Name = "MCountedQty";
			MCountedQty.Visible = false;
			// 
			// MNetCosting
			// 
			MNetCosting.DataPropertyName = "MNetCosting";
			MNetCosting.HeaderText = "MNetCosting";
			MNetCosting.Name = "MNetCosting";
			MNetCosting.Visible = false;
			// 
			// MCoxtPlusTax
			// 
			MCoxtPlusTax.DataPropertyName = "MCoxtPlusTax";
			MCoxtPlusTax.HeaderText = "MCoxtPlusTax";
			MCoxtPlusTax.Name = "MCoxtPlusTax";
			MCoxtPlusTax.Visible = false;
			// 
			// MOrderID
			// 
			MOrderID.DataPropertyName = "MOrderID";
			MOrderID.HeaderText = "MOrderID";
			MOrderID.Name = "MOrderID";
			MOrderID.Visible = false;
			// 
			// MPrint
			// 
			MPrint.DataPropertyName = "MPrint";
			MPrint.HeaderText = "MPrint";
			MPrint.Name = "MPrint";
			MPrint.Visible = false;
			// 
			// MKOTPass
			// 
			MKOTPass.DataPropertyName = "MKOTPass";
			MKOTPass.HeaderText = "MKOTPass";
			MKOTPass.Name = "MKOTPass";
			MKOTPass.Visible = false;
			// 
			// MRebatePer
			// 
			MRebatePer.DataPropertyName = "MRebatePer";
			MRebatePer.HeaderText = "MRebatePer";
			MRebatePer.Name = "MRebatePer";
			MRebatePer.Visible = false;
			// 
			// MRebateAmt
			// 
			MRebateAmt.DataPropertyName = "MRebateAmt";
			MRebateAmt.HeaderText = "MRebateAmt";
			MRebateAmt.Name = "MRebateAmt";
			MRebateAmt.Visible = false;
			// 
			// MRebateSupplier
			// 
			MRebateSupplier.DataPropertyName = "MRebateSupplier";
			MRebateSupplier.HeaderText = "MRebateSupplier";
			MRebateSupplier.Name = "MRebateSupplier";
			MRebateSupplier.Visible = false;
			// 
			// MLastCost
			// 
			MLastCost.DataPropertyName = "MLastCost";
			MLastCost.HeaderText = "MLastCost";
			MLastCost.Name = "MLastCost";
			MLastCost.Visible = false;
			// 
			// MLastCostTotal
			// 
			MLastCostTotal.DataPropertyName = "MLastCostTotal";
			MLastCostTotal.HeaderText = "MLastCostTotal";
			MLastCostTotal.Name = "MLastCostTotal";
			MLastCostTotal.Visible = false;
			// 
			// MAverageCost
			// 
			MAverageCost.DataPropertyName = "MAverageCost";
			MAverageCost.HeaderText = "MAverageCost";
			MAverageCost.Name = "MAverageCost";
			MAverageCost.Visible = false;
			// 
			// MAverageCostTotal
			// 
			MAverageCostTotal.DataPropertyName = "MAverageCostTotal";
			MAverageCostTotal.HeaderText = "MAverageCostTotal";
			MAverageCostTotal.Name = "MAverageCostTotal";
			MAverageCostTotal.Visible = false;
			// 
			// MlandingCost
			// 
			MlandingCost.DataPropertyName = "MlandingCost";
			MlandingCost.HeaderText = "MlandingCost";
			MlandingCost.Name = "MlandingCost";
			MlandingCost.Visible = false;
			// 
			// MlandingCostTotal
			// 
			MlandingCostTotal.DataPropertyName = "MlandingCostTotal";
			MlandingCostTotal.HeaderText = "MlandingCostTotal";
			MlandingCostTotal.Name = "MlandingCostTotal";
			MlandingCostTotal.Visible = false;
			// 
			// MImageURL
			// 
			MImageURL.DataPropertyName = "MImageURL";
			MImageURL.HeaderText = "MImageURL";
			MImageURL.Name = "MImageURL";
			MImageURL.Visible = false;
			// 
			// MImage
			// 
			MImage.DataPropertyName = "MImage";
			MImage.HeaderText = "MImage";
			MImage.Name = "MImage";
			MImage.ToolTipText = "130";
			MImage.Visible = false;
			// 
			// MUniqueLineIDVoucher
			// 
			MUniqueLineIDVoucher.DataPropertyName = "MUniqueLineIDVoucher";
			MUniqueLineIDVoucher.HeaderText = "MUniqueLineIDVoucher";
			MUniqueLineIDVoucher.Name = "MUniqueLineIDVoucher";
			// 
			// MImportedQty
			// 
			MImportedQty.DataPropertyName = "MImportedQty";
			MImportedQty.HeaderText = "MImportedQty";
			MImportedQty.Name = "MImportedQty";
			// 
			// MPendingQty
			// 
			MPendingQty.DataPropertyName = "MPendingQty";
			MPendingQty.HeaderText = "MPendingQty";
			MPendingQty.Name = "MPendingQty";
			// 
			// QtyImport
			// 
			QtyImport.HeaderText = "QtyImport";
			QtyImport.Name = "QtyImport";
			// 
			// MUniqueLineIDTargetVcType
			// 
			MUniqueLineIDTargetVcType.DataPropertyName = "MUniqueLineIDTargetVcType";
			MUniqueLineIDTargetVcType.HeaderText = "MUniqueLineIDTargetVcType";
			MUniqueLineIDTargetVcType.Name = "MUniqueLineIDTargetVcType";
			// 
			// TransactionsTBLBindingSource
			// 
			TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
			TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// DordaFenDBDataSet
			// 
			DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
			DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// TransactionSingleTBLDataGridView
			// 
			TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
			TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
			TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
			TransactionSingleTBLDataGridView.BackgroundColor = global::System.Drawing.SystemColors.ControlLight;
			TransactionSingleTBLDataGridView.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
			TransactionSingleTBLDataGridView.CellBorderStyle = global::System.Windows.Forms.DataGridViewCellBorderStyle.None;
			TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = global::System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
			dataGridViewCellStyle4.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle4.BackColor = global::System.Drawing.Color.White;
			dataGridViewCellStyle4.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			dataGridViewCellStyle4.ForeColor = global::System.Drawing.SystemColors.WindowText;
			dataGridViewCellStyle4.SelectionBackColor = global::System.Drawing.SystemColors.Highlight;
			dataGridViewCellStyle4.SelectionForeColor = global::System.Drawing.SystemColors.HighlightText;
			dataGridViewCellStyle4.WrapMode = global::System.Windows.Forms.DataGridViewTriState.True;
			TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle4;
			TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			TransactionSingleTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn118, MSVoucherName, DataGridViewTextBoxColumn114, DataGridViewTextBoxColumn117, DataGridViewTextBoxColumn123, MSProcessStatus, MSStkLocation, DataGridViewTextBoxColumn1, MSTotalQty, MSNetTotal, MSConvCurrencyNM, MSConvCurrencyRate, MSRef1, MSRef2, MSRef3, MSRef4, MSRef5, MSRef6, MSRef7, MSRef8, MSRef9, MSRef10, MSRoudSymbol, MSRoud, MSNarration });
			TransactionSingleTBLDataGridView.DataSource = TransactionSingleTBLBindingSource;
			dataGridViewCellStyle5.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle5.BackColor = global::System.Drawing.SystemColors.Control;
			dataGridViewCellStyle5.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			dataGridViewCellStyle5.ForeColor = global::System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle5.SelectionBackColor = global::System.Drawing.Color.Turquoise;
			dataGridViewCellStyle5.SelectionForeColor = global::System.Drawing.Color.Black;
			dataGridViewCellStyle5.WrapMode = global::System.Windows.Forms.DataGridViewTriState.False;
			TransactionSingleTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle5;
			TransactionSingleTBLDataGridView.Location = new global::System.Drawing.Point(12, 124);
			TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
			TransactionSingleTBLDataGridView.ReadOnly = true;
			TransactionSingleTBLDataGridView.RowHeadersVisible = false;
			TransactionSingleTBLDataGridView.RowHeadersWidth = 51;
			TransactionSingleTBLDataGridView.SelectionMode = global::System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			TransactionSingleTBLDataGridView.Size = new global::System.Drawing.Size(374, 413);
			TransactionSingleTBLDataGridView.TabIndex = 377;
			TransactionSingleTBLDataGridView.Visible = false;
			// 
			// DataGridViewTextBoxColumn118
			// 
			DataGridViewTextBoxColumn118.DataPropertyName = "MSDate";
			DataGridViewTextBoxColumn118.HeaderText = "Date";
			DataGridViewTextBoxColumn118.MinimumWidth = 6;
			DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
			DataGridViewTextBoxColumn118.ReadOnly = true;
			DataGridViewTextBoxColumn118.Width = 90;
			// 
			// MSVoucherName
			// 
			MSVoucherName.DataPropertyName = "MSVoucherName";
			MSVoucherName.HeaderText = "Voucher";
			MSVoucherName.MinimumWidth = 6;
			MSVoucherName.Name = "MSVoucherName";
			MSVoucherName.ReadOnly = true;
			MSVoucherName.Width = 80;
			// 
			// DataGridViewTextBoxColumn114
			// 
			DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo";
			DataGridViewTextBoxColumn114.HeaderText = "No";
			DataGridViewTextBoxColumn114.MinimumWidth = 6;
			DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
			DataGridViewTextBoxColumn114.ReadOnly = true;
			DataGridViewTextBoxColumn114.Width = 80;
			// 
			// DataGridViewTextBoxColumn117
			// 
			DataGridViewTextBoxColumn117.DataPropertyName = "MSReference";
			DataGridViewTextBoxColumn117.HeaderText = "Reference";
			DataGridViewTextBoxColumn117.MinimumWidth = 6;
			DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
			DataGridViewTextBoxColumn117.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn123
			// 
			DataGridViewTextBoxColumn123.DataPropertyName = "MSBranch";
			DataGridViewTextBoxColumn123.HeaderText = "Branch";
			DataGridViewTextBoxColumn123.MinimumWidth = 6;
			DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123";
			DataGridViewTextBoxColumn123.ReadOnly = true;
			DataGridViewTextBoxColumn123.Visible = false;
			DataGridViewTextBoxColumn123.Width = 130;
			// 
			// MSProcessStatus
			// 
			MSProcessStatus.DataPropertyName = "MSProcessStatus";
			MSProcessStatus.HeaderText = "ProcessStatus";
			MSProcessStatus.MinimumWidth = 6;
			MSProcessStatus.Name = "MSProcessStatus";
			MSProcessStatus.ReadOnly = true;
			MSProcessStatus.Visible = false;
			MSProcessStatus.Width = 125;
			// 
			// MSStkLocation
			// 
			MSStkLocation.DataPropertyName = "MSStkLocation";
			MSStkLocation.HeaderText = "Stk Location";
			MSStkLocation.MinimumWidth = 6;
			MSStkLocation.Name = "MSStkLocation";
			MSStkLocation.ReadOnly = true;
			MSStkLocation.Visible = false;
			MSStkLocation.Width = 125;
			// 
			// DataGridViewTextBoxColumn1
			// 
			DataGridViewTextBoxColumn1.DataPropertyName = "MSProcessStatus";
			DataGridViewTextBoxColumn1.HeaderText = "Status";
			DataGridViewTextBoxColumn1.MinimumWidth = 6;
			DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
			DataGridViewTextBoxColumn1.ReadOnly = true;
			DataGridViewTextBoxColumn1.Visible = false;
			// 
			// MSTotalQty
			// 
			MSTotalQty.DataPropertyName = "MSTotalQty";
			dataGridViewCellStyle6.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
			dataGridViewCellStyle6.Format = "N2";
			dataGridViewCellStyle6.NullValue = null;
			MSTotalQty.DefaultCellStyle = dataGridViewCellStyle6;
			MSTotalQty.HeaderText = "Total Qty";
			MSTotalQty.Name = "MSTotalQty";
			MSTotalQty.ReadOnly = true;
			MSTotalQty.Visible = false;
			// 
			// MSNetTotal
			// 
			MSNetTotal.DataPropertyName = "MSNetTotal";
			dataGridViewCellStyle7.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle7.Format = "N3";
			dataGridViewCellStyle7.NullValue = null;
			MSNetTotal.DefaultCellStyle = dataGridViewCellStyle7;
			MSNetTotal.HeaderText = "Total";
			MSNetTotal.Name = "MSNetTotal";
			MSNetTotal.ReadOnly = true;
			MSNetTotal.Visible = false;
			MSNetTotal.Width = 150;
			// 
			// MSConvCurrencyNM
			// 
			MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM";
			MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM";
			MSConvCurrencyNM.Name = "MSConvCurrencyNM";
			MSConvCurrencyNM.ReadOnly = true;
			MSConvCurrencyNM.Visible = false;
			// 
			// MSConvCurrencyRate
			// 
			MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate";
			MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate";
			MSConvCurrencyRate.Name = "MSConvCurrencyRate";
			MSConvCurrencyRate.ReadOnly = true;
			MSConvCurrencyRate.Visible = false;
			// 
			// MSRef1
			// 
			MSRef1.DataPropertyName = "MSRef1";
			MSRef1.HeaderText = "MSRef1";
			MSRef1.Name = "MSRef1";
			MSRef1.ReadOnly = true;
			MSRef1.Visible = false;
			// 
			// MSRef2
			// 
			MSRef2.DataPropertyName = "MSRef2";
			MSRef2.HeaderText = "MSRef2";
			MSRef2.Name = "MSRef2";
			MSRef2.ReadOnly = true;
			MSRef2.Visible = false;
			// 
			// MSRef3
			// 
			MSRef3.DataPropertyName = "MSRef3";
			MSRef3.HeaderText = "MSRef3";
			MSRef3.Name = "MSRef3";
			MSRef3.ReadOnly = true;
			MSRef3.Visible = false;
			// 
			// MSRef4
			// 
			MSRef4.DataPropertyName = "MSRef4";
			MSRef4.HeaderText = "MSRef4";
			MSRef4.Name = "MSRef4";
			MSRef4.ReadOnly = true;
			MSRef4.Visible = false;
			// 
			// MSRef5
			// 
			MSRef5.DataPropertyName = "MSRef5";
			MSRef5.HeaderText = "MSRef5";
			MSRef5.Name = "MSRef5";
			MSRef5.ReadOnly = true;
			MSRef5.Visible = false;
			// 
			// MSRef6
			// 
			MSRef6.DataPropertyName = "MSRef6";
			MSRef6.HeaderText = "MSRef6";
			MSRef6.Name = "MSRef6";
			MSRef6.ReadOnly = true;
			MSRef6.Visible = false;
			// 
			// MSRef7
			// 
			MSRef7.DataPropertyName = "MSRef7";
			MSRef7.HeaderText = "MSRef7";
			MSRef7.Name = "MSRef7";
			MSRef7.ReadOnly = true;
			MSRef7.Visible = false;
			// 
			// MSRef8
			// 
			MSRef8.DataPropertyName = "MSRef8";
			MSRef8.HeaderText = "MSRef8";
			MSRef8.Name = "MSRef8";
			MSRef8.ReadOnly = true;
			MSRef8.Visible = false;
			// 
			// MSRef9
			// 
			MSRef9.DataPropertyName = "MSRef9";
			MSRef9.HeaderText = "MSRef9";
			MSRef9.Name = "MSRef9";
			MSRef9.ReadOnly = true;
			MSRef9.Visible = false;
			// 
			// MSRef10
			// 
			MSRef10.DataPropertyName = "MSRef10";
			MSRef10.HeaderText = "MSRef10";
			MSRef10.Name = "MSRef10";
			MSRef10.ReadOnly = true;
			MSRef10.Visible = false;
			// 
			// MSRoudSymbol
			// 
			MSRoudSymbol.DataPropertyName = "MSRoudSymbol";
			MSRoudSymbol.HeaderText = "MSRoudSymbol";
			MSRoudSymbol.Name = "MSRoudSymbol";
			MSRoudSymbol.ReadOnly = true;
			MSRoudSymbol.Visible = false;
			// 
			// MSRoud
			// 
			MSRoud.DataPropertyName = "MSRoud";
			MSRoud.HeaderText = "MSRoud";
			MSRoud.Name = "MSRoud";
			MSRoud.ReadOnly = true;
			MSRoud.Visible = false;
			// 
			// MSNarration
			// 
			MSNarration.DataPropertyName = "MSNarration";
			MSNarration.HeaderText = "MSNarration";
			MSNarration.Name = "MSNarration";
			MSNarration.ReadOnly = true;
			MSNarration.Visible = false;
			// 
			// TransactionSingleTBLBindingSource
			// 
			TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
			TransactionSingleTBLBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// ProcessBtn
			// 
			ProcessBtn.BackColor = global::System.Drawing.Color.Teal;
			ProcessBtn.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			ProcessBtn.Enabled = false;
			ProcessBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			ProcessBtn.FlatAppearance.BorderSize = 0;
			ProcessBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
			ProcessBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			ProcessBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			ProcessBtn.Font = new global::System.Drawing.Font("Arial", 12f);
			ProcessBtn.ForeColor = global::System.Drawing.Color.White;
			ProcessBtn.Location = new global::System.Drawing.Point(801, 511);
			ProcessBtn.Name = "ProcessBtn";
			ProcessBtn.Size = new global::System.Drawing.Size(224, 29);
			ProcessBtn.TabIndex = 364;
			ProcessBtn.Text = "Import    >>";
			ProcessBtn.UseVisualStyleBackColor = false;
			// 
			// Label45
			// 
			Label45.AutoSize = true;
			Label45.BackColor = global::System.Drawing.Color.Teal;
			Label45.Font = new global::System.Drawing.Font("Arial", 15.75f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			Label45.ForeColor = global::System.Drawing.Color.White;
			Label45.Location = new global::System.Drawing.Point(19, 12);
			Label45.Name = "Label45";
			Label45.Size = new global::System.Drawing.Size(95, 24);
			Label45.TabIndex = 367;
			Label45.Text = "Importing";
			Label45.TextAlign = global::System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Button2
			// 
			Button2.BackColor = global::System.Drawing.Color.Teal;
			Button2.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			Button2.Dock = global::System.Windows.Forms.DockStyle.Right;
			Button2.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			Button2.FlatAppearance.BorderSize = 0;
			Button2.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
			Button2.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			Button2.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			Button2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12f, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			Button2.ForeColor = global::System.Drawing.Color.White;
			Button2.Location = new global::System.Drawing.Point(1134, 0);
			Button2.Name = "Button2";
			Button2.Size = new global::System.Drawing.Size(101, 50);
			Button2.TabIndex = 366;
			Button2.Text = "X";
			Button2.UseVisualStyleBackColor = false;
			// 
			// TransactionSingleTBLBindingNavigator
			// 
			TransactionSingleTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
			TransactionSingleTBLBindingNavigator.BindingSource = TransactionSingleTBLBindingSource;
			TransactionSingleTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
			TransactionSingleTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
			TransactionSingleTBLBindingNavigator.ImageScalingSize = new global::System.Drawing.Size(20, 20);
			TransactionSingleTBLBindingNavigator.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, TransactionSingleTBLBindingNavigatorSaveItem });
			TransactionSingleTBLBindingNavigator.Location = new global::System.Drawing.Point(0, 0);
			TransactionSingleTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
			TransactionSingleTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
			TransactionSingleTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
			TransactionSingleTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
			TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator";
			TransactionSingleTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
			TransactionSingleTBLBindingNavigator.Size = new global::System.Drawing.Size(1104, 25);
			TransactionSingleTBLBindingNavigator.TabIndex = 397;
			TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1";
			TransactionSingleTBLBindingNavigator.Visible = false;
			// 
			// BindingNavigatorAddNewItem
			// 
			BindingNavigatorAddNewItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorAddNewItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
			BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
			BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorAddNewItem.Size = new global::System.Drawing.Size(24, 22);
			BindingNavigatorAddNewItem.Text = "Add new";
			// 
			// BindingNavigatorCountItem
			// 
			BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
			BindingNavigatorCountItem.Size = new global::System.Drawing.Size(35, 22);
			BindingNavigatorCountItem.Text = "of {0}";
			BindingNavigatorCountItem.ToolTipText = "Total number of items";
			// 
			// BindingNavigatorDeleteItem
			// 
			BindingNavigatorDeleteItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorDeleteItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
			BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
			BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorDeleteItem.Size = new global::System.Drawing.Size(24, 22);
			BindingNavigatorDeleteItem.Text = "Delete";
			// 
			// BindingNavigatorMoveFirstItem
			// 
			BindingNavigatorMoveFirstItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveFirstItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
			BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
			BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveFirstItem.Size = new global::System.Drawing.Size(24, 22);
			BindingNavigatorMoveFirstItem.Text = "Move first";
			// 
			// BindingNavigatorMovePreviousItem
			// 
			BindingNavigatorMovePreviousItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMovePreviousItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
			BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
			BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMovePreviousItem.Size = new global::System.Drawing.Size(24, 22);
			BindingNavigatorMovePreviousItem.Text = "Move previous";
			// 
			// BindingNavigatorSeparator
			// 
			BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
			BindingNavigatorSeparator.Size = new global::System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorPositionItem
			// 
			BindingNavigatorPositionItem.AccessibleName = "Position";
			BindingNavigatorPositionItem.AutoSize = false;
			BindingNavigatorPositionItem.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
			BindingNavigatorPositionItem.Size = new global::System.Drawing.Size(50, 23);
			BindingNavigatorPositionItem.Text = "0";
			BindingNavigatorPositionItem.ToolTipText = "Current position";
			// 
			// BindingNavigatorSeparator1
			// 
			BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
			BindingNavigatorSeparator1.Size = new global::System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorMoveNextItem
			// 
			BindingNavigatorMoveNextItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveNextItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
			BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
			BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveNextItem.Size = new global::System.Drawing.Size(24, 22);
			BindingNavigatorMoveNextItem.Text = "Move next";
			// 
			// BindingNavigatorMoveLastItem
			// 
			BindingNavigatorMoveLastItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveLastItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
			BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
			BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveLastItem.Size = new global::System.Drawing.Size(24, 22);
			BindingNavigatorMoveLastItem.Text = "Move last";
			// 
			// BindingNavigatorSeparator2
			// 
			BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
			BindingNavigatorSeparator2.Size = new global::System.Drawing.Size(6, 25);
			// 
			// TransactionSingleTBLBindingNavigatorSaveItem
			// 
			TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			TransactionSingleTBLBindingNavigatorSaveItem.Image = (global::System.Drawing.Image)resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image");
			TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem";
			TransactionSingleTBLBindingNavigatorSaveItem.Size = new global::System.Drawing.Size(24, 22);
			TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data";
			// 
			// Panel2
			// 
			Panel2.BackColor = global::System.Drawing.Color.Teal;
			Panel2.Controls.Add(Label45);
			Panel2.Controls.Add(Button2);
			Panel2.Dock = global::System.Windows.Forms.DockStyle.Top;
			Panel2.Location = new global::System.Drawing.Point(0, 0);
			Panel2.Name = "Panel2";
			Panel2.Size = new global::System.Drawing.Size(1235, 50);
			Panel2.TabIndex = 398;
			// 
			// RectangleShape2
			// 
			RectangleShape2.BackColor = global::System.Drawing.Color.Transparent;
			RectangleShape2.BorderColor = global::System.Drawing.Color.Teal;
			RectangleShape2.BorderWidth = 6;
			RectangleShape2.Location = new global::System.Drawing.Point(1287, 620);
			RectangleShape2.Name = "RectangleShape2";
			RectangleShape2.Size = new global::System.Drawing.Size(55, 18);
			// 
			// ShapeContainer1
			// 
			ShapeContainer1.Location = new global::System.Drawing.Point(0, 0);
			ShapeContainer1.Margin = new global::System.Windows.Forms.Padding(0);
			ShapeContainer1.Name = "ShapeContainer1";
			ShapeContainer1.Shapes.AddRange(new global::Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
			ShapeContainer1.Size = new global::System.Drawing.Size(1235, 547);
			ShapeContainer1.TabIndex = 399;
			ShapeContainer1.TabStop = false;
			// 
			// QtyDisplay
			// 
			QtyDisplay.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
			QtyDisplay.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			QtyDisplay.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			QtyDisplay.FlatAppearance.BorderSize = 0;
			QtyDisplay.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
			QtyDisplay.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			QtyDisplay.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			QtyDisplay.ForeColor = global::System.Drawing.Color.White;
			QtyDisplay.Location = new global::System.Drawing.Point(277, 694);
			QtyDisplay.Name = "QtyDisplay";
			QtyDisplay.Size = new global::System.Drawing.Size(123, 25);
			QtyDisplay.TabIndex = 400;
			QtyDisplay.Text = "0";
			QtyDisplay.UseVisualStyleBackColor = false;
			QtyDisplay.Visible = false;
			// 
			// ChkCount
			// 
			ChkCount.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
			ChkCount.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			ChkCount.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			ChkCount.FlatAppearance.BorderSize = 0;
			ChkCount.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
			ChkCount.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			ChkCount.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			ChkCount.ForeColor = global::System.Drawing.Color.White;
			ChkCount.Location = new global::System.Drawing.Point(204, 681);
			ChkCount.Name = "ChkCount";
			ChkCount.Size = new global::System.Drawing.Size(67, 25);
			ChkCount.TabIndex = 401;
			ChkCount.Text = "0";
			ChkCount.UseVisualStyleBackColor = false;
			ChkCount.Visible = false;
			// 
			// PrefixTextBox
			// 
			PrefixTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Prefix", true));
			PrefixTextBox.Enabled = false;
			PrefixTextBox.Location = new global::System.Drawing.Point(489, 668);
			PrefixTextBox.Name = "PrefixTextBox";
			PrefixTextBox.Size = new global::System.Drawing.Size(100, 20);
			PrefixTextBox.TabIndex = 1;
			// 
			// VoucherSettingTBLBindingSource
			// 
			VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
			VoucherSettingTBLBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// SuffixTextBox
			// 
			SuffixTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Suffix", true));
			SuffixTextBox.Enabled = false;
			SuffixTextBox.Location = new global::System.Drawing.Point(489, 703);
			SuffixTextBox.Name = "SuffixTextBox";
			SuffixTextBox.Size = new global::System.Drawing.Size(100, 20);
			SuffixTextBox.TabIndex = 3;
			// 
			// MSStkLocationTextBox
			// 
			MSStkLocationTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TransactionSingleTBLBindingSource, "MSStkLocation", true));
			MSStkLocationTextBox.Enabled = false;
			MSStkLocationTextBox.Location = new global::System.Drawing.Point(649, 684);
			MSStkLocationTextBox.Name = "MSStkLocationTextBox";
			MSStkLocationTextBox.Size = new global::System.Drawing.Size(100, 20);
			MSStkLocationTextBox.TabIndex = 1;
			// 
			// FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip
			// 
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ImageScalingSize = new global::System.Drawing.Size(20, 20);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { MSVoucherTypeToolStripLabel, MSVoucherTypeToolStripTextBox, MSParytToolStripLabel, MSParytToolStripTextBox, MSBranchToolStripLabel, MSBranchToolStripTextBox, MSProcessStatusToolStripLabel, MSProcessStatusToolStripTextBox, FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton });
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Location = new global::System.Drawing.Point(0, 0);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip";
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Size = new global::System.Drawing.Size(1264, 25);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.TabIndex = 403;
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip";
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Visible = false;
			// 
			// MSVoucherTypeToolStripLabel
			// 
			MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel";
			MSVoucherTypeToolStripLabel.Size = new global::System.Drawing.Size(95, 22);
			MSVoucherTypeToolStripLabel.Text = "MSVoucherType:";
			// 
			// MSVoucherTypeToolStripTextBox
			// 
			MSVoucherTypeToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSVoucherTypeToolStripTextBox.Name = "MSVoucherTypeToolStripTextBox";
			MSVoucherTypeToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSParytToolStripLabel
			// 
			MSParytToolStripLabel.Name = "MSParytToolStripLabel";
			MSParytToolStripLabel.Size = new global::System.Drawing.Size(54, 22);
			MSParytToolStripLabel.Text = "MSParyt:";
			// 
			// MSParytToolStripTextBox
			// 
			MSParytToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSParytToolStripTextBox.Name = "MSParytToolStripTextBox";
			MSParytToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSBranchToolStripLabel
			// 
			MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
			MSBranchToolStripLabel.Size = new global::System.Drawing.Size(64, 22);
			MSBranchToolStripLabel.Text = "MSBranch:";
			// 
			// MSBranchToolStripTextBox
			// 
			MSBranchToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
			MSBranchToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSProcessStatusToolStripLabel
			// 
			MSProcessStatusToolStripLabel.Name = "MSProcessStatusToolStripLabel";
			MSProcessStatusToolStripLabel.Size = new global::System.Drawing.Size(99, 22);
			MSProcessStatusToolStripLabel.Text = "MSProcessStatus:";
			// 
			// MSProcessStatusToolStripTextBox
			// 
			MSProcessStatusToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSProcessStatusToolStripTextBox.Name = "MSProcessStatusToolStripTextBox";
			MSProcessStatusToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
			// 
			// FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton
			// 
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton";
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Size = new global::System.Drawing.Size(311, 22);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatus";
			// 
			// RadioButton1
			// 
			RadioButton1.AutoSize = true;
			RadioButton1.BackColor = global::System.Drawing.SystemColors.ControlLight;
			RadioButton1.Checked = true;
			RadioButton1.ForeColor = global::System.Drawing.Color.Black;
			RadioButton1.Location = new global::System.Drawing.Point(12, 66);
			RadioButton1.Name = "RadioButton1";
			RadioButton1.Size = new global::System.Drawing.Size(89, 17);
			RadioButton1.TabIndex = 405;
			RadioButton1.TabStop = true;
			RadioButton1.Text = "Non Imported";
			RadioButton1.UseVisualStyleBackColor = false;
			// 
			// RadioButton2
			// 
			RadioButton2.AutoSize = true;
			RadioButton2.BackColor = global::System.Drawing.SystemColors.ControlLight;
			RadioButton2.ForeColor = global::System.Drawing.Color.Black;
			RadioButton2.Location = new global::System.Drawing.Point(107, 66);
			RadioButton2.Name = "RadioButton2";
			RadioButton2.Size = new global::System.Drawing.Size(66, 17);
			RadioButton2.TabIndex = 407;
			RadioButton2.Text = "Imported";
			RadioButton2.UseVisualStyleBackColor = false;
			// 
			// FillByMSVoucherTypeMSParytMSBranchToolStrip
			// 
			FillByMSVoucherTypeMSParytMSBranchToolStrip.ImageScalingSize = new global::System.Drawing.Size(20, 20);
			FillByMSVoucherTypeMSParytMSBranchToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { MSVoucherTypeToolStripLabel1, MSVoucherTypeToolStripTextBox1, MSParytToolStripLabel1, MSParytToolStripTextBox1, MSBranchToolStripLabel1, MSBranchToolStripTextBox1, FillByMSVoucherTypeMSParytMSBranchToolStripButton });
			FillByMSVoucherTypeMSParytMSBranchToolStrip.Location = new global::System.Drawing.Point(0, 0);
			FillByMSVoucherTypeMSParytMSBranchToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchToolStrip";
			FillByMSVoucherTypeMSParytMSBranchToolStrip.Size = new global::System.Drawing.Size(1440, 25);
			FillByMSVoucherTypeMSParytMSBranchToolStrip.TabIndex = 409;
			FillByMSVoucherTypeMSParytMSBranchToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchToolStrip";
			FillByMSVoucherTypeMSParytMSBranchToolStrip.Visible = false;
			// 
			// MSVoucherTypeToolStripLabel1
			// 
			MSVoucherTypeToolStripLabel1.Name = "MSVoucherTypeToolStripLabel1";
			MSVoucherTypeToolStripLabel1.Size = new global::System.Drawing.Size(95, 22);
			MSVoucherTypeToolStripLabel1.Text = "MSVoucherType:";
			// 
			// MSVoucherTypeToolStripTextBox1
			// 
			MSVoucherTypeToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSVoucherTypeToolStripTextBox1.Name = "MSVoucherTypeToolStripTextBox1";
			MSVoucherTypeToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSParytToolStripLabel1
			// 
			MSParytToolStripLabel1.Name = "MSParytToolStripLabel1";
			MSParytToolStripLabel1.Size = new global::System.Drawing.Size(54, 22);
			MSParytToolStripLabel1.Text = "MSParyt:";
			// 
			// MSParytToolStripTextBox1
			// 
			MSParytToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSParytToolStripTextBox1.Name = "MSParytToolStripTextBox1";
			MSParytToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSBranchToolStripLabel1
			// 
			MSBranchToolStripLabel1.Name = "MSBranchToolStripLabel1";
			MSBranchToolStripLabel1.Size = new global::System.Drawing.Size(64, 22);
			MSBranchToolStripLabel1.Text = "MSBranch:";
			// 
			// MSBranchToolStripTextBox1
			// 
			MSBranchToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSBranchToolStripTextBox1.Name = "MSBranchToolStripTextBox1";
			MSBranchToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// FillByMSVoucherTypeMSParytMSBranchToolStripButton
			// 
			FillByMSVoucherTypeMSParytMSBranchToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			FillByMSVoucherTypeMSParytMSBranchToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchToolStripButton";
			FillByMSVoucherTypeMSParytMSBranchToolStripButton.Size = new global::System.Drawing.Size(222, 22);
			FillByMSVoucherTypeMSParytMSBranchToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranch";
			// 
			// RadioButton3
			// 
			RadioButton3.AutoSize = true;
			RadioButton3.BackColor = global::System.Drawing.SystemColors.ControlLight;
			RadioButton3.ForeColor = global::System.Drawing.Color.Black;
			RadioButton3.Location = new global::System.Drawing.Point(188, 66);
			RadioButton3.Name = "RadioButton3";
			RadioButton3.Size = new global::System.Drawing.Size(36, 17);
			RadioButton3.TabIndex = 411;
			RadioButton3.Text = "All";
			RadioButton3.UseVisualStyleBackColor = false;
			// 
			// StatusTxt
			// 
			StatusTxt.Location = new global::System.Drawing.Point(19, 36);
			StatusTxt.Name = "StatusTxt";
			StatusTxt.Size = new global::System.Drawing.Size(100, 20);
			StatusTxt.TabIndex = 412;
			// 
			// importcountlbl
			// 
			importcountlbl.AutoSize = true;
			importcountlbl.Location = new global::System.Drawing.Point(16, 17);
			importcountlbl.Name = "importcountlbl";
			importcountlbl.Size = new global::System.Drawing.Size(13, 13);
			importcountlbl.TabIndex = 413;
			importcountlbl.Text = "0";
			// 
			// nonimportcountlbl
			// 
			nonimportcountlbl.AutoSize = true;
			nonimportcountlbl.Location = new global::System.Drawing.Point(80, 17);
			nonimportcountlbl.Name = "nonimportcountlbl";
			nonimportcountlbl.Size = new global::System.Drawing.Size(13, 13);
			nonimportcountlbl.TabIndex = 414;
			nonimportcountlbl.Text = "0";
			// 
			// FillByMVoucherNameMPartyMBranchToolStrip
			// 
			FillByMVoucherNameMPartyMBranchToolStrip.ImageScalingSize = new global::System.Drawing.Size(20, 20);
			FillByMVoucherNameMPartyMBranchToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { MVoucherNameToolStripLabel1, MVoucherNameToolStripTextBox1, MPartyToolStripLabel1, MPartyToolStripTextBox1, MBranchToolStripLabel1, MBranchToolStripTextBox1, FillByMVoucherNameMPartyMBranchToolStripButton });
			FillByMVoucherNameMPartyMBranchToolStrip.Location = new global::System.Drawing.Point(0, 0);
			FillByMVoucherNameMPartyMBranchToolStrip.Name = "FillByMVoucherNameMPartyMBranchToolStrip";
			FillByMVoucherNameMPartyMBranchToolStrip.Size = new global::System.Drawing.Size(1209, 25);
			FillByMVoucherNameMPartyMBranchToolStrip.TabIndex = 416;
			FillByMVoucherNameMPartyMBranchToolStrip.Text = "FillByMVoucherNameMPartyMBranchToolStrip";
			FillByMVoucherNameMPartyMBranchToolStrip.Visible = false;
			// 
			// MVoucherNameToolStripLabel1
			// 
			MVoucherNameToolStripLabel1.Name = "MVoucherNameToolStripLabel1";
			MVoucherNameToolStripLabel1.Size = new global::System.Drawing.Size(96, 22);
			MVoucherNameToolStripLabel1.Text = "MVoucherName:";
			// 
			// MVoucherNameToolStripTextBox1
			// 
			MVoucherNameToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MVoucherNameToolStripTextBox1.Name = "MVoucherNameToolStripTextBox1";
			MVoucherNameToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MPartyToolStripLabel1
			// 
			MPartyToolStripLabel1.Name = "MPartyToolStripLabel1";
			MPartyToolStripLabel1.Size = new global::System.Drawing.Size(48, 22);
			MPartyToolStripLabel1.Text = "MParty:";
			// 
			// MPartyToolStripTextBox1
			// 
			MPartyToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MPartyToolStripTextBox1.Name = "MPartyToolStripTextBox1";
			MPartyToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MBranchToolStripLabel1
			// 
			MBranchToolStripLabel1.Name = "MBranchToolStripLabel1";
			MBranchToolStripLabel1.Size = new global::System.Drawing.Size(58, 22);
			MBranchToolStripLabel1.Text = "MBranch:";
			// 
			// MBranchToolStripTextBox1
			// 
			MBranchToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MBranchToolStripTextBox1.Name = "MBranchToolStripTextBox1";
			MBranchToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// FillByMVoucherNameMPartyMBranchToolStripButton
			// 
			FillByMVoucherNameMPartyMBranchToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			FillByMVoucherNameMPartyMBranchToolStripButton.Name = "FillByMVoucherNameMPartyMBranchToolStripButton";
			FillByMVoucherNameMPartyMBranchToolStripButton.Size = new global::System.Drawing.Size(211, 22);
			FillByMVoucherNameMPartyMBranchToolStripButton.Text = "FillByMVoucherNameMPartyMBranch";
			// 
			// RadioButton4
			// 
			RadioButton4.AutoSize = true;
			RadioButton4.BackColor = global::System.Drawing.SystemColors.ControlLight;
			RadioButton4.ForeColor = global::System.Drawing.Color.Black;
			RadioButton4.Location = new global::System.Drawing.Point(610, 770);
			RadioButton4.Name = "RadioButton4";
			RadioButton4.Size = new global::System.Drawing.Size(105, 17);
			RadioButton4.TabIndex = 417;
			RadioButton4.Text = "Partially Imported";
			RadioButton4.UseVisualStyleBackColor = false;
			// 
			// GroupBox1
			// 
			GroupBox1.Controls.Add(nonimportcountlbl);
			GroupBox1.Controls.Add(importcountlbl);
			GroupBox1.Controls.Add(StatusTxt);
			GroupBox1.Location = new global::System.Drawing.Point(840, 700);
			GroupBox1.Name = "GroupBox1";
			GroupBox1.Size = new global::System.Drawing.Size(141, 14);
			GroupBox1.TabIndex = 418;
			GroupBox1.TabStop = false;
			GroupBox1.Text = "PartialImportCalculation";
			// 
			// SelectAllBtn
			// 
			SelectAllBtn.BackColor = global::System.Drawing.Color.Teal;
			SelectAllBtn.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			SelectAllBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			SelectAllBtn.FlatAppearance.BorderSize = 0;
			SelectAllBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
			SelectAllBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			SelectAllBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			SelectAllBtn.Font = new global::System.Drawing.Font("Arial", 12f);
			SelectAllBtn.ForeColor = global::System.Drawing.Color.White;
			SelectAllBtn.Location = new global::System.Drawing.Point(405, 511);
			SelectAllBtn.Name = "SelectAllBtn";
			SelectAllBtn.Size = new global::System.Drawing.Size(85, 29);
			SelectAllBtn.TabIndex = 419;
			SelectAllBtn.Text = "Select All";
			SelectAllBtn.UseVisualStyleBackColor = false;
			// 
			// CheckBox1
			// 
			CheckBox1.AutoSize = true;
			CheckBox1.Location = new global::System.Drawing.Point(496, 523);
			CheckBox1.Name = "CheckBox1";
			CheckBox1.Size = new global::System.Drawing.Size(85, 17);
			CheckBox1.TabIndex = 420;
			CheckBox1.Text = "Import Again";
			CheckBox1.UseVisualStyleBackColor = true;
			// 
			// ImportAgainBtn
			// 
			ImportAgainBtn.BackColor = global::System.Drawing.Color.Crimson;
			ImportAgainBtn.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			ImportAgainBtn.Enabled = false;
			ImportAgainBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			ImportAgainBtn.FlatAppearance.BorderSize = 0;
			ImportAgainBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
			ImportAgainBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			ImportAgainBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			ImportAgainBtn.Font = new global::System.Drawing.Font("Arial", 12f);
			ImportAgainBtn.ForeColor = global::System.Drawing.Color.White;
			ImportAgainBtn.Location = new global::System.Drawing.Point(801, 511);
			ImportAgainBtn.Name = "ImportAgainBtn";
			ImportAgainBtn.Size = new global::System.Drawing.Size(132, 29);
			ImportAgainBtn.TabIndex = 421;
			ImportAgainBtn.Text = "Import Again  >>";
			ImportAgainBtn.UseVisualStyleBackColor = false;
			ImportAgainBtn.Visible = false;
			// 
			// DontCloseChk
			// 
			DontCloseChk.AutoSize = true;
			DontCloseChk.Location = new global::System.Drawing.Point(717, 523);
			DontCloseChk.Name = "DontCloseChk";
			DontCloseChk.Size = new global::System.Drawing.Size(78, 17);
			DontCloseChk.TabIndex = 422;
			DontCloseChk.Text = "Dont Close";
			DontCloseChk.UseVisualStyleBackColor = true;
			// 
			// ItemCodeTextBox
			// 
			ItemCodeTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemCode", true));
			ItemCodeTextBox.Enabled = false;
			ItemCodeTextBox.Location = new global::System.Drawing.Point(215, 767);
			ItemCodeTextBox.Name = "ItemCodeTextBox";
			ItemCodeTextBox.Size = new global::System.Drawing.Size(100, 20);
			ItemCodeTextBox.TabIndex = 1;
			// 
			// ItemHeadTblBindingSource
			// 
			ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
			ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// ItemCostRateTextBox
			// 
			ItemCostRateTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemCostRate", true));
			ItemCostRateTextBox.Enabled = false;
			ItemCostRateTextBox.Location = new global::System.Drawing.Point(215, 791);
			ItemCostRateTextBox.Name = "ItemCostRateTextBox";
			ItemCostRateTextBox.Size = new global::System.Drawing.Size(100, 20);
			ItemCostRateTextBox.TabIndex = 3;
			// 
			// ComboBox1
			// 
			ComboBox1.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
			ComboBox1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
			ComboBox1.FormattingEnabled = true;
			ComboBox1.Items.AddRange(new object[] { "Delivery Note", "Quotation", "Sales Order", "Receipt Note", "Purchase Order", "Sales", "Job Card", "Proforma Invoice" });
			ComboBox1.Location = new global::System.Drawing.Point(15, 88);
			ComboBox1.Name = "ComboBox1";
			ComboBox1.Size = new global::System.Drawing.Size(264, 28);
			ComboBox1.TabIndex = 423;
			// 
			// searchbtn
			// 
			searchbtn.BackColor = global::System.Drawing.Color.Teal;
			searchbtn.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			searchbtn.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			searchbtn.FlatAppearance.BorderSize = 0;
			searchbtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
			searchbtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			searchbtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			searchbtn.Font = new global::System.Drawing.Font("Arial", 12f);
			searchbtn.ForeColor = global::System.Drawing.Color.White;
			searchbtn.ImageAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
			searchbtn.Location = new global::System.Drawing.Point(282, 86);
			searchbtn.Name = "searchbtn";
			searchbtn.Size = new global::System.Drawing.Size(104, 32);
			searchbtn.TabIndex = 424;
			searchbtn.Text = "Search";
			searchbtn.UseVisualStyleBackColor = false;
			// 
			// Label1
			// 
			Label1.BackColor = global::System.Drawing.SystemColors.ControlLight;
			Label1.Location = new global::System.Drawing.Point(3, 50);
			Label1.Name = "Label1";
			Label1.Size = new global::System.Drawing.Size(397, 496);
			Label1.TabIndex = 425;
			// 
			// Label2
			// 
			Label2.BackColor = global::System.Drawing.Color.Teal;
			Label2.Location = new global::System.Drawing.Point(12, 86);
			Label2.Name = "Label2";
			Label2.Size = new global::System.Drawing.Size(270, 32);
			Label2.TabIndex = 426;
			// 
			// ConvItemCodeTextBox
			// 
			ConvItemCodeTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", UnitConvertionHeadBindingSource, "ConvItemCode", true));
			ConvItemCodeTextBox.Location = new global::System.Drawing.Point(450, 763);
			ConvItemCodeTextBox.Name = "ConvItemCodeTextBox";
			ConvItemCodeTextBox.Size = new global::System.Drawing.Size(100, 20);
			ConvItemCodeTextBox.TabIndex = 1;
			// 
			// UnitConvertionHeadBindingSource
			// 
			UnitConvertionHeadBindingSource.DataMember = "UnitConvertionHead";
			UnitConvertionHeadBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// ConvMainUnitTextBox
			// 
			ConvMainUnitTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", UnitConvertionHeadBindingSource, "ConvMainUnit", true));
			ConvMainUnitTextBox.Location = new global::System.Drawing.Point(450, 789);
			ConvMainUnitTextBox.Name = "ConvMainUnitTextBox";
			ConvMainUnitTextBox.Size = new global::System.Drawing.Size(100, 20);
			ConvMainUnitTextBox.TabIndex = 3;
			// 
			// ConvCostPriceTextBox
			// 
			ConvCostPriceTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", UnitConvertionHeadBindingSource, "ConvCostPrice", true));
			ConvCostPriceTextBox.Location = new global::System.Drawing.Point(450, 815);
			ConvCostPriceTextBox.Name = "ConvCostPriceTextBox";
			ConvCostPriceTextBox.Size = new global::System.Drawing.Size(100, 20);
			ConvCostPriceTextBox.TabIndex = 1;
			// 
			// StkBlkTxt
			// 
			StkBlkTxt.Enabled = false;
			StkBlkTxt.Location = new global::System.Drawing.Point(1098, 520);
			StkBlkTxt.Name = "StkBlkTxt";
			StkBlkTxt.Size = new global::System.Drawing.Size(100, 20);
			StkBlkTxt.TabIndex = 428;
			// 
			// ItemLastCostTextBox
			// 
			ItemLastCostTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemLastCost", true));
			ItemLastCostTextBox.Location = new global::System.Drawing.Point(215, 818);
			ItemLastCostTextBox.Name = "ItemLastCostTextBox";
			ItemLastCostTextBox.Size = new global::System.Drawing.Size(100, 20);
			ItemLastCostTextBox.TabIndex = 1;
			// 
			// ItemAverageCostTextBox
			// 
			ItemAverageCostTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemAverageCost", true));
			ItemAverageCostTextBox.Location = new global::System.Drawing.Point(215, 844);
			ItemAverageCostTextBox.Name = "ItemAverageCostTextBox";
			ItemAverageCostTextBox.Size = new global::System.Drawing.Size(100, 20);
			ItemAverageCostTextBox.TabIndex = 1;
			// 
			// ItemLandingCostTextBox
			// 
			ItemLandingCostTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemLandingCost", true));
			ItemLandingCostTextBox.Location = new global::System.Drawing.Point(215, 870);
			ItemLandingCostTextBox.Name = "ItemLandingCostTextBox";
			ItemLandingCostTextBox.Size = new global::System.Drawing.Size(100, 20);
			ItemLandingCostTextBox.TabIndex = 1;
			// 
			// ConvLastCostTextBox
			// 
			ConvLastCostTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", UnitConvertionHeadBindingSource, "ConvLastCost", true));
			ConvLastCostTextBox.Location = new global::System.Drawing.Point(450, 841);
			ConvLastCostTextBox.Name = "ConvLastCostTextBox";
			ConvLastCostTextBox.Size = new global::System.Drawing.Size(100, 20);
			ConvLastCostTextBox.TabIndex = 1;
			// 
			// ConvAverageCostTextBox
			// 
			ConvAverageCostTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", UnitConvertionHeadBindingSource, "ConvAverageCost", true));
			ConvAverageCostTextBox.Location = new global::System.Drawing.Point(450, 870);
			ConvAverageCostTextBox.Name = "ConvAverageCostTextBox";
			ConvAverageCostTextBox.Size = new global::System.Drawing.Size(100, 20);
			ConvAverageCostTextBox.TabIndex = 1;
			// 
			// ConvLandingCostTextBox
			// 
			ConvLandingCostTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", UnitConvertionHeadBindingSource, "ConvLandingCost", true));
			ConvLandingCostTextBox.Location = new global::System.Drawing.Point(450, 896);
			ConvLandingCostTextBox.Name = "ConvLandingCostTextBox";
			ConvLandingCostTextBox.Size = new global::System.Drawing.Size(100, 20);
			ConvLandingCostTextBox.TabIndex = 1;
			// 
			// FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip
			// 
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { MSVoucherTypeToolStripLabel2, MSVoucherTypeToolStripTextBox2, MSParytToolStripLabel2, MSParytToolStripTextBox2, MSBranchToolStripLabel2, MSBranchToolStripTextBox2, MSProcessStatusToolStripLabel1, MSProcessStatusToolStripTextBox1, FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton });
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.Location = new global::System.Drawing.Point(0, 50);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip";
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.Size = new global::System.Drawing.Size(1235, 25);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.TabIndex = 429;
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip";
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.Visible = false;
			// 
			// MSVoucherTypeToolStripLabel2
			// 
			MSVoucherTypeToolStripLabel2.Name = "MSVoucherTypeToolStripLabel2";
			MSVoucherTypeToolStripLabel2.Size = new global::System.Drawing.Size(95, 22);
			MSVoucherTypeToolStripLabel2.Text = "MSVoucherType:";
			// 
			// MSVoucherTypeToolStripTextBox2
			// 
			MSVoucherTypeToolStripTextBox2.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSVoucherTypeToolStripTextBox2.Name = "MSVoucherTypeToolStripTextBox2";
			MSVoucherTypeToolStripTextBox2.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSParytToolStripLabel2
			// 
			MSParytToolStripLabel2.Name = "MSParytToolStripLabel2";
			MSParytToolStripLabel2.Size = new global::System.Drawing.Size(54, 22);
			MSParytToolStripLabel2.Text = "MSParyt:";
			// 
			// MSParytToolStripTextBox2
			// 
			MSParytToolStripTextBox2.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSParytToolStripTextBox2.Name = "MSParytToolStripTextBox2";
			MSParytToolStripTextBox2.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSBranchToolStripLabel2
			// 
			MSBranchToolStripLabel2.Name = "MSBranchToolStripLabel2";
			MSBranchToolStripLabel2.Size = new global::System.Drawing.Size(64, 22);
			MSBranchToolStripLabel2.Text = "MSBranch:";
			// 
			// MSBranchToolStripTextBox2
			// 
			MSBranchToolStripTextBox2.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSBranchToolStripTextBox2.Name = "MSBranchToolStripTextBox2";
			MSBranchToolStripTextBox2.Size = new global::System.Drawing.Size(100, 25);
			// 
			// MSProcessStatusToolStripLabel1
			// 
			MSProcessStatusToolStripLabel1.Name = "MSProcessStatusToolStripLabel1";
			MSProcessStatusToolStripLabel1.Size = new global::System.Drawing.Size(99, 22);
			MSProcessStatusToolStripLabel1.Text = "MSProcessStatus:";
			// 
			// MSProcessStatusToolStripTextBox1
			// 
			MSProcessStatusToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9f);
			MSProcessStatusToolStripTextBox1.Name = "MSProcessStatusToolStripTextBox1";
			MSProcessStatusToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
			// 
			// FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton
			// 
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton";
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton.Size = new global::System.Drawing.Size(366, 22);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual";
			// 
			// TransactionSingleTBLTableAdapter
			// 
			TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
			// 
			// TableAdapterManager
			// 
			TableAdapterManager.AccountGroupHeadTableAdapter = null;
			TableAdapterManager.AccountUndersTblTableAdapter = null;
			TableAdapterManager.AccTBtblTableAdapter = null;
			TableAdapterManager.ActivityMonitor2TableAdapter = null;
			TableAdapterManager.AlternativeItemsTableAdapter = null;
			TableAdapterManager.AMCTBLTableAdapter = null;
			TableAdapterManager.AreaPartyTBLTableAdapter = null;
			TableAdapterManager.AttachDocTblTableAdapter = null;
			TableAdapterManager.BackupDataSetBeforeUpdate = false;
			TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
			TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
			TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = null;
			TableAdapterManager.BarcodeImageTblTableAdapter = null;
			TableAdapterManager.BatchAutoGenTableAdapter = null;
			TableAdapterManager.BatchHeadTableAdapter = null;
			TableAdapterManager.BranchHeadTblTableAdapter = null;
			TableAdapterManager.BudgetAssignTableAdapter = null;
			TableAdapterManager.BudgetMainTableAdapter = null;
			TableAdapterManager.BVSettleTableAdapter = null;
			TableAdapterManager.CategoryHeadTableAdapter = null;
			TableAdapterManager.ChartOfAccountsTableAdapter = null;
			TableAdapterManager.CLTraItmRptTableAdapter = null;
			TableAdapterManager.CLTraSingleRptTableAdapter = null;
			TableAdapterManager.CompanyTBLTableAdapter = null;
			TableAdapterManager.CounterClossingTableAdapter = null;
			TableAdapterManager.CounterTrSummaryTableAdapter = null;
			TableAdapterManager.CounterUserLoginTableAdapter = null;
			TableAdapterManager.CountryListTBLTableAdapter = null;
			TableAdapterManager.CurrencyHeadTableAdapter = null;
			TableAdapterManager.CusTAndCTableAdapter = null;
			TableAdapterManager.DataEntryUpdTableAdapter = null;
			TableAdapterManager.DaySummaryCategoryTableAdapter = null;
			TableAdapterManager.DaySummaryItemTableAdapter = null;
			TableAdapterManager.DBverTBLTableAdapter = null;
			TableAdapterManager.ERGTableAdapter = null;
			TableAdapterManager.FinancialYearTBLTableAdapter = null;
			TableAdapterManager.FTP_TblTableAdapter = null;
			TableAdapterManager.InquiryListTblTableAdapter = null;
			TableAdapterManager.InquiryStatusTblTableAdapter = null;
			TableAdapterManager.ItemAddonsTableAdapter = null;
			TableAdapterManager.ItemDescriptionTableAdapter = null;
			TableAdapterManager.ItemGroupTblTableAdapter = null;
			TableAdapterManager.ItemHeadSettingsTableAdapter = null;
			TableAdapterManager.ItemHeadTblTableAdapter = null;
			TableAdapterManager.KOTStatusTBLTableAdapter = null;
			TableAdapterManager.LedgerAllMainTableAdapter = null;
			TableAdapterManager.LedgerHeadTblTableAdapter = null;
			TableAdapterManager.LedgerMainTBLTableAdapter = null;
			TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
			TableAdapterManager.ManufacturerTblTableAdapter = null;
			TableAdapterManager.MOPBankSummaryTableAdapter = null;
			TableAdapterManager.MOPCreditSummaryTableAdapter = null;
			TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
			TableAdapterManager.MOPSummaryTableAdapter = null;
			TableAdapterManager.MOPUserSummaryTableAdapter = null;
			TableAdapterManager.NotesTBLTableAdapter = null;
			TableAdapterManager.OrderMgmtTableAdapter = null;
			TableAdapterManager.OrderTBLTableAdapter = null;
			TableAdapterManager.PandLAccountTableAdapter = null;
			TableAdapterManager.PandLVerticalTBLTableAdapter = null;
			TableAdapterManager.PartyDataTableAdapter = null;
			TableAdapterManager.PaymentFileTBLTableAdapter = null;
			TableAdapterManager.PayRollTableAdapter = null;
			TableAdapterManager.PhysicalInventoryRegisterTableAdapter = null;
			TableAdapterManager.PRAttendanceTBLTableAdapter = null;
			TableAdapterManager.PREmployeeTBLTableAdapter = null;
			TableAdapterManager.ProfitMarginTBLTableAdapter = null;
			TableAdapterManager.ProjectHeadTableAdapter = null;
			TableAdapterManager.ProjectItemHeadTableAdapter = null;
			TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
			TableAdapterManager.RackHeadTblTableAdapter = null;
			TableAdapterManager.ReminderTableAdapter = null;
			TableAdapterManager.ReportTittleTableAdapter = null;
			TableAdapterManager.SectionsTBLTableAdapter = null;
			TableAdapterManager.SerialsLedTBLTableAdapter = null;
			TableAdapterManager.SerialsTBLTableAdapter = null;
			TableAdapterManager.ShiftsTableAdapter = null;
			TableAdapterManager.ShiftTenderTblTableAdapter = null;
			TableAdapterManager.SMSSettingsTBLTableAdapter = null;
			TableAdapterManager.SMSStoreTBLTableAdapter = null;
			TableAdapterManager.SMSTemplateTBLTableAdapter = null;
			TableAdapterManager.StateListTBLTableAdapter = null;
			TableAdapterManager.StkRptWidthRpTableAdapter = null;
			TableAdapterManager.StockLocationHeadTableAdapter = null;
			TableAdapterManager.StockOrderRequestTableAdapter = null;
			TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
			TableAdapterManager.SummariseSingleRptTableAdapter = null;
			TableAdapterManager.TaxCategoryHeadTableAdapter = null;
			TableAdapterManager.TaxHeadTblTableAdapter = null;
			TableAdapterManager.TaxSummaryTBLTableAdapter = null;
			TableAdapterManager.TradingAccountTableAdapter = null;
			TableAdapterManager.TransactionSingleTBLTableAdapter = TransactionSingleTBLTableAdapter;
			TableAdapterManager.TransactionsTBLTableAdapter = TransactionsTBLTableAdapter;
			TableAdapterManager.TransactioRpdWidthTableAdapter = null;
			TableAdapterManager.UnitConvertionHeadTableAdapter = null;
			TableAdapterManager.UnitTblTableAdapter = null;
			TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
			TableAdapterManager.UserAcc2TableAdapter = null;
			TableAdapterManager.UsrPrmissTableAdapter = null;
			TableAdapterManager.VCRefHeadTableAdapter = null;
			TableAdapterManager.VoucherNamesTBLTableAdapter = null;
			TableAdapterManager.VoucherSettingTBLTableAdapter = null;
			TableAdapterManager.WIPCategoryHeadTableAdapter = null;
			TableAdapterManager.WIPStagesTableAdapter = null;
			TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
			TableAdapterManager.ZPOSReportTableAdapter = null;
			// 
			// TransactionsTBLTableAdapter
			// 
			TransactionsTBLTableAdapter.ClearBeforeFill = true;
			// 
			// VoucherSettingTBLTableAdapter
			// 
			VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
			// 
			// ItemHeadTblTableAdapter
			// 
			ItemHeadTblTableAdapter.ClearBeforeFill = true;
			// 
			// UnitConvertionHeadTableAdapter
			// 
			UnitConvertionHeadTableAdapter.ClearBeforeFill = true;
			// 
			// chk
			// 
			chk.BackColor = global::System.Drawing.Color.Teal;
			chk.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
			chk.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
			chk.FlatAppearance.BorderSize = 0;
			chk.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
			chk.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
			chk.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
			chk.Font = new global::System.Drawing.Font("Arial", 12f);
			chk.ForeColor = global::System.Drawing.Color.White;
			chk.Location = new global::System.Drawing.Point(602, 508);
			chk.Name = "chk";
			chk.Size = new global::System.Drawing.Size(57, 29);
			chk.TabIndex = 430;
			chk.Text = "Select All";
			chk.UseVisualStyleBackColor = false;
			// 
			// ImportingFrmV3
			// 
			AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 13f);
			AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			BackColor = global::System.Drawing.Color.White;
			ClientSize = new global::System.Drawing.Size(1235, 547);
			Controls.Add(chk);
			Controls.Add(FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip);
			Controls.Add(ConvLandingCostLabel);
			Controls.Add(ConvLandingCostTextBox);
			Controls.Add(ConvAverageCostLabel);
			Controls.Add(ConvAverageCostTextBox);
			Controls.Add(ConvLastCostLabel);
			Controls.Add(ConvLastCostTextBox);
			Controls.Add(ItemLandingCostLabel);
			Controls.Add(ItemLandingCostTextBox);
			Controls.Add(ItemAverageCostLabel);
			Controls.Add(ItemAverageCostTextBox);
			Controls.Add(ItemLastCostLabel);
			Controls.Add(ItemLastCostTextBox);
			Controls.Add(StkBlkTxt);
			Controls.Add(ConvCostPriceLabel);
			Controls.Add(ConvCostPriceTextBox);
			Controls.Add(ConvMainUnitLabel);
			Controls.Add(ConvMainUnitTextBox);
			Controls.Add(ConvItemCodeLabel);
			Controls.Add(ConvItemCodeTextBox);
			Controls.Add(ComboBox1);
			Controls.Add(searchbtn);
			Controls.Add(Label2);
			Controls.Add(ItemCostRateLabel);
			Controls.Add(ItemCostRateTextBox);
			Controls.Add(ItemCodeLabel);
			Controls.Add(ItemCodeTextBox);
			Controls.Add(DontCloseChk);
			Controls.Add(ImportAgainBtn);
			Controls.Add(CheckBox1);
			Controls.Add(SelectAllBtn);
			Controls.Add(GroupBox1);
			Controls.Add(RadioButton4);
			Controls.Add(RadioButton3);
			Controls.Add(RadioButton2);
			Controls.Add(RadioButton1);
			Controls.Add(MSStkLocationLabel);
			Controls.Add(MSStkLocationTextBox);
			Controls.Add(SuffixLabel);
			Controls.Add(SuffixTextBox);
			Controls.Add(PrefixLabel);
			Controls.Add(PrefixTextBox);
			Controls.Add(ChkCount);
			Controls.Add(QtyDisplay);
			Controls.Add(ProcessBtn);
			Controls.Add(TransactionsTBLDataGridView1);
			Controls.Add(Panel2);
			Controls.Add(TransactionSingleTBLDataGridView);
			Controls.Add(Label1);
			Controls.Add(TransactionSingleTBLBindingNavigator);
			Controls.Add(FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip);
			Controls.Add(FillByMSVoucherTypeMSParytMSBranchToolStrip);
			Controls.Add(FillByMVoucherNameMPartyMBranchToolStrip);
			Controls.Add(ShapeContainer1);
			FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
			Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
			Name = "ImportingFrm";
			StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
			Text = "ImportingFrm";
			((global::System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView1).EndInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
			((global::System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).EndInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).EndInit();
			((global::System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingNavigator).EndInit();
			TransactionSingleTBLBindingNavigator.ResumeLayout(false);
			TransactionSingleTBLBindingNavigator.PerformLayout();
			Panel2.ResumeLayout(false);
			Panel2.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ResumeLayout(false);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.PerformLayout();
			FillByMSVoucherTypeMSParytMSBranchToolStrip.ResumeLayout(false);
			FillByMSVoucherTypeMSParytMSBranchToolStrip.PerformLayout();
			FillByMVoucherNameMPartyMBranchToolStrip.ResumeLayout(false);
			FillByMVoucherNameMPartyMBranchToolStrip.PerformLayout();
			GroupBox1.ResumeLayout(false);
			GroupBox1.PerformLayout();
			((global::System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).EndInit();
			((global::System.ComponentModel.ISupportInitialize)UnitConvertionHeadBindingSource).EndInit();
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.ResumeLayout(false);
			FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStrip.PerformLayout();
			ResumeLayout(false);
			PerformLayout();
		}
	}
}
