/*
 * Builds a borderless settings form that edits rows of the VoucherSettingTBL table in a typed
 * DataSet through one shared BindingSource. Each setting is a caption button next to a text box,
 * and the text box's Text is two-way bound to a same-named column (for example WQtyTextBox to
 * "WQty"). The bound controls sit in six panels titled "Column Width", "VoucherSettings", "Print
 * Settings", "Defaults", "Search Menue" and "Journals". A read-only grid on the same source picks
 * the current row, and a second grid lists BranchName from BranchHeadTbl. Filling the tables and
 * saving them is left to the other part of the partial class.
 */
namespace DordaFen
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class VoucherDefault : System.Windows.Forms.Form
	{
		/// <summary>
		/// Creates every component, then sets properties between BeginInit/SuspendLayout and the
		/// matching EndInit/ResumeLayout, so data sources and layouts are built once at the end
		/// rather than after each property change. Each binding is created with formatting enabled,
		/// so values pass through type conversion between column and text. The form's client size
		/// is 274x94, and most panels and text boxes are placed beyond it, so only MoveLbl and the
		/// two hidden buttons fall inside the visible area.
		/// </summary>
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.Windows.Forms.Label VoucherTypeLabel;
			System.Windows.Forms.Label VoucherNameLabel;
			System.Windows.Forms.Label Label7;
			System.Windows.Forms.Label Label8;
			System.Windows.Forms.Label Label9;
			System.Windows.Forms.Label DefaultSearchFocusLabel;
			System.Windows.Forms.Label PriceListSelectionLabel;
			System.Windows.Forms.Label HoldTransactionLabel;
			System.Windows.Forms.Label ItemwisePrintSelectionLabel;
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(DordaFen.VoucherDefault));
			DordaFenDBDataSet = new DordaFen.DordaFenDBDataSet();
			VoucherSettingTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
			VoucherSettingTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
			TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
			VoucherSettingTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
			BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
			BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
			BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
			BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
			BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
			BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
			BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
			BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
			BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
			BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
			BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
			VoucherSettingTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
			Button73 = new System.Windows.Forms.Button();
			Button72 = new System.Windows.Forms.Button();
			Button71 = new System.Windows.Forms.Button();
			Button70 = new System.Windows.Forms.Button();
			Button69 = new System.Windows.Forms.Button();
			Button68 = new System.Windows.Forms.Button();
			Button67 = new System.Windows.Forms.Button();
			Button66 = new System.Windows.Forms.Button();
			WCustomize3TextBox = new System.Windows.Forms.TextBox();
			WCustomize2TextBox = new System.Windows.Forms.TextBox();
			WCustomize1TextBox = new System.Windows.Forms.TextBox();
			WCountryOfOriginTextBox = new System.Windows.Forms.TextBox();
			WWarrantyTextBox = new System.Windows.Forms.TextBox();
			WPartyItemReferenceTextBox = new System.Windows.Forms.TextBox();
			WImportingReferenceTextBox = new System.Windows.Forms.TextBox();
			WItemDescriptionTextBox = new System.Windows.Forms.TextBox();
			Button33 = new System.Windows.Forms.Button();
			Button34 = new System.Windows.Forms.Button();
			Button30 = new System.Windows.Forms.Button();
			Button31 = new System.Windows.Forms.Button();
			Button32 = new System.Windows.Forms.Button();
			Button29 = new System.Windows.Forms.Button();
			Button23 = new System.Windows.Forms.Button();
			Button24 = new System.Windows.Forms.Button();
			Button25 = new System.Windows.Forms.Button();
			Button26 = new System.Windows.Forms.Button();
			Button27 = new System.Windows.Forms.Button();
			Button28 = new System.Windows.Forms.Button();
			Button17 = new System.Windows.Forms.Button();
			Button18 = new System.Windows.Forms.Button();
			Button19 = new System.Windows.Forms.Button();
			Button20 = new System.Windows.Forms.Button();
			Button21 = new System.Windows.Forms.Button();
			Button22 = new System.Windows.Forms.Button();
			Button13 = new System.Windows.Forms.Button();
			Button14 = new System.Windows.Forms.Button();
			Button15 = new System.Windows.Forms.Button();
			Button16 = new System.Windows.Forms.Button();
			Button7 = new System.Windows.Forms.Button();
			Button8 = new System.Windows.Forms.Button();
			Button9 = new System.Windows.Forms.Button();
			Button10 = new System.Windows.Forms.Button();
			Button11 = new System.Windows.Forms.Button();
			Button12 = new System.Windows.Forms.Button();
			Button4 = new System.Windows.Forms.Button();
			Button5 = new System.Windows.Forms.Button();
			Button6 = new System.Windows.Forms.Button();
			Button3 = new System.Windows.Forms.Button();
			Button2 = new System.Windows.Forms.Button();
			Button1 = new System.Windows.Forms.Button();
			WModeTextBox = new System.Windows.Forms.TextBox();
			WUnitTextBox = new System.Windows.Forms.TextBox();
			WCategoryTextBox = new System.Windows.Forms.TextBox();
			WManufacurerTextBox = new System.Windows.Forms.TextBox();
			WRackTextBox = new System.Windows.Forms.TextBox();
			WBatchCodeTextBox = new System.Windows.Forms.TextBox();
			WExpDateTextBox = new System.Windows.Forms.TextBox();
			WTaxClassTextBox = new System.Windows.Forms.TextBox();
			WTaxPerTextBox = new System.Windows.Forms.TextBox();
			WQtyTextBox = new System.Windows.Forms.TextBox();
			WRateTextBox = new System.Windows.Forms.TextBox();
			WDiscPerPerQtyTextBox = new System.Windows.Forms.TextBox();
			WDiscAmtPerQtyTextBox = new System.Windows.Forms.TextBox();
			WTaxablePerQtyTextBox = new System.Windows.Forms.TextBox();
			WTaxPerQtyTextBox = new System.Windows.Forms.TextBox();
			WWithTaxPerQtyTextBox = new System.Windows.Forms.TextBox();
			WSGSTPerTextBox = new System.Windows.Forms.TextBox();
			WSGSTAmtTextBox = new System.Windows.Forms.TextBox();
			WCGSTPerTextBox = new System.Windows.Forms.TextBox();
			WCGSTAmtTextBox = new System.Windows.Forms.TextBox();
			WIGSTPerTextBox = new System.Windows.Forms.TextBox();
			WIGSTAmtTextBox = new System.Windows.Forms.TextBox();
			WCESSPerTextBox = new System.Windows.Forms.TextBox();
			WCESSAmtTextBox = new System.Windows.Forms.TextBox();
			WGrandTotalTextBox = new System.Windows.Forms.TextBox();
			WDiscTotalTextBox = new System.Windows.Forms.TextBox();
			WTaxableTotalTextBox = new System.Windows.Forms.TextBox();
			WTaxTotalTextBox = new System.Windows.Forms.TextBox();
			WNetAmtTextBox = new System.Windows.Forms.TextBox();
			Panel1 = new System.Windows.Forms.Panel();
			WBarCodeTextBox = new System.Windows.Forms.TextBox();
			WItemCodeTextBox = new System.Windows.Forms.TextBox();
			WDefLangTextBox = new System.Windows.Forms.TextBox();
			WItemTextBox = new System.Windows.Forms.TextBox();
			WSnoTextBox = new System.Windows.Forms.TextBox();
			Label1 = new System.Windows.Forms.Label();
			Button76 = new System.Windows.Forms.Button();
			Button42 = new System.Windows.Forms.Button();
			Button43 = new System.Windows.Forms.Button();
			Button39 = new System.Windows.Forms.Button();
			Button40 = new System.Windows.Forms.Button();
			Button37 = new System.Windows.Forms.Button();
			Button38 = new System.Windows.Forms.Button();
			Button36 = new System.Windows.Forms.Button();
			Button35 = new System.Windows.Forms.Button();
			Panel2 = new System.Windows.Forms.Panel();
			HoldTransactionTextBox = new System.Windows.Forms.TextBox();
			ItemDiscountPerTextBox = new System.Windows.Forms.TextBox();
			ItemwisePrintSelectionTextBox = new System.Windows.Forms.TextBox();
			MinMaxPriceVouchersTextBox = new System.Windows.Forms.TextBox();
			BillDiscountTextBox = new System.Windows.Forms.TextBox();
			Label2 = new System.Windows.Forms.Label();
			NegativeStockProcessTextBox = new System.Windows.Forms.TextBox();
			EditRateTextBox = new System.Windows.Forms.TextBox();
			CostingTextBox = new System.Windows.Forms.TextBox();
			ChaingeVCDateAndTimeTextBox = new System.Windows.Forms.TextBox();
			ZeroValueVoucherProcessTextBox = new System.Windows.Forms.TextBox();
			ItemDiscountAmtTextBox = new System.Windows.Forms.TextBox();
			LastVcNoBTextBox = new System.Windows.Forms.TextBox();
			Button74 = new System.Windows.Forms.Button();
			Button64 = new System.Windows.Forms.Button();
			TandCTextBox = new System.Windows.Forms.TextBox();
			Button41 = new System.Windows.Forms.Button();
			Button47 = new System.Windows.Forms.Button();
			Button48 = new System.Windows.Forms.Button();
			Button49 = new System.Windows.Forms.Button();
			Button50 = new System.Windows.Forms.Button();
			Button51 = new System.Windows.Forms.Button();
			VoucherHeadTextBox = new System.Windows.Forms.TextBox();
			VCToHeadTextBox = new System.Windows.Forms.TextBox();
			VCNoHeadTextBox = new System.Windows.Forms.TextBox();
			PrefixTextBox = new System.Windows.Forms.TextBox();
			SuffixTextBox = new System.Windows.Forms.TextBox();
			Panel3 = new System.Windows.Forms.Panel();
			PrintModeTextBox = new System.Windows.Forms.TextBox();
			Label3 = new System.Windows.Forms.Label();
			Button81 = new System.Windows.Forms.Button();
			Button44 = new System.Windows.Forms.Button();
			Button75 = new System.Windows.Forms.Button();
			Button65 = new System.Windows.Forms.Button();
			Button53 = new System.Windows.Forms.Button();
			Button52 = new System.Windows.Forms.Button();
			Button46 = new System.Windows.Forms.Button();
			Panel4 = new System.Windows.Forms.Panel();
			PriceListSelectionTextBox = new System.Windows.Forms.TextBox();
			DefaultSearchFocusTextBox = new System.Windows.Forms.TextBox();
			Label4 = new System.Windows.Forms.Label();
			DefTAXCatShortNoTextBox = new System.Windows.Forms.TextBox();
			DefaultStkLocationTextBox = new System.Windows.Forms.TextBox();
			TaxCalcModeTextBox = new System.Windows.Forms.TextBox();
			DefaultItemSearchModeTextBox = new System.Windows.Forms.TextBox();
			DefMOPTextBox = new System.Windows.Forms.TextBox();
			DefEmployeeTextBox = new System.Windows.Forms.TextBox();
			DefPriceListTextBox = new System.Windows.Forms.TextBox();
			Button54 = new System.Windows.Forms.Button();
			Button55 = new System.Windows.Forms.Button();
			Button56 = new System.Windows.Forms.Button();
			Button57 = new System.Windows.Forms.Button();
			Button58 = new System.Windows.Forms.Button();
			Button59 = new System.Windows.Forms.Button();
			Button60 = new System.Windows.Forms.Button();
			Button61 = new System.Windows.Forms.Button();
			WSearchMRPTextBox = new System.Windows.Forms.TextBox();
			WSearchWholeSaleTextBox = new System.Windows.Forms.TextBox();
			WSearchRetailTextBox = new System.Windows.Forms.TextBox();
			WSearchCostTextBox = new System.Windows.Forms.TextBox();
			WSearchBarcodeTextBox = new System.Windows.Forms.TextBox();
			WSearchItemCodeTextBox = new System.Windows.Forms.TextBox();
			WSearchDefLangTextBox = new System.Windows.Forms.TextBox();
			WSearchItemNameTextBox = new System.Windows.Forms.TextBox();
			Panel5 = new System.Windows.Forms.Panel();
			Label5 = new System.Windows.Forms.Label();
			Button84 = new System.Windows.Forms.Button();
			Panel6 = new System.Windows.Forms.Panel();
			Label6 = new System.Windows.Forms.Label();
			RestrictRePrintTextBox = new System.Windows.Forms.TextBox();
			BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
			BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
			BranchHeadTblDataGridView = new System.Windows.Forms.DataGridView();
			DataGridViewTextBoxColumn89 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			Voucher22 = new System.Windows.Forms.TextBox();
			VCtype22 = new System.Windows.Forms.TextBox();
			VCorJO = new System.Windows.Forms.TextBox();
			branchtxt = new System.Windows.Forms.TextBox();
			VoucherSettingTBLDataGridView = new System.Windows.Forms.DataGridView();
			DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			ActionTypeTXT = new System.Windows.Forms.TextBox();
			BranchBTN = new System.Windows.Forms.Button();
			MoveLbl = new System.Windows.Forms.Label();
			VoucherBTN = new System.Windows.Forms.Button();
			VoucherTypeLabel = new System.Windows.Forms.Label();
			VoucherNameLabel = new System.Windows.Forms.Label();
			Label7 = new System.Windows.Forms.Label();
			Label8 = new System.Windows.Forms.Label();
			Label9 = new System.Windows.Forms.Label();
			DefaultSearchFocusLabel = new System.Windows.Forms.Label();
			PriceListSelectionLabel = new System.Windows.Forms.Label();
			HoldTransactionLabel = new System.Windows.Forms.Label();
			ItemwisePrintSelectionLabel = new System.Windows.Forms.Label();
			((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
			((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingNavigator).BeginInit();
			VoucherSettingTBLBindingNavigator.SuspendLayout();
			Panel1.SuspendLayout();
			Panel2.SuspendLayout();
			Panel3.SuspendLayout();
			Panel4.SuspendLayout();
			Panel5.SuspendLayout();
			Panel6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)BranchHeadTblDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)VoucherSettingTBLDataGridView).BeginInit();
			SuspendLayout();
			// 
			// VoucherTypeLabel
			// 
			VoucherTypeLabel.AutoSize = true;
			VoucherTypeLabel.Enabled = false;
			VoucherTypeLabel.Location = new System.Drawing.Point(1010, 299);
			VoucherTypeLabel.Name = "VoucherTypeLabel";
			VoucherTypeLabel.Size = new System.Drawing.Size(74, 13);
			VoucherTypeLabel.TabIndex = 422;
			VoucherTypeLabel.Text = "Voucher Type";
			// 
			// VoucherNameLabel
			// 
			VoucherNameLabel.AutoSize = true;
			VoucherNameLabel.Enabled = false;
			VoucherNameLabel.Location = new System.Drawing.Point(1010, 252);
			VoucherNameLabel.Name = "VoucherNameLabel";
			VoucherNameLabel.Size = new System.Drawing.Size(47, 13);
			VoucherNameLabel.TabIndex = 424;
			VoucherNameLabel.Text = "Voucher";
			// 
			// Label7
			// 
			Label7.AutoSize = true;
			Label7.Enabled = false;
			Label7.Location = new System.Drawing.Point(1011, 337);
			Label7.Name = "Label7";
			Label7.Size = new System.Drawing.Size(83, 13);
			Label7.TabIndex = 427;
			Label7.Text = "Voucher/journal";
			// 
			// Label8
			// 
			Label8.AutoSize = true;
			Label8.Enabled = false;
			Label8.Location = new System.Drawing.Point(576, 63);
			Label8.Name = "Label8";
			Label8.Size = new System.Drawing.Size(41, 13);
			Label8.TabIndex = 431;
			Label8.Text = "Branch";
			// 
			// Label9
			// 
			Label9.AutoSize = true;
			Label9.Enabled = false;
			Label9.Location = new System.Drawing.Point(102, 302);
			Label9.Name = "Label9";
			Label9.Size = new System.Drawing.Size(61, 13);
			Label9.TabIndex = 434;
			Label9.Text = "ActionType";
			// 
			// DefaultSearchFocusLabel
			// 
			DefaultSearchFocusLabel.AutoSize = true;
			DefaultSearchFocusLabel.Location = new System.Drawing.Point(79, 230);
			DefaultSearchFocusLabel.Name = "DefaultSearchFocusLabel";
			DefaultSearchFocusLabel.Size = new System.Drawing.Size(113, 13);
			DefaultSearchFocusLabel.TabIndex = 434;
			DefaultSearchFocusLabel.Text = "Default Search Focus:";
			// 
			// PriceListSelectionLabel
			// 
			PriceListSelectionLabel.AutoSize = true;
			PriceListSelectionLabel.Location = new System.Drawing.Point(91, 256);
			PriceListSelectionLabel.Name = "PriceListSelectionLabel";
			PriceListSelectionLabel.Size = new System.Drawing.Size(100, 13);
			PriceListSelectionLabel.TabIndex = 435;
			PriceListSelectionLabel.Text = "Price List Selection:";
			// 
			// HoldTransactionLabel
			// 
			HoldTransactionLabel.AutoSize = true;
			HoldTransactionLabel.Location = new System.Drawing.Point(106, 279);
			HoldTransactionLabel.Name = "HoldTransactionLabel";
			HoldTransactionLabel.Size = new System.Drawing.Size(91, 13);
			HoldTransactionLabel.TabIndex = 437;
			HoldTransactionLabel.Text = "Hold Transaction:";
			// 
			// ItemwisePrintSelectionLabel
			// 
			ItemwisePrintSelectionLabel.AutoSize = true;
			ItemwisePrintSelectionLabel.Location = new System.Drawing.Point(75, 305);
			ItemwisePrintSelectionLabel.Name = "ItemwisePrintSelectionLabel";
			ItemwisePrintSelectionLabel.Size = new System.Drawing.Size(122, 13);
			ItemwisePrintSelectionLabel.TabIndex = 456;
			ItemwisePrintSelectionLabel.Text = "Itemwise Print Selection:";
			// 
			// DordaFenDBDataSet
			// 
			DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
			DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// VoucherSettingTBLBindingSource
			// 
			VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
			VoucherSettingTBLBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// VoucherSettingTBLTableAdapter
			// 
			VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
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
			TableAdapterManager.TransactionSingleTBLTableAdapter = null;
			TableAdapterManager.TransactionsTBLTableAdapter = null;
			TableAdapterManager.TransactioRpdWidthTableAdapter = null;
			TableAdapterManager.UnitConvertionHeadTableAdapter = null;
			TableAdapterManager.UnitTblTableAdapter = null;
			TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
			TableAdapterManager.UserAcc2TableAdapter = null;
			TableAdapterManager.UsrPrmissTableAdapter = null;
			TableAdapterManager.VCRefHeadTableAdapter = null;
			TableAdapterManager.VoucherNamesTBLTableAdapter = null;
			TableAdapterManager.VoucherSettingTBLTableAdapter = VoucherSettingTBLTableAdapter;
			TableAdapterManager.WIPCategoryHeadTableAdapter = null;
			TableAdapterManager.WIPStagesTableAdapter = null;
			TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
			TableAdapterManager.ZPOSReportTableAdapter = null;
			// 
			// VoucherSettingTBLBindingNavigator
			// 
			VoucherSettingTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
			VoucherSettingTBLBindingNavigator.BindingSource = VoucherSettingTBLBindingSource;
			VoucherSettingTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
			VoucherSettingTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
			VoucherSettingTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, VoucherSettingTBLBindingNavigatorSaveItem });
			VoucherSettingTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
			VoucherSettingTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
			VoucherSettingTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
			VoucherSettingTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
			VoucherSettingTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
			VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator";
			VoucherSettingTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
			VoucherSettingTBLBindingNavigator.Size = new System.Drawing.Size(1127, 25);
			VoucherSettingTBLBindingNavigator.TabIndex = 0;
			VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1";
			VoucherSettingTBLBindingNavigator.Visible = false;
			// 
			// BindingNavigatorAddNewItem
			// 
			BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
			BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
			BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorAddNewItem.Text = "Add new";
			// 
			// BindingNavigatorCountItem
			// 
			BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
			BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
			BindingNavigatorCountItem.Text = "of {0}";
			BindingNavigatorCountItem.ToolTipText = "Total number of items";
			// 
			// BindingNavigatorDeleteItem
			// 
			BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
			BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
			BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorDeleteItem.Text = "Delete";
			// 
			// BindingNavigatorMoveFirstItem
			// 
			BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
			BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
			BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorMoveFirstItem.Text = "Move first";
			// 
			// BindingNavigatorMovePreviousItem
			// 
			BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
			BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
			BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorMovePreviousItem.Text = "Move previous";
			// 
			// BindingNavigatorSeparator
			// 
			BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
			BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorPositionItem
			// 
			BindingNavigatorPositionItem.AccessibleName = "Position";
			BindingNavigatorPositionItem.AutoSize = false;
			BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
			BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
			BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
			BindingNavigatorPositionItem.Text = "0";
			BindingNavigatorPositionItem.ToolTipText = "Current position";
			// 
			// BindingNavigatorSeparator1
			// 
			BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
			BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
			// 
			// BindingNavigatorMoveNextItem
			// 
			BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
			BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
			BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorMoveNextItem.Text = "Move next";
			// 
			// BindingNavigatorMoveLastItem
			// 
			BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
			BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
			BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorMoveLastItem.Text = "Move last";
			// 
			// BindingNavigatorSeparator2
			// 
			BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
			BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
			// 
			// VoucherSettingTBLBindingNavigatorSaveItem
			// 
			VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			VoucherSettingTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image");
			VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem";
			VoucherSettingTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
			VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data";
			// 
			// Button73
			// 
			Button73.BackColor = System.Drawing.Color.Teal;
			Button73.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button73.FlatAppearance.BorderSize = 0;
			Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button73.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button73.ForeColor = System.Drawing.Color.White;
			Button73.Location = new System.Drawing.Point(509, 359);
			Button73.Name = "Button73";
			Button73.Size = new System.Drawing.Size(128, 20);
			Button73.TabIndex = 233;
			Button73.Text = "Customize 3";
			Button73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button73.UseVisualStyleBackColor = false;
			// 
			// Button72
			// 
			Button72.BackColor = System.Drawing.Color.Teal;
			Button72.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button72.FlatAppearance.BorderSize = 0;
			Button72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button72.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button72.ForeColor = System.Drawing.Color.White;
			Button72.Location = new System.Drawing.Point(509, 333);
			Button72.Name = "Button72";
			Button72.Size = new System.Drawing.Size(128, 20);
			Button72.TabIndex = 232;
			Button72.Text = "Customize 2";
			Button72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button72.UseVisualStyleBackColor = false;
			// 
			// Button71
			// 
			Button71.BackColor = System.Drawing.Color.Teal;
			Button71.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button71.FlatAppearance.BorderSize = 0;
			Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button71.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button71.ForeColor = System.Drawing.Color.White;
			Button71.Location = new System.Drawing.Point(509, 308);
			Button71.Name = "Button71";
			Button71.Size = new System.Drawing.Size(128, 20);
			Button71.TabIndex = 231;
			Button71.Text = "Customize 1";
			Button71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button71.UseVisualStyleBackColor = false;
			// 
			// Button70
			// 
			Button70.BackColor = System.Drawing.Color.Teal;
			Button70.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button70.FlatAppearance.BorderSize = 0;
			Button70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button70.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button70.ForeColor = System.Drawing.Color.White;
			Button70.Location = new System.Drawing.Point(509, 282);
			Button70.Name = "Button70";
			Button70.Size = new System.Drawing.Size(128, 20);
			Button70.TabIndex = 230;
			Button70.Text = "Country Of Origin";
			Button70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button70.UseVisualStyleBackColor = false;
			// 
			// Button69
			// 
			Button69.BackColor = System.Drawing.Color.Teal;
			Button69.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button69.FlatAppearance.BorderSize = 0;
			Button69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button69.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button69.ForeColor = System.Drawing.Color.White;
			Button69.Location = new System.Drawing.Point(509, 256);
			Button69.Name = "Button69";
			Button69.Size = new System.Drawing.Size(128, 20);
			Button69.TabIndex = 229;
			Button69.Text = "Warranty";
			Button69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button69.UseVisualStyleBackColor = false;
			// 
			// Button68
			// 
			Button68.BackColor = System.Drawing.Color.Teal;
			Button68.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button68.FlatAppearance.BorderSize = 0;
			Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button68.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button68.ForeColor = System.Drawing.Color.White;
			Button68.Location = new System.Drawing.Point(509, 232);
			Button68.Name = "Button68";
			Button68.Size = new System.Drawing.Size(128, 20);
			Button68.TabIndex = 228;
			Button68.Text = "Item Referance";
			Button68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button68.UseVisualStyleBackColor = false;
			// 
			// Button67
			// 
			Button67.BackColor = System.Drawing.Color.Teal;
			Button67.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button67.FlatAppearance.BorderSize = 0;
			Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button67.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button67.ForeColor = System.Drawing.Color.White;
			Button67.Location = new System.Drawing.Point(509, 206);
			Button67.Name = "Button67";
			Button67.Size = new System.Drawing.Size(128, 20);
			Button67.TabIndex = 227;
			Button67.Text = "Importing Referance";
			Button67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button67.UseVisualStyleBackColor = false;
			// 
			// Button66
			// 
			Button66.BackColor = System.Drawing.Color.Teal;
			Button66.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button66.FlatAppearance.BorderSize = 0;
			Button66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button66.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button66.ForeColor = System.Drawing.Color.White;
			Button66.Location = new System.Drawing.Point(509, 180);
			Button66.Name = "Button66";
			Button66.Size = new System.Drawing.Size(128, 20);
			Button66.TabIndex = 226;
			Button66.Text = "Item Description";
			Button66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button66.UseVisualStyleBackColor = false;
			// 
			// WCustomize3TextBox
			// 
			WCustomize3TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCustomize3", true));
			WCustomize3TextBox.Location = new System.Drawing.Point(636, 359);
			WCustomize3TextBox.Name = "WCustomize3TextBox";
			WCustomize3TextBox.Size = new System.Drawing.Size(100, 20);
			WCustomize3TextBox.TabIndex = 225;
			// 
			// WCustomize2TextBox
			// 
			WCustomize2TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCustomize2", true));
			WCustomize2TextBox.Location = new System.Drawing.Point(636, 333);
			WCustomize2TextBox.Name = "WCustomize2TextBox";
			WCustomize2TextBox.Size = new System.Drawing.Size(100, 20);
			WCustomize2TextBox.TabIndex = 224;
			// 
			// WCustomize1TextBox
			// 
			WCustomize1TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCustomize1", true));
			WCustomize1TextBox.Location = new System.Drawing.Point(637, 308);
			WCustomize1TextBox.Name = "WCustomize1TextBox";
			WCustomize1TextBox.Size = new System.Drawing.Size(100, 20);
			WCustomize1TextBox.TabIndex = 223;
			// 
			// WCountryOfOriginTextBox
			// 
			WCountryOfOriginTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCountryOfOrigin", true));
			WCountryOfOriginTextBox.Location = new System.Drawing.Point(636, 282);
			WCountryOfOriginTextBox.Name = "WCountryOfOriginTextBox";
			WCountryOfOriginTextBox.Size = new System.Drawing.Size(100, 20);
			WCountryOfOriginTextBox.TabIndex = 222;
			// 
			// WWarrantyTextBox
			// 
			WWarrantyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WWarranty", true));
			WWarrantyTextBox.Location = new System.Drawing.Point(636, 256);
			WWarrantyTextBox.Name = "WWarrantyTextBox";
			WWarrantyTextBox.Size = new System.Drawing.Size(100, 20);
			WWarrantyTextBox.TabIndex = 221;
			// 
			// WPartyItemReferenceTextBox
			// 
			WPartyItemReferenceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WPartyItemReference", true));
			WPartyItemReferenceTextBox.Location = new System.Drawing.Point(636, 232);
			WPartyItemReferenceTextBox.Name = "WPartyItemReferenceTextBox";
			WPartyItemReferenceTextBox.Size = new System.Drawing.Size(100, 20);
			WPartyItemReferenceTextBox.TabIndex = 220;
			// 
			// WImportingReferenceTextBox
			// 
			WImportingReferenceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WImportingReference", true));
			WImportingReferenceTextBox.Location = new System.Drawing.Point(636, 206);
			WImportingReferenceTextBox.Name = "WImportingReferenceTextBox";
			WImportingReferenceTextBox.Size = new System.Drawing.Size(100, 20);
			WImportingReferenceTextBox.TabIndex = 219;
			// 
			// WItemDescriptionTextBox
			// 
			WItemDescriptionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WItemDescription", true));
			WItemDescriptionTextBox.Location = new System.Drawing.Point(636, 180);
			WItemDescriptionTextBox.Name = "WItemDescriptionTextBox";
			WItemDescriptionTextBox.Size = new System.Drawing.Size(101, 20);
			WItemDescriptionTextBox.TabIndex = 218;
			// 
			// Button33
			// 
			Button33.BackColor = System.Drawing.Color.Teal;
			Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button33.FlatAppearance.BorderSize = 0;
			Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button33.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button33.ForeColor = System.Drawing.Color.White;
			Button33.Location = new System.Drawing.Point(509, 154);
			Button33.Name = "Button33";
			Button33.Size = new System.Drawing.Size(128, 20);
			Button33.TabIndex = 216;
			Button33.Text = "Net Amt";
			Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button33.UseVisualStyleBackColor = false;
			// 
			// Button34
			// 
			Button34.BackColor = System.Drawing.Color.Teal;
			Button34.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button34.FlatAppearance.BorderSize = 0;
			Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button34.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button34.ForeColor = System.Drawing.Color.White;
			Button34.Location = new System.Drawing.Point(509, 128);
			Button34.Name = "Button34";
			Button34.Size = new System.Drawing.Size(128, 20);
			Button34.TabIndex = 215;
			Button34.Text = "Tax Total";
			Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button34.UseVisualStyleBackColor = false;
			// 
			// Button30
			// 
			Button30.BackColor = System.Drawing.Color.Teal;
			Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button30.FlatAppearance.BorderSize = 0;
			Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button30.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button30.ForeColor = System.Drawing.Color.White;
			Button30.Location = new System.Drawing.Point(509, 102);
			Button30.Name = "Button30";
			Button30.Size = new System.Drawing.Size(128, 20);
			Button30.TabIndex = 214;
			Button30.Text = "Taxable Total";
			Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button30.UseVisualStyleBackColor = false;
			// 
			// Button31
			// 
			Button31.BackColor = System.Drawing.Color.Teal;
			Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button31.FlatAppearance.BorderSize = 0;
			Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button31.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button31.ForeColor = System.Drawing.Color.White;
			Button31.Location = new System.Drawing.Point(509, 76);
			Button31.Name = "Button31";
			Button31.Size = new System.Drawing.Size(128, 20);
			Button31.TabIndex = 213;
			Button31.Text = "Discount Total";
			Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button31.UseVisualStyleBackColor = false;
			// 
			// Button32
			// 
			Button32.BackColor = System.Drawing.Color.Teal;
			Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button32.FlatAppearance.BorderSize = 0;
			Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button32.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button32.ForeColor = System.Drawing.Color.White;
			Button32.Location = new System.Drawing.Point(509, 50);
			Button32.Name = "Button32";
			Button32.Size = new System.Drawing.Size(128, 20);
			Button32.TabIndex = 212;
			Button32.Text = "Grand Total";
			Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button32.UseVisualStyleBackColor = false;
			// 
			// Button29
			// 
			Button29.BackColor = System.Drawing.Color.Teal;
			Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button29.FlatAppearance.BorderSize = 0;
			Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button29.ForeColor = System.Drawing.Color.White;
			Button29.Location = new System.Drawing.Point(509, 20);
			Button29.Name = "Button29";
			Button29.Size = new System.Drawing.Size(128, 20);
			Button29.TabIndex = 211;
			Button29.Text = "CESS Amt";
			Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button29.UseVisualStyleBackColor = false;
			// 
			// Button23
			// 
			Button23.BackColor = System.Drawing.Color.Teal;
			Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button23.FlatAppearance.BorderSize = 0;
			Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button23.ForeColor = System.Drawing.Color.White;
			Button23.Location = new System.Drawing.Point(258, 360);
			Button23.Name = "Button23";
			Button23.Size = new System.Drawing.Size(128, 20);
			Button23.TabIndex = 210;
			Button23.Text = "CESS %";
			Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button23.UseVisualStyleBackColor = false;
			// 
			// Button24
			// 
			Button24.BackColor = System.Drawing.Color.Teal;
			Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button24.FlatAppearance.BorderSize = 0;
			Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button24.ForeColor = System.Drawing.Color.White;
			Button24.Location = new System.Drawing.Point(258, 334);
			Button24.Name = "Button24";
			Button24.Size = new System.Drawing.Size(128, 20);
			Button24.TabIndex = 209;
			Button24.Text = "IGST Amt";
			Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button24.UseVisualStyleBackColor = false;
			// 
			// Button25
			// 
			Button25.BackColor = System.Drawing.Color.Teal;
			Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button25.FlatAppearance.BorderSize = 0;
			Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button25.ForeColor = System.Drawing.Color.White;
			Button25.Location = new System.Drawing.Point(258, 309);
			Button25.Name = "Button25";
			Button25.Size = new System.Drawing.Size(128, 20);
			Button25.TabIndex = 208;
			Button25.Text = "IGST %";
			Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button25.UseVisualStyleBackColor = false;
			// 
			// Button26
			// 
			Button26.BackColor = System.Drawing.Color.Teal;
			Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button26.FlatAppearance.BorderSize = 0;
			Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button26.ForeColor = System.Drawing.Color.White;
			Button26.Location = new System.Drawing.Point(258, 283);
			Button26.Name = "Button26";
			Button26.Size = new System.Drawing.Size(128, 20);
			Button26.TabIndex = 207;
			Button26.Text = "CGST Amt";
			Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button26.UseVisualStyleBackColor = false;
			// 
			// Button27
			// 
			Button27.BackColor = System.Drawing.Color.Teal;
			Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button27.FlatAppearance.BorderSize = 0;
			Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button27.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button27.ForeColor = System.Drawing.Color.White;
			Button27.Location = new System.Drawing.Point(258, 256);
			Button27.Name = "Button27";
			Button27.Size = new System.Drawing.Size(128, 20);
			Button27.TabIndex = 206;
			Button27.Text = "CGST %";
			Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button27.UseVisualStyleBackColor = false;
			// 
			// Button28
			// 
			Button28.BackColor = System.Drawing.Color.Teal;
			Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button28.FlatAppearance.BorderSize = 0;
			Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button28.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button28.ForeColor = System.Drawing.Color.White;
			Button28.Location = new System.Drawing.Point(258, 231);
			Button28.Name = "Button28";
			Button28.Size = new System.Drawing.Size(128, 20);
			Button28.TabIndex = 205;
			Button28.Text = "SGST Amt";
			Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button28.UseVisualStyleBackColor = false;
			// 
			// Button17
			// 
			Button17.BackColor = System.Drawing.Color.Teal;
			Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button17.FlatAppearance.BorderSize = 0;
			Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button17.ForeColor = System.Drawing.Color.White;
			Button17.Location = new System.Drawing.Point(258, 205);
			Button17.Name = "Button17";
			Button17.Size = new System.Drawing.Size(128, 20);
			Button17.TabIndex = 204;
			Button17.Text = "SGST %";
			Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button17.UseVisualStyleBackColor = false;
			// 
			// Button18
			// 
			Button18.BackColor = System.Drawing.Color.Teal;
			Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button18.FlatAppearance.BorderSize = 0;
			Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button18.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button18.ForeColor = System.Drawing.Color.White;
			Button18.Location = new System.Drawing.Point(258, 179);
			Button18.Name = "Button18";
			Button18.Size = new System.Drawing.Size(128, 20);
			Button18.TabIndex = 203;
			Button18.Text = "Rate+Tax Per Qty";
			Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button18.UseVisualStyleBackColor = false;
			// 
			// Button19
			// 
			Button19.BackColor = System.Drawing.Color.Teal;
			Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button19.FlatAppearance.BorderSize = 0;
			Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button19.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button19.ForeColor = System.Drawing.Color.White;
			Button19.Location = new System.Drawing.Point(258, 152);
			Button19.Name = "Button19";
			Button19.Size = new System.Drawing.Size(128, 20);
			Button19.TabIndex = 202;
			Button19.Text = "TAX Per Qty";
			Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button19.UseVisualStyleBackColor = false;
			// 
			// Button20
			// 
			Button20.BackColor = System.Drawing.Color.Teal;
			Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button20.FlatAppearance.BorderSize = 0;
			Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button20.ForeColor = System.Drawing.Color.White;
			Button20.Location = new System.Drawing.Point(258, 124);
			Button20.Name = "Button20";
			Button20.Size = new System.Drawing.Size(128, 20);
			Button20.TabIndex = 201;
			Button20.Text = "Taxable Amt Per Qty";
			Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button20.UseVisualStyleBackColor = false;
			// 
			// Button21
			// 
			Button21.BackColor = System.Drawing.Color.Teal;
			Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button21.FlatAppearance.BorderSize = 0;
			Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button21.ForeColor = System.Drawing.Color.White;
			Button21.Location = new System.Drawing.Point(258, 98);
			Button21.Name = "Button21";
			Button21.Size = new System.Drawing.Size(128, 20);
			Button21.TabIndex = 200;
			Button21.Text = "Discount Amt Per Qty";
			Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button21.UseVisualStyleBackColor = false;
			// 
			// Button22
			// 
			Button22.BackColor = System.Drawing.Color.Teal;
			Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button22.FlatAppearance.BorderSize = 0;
			Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button22.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button22.ForeColor = System.Drawing.Color.White;
			Button22.Location = new System.Drawing.Point(258, 71);
			Button22.Name = "Button22";
			Button22.Size = new System.Drawing.Size(128, 20);
			Button22.TabIndex = 199;
			Button22.Text = "Discount % Per Qty";
			Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button22.UseVisualStyleBackColor = false;
			// 
			// Button13
			// 
			Button13.BackColor = System.Drawing.Color.Teal;
			Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button13.FlatAppearance.BorderSize = 0;
			Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button13.ForeColor = System.Drawing.Color.White;
			Button13.Location = new System.Drawing.Point(258, 44);
			Button13.Name = "Button13";
			Button13.Size = new System.Drawing.Size(128, 20);
			Button13.TabIndex = 198;
			Button13.Text = "Rate";
			Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button13.UseVisualStyleBackColor = false;
			// 
			// Button14
			// 
			Button14.BackColor = System.Drawing.Color.Teal;
			Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button14.FlatAppearance.BorderSize = 0;
			Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button14.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button14.ForeColor = System.Drawing.Color.White;
			Button14.Location = new System.Drawing.Point(258, 20);
			Button14.Name = "Button14";
			Button14.Size = new System.Drawing.Size(128, 20);
			Button14.TabIndex = 197;
			Button14.Text = "Qty";
			Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button14.UseVisualStyleBackColor = false;
			// 
			// Button15
			// 
			Button15.BackColor = System.Drawing.Color.Teal;
			Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button15.FlatAppearance.BorderSize = 0;
			Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button15.ForeColor = System.Drawing.Color.White;
			Button15.Location = new System.Drawing.Point(13, 361);
			Button15.Name = "Button15";
			Button15.Size = new System.Drawing.Size(128, 20);
			Button15.TabIndex = 196;
			Button15.Text = "Tax %";
			Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button15.UseVisualStyleBackColor = false;
			// 
			// Button16
			// 
			Button16.BackColor = System.Drawing.Color.Teal;
			Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button16.FlatAppearance.BorderSize = 0;
			Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button16.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button16.ForeColor = System.Drawing.Color.White;
			Button16.Location = new System.Drawing.Point(13, 336);
			Button16.Name = "Button16";
			Button16.Size = new System.Drawing.Size(128, 20);
			Button16.TabIndex = 195;
			Button16.Text = "Tax Class / HSN";
			Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button16.UseVisualStyleBackColor = false;
			// 
			// Button7
			// 
			Button7.BackColor = System.Drawing.Color.Teal;
			Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button7.FlatAppearance.BorderSize = 0;
			Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button7.ForeColor = System.Drawing.Color.White;
			Button7.Location = new System.Drawing.Point(13, 312);
			Button7.Name = "Button7";
			Button7.Size = new System.Drawing.Size(128, 20);
			Button7.TabIndex = 194;
			Button7.Text = "Expiry Date";
			Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button7.UseVisualStyleBackColor = false;
			// 
			// Button8
			// 
			Button8.BackColor = System.Drawing.Color.Teal;
			Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button8.FlatAppearance.BorderSize = 0;
			Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button8.ForeColor = System.Drawing.Color.White;
			Button8.Location = new System.Drawing.Point(13, 286);
			Button8.Name = "Button8";
			Button8.Size = new System.Drawing.Size(128, 20);
			Button8.TabIndex = 193;
			Button8.Text = "Batch Code";
			Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button8.UseVisualStyleBackColor = false;
			// 
			// Button9
			// 
			Button9.BackColor = System.Drawing.Color.Teal;
			Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button9.FlatAppearance.BorderSize = 0;
			Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button9.ForeColor = System.Drawing.Color.White;
			Button9.Location = new System.Drawing.Point(13, 260);
			Button9.Name = "Button9";
			Button9.Size = new System.Drawing.Size(128, 20);
			Button9.TabIndex = 192;
			Button9.Text = "Rack";
			Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button9.UseVisualStyleBackColor = false;
			// 
			// Button10
			// 
			Button10.BackColor = System.Drawing.Color.Teal;
			Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button10.FlatAppearance.BorderSize = 0;
			Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button10.ForeColor = System.Drawing.Color.White;
			Button10.Location = new System.Drawing.Point(13, 232);
			Button10.Name = "Button10";
			Button10.Size = new System.Drawing.Size(128, 20);
			Button10.TabIndex = 191;
			Button10.Text = "Manufacturer";
			Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button10.UseVisualStyleBackColor = false;
			// 
			// Button11
			// 
			Button11.BackColor = System.Drawing.Color.Teal;
			Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button11.FlatAppearance.BorderSize = 0;
			Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button11.ForeColor = System.Drawing.Color.White;
			Button11.Location = new System.Drawing.Point(13, 206);
			Button11.Name = "Button11";
			Button11.Size = new System.Drawing.Size(128, 20);
			Button11.TabIndex = 190;
			Button11.Text = "Category";
			Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button11.UseVisualStyleBackColor = false;
			// 
			// Button12
			// 
			Button12.BackColor = System.Drawing.Color.Teal;
			Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button12.FlatAppearance.BorderSize = 0;
			Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button12.ForeColor = System.Drawing.Color.White;
			Button12.Location = new System.Drawing.Point(13, 179);
			Button12.Name = "Button12";
			Button12.Size = new System.Drawing.Size(128, 20);
			Button12.TabIndex = 189;
			Button12.Text = "Unit";
			Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button12.UseVisualStyleBackColor = false;
			// 
			// Button4
			// 
			Button4.BackColor = System.Drawing.Color.Teal;
			Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button4.FlatAppearance.BorderSize = 0;
			Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button4.ForeColor = System.Drawing.Color.White;
			Button4.Location = new System.Drawing.Point(13, 153);
			Button4.Name = "Button4";
			Button4.Size = new System.Drawing.Size(128, 20);
			Button4.TabIndex = 188;
			Button4.Text = "Mode";
			Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button4.UseVisualStyleBackColor = false;
			// 
			// Button5
			// 
			Button5.BackColor = System.Drawing.Color.Teal;
			Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button5.FlatAppearance.BorderSize = 0;
			Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button5.ForeColor = System.Drawing.Color.White;
			Button5.Location = new System.Drawing.Point(13, 127);
			Button5.Name = "Button5";
			Button5.Size = new System.Drawing.Size(128, 20);
			Button5.TabIndex = 187;
			Button5.Text = "Barcode";
			Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button5.UseVisualStyleBackColor = false;
			// 
			// Button6
			// 
			Button6.BackColor = System.Drawing.Color.Teal;
			Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button6.FlatAppearance.BorderSize = 0;
			Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button6.ForeColor = System.Drawing.Color.White;
			Button6.Location = new System.Drawing.Point(13, 100);
			Button6.Name = "Button6";
			Button6.Size = new System.Drawing.Size(128, 20);
			Button6.TabIndex = 186;
			Button6.Text = "Item Code";
			Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button6.UseVisualStyleBackColor = false;
			// 
			// Button3
			// 
			Button3.BackColor = System.Drawing.Color.Teal;
			Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button3.FlatAppearance.BorderSize = 0;
			Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button3.ForeColor = System.Drawing.Color.White;
			Button3.Location = new System.Drawing.Point(13, 72);
			Button3.Name = "Button3";
			Button3.Size = new System.Drawing.Size(128, 20);
			Button3.TabIndex = 185;
			Button3.Text = "Item Oth Language";
			Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button3.UseVisualStyleBackColor = false;
			// 
			// Button2
			// 
			Button2.BackColor = System.Drawing.Color.Teal;
			Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button2.FlatAppearance.BorderSize = 0;
			Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button2.ForeColor = System.Drawing.Color.White;
			Button2.Location = new System.Drawing.Point(13, 46);
			Button2.Name = "Button2";
			Button2.Size = new System.Drawing.Size(128, 20);
			Button2.TabIndex = 184;
			Button2.Text = "Item Name";
			Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button2.UseVisualStyleBackColor = false;
			// 
			// Button1
			// 
			Button1.BackColor = System.Drawing.Color.Teal;
			Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button1.FlatAppearance.BorderSize = 0;
			Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button1.ForeColor = System.Drawing.Color.White;
			Button1.Location = new System.Drawing.Point(13, 19);
			Button1.Name = "Button1";
			Button1.Size = new System.Drawing.Size(128, 20);
			Button1.TabIndex = 183;
			Button1.Text = "Serial No";
			Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button1.UseVisualStyleBackColor = false;
			// 
			// WModeTextBox
			// 
			WModeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WMode", true));
			WModeTextBox.Location = new System.Drawing.Point(141, 153);
			WModeTextBox.Name = "WModeTextBox";
			WModeTextBox.Size = new System.Drawing.Size(100, 20);
			WModeTextBox.TabIndex = 154;
			// 
			// WUnitTextBox
			// 
			WUnitTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUnit", true));
			WUnitTextBox.Location = new System.Drawing.Point(141, 179);
			WUnitTextBox.Name = "WUnitTextBox";
			WUnitTextBox.Size = new System.Drawing.Size(100, 20);
			WUnitTextBox.TabIndex = 155;
			// 
			// WCategoryTextBox
			// 
			WCategoryTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCategory", true));
			WCategoryTextBox.Location = new System.Drawing.Point(141, 206);
			WCategoryTextBox.Name = "WCategoryTextBox";
			WCategoryTextBox.Size = new System.Drawing.Size(100, 20);
			WCategoryTextBox.TabIndex = 156;
			// 
			// WManufacurerTextBox
			// 
			WManufacurerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WManufacurer", true));
			WManufacurerTextBox.Location = new System.Drawing.Point(141, 232);
			WManufacurerTextBox.Name = "WManufacurerTextBox";
			WManufacurerTextBox.Size = new System.Drawing.Size(100, 20);
			WManufacurerTextBox.TabIndex = 157;
			// 
			// WRackTextBox
			// 
			WRackTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WRack", true));
			WRackTextBox.Location = new System.Drawing.Point(141, 260);
			WRackTextBox.Name = "WRackTextBox";
			WRackTextBox.Size = new System.Drawing.Size(100, 20);
			WRackTextBox.TabIndex = 158;
			// 
			// WBatchCodeTextBox
			// 
			WBatchCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WBatchCode", true));
			WBatchCodeTextBox.Location = new System.Drawing.Point(141, 286);
			WBatchCodeTextBox.Name = "WBatchCodeTextBox";
			WBatchCodeTextBox.Size = new System.Drawing.Size(100, 20);
			WBatchCodeTextBox.TabIndex = 159;
			// 
			// WExpDateTextBox
			// 
			WExpDateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WExpDate", true));
			WExpDateTextBox.Location = new System.Drawing.Point(141, 312);
			WExpDateTextBox.Name = "WExpDateTextBox";
			WExpDateTextBox.Size = new System.Drawing.Size(100, 20);
			WExpDateTextBox.TabIndex = 160;
			// 
			// WTaxClassTextBox
			// 
			WTaxClassTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxClass", true));
			WTaxClassTextBox.Location = new System.Drawing.Point(141, 336);
			WTaxClassTextBox.Name = "WTaxClassTextBox";
			WTaxClassTextBox.Size = new System.Drawing.Size(100, 20);
			WTaxClassTextBox.TabIndex = 161;
			// 
			// WTaxPerTextBox
			// 
			WTaxPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxPer", true));
			WTaxPerTextBox.Location = new System.Drawing.Point(141, 361);
			WTaxPerTextBox.Name = "WTaxPerTextBox";
			WTaxPerTextBox.Size = new System.Drawing.Size(100, 20);
			WTaxPerTextBox.TabIndex = 162;
			// 
			// WQtyTextBox
			// 
			WQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WQty", true));
			WQtyTextBox.Location = new System.Drawing.Point(386, 20);
			WQtyTextBox.Name = "WQtyTextBox";
			WQtyTextBox.Size = new System.Drawing.Size(100, 20);
			WQtyTextBox.TabIndex = 163;
			// 
			// WRateTextBox
			// 
			WRateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WRate", true));
			WRateTextBox.Location = new System.Drawing.Point(386, 44);
			WRateTextBox.Name = "WRateTextBox";
			WRateTextBox.Size = new System.Drawing.Size(100, 20);
			WRateTextBox.TabIndex = 164;
			// 
			// WDiscPerPerQtyTextBox
			// 
			WDiscPerPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDiscPerPerQty", true));
			WDiscPerPerQtyTextBox.Location = new System.Drawing.Point(386, 71);
			WDiscPerPerQtyTextBox.Name = "WDiscPerPerQtyTextBox";
			WDiscPerPerQtyTextBox.Size = new System.Drawing.Size(100, 20);
			WDiscPerPerQtyTextBox.TabIndex = 165;
			// 
			// WDiscAmtPerQtyTextBox
			// 
			WDiscAmtPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDiscAmtPerQty", true));
			WDiscAmtPerQtyTextBox.Location = new System.Drawing.Point(386, 98);
			WDiscAmtPerQtyTextBox.Name = "WDiscAmtPerQtyTextBox";
			WDiscAmtPerQtyTextBox.Size = new System.Drawing.Size(100, 20);
			WDiscAmtPerQtyTextBox.TabIndex = 166;
			// 
			// WTaxablePerQtyTextBox
			// 
			WTaxablePerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxablePerQty", true));
			WTaxablePerQtyTextBox.Location = new System.Drawing.Point(386, 124);
			WTaxablePerQtyTextBox.Name = "WTaxablePerQtyTextBox";
			WTaxablePerQtyTextBox.Size = new System.Drawing.Size(100, 20);
			WTaxablePerQtyTextBox.TabIndex = 167;
			// 
			// WTaxPerQtyTextBox
			// 
			WTaxPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxPerQty", true));
			WTaxPerQtyTextBox.Location = new System.Drawing.Point(386, 152);
			WTaxPerQtyTextBox.Name = "WTaxPerQtyTextBox";
			WTaxPerQtyTextBox.Size = new System.Drawing.Size(100, 20);
			WTaxPerQtyTextBox.TabIndex = 168;
			// 
			// WWithTaxPerQtyTextBox
			// 
			WWithTaxPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WWithTaxPerQty", true));
			WWithTaxPerQtyTextBox.Location = new System.Drawing.Point(386, 179);
			WWithTaxPerQtyTextBox.Name = "WWithTaxPerQtyTextBox";
			WWithTaxPerQtyTextBox.Size = new System.Drawing.Size(100, 20);
			WWithTaxPerQtyTextBox.TabIndex = 169;
			// 
			// WSGSTPerTextBox
			// 
			WSGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSGSTPer", true));
			WSGSTPerTextBox.Location = new System.Drawing.Point(386, 205);
			WSGSTPerTextBox.Name = "WSGSTPerTextBox";
			WSGSTPerTextBox.Size = new System.Drawing.Size(100, 20);
			WSGSTPerTextBox.TabIndex = 170;
			// 
			// WSGSTAmtTextBox
			// 
			WSGSTAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSGSTAmt", true));
			WSGSTAmtTextBox.Location = new System.Drawing.Point(386, 231);
			WSGSTAmtTextBox.Name = "WSGSTAmtTextBox";
			WSGSTAmtTextBox.Size = new System.Drawing.Size(100, 20);
			WSGSTAmtTextBox.TabIndex = 171;
			// 
			// WCGSTPerTextBox
			// 
			WCGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCGSTPer", true));
			WCGSTPerTextBox.Location = new System.Drawing.Point(386, 256);
			WCGSTPerTextBox.Name = "WCGSTPerTextBox";
			WCGSTPerTextBox.Size = new System.Drawing.Size(100, 20);
			WCGSTPerTextBox.TabIndex = 172;
			// 
			// WCGSTAmtTextBox
			// 
			WCGSTAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCGSTAmt", true));
			WCGSTAmtTextBox.Location = new System.Drawing.Point(386, 283);
			WCGSTAmtTextBox.Name = "WCGSTAmtTextBox";
			WCGSTAmtTextBox.Size = new System.Drawing.Size(100, 20);
			WCGSTAmtTextBox.TabIndex = 173;
			// 
			// WIGSTPerTextBox
			// 
			WIGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WIGSTPer", true));
			WIGSTPerTextBox.Location = new System.Drawing.Point(386, 309);
			WIGSTPerTextBox.Name = "WIGSTPerTextBox";
			WIGSTPerTextBox.Size = new System.Drawing.Size(100, 20);
			WIGSTPerTextBox.TabIndex = 174;
			// 
			// WIGSTAmtTextBox
			// 
			WIGSTAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WIGSTAmt", true));
			WIGSTAmtTextBox.Location = new System.Drawing.Point(386, 334);
			WIGSTAmtTextBox.Name = "WIGSTAmtTextBox";
			WIGSTAmtTextBox.Size = new System.Drawing.Size(100, 20);
			WIGSTAmtTextBox.TabIndex = 175;
			// 
			// WCESSPerTextBox
			// 
			WCESSPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCESSPer", true));
			WCESSPerTextBox.Location = new System.Drawing.Point(386, 360);
			WCESSPerTextBox.Name = "WCESSPerTextBox";
			WCESSPerTextBox.Size = new System.Drawing.Size(100, 20);
			WCESSPerTextBox.TabIndex = 176;
			// 
			// WCESSAmtTextBox
			// 
			WCESSAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCESSAmt", true));
			WCESSAmtTextBox.Location = new System.Drawing.Point(637, 20);
			WCESSAmtTextBox.Name = "WCESSAmtTextBox";
			WCESSAmtTextBox.Size = new System.Drawing.Size(100, 20);
			WCESSAmtTextBox.TabIndex = 177;
			// 
			// WGrandTotalTextBox
			// 
			WGrandTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WGrandTotal", true));
			WGrandTotalTextBox.Location = new System.Drawing.Point(637, 50);
			WGrandTotalTextBox.Name = "WGrandTotalTextBox";
			WGrandTotalTextBox.Size = new System.Drawing.Size(100, 20);
			WGrandTotalTextBox.TabIndex = 178;
			// 
			// WDiscTotalTextBox
			// 
			WDiscTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDiscTotal", true));
			WDiscTotalTextBox.Location = new System.Drawing.Point(637, 76);
			WDiscTotalTextBox.Name = "WDiscTotalTextBox";
			WDiscTotalTextBox.Size = new System.Drawing.Size(100, 20);
			WDiscTotalTextBox.TabIndex = 179;
			// 
			// WTaxableTotalTextBox
			// 
			WTaxableTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxableTotal", true));
			WTaxableTotalTextBox.Location = new System.Drawing.Point(637, 102);
			WTaxableTotalTextBox.Name = "WTaxableTotalTextBox";
			WTaxableTotalTextBox.Size = new System.Drawing.Size(100, 20);
			WTaxableTotalTextBox.TabIndex = 180;
			// 
			// WTaxTotalTextBox
			// 
			WTaxTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxTotal", true));
			WTaxTotalTextBox.Location = new System.Drawing.Point(637, 128);
			WTaxTotalTextBox.Name = "WTaxTotalTextBox";
			WTaxTotalTextBox.Size = new System.Drawing.Size(100, 20);
			WTaxTotalTextBox.TabIndex = 181;
			// 
			// WNetAmtTextBox
			// 
			WNetAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WNetAmt", true));
			WNetAmtTextBox.Location = new System.Drawing.Point(637, 154);
			WNetAmtTextBox.Name = "WNetAmtTextBox";
			WNetAmtTextBox.Size = new System.Drawing.Size(100, 20);
			WNetAmtTextBox.TabIndex = 182;
			// 
			// Panel1
			// 
			Panel1.Controls.Add(WBarCodeTextBox);
			Panel1.Controls.Add(WItemCodeTextBox);
			Panel1.Controls.Add(WDefLangTextBox);
			Panel1.Controls.Add(WItemTextBox);
			Panel1.Controls.Add(WSnoTextBox);
			Panel1.Controls.Add(Label1);
			Panel1.Controls.Add(Button73);
			Panel1.Controls.Add(Button72);
			Panel1.Controls.Add(Button71);
			Panel1.Controls.Add(Button70);
			Panel1.Controls.Add(Button69);
			Panel1.Controls.Add(Button68);
			Panel1.Controls.Add(Button67);
			Panel1.Controls.Add(Button66);
			Panel1.Controls.Add(WCustomize3TextBox);
			Panel1.Controls.Add(WCustomize2TextBox);
			Panel1.Controls.Add(WCustomize1TextBox);
			Panel1.Controls.Add(WCountryOfOriginTextBox);
			Panel1.Controls.Add(WWarrantyTextBox);
			Panel1.Controls.Add(WPartyItemReferenceTextBox);
			Panel1.Controls.Add(WImportingReferenceTextBox);
			Panel1.Controls.Add(WItemDescriptionTextBox);
			Panel1.Controls.Add(Button33);
			Panel1.Controls.Add(Button34);
			Panel1.Controls.Add(Button30);
			Panel1.Controls.Add(Button31);
			Panel1.Controls.Add(Button32);
			Panel1.Controls.Add(Button29);
			Panel1.Controls.Add(Button23);
			Panel1.Controls.Add(Button24);
			Panel1.Controls.Add(Button25);
			Panel1.Controls.Add(Button26);
			Panel1.Controls.Add(Button27);
			Panel1.Controls.Add(Button28);
			Panel1.Controls.Add(Button17);
			Panel1.Controls.Add(Button18);
			Panel1.Controls.Add(Button19);
			Panel1.Controls.Add(Button20);
			Panel1.Controls.Add(Button21);
			Panel1.Controls.Add(Button22);
			Panel1.Controls.Add(Button13);
			Panel1.Controls.Add(Button14);
			Panel1.Controls.Add(Button15);
			Panel1.Controls.Add(Button16);
			Panel1.Controls.Add(Button7);
			Panel1.Controls.Add(Button8);
			Panel1.Controls.Add(Button9);
			Panel1.Controls.Add(Button10);
			Panel1.Controls.Add(Button11);
			Panel1.Controls.Add(Button12);
			Panel1.Controls.Add(Button4);
			Panel1.Controls.Add(Button5);
			Panel1.Controls.Add(Button6);
			Panel1.Controls.Add(Button3);
			Panel1.Controls.Add(Button2);
			Panel1.Controls.Add(Button1);
			Panel1.Controls.Add(WModeTextBox);
			Panel1.Controls.Add(WUnitTextBox);
			Panel1.Controls.Add(WCategoryTextBox);
			Panel1.Controls.Add(WManufacurerTextBox);
			Panel1.Controls.Add(WRackTextBox);
			Panel1.Controls.Add(WBatchCodeTextBox);
			Panel1.Controls.Add(WExpDateTextBox);
			Panel1.Controls.Add(WTaxClassTextBox);
			Panel1.Controls.Add(WTaxPerTextBox);
			Panel1.Controls.Add(WQtyTextBox);
			Panel1.Controls.Add(WRateTextBox);
			Panel1.Controls.Add(WDiscPerPerQtyTextBox);
			Panel1.Controls.Add(WDiscAmtPerQtyTextBox);
			Panel1.Controls.Add(WTaxablePerQtyTextBox);
			Panel1.Controls.Add(WTaxPerQtyTextBox);
			Panel1.Controls.Add(WWithTaxPerQtyTextBox);
			Panel1.Controls.Add(WSGSTPerTextBox);
			Panel1.Controls.Add(WSGSTAmtTextBox);
			Panel1.Controls.Add(WCGSTPerTextBox);
			Panel1.Controls.Add(WCGSTAmtTextBox);
			Panel1.Controls.Add(WIGSTPerTextBox);
			Panel1.Controls.Add(WIGSTAmtTextBox);
			Panel1.Controls.Add(WCESSPerTextBox);
			Panel1.Controls.Add(WCESSAmtTextBox);
			Panel1.Controls.Add(WGrandTotalTextBox);
			Panel1.Controls.Add(WDiscTotalTextBox);
			Panel1.Controls.Add(WTaxableTotalTextBox);
			Panel1.Controls.Add(WTaxTotalTextBox);
			Panel1.Controls.Add(WNetAmtTextBox);
			Panel1.Location = new System.Drawing.Point(881, 314);
			Panel1.Name = "Panel1";
			Panel1.Size = new System.Drawing.Size(91, 17);
			Panel1.TabIndex = 234;
			// 
			// WBarCodeTextBox
			// 
			WBarCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WBarCode", true));
			WBarCodeTextBox.Location = new System.Drawing.Point(141, 127);
			WBarCodeTextBox.Name = "WBarCodeTextBox";
			WBarCodeTextBox.Size = new System.Drawing.Size(100, 20);
			WBarCodeTextBox.TabIndex = 239;
			// 
			// WItemCodeTextBox
			// 
			WItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WItemCode", true));
			WItemCodeTextBox.Location = new System.Drawing.Point(141, 100);
			WItemCodeTextBox.Name = "WItemCodeTextBox";
			WItemCodeTextBox.Size = new System.Drawing.Size(100, 20);
			WItemCodeTextBox.TabIndex = 238;
			// 
			// WDefLangTextBox
			// 
			WDefLangTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDefLang", true));
			WDefLangTextBox.Location = new System.Drawing.Point(141, 73);
			WDefLangTextBox.Name = "WDefLangTextBox";
			WDefLangTextBox.Size = new System.Drawing.Size(100, 20);
			WDefLangTextBox.TabIndex = 237;
			// 
			// WItemTextBox
			// 
			WItemTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WItem", true));
			WItemTextBox.Location = new System.Drawing.Point(141, 46);
			WItemTextBox.Name = "WItemTextBox";
			WItemTextBox.Size = new System.Drawing.Size(100, 20);
			WItemTextBox.TabIndex = 236;
			// 
			// WSnoTextBox
			// 
			WSnoTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSno", true));
			WSnoTextBox.Location = new System.Drawing.Point(141, 20);
			WSnoTextBox.Name = "WSnoTextBox";
			WSnoTextBox.Size = new System.Drawing.Size(100, 20);
			WSnoTextBox.TabIndex = 235;
			// 
			// Label1
			// 
			Label1.AutoSize = true;
			Label1.Location = new System.Drawing.Point(3, 3);
			Label1.Name = "Label1";
			Label1.Size = new System.Drawing.Size(73, 13);
			Label1.TabIndex = 234;
			Label1.Text = "Column Width";
			// 
			// Button76
			// 
			Button76.BackColor = System.Drawing.Color.Teal;
			Button76.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button76.FlatAppearance.BorderSize = 0;
			Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button76.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button76.ForeColor = System.Drawing.Color.White;
			Button76.Location = new System.Drawing.Point(19, 241);
			Button76.Name = "Button76";
			Button76.Size = new System.Drawing.Size(184, 21);
			Button76.TabIndex = 252;
			Button76.Text = "Minimum And Maximum Rate";
			Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button76.UseVisualStyleBackColor = false;
			// 
			// Button42
			// 
			Button42.BackColor = System.Drawing.Color.Teal;
			Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button42.FlatAppearance.BorderSize = 0;
			Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button42.ForeColor = System.Drawing.Color.White;
			Button42.Location = new System.Drawing.Point(19, 214);
			Button42.Name = "Button42";
			Button42.Size = new System.Drawing.Size(184, 21);
			Button42.TabIndex = 250;
			Button42.Text = "Negative Stock On Sale";
			Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button42.UseVisualStyleBackColor = false;
			// 
			// Button43
			// 
			Button43.BackColor = System.Drawing.Color.Teal;
			Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button43.FlatAppearance.BorderSize = 0;
			Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button43.ForeColor = System.Drawing.Color.White;
			Button43.Location = new System.Drawing.Point(19, 186);
			Button43.Name = "Button43";
			Button43.Size = new System.Drawing.Size(184, 21);
			Button43.TabIndex = 249;
			Button43.Text = "Edit Rate";
			Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button43.UseVisualStyleBackColor = false;
			// 
			// Button39
			// 
			Button39.BackColor = System.Drawing.Color.Teal;
			Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button39.FlatAppearance.BorderSize = 0;
			Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button39.ForeColor = System.Drawing.Color.White;
			Button39.Location = new System.Drawing.Point(19, 159);
			Button39.Name = "Button39";
			Button39.Size = new System.Drawing.Size(184, 21);
			Button39.TabIndex = 246;
			Button39.Text = "Item Costing";
			Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button39.UseVisualStyleBackColor = false;
			// 
			// Button40
			// 
			Button40.BackColor = System.Drawing.Color.Teal;
			Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button40.FlatAppearance.BorderSize = 0;
			Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button40.ForeColor = System.Drawing.Color.White;
			Button40.Location = new System.Drawing.Point(19, 131);
			Button40.Name = "Button40";
			Button40.Size = new System.Drawing.Size(184, 21);
			Button40.TabIndex = 245;
			Button40.Text = "Chainge Voucher Date And Time";
			Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button40.UseVisualStyleBackColor = false;
			// 
			// Button37
			// 
			Button37.BackColor = System.Drawing.Color.Teal;
			Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button37.FlatAppearance.BorderSize = 0;
			Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button37.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button37.ForeColor = System.Drawing.Color.White;
			Button37.Location = new System.Drawing.Point(19, 103);
			Button37.Name = "Button37";
			Button37.Size = new System.Drawing.Size(184, 21);
			Button37.TabIndex = 244;
			Button37.Text = "Zero Value Voucher Process";
			Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button37.UseVisualStyleBackColor = false;
			// 
			// Button38
			// 
			Button38.BackColor = System.Drawing.Color.Teal;
			Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button38.FlatAppearance.BorderSize = 0;
			Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button38.ForeColor = System.Drawing.Color.White;
			Button38.Location = new System.Drawing.Point(19, 75);
			Button38.Name = "Button38";
			Button38.Size = new System.Drawing.Size(184, 21);
			Button38.TabIndex = 243;
			Button38.Text = "Discount Amt";
			Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button38.UseVisualStyleBackColor = false;
			// 
			// Button36
			// 
			Button36.BackColor = System.Drawing.Color.Teal;
			Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button36.FlatAppearance.BorderSize = 0;
			Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button36.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button36.ForeColor = System.Drawing.Color.White;
			Button36.Location = new System.Drawing.Point(19, 47);
			Button36.Name = "Button36";
			Button36.Size = new System.Drawing.Size(184, 21);
			Button36.TabIndex = 242;
			Button36.Text = "Discount %";
			Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button36.UseVisualStyleBackColor = false;
			// 
			// Button35
			// 
			Button35.BackColor = System.Drawing.Color.Teal;
			Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button35.FlatAppearance.BorderSize = 0;
			Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button35.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button35.ForeColor = System.Drawing.Color.White;
			Button35.Location = new System.Drawing.Point(19, 19);
			Button35.Name = "Button35";
			Button35.Size = new System.Drawing.Size(184, 21);
			Button35.TabIndex = 241;
			Button35.Text = "Bill Discount";
			Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button35.UseVisualStyleBackColor = false;
			// 
			// Panel2
			// 
			Panel2.Controls.Add(ItemwisePrintSelectionLabel);
			Panel2.Controls.Add(HoldTransactionLabel);
			Panel2.Controls.Add(HoldTransactionTextBox);
			Panel2.Controls.Add(ItemDiscountPerTextBox);
			Panel2.Controls.Add(ItemwisePrintSelectionTextBox);
			Panel2.Controls.Add(MinMaxPriceVouchersTextBox);
			Panel2.Controls.Add(BillDiscountTextBox);
			Panel2.Controls.Add(Label2);
			Panel2.Controls.Add(NegativeStockProcessTextBox);
			Panel2.Controls.Add(Button76);
			Panel2.Controls.Add(Button42);
			Panel2.Controls.Add(EditRateTextBox);
			Panel2.Controls.Add(Button43);
			Panel2.Controls.Add(Button39);
			Panel2.Controls.Add(CostingTextBox);
			Panel2.Controls.Add(Button40);
			Panel2.Controls.Add(Button37);
			Panel2.Controls.Add(ChaingeVCDateAndTimeTextBox);
			Panel2.Controls.Add(Button38);
			Panel2.Controls.Add(Button36);
			Panel2.Controls.Add(ZeroValueVoucherProcessTextBox);
			Panel2.Controls.Add(Button35);
			Panel2.Controls.Add(ItemDiscountAmtTextBox);
			Panel2.Location = new System.Drawing.Point(857, 252);
			Panel2.Name = "Panel2";
			Panel2.Size = new System.Drawing.Size(163, 20);
			Panel2.TabIndex = 253;
			// 
			// HoldTransactionTextBox
			// 
			HoldTransactionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "HoldTransaction", true));
			HoldTransactionTextBox.Location = new System.Drawing.Point(203, 276);
			HoldTransactionTextBox.Name = "HoldTransactionTextBox";
			HoldTransactionTextBox.Size = new System.Drawing.Size(100, 20);
			HoldTransactionTextBox.TabIndex = 438;
			// 
			// ItemDiscountPerTextBox
			// 
			ItemDiscountPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemDiscountPer", true));
			ItemDiscountPerTextBox.Location = new System.Drawing.Point(203, 48);
			ItemDiscountPerTextBox.Name = "ItemDiscountPerTextBox";
			ItemDiscountPerTextBox.Size = new System.Drawing.Size(100, 20);
			ItemDiscountPerTextBox.TabIndex = 255;
			// 
			// ItemwisePrintSelectionTextBox
			// 
			ItemwisePrintSelectionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemwisePrintSelection", true));
			ItemwisePrintSelectionTextBox.Location = new System.Drawing.Point(203, 302);
			ItemwisePrintSelectionTextBox.Name = "ItemwisePrintSelectionTextBox";
			ItemwisePrintSelectionTextBox.Size = new System.Drawing.Size(100, 20);
			ItemwisePrintSelectionTextBox.TabIndex = 457;
			// 
			// MinMaxPriceVouchersTextBox
			// 
			MinMaxPriceVouchersTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", true));
			MinMaxPriceVouchersTextBox.Location = new System.Drawing.Point(203, 242);
			MinMaxPriceVouchersTextBox.Name = "MinMaxPriceVouchersTextBox";
			MinMaxPriceVouchersTextBox.Size = new System.Drawing.Size(100, 20);
			MinMaxPriceVouchersTextBox.TabIndex = 437;
			// 
			// BillDiscountTextBox
			// 
			BillDiscountTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "BillDiscount", true));
			BillDiscountTextBox.Location = new System.Drawing.Point(203, 19);
			BillDiscountTextBox.Name = "BillDiscountTextBox";
			BillDiscountTextBox.Size = new System.Drawing.Size(100, 20);
			BillDiscountTextBox.TabIndex = 254;
			// 
			// Label2
			// 
			Label2.AutoSize = true;
			Label2.Location = new System.Drawing.Point(3, 3);
			Label2.Name = "Label2";
			Label2.Size = new System.Drawing.Size(85, 13);
			Label2.TabIndex = 253;
			Label2.Text = "VoucherSettings";
			// 
			// NegativeStockProcessTextBox
			// 
			NegativeStockProcessTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "NegativeStockProcess", true));
			NegativeStockProcessTextBox.Location = new System.Drawing.Point(203, 215);
			NegativeStockProcessTextBox.Name = "NegativeStockProcessTextBox";
			NegativeStockProcessTextBox.Size = new System.Drawing.Size(100, 20);
			NegativeStockProcessTextBox.TabIndex = 436;
			// 
			// EditRateTextBox
			// 
			EditRateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "EditRate", true));
			EditRateTextBox.Location = new System.Drawing.Point(203, 186);
			EditRateTextBox.Name = "EditRateTextBox";
			EditRateTextBox.Size = new System.Drawing.Size(100, 20);
			EditRateTextBox.TabIndex = 435;
			// 
			// CostingTextBox
			// 
			CostingTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Costing", true));
			CostingTextBox.Location = new System.Drawing.Point(203, 158);
			CostingTextBox.Name = "CostingTextBox";
			CostingTextBox.Size = new System.Drawing.Size(100, 20);
			CostingTextBox.TabIndex = 434;
			// 
			// ChaingeVCDateAndTimeTextBox
			// 
			ChaingeVCDateAndTimeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", true));
			ChaingeVCDateAndTimeTextBox.Location = new System.Drawing.Point(203, 131);
			ChaingeVCDateAndTimeTextBox.Name = "ChaingeVCDateAndTimeTextBox";
			ChaingeVCDateAndTimeTextBox.Size = new System.Drawing.Size(100, 20);
			ChaingeVCDateAndTimeTextBox.TabIndex = 433;
			// 
			// ZeroValueVoucherProcessTextBox
			// 
			ZeroValueVoucherProcessTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", true));
			ZeroValueVoucherProcessTextBox.Location = new System.Drawing.Point(203, 103);
			ZeroValueVoucherProcessTextBox.Name = "ZeroValueVoucherProcessTextBox";
			ZeroValueVoucherProcessTextBox.Size = new System.Drawing.Size(100, 20);
			ZeroValueVoucherProcessTextBox.TabIndex = 432;
			// 
			// ItemDiscountAmtTextBox
			// 
			ItemDiscountAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemDiscountAmt", true));
			ItemDiscountAmtTextBox.Location = new System.Drawing.Point(203, 74);
			ItemDiscountAmtTextBox.Name = "ItemDiscountAmtTextBox";
			ItemDiscountAmtTextBox.Size = new System.Drawing.Size(100, 20);
			ItemDiscountAmtTextBox.TabIndex = 431;
			// 
			// LastVcNoBTextBox
			// 
			LastVcNoBTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "LastVcNoB", true));
			LastVcNoBTextBox.Location = new System.Drawing.Point(243, 171);
			LastVcNoBTextBox.Name = "LastVcNoBTextBox";
			LastVcNoBTextBox.Size = new System.Drawing.Size(90, 20);
			LastVcNoBTextBox.TabIndex = 367;
			// 
			// Button74
			// 
			Button74.BackColor = System.Drawing.Color.Teal;
			Button74.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button74.FlatAppearance.BorderSize = 0;
			Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button74.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button74.ForeColor = System.Drawing.Color.White;
			Button74.Location = new System.Drawing.Point(147, 171);
			Button74.Name = "Button74";
			Button74.Size = new System.Drawing.Size(96, 20);
			Button74.TabIndex = 366;
			Button74.Text = "StartVC Number ";
			Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button74.UseVisualStyleBackColor = false;
			// 
			// Button64
			// 
			Button64.BackColor = System.Drawing.Color.Teal;
			Button64.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button64.FlatAppearance.BorderSize = 0;
			Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button64.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button64.ForeColor = System.Drawing.Color.White;
			Button64.Location = new System.Drawing.Point(25, 200);
			Button64.Name = "Button64";
			Button64.Size = new System.Drawing.Size(428, 20);
			Button64.TabIndex = 364;
			Button64.Text = "Terms And Conditions";
			Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button64.UseVisualStyleBackColor = false;
			// 
			// TandCTextBox
			// 
			TandCTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "TandC", true));
			TandCTextBox.Location = new System.Drawing.Point(25, 220);
			TandCTextBox.Multiline = true;
			TandCTextBox.Name = "TandCTextBox";
			TandCTextBox.Size = new System.Drawing.Size(428, 72);
			TandCTextBox.TabIndex = 363;
			// 
			// Button41
			// 
			Button41.BackColor = System.Drawing.Color.Teal;
			Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button41.FlatAppearance.BorderSize = 0;
			Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button41.ForeColor = System.Drawing.Color.White;
			Button41.Location = new System.Drawing.Point(24, 33);
			Button41.Name = "Button41";
			Button41.Size = new System.Drawing.Size(174, 21);
			Button41.TabIndex = 362;
			Button41.Text = "Default Print Mode";
			Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button41.UseVisualStyleBackColor = false;
			// 
			// Button47
			// 
			Button47.BackColor = System.Drawing.Color.Teal;
			Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button47.FlatAppearance.BorderSize = 0;
			Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button47.ForeColor = System.Drawing.Color.White;
			Button47.Location = new System.Drawing.Point(337, 171);
			Button47.Name = "Button47";
			Button47.Size = new System.Drawing.Size(47, 20);
			Button47.TabIndex = 360;
			Button47.Text = "After";
			Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button47.UseVisualStyleBackColor = false;
			// 
			// Button48
			// 
			Button48.BackColor = System.Drawing.Color.Teal;
			Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button48.FlatAppearance.BorderSize = 0;
			Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button48.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button48.ForeColor = System.Drawing.Color.White;
			Button48.Location = new System.Drawing.Point(25, 171);
			Button48.Name = "Button48";
			Button48.Size = new System.Drawing.Size(47, 20);
			Button48.TabIndex = 359;
			Button48.Text = "Before";
			Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button48.UseVisualStyleBackColor = false;
			// 
			// Button49
			// 
			Button49.BackColor = System.Drawing.Color.Teal;
			Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button49.FlatAppearance.BorderSize = 0;
			Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button49.ForeColor = System.Drawing.Color.White;
			Button49.Location = new System.Drawing.Point(25, 143);
			Button49.Name = "Button49";
			Button49.Size = new System.Drawing.Size(174, 20);
			Button49.TabIndex = 358;
			Button49.Text = "Voucher No Head";
			Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button49.UseVisualStyleBackColor = false;
			// 
			// Button50
			// 
			Button50.BackColor = System.Drawing.Color.Teal;
			Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button50.FlatAppearance.BorderSize = 0;
			Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button50.ForeColor = System.Drawing.Color.White;
			Button50.Location = new System.Drawing.Point(25, 117);
			Button50.Name = "Button50";
			Button50.Size = new System.Drawing.Size(174, 20);
			Button50.TabIndex = 357;
			Button50.Text = "To Head";
			Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button50.UseVisualStyleBackColor = false;
			// 
			// Button51
			// 
			Button51.BackColor = System.Drawing.Color.Teal;
			Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button51.FlatAppearance.BorderSize = 0;
			Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button51.ForeColor = System.Drawing.Color.White;
			Button51.Location = new System.Drawing.Point(25, 90);
			Button51.Name = "Button51";
			Button51.Size = new System.Drawing.Size(174, 20);
			Button51.TabIndex = 356;
			Button51.Text = "Voucher Head";
			Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button51.UseVisualStyleBackColor = false;
			// 
			// VoucherHeadTextBox
			// 
			VoucherHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VoucherHead", true));
			VoucherHeadTextBox.Location = new System.Drawing.Point(198, 90);
			VoucherHeadTextBox.Name = "VoucherHeadTextBox";
			VoucherHeadTextBox.Size = new System.Drawing.Size(255, 20);
			VoucherHeadTextBox.TabIndex = 349;
			// 
			// VCToHeadTextBox
			// 
			VCToHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VCToHead", true));
			VCToHeadTextBox.Location = new System.Drawing.Point(198, 117);
			VCToHeadTextBox.Name = "VCToHeadTextBox";
			VCToHeadTextBox.Size = new System.Drawing.Size(255, 20);
			VCToHeadTextBox.TabIndex = 350;
			// 
			// VCNoHeadTextBox
			// 
			VCNoHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VCNoHead", true));
			VCNoHeadTextBox.Location = new System.Drawing.Point(198, 143);
			VCNoHeadTextBox.Name = "VCNoHeadTextBox";
			VCNoHeadTextBox.Size = new System.Drawing.Size(255, 20);
			VCNoHeadTextBox.TabIndex = 351;
			// 
			// PrefixTextBox
			// 
			PrefixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Prefix", true));
			PrefixTextBox.Location = new System.Drawing.Point(72, 171);
			PrefixTextBox.Name = "PrefixTextBox";
			PrefixTextBox.Size = new System.Drawing.Size(69, 20);
			PrefixTextBox.TabIndex = 352;
			// 
			// SuffixTextBox
			// 
			SuffixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Suffix", true));
			SuffixTextBox.Location = new System.Drawing.Point(384, 171);
			SuffixTextBox.Name = "SuffixTextBox";
			SuffixTextBox.Size = new System.Drawing.Size(69, 20);
			SuffixTextBox.TabIndex = 353;
			// 
			// Panel3
			// 
			Panel3.Controls.Add(PrintModeTextBox);
			Panel3.Controls.Add(Label3);
			Panel3.Controls.Add(LastVcNoBTextBox);
			Panel3.Controls.Add(Button74);
			Panel3.Controls.Add(Button64);
			Panel3.Controls.Add(TandCTextBox);
			Panel3.Controls.Add(Button41);
			Panel3.Controls.Add(Button47);
			Panel3.Controls.Add(Button48);
			Panel3.Controls.Add(Button49);
			Panel3.Controls.Add(Button50);
			Panel3.Controls.Add(Button51);
			Panel3.Controls.Add(VoucherHeadTextBox);
			Panel3.Controls.Add(VCToHeadTextBox);
			Panel3.Controls.Add(VCNoHeadTextBox);
			Panel3.Controls.Add(PrefixTextBox);
			Panel3.Controls.Add(SuffixTextBox);
			Panel3.Location = new System.Drawing.Point(872, 351);
			Panel3.Name = "Panel3";
			Panel3.Size = new System.Drawing.Size(112, 33);
			Panel3.TabIndex = 368;
			// 
			// PrintModeTextBox
			// 
			PrintModeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "PrintMode", true));
			PrintModeTextBox.Location = new System.Drawing.Point(198, 34);
			PrintModeTextBox.Name = "PrintModeTextBox";
			PrintModeTextBox.Size = new System.Drawing.Size(100, 20);
			PrintModeTextBox.TabIndex = 431;
			// 
			// Label3
			// 
			Label3.AutoSize = true;
			Label3.Location = new System.Drawing.Point(3, 5);
			Label3.Name = "Label3";
			Label3.Size = new System.Drawing.Size(69, 13);
			Label3.TabIndex = 368;
			Label3.Text = "Print Settings";
			// 
			// Button81
			// 
			Button81.BackColor = System.Drawing.Color.Teal;
			Button81.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button81.FlatAppearance.BorderSize = 0;
			Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button81.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button81.ForeColor = System.Drawing.Color.White;
			Button81.Location = new System.Drawing.Point(24, 200);
			Button81.Name = "Button81";
			Button81.Size = new System.Drawing.Size(174, 21);
			Button81.TabIndex = 381;
			Button81.Text = "Default TAX Category";
			Button81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button81.UseVisualStyleBackColor = false;
			// 
			// Button44
			// 
			Button44.BackColor = System.Drawing.Color.Teal;
			Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button44.FlatAppearance.BorderSize = 0;
			Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button44.ForeColor = System.Drawing.Color.White;
			Button44.Location = new System.Drawing.Point(24, 172);
			Button44.Name = "Button44";
			Button44.Size = new System.Drawing.Size(174, 21);
			Button44.TabIndex = 380;
			Button44.Text = "Default Item Search Mode";
			Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button44.UseVisualStyleBackColor = false;
			// 
			// Button75
			// 
			Button75.BackColor = System.Drawing.Color.Teal;
			Button75.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button75.FlatAppearance.BorderSize = 0;
			Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button75.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button75.ForeColor = System.Drawing.Color.White;
			Button75.Location = new System.Drawing.Point(24, 145);
			Button75.Name = "Button75";
			Button75.Size = new System.Drawing.Size(174, 21);
			Button75.TabIndex = 378;
			Button75.Text = "Default Stock Location";
			Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button75.UseVisualStyleBackColor = false;
			// 
			// Button65
			// 
			Button65.BackColor = System.Drawing.Color.Teal;
			Button65.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button65.FlatAppearance.BorderSize = 0;
			Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button65.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button65.ForeColor = System.Drawing.Color.White;
			Button65.Location = new System.Drawing.Point(24, 118);
			Button65.Name = "Button65";
			Button65.Size = new System.Drawing.Size(174, 21);
			Button65.TabIndex = 375;
			Button65.Text = "Default Tax Calculation Mode";
			Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button65.UseVisualStyleBackColor = false;
			// 
			// Button53
			// 
			Button53.BackColor = System.Drawing.Color.Teal;
			Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button53.FlatAppearance.BorderSize = 0;
			Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button53.ForeColor = System.Drawing.Color.White;
			Button53.Location = new System.Drawing.Point(24, 91);
			Button53.Name = "Button53";
			Button53.Size = new System.Drawing.Size(174, 21);
			Button53.TabIndex = 374;
			Button53.Text = "Default Mode Of Payment";
			Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button53.UseVisualStyleBackColor = false;
			// 
			// Button52
			// 
			Button52.BackColor = System.Drawing.Color.Teal;
			Button52.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button52.FlatAppearance.BorderSize = 0;
			Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button52.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button52.ForeColor = System.Drawing.Color.White;
			Button52.Location = new System.Drawing.Point(24, 64);
			Button52.Name = "Button52";
			Button52.Size = new System.Drawing.Size(174, 21);
			Button52.TabIndex = 373;
			Button52.Text = "Default Employee";
			Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button52.UseVisualStyleBackColor = false;
			// 
			// Button46
			// 
			Button46.BackColor = System.Drawing.Color.Teal;
			Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button46.FlatAppearance.BorderSize = 0;
			Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button46.ForeColor = System.Drawing.Color.White;
			Button46.Location = new System.Drawing.Point(24, 37);
			Button46.Name = "Button46";
			Button46.Size = new System.Drawing.Size(174, 21);
			Button46.TabIndex = 372;
			Button46.Text = "Default Price List";
			Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button46.UseVisualStyleBackColor = false;
			// 
			// Panel4
			// 
			Panel4.Controls.Add(PriceListSelectionLabel);
			Panel4.Controls.Add(PriceListSelectionTextBox);
			Panel4.Controls.Add(DefaultSearchFocusLabel);
			Panel4.Controls.Add(DefaultSearchFocusTextBox);
			Panel4.Controls.Add(Label4);
			Panel4.Controls.Add(DefTAXCatShortNoTextBox);
			Panel4.Controls.Add(DefaultStkLocationTextBox);
			Panel4.Controls.Add(TaxCalcModeTextBox);
			Panel4.Controls.Add(DefaultItemSearchModeTextBox);
			Panel4.Controls.Add(DefMOPTextBox);
			Panel4.Controls.Add(Button81);
			Panel4.Controls.Add(Button44);
			Panel4.Controls.Add(DefEmployeeTextBox);
			Panel4.Controls.Add(Button75);
			Panel4.Controls.Add(DefPriceListTextBox);
			Panel4.Controls.Add(Button65);
			Panel4.Controls.Add(Button53);
			Panel4.Controls.Add(Button52);
			Panel4.Controls.Add(Button46);
			Panel4.Location = new System.Drawing.Point(454, 202);
			Panel4.Name = "Panel4";
			Panel4.Size = new System.Drawing.Size(108, 21);
			Panel4.TabIndex = 383;
			// 
			// PriceListSelectionTextBox
			// 
			PriceListSelectionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "PriceListSelection", true));
			PriceListSelectionTextBox.Location = new System.Drawing.Point(197, 253);
			PriceListSelectionTextBox.Name = "PriceListSelectionTextBox";
			PriceListSelectionTextBox.Size = new System.Drawing.Size(100, 20);
			PriceListSelectionTextBox.TabIndex = 436;
			// 
			// DefaultSearchFocusTextBox
			// 
			DefaultSearchFocusTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultSearchFocus", true));
			DefaultSearchFocusTextBox.Location = new System.Drawing.Point(198, 227);
			DefaultSearchFocusTextBox.Name = "DefaultSearchFocusTextBox";
			DefaultSearchFocusTextBox.Size = new System.Drawing.Size(100, 20);
			DefaultSearchFocusTextBox.TabIndex = 435;
			// 
			// Label4
			// 
			Label4.AutoSize = true;
			Label4.Location = new System.Drawing.Point(3, 4);
			Label4.Name = "Label4";
			Label4.Size = new System.Drawing.Size(46, 13);
			Label4.TabIndex = 383;
			Label4.Text = "Defaults";
			// 
			// DefTAXCatShortNoTextBox
			// 
			DefTAXCatShortNoTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefTAXCatShortNo", true));
			DefTAXCatShortNoTextBox.Location = new System.Drawing.Point(198, 201);
			DefTAXCatShortNoTextBox.Name = "DefTAXCatShortNoTextBox";
			DefTAXCatShortNoTextBox.Size = new System.Drawing.Size(100, 20);
			DefTAXCatShortNoTextBox.TabIndex = 431;
			// 
			// DefaultStkLocationTextBox
			// 
			DefaultStkLocationTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultStkLocation", true));
			DefaultStkLocationTextBox.Location = new System.Drawing.Point(198, 146);
			DefaultStkLocationTextBox.Name = "DefaultStkLocationTextBox";
			DefaultStkLocationTextBox.Size = new System.Drawing.Size(100, 20);
			DefaultStkLocationTextBox.TabIndex = 431;
			// 
			// TaxCalcModeTextBox
			// 
			TaxCalcModeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "TaxCalcMode", true));
			TaxCalcModeTextBox.Location = new System.Drawing.Point(198, 119);
			TaxCalcModeTextBox.Name = "TaxCalcModeTextBox";
			TaxCalcModeTextBox.Size = new System.Drawing.Size(100, 20);
			TaxCalcModeTextBox.TabIndex = 431;
			// 
			// DefaultItemSearchModeTextBox
			// 
			DefaultItemSearchModeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultItemSearchMode", true));
			DefaultItemSearchModeTextBox.Location = new System.Drawing.Point(198, 174);
			DefaultItemSearchModeTextBox.Name = "DefaultItemSearchModeTextBox";
			DefaultItemSearchModeTextBox.Size = new System.Drawing.Size(100, 20);
			DefaultItemSearchModeTextBox.TabIndex = 434;
			// 
			// DefMOPTextBox
			// 
			DefMOPTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefMOP", true));
			DefMOPTextBox.Location = new System.Drawing.Point(197, 92);
			DefMOPTextBox.Name = "DefMOPTextBox";
			DefMOPTextBox.Size = new System.Drawing.Size(100, 20);
			DefMOPTextBox.TabIndex = 433;
			// 
			// DefEmployeeTextBox
			// 
			DefEmployeeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefEmployee", true));
			DefEmployeeTextBox.Location = new System.Drawing.Point(198, 65);
			DefEmployeeTextBox.Name = "DefEmployeeTextBox";
			DefEmployeeTextBox.Size = new System.Drawing.Size(100, 20);
			DefEmployeeTextBox.TabIndex = 432;
			// 
			// DefPriceListTextBox
			// 
			DefPriceListTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefPriceList", true));
			DefPriceListTextBox.Location = new System.Drawing.Point(198, 38);
			DefPriceListTextBox.Name = "DefPriceListTextBox";
			DefPriceListTextBox.Size = new System.Drawing.Size(100, 20);
			DefPriceListTextBox.TabIndex = 431;
			// 
			// Button54
			// 
			Button54.BackColor = System.Drawing.Color.Teal;
			Button54.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button54.FlatAppearance.BorderSize = 0;
			Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button54.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button54.ForeColor = System.Drawing.Color.White;
			Button54.Location = new System.Drawing.Point(35, 218);
			Button54.Name = "Button54";
			Button54.Size = new System.Drawing.Size(128, 20);
			Button54.TabIndex = 399;
			Button54.Text = "MRP";
			Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button54.UseVisualStyleBackColor = false;
			// 
			// Button55
			// 
			Button55.BackColor = System.Drawing.Color.Teal;
			Button55.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button55.FlatAppearance.BorderSize = 0;
			Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button55.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button55.ForeColor = System.Drawing.Color.White;
			Button55.Location = new System.Drawing.Point(35, 191);
			Button55.Name = "Button55";
			Button55.Size = new System.Drawing.Size(128, 20);
			Button55.TabIndex = 398;
			Button55.Text = "WholeSale Price";
			Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button55.UseVisualStyleBackColor = false;
			// 
			// Button56
			// 
			Button56.BackColor = System.Drawing.Color.Teal;
			Button56.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button56.FlatAppearance.BorderSize = 0;
			Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button56.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button56.ForeColor = System.Drawing.Color.White;
			Button56.Location = new System.Drawing.Point(35, 165);
			Button56.Name = "Button56";
			Button56.Size = new System.Drawing.Size(128, 20);
			Button56.TabIndex = 397;
			Button56.Text = "Retail Price";
			Button56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button56.UseVisualStyleBackColor = false;
			// 
			// Button57
			// 
			Button57.BackColor = System.Drawing.Color.Teal;
			Button57.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button57.FlatAppearance.BorderSize = 0;
			Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button57.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button57.ForeColor = System.Drawing.Color.White;
			Button57.Location = new System.Drawing.Point(35, 139);
			Button57.Name = "Button57";
			Button57.Size = new System.Drawing.Size(128, 20);
			Button57.TabIndex = 396;
			Button57.Text = "Cost Price";
			Button57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button57.UseVisualStyleBackColor = false;
			// 
			// Button58
			// 
			Button58.BackColor = System.Drawing.Color.Teal;
			Button58.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button58.FlatAppearance.BorderSize = 0;
			Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button58.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button58.ForeColor = System.Drawing.Color.White;
			Button58.Location = new System.Drawing.Point(35, 112);
			Button58.Name = "Button58";
			Button58.Size = new System.Drawing.Size(128, 20);
			Button58.TabIndex = 395;
			Button58.Text = "Barcode";
			Button58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button58.UseVisualStyleBackColor = false;
			// 
			// Button59
			// 
			Button59.BackColor = System.Drawing.Color.Teal;
			Button59.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button59.FlatAppearance.BorderSize = 0;
			Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button59.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button59.ForeColor = System.Drawing.Color.White;
			Button59.Location = new System.Drawing.Point(35, 84);
			Button59.Name = "Button59";
			Button59.Size = new System.Drawing.Size(128, 20);
			Button59.TabIndex = 394;
			Button59.Text = "Item Code";
			Button59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button59.UseVisualStyleBackColor = false;
			// 
			// Button60
			// 
			Button60.BackColor = System.Drawing.Color.Teal;
			Button60.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button60.FlatAppearance.BorderSize = 0;
			Button60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button60.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button60.ForeColor = System.Drawing.Color.White;
			Button60.Location = new System.Drawing.Point(35, 58);
			Button60.Name = "Button60";
			Button60.Size = new System.Drawing.Size(128, 20);
			Button60.TabIndex = 393;
			Button60.Text = "Item Oth Language";
			Button60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button60.UseVisualStyleBackColor = false;
			// 
			// Button61
			// 
			Button61.BackColor = System.Drawing.Color.Teal;
			Button61.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button61.FlatAppearance.BorderSize = 0;
			Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button61.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button61.ForeColor = System.Drawing.Color.White;
			Button61.Location = new System.Drawing.Point(35, 31);
			Button61.Name = "Button61";
			Button61.Size = new System.Drawing.Size(128, 20);
			Button61.TabIndex = 392;
			Button61.Text = "Item Name";
			Button61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button61.UseVisualStyleBackColor = false;
			// 
			// WSearchMRPTextBox
			// 
			WSearchMRPTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchMRP", true));
			WSearchMRPTextBox.Location = new System.Drawing.Point(163, 218);
			WSearchMRPTextBox.Name = "WSearchMRPTextBox";
			WSearchMRPTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchMRPTextBox.TabIndex = 391;
			// 
			// WSearchWholeSaleTextBox
			// 
			WSearchWholeSaleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchWholeSale", true));
			WSearchWholeSaleTextBox.Location = new System.Drawing.Point(163, 191);
			WSearchWholeSaleTextBox.Name = "WSearchWholeSaleTextBox";
			WSearchWholeSaleTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchWholeSaleTextBox.TabIndex = 390;
			// 
			// WSearchRetailTextBox
			// 
			WSearchRetailTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchRetail", true));
			WSearchRetailTextBox.Location = new System.Drawing.Point(163, 165);
			WSearchRetailTextBox.Name = "WSearchRetailTextBox";
			WSearchRetailTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchRetailTextBox.TabIndex = 389;
			// 
			// WSearchCostTextBox
			// 
			WSearchCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchCost", true));
			WSearchCostTextBox.Location = new System.Drawing.Point(163, 139);
			WSearchCostTextBox.Name = "WSearchCostTextBox";
			WSearchCostTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchCostTextBox.TabIndex = 388;
			// 
			// WSearchBarcodeTextBox
			// 
			WSearchBarcodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchBarcode", true));
			WSearchBarcodeTextBox.Location = new System.Drawing.Point(163, 112);
			WSearchBarcodeTextBox.Name = "WSearchBarcodeTextBox";
			WSearchBarcodeTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchBarcodeTextBox.TabIndex = 387;
			// 
			// WSearchItemCodeTextBox
			// 
			WSearchItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchItemCode", true));
			WSearchItemCodeTextBox.Location = new System.Drawing.Point(163, 84);
			WSearchItemCodeTextBox.Name = "WSearchItemCodeTextBox";
			WSearchItemCodeTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchItemCodeTextBox.TabIndex = 386;
			// 
			// WSearchDefLangTextBox
			// 
			WSearchDefLangTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchDefLang", true));
			WSearchDefLangTextBox.Location = new System.Drawing.Point(163, 58);
			WSearchDefLangTextBox.Name = "WSearchDefLangTextBox";
			WSearchDefLangTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchDefLangTextBox.TabIndex = 385;
			// 
			// WSearchItemNameTextBox
			// 
			WSearchItemNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchItemName", true));
			WSearchItemNameTextBox.Location = new System.Drawing.Point(163, 31);
			WSearchItemNameTextBox.Name = "WSearchItemNameTextBox";
			WSearchItemNameTextBox.Size = new System.Drawing.Size(100, 20);
			WSearchItemNameTextBox.TabIndex = 384;
			// 
			// Panel5
			// 
			Panel5.Controls.Add(Label5);
			Panel5.Controls.Add(Button54);
			Panel5.Controls.Add(Button55);
			Panel5.Controls.Add(Button56);
			Panel5.Controls.Add(Button57);
			Panel5.Controls.Add(Button58);
			Panel5.Controls.Add(Button59);
			Panel5.Controls.Add(Button60);
			Panel5.Controls.Add(Button61);
			Panel5.Controls.Add(WSearchMRPTextBox);
			Panel5.Controls.Add(WSearchWholeSaleTextBox);
			Panel5.Controls.Add(WSearchRetailTextBox);
			Panel5.Controls.Add(WSearchCostTextBox);
			Panel5.Controls.Add(WSearchBarcodeTextBox);
			Panel5.Controls.Add(WSearchItemCodeTextBox);
			Panel5.Controls.Add(WSearchDefLangTextBox);
			Panel5.Controls.Add(WSearchItemNameTextBox);
			Panel5.Location = new System.Drawing.Point(872, 450);
			Panel5.Name = "Panel5";
			Panel5.Size = new System.Drawing.Size(90, 25);
			Panel5.TabIndex = 400;
			// 
			// Label5
			// 
			Label5.AutoSize = true;
			Label5.Location = new System.Drawing.Point(3, 4);
			Label5.Name = "Label5";
			Label5.Size = new System.Drawing.Size(77, 13);
			Label5.TabIndex = 400;
			Label5.Text = "Search Menue";
			// 
			// Button84
			// 
			Button84.BackColor = System.Drawing.Color.Teal;
			Button84.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button84.FlatAppearance.BorderSize = 0;
			Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			Button84.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button84.ForeColor = System.Drawing.Color.White;
			Button84.Location = new System.Drawing.Point(27, 72);
			Button84.Name = "Button84";
			Button84.Size = new System.Drawing.Size(128, 21);
			Button84.TabIndex = 410;
			Button84.Text = "Restrict Re Print";
			Button84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button84.UseVisualStyleBackColor = false;
			// 
			// Panel6
			// 
			Panel6.Controls.Add(Label6);
			Panel6.Controls.Add(RestrictRePrintTextBox);
			Panel6.Controls.Add(Button84);
			Panel6.Location = new System.Drawing.Point(872, 416);
			Panel6.Name = "Panel6";
			Panel6.Size = new System.Drawing.Size(100, 29);
			Panel6.TabIndex = 421;
			// 
			// Label6
			// 
			Label6.AutoSize = true;
			Label6.Location = new System.Drawing.Point(9, 3);
			Label6.Name = "Label6";
			Label6.Size = new System.Drawing.Size(46, 13);
			Label6.TabIndex = 421;
			Label6.Text = "Journals";
			// 
			// RestrictRePrintTextBox
			// 
			RestrictRePrintTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "RestrictRePrint", true));
			RestrictRePrintTextBox.Location = new System.Drawing.Point(148, 72);
			RestrictRePrintTextBox.Name = "RestrictRePrintTextBox";
			RestrictRePrintTextBox.Size = new System.Drawing.Size(100, 20);
			RestrictRePrintTextBox.TabIndex = 431;
			// 
			// BranchHeadTblBindingSource
			// 
			BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
			BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// BranchHeadTblTableAdapter
			// 
			BranchHeadTblTableAdapter.ClearBeforeFill = true;
			// 
			// BranchHeadTblDataGridView
			// 
			BranchHeadTblDataGridView.AllowUserToAddRows = false;
			BranchHeadTblDataGridView.AllowUserToDeleteRows = false;
			BranchHeadTblDataGridView.AutoGenerateColumns = false;
			BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			BranchHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn89 });
			BranchHeadTblDataGridView.DataSource = BranchHeadTblBindingSource;
			BranchHeadTblDataGridView.Location = new System.Drawing.Point(1012, 102);
			BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView";
			BranchHeadTblDataGridView.ReadOnly = true;
			BranchHeadTblDataGridView.Size = new System.Drawing.Size(180, 121);
			BranchHeadTblDataGridView.TabIndex = 425;
			// 
			// DataGridViewTextBoxColumn89
			// 
			DataGridViewTextBoxColumn89.DataPropertyName = "BranchName";
			DataGridViewTextBoxColumn89.HeaderText = "BranchName";
			DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
			DataGridViewTextBoxColumn89.ReadOnly = true;
			// 
			// Voucher22
			// 
			Voucher22.Location = new System.Drawing.Point(1013, 267);
			Voucher22.Name = "Voucher22";
			Voucher22.Size = new System.Drawing.Size(179, 20);
			Voucher22.TabIndex = 428;
			// 
			// VCtype22
			// 
			VCtype22.Location = new System.Drawing.Point(1013, 314);
			VCtype22.Name = "VCtype22";
			VCtype22.Size = new System.Drawing.Size(179, 20);
			VCtype22.TabIndex = 429;
			// 
			// VCorJO
			// 
			VCorJO.Location = new System.Drawing.Point(1013, 349);
			VCorJO.Name = "VCorJO";
			VCorJO.Size = new System.Drawing.Size(179, 20);
			VCorJO.TabIndex = 430;
			// 
			// branchtxt
			// 
			branchtxt.Location = new System.Drawing.Point(579, 78);
			branchtxt.Name = "branchtxt";
			branchtxt.Size = new System.Drawing.Size(179, 20);
			branchtxt.TabIndex = 432;
			// 
			// VoucherSettingTBLDataGridView
			// 
			VoucherSettingTBLDataGridView.AllowUserToAddRows = false;
			VoucherSettingTBLDataGridView.AllowUserToDeleteRows = false;
			VoucherSettingTBLDataGridView.AutoGenerateColumns = false;
			VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			VoucherSettingTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3 });
			VoucherSettingTBLDataGridView.DataSource = VoucherSettingTBLBindingSource;
			VoucherSettingTBLDataGridView.Location = new System.Drawing.Point(579, 100);
			VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView";
			VoucherSettingTBLDataGridView.ReadOnly = true;
			VoucherSettingTBLDataGridView.Size = new System.Drawing.Size(378, 63);
			VoucherSettingTBLDataGridView.TabIndex = 432;
			// 
			// DataGridViewTextBoxColumn4
			// 
			DataGridViewTextBoxColumn4.DataPropertyName = "VoucherBranch";
			DataGridViewTextBoxColumn4.HeaderText = "VoucherBranch";
			DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
			DataGridViewTextBoxColumn4.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn2
			// 
			DataGridViewTextBoxColumn2.DataPropertyName = "VoucherType";
			DataGridViewTextBoxColumn2.HeaderText = "VoucherType";
			DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
			DataGridViewTextBoxColumn2.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn3
			// 
			DataGridViewTextBoxColumn3.DataPropertyName = "VoucherName";
			DataGridViewTextBoxColumn3.HeaderText = "VoucherName";
			DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
			DataGridViewTextBoxColumn3.ReadOnly = true;
			// 
			// ActionTypeTXT
			// 
			ActionTypeTXT.Location = new System.Drawing.Point(105, 317);
			ActionTypeTXT.Name = "ActionTypeTXT";
			ActionTypeTXT.Size = new System.Drawing.Size(179, 20);
			ActionTypeTXT.TabIndex = 435;
			// 
			// BranchBTN
			// 
			BranchBTN.BackColor = System.Drawing.Color.Teal;
			BranchBTN.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			BranchBTN.FlatAppearance.BorderSize = 0;
			BranchBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			BranchBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			BranchBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			BranchBTN.ForeColor = System.Drawing.Color.White;
			BranchBTN.Location = new System.Drawing.Point(34, 33);
			BranchBTN.Name = "BranchBTN";
			BranchBTN.Size = new System.Drawing.Size(205, 38);
			BranchBTN.TabIndex = 454;
			BranchBTN.Text = "Re-Open";
			BranchBTN.UseVisualStyleBackColor = false;
			BranchBTN.Visible = false;
			// 
			// MoveLbl
			// 
			MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray;
			MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
			MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			MoveLbl.ForeColor = System.Drawing.Color.White;
			MoveLbl.Location = new System.Drawing.Point(0, 0);
			MoveLbl.Name = "MoveLbl";
			MoveLbl.Size = new System.Drawing.Size(274, 10);
			MoveLbl.TabIndex = 453;
			MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// VoucherBTN
			// 
			VoucherBTN.BackColor = System.Drawing.Color.DarkSlateGray;
			VoucherBTN.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			VoucherBTN.FlatAppearance.BorderSize = 0;
			VoucherBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			VoucherBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			VoucherBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			VoucherBTN.ForeColor = System.Drawing.Color.White;
			VoucherBTN.Location = new System.Drawing.Point(34, 33);
			VoucherBTN.Name = "VoucherBTN";
			VoucherBTN.Size = new System.Drawing.Size(205, 38);
			VoucherBTN.TabIndex = 456;
			VoucherBTN.Text = "Close";
			VoucherBTN.UseVisualStyleBackColor = false;
			VoucherBTN.Visible = false;
			// 
			// VoucherDefault
			// 
			AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			BackColor = System.Drawing.Color.CadetBlue;
			ClientSize = new System.Drawing.Size(274, 94);
			Controls.Add(Panel3);
			Controls.Add(Panel4);
			Controls.Add(VoucherBTN);
			Controls.Add(BranchBTN);
			Controls.Add(MoveLbl);
			Controls.Add(ActionTypeTXT);
			Controls.Add(Label9);
			Controls.Add(VoucherSettingTBLDataGridView);
			Controls.Add(branchtxt);
			Controls.Add(Label8);
			Controls.Add(Panel1);
			Controls.Add(VCorJO);
			Controls.Add(VCtype22);
			Controls.Add(Voucher22);
			Controls.Add(Panel6);
			Controls.Add(Label7);
			Controls.Add(BranchHeadTblDataGridView);
			Controls.Add(VoucherNameLabel);
			Controls.Add(VoucherTypeLabel);
			Controls.Add(Panel5);
			Controls.Add(Panel2);
			Controls.Add(VoucherSettingTBLBindingNavigator);
			FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
			Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
			Name = "VoucherDefault";
			StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			Text = "VoucherDefault";
			((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
			((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingNavigator).EndInit();
			VoucherSettingTBLBindingNavigator.ResumeLayout(false);
			VoucherSettingTBLBindingNavigator.PerformLayout();
			Panel1.ResumeLayout(false);
			Panel1.PerformLayout();
			Panel2.ResumeLayout(false);
			Panel2.PerformLayout();
			Panel3.ResumeLayout(false);
			Panel3.PerformLayout();
			Panel4.ResumeLayout(false);
			Panel4.PerformLayout();
			Panel5.ResumeLayout(false);
			Panel5.PerformLayout();
			Panel6.ResumeLayout(false);
			Panel6.PerformLayout();
			((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)BranchHeadTblDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)VoucherSettingTBLDataGridView).EndInit();
			ResumeLayout(false);
			PerformLayout();
		}

		/// <summary>
		/// Typed DataSet whose schema is serialized with it (IncludeSchema); both BindingSources
		/// use it as their DataSource.
		/// </summary>
		internal DordaFen.DordaFenDBDataSet DordaFenDBDataSet;
		/// <summary>
		/// Kept hidden (Visible = false), but still wired to VoucherSettingTBLBindingSource, so its
		/// move, add and delete items act on that source if shown.
		/// </summary>
		internal System.Windows.Forms.BindingNavigator VoucherSettingTBLBindingNavigator;
		internal System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem;
		internal System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem;
		internal System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem;
		internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem;
		internal System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem;
		internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator;
		internal System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem;
		internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1;
		internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem;
		internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem;
		internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2;
		/// <summary>
		/// Its Click handler is not attached in this method.
		/// </summary>
		internal System.Windows.Forms.ToolStripButton VoucherSettingTBLBindingNavigatorSaveItem;
		/// <summary>
		/// Shared currency manager for the VoucherSettingTBL member: every bound text box and
		/// VoucherSettingTBLDataGridView follow its Position, so changing the current row in one
		/// updates all.
		/// </summary>
		internal System.Windows.Forms.BindingSource VoucherSettingTBLBindingSource;
		/// <summary>
		/// ClearBeforeFill is true, so each Fill empties the table before loading it and does not
		/// merge or duplicate rows.
		/// </summary>
		internal DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter;
		/// <summary>
		/// Only VoucherSettingTBLTableAdapter is assigned; every other adapter slot is null, so an
		/// UpdateAll through this manager writes back only that table, in insert-update-delete
		/// order and without a backup copy of the DataSet.
		/// </summary>
		internal DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager;
		/// <summary>
		/// Flat teal caption buttons, with no Click handlers wired here; their down and hover
		/// colours equal the back colour, so they show no press feedback.
		/// </summary>
		internal System.Windows.Forms.Button Button73;
		internal System.Windows.Forms.Button Button72;
		internal System.Windows.Forms.Button Button71;
		internal System.Windows.Forms.Button Button70;
		internal System.Windows.Forms.Button Button69;
		internal System.Windows.Forms.Button Button68;
		internal System.Windows.Forms.Button Button67;
		internal System.Windows.Forms.Button Button66;
		/// <summary>
		/// Bound to the WCustomize3 column; the text boxes in this group sit in Panel1 beside their
		/// caption buttons at the same Y position.
		/// </summary>
		internal System.Windows.Forms.TextBox WCustomize3TextBox;
		internal System.Windows.Forms.TextBox WCustomize2TextBox;
		internal System.Windows.Forms.TextBox WCustomize1TextBox;
		internal System.Windows.Forms.TextBox WCountryOfOriginTextBox;
		internal System.Windows.Forms.TextBox WWarrantyTextBox;
		internal System.Windows.Forms.TextBox WPartyItemReferenceTextBox;
		internal System.Windows.Forms.TextBox WImportingReferenceTextBox;
		internal System.Windows.Forms.TextBox WItemDescriptionTextBox;
		internal System.Windows.Forms.Button Button33;
		internal System.Windows.Forms.Button Button34;
		internal System.Windows.Forms.Button Button30;
		internal System.Windows.Forms.Button Button31;
		internal System.Windows.Forms.Button Button32;
		internal System.Windows.Forms.Button Button29;
		internal System.Windows.Forms.Button Button23;
		internal System.Windows.Forms.Button Button24;
		internal System.Windows.Forms.Button Button25;
		internal System.Windows.Forms.Button Button26;
		internal System.Windows.Forms.Button Button27;
		internal System.Windows.Forms.Button Button28;
		internal System.Windows.Forms.Button Button17;
		internal System.Windows.Forms.Button Button18;
		internal System.Windows.Forms.Button Button19;
		internal System.Windows.Forms.Button Button20;
		internal System.Windows.Forms.Button Button21;
		internal System.Windows.Forms.Button Button22;
		internal System.Windows.Forms.Button Button13;
		internal System.Windows.Forms.Button Button14;
		internal System.Windows.Forms.Button Button15;
		internal System.Windows.Forms.Button Button16;
		internal System.Windows.Forms.Button Button7;
		internal System.Windows.Forms.Button Button8;
		internal System.Windows.Forms.Button Button9;
		internal System.Windows.Forms.Button Button10;
		internal System.Windows.Forms.Button Button11;
		internal System.Windows.Forms.Button Button12;
		internal System.Windows.Forms.Button Button4;
		internal System.Windows.Forms.Button Button5;
		internal System.Windows.Forms.Button Button6;
		internal System.Windows.Forms.Button Button3;
		internal System.Windows.Forms.Button Button2;
		internal System.Windows.Forms.Button Button1;
		internal System.Windows.Forms.TextBox WModeTextBox;
		internal System.Windows.Forms.TextBox WUnitTextBox;
		internal System.Windows.Forms.TextBox WCategoryTextBox;
		internal System.Windows.Forms.TextBox WManufacurerTextBox;
		internal System.Windows.Forms.TextBox WRackTextBox;
		internal System.Windows.Forms.TextBox WBatchCodeTextBox;
		internal System.Windows.Forms.TextBox WExpDateTextBox;
		internal System.Windows.Forms.TextBox WTaxClassTextBox;
		internal System.Windows.Forms.TextBox WTaxPerTextBox;
		internal System.Windows.Forms.TextBox WQtyTextBox;
		internal System.Windows.Forms.TextBox WRateTextBox;
		internal System.Windows.Forms.TextBox WDiscPerPerQtyTextBox;
		internal System.Windows.Forms.TextBox WDiscAmtPerQtyTextBox;
		internal System.Windows.Forms.TextBox WTaxablePerQtyTextBox;
		internal System.Windows.Forms.TextBox WTaxPerQtyTextBox;
		internal System.Windows.Forms.TextBox WWithTaxPerQtyTextBox;
		internal System.Windows.Forms.TextBox WSGSTPerTextBox;
		internal System.Windows.Forms.TextBox WSGSTAmtTextBox;
		internal System.Windows.Forms.TextBox WCGSTPerTextBox;
		internal System.Windows.Forms.TextBox WCGSTAmtTextBox;
		internal System.Windows.Forms.TextBox WIGSTPerTextBox;
		internal System.Windows.Forms.TextBox WIGSTAmtTextBox;
		internal System.Windows.Forms.TextBox WCESSPerTextBox;
		internal System.Windows.Forms.TextBox WCESSAmtTextBox;
		internal System.Windows.Forms.TextBox WGrandTotalTextBox;
		internal System.Windows.Forms.TextBox WDiscTotalTextBox;
		internal System.Windows.Forms.TextBox WTaxableTotalTextBox;
		internal System.Windows.Forms.TextBox WTaxTotalTextBox;
		internal System.Windows.Forms.TextBox WNetAmtTextBox;
		/// <summary>
		/// Sized 91x17 at (881, 314), while its children reach past x=600 and y=360, so the panel
		/// clips all but its top-left corner unless it is resized.
		/// </summary>
		internal System.Windows.Forms.Panel Panel1;
		internal System.Windows.Forms.TextBox WBarCodeTextBox;
		internal System.Windows.Forms.TextBox WItemCodeTextBox;
		internal System.Windows.Forms.TextBox WDefLangTextBox;
		internal System.Windows.Forms.TextBox WItemTextBox;
		internal System.Windows.Forms.TextBox WSnoTextBox;
		internal System.Windows.Forms.Label Label1;
		internal System.Windows.Forms.Button Button76;
		internal System.Windows.Forms.Button Button42;
		internal System.Windows.Forms.Button Button43;
		internal System.Windows.Forms.Button Button39;
		internal System.Windows.Forms.Button Button40;
		internal System.Windows.Forms.Button Button37;
		internal System.Windows.Forms.Button Button38;
		internal System.Windows.Forms.Button Button36;
		internal System.Windows.Forms.Button Button35;
		/// <summary>
		/// Holds the toggles captioned "Bill Discount" through "Minimum And Maximum Rate" plus the
		/// hold and item-wise print settings, clipped to 163x20.
		/// </summary>
		internal System.Windows.Forms.Panel Panel2;
		internal System.Windows.Forms.TextBox HoldTransactionTextBox;
		internal System.Windows.Forms.TextBox ItemDiscountPerTextBox;
		internal System.Windows.Forms.TextBox ItemwisePrintSelectionTextBox;
		internal System.Windows.Forms.TextBox MinMaxPriceVouchersTextBox;
		internal System.Windows.Forms.TextBox BillDiscountTextBox;
		internal System.Windows.Forms.Label Label2;
		internal System.Windows.Forms.TextBox NegativeStockProcessTextBox;
		internal System.Windows.Forms.TextBox EditRateTextBox;
		internal System.Windows.Forms.TextBox CostingTextBox;
		internal System.Windows.Forms.TextBox ChaingeVCDateAndTimeTextBox;
		internal System.Windows.Forms.TextBox ZeroValueVoucherProcessTextBox;
		internal System.Windows.Forms.TextBox ItemDiscountAmtTextBox;
		/// <summary>
		/// Bound to "LastVcNoB"; its caption button reads "StartVC Number", and it sits in the row
		/// between PrefixTextBox (after "Before") and SuffixTextBox (after "After").
		/// </summary>
		internal System.Windows.Forms.TextBox LastVcNoBTextBox;
		internal System.Windows.Forms.Button Button74;
		internal System.Windows.Forms.Button Button64;
		/// <summary>
		/// Multiline box bound to "TandC"; at 428x72 it is the only multi-row editor on the form.
		/// </summary>
		internal System.Windows.Forms.TextBox TandCTextBox;
		internal System.Windows.Forms.Button Button41;
		internal System.Windows.Forms.Button Button47;
		internal System.Windows.Forms.Button Button48;
		internal System.Windows.Forms.Button Button49;
		internal System.Windows.Forms.Button Button50;
		internal System.Windows.Forms.Button Button51;
		internal System.Windows.Forms.TextBox VoucherHeadTextBox;
		internal System.Windows.Forms.TextBox VCToHeadTextBox;
		internal System.Windows.Forms.TextBox VCNoHeadTextBox;
		internal System.Windows.Forms.TextBox PrefixTextBox;
		internal System.Windows.Forms.TextBox SuffixTextBox;
		/// <summary>
		/// Print settings panel, clipped to 112x33 at (872, 351).
		/// </summary>
		internal System.Windows.Forms.Panel Panel3;
		internal System.Windows.Forms.TextBox PrintModeTextBox;
		internal System.Windows.Forms.Label Label3;
		internal System.Windows.Forms.Button Button81;
		internal System.Windows.Forms.Button Button44;
		internal System.Windows.Forms.Button Button75;
		internal System.Windows.Forms.Button Button65;
		internal System.Windows.Forms.Button Button53;
		internal System.Windows.Forms.Button Button52;
		internal System.Windows.Forms.Button Button46;
		/// <summary>
		/// Defaults panel at (454, 202), clipped to 108x21; several of its text boxes share
		/// TabIndex 431, so their tab order falls back to the order they were added.
		/// </summary>
		internal System.Windows.Forms.Panel Panel4;
		internal System.Windows.Forms.TextBox PriceListSelectionTextBox;
		internal System.Windows.Forms.TextBox DefaultSearchFocusTextBox;
		internal System.Windows.Forms.Label Label4;
		internal System.Windows.Forms.TextBox DefTAXCatShortNoTextBox;
		internal System.Windows.Forms.TextBox DefaultStkLocationTextBox;
		internal System.Windows.Forms.TextBox TaxCalcModeTextBox;
		internal System.Windows.Forms.TextBox DefaultItemSearchModeTextBox;
		internal System.Windows.Forms.TextBox DefMOPTextBox;
		internal System.Windows.Forms.TextBox DefEmployeeTextBox;
		internal System.Windows.Forms.TextBox DefPriceListTextBox;
		internal System.Windows.Forms.Button Button54;
		internal System.Windows.Forms.Button Button55;
		internal System.Windows.Forms.Button Button56;
		internal System.Windows.Forms.Button Button57;
		internal System.Windows.Forms.Button Button58;
		internal System.Windows.Forms.Button Button59;
		internal System.Windows.Forms.Button Button60;
		internal System.Windows.Forms.Button Button61;
		/// <summary>
		/// This text box and the other WSearch boxes are bound to the WSearch columns and grouped
		/// under the "Search Menue" label in Panel5.
		/// </summary>
		internal System.Windows.Forms.TextBox WSearchMRPTextBox;
		internal System.Windows.Forms.TextBox WSearchWholeSaleTextBox;
		internal System.Windows.Forms.TextBox WSearchRetailTextBox;
		internal System.Windows.Forms.TextBox WSearchCostTextBox;
		internal System.Windows.Forms.TextBox WSearchBarcodeTextBox;
		internal System.Windows.Forms.TextBox WSearchItemCodeTextBox;
		internal System.Windows.Forms.TextBox WSearchDefLangTextBox;
		internal System.Windows.Forms.TextBox WSearchItemNameTextBox;
		internal System.Windows.Forms.Panel Panel5;
		internal System.Windows.Forms.Label Label5;
		internal System.Windows.Forms.Button Button84;
		/// <summary>
		/// Holds only RestrictRePrintTextBox and its caption under the "Journals" label.
		/// </summary>
		internal System.Windows.Forms.Panel Panel6;
		internal System.Windows.Forms.Label Label6;
		internal System.Windows.Forms.TextBox RestrictRePrintTextBox;
		/// <summary>
		/// Second view over the same DataSet, on member BranchHeadTbl; it has its own position,
		/// independent of VoucherSettingTBLBindingSource.
		/// </summary>
		internal System.Windows.Forms.BindingSource BranchHeadTblBindingSource;
		/// <summary>
		/// Not registered with TableAdapterManager, so branch rows are only read through this
		/// adapter, never saved by UpdateAll.
		/// </summary>
		internal DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter;
		/// <summary>
		/// Read-only, no user add or delete, with the one column set by hand because
		/// AutoGenerateColumns is false.
		/// </summary>
		internal System.Windows.Forms.DataGridView BranchHeadTblDataGridView;
		internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89;
		/// <summary>
		/// Voucher22, VCtype22, VCorJO and branchtxt have no data binding in this method and are
		/// placed outside the visible client area.
		/// </summary>
		internal System.Windows.Forms.TextBox Voucher22;
		internal System.Windows.Forms.TextBox VCtype22;
		internal System.Windows.Forms.TextBox VCorJO;
		internal System.Windows.Forms.TextBox branchtxt;
		/// <summary>
		/// Read-only grid of VoucherBranch, VoucherType and VoucherName; because it shares
		/// VoucherSettingTBLBindingSource, selecting a row here is what moves the bound text boxes
		/// to that row.
		/// </summary>
		internal System.Windows.Forms.DataGridView VoucherSettingTBLDataGridView;
		internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4;
		internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2;
		internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3;
		/// <summary>
		/// Unbound text box placed beside Label9, which reads "ActionType".
		/// </summary>
		internal System.Windows.Forms.TextBox ActionTypeTXT;
		/// <summary>
		/// Captioned "Re-Open", hidden, and placed at the same point and size as VoucherBTN, so
		/// showing both puts one over the other.
		/// </summary>
		internal System.Windows.Forms.Button BranchBTN;
		/// <summary>
		/// Docked to the top as a 10-pixel dark strip with no text; the form has no border, so this
		/// strip is the only title area.
		/// </summary>
		internal System.Windows.Forms.Label MoveLbl;
		/// <summary>
		/// Captioned "Close" and hidden; no Click handler is attached in this method.
		/// </summary>
		internal System.Windows.Forms.Button VoucherBTN;
	}
}
