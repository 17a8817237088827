namespace DordaFen
{
    public partial class BarcodeFrm4
    {
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new global::System.ComponentModel.Container();
            var ItemSaleRateLabel = new global::System.Windows.Forms.Label();
            var ItemSalesVatPerLabel = new global::System.Windows.Forms.Label();
            var ItemSGSTPerLabel = new global::System.Windows.Forms.Label();
            var ItemCGSTPerLabel = new global::System.Windows.Forms.Label();
            var ItemRetailPlusTaxLabel = new global::System.Windows.Forms.Label();
            var ProductionDateLabel = new global::System.Windows.Forms.Label();
            var ExpiryDateLabel = new global::System.Windows.Forms.Label();
            var Label4 = new global::System.Windows.Forms.Label();
            var Label5 = new global::System.Windows.Forms.Label();
            var Qty = new global::System.Windows.Forms.Label();
            var resources = new global::System.ComponentModel.ComponentResourceManager(typeof(BarcodeFrm4));
            var BarcodeReportDataSource = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            var UserCompanyDataSource = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            var ItemsReportDataSource = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            var BacthCodeDataSource = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            BarcodeImageTblBindingSource = new global::System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new global::DordaFen.DordaFenDBDataSet();
            CompanyTBLBindingSource = new global::System.Windows.Forms.BindingSource(components);
            ItemHeadTblBindingSource = new global::System.Windows.Forms.BindingSource(components);
            BatchHeadBindingSource = new global::System.Windows.Forms.BindingSource(components);
            CompanyTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            TableAdapterManager = new global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            BarcodeImageTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter();
            BatchHeadTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter();
            ItemHeadTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            CompanyTBLBindingNavigator = new global::System.Windows.Forms.BindingNavigator(components);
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
            CompanyTBLBindingNavigatorSaveItem = new global::System.Windows.Forms.ToolStripButton();
            CompanyTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new global::System.Windows.Forms.DataGridViewImageColumn();
            DataGridViewTextBoxColumn7 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemHeadTblDataGridView = new global::System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn23 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn35 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn39 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn2 = new global::System.Windows.Forms.DataGridViewImageColumn();
            DataGridViewTextBoxColumn46 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn52 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn53 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn54 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn55 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn56 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn57 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn58 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn59 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn60 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn61 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn62 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn63 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn64 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn65 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn66 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn67 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn68 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn69 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn70 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemRetailPlusTax = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            BarcodeImageTblDataGridView = new global::System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn71 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn3 = new global::System.Windows.Forms.DataGridViewImageColumn();
            ItemCodeTxt = new global::System.Windows.Forms.TextBox();
            Label8 = new global::System.Windows.Forms.Label();
            Label7 = new global::System.Windows.Forms.Label();
            PrintHeightTextBox = new global::System.Windows.Forms.TextBox();
            PrintWidthTextBox = new global::System.Windows.Forms.TextBox();
            ComboBox2 = new global::System.Windows.Forms.ComboBox();
            MoreTemplate = new global::System.Windows.Forms.LinkLabel();
            Button3 = new global::System.Windows.Forms.Button();
            BatchHeadDataGridView = new global::System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn72 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn73 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn74 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn75 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn76 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn77 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn78 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn79 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn80 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn81 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn82 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn83 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn84 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn85 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            ReportViewer3 = new global::Microsoft.Reporting.WinForms.ReportViewer();
            ViewReport = new global::System.Windows.Forms.Button();
            ContextMenuStrip1 = new global::System.Windows.Forms.ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            DownloadTemplatesToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            ImportTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            Label6 = new global::System.Windows.Forms.Label();
            PageSizeTemplateComboBox = new global::System.Windows.Forms.ComboBox();
            Button4 = new global::System.Windows.Forms.Button();
            MoveLbl = new global::System.Windows.Forms.Label();
            RectangleShape2 = new global::Microsoft.VisualBasic.PowerPacks.RectangleShape();
            ShapeContainer1 = new global::Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            Panel1 = new global::System.Windows.Forms.Panel();
            Panel3 = new global::System.Windows.Forms.Panel();
            PrinerCombo = new global::System.Windows.Forms.ComboBox();
            QtyTxt = new global::System.Windows.Forms.TextBox();
            RadioButton2 = new global::System.Windows.Forms.RadioButton();
            RadioButton1 = new global::System.Windows.Forms.RadioButton();
            CheckBox1 = new global::System.Windows.Forms.CheckBox();
            Panel2 = new global::System.Windows.Forms.Panel();
            DaysTxt = new global::System.Windows.Forms.TextBox();
            genrate = new global::System.Windows.Forms.Button();
            ProductionDateDateTimePicker = new global::System.Windows.Forms.DateTimePicker();
            ExpiryDateDateTimePicker = new global::System.Windows.Forms.DateTimePicker();
            Label3 = new global::System.Windows.Forms.Label();
            Label2 = new global::System.Windows.Forms.Label();
            PrintTools = new global::System.Windows.Forms.CheckBox();
            Label1 = new global::System.Windows.Forms.Label();
            Timer1 = new global::System.Windows.Forms.Timer(components);
            ItemSaleRateTextBox = new global::System.Windows.Forms.TextBox();
            ItemSalesVatPerTextBox = new global::System.Windows.Forms.TextBox();
            ItemSGSTPerTextBox = new global::System.Windows.Forms.TextBox();
            ItemCGSTPerTextBox = new global::System.Windows.Forms.TextBox();
            ItemRetailPlusTaxTextBox = new global::System.Windows.Forms.TextBox();
            LabelPrintTimer = new global::System.Windows.Forms.Timer(components);
            ItemSaleRateLabel.AutoSize = true;
            ItemSaleRateLabel.Location = new global::System.Drawing.Point(1136, 434);
            ItemSaleRateLabel.Name = "ItemSaleRateLabel";
            ItemSaleRateLabel.Size = new global::System.Drawing.Size(80, 13);
            ItemSaleRateLabel.TabIndex = 0;
            ItemSaleRateLabel.Text = "Item Sale Rate:";
            ItemSalesVatPerLabel.AutoSize = true;
            ItemSalesVatPerLabel.Location = new global::System.Drawing.Point(1119, 472);
            ItemSalesVatPerLabel.Name = "ItemSalesVatPerLabel";
            ItemSalesVatPerLabel.Size = new global::System.Drawing.Size(97, 13);
            ItemSalesVatPerLabel.TabIndex = 0;
            ItemSalesVatPerLabel.Text = "Item Sales Vat Per:";
            ItemSGSTPerLabel.AutoSize = true;
            ItemSGSTPerLabel.Location = new global::System.Drawing.Point(1138, 498);
            ItemSGSTPerLabel.Name = "ItemSGSTPerLabel";
            ItemSGSTPerLabel.Size = new global::System.Drawing.Size(78, 13);
            ItemSGSTPerLabel.TabIndex = 0;
            ItemSGSTPerLabel.Text = "Item SGSTPer:";
            ItemCGSTPerLabel.AutoSize = true;
            ItemCGSTPerLabel.Location = new global::System.Drawing.Point(1138, 524);
            ItemCGSTPerLabel.Name = "ItemCGSTPerLabel";
            ItemCGSTPerLabel.Size = new global::System.Drawing.Size(78, 13);
            ItemCGSTPerLabel.TabIndex = 0;
            ItemCGSTPerLabel.Text = "Item CGSTPer:";
            ItemRetailPlusTaxLabel.AutoSize = true;
            ItemRetailPlusTaxLabel.Location = new global::System.Drawing.Point(1112, 559);
            ItemRetailPlusTaxLabel.Name = "ItemRetailPlusTaxLabel";
            ItemRetailPlusTaxLabel.Size = new global::System.Drawing.Size(104, 13);
            ItemRetailPlusTaxLabel.TabIndex = 0;
            ItemRetailPlusTaxLabel.Text = "Item Retail Plus Tax:";
            ((global::System.ComponentModel.ISupportInitialize)BarcodeImageTblBindingSource).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)BatchHeadBindingSource).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)CompanyTBLBindingNavigator).BeginInit();
            CompanyTBLBindingNavigator.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)BarcodeImageTblDataGridView).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)BatchHeadDataGridView).BeginInit();
            ContextMenuStrip1.SuspendLayout();
            Panel1.SuspendLayout();
            Panel3.SuspendLayout();
            Panel2.SuspendLayout();
            SuspendLayout();
            // 
            // BarcodeImageTblBindingSource
            // 
            BarcodeImageTblBindingSource.DataMember = "BarcodeImageTbl";
            BarcodeImageTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // CompanyTBLBindingSource
            // 
            CompanyTBLBindingSource.DataMember = "CompanyTBL";
            CompanyTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // BatchHeadBindingSource
            // 
            BatchHeadBindingSource.DataMember = "BatchHead";
            BatchHeadBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // CompanyTBLTableAdapter
            // 
            CompanyTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.AccountGroupHeadTableAdapter = null;
            TableAdapterManager.AccountUndersTblTableAdapter = null;
            TableAdapterManager.AccTBtblTableAdapter = null;
            TableAdapterManager.ActivityMonitor2TableAdapter = null;
            TableAdapterManager.AlternativeItemsTableAdapter = null;
            TableAdapterManager.AreaPartyTBLTableAdapter = null;
            TableAdapterManager.AttachDocTblTableAdapter = null;
            TableAdapterManager.BackupDataSetBeforeUpdate = false;
            TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
            TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
            TableAdapterManager.BarcodeImageTblTableAdapter = BarcodeImageTblTableAdapter;
            TableAdapterManager.BatchAutoGenTableAdapter = null;
            TableAdapterManager.BatchHeadTableAdapter = BatchHeadTableAdapter;
            TableAdapterManager.BranchHeadTblTableAdapter = null;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.CLTraItmRptTableAdapter = null;
            TableAdapterManager.CLTraSingleRptTableAdapter = null;
            TableAdapterManager.CompanyTBLTableAdapter = CompanyTBLTableAdapter;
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
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemAddonsTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = ItemHeadTblTableAdapter;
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
            TableAdapterManager.PandLAccountTableAdapter = null;
            TableAdapterManager.PartyDataTableAdapter = null;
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
            TableAdapterManager.UpdateOrder = global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // BarcodeImageTblTableAdapter
            // 
            BarcodeImageTblTableAdapter.ClearBeforeFill = true;
            // 
            // BatchHeadTableAdapter
            // 
            BatchHeadTableAdapter.ClearBeforeFill = true;
            // 
            // ItemHeadTblTableAdapter
            // 
            ItemHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // CompanyTBLBindingNavigator
            // 
            CompanyTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            CompanyTBLBindingNavigator.BindingSource = CompanyTBLBindingSource;
            CompanyTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            CompanyTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            CompanyTBLBindingNavigator.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, CompanyTBLBindingNavigatorSaveItem });
            CompanyTBLBindingNavigator.Location = new global::System.Drawing.Point(0, 0);
            CompanyTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            CompanyTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            CompanyTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            CompanyTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator";
            CompanyTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            CompanyTBLBindingNavigator.Size = new global::System.Drawing.Size(800, 25);
            CompanyTBLBindingNavigator.TabIndex = 0;
            CompanyTBLBindingNavigator.Text = "BindingNavigator1";
            CompanyTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new global::System.Drawing.Size(23, 22);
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
            BindingNavigatorDeleteItem.Size = new global::System.Drawing.Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new global::System.Drawing.Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new global::System.Drawing.Size(23, 22);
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
            BindingNavigatorPositionItem.Font = new global::System.Drawing.Font("Segoe UI", 9F);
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
            BindingNavigatorMoveNextItem.Size = new global::System.Drawing.Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new global::System.Drawing.Size(23, 22);
            BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new global::System.Drawing.Size(6, 25);
            // 
            // CompanyTBLBindingNavigatorSaveItem
            // 
            CompanyTBLBindingNavigatorSaveItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            CompanyTBLBindingNavigatorSaveItem.Image = (global::System.Drawing.Image)resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image");
            CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem";
            CompanyTBLBindingNavigatorSaveItem.Size = new global::System.Drawing.Size(23, 22);
            CompanyTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // CompanyTBLDataGridView
            // 
            CompanyTBLDataGridView.AllowUserToAddRows = false;
            CompanyTBLDataGridView.AllowUserToDeleteRows = false;
            CompanyTBLDataGridView.AutoGenerateColumns = false;
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[]{DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewImageColumn1, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22});
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new global::System.Drawing.Point(1062, 91);
            CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            CompanyTBLDataGridView.ReadOnly = true;
            CompanyTBLDataGridView.Size = new global::System.Drawing.Size(300, 68);
            CompanyTBLDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "ComID";
            DataGridViewTextBoxColumn1.HeaderText = "ComID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "ComName";
            DataGridViewTextBoxColumn2.HeaderText = "ComName";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo";
            DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry";
            DataGridViewTextBoxColumn4.HeaderText = "ComCountry";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "ComState";
            DataGridViewTextBoxColumn5.HeaderText = "ComState";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress";
            DataGridViewTextBoxColumn6.HeaderText = "ComAddress";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewImageColumn1
            // 
            DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            DataGridViewImageColumn1.HeaderText = "ComLogo";
            DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            DataGridViewImageColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode";
            DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur";
            DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur";
            DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol";
            DataGridViewTextBoxColumn10.HeaderText = "ComSymbol";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart";
            DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls";
            DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch";
            DataGridViewTextBoxColumn14.HeaderText = "ComBranch";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "ComTaxType";
            DataGridViewTextBoxColumn15.HeaderText = "ComTaxType";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "ComStockCalculationMode";
            DataGridViewTextBoxColumn16.HeaderText = "ComStockCalculationMode";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "ComBatchWiseCosting";
            DataGridViewTextBoxColumn17.HeaderText = "ComBatchWiseCosting";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "ComTransactionQRcode";
            DataGridViewTextBoxColumn18.HeaderText = "ComTransactionQRcode";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "DutyAndTaxesPosting";
            DataGridViewTextBoxColumn19.HeaderText = "DutyAndTaxesPosting";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "CompContactNo";
            DataGridViewTextBoxColumn20.HeaderText = "CompContactNo";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "CompEmail";
            DataGridViewTextBoxColumn21.HeaderText = "CompEmail";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "CompLocation";
            DataGridViewTextBoxColumn22.HeaderText = "CompLocation";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // ItemHeadTblDataGridView
            // 
            ItemHeadTblDataGridView.AllowUserToAddRows = false;
            ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
            ItemHeadTblDataGridView.AutoGenerateColumns = false;
            ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ItemHeadTblDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45, DataGridViewImageColumn2, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn51, DataGridViewTextBoxColumn52, DataGridViewTextBoxColumn53, DataGridViewTextBoxColumn54, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn56, DataGridViewTextBoxColumn57, DataGridViewTextBoxColumn58, DataGridViewTextBoxColumn59, DataGridViewTextBoxColumn60, DataGridViewTextBoxColumn61, DataGridViewTextBoxColumn62, DataGridViewTextBoxColumn63, DataGridViewTextBoxColumn64, DataGridViewTextBoxColumn65, DataGridViewTextBoxColumn66, DataGridViewTextBoxColumn67, DataGridViewTextBoxColumn68, DataGridViewTextBoxColumn69, DataGridViewTextBoxColumn70, ItemRetailPlusTax });
            ItemHeadTblDataGridView.DataSource = ItemHeadTblBindingSource;
            ItemHeadTblDataGridView.Location = new global::System.Drawing.Point(1062, 165);
            ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
            ItemHeadTblDataGridView.ReadOnly = true;
            ItemHeadTblDataGridView.Size = new global::System.Drawing.Size(300, 68);
            ItemHeadTblDataGridView.TabIndex = 2;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "ItemID";
            DataGridViewTextBoxColumn23.HeaderText = "ItemID";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "ItemName";
            DataGridViewTextBoxColumn24.HeaderText = "ItemName";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "ItemNameOthLang";
            DataGridViewTextBoxColumn25.HeaderText = "ItemNameOthLang";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "ItemCode";
            DataGridViewTextBoxColumn26.HeaderText = "ItemCode";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "ItemBarcode";
            DataGridViewTextBoxColumn27.HeaderText = "ItemBarcode";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "ItemMode";
            DataGridViewTextBoxColumn28.HeaderText = "ItemMode";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "ItemUnit";
            DataGridViewTextBoxColumn29.HeaderText = "ItemUnit";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "ItemUnitConv";
            DataGridViewTextBoxColumn30.HeaderText = "ItemUnitConv";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "ItemCategory";
            DataGridViewTextBoxColumn31.HeaderText = "ItemCategory";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "ItemManufacturer";
            DataGridViewTextBoxColumn32.HeaderText = "ItemManufacturer";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "ItemRack";
            DataGridViewTextBoxColumn33.HeaderText = "ItemRack";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "ItemCostRate";
            DataGridViewTextBoxColumn34.HeaderText = "ItemCostRate";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "ItemSaleRate";
            DataGridViewTextBoxColumn35.HeaderText = "ItemSaleRate";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "ItemWholesaleRate";
            DataGridViewTextBoxColumn36.HeaderText = "ItemWholesaleRate";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "ItemMRPRate";
            DataGridViewTextBoxColumn37.HeaderText = "ItemMRPRate";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "ItemTAXClass";
            DataGridViewTextBoxColumn38.HeaderText = "ItemTAXClass";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "ItemTotalVatPer";
            DataGridViewTextBoxColumn39.HeaderText = "ItemTotalVatPer";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "ItemPurchaseVatPer";
            DataGridViewTextBoxColumn40.HeaderText = "ItemPurchaseVatPer";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "ItemSalesVatPer";
            DataGridViewTextBoxColumn41.HeaderText = "ItemSalesVatPer";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "ItemSGSTPer";
            DataGridViewTextBoxColumn42.HeaderText = "ItemSGSTPer";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "ItemCGSTPer";
            DataGridViewTextBoxColumn43.HeaderText = "ItemCGSTPer";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "ItemIGSTPer";
            DataGridViewTextBoxColumn44.HeaderText = "ItemIGSTPer";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn45
            // 
            DataGridViewTextBoxColumn45.DataPropertyName = "ItemCESSPer";
            DataGridViewTextBoxColumn45.HeaderText = "ItemCESSPer";
            DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            DataGridViewTextBoxColumn45.ReadOnly = true;
            // 
            // DataGridViewImageColumn2
            // 
            DataGridViewImageColumn2.DataPropertyName = "ItemImage";
            DataGridViewImageColumn2.HeaderText = "ItemImage";
            DataGridViewImageColumn2.Name = "DataGridViewImageColumn2";
            DataGridViewImageColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "ItemDescription";
            DataGridViewTextBoxColumn46.HeaderText = "ItemDescription";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            DataGridViewTextBoxColumn47.DataPropertyName = "ItemReOrderLevel";
            DataGridViewTextBoxColumn47.HeaderText = "ItemReOrderLevel";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            DataGridViewTextBoxColumn48.DataPropertyName = "ItemDeActive";
            DataGridViewTextBoxColumn48.HeaderText = "ItemDeActive";
            DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            DataGridViewTextBoxColumn49.DataPropertyName = "ItemDiscountPer";
            DataGridViewTextBoxColumn49.HeaderText = "ItemDiscountPer";
            DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            DataGridViewTextBoxColumn50.DataPropertyName = "ItemFollowUp";
            DataGridViewTextBoxColumn50.HeaderText = "ItemFollowUp";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            DataGridViewTextBoxColumn51.DataPropertyName = "ItemBatchStatus";
            DataGridViewTextBoxColumn51.HeaderText = "ItemBatchStatus";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            DataGridViewTextBoxColumn52.DataPropertyName = "ItemAvailableQty";
            DataGridViewTextBoxColumn52.HeaderText = "ItemAvailableQty";
            DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            DataGridViewTextBoxColumn53.DataPropertyName = "ItemStockValue";
            DataGridViewTextBoxColumn53.HeaderText = "ItemStockValue";
            DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            DataGridViewTextBoxColumn54.DataPropertyName = "ItemWarranty";
            DataGridViewTextBoxColumn54.HeaderText = "ItemWarranty";
            DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn55
            // 
            DataGridViewTextBoxColumn55.DataPropertyName = "ItemCountryOfOrigin";
            DataGridViewTextBoxColumn55.HeaderText = "ItemCountryOfOrigin";
            DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            DataGridViewTextBoxColumn55.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn56
            // 
            DataGridViewTextBoxColumn56.DataPropertyName = "ItemMinMaxStatus";
            DataGridViewTextBoxColumn56.HeaderText = "ItemMinMaxStatus";
            DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            DataGridViewTextBoxColumn56.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn57
            // 
            DataGridViewTextBoxColumn57.DataPropertyName = "ItemMinRate";
            DataGridViewTextBoxColumn57.HeaderText = "ItemMinRate";
            DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            DataGridViewTextBoxColumn57.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn58
            // 
            DataGridViewTextBoxColumn58.DataPropertyName = "ItemMaxRate";
            DataGridViewTextBoxColumn58.HeaderText = "ItemMaxRate";
            DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            DataGridViewTextBoxColumn58.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn59
            // 
            DataGridViewTextBoxColumn59.DataPropertyName = "ReOrderCalc";
            DataGridViewTextBoxColumn59.HeaderText = "ReOrderCalc";
            DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            DataGridViewTextBoxColumn59.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn60
            // 
            DataGridViewTextBoxColumn60.DataPropertyName = "StockIN";
            DataGridViewTextBoxColumn60.HeaderText = "StockIN";
            DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            DataGridViewTextBoxColumn60.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn61
            // 
            DataGridViewTextBoxColumn61.DataPropertyName = "StockOUT";
            DataGridViewTextBoxColumn61.HeaderText = "StockOUT";
            DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            DataGridViewTextBoxColumn61.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn62
            // 
            DataGridViewTextBoxColumn62.DataPropertyName = "ItemSection";
            DataGridViewTextBoxColumn62.HeaderText = "ItemSection";
            DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            DataGridViewTextBoxColumn62.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn63
            // 
            DataGridViewTextBoxColumn63.DataPropertyName = "ItemServiceReminder";
            DataGridViewTextBoxColumn63.HeaderText = "ItemServiceReminder";
            DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            DataGridViewTextBoxColumn63.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn64
            // 
            DataGridViewTextBoxColumn64.DataPropertyName = "ItemServiceRemindDays";
            DataGridViewTextBoxColumn64.HeaderText = "ItemServiceRemindDays";
            DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            DataGridViewTextBoxColumn64.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn65
            // 
            DataGridViewTextBoxColumn65.DataPropertyName = "ItemDueTittle";
            DataGridViewTextBoxColumn65.HeaderText = "ItemDueTittle";
            DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            DataGridViewTextBoxColumn65.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            DataGridViewTextBoxColumn66.DataPropertyName = "PriceList01";
            DataGridViewTextBoxColumn66.HeaderText = "PriceList01";
            DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn67
            // 
            DataGridViewTextBoxColumn67.DataPropertyName = "PriceList02";
            DataGridViewTextBoxColumn67.HeaderText = "PriceList02";
            DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            DataGridViewTextBoxColumn67.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn68
            // 
            DataGridViewTextBoxColumn68.DataPropertyName = "PriceList03";
            DataGridViewTextBoxColumn68.HeaderText = "PriceList03";
            DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            DataGridViewTextBoxColumn68.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn69
            // 
            DataGridViewTextBoxColumn69.DataPropertyName = "PriceList04";
            DataGridViewTextBoxColumn69.HeaderText = "PriceList04";
            DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            DataGridViewTextBoxColumn69.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn70
            // 
            DataGridViewTextBoxColumn70.DataPropertyName = "PriceList05";
            DataGridViewTextBoxColumn70.HeaderText = "PriceList05";
            DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            DataGridViewTextBoxColumn70.ReadOnly = true;
            // 
            // ItemRetailPlusTax
            // 
            ItemRetailPlusTax.DataPropertyName = "ItemRetailPlusTax";
            ItemRetailPlusTax.HeaderText = "ItemRetailPlusTax";
            ItemRetailPlusTax.Name = "ItemRetailPlusTax";
            ItemRetailPlusTax.ReadOnly = true;
            // 
            // BarcodeImageTblDataGridView
            // 
            BarcodeImageTblDataGridView.AllowUserToAddRows = false;
            BarcodeImageTblDataGridView.AllowUserToDeleteRows = false;
            BarcodeImageTblDataGridView.AutoGenerateColumns = false;
            BarcodeImageTblDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            BarcodeImageTblDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[]{DataGridViewTextBoxColumn71, DataGridViewImageColumn3});
            BarcodeImageTblDataGridView.DataSource = BarcodeImageTblBindingSource;
            BarcodeImageTblDataGridView.Location = new global::System.Drawing.Point(1062, 253);
            BarcodeImageTblDataGridView.Name = "BarcodeImageTblDataGridView";
            BarcodeImageTblDataGridView.ReadOnly = true;
            BarcodeImageTblDataGridView.Size = new global::System.Drawing.Size(300, 51);
            BarcodeImageTblDataGridView.TabIndex = 3;
            // 
            // DataGridViewTextBoxColumn71
            // 
            DataGridViewTextBoxColumn71.DataPropertyName = "IMGID";
            DataGridViewTextBoxColumn71.HeaderText = "IMGID";
            DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            DataGridViewTextBoxColumn71.ReadOnly = true;
            // 
            // DataGridViewImageColumn3
            // 
            DataGridViewImageColumn3.DataPropertyName = "BarcodePIC";
            DataGridViewImageColumn3.HeaderText = "BarcodePIC";
            DataGridViewImageColumn3.Name = "DataGridViewImageColumn3";
            DataGridViewImageColumn3.ReadOnly = true;
            // 
            // ItemCodeTxt
            // 
            ItemCodeTxt.Location = new global::System.Drawing.Point(1062, 65);
            ItemCodeTxt.Name = "ItemCodeTxt";
            ItemCodeTxt.Size = new global::System.Drawing.Size(220, 20);
            ItemCodeTxt.TabIndex = 4;
            // 
            // Label8
            // 
            Label8.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            Label8.ForeColor = global::System.Drawing.Color.White;
            Label8.Location = new global::System.Drawing.Point(10, 113);
            Label8.Name = "Label8";
            Label8.Size = new global::System.Drawing.Size(91, 20);
            Label8.TabIndex = 378;
            Label8.Text = "Height";
            Label8.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label7
            // 
            Label7.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            Label7.ForeColor = global::System.Drawing.Color.White;
            Label7.Location = new global::System.Drawing.Point(10, 87);
            Label7.Name = "Label7";
            Label7.Size = new global::System.Drawing.Size(91, 20);
            Label7.TabIndex = 376;
            Label7.Text = "Width";
            Label7.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // PrintHeightTextBox
            // 
            PrintHeightTextBox.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            PrintHeightTextBox.Location = new global::System.Drawing.Point(89, 113);
            PrintHeightTextBox.Name = "PrintHeightTextBox";
            PrintHeightTextBox.Size = new global::System.Drawing.Size(221, 20);
            PrintHeightTextBox.TabIndex = 377;
            // 
            // PrintWidthTextBox
            // 
            PrintWidthTextBox.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            PrintWidthTextBox.Location = new global::System.Drawing.Point(89, 87);
            PrintWidthTextBox.Name = "PrintWidthTextBox";
            PrintWidthTextBox.Size = new global::System.Drawing.Size(221, 20);
            PrintWidthTextBox.TabIndex = 375;
            // 
            // ComboBox2
            // 
            ComboBox2.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            ComboBox2.FormattingEnabled = true;
            ComboBox2.Location = new global::System.Drawing.Point(88, 139);
            ComboBox2.Name = "ComboBox2";
            ComboBox2.Size = new global::System.Drawing.Size(222, 28);
            ComboBox2.TabIndex = 380;
            // 
            // MoreTemplate
            // 
            MoreTemplate.AutoSize = true;
            MoreTemplate.BackColor = global::System.Drawing.SystemColors.Control;
            MoreTemplate.ForeColor = global::System.Drawing.Color.Black;
            MoreTemplate.LinkColor = global::System.Drawing.Color.Blue;
            MoreTemplate.Location = new global::System.Drawing.Point(241, 146);
            MoreTemplate.Name = "MoreTemplate";
            MoreTemplate.Size = new global::System.Drawing.Size(45, 13);
            MoreTemplate.TabIndex = 379;
            MoreTemplate.TabStop = true;
            MoreTemplate.Text = "Settings";
            // 
            // Button3
            // 
            Button3.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = global::System.Drawing.Color.Teal;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            Button3.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            Button3.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button3.ForeColor = global::System.Drawing.Color.White;
            Button3.Location = new global::System.Drawing.Point(10, 173);
            Button3.Name = "Button3";
            Button3.Size = new global::System.Drawing.Size(300, 33);
            Button3.TabIndex = 382;
            Button3.Text = "Show Preview";
            Button3.UseVisualStyleBackColor = false;
            // 
            // BatchHeadDataGridView
            // 
            BatchHeadDataGridView.AllowUserToAddRows = false;
            BatchHeadDataGridView.AllowUserToDeleteRows = false;
            BatchHeadDataGridView.AutoGenerateColumns = false;
            BatchHeadDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            BatchHeadDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[]{DataGridViewTextBoxColumn72, DataGridViewTextBoxColumn73, DataGridViewTextBoxColumn74, DataGridViewTextBoxColumn75, DataGridViewTextBoxColumn76, DataGridViewTextBoxColumn77, DataGridViewTextBoxColumn78, DataGridViewTextBoxColumn79, DataGridViewTextBoxColumn80, DataGridViewTextBoxColumn81, DataGridViewTextBoxColumn82, DataGridViewTextBoxColumn83, DataGridViewTextBoxColumn84, DataGridViewTextBoxColumn85, DataGridViewTextBoxColumn86});
            BatchHeadDataGridView.DataSource = BatchHeadBindingSource;
            BatchHeadDataGridView.Location = new global::System.Drawing.Point(1062, 327);
            BatchHeadDataGridView.Name = "BatchHeadDataGridView";
            BatchHeadDataGridView.ReadOnly = true;
            BatchHeadDataGridView.Size = new global::System.Drawing.Size(300, 76);
            BatchHeadDataGridView.TabIndex = 383;
            // 
            // DataGridViewTextBoxColumn72
            // 
            DataGridViewTextBoxColumn72.DataPropertyName = "BatchID";
            DataGridViewTextBoxColumn72.HeaderText = "BatchID";
            DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            DataGridViewTextBoxColumn72.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn73
            // 
            DataGridViewTextBoxColumn73.DataPropertyName = "BatchCode";
            DataGridViewTextBoxColumn73.HeaderText = "BatchCode";
            DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            DataGridViewTextBoxColumn73.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn74
            // 
            DataGridViewTextBoxColumn74.DataPropertyName = "BatchPackingDate";
            DataGridViewTextBoxColumn74.HeaderText = "BatchPackingDate";
            DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            DataGridViewTextBoxColumn74.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn75
            // 
            DataGridViewTextBoxColumn75.DataPropertyName = "BatchExpiry";
            DataGridViewTextBoxColumn75.HeaderText = "BatchExpiry";
            DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            DataGridViewTextBoxColumn75.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn76
            // 
            DataGridViewTextBoxColumn76.DataPropertyName = "BatchItemName";
            DataGridViewTextBoxColumn76.HeaderText = "BatchItemName";
            DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            DataGridViewTextBoxColumn76.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn77
            // 
            DataGridViewTextBoxColumn77.DataPropertyName = "BatchItemNameOlang";
            DataGridViewTextBoxColumn77.HeaderText = "BatchItemNameOlang";
            DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            DataGridViewTextBoxColumn77.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn78
            // 
            DataGridViewTextBoxColumn78.DataPropertyName = "BatchItemCode";
            DataGridViewTextBoxColumn78.HeaderText = "BatchItemCode";
            DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            DataGridViewTextBoxColumn78.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn79
            // 
            DataGridViewTextBoxColumn79.DataPropertyName = "BatchItemBarcode";
            DataGridViewTextBoxColumn79.HeaderText = "BatchItemBarcode";
            DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            DataGridViewTextBoxColumn79.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn80
            // 
            DataGridViewTextBoxColumn80.DataPropertyName = "BatchCost";
            DataGridViewTextBoxColumn80.HeaderText = "BatchCost";
            DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            DataGridViewTextBoxColumn80.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn81
            // 
            DataGridViewTextBoxColumn81.DataPropertyName = "BatchRetail";
            DataGridViewTextBoxColumn81.HeaderText = "BatchRetail";
            DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            DataGridViewTextBoxColumn81.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn82
            // 
            DataGridViewTextBoxColumn82.DataPropertyName = "BatchWholsale";
            DataGridViewTextBoxColumn82.HeaderText = "BatchWholsale";
            DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            DataGridViewTextBoxColumn82.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn83
            // 
            DataGridViewTextBoxColumn83.DataPropertyName = "BatchMRP";
            DataGridViewTextBoxColumn83.HeaderText = "BatchMRP";
            DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            DataGridViewTextBoxColumn83.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn84
            // 
            DataGridViewTextBoxColumn84.DataPropertyName = "BatchAvailableQty";
            DataGridViewTextBoxColumn84.HeaderText = "BatchAvailableQty";
            DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            DataGridViewTextBoxColumn84.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn85
            // 
            DataGridViewTextBoxColumn85.DataPropertyName = "BatchStkIN";
            DataGridViewTextBoxColumn85.HeaderText = "BatchStkIN";
            DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            DataGridViewTextBoxColumn85.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn86
            // 
            DataGridViewTextBoxColumn86.DataPropertyName = "BatchStkOUT";
            DataGridViewTextBoxColumn86.HeaderText = "BatchStkOUT";
            DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            DataGridViewTextBoxColumn86.ReadOnly = true;
            // 
            // ReportViewer3
            // 
            ReportViewer3.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            BarcodeReportDataSource.Name = "Barcode";
            BarcodeReportDataSource.Value = BarcodeImageTblBindingSource;
            UserCompanyDataSource.Name = "Company";
            UserCompanyDataSource.Value = CompanyTBLBindingSource;
            ItemsReportDataSource.Name = "Items";
            ItemsReportDataSource.Value = ItemHeadTblBindingSource;
            BacthCodeDataSource.Name = "BachCode";
            BacthCodeDataSource.Value = BatchHeadBindingSource;
            ReportViewer3.LocalReport.DataSources.Add(BarcodeReportDataSource);
            ReportViewer3.LocalReport.DataSources.Add(UserCompanyDataSource);
            ReportViewer3.LocalReport.DataSources.Add(ItemsReportDataSource);
            ReportViewer3.LocalReport.DataSources.Add(BacthCodeDataSource);
            ReportViewer3.LocalReport.ReportEmbeddedResource = "DordaFen.Barcode.rdlc";
            ReportViewer3.Location = new global::System.Drawing.Point(11, 12);
            ReportViewer3.Name = "ReportViewer3";
            ReportViewer3.ServerReport.BearerToken = null;
            ReportViewer3.ShowToolBar = false;
            ReportViewer3.Size = new global::System.Drawing.Size(548, 511);
            ReportViewer3.TabIndex = 384;
            // 
            // ViewReport
            // 
            ViewReport.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            ViewReport.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            ViewReport.FlatAppearance.BorderColor = global::System.Drawing.Color.Teal;
            ViewReport.FlatAppearance.BorderSize = 0;
            ViewReport.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            ViewReport.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            ViewReport.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            ViewReport.Font = new global::System.Drawing.Font("Arial", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            ViewReport.ForeColor = global::System.Drawing.Color.White;
            ViewReport.Location = new global::System.Drawing.Point(14, 488);
            ViewReport.Name = "ViewReport";
            ViewReport.Size = new global::System.Drawing.Size(297, 35);
            ViewReport.TabIndex = 385;
            ViewReport.Text = "Print";
            ViewReport.UseVisualStyleBackColor = false;
            // 
            // ContextMenuStrip1
            // 
            ContextMenuStrip1.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { ReDesignTemplateToolStripMenuItem, CopyTemplateToolStripMenuItem, DeleteTemplateToolStripMenuItem, RefreshTemplateToolStripMenuItem, DownloadTemplatesToolStripMenuItem, ImportTemplateToolStripMenuItem });
            ContextMenuStrip1.Name = "ContextMenuStrip1";
            ContextMenuStrip1.Size = new global::System.Drawing.Size(185, 136);
            // 
            // ReDesignTemplateToolStripMenuItem
            // 
            ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem";
            ReDesignTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(184, 22);
            ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template";
            // 
            // CopyTemplateToolStripMenuItem
            // 
            CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem";
            CopyTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(184, 22);
            CopyTemplateToolStripMenuItem.Text = "Copy Template";
            // 
            // DeleteTemplateToolStripMenuItem
            // 
            DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem";
            DeleteTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(184, 22);
            DeleteTemplateToolStripMenuItem.Text = "Delete Template";
            // 
            // RefreshTemplateToolStripMenuItem
            // 
            RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem";
            RefreshTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(184, 22);
            RefreshTemplateToolStripMenuItem.Text = "Refresh Template";
            // 
            // DownloadTemplatesToolStripMenuItem
            // 
            DownloadTemplatesToolStripMenuItem.Name = "DownloadTemplatesToolStripMenuItem";
            DownloadTemplatesToolStripMenuItem.Size = new global::System.Drawing.Size(184, 22);
            DownloadTemplatesToolStripMenuItem.Text = "Download Templates";
            // 
            // ImportTemplateToolStripMenuItem
            // 
            ImportTemplateToolStripMenuItem.Name = "ImportTemplateToolStripMenuItem";
            ImportTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(184, 22);
            ImportTemplateToolStripMenuItem.Text = "Import Template";
            // 
            // Label6
            // 
            Label6.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            Label6.ForeColor = global::System.Drawing.Color.White;
            Label6.Location = new global::System.Drawing.Point(10, 60);
            Label6.Name = "Label6";
            Label6.Size = new global::System.Drawing.Size(79, 21);
            Label6.TabIndex = 387;
            Label6.Text = "Page Size";
            Label6.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // PageSizeTemplateComboBox
            // 
            PageSizeTemplateComboBox.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            PageSizeTemplateComboBox.FormattingEnabled = true;
            PageSizeTemplateComboBox.Items.AddRange(new object[]{"Barcode 1.5 x 1", "A4", "A5", "Letter", "Custom"});
            PageSizeTemplateComboBox.Location = new global::System.Drawing.Point(89, 60);
            PageSizeTemplateComboBox.Name = "PageSizeTemplateComboBox";
            PageSizeTemplateComboBox.Size = new global::System.Drawing.Size(221, 21);
            PageSizeTemplateComboBox.TabIndex = 386;
            // 
            // Button4
            // 
            Button4.BackColor = global::System.Drawing.Color.DarkSlateGray;
            Button4.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            Button4.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new global::System.Drawing.Font("Arial", 14.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            Button4.ForeColor = global::System.Drawing.Color.White;
            Button4.Location = new global::System.Drawing.Point(232, 0);
            Button4.Name = "Button4";
            Button4.Size = new global::System.Drawing.Size(91, 33);
            Button4.TabIndex = 413;
            Button4.Text = "X";
            Button4.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = global::System.Drawing.Color.DarkSlateGray;
            MoveLbl.Dock = global::System.Windows.Forms.DockStyle.Top;
            MoveLbl.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            MoveLbl.ForeColor = global::System.Drawing.Color.White;
            MoveLbl.Location = new global::System.Drawing.Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new global::System.Drawing.Size(323, 33);
            MoveLbl.TabIndex = 414;
            MoveLbl.Text = "  Print Barcode";
            MoveLbl.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // RectangleShape2
            // 
            RectangleShape2.BackColor = global::System.Drawing.Color.Transparent;
            RectangleShape2.BorderColor = global::System.Drawing.Color.Teal;
            RectangleShape2.BorderWidth = 6;
            RectangleShape2.Location = new global::System.Drawing.Point(1055, 481);
            RectangleShape2.Name = "RectangleShape2";
            RectangleShape2.Size = new global::System.Drawing.Size(57, 18);
            // 
            // ShapeContainer1
            // 
            ShapeContainer1.Location = new global::System.Drawing.Point(0, 0);
            ShapeContainer1.Margin = new global::System.Windows.Forms.Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new global::Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
            ShapeContainer1.Size = new global::System.Drawing.Size(891, 531);
            ShapeContainer1.TabIndex = 415;
            ShapeContainer1.TabStop = false;
            // 
            // Panel1
            // 
            Panel1.BackColor = global::System.Drawing.Color.Teal;
            Panel1.Controls.Add(Panel3);
            Panel1.Controls.Add(RadioButton2);
            Panel1.Controls.Add(RadioButton1);
            Panel1.Controls.Add(CheckBox1);
            Panel1.Controls.Add(Panel2);
            Panel1.Controls.Add(Label3);
            Panel1.Controls.Add(Label2);
            Panel1.Controls.Add(PrintTools);
            Panel1.Controls.Add(Button3);
            Panel1.Controls.Add(Label6);
            Panel1.Controls.Add(Button4);
            Panel1.Controls.Add(PageSizeTemplateComboBox);
            Panel1.Controls.Add(MoreTemplate);
            Panel1.Controls.Add(ViewReport);
            Panel1.Controls.Add(PrintWidthTextBox);
            Panel1.Controls.Add(PrintHeightTextBox);
            Panel1.Controls.Add(Label7);
            Panel1.Controls.Add(Label8);
            Panel1.Controls.Add(Label1);
            Panel1.Controls.Add(ComboBox2);
            Panel1.Controls.Add(MoveLbl);
            Panel1.Dock = global::System.Windows.Forms.DockStyle.Right;
            Panel1.Location = new global::System.Drawing.Point(568, 0);
            Panel1.Name = "Panel1";
            Panel1.Size = new global::System.Drawing.Size(323, 531);
            Panel1.TabIndex = 416;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(PrinerCombo);
            Panel3.Controls.Add(Qty);
            Panel3.Controls.Add(QtyTxt);
            Panel3.Controls.Add(Label5);
            Panel3.Location = new global::System.Drawing.Point(14, 435);
            Panel3.Name = "Panel3";
            Panel3.Size = new global::System.Drawing.Size(297, 47);
            Panel3.TabIndex = 426;
            // 
            // PrinerCombo
            // 
            PrinerCombo.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            PrinerCombo.FormattingEnabled = true;
            PrinerCombo.Location = new global::System.Drawing.Point(3, 19);
            PrinerCombo.Name = "PrinerCombo";
            PrinerCombo.Size = new global::System.Drawing.Size(215, 21);
            PrinerCombo.TabIndex = 419;
            // 
            // Qty
            // 
            Qty.AutoSize = true;
            Qty.ForeColor = global::System.Drawing.Color.White;
            Qty.Location = new global::System.Drawing.Point(219, 4);
            Qty.Name = "Qty";
            Qty.Size = new global::System.Drawing.Size(23, 13);
            Qty.TabIndex = 425;
            Qty.Text = "Qty";
            // 
            // QtyTxt
            // 
            QtyTxt.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            QtyTxt.Location = new global::System.Drawing.Point(222, 20);
            QtyTxt.Name = "QtyTxt";
            QtyTxt.Size = new global::System.Drawing.Size(69, 20);
            QtyTxt.TabIndex = 420;
            QtyTxt.Text = "1";
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.ForeColor = global::System.Drawing.Color.White;
            Label5.Location = new global::System.Drawing.Point(2, 4);
            Label5.Name = "Label5";
            Label5.Size = new global::System.Drawing.Size(37, 13);
            Label5.TabIndex = 424;
            Label5.Text = "Printer";
            // 
            // RadioButton2
            // 
            RadioButton2.AutoSize = true;
            RadioButton2.ForeColor = global::System.Drawing.Color.White;
            RadioButton2.Location = new global::System.Drawing.Point(101, 415);
            RadioButton2.Name = "RadioButton2";
            RadioButton2.Size = new global::System.Drawing.Size(146, 17);
            RadioButton2.TabIndex = 423;
            RadioButton2.Text = "Through System Dialogye";
            RadioButton2.UseVisualStyleBackColor = true;
            // 
            // RadioButton1
            // 
            RadioButton1.AutoSize = true;
            RadioButton1.Checked = true;
            RadioButton1.ForeColor = global::System.Drawing.Color.White;
            RadioButton1.Location = new global::System.Drawing.Point(14, 415);
            RadioButton1.Name = "RadioButton1";
            RadioButton1.Size = new global::System.Drawing.Size(77, 17);
            RadioButton1.TabIndex = 422;
            RadioButton1.TabStop = true;
            RadioButton1.Text = "Direct Print";
            RadioButton1.UseVisualStyleBackColor = true;
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.ForeColor = global::System.Drawing.Color.White;
            CheckBox1.Location = new global::System.Drawing.Point(10, 215);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new global::System.Drawing.Size(80, 17);
            CheckBox1.TabIndex = 418;
            CheckBox1.Text = "Expiry Date";
            CheckBox1.UseVisualStyleBackColor = true;
            // 
            // Panel2
            // 
            Panel2.Controls.Add(DaysTxt);
            Panel2.Controls.Add(Label4);
            Panel2.Controls.Add(genrate);
            Panel2.Controls.Add(ProductionDateDateTimePicker);
            Panel2.Controls.Add(ExpiryDateLabel);
            Panel2.Controls.Add(ProductionDateLabel);
            Panel2.Controls.Add(ExpiryDateDateTimePicker);
            Panel2.Location = new global::System.Drawing.Point(10, 234);
            Panel2.Name = "Panel2";
            Panel2.Size = new global::System.Drawing.Size(301, 158);
            Panel2.TabIndex = 417;
            Panel2.Visible = false;
            // 
            // DaysTxt
            // 
            DaysTxt.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 15.75F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            DaysTxt.Location = new global::System.Drawing.Point(91, 21);
            DaysTxt.Name = "DaysTxt";
            DaysTxt.Size = new global::System.Drawing.Size(111, 31);
            DaysTxt.TabIndex = 384;
            DaysTxt.Text = "0";
            DaysTxt.TextAlign = global::System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.ForeColor = global::System.Drawing.Color.White;
            Label4.Location = new global::System.Drawing.Point(128, 7);
            Label4.Name = "Label4";
            Label4.Size = new global::System.Drawing.Size(31, 13);
            Label4.TabIndex = 385;
            Label4.Text = "Days";
            // 
            // genrate
            // 
            genrate.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            genrate.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            genrate.FlatAppearance.BorderColor = global::System.Drawing.Color.Teal;
            genrate.FlatAppearance.BorderSize = 0;
            genrate.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            genrate.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            genrate.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            genrate.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            genrate.ForeColor = global::System.Drawing.Color.White;
            genrate.Location = new global::System.Drawing.Point(13, 109);
            genrate.Name = "genrate";
            genrate.Size = new global::System.Drawing.Size(276, 31);
            genrate.TabIndex = 383;
            genrate.Text = "Generate";
            genrate.UseVisualStyleBackColor = false;
            // 
            // ProductionDateDateTimePicker
            // 
            ProductionDateDateTimePicker.DataBindings.Add(new global::System.Windows.Forms.Binding("Value", ItemHeadTblBindingSource, "ProductionDate", true));
            ProductionDateDateTimePicker.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            ProductionDateDateTimePicker.Location = new global::System.Drawing.Point(13, 74);
            ProductionDateDateTimePicker.Name = "ProductionDateDateTimePicker";
            ProductionDateDateTimePicker.Size = new global::System.Drawing.Size(129, 20);
            ProductionDateDateTimePicker.TabIndex = 1;
            // 
            // ExpiryDateDateTimePicker
            // 
            ExpiryDateDateTimePicker.DataBindings.Add(new global::System.Windows.Forms.Binding("Value", ItemHeadTblBindingSource, "ExpiryDate", true));
            ExpiryDateDateTimePicker.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            ExpiryDateDateTimePicker.Location = new global::System.Drawing.Point(160, 74);
            ExpiryDateDateTimePicker.Name = "ExpiryDateDateTimePicker";
            ExpiryDateDateTimePicker.Size = new global::System.Drawing.Size(129, 20);
            ExpiryDateDateTimePicker.TabIndex = 3;
            // 
            // ProductionDateLabel
            // 
            ProductionDateLabel.AutoSize = true;
            ProductionDateLabel.ForeColor = global::System.Drawing.Color.White;
            ProductionDateLabel.Location = new global::System.Drawing.Point(10, 60);
            ProductionDateLabel.Name = "ProductionDateLabel";
            ProductionDateLabel.Size = new global::System.Drawing.Size(84, 13);
            ProductionDateLabel.TabIndex = 0;
            ProductionDateLabel.Text = "Production Date";
            // 
            // ExpiryDateLabel
            // 
            ExpiryDateLabel.AutoSize = true;
            ExpiryDateLabel.ForeColor = global::System.Drawing.Color.White;
            ExpiryDateLabel.Location = new global::System.Drawing.Point(157, 60);
            ExpiryDateLabel.Name = "ExpiryDateLabel";
            ExpiryDateLabel.Size = new global::System.Drawing.Size(61, 13);
            ExpiryDateLabel.TabIndex = 2;
            ExpiryDateLabel.Text = "Expiry Date";
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.BackColor = global::System.Drawing.Color.White;
            Label3.ForeColor = global::System.Drawing.Color.Gray;
            Label3.Location = new global::System.Drawing.Point(267, 116);
            Label3.Name = "Label3";
            Label3.Size = new global::System.Drawing.Size(39, 13);
            Label3.TabIndex = 416;
            Label3.Text = "Inches";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.BackColor = global::System.Drawing.Color.White;
            Label2.ForeColor = global::System.Drawing.Color.Gray;
            Label2.Location = new global::System.Drawing.Point(266, 90);
            Label2.Name = "Label2";
            Label2.Size = new global::System.Drawing.Size(39, 13);
            Label2.TabIndex = 415;
            Label2.Text = "Inches";
            // 
            // PrintTools
            // 
            PrintTools.AutoSize = true;
            PrintTools.ForeColor = global::System.Drawing.Color.White;
            PrintTools.Location = new global::System.Drawing.Point(11, 40);
            PrintTools.Name = "PrintTools";
            PrintTools.Size = new global::System.Drawing.Size(93, 17);
            PrintTools.TabIndex = 388;
            PrintTools.Text = "Show ToolBar";
            PrintTools.UseVisualStyleBackColor = true;
            // 
            // Label1
            // 
            Label1.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            Label1.ForeColor = global::System.Drawing.Color.White;
            Label1.Location = new global::System.Drawing.Point(10, 139);
            Label1.Name = "Label1";
            Label1.Size = new global::System.Drawing.Size(78, 28);
            Label1.TabIndex = 389;
            Label1.Text = "Template";
            Label1.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Timer1
            // 
            Timer1.Enabled = true;
            Timer1.Interval = 1000;
            // 
            // ItemSaleRateTextBox
            // 
            ItemSaleRateTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemSaleRate", true));
            ItemSaleRateTextBox.Enabled = false;
            ItemSaleRateTextBox.Location = new global::System.Drawing.Point(1222, 431);
            ItemSaleRateTextBox.Name = "ItemSaleRateTextBox";
            ItemSaleRateTextBox.Size = new global::System.Drawing.Size(100, 20);
            ItemSaleRateTextBox.TabIndex = 1;
            // 
            // ItemSalesVatPerTextBox
            // 
            ItemSalesVatPerTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemSalesVatPer", true));
            ItemSalesVatPerTextBox.Enabled = false;
            ItemSalesVatPerTextBox.Location = new global::System.Drawing.Point(1222, 469);
            ItemSalesVatPerTextBox.Name = "ItemSalesVatPerTextBox";
            ItemSalesVatPerTextBox.Size = new global::System.Drawing.Size(100, 20);
            ItemSalesVatPerTextBox.TabIndex = 1;
            // 
            // ItemSGSTPerTextBox
            // 
            ItemSGSTPerTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemSGSTPer", true));
            ItemSGSTPerTextBox.Enabled = false;
            ItemSGSTPerTextBox.Location = new global::System.Drawing.Point(1222, 495);
            ItemSGSTPerTextBox.Name = "ItemSGSTPerTextBox";
            ItemSGSTPerTextBox.Size = new global::System.Drawing.Size(100, 20);
            ItemSGSTPerTextBox.TabIndex = 1;
            // 
            // ItemCGSTPerTextBox
            // 
            ItemCGSTPerTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemCGSTPer", true));
            ItemCGSTPerTextBox.Enabled = false;
            ItemCGSTPerTextBox.Location = new global::System.Drawing.Point(1222, 521);
            ItemCGSTPerTextBox.Name = "ItemCGSTPerTextBox";
            ItemCGSTPerTextBox.Size = new global::System.Drawing.Size(100, 20);
            ItemCGSTPerTextBox.TabIndex = 1;
            // 
            // ItemRetailPlusTaxTextBox
            // 
            ItemRetailPlusTaxTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", ItemHeadTblBindingSource, "ItemRetailPlusTax", true));
            ItemRetailPlusTaxTextBox.Enabled = false;
            ItemRetailPlusTaxTextBox.Location = new global::System.Drawing.Point(1222, 556);
            ItemRetailPlusTaxTextBox.Name = "ItemRetailPlusTaxTextBox";
            ItemRetailPlusTaxTextBox.Size = new global::System.Drawing.Size(100, 20);
            ItemRetailPlusTaxTextBox.TabIndex = 1;
            // 
            // LabelPrintTimer
            // 
            LabelPrintTimer.Interval = 6000;
            // 
            // BarcodeFrm4
            // 
            AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            BackColor = global::System.Drawing.Color.White;
            ClientSize = new global::System.Drawing.Size(891, 531);
            Controls.Add(ItemRetailPlusTaxLabel);
            Controls.Add(ItemRetailPlusTaxTextBox);
            Controls.Add(ItemCGSTPerLabel);
            Controls.Add(ItemCGSTPerTextBox);
            Controls.Add(ItemSGSTPerLabel);
            Controls.Add(ItemSGSTPerTextBox);
            Controls.Add(ItemSalesVatPerLabel);
            Controls.Add(ItemSalesVatPerTextBox);
            Controls.Add(ItemSaleRateLabel);
            Controls.Add(ItemSaleRateTextBox);
            Controls.Add(ReportViewer3);
            Controls.Add(Panel1);
            Controls.Add(BatchHeadDataGridView);
            Controls.Add(ItemCodeTxt);
            Controls.Add(BarcodeImageTblDataGridView);
            Controls.Add(ItemHeadTblDataGridView);
            Controls.Add(CompanyTBLDataGridView);
            Controls.Add(CompanyTBLBindingNavigator);
            Controls.Add(ShapeContainer1);
            FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
            Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "BarcodeFrm4";
            StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "BarcodeFrm4";
            ((global::System.ComponentModel.ISupportInitialize)BarcodeImageTblBindingSource).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)BatchHeadBindingSource).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)CompanyTBLBindingNavigator).EndInit();
            CompanyTBLBindingNavigator.ResumeLayout(false);
            CompanyTBLBindingNavigator.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)BarcodeImageTblDataGridView).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)BatchHeadDataGridView).EndInit();
            ContextMenuStrip1.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
