namespace DordaFen
{
    public partial class StandardStatement : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle10 = new System.Windows.Forms.DataGridViewCellStyle();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(global::DordaFen.StandardStatement));
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource4 = new Microsoft.Reporting.WinForms.ReportDataSource();
            CompanyTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new global::DordaFen.DordaFenDBDataSet();
            ReportTittleBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerMainTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerMainTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            TableAdapterManager = new global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            LedgerHeadTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            LedgerMainTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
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
            LedgerMainTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            LedgerMainTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            Ledger2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedVoucherType = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedID = new System.Windows.Forms.DataGridViewTextBoxColumn();
            StartDate = new System.Windows.Forms.DateTimePicker();
            EndDate = new System.Windows.Forms.DateTimePicker();
            VeryOldDate = new System.Windows.Forms.DateTimePicker();
            StartDateMin1 = new System.Windows.Forms.DateTimePicker();
            Panel1 = new System.Windows.Forms.Panel();
            TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn66 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MTotalCost = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            RichTextBox1 = new System.Windows.Forms.RichTextBox();
            cashorbanktxt = new System.Windows.Forms.TextBox();
            pdcpickerstart = new System.Windows.Forms.DateTimePicker();
            LedNameTextBox = new System.Windows.Forms.TextBox();
            pdcpicker = new System.Windows.Forms.DateTimePicker();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            RptBranchTextBox1 = new System.Windows.Forms.TextBox();
            RptIDTextBox1 = new System.Windows.Forms.TextBox();
            RptTittleTextBox1 = new System.Windows.Forms.TextBox();
            Label1 = new System.Windows.Forms.Label();
            RptDateFrmAndToTextBox1 = new System.Windows.Forms.TextBox();
            Label2 = new System.Windows.Forms.Label();
            ReportGeneratedAtTextBox1 = new System.Windows.Forms.TextBox();
            OpeningBalanceTextBox1 = new System.Windows.Forms.TextBox();
            Panel3 = new System.Windows.Forms.Panel();
            LinkLabel1 = new System.Windows.Forms.LinkLabel();
            Button11 = new System.Windows.Forms.Button();
            StatusCombo = new System.Windows.Forms.ComboBox();
            MoveLbl = new System.Windows.Forms.Label();
            Button9 = new System.Windows.Forms.Button();
            Button10 = new System.Windows.Forms.Button();
            AllCheck = new System.Windows.Forms.CheckBox();
            BranchCombo = new System.Windows.Forms.ComboBox();
            BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            Button4 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Button7 = new System.Windows.Forms.Button();
            TemplateCmb = new System.Windows.Forms.ComboBox();
            Button3 = new System.Windows.Forms.Button();
            BranchHeadTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            OpBal = new System.Windows.Forms.Label();
            DashBordCalcTimer = new System.Windows.Forms.Timer(components);
            Label3 = new System.Windows.Forms.Label();
            ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
            CompanyTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            ReportTittleTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            RptIDTextBox = new System.Windows.Forms.TextBox();
            RptBranchTextBox = new System.Windows.Forms.TextBox();
            RptTittleTextBox = new System.Windows.Forms.TextBox();
            RptDateFrmAndToTextBox = new System.Windows.Forms.TextBox();
            ReportGeneratedAtTextBox = new System.Windows.Forms.TextBox();
            OpeningBalanceTextBox = new System.Windows.Forms.TextBox();
            TotalBtn = new System.Windows.Forms.PictureBox();
            CheckBox2 = new System.Windows.Forms.CheckBox();
            StatusUpdBtn = new System.Windows.Forms.Button();
            clickload = new System.Windows.Forms.Timer(components);
            Timer1 = new System.Windows.Forms.Timer(components);
            pdcLBL = new System.Windows.Forms.Label();
            Panel4 = new System.Windows.Forms.Panel();
            Panel11 = new System.Windows.Forms.Panel();
            Label10 = new System.Windows.Forms.Label();
            Label9 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Label7 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            bal = new System.Windows.Forms.Label();
            openingg = new System.Windows.Forms.Label();
            totalcr = new System.Windows.Forms.Label();
            totaldr = new System.Windows.Forms.Label();
            Panel9 = new System.Windows.Forms.Panel();
            SentWhatsAppLink = new System.Windows.Forms.LinkLabel();
            LinkLabel2 = new System.Windows.Forms.LinkLabel();
            FillByLedLedgerNameStatementToolStrip = new System.Windows.Forms.ToolStrip();
            LedLedgerNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedLedgerNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedLedgerNameStatementToolStripButton = new System.Windows.Forms.ToolStripButton();
            FillByLedLedgerNameLedBranchLedgerToolStrip = new System.Windows.Forms.ToolStrip();
            LedLedgerNameToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedLedgerNameToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedLedgerNameLedBranchLedgerToolStripButton = new System.Windows.Forms.ToolStripButton();
            FillByLedLedgerNameLedBranchLedDateToolStrip = new System.Windows.Forms.ToolStrip();
            LedLedgerNameToolStripLabel2 = new System.Windows.Forms.ToolStripLabel();
            LedLedgerNameToolStripTextBox2 = new System.Windows.Forms.ToolStripTextBox();
            LedBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedLedgerNameLedBranchLedDateToolStripButton = new System.Windows.Forms.ToolStripButton();
            FillByLedLedgerNameLedDateRangeToolStrip = new System.Windows.Forms.ToolStrip();
            LedLedgerNameToolStripLabel3 = new System.Windows.Forms.ToolStripLabel();
            LedLedgerNameToolStripTextBox3 = new System.Windows.Forms.ToolStripTextBox();
            LedDateToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedDateToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedDate2ToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedDate2ToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            FillByLedLedgerNameLedDateRangeToolStripButton = new System.Windows.Forms.ToolStripButton();
            CheckBox3 = new System.Windows.Forms.CheckBox();
            ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            FillByLedNameAnyWhereToolStrip = new System.Windows.Forms.ToolStrip();
            LedNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedNameAnyWhereToolStripButton = new System.Windows.Forms.ToolStripButton();
            SerchTimer = new System.Windows.Forms.Timer(components);
            AccountNameLBL = new System.Windows.Forms.Label();
            TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            Panel2 = new System.Windows.Forms.Panel();
            Panel10 = new System.Windows.Forms.Panel();
            Button1 = new System.Windows.Forms.Button();
            CloseBtn = new System.Windows.Forms.Button();
            Panel5 = new System.Windows.Forms.Panel();
            ToExcel = new System.Windows.Forms.Button();
            Button8 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            Panel12 = new System.Windows.Forms.Panel();
            Button5 = new System.Windows.Forms.Button();
            PrintBtn = new System.Windows.Forms.Button();
            LedgerSelectBtn = new System.Windows.Forms.Button();
            Panel6 = new System.Windows.Forms.Panel();
            Panel7 = new System.Windows.Forms.Panel();
            Panel8 = new System.Windows.Forms.Panel();
            Panel13 = new System.Windows.Forms.Panel();
            showtimer = new System.Windows.Forms.Timer(components);
            FillByEqlLedNameToolStrip = new System.Windows.Forms.ToolStrip();
            LedNameToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedNameToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            FillByEqlLedNameToolStripButton = new System.Windows.Forms.ToolStripButton();
            ToolTip1 = new System.Windows.Forms.ToolTip(components);
            BlinkTimer = new System.Windows.Forms.Timer(components);
            TransactionsTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            FillByVCNameBranchVcNoToolStrip = new System.Windows.Forms.ToolStrip();
            MVoucherNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MVoucherNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MInvNoToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MInvNoToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByVCNameBranchVcNoToolStripButton = new System.Windows.Forms.ToolStripButton();
            System.Windows.Forms.Label Label5 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label LedNameLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptIDLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptBranchLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptTittleLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptDateFrmAndToLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label ReportGeneratedAtLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label OpeningBalanceLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptIDLabel1 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptBranchLabel1 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptTittleLabel1 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptDateFrmAndToLabel1 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label ReportGeneratedAtLabel1 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label OpeningBalanceLabel1 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingNavigator).BeginInit();
            LedgerMainTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            GroupBox1.SuspendLayout();
            Panel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TotalBtn).BeginInit();
            Panel4.SuspendLayout();
            Panel11.SuspendLayout();
            Panel9.SuspendLayout();
            FillByLedLedgerNameStatementToolStrip.SuspendLayout();
            FillByLedLedgerNameLedBranchLedgerToolStrip.SuspendLayout();
            FillByLedLedgerNameLedBranchLedDateToolStrip.SuspendLayout();
            FillByLedLedgerNameLedDateRangeToolStrip.SuspendLayout();
            ContextMenuStrip1.SuspendLayout();
            FillByLedNameAnyWhereToolStrip.SuspendLayout();
            TableLayoutPanel1.SuspendLayout();
            Panel2.SuspendLayout();
            Panel10.SuspendLayout();
            Panel5.SuspendLayout();
            Panel6.SuspendLayout();
            Panel7.SuspendLayout();
            Panel8.SuspendLayout();
            Panel13.SuspendLayout();
            FillByEqlLedNameToolStrip.SuspendLayout();
            FillByVCNameBranchVcNoToolStrip.SuspendLayout();
            SuspendLayout();
            // 
            // CompanyTBLBindingSource
            // 
            CompanyTBLBindingSource.DataMember = "CompanyTBL";
            CompanyTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // ReportTittleBindingSource
            // 
            ReportTittleBindingSource.DataMember = "ReportTittle";
            ReportTittleBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerMainTBLBindingSource
            // 
            LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerMainTBLTableAdapter
            // 
            LedgerMainTBLTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemAddonsTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
            TableAdapterManager.KOTStatusTBLTableAdapter = null;
            TableAdapterManager.LedgerAllMainTableAdapter = null;
            TableAdapterManager.LedgerHeadTblTableAdapter = LedgerHeadTblTableAdapter;
            TableAdapterManager.LedgerMainTBLTableAdapter = LedgerMainTBLTableAdapter;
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
            TableAdapterManager.ShiftsTableAdapter = null;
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
            TableAdapterManager.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerMainTBLBindingNavigator
            // 
            LedgerMainTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            LedgerMainTBLBindingNavigator.BindingSource = LedgerMainTBLBindingSource;
            LedgerMainTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            LedgerMainTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            LedgerMainTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, LedgerMainTBLBindingNavigatorSaveItem });
            LedgerMainTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            LedgerMainTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            LedgerMainTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            LedgerMainTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            LedgerMainTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            LedgerMainTBLBindingNavigator.Name = "LedgerMainTBLBindingNavigator";
            LedgerMainTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            LedgerMainTBLBindingNavigator.Size = new System.Drawing.Size(1169, 25);
            LedgerMainTBLBindingNavigator.TabIndex = 0;
            LedgerMainTBLBindingNavigator.Text = "BindingNavigator1";
            LedgerMainTBLBindingNavigator.Visible = false;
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
            BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9.0F);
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
            // LedgerMainTBLBindingNavigatorSaveItem
            // 
            LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            LedgerMainTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("LedgerMainTBLBindingNavigatorSaveItem.Image");
            LedgerMainTBLBindingNavigatorSaveItem.Name = "LedgerMainTBLBindingNavigatorSaveItem";
            LedgerMainTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            LedgerMainTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // LedgerMainTBLDataGridView
            // 
            LedgerMainTBLDataGridView.AllowUserToAddRows = false;
            LedgerMainTBLDataGridView.AllowUserToDeleteRows = false;
            LedgerMainTBLDataGridView.AutoGenerateColumns = false;
            LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White;
            LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, Ledger2, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, LedVoucherType, LedID });
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.White;
            dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
            LedgerMainTBLDataGridView.Location = new System.Drawing.Point(17, 81);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.RowTemplate.Height = 26;
            LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new System.Drawing.Size(594, 158);
            LedgerMainTBLDataGridView.TabIndex = 1;
            LedgerMainTBLDataGridView.Visible = false;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "LedDate";
            dataGridViewCellStyle2.Format = "d";
            dataGridViewCellStyle2.NullValue = null;
            DataGridViewTextBoxColumn5.DefaultCellStyle = dataGridViewCellStyle2;
            DataGridViewTextBoxColumn5.HeaderText = "Date";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            DataGridViewTextBoxColumn5.Width = 80;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate";
            DataGridViewTextBoxColumn22.HeaderText = "StatementDt";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            DataGridViewTextBoxColumn22.Visible = false;
            DataGridViewTextBoxColumn22.Width = 80;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus";
            DataGridViewTextBoxColumn23.HeaderText = "Status";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Visible = false;
            DataGridViewTextBoxColumn23.Width = 80;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription";
            DataGridViewTextBoxColumn24.HeaderText = "Description";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            DataGridViewTextBoxColumn24.Visible = false;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate";
            DataGridViewTextBoxColumn21.HeaderText = "ChqueDate";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            DataGridViewTextBoxColumn21.Visible = false;
            DataGridViewTextBoxColumn21.Width = 80;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo";
            DataGridViewTextBoxColumn20.HeaderText = "Chq No.";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            DataGridViewTextBoxColumn20.Visible = false;
            DataGridViewTextBoxColumn20.Width = 80;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherName";
            DataGridViewTextBoxColumn2.HeaderText = "Voucher";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            DataGridViewTextBoxColumn2.Width = 80;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "LedBranch";
            DataGridViewTextBoxColumn4.HeaderText = "Branch";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            DataGridViewTextBoxColumn4.Width = 80;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber";
            DataGridViewTextBoxColumn6.HeaderText = "Vc No.";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            DataGridViewTextBoxColumn6.Width = 75;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn7.HeaderText = "Ledger";
            DataGridViewTextBoxColumn7.MinimumWidth = 100;
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // Ledger2
            // 
            Ledger2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            Ledger2.DataPropertyName = "Ledger2";
            Ledger2.HeaderText = "Ledger";
            Ledger2.MinimumWidth = 100;
            Ledger2.Name = "Ledger2";
            Ledger2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration";
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            DataGridViewTextBoxColumn11.DefaultCellStyle = dataGridViewCellStyle3;
            DataGridViewTextBoxColumn11.HeaderText = "Narration";
            DataGridViewTextBoxColumn11.MinimumWidth = 100;
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "LedDr";
            dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle4.Format = "N2";
            dataGridViewCellStyle4.NullValue = null;
            DataGridViewTextBoxColumn8.DefaultCellStyle = dataGridViewCellStyle4;
            DataGridViewTextBoxColumn8.HeaderText = "Dr";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "LedCr";
            dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle5.Format = "N2";
            dataGridViewCellStyle5.NullValue = null;
            DataGridViewTextBoxColumn9.DefaultCellStyle = dataGridViewCellStyle5;
            DataGridViewTextBoxColumn9.HeaderText = "Cr";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance";
            dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle6.Format = "N2";
            dataGridViewCellStyle6.NullValue = null;
            DataGridViewTextBoxColumn10.DefaultCellStyle = dataGridViewCellStyle6;
            DataGridViewTextBoxColumn10.HeaderText = "Balance";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // LedVoucherType
            // 
            LedVoucherType.DataPropertyName = "LedVoucherType";
            LedVoucherType.HeaderText = "LedVoucherType";
            LedVoucherType.Name = "LedVoucherType";
            LedVoucherType.ReadOnly = true;
            LedVoucherType.Visible = false;
            // 
            // LedID
            // 
            LedID.DataPropertyName = "LedID";
            LedID.HeaderText = "LedID";
            LedID.Name = "LedID";
            LedID.ReadOnly = true;
            LedID.Visible = false;
            // 
            // StartDate
            // 
            StartDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            StartDate.Location = new System.Drawing.Point(100, 138);
            StartDate.Name = "StartDate";
            StartDate.Size = new System.Drawing.Size(153, 26);
            StartDate.TabIndex = 3;
            // 
            // EndDate
            // 
            EndDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            EndDate.Location = new System.Drawing.Point(100, 170);
            EndDate.Name = "EndDate";
            EndDate.Size = new System.Drawing.Size(153, 26);
            EndDate.TabIndex = 4;
            // 
            // VeryOldDate
            // 
            VeryOldDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            VeryOldDate.Location = new System.Drawing.Point(36, 27);
            VeryOldDate.Name = "VeryOldDate";
            VeryOldDate.Size = new System.Drawing.Size(123, 20);
            VeryOldDate.TabIndex = 8;
            VeryOldDate.Value = new System.DateTime(1800, 4, 11, 0, 0, 0, 0);
            // 
            // StartDateMin1
            // 
            StartDateMin1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            StartDateMin1.Location = new System.Drawing.Point(36, 53);
            StartDateMin1.Name = "StartDateMin1";
            StartDateMin1.Size = new System.Drawing.Size(123, 20);
            StartDateMin1.TabIndex = 9;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(TransactionsTBLDataGridView);
            Panel1.Controls.Add(RichTextBox1);
            Panel1.Controls.Add(Label5);
            Panel1.Controls.Add(cashorbanktxt);
            Panel1.Controls.Add(LedNameLabel);
            Panel1.Controls.Add(pdcpickerstart);
            Panel1.Controls.Add(LedNameTextBox);
            Panel1.Controls.Add(pdcpicker);
            Panel1.Controls.Add(GroupBox1);
            Panel1.Location = new System.Drawing.Point(3, 3);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(16, 18);
            Panel1.TabIndex = 402;
            // 
            // TransactionsTBLDataGridView
            // 
            TransactionsTBLDataGridView.AllowUserToAddRows = false;
            TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn66, MTotalCost });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            TransactionsTBLDataGridView.Location = new System.Drawing.Point(14, 107);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.ReadOnly = true;
            TransactionsTBLDataGridView.Size = new System.Drawing.Size(242, 133);
            TransactionsTBLDataGridView.TabIndex = 414;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "MVoucherName";
            DataGridViewTextBoxColumn3.HeaderText = "MVoucherName";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "MInvNo";
            dataGridViewCellStyle7.Format = "n0";
            DataGridViewTextBoxColumn13.DefaultCellStyle = dataGridViewCellStyle7;
            DataGridViewTextBoxColumn13.HeaderText = "MInvNo";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "MParty";
            DataGridViewTextBoxColumn14.HeaderText = "MParty";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "MReference";
            DataGridViewTextBoxColumn16.HeaderText = "MReference";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "MBranch";
            DataGridViewTextBoxColumn28.HeaderText = "MBranch";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "MSlNo";
            DataGridViewTextBoxColumn29.HeaderText = "MSlNo";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "MItemName";
            DataGridViewTextBoxColumn30.HeaderText = "MItemName";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "MQty";
            dataGridViewCellStyle8.Format = "n2";
            DataGridViewTextBoxColumn44.DefaultCellStyle = dataGridViewCellStyle8;
            DataGridViewTextBoxColumn44.HeaderText = "MQty";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            DataGridViewTextBoxColumn66.DataPropertyName = "MCostRate";
            dataGridViewCellStyle9.Format = "n3";
            DataGridViewTextBoxColumn66.DefaultCellStyle = dataGridViewCellStyle9;
            DataGridViewTextBoxColumn66.HeaderText = "MCostRate";
            DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // MTotalCost
            // 
            MTotalCost.DataPropertyName = "MTotalCost";
            dataGridViewCellStyle10.Format = "n3";
            MTotalCost.DefaultCellStyle = dataGridViewCellStyle10;
            MTotalCost.HeaderText = "MTotalCost";
            MTotalCost.Name = "MTotalCost";
            MTotalCost.ReadOnly = true;
            // 
            // TransactionsTBLBindingSource
            // 
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // RichTextBox1
            // 
            RichTextBox1.Location = new System.Drawing.Point(260, 107);
            RichTextBox1.Name = "RichTextBox1";
            RichTextBox1.Size = new System.Drawing.Size(147, 140);
            RichTextBox1.TabIndex = 403;
            RichTextBox1.Text = "";
            // 
            // cashorbanktxt
            // 
            cashorbanktxt.Location = new System.Drawing.Point(229, 52);
            cashorbanktxt.Name = "cashorbanktxt";
            cashorbanktxt.Size = new System.Drawing.Size(100, 20);
            cashorbanktxt.TabIndex = 413;
            // 
            // pdcpickerstart
            // 
            pdcpickerstart.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            pdcpickerstart.Location = new System.Drawing.Point(24, 10);
            pdcpickerstart.Name = "pdcpickerstart";
            pdcpickerstart.Size = new System.Drawing.Size(109, 20);
            pdcpickerstart.TabIndex = 412;
            // 
            // LedNameTextBox
            // 
            LedNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", LedgerHeadTblBindingSource, "LedName", true));
            LedNameTextBox.Location = new System.Drawing.Point(229, 29);
            LedNameTextBox.Name = "LedNameTextBox";
            LedNameTextBox.Size = new System.Drawing.Size(100, 20);
            LedNameTextBox.TabIndex = 396;
            // 
            // pdcpicker
            // 
            pdcpicker.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            pdcpicker.Location = new System.Drawing.Point(24, 39);
            pdcpicker.Name = "pdcpicker";
            pdcpicker.Size = new System.Drawing.Size(109, 20);
            pdcpicker.TabIndex = 406;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(RptBranchLabel1);
            GroupBox1.Controls.Add(RptIDLabel1);
            GroupBox1.Controls.Add(RptBranchTextBox1);
            GroupBox1.Controls.Add(RptTittleLabel1);
            GroupBox1.Controls.Add(RptIDTextBox1);
            GroupBox1.Controls.Add(RptTittleTextBox1);
            GroupBox1.Controls.Add(RptDateFrmAndToLabel1);
            GroupBox1.Controls.Add(Label1);
            GroupBox1.Controls.Add(RptDateFrmAndToTextBox1);
            GroupBox1.Controls.Add(Label2);
            GroupBox1.Controls.Add(ReportGeneratedAtLabel1);
            GroupBox1.Controls.Add(VeryOldDate);
            GroupBox1.Controls.Add(ReportGeneratedAtTextBox1);
            GroupBox1.Controls.Add(StartDateMin1);
            GroupBox1.Controls.Add(OpeningBalanceLabel1);
            GroupBox1.Controls.Add(OpeningBalanceTextBox1);
            GroupBox1.Location = new System.Drawing.Point(335, 10);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(98, 14);
            GroupBox1.TabIndex = 391;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // RptBranchTextBox1
            // 
            RptBranchTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptBranch", true));
            RptBranchTextBox1.Location = new System.Drawing.Point(368, 42);
            RptBranchTextBox1.Name = "RptBranchTextBox1";
            RptBranchTextBox1.Size = new System.Drawing.Size(100, 20);
            RptBranchTextBox1.TabIndex = 3;
            // 
            // RptIDTextBox1
            // 
            RptIDTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptID", true));
            RptIDTextBox1.Location = new System.Drawing.Point(368, 19);
            RptIDTextBox1.Name = "RptIDTextBox1";
            RptIDTextBox1.Size = new System.Drawing.Size(100, 20);
            RptIDTextBox1.TabIndex = 1;
            // 
            // RptTittleTextBox1
            // 
            RptTittleTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptTittle", true));
            RptTittleTextBox1.Location = new System.Drawing.Point(368, 68);
            RptTittleTextBox1.Name = "RptTittleTextBox1";
            RptTittleTextBox1.Size = new System.Drawing.Size(100, 20);
            RptTittleTextBox1.TabIndex = 5;
            // 
            // Label1
            // 
            Label1.Font = new System.Drawing.Font("Arial", 15.75F);
            Label1.ForeColor = System.Drawing.Color.Black;
            Label1.Location = new System.Drawing.Point(78, 102);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(40, 25);
            Label1.TabIndex = 378;
            Label1.Text = "0";
            Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // RptDateFrmAndToTextBox1
            // 
            RptDateFrmAndToTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
            RptDateFrmAndToTextBox1.Location = new System.Drawing.Point(368, 94);
            RptDateFrmAndToTextBox1.Name = "RptDateFrmAndToTextBox1";
            RptDateFrmAndToTextBox1.Size = new System.Drawing.Size(100, 20);
            RptDateFrmAndToTextBox1.TabIndex = 7;
            // 
            // Label2
            // 
            Label2.Font = new System.Drawing.Font("Arial", 15.75F);
            Label2.ForeColor = System.Drawing.Color.Black;
            Label2.Location = new System.Drawing.Point(32, 102);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(40, 25);
            Label2.TabIndex = 377;
            Label2.Text = "0";
            Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // ReportGeneratedAtTextBox1
            // 
            ReportGeneratedAtTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "ReportGeneratedAt", true));
            ReportGeneratedAtTextBox1.Location = new System.Drawing.Point(368, 120);
            ReportGeneratedAtTextBox1.Name = "ReportGeneratedAtTextBox1";
            ReportGeneratedAtTextBox1.Size = new System.Drawing.Size(100, 20);
            ReportGeneratedAtTextBox1.TabIndex = 9;
            // 
            // OpeningBalanceTextBox1
            // 
            OpeningBalanceTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "OpeningBalance", true));
            OpeningBalanceTextBox1.Location = new System.Drawing.Point(368, 146);
            OpeningBalanceTextBox1.Name = "OpeningBalanceTextBox1";
            OpeningBalanceTextBox1.Size = new System.Drawing.Size(100, 20);
            OpeningBalanceTextBox1.TabIndex = 11;
            // 
            // Panel3
            // 
            Panel3.BackColor = System.Drawing.SystemColors.ActiveBorder;
            Panel3.Controls.Add(LinkLabel1);
            Panel3.Controls.Add(Button11);
            Panel3.Controls.Add(StatusCombo);
            Panel3.Controls.Add(MoveLbl);
            Panel3.Controls.Add(Button9);
            Panel3.Controls.Add(Button10);
            Panel3.Controls.Add(AllCheck);
            Panel3.Controls.Add(BranchCombo);
            Panel3.Controls.Add(Button4);
            Panel3.Controls.Add(StartDate);
            Panel3.Controls.Add(EndDate);
            Panel3.Controls.Add(Button2);
            Panel3.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel3.Location = new System.Drawing.Point(3, 224);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(267, 289);
            Panel3.TabIndex = 390;
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.Location = new System.Drawing.Point(7, 266);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new System.Drawing.Size(85, 13);
            LinkLabel1.TabIndex = 451;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = "Show Bill Details";
            LinkLabel1.Visible = false;
            // 
            // Button11
            // 
            Button11.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button11.ForeColor = System.Drawing.Color.White;
            Button11.Location = new System.Drawing.Point(9, 73);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(91, 26);
            Button11.TabIndex = 445;
            Button11.Text = "Reconciliation";
            Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // StatusCombo
            // 
            StatusCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            StatusCombo.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            StatusCombo.FormattingEnabled = true;
            StatusCombo.Items.AddRange(new object[] { "Reconciled", "Not Reconciled", "All" });
            StatusCombo.Location = new System.Drawing.Point(100, 73);
            StatusCombo.Name = "StatusCombo";
            StatusCombo.Size = new System.Drawing.Size(153, 26);
            StatusCombo.TabIndex = 444;
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = System.Drawing.SystemColors.ActiveBorder;
            MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
            MoveLbl.Font = new System.Drawing.Font("Arial", 15.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            MoveLbl.ForeColor = System.Drawing.Color.Black;
            MoveLbl.Location = new System.Drawing.Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new System.Drawing.Size(267, 28);
            MoveLbl.TabIndex = 443;
            MoveLbl.Text = "Statement Of Accounts";
            MoveLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(9, 138);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(91, 26);
            Button9.TabIndex = 415;
            Button9.Text = "From Date";
            Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // Button10
            // 
            Button10.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.Location = new System.Drawing.Point(9, 170);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(91, 26);
            Button10.TabIndex = 416;
            Button10.Text = "To Date";
            Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // AllCheck
            // 
            AllCheck.AutoSize = true;
            AllCheck.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            AllCheck.ForeColor = System.Drawing.Color.White;
            AllCheck.Location = new System.Drawing.Point(58, 111);
            AllCheck.Name = "AllCheck";
            AllCheck.Size = new System.Drawing.Size(37, 17);
            AllCheck.TabIndex = 401;
            AllCheck.Text = "All";
            AllCheck.UseVisualStyleBackColor = false;
            // 
            // BranchCombo
            // 
            BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            BranchCombo.BackColor = System.Drawing.Color.White;
            BranchCombo.DataSource = BranchHeadTblBindingSource;
            BranchCombo.DisplayMember = "BranchName";
            BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            BranchCombo.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            BranchCombo.ForeColor = System.Drawing.Color.Black;
            BranchCombo.FormattingEnabled = true;
            BranchCombo.Location = new System.Drawing.Point(100, 106);
            BranchCombo.Name = "BranchCombo";
            BranchCombo.Size = new System.Drawing.Size(153, 26);
            BranchCombo.TabIndex = 390;
            // 
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(9, 204);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(244, 30);
            Button4.TabIndex = 357;
            Button4.Text = "Show Statement";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(9, 106);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(91, 26);
            Button2.TabIndex = 414;
            Button2.Text = "Branch";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Location = new System.Drawing.Point(9, 67);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(89, 21);
            Button7.TabIndex = 398;
            Button7.Text = "Print Template";
            Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // TemplateCmb
            // 
            TemplateCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            TemplateCmb.FormattingEnabled = true;
            TemplateCmb.Location = new System.Drawing.Point(98, 67);
            TemplateCmb.Name = "TemplateCmb";
            TemplateCmb.Size = new System.Drawing.Size(221, 21);
            TemplateCmb.TabIndex = 397;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(319, 67);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(69, 21);
            Button3.TabIndex = 396;
            Button3.Text = "Preview";
            Button3.UseVisualStyleBackColor = false;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // OpBal
            // 
            OpBal.BackColor = System.Drawing.Color.White;
            OpBal.Dock = System.Windows.Forms.DockStyle.Right;
            OpBal.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            OpBal.ForeColor = System.Drawing.Color.Black;
            OpBal.Location = new System.Drawing.Point(117, 0);
            OpBal.Name = "OpBal";
            OpBal.Size = new System.Drawing.Size(126, 21);
            OpBal.TabIndex = 391;
            OpBal.Text = "0";
            OpBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // DashBordCalcTimer
            // 
            DashBordCalcTimer.Interval = 200;
            // 
            // Label3
            // 
            Label3.BackColor = System.Drawing.Color.White;
            Label3.Dock = System.Windows.Forms.DockStyle.Right;
            Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            Label3.ForeColor = System.Drawing.Color.Black;
            Label3.Location = new System.Drawing.Point(45, 0);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(72, 21);
            Label3.TabIndex = 393;
            Label3.Text = "Opening : ";
            Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            ReportDataSource1.Name = "CompanyHead";
            ReportDataSource1.Value = CompanyTBLBindingSource;
            ReportDataSource2.Name = "ReportTittle";
            ReportDataSource2.Value = ReportTittleBindingSource;
            ReportDataSource3.Name = "Statement";
            ReportDataSource3.Value = LedgerMainTBLBindingSource;
            ReportDataSource4.Name = "Party";
            ReportDataSource4.Value = LedgerHeadTblBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.StandardStatement.rdlc";
            ReportViewer1.Location = new System.Drawing.Point(617, 133);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.Size = new System.Drawing.Size(383, 145);
            ReportViewer1.TabIndex = 394;
            ReportViewer1.Visible = false;
            // 
            // CompanyTBLTableAdapter
            // 
            CompanyTBLTableAdapter.ClearBeforeFill = true;
            // 
            // ReportTittleTableAdapter
            // 
            ReportTittleTableAdapter.ClearBeforeFill = true;
            // 
            // RptIDLabel
            // 
            RptIDLabel.AutoSize = true;
            RptIDLabel.Location = new System.Drawing.Point(853, 346);
            RptIDLabel.Name = "RptIDLabel";
            RptIDLabel.Size = new System.Drawing.Size(41, 13);
            RptIDLabel.TabIndex = 0;
            RptIDLabel.Text = "Rpt ID:";
            // 
            // RptIDTextBox
            // 
            RptIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptID", true));
            RptIDTextBox.Location = new System.Drawing.Point(970, 343);
            RptIDTextBox.Name = "RptIDTextBox";
            RptIDTextBox.Size = new System.Drawing.Size(100, 20);
            RptIDTextBox.TabIndex = 1;
            // 
            // RptBranchLabel
            // 
            RptBranchLabel.AutoSize = true;
            RptBranchLabel.Location = new System.Drawing.Point(853, 372);
            RptBranchLabel.Name = "RptBranchLabel";
            RptBranchLabel.Size = new System.Drawing.Size(64, 13);
            RptBranchLabel.TabIndex = 2;
            RptBranchLabel.Text = "Rpt Branch:";
            // 
            // RptBranchTextBox
            // 
            RptBranchTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptBranch", true));
            RptBranchTextBox.Location = new System.Drawing.Point(970, 369);
            RptBranchTextBox.Name = "RptBranchTextBox";
            RptBranchTextBox.Size = new System.Drawing.Size(100, 20);
            RptBranchTextBox.TabIndex = 3;
            // 
            // RptTittleLabel
            // 
            RptTittleLabel.AutoSize = true;
            RptTittleLabel.Location = new System.Drawing.Point(853, 398);
            RptTittleLabel.Name = "RptTittleLabel";
            RptTittleLabel.Size = new System.Drawing.Size(53, 13);
            RptTittleLabel.TabIndex = 4;
            RptTittleLabel.Text = "Rpt Tittle:";
            // 
            // RptTittleTextBox
            // 
            RptTittleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptTittle", true));
            RptTittleTextBox.Location = new System.Drawing.Point(970, 395);
            RptTittleTextBox.Name = "RptTittleTextBox";
            RptTittleTextBox.Size = new System.Drawing.Size(100, 20);
            RptTittleTextBox.TabIndex = 5;
            // 
            // RptDateFrmAndToLabel
            // 
            RptDateFrmAndToLabel.AutoSize = true;
            RptDateFrmAndToLabel.Location = new System.Drawing.Point(853, 424);
            RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel";
            RptDateFrmAndToLabel.Size = new System.Drawing.Size(111, 13);
            RptDateFrmAndToLabel.TabIndex = 6;
            RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:";
            // 
            // RptDateFrmAndToTextBox
            // 
            RptDateFrmAndToTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
            RptDateFrmAndToTextBox.Location = new System.Drawing.Point(970, 421);
            RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox";
            RptDateFrmAndToTextBox.Size = new System.Drawing.Size(100, 20);
            RptDateFrmAndToTextBox.TabIndex = 7;
            // 
            // ReportGeneratedAtLabel
            // 
            ReportGeneratedAtLabel.AutoSize = true;
            ReportGeneratedAtLabel.Location = new System.Drawing.Point(853, 450);
            ReportGeneratedAtLabel.Name = "ReportGeneratedAtLabel";
            ReportGeneratedAtLabel.Size = new System.Drawing.Size(108, 13);
            ReportGeneratedAtLabel.TabIndex = 8;
            ReportGeneratedAtLabel.Text = "Report Generated At:";
            // 
            // ReportGeneratedAtTextBox
            // 
            ReportGeneratedAtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "ReportGeneratedAt", true));
            ReportGeneratedAtTextBox.Location = new System.Drawing.Point(970, 447);
            ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox";
            ReportGeneratedAtTextBox.Size = new System.Drawing.Size(100, 20);
            ReportGeneratedAtTextBox.TabIndex = 9;
            // 
            // OpeningBalanceLabel
            // 
            OpeningBalanceLabel.AutoSize = true;
            OpeningBalanceLabel.Location = new System.Drawing.Point(853, 476);
            OpeningBalanceLabel.Name = "OpeningBalanceLabel";
            OpeningBalanceLabel.Size = new System.Drawing.Size(92, 13);
            OpeningBalanceLabel.TabIndex = 10;
            OpeningBalanceLabel.Text = "Opening Balance:";
            // 
            // OpeningBalanceTextBox
            // 
            OpeningBalanceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "OpeningBalance", true));
            OpeningBalanceTextBox.Location = new System.Drawing.Point(970, 473);
            OpeningBalanceTextBox.Name = "OpeningBalanceTextBox";
            OpeningBalanceTextBox.Size = new System.Drawing.Size(100, 20);
            OpeningBalanceTextBox.TabIndex = 11;
            // 
            // RptIDLabel1
            // 
            RptIDLabel1.AutoSize = true;
            RptIDLabel1.Location = new System.Drawing.Point(321, 22);
            RptIDLabel1.Name = "RptIDLabel1";
            RptIDLabel1.Size = new System.Drawing.Size(41, 13);
            RptIDLabel1.TabIndex = 0;
            RptIDLabel1.Text = "Rpt ID:";
            // 
            // RptBranchLabel1
            // 
            RptBranchLabel1.AutoSize = true;
            RptBranchLabel1.Location = new System.Drawing.Point(251, 45);
            RptBranchLabel1.Name = "RptBranchLabel1";
            RptBranchLabel1.Size = new System.Drawing.Size(64, 13);
            RptBranchLabel1.TabIndex = 2;
            RptBranchLabel1.Text = "Rpt Branch:";
            // 
            // RptTittleLabel1
            // 
            RptTittleLabel1.AutoSize = true;
            RptTittleLabel1.Location = new System.Drawing.Point(251, 71);
            RptTittleLabel1.Name = "RptTittleLabel1";
            RptTittleLabel1.Size = new System.Drawing.Size(53, 13);
            RptTittleLabel1.TabIndex = 4;
            RptTittleLabel1.Text = "Rpt Tittle:";
            // 
            // RptDateFrmAndToLabel1
            // 
            RptDateFrmAndToLabel1.AutoSize = true;
            RptDateFrmAndToLabel1.Location = new System.Drawing.Point(251, 97);
            RptDateFrmAndToLabel1.Name = "RptDateFrmAndToLabel1";
            RptDateFrmAndToLabel1.Size = new System.Drawing.Size(111, 13);
            RptDateFrmAndToLabel1.TabIndex = 6;
            RptDateFrmAndToLabel1.Text = "Rpt Date Frm And To:";
            // 
            // ReportGeneratedAtLabel1
            // 
            ReportGeneratedAtLabel1.AutoSize = true;
            ReportGeneratedAtLabel1.Location = new System.Drawing.Point(251, 123);
            ReportGeneratedAtLabel1.Name = "ReportGeneratedAtLabel1";
            ReportGeneratedAtLabel1.Size = new System.Drawing.Size(108, 13);
            ReportGeneratedAtLabel1.TabIndex = 8;
            ReportGeneratedAtLabel1.Text = "Report Generated At:";
            // 
            // OpeningBalanceLabel1
            // 
            OpeningBalanceLabel1.AutoSize = true;
            OpeningBalanceLabel1.Location = new System.Drawing.Point(251, 149);
            OpeningBalanceLabel1.Name = "OpeningBalanceLabel1";
            OpeningBalanceLabel1.Size = new System.Drawing.Size(92, 13);
            OpeningBalanceLabel1.TabIndex = 10;
            OpeningBalanceLabel1.Text = "Opening Balance:";
            // 
            // LedNameLabel
            // 
            LedNameLabel.AutoSize = true;
            LedNameLabel.Location = new System.Drawing.Point(164, 32);
            LedNameLabel.Name = "LedNameLabel";
            LedNameLabel.Size = new System.Drawing.Size(59, 13);
            LedNameLabel.TabIndex = 395;
            LedNameLabel.Text = "Led Name:";
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Location = new System.Drawing.Point(157, 55);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(70, 13);
            Label5.TabIndex = 414;
            Label5.Text = "Cash or bank";
            // 
            // TotalBtn
            // 
            TotalBtn.Dock = System.Windows.Forms.DockStyle.Fill;
            TotalBtn.Image = (System.Drawing.Image)resources.GetObject("TotalBtn.Image");
            TotalBtn.Location = new System.Drawing.Point(0, 21);
            TotalBtn.Name = "TotalBtn";
            TotalBtn.Size = new System.Drawing.Size(1165, 563);
            TotalBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            TotalBtn.TabIndex = 395;
            TotalBtn.TabStop = false;
            // 
            // CheckBox2
            // 
            CheckBox2.AutoSize = true;
            CheckBox2.BackColor = System.Drawing.Color.White;
            CheckBox2.Location = new System.Drawing.Point(293, 36);
            CheckBox2.Name = "CheckBox2";
            CheckBox2.Size = new System.Drawing.Size(93, 17);
            CheckBox2.TabIndex = 398;
            CheckBox2.Text = "Reconciliation";
            CheckBox2.UseVisualStyleBackColor = false;
            // 
            // StatusUpdBtn
            // 
            StatusUpdBtn.BackColor = System.Drawing.Color.Crimson;
            StatusUpdBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            StatusUpdBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            StatusUpdBtn.FlatAppearance.BorderSize = 0;
            StatusUpdBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            StatusUpdBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            StatusUpdBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            StatusUpdBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            StatusUpdBtn.ForeColor = System.Drawing.Color.White;
            StatusUpdBtn.Location = new System.Drawing.Point(292, 7);
            StatusUpdBtn.Name = "StatusUpdBtn";
            StatusUpdBtn.Size = new System.Drawing.Size(237, 26);
            StatusUpdBtn.TabIndex = 399;
            StatusUpdBtn.Text = "Edit Reconciliation Status (Ctrl+E)";
            StatusUpdBtn.UseVisualStyleBackColor = false;
            StatusUpdBtn.Visible = false;
            // 
            // clickload
            // 
            clickload.Enabled = true;
            clickload.Interval = 1000;
            // 
            // Timer1
            // 
            Timer1.Enabled = true;
            Timer1.Interval = 1000;
            // 
            // pdcLBL
            // 
            pdcLBL.BackColor = System.Drawing.Color.Moccasin;
            pdcLBL.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            pdcLBL.ForeColor = System.Drawing.Color.Black;
            pdcLBL.Location = new System.Drawing.Point(65, 74);
            pdcLBL.Name = "pdcLBL";
            pdcLBL.Size = new System.Drawing.Size(129, 16);
            pdcLBL.TabIndex = 394;
            pdcLBL.Text = "0";
            pdcLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Panel4
            // 
            Panel4.BackColor = System.Drawing.Color.White;
            Panel4.Controls.Add(Panel11);
            Panel4.Controls.Add(Panel9);
            Panel4.Dock = System.Windows.Forms.DockStyle.Bottom;
            Panel4.Location = new System.Drawing.Point(273, 639);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(1165, 100);
            Panel4.TabIndex = 400;
            Panel4.Visible = false;
            // 
            // Panel11
            // 
            Panel11.Controls.Add(Label10);
            Panel11.Controls.Add(Label9);
            Panel11.Controls.Add(Label8);
            Panel11.Controls.Add(pdcLBL);
            Panel11.Controls.Add(Label7);
            Panel11.Controls.Add(Label6);
            Panel11.Controls.Add(bal);
            Panel11.Controls.Add(openingg);
            Panel11.Controls.Add(totalcr);
            Panel11.Controls.Add(totaldr);
            Panel11.Dock = System.Windows.Forms.DockStyle.Right;
            Panel11.Location = new System.Drawing.Point(557, 0);
            Panel11.Name = "Panel11";
            Panel11.Size = new System.Drawing.Size(205, 100);
            Panel11.TabIndex = 414;
            // 
            // Label10
            // 
            Label10.BackColor = System.Drawing.Color.Moccasin;
            Label10.Location = new System.Drawing.Point(3, 74);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(62, 16);
            Label10.TabIndex = 8;
            Label10.Text = "Post Dated";
            // 
            // Label9
            // 
            Label9.BackColor = System.Drawing.Color.Gainsboro;
            Label9.Location = new System.Drawing.Point(3, 57);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(62, 16);
            Label9.TabIndex = 7;
            Label9.Text = "Balance";
            // 
            // Label8
            // 
            Label8.BackColor = System.Drawing.Color.Gainsboro;
            Label8.Location = new System.Drawing.Point(3, 40);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(62, 16);
            Label8.TabIndex = 6;
            Label8.Text = "Cr";
            // 
            // Label7
            // 
            Label7.BackColor = System.Drawing.Color.Gainsboro;
            Label7.Location = new System.Drawing.Point(3, 23);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(62, 16);
            Label7.TabIndex = 5;
            Label7.Text = "Dr";
            // 
            // Label6
            // 
            Label6.BackColor = System.Drawing.Color.Gainsboro;
            Label6.Location = new System.Drawing.Point(3, 6);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(62, 16);
            Label6.TabIndex = 4;
            Label6.Text = "Opening";
            // 
            // bal
            // 
            bal.BackColor = System.Drawing.Color.Gainsboro;
            bal.Location = new System.Drawing.Point(65, 57);
            bal.Name = "bal";
            bal.Size = new System.Drawing.Size(129, 16);
            bal.TabIndex = 3;
            bal.Text = "0.00";
            bal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // openingg
            // 
            openingg.BackColor = System.Drawing.Color.Gainsboro;
            openingg.Location = new System.Drawing.Point(65, 6);
            openingg.Name = "openingg";
            openingg.Size = new System.Drawing.Size(129, 16);
            openingg.TabIndex = 2;
            openingg.Text = "0.00";
            openingg.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // totalcr
            // 
            totalcr.BackColor = System.Drawing.Color.Gainsboro;
            totalcr.Location = new System.Drawing.Point(65, 40);
            totalcr.Name = "totalcr";
            totalcr.Size = new System.Drawing.Size(129, 16);
            totalcr.TabIndex = 1;
            totalcr.Text = "0.00";
            totalcr.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // totaldr
            // 
            totaldr.BackColor = System.Drawing.Color.Gainsboro;
            totaldr.Location = new System.Drawing.Point(65, 23);
            totaldr.Name = "totaldr";
            totaldr.Size = new System.Drawing.Size(129, 16);
            totaldr.TabIndex = 0;
            totaldr.Text = "0.00";
            totaldr.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Panel9
            // 
            Panel9.Controls.Add(SentWhatsAppLink);
            Panel9.Controls.Add(Button3);
            Panel9.Controls.Add(LinkLabel2);
            Panel9.Controls.Add(TemplateCmb);
            Panel9.Controls.Add(Button7);
            Panel9.Dock = System.Windows.Forms.DockStyle.Right;
            Panel9.Location = new System.Drawing.Point(762, 0);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(403, 100);
            Panel9.TabIndex = 413;
            Panel9.Visible = false;
            // 
            // SentWhatsAppLink
            // 
            SentWhatsAppLink.AutoSize = true;
            SentWhatsAppLink.BackColor = System.Drawing.Color.White;
            SentWhatsAppLink.ForeColor = System.Drawing.Color.White;
            SentWhatsAppLink.LinkColor = System.Drawing.Color.Blue;
            SentWhatsAppLink.Location = new System.Drawing.Point(303, 26);
            SentWhatsAppLink.Name = "SentWhatsAppLink";
            SentWhatsAppLink.Size = new System.Drawing.Size(85, 13);
            SentWhatsAppLink.TabIndex = 22265;
            SentWhatsAppLink.TabStop = true;
            SentWhatsAppLink.Text = "Send WhatsApp";
            // 
            // LinkLabel2
            // 
            LinkLabel2.AutoSize = true;
            LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight;
            LinkLabel2.LinkColor = System.Drawing.Color.Blue;
            LinkLabel2.Location = new System.Drawing.Point(257, 70);
            LinkLabel2.Name = "LinkLabel2";
            LinkLabel2.Size = new System.Drawing.Size(45, 13);
            LinkLabel2.TabIndex = 412;
            LinkLabel2.TabStop = true;
            LinkLabel2.Text = "Settings";
            // 
            // FillByLedLedgerNameStatementToolStrip
            // 
            FillByLedLedgerNameStatementToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedLedgerNameToolStripLabel, LedLedgerNameToolStripTextBox, FillByLedLedgerNameStatementToolStripButton });
            FillByLedLedgerNameStatementToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedLedgerNameStatementToolStrip.Name = "FillByLedLedgerNameStatementToolStrip";
            FillByLedLedgerNameStatementToolStrip.Size = new System.Drawing.Size(1336, 25);
            FillByLedLedgerNameStatementToolStrip.TabIndex = 401;
            FillByLedLedgerNameStatementToolStrip.Text = "FillByLedLedgerNameStatementToolStrip";
            FillByLedLedgerNameStatementToolStrip.Visible = false;
            // 
            // LedLedgerNameToolStripLabel
            // 
            LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel";
            LedLedgerNameToolStripLabel.Size = new System.Drawing.Size(97, 22);
            LedLedgerNameToolStripLabel.Text = "LedLedgerName:";
            // 
            // LedLedgerNameToolStripTextBox
            // 
            LedLedgerNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox";
            LedLedgerNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedLedgerNameStatementToolStripButton
            // 
            FillByLedLedgerNameStatementToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedLedgerNameStatementToolStripButton.Name = "FillByLedLedgerNameStatementToolStripButton";
            FillByLedLedgerNameStatementToolStripButton.Size = new System.Drawing.Size(180, 22);
            FillByLedLedgerNameStatementToolStripButton.Text = "FillByLedLedgerNameStatement";
            // 
            // FillByLedLedgerNameLedBranchLedgerToolStrip
            // 
            FillByLedLedgerNameLedBranchLedgerToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedLedgerNameToolStripLabel1, LedLedgerNameToolStripTextBox1, LedBranchToolStripLabel, LedBranchToolStripTextBox, FillByLedLedgerNameLedBranchLedgerToolStripButton });
            FillByLedLedgerNameLedBranchLedgerToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedLedgerNameLedBranchLedgerToolStrip.Name = "FillByLedLedgerNameLedBranchLedgerToolStrip";
            FillByLedLedgerNameLedBranchLedgerToolStrip.Size = new System.Drawing.Size(1438, 25);
            FillByLedLedgerNameLedBranchLedgerToolStrip.TabIndex = 402;
            FillByLedLedgerNameLedBranchLedgerToolStrip.Text = "FillByLedLedgerNameLedBranchLedgerToolStrip";
            FillByLedLedgerNameLedBranchLedgerToolStrip.Visible = false;
            // 
            // LedLedgerNameToolStripLabel1
            // 
            LedLedgerNameToolStripLabel1.Name = "LedLedgerNameToolStripLabel1";
            LedLedgerNameToolStripLabel1.Size = new System.Drawing.Size(97, 22);
            LedLedgerNameToolStripLabel1.Text = "LedLedgerName:";
            // 
            // LedLedgerNameToolStripTextBox1
            // 
            LedLedgerNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1";
            LedLedgerNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedBranchToolStripLabel
            // 
            LedBranchToolStripLabel.Name = "LedBranchToolStripLabel";
            LedBranchToolStripLabel.Size = new System.Drawing.Size(66, 22);
            LedBranchToolStripLabel.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox
            // 
            LedBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox";
            LedBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedLedgerNameLedBranchLedgerToolStripButton
            // 
            FillByLedLedgerNameLedBranchLedgerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedLedgerNameLedBranchLedgerToolStripButton.Name = "FillByLedLedgerNameLedBranchLedgerToolStripButton";
            FillByLedLedgerNameLedBranchLedgerToolStripButton.Size = new System.Drawing.Size(218, 22);
            FillByLedLedgerNameLedBranchLedgerToolStripButton.Text = "FillByLedLedgerNameLedBranchLedger";
            // 
            // FillByLedLedgerNameLedBranchLedDateToolStrip
            // 
            FillByLedLedgerNameLedBranchLedDateToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedLedgerNameToolStripLabel2, LedLedgerNameToolStripTextBox2, LedBranchToolStripLabel1, LedBranchToolStripTextBox1, LedDateToolStripLabel, LedDateToolStripTextBox, LedDate2ToolStripLabel, LedDate2ToolStripTextBox, FillByLedLedgerNameLedBranchLedDateToolStripButton });
            FillByLedLedgerNameLedBranchLedDateToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedLedgerNameLedBranchLedDateToolStrip.Name = "FillByLedLedgerNameLedBranchLedDateToolStrip";
            FillByLedLedgerNameLedBranchLedDateToolStrip.Size = new System.Drawing.Size(1336, 25);
            FillByLedLedgerNameLedBranchLedDateToolStrip.TabIndex = 403;
            FillByLedLedgerNameLedBranchLedDateToolStrip.Text = "FillByLedLedgerNameLedBranchLedDateToolStrip";
            FillByLedLedgerNameLedBranchLedDateToolStrip.Visible = false;
            // 
            // LedLedgerNameToolStripLabel2
            // 
            LedLedgerNameToolStripLabel2.Name = "LedLedgerNameToolStripLabel2";
            LedLedgerNameToolStripLabel2.Size = new System.Drawing.Size(97, 22);
            LedLedgerNameToolStripLabel2.Text = "LedLedgerName:";
            // 
            // LedLedgerNameToolStripTextBox2
            // 
            LedLedgerNameToolStripTextBox2.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedLedgerNameToolStripTextBox2.Name = "LedLedgerNameToolStripTextBox2";
            LedLedgerNameToolStripTextBox2.Size = new System.Drawing.Size(100, 25);
            // 
            // LedBranchToolStripLabel1
            // 
            LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1";
            LedBranchToolStripLabel1.Size = new System.Drawing.Size(66, 22);
            LedBranchToolStripLabel1.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox1
            // 
            LedBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1";
            LedBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDateToolStripLabel
            // 
            LedDateToolStripLabel.Name = "LedDateToolStripLabel";
            LedDateToolStripLabel.Size = new System.Drawing.Size(53, 22);
            LedDateToolStripLabel.Text = "LedDate:";
            // 
            // LedDateToolStripTextBox
            // 
            LedDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedDateToolStripTextBox.Name = "LedDateToolStripTextBox";
            LedDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDate2ToolStripLabel
            // 
            LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel";
            LedDate2ToolStripLabel.Size = new System.Drawing.Size(59, 22);
            LedDate2ToolStripLabel.Text = "LedDate2:";
            // 
            // LedDate2ToolStripTextBox
            // 
            LedDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox";
            LedDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedLedgerNameLedBranchLedDateToolStripButton
            // 
            FillByLedLedgerNameLedBranchLedDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedLedgerNameLedBranchLedDateToolStripButton.Name = "FillByLedLedgerNameLedBranchLedDateToolStripButton";
            FillByLedLedgerNameLedBranchLedDateToolStripButton.Size = new System.Drawing.Size(225, 22);
            FillByLedLedgerNameLedBranchLedDateToolStripButton.Text = "FillByLedLedgerNameLedBranchLedDate";
            // 
            // FillByLedLedgerNameLedDateRangeToolStrip
            // 
            FillByLedLedgerNameLedDateRangeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedLedgerNameToolStripLabel3, LedLedgerNameToolStripTextBox3, LedDateToolStripLabel1, LedDateToolStripTextBox1, LedDate2ToolStripLabel1, LedDate2ToolStripTextBox1, FillByLedLedgerNameLedDateRangeToolStripButton });
            FillByLedLedgerNameLedDateRangeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedLedgerNameLedDateRangeToolStrip.Name = "FillByLedLedgerNameLedDateRangeToolStrip";
            FillByLedLedgerNameLedDateRangeToolStrip.Size = new System.Drawing.Size(1336, 25);
            FillByLedLedgerNameLedDateRangeToolStrip.TabIndex = 404;
            FillByLedLedgerNameLedDateRangeToolStrip.Text = "FillByLedLedgerNameLedDateRangeToolStrip";
            FillByLedLedgerNameLedDateRangeToolStrip.Visible = false;
            // 
            // LedLedgerNameToolStripLabel3
            // 
            LedLedgerNameToolStripLabel3.Name = "LedLedgerNameToolStripLabel3";
            LedLedgerNameToolStripLabel3.Size = new System.Drawing.Size(97, 22);
            LedLedgerNameToolStripLabel3.Text = "LedLedgerName:";
            // 
            // LedLedgerNameToolStripTextBox3
            // 
            LedLedgerNameToolStripTextBox3.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedLedgerNameToolStripTextBox3.Name = "LedLedgerNameToolStripTextBox3";
            LedLedgerNameToolStripTextBox3.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDateToolStripLabel1
            // 
            LedDateToolStripLabel1.Name = "LedDateToolStripLabel1";
            LedDateToolStripLabel1.Size = new System.Drawing.Size(53, 22);
            LedDateToolStripLabel1.Text = "LedDate:";
            // 
            // LedDateToolStripTextBox1
            // 
            LedDateToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedDateToolStripTextBox1.Name = "LedDateToolStripTextBox1";
            LedDateToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDate2ToolStripLabel1
            // 
            LedDate2ToolStripLabel1.Name = "LedDate2ToolStripLabel1";
            LedDate2ToolStripLabel1.Size = new System.Drawing.Size(59, 22);
            LedDate2ToolStripLabel1.Text = "LedDate2:";
            // 
            // LedDate2ToolStripTextBox1
            // 
            LedDate2ToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedDate2ToolStripTextBox1.Name = "LedDate2ToolStripTextBox1";
            LedDate2ToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedLedgerNameLedDateRangeToolStripButton
            // 
            FillByLedLedgerNameLedDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedLedgerNameLedDateRangeToolStripButton.Name = "FillByLedLedgerNameLedDateRangeToolStripButton";
            FillByLedLedgerNameLedDateRangeToolStripButton.Size = new System.Drawing.Size(202, 22);
            FillByLedLedgerNameLedDateRangeToolStripButton.Text = "FillByLedLedgerNameLedDateRange";
            // 
            // CheckBox3
            // 
            CheckBox3.AutoSize = true;
            CheckBox3.BackColor = System.Drawing.Color.White;
            CheckBox3.Location = new System.Drawing.Point(392, 36);
            CheckBox3.Name = "CheckBox3";
            CheckBox3.Size = new System.Drawing.Size(137, 17);
            CheckBox3.TabIndex = 405;
            CheckBox3.Text = "Sort By Statement Date";
            CheckBox3.UseVisualStyleBackColor = false;
            CheckBox3.Visible = false;
            // 
            // ContextMenuStrip1
            // 
            ContextMenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { ReDesignTemplateToolStripMenuItem, ImportNewTemplatesFromStoreToolStripMenuItem, ImportTemplatesFromFileToolStripMenuItem, CopyTemplateToolStripMenuItem, DeleteTemplateToolStripMenuItem, RefreshTemplateToolStripMenuItem });
            ContextMenuStrip1.Name = "ContextMenuStrip1";
            ContextMenuStrip1.Size = new System.Drawing.Size(255, 136);
            // 
            // ReDesignTemplateToolStripMenuItem
            // 
            ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem";
            ReDesignTemplateToolStripMenuItem.Size = new System.Drawing.Size(254, 22);
            ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template";
            // 
            // ImportNewTemplatesFromStoreToolStripMenuItem
            // 
            ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem";
            ImportNewTemplatesFromStoreToolStripMenuItem.Size = new System.Drawing.Size(254, 22);
            ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store";
            // 
            // ImportTemplatesFromFileToolStripMenuItem
            // 
            ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem";
            ImportTemplatesFromFileToolStripMenuItem.Size = new System.Drawing.Size(254, 22);
            ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File";
            // 
            // CopyTemplateToolStripMenuItem
            // 
            CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem";
            CopyTemplateToolStripMenuItem.Size = new System.Drawing.Size(254, 22);
            CopyTemplateToolStripMenuItem.Text = "Copy Template";
            // 
            // DeleteTemplateToolStripMenuItem
            // 
            DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem";
            DeleteTemplateToolStripMenuItem.Size = new System.Drawing.Size(254, 22);
            DeleteTemplateToolStripMenuItem.Text = "Delete Template";
            // 
            // RefreshTemplateToolStripMenuItem
            // 
            RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem";
            RefreshTemplateToolStripMenuItem.Size = new System.Drawing.Size(254, 22);
            RefreshTemplateToolStripMenuItem.Text = "Refresh Template";
            // 
            // FillByLedNameAnyWhereToolStrip
            // 
            FillByLedNameAnyWhereToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedNameToolStripLabel, LedNameToolStripTextBox, FillByLedNameAnyWhereToolStripButton });
            FillByLedNameAnyWhereToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedNameAnyWhereToolStrip.Name = "FillByLedNameAnyWhereToolStrip";
            FillByLedNameAnyWhereToolStrip.Size = new System.Drawing.Size(1329, 25);
            FillByLedNameAnyWhereToolStrip.TabIndex = 406;
            FillByLedNameAnyWhereToolStrip.Text = "FillByLedNameAnyWhereToolStrip";
            FillByLedNameAnyWhereToolStrip.Visible = false;
            // 
            // LedNameToolStripLabel
            // 
            LedNameToolStripLabel.Name = "LedNameToolStripLabel";
            LedNameToolStripLabel.Size = new System.Drawing.Size(61, 22);
            LedNameToolStripLabel.Text = "LedName:";
            // 
            // LedNameToolStripTextBox
            // 
            LedNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedNameToolStripTextBox.Name = "LedNameToolStripTextBox";
            LedNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedNameAnyWhereToolStripButton
            // 
            FillByLedNameAnyWhereToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedNameAnyWhereToolStripButton.Name = "FillByLedNameAnyWhereToolStripButton";
            FillByLedNameAnyWhereToolStripButton.Size = new System.Drawing.Size(145, 22);
            FillByLedNameAnyWhereToolStripButton.Text = "FillByLedNameAnyWhere";
            // 
            // SerchTimer
            // 
            SerchTimer.Interval = 500;
            // 
            // AccountNameLBL
            // 
            AccountNameLBL.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            AccountNameLBL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight;
            AccountNameLBL.Location = new System.Drawing.Point(10, 0);
            AccountNameLBL.Name = "AccountNameLBL";
            AccountNameLBL.Size = new System.Drawing.Size(629, 20);
            AccountNameLBL.TabIndex = 445;
            AccountNameLBL.Text = "Ledger";
            AccountNameLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder;
            TableLayoutPanel1.ColumnCount = 1;
            TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            TableLayoutPanel1.Controls.Add(Panel1, 0, 0);
            TableLayoutPanel1.Controls.Add(Panel3, 0, 1);
            TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left;
            TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 3;
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30F));
            TableLayoutPanel1.Size = new System.Drawing.Size(273, 739);
            TableLayoutPanel1.TabIndex = 446;
            // 
            // Panel2
            // 
            Panel2.Controls.Add(Panel10);
            Panel2.Controls.Add(Panel5);
            Panel2.Dock = System.Windows.Forms.DockStyle.Top;
            Panel2.Location = new System.Drawing.Point(273, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(1165, 55);
            Panel2.TabIndex = 447;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(Button1);
            Panel10.Controls.Add(CloseBtn);
            Panel10.Dock = System.Windows.Forms.DockStyle.Right;
            Panel10.Location = new System.Drawing.Point(984, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(181, 55);
            Panel10.TabIndex = 394;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.White;
            Button1.Dock = System.Windows.Forms.DockStyle.Right;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Impact", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Button1.ForeColor = System.Drawing.Color.Black;
            Button1.Location = new System.Drawing.Point(55, 0);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(42, 55);
            Button1.TabIndex = 393;
            Button1.Text = "_";
            Button1.UseVisualStyleBackColor = false;
            // 
            // CloseBtn
            // 
            CloseBtn.BackColor = System.Drawing.Color.White;
            CloseBtn.Dock = System.Windows.Forms.DockStyle.Right;
            CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            CloseBtn.FlatAppearance.BorderSize = 0;
            CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CloseBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            CloseBtn.ForeColor = System.Drawing.Color.Black;
            CloseBtn.Location = new System.Drawing.Point(97, 0);
            CloseBtn.Name = "CloseBtn";
            CloseBtn.Size = new System.Drawing.Size(84, 55);
            CloseBtn.TabIndex = 392;
            CloseBtn.Text = "X";
            CloseBtn.UseVisualStyleBackColor = false;
            // 
            // Panel5
            // 
            Panel5.Controls.Add(ToExcel);
            Panel5.Controls.Add(Button8);
            Panel5.Controls.Add(StatusUpdBtn);
            Panel5.Controls.Add(Button6);
            Panel5.Controls.Add(Panel12);
            Panel5.Controls.Add(CheckBox3);
            Panel5.Controls.Add(Button5);
            Panel5.Controls.Add(PrintBtn);
            Panel5.Controls.Add(CheckBox2);
            Panel5.Controls.Add(LedgerSelectBtn);
            Panel5.Dock = System.Windows.Forms.DockStyle.Left;
            Panel5.Location = new System.Drawing.Point(0, 0);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(898, 55);
            Panel5.TabIndex = 0;
            // 
            // ToExcel
            // 
            ToExcel.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ToExcel.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            ToExcel.FlatAppearance.BorderSize = 0;
            ToExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ToExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ToExcel.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ToExcel.ForeColor = System.Drawing.Color.White;
            ToExcel.Image = (System.Drawing.Image)resources.GetObject("ToExcel.Image");
            ToExcel.Location = new System.Drawing.Point(57, 7);
            ToExcel.Name = "ToExcel";
            ToExcel.Size = new System.Drawing.Size(45, 45);
            ToExcel.TabIndex = 22260;
            ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ToExcel, "Excel - Export");
            ToExcel.UseVisualStyleBackColor = false;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Image = (System.Drawing.Image)resources.GetObject("Button8.Image");
            Button8.Location = new System.Drawing.Point(151, 7);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(45, 45);
            Button8.TabIndex = 451;
            Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(Button8, "Open Selected Voucher");
            Button8.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Image = (System.Drawing.Image)resources.GetObject("Button6.Image");
            Button6.Location = new System.Drawing.Point(198, 7);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(45, 45);
            Button6.TabIndex = 450;
            Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(Button6, "Statement Lock");
            Button6.UseVisualStyleBackColor = false;
            // 
            // Panel12
            // 
            Panel12.BackColor = System.Drawing.Color.White;
            Panel12.Dock = System.Windows.Forms.DockStyle.Left;
            Panel12.Location = new System.Drawing.Point(0, 0);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(10, 55);
            Panel12.TabIndex = 448;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Image = (System.Drawing.Image)resources.GetObject("Button5.Image");
            Button5.Location = new System.Drawing.Point(245, 7);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(45, 45);
            Button5.TabIndex = 449;
            Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(Button5, "Statement Reconciliation");
            Button5.UseVisualStyleBackColor = false;
            // 
            // PrintBtn
            // 
            PrintBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            PrintBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            PrintBtn.FlatAppearance.BorderSize = 0;
            PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            PrintBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            PrintBtn.ForeColor = System.Drawing.Color.White;
            PrintBtn.Image = (System.Drawing.Image)resources.GetObject("PrintBtn.Image");
            PrintBtn.Location = new System.Drawing.Point(10, 7);
            PrintBtn.Name = "PrintBtn";
            PrintBtn.Size = new System.Drawing.Size(45, 45);
            PrintBtn.TabIndex = 415;
            PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(PrintBtn, "Print Statement");
            PrintBtn.UseVisualStyleBackColor = false;
            // 
            // LedgerSelectBtn
            // 
            LedgerSelectBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            LedgerSelectBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            LedgerSelectBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            LedgerSelectBtn.FlatAppearance.BorderSize = 0;
            LedgerSelectBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            LedgerSelectBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            LedgerSelectBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            LedgerSelectBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            LedgerSelectBtn.ForeColor = System.Drawing.Color.White;
            LedgerSelectBtn.Image = (System.Drawing.Image)resources.GetObject("LedgerSelectBtn.Image");
            LedgerSelectBtn.Location = new System.Drawing.Point(104, 7);
            LedgerSelectBtn.Name = "LedgerSelectBtn";
            LedgerSelectBtn.Size = new System.Drawing.Size(45, 45);
            LedgerSelectBtn.TabIndex = 448;
            LedgerSelectBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(LedgerSelectBtn, "Select Ledger");
            LedgerSelectBtn.UseVisualStyleBackColor = false;
            // 
            // Panel6
            // 
            Panel6.Controls.Add(TotalBtn);
            Panel6.Controls.Add(ReportViewer1);
            Panel6.Controls.Add(LedgerMainTBLDataGridView);
            Panel6.Controls.Add(Panel7);
            Panel6.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel6.Location = new System.Drawing.Point(273, 55);
            Panel6.Name = "Panel6";
            Panel6.Size = new System.Drawing.Size(1165, 584);
            Panel6.TabIndex = 448;
            // 
            // Panel7
            // 
            Panel7.BackColor = System.Drawing.Color.White;
            Panel7.Controls.Add(Panel8);
            Panel7.Controls.Add(AccountNameLBL);
            Panel7.Dock = System.Windows.Forms.DockStyle.Top;
            Panel7.Location = new System.Drawing.Point(0, 0);
            Panel7.Name = "Panel7";
            Panel7.Size = new System.Drawing.Size(1165, 21);
            Panel7.TabIndex = 0;
            Panel7.Visible = false;
            // 
            // Panel8
            // 
            Panel8.Controls.Add(Panel13);
            Panel8.Dock = System.Windows.Forms.DockStyle.Right;
            Panel8.Location = new System.Drawing.Point(837, 0);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(328, 21);
            Panel8.TabIndex = 446;
            // 
            // Panel13
            // 
            Panel13.Controls.Add(Label3);
            Panel13.Controls.Add(OpBal);
            Panel13.Dock = System.Windows.Forms.DockStyle.Right;
            Panel13.Location = new System.Drawing.Point(85, 0);
            Panel13.Name = "Panel13";
            Panel13.Size = new System.Drawing.Size(243, 21);
            Panel13.TabIndex = 406;
            // 
            // showtimer
            // 
            showtimer.Interval = 2000;
            // 
            // FillByEqlLedNameToolStrip
            // 
            FillByEqlLedNameToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedNameToolStripLabel1, LedNameToolStripTextBox1, FillByEqlLedNameToolStripButton });
            FillByEqlLedNameToolStrip.Location = new System.Drawing.Point(273, 39);
            FillByEqlLedNameToolStrip.Name = "FillByEqlLedNameToolStrip";
            FillByEqlLedNameToolStrip.Size = new System.Drawing.Size(1165, 25);
            FillByEqlLedNameToolStrip.TabIndex = 449;
            FillByEqlLedNameToolStrip.Text = "FillByEqlLedNameToolStrip";
            FillByEqlLedNameToolStrip.Visible = false;
            // 
            // LedNameToolStripLabel1
            // 
            LedNameToolStripLabel1.Name = "LedNameToolStripLabel1";
            LedNameToolStripLabel1.Size = new System.Drawing.Size(61, 22);
            LedNameToolStripLabel1.Text = "LedName:";
            // 
            // LedNameToolStripTextBox1
            // 
            LedNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            LedNameToolStripTextBox1.Name = "LedNameToolStripTextBox1";
            LedNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByEqlLedNameToolStripButton
            // 
            FillByEqlLedNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByEqlLedNameToolStripButton.Name = "FillByEqlLedNameToolStripButton";
            FillByEqlLedNameToolStripButton.Size = new System.Drawing.Size(106, 22);
            FillByEqlLedNameToolStripButton.Text = "FillByEqlLedName";
            // 
            // ToolTip1
            // 
            ToolTip1.IsBalloon = true;
            // 
            // BlinkTimer
            // 
            BlinkTimer.Interval = 500;
            // 
            // TransactionsTBLTableAdapter
            // 
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // FillByVCNameBranchVcNoToolStrip
            // 
            FillByVCNameBranchVcNoToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MVoucherNameToolStripLabel, MVoucherNameToolStripTextBox, MBranchToolStripLabel, MBranchToolStripTextBox, MInvNoToolStripLabel, MInvNoToolStripTextBox, FillByVCNameBranchVcNoToolStripButton });
            FillByVCNameBranchVcNoToolStrip.Location = new System.Drawing.Point(273, 55);
            FillByVCNameBranchVcNoToolStrip.Name = "FillByVCNameBranchVcNoToolStrip";
            FillByVCNameBranchVcNoToolStrip.Size = new System.Drawing.Size(1165, 25);
            FillByVCNameBranchVcNoToolStrip.TabIndex = 450;
            FillByVCNameBranchVcNoToolStrip.Text = "FillByVCNameBranchVcNoToolStrip";
            FillByVCNameBranchVcNoToolStrip.Visible = false;
            // 
            // MVoucherNameToolStripLabel
            // 
            MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel";
            MVoucherNameToolStripLabel.Size = new System.Drawing.Size(96, 22);
            MVoucherNameToolStripLabel.Text = "MVoucherName:";
            // 
            // MVoucherNameToolStripTextBox
            // 
            MVoucherNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox";
            MVoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MBranchToolStripLabel
            // 
            MBranchToolStripLabel.Name = "MBranchToolStripLabel";
            MBranchToolStripLabel.Size = new System.Drawing.Size(58, 22);
            MBranchToolStripLabel.Text = "MBranch:";
            // 
            // MBranchToolStripTextBox
            // 
            MBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            MBranchToolStripTextBox.Name = "MBranchToolStripTextBox";
            MBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MInvNoToolStripLabel
            // 
            MInvNoToolStripLabel.Name = "MInvNoToolStripLabel";
            MInvNoToolStripLabel.Size = new System.Drawing.Size(53, 22);
            MInvNoToolStripLabel.Text = "MInvNo:";
            // 
            // MInvNoToolStripTextBox
            // 
            MInvNoToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9.0F);
            MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox";
            MInvNoToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByVCNameBranchVcNoToolStripButton
            // 
            FillByVCNameBranchVcNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByVCNameBranchVcNoToolStripButton.Name = "FillByVCNameBranchVcNoToolStripButton";
            FillByVCNameBranchVcNoToolStripButton.Size = new System.Drawing.Size(151, 22);
            FillByVCNameBranchVcNoToolStripButton.Text = "FillByVCNameBranchVcNo";
            // 
            // StandardStatement
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(1438, 739);
            Controls.Add(FillByVCNameBranchVcNoToolStrip);
            Controls.Add(FillByEqlLedNameToolStrip);
            Controls.Add(Panel6);
            Controls.Add(Panel4);
            Controls.Add(Panel2);
            Controls.Add(TableLayoutPanel1);
            Controls.Add(FillByLedNameAnyWhereToolStrip);
            Controls.Add(LedgerMainTBLBindingNavigator);
            Controls.Add(FillByLedLedgerNameStatementToolStrip);
            Controls.Add(FillByLedLedgerNameLedBranchLedgerToolStrip);
            Controls.Add(FillByLedLedgerNameLedBranchLedDateToolStrip);
            Controls.Add(FillByLedLedgerNameLedDateRangeToolStrip);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            KeyPreview = true;
            Name = "StandardStatement";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "Loading...";
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingNavigator).EndInit();
            LedgerMainTBLBindingNavigator.ResumeLayout(false);
            LedgerMainTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TotalBtn).EndInit();
            Panel4.ResumeLayout(false);
            Panel11.ResumeLayout(false);
            Panel9.ResumeLayout(false);
            Panel9.PerformLayout();
            FillByLedLedgerNameStatementToolStrip.ResumeLayout(false);
            FillByLedLedgerNameStatementToolStrip.PerformLayout();
            FillByLedLedgerNameLedBranchLedgerToolStrip.ResumeLayout(false);
            FillByLedLedgerNameLedBranchLedgerToolStrip.PerformLayout();
            FillByLedLedgerNameLedBranchLedDateToolStrip.ResumeLayout(false);
            FillByLedLedgerNameLedBranchLedDateToolStrip.PerformLayout();
            FillByLedLedgerNameLedDateRangeToolStrip.ResumeLayout(false);
            FillByLedLedgerNameLedDateRangeToolStrip.PerformLayout();
            ContextMenuStrip1.ResumeLayout(false);
            FillByLedNameAnyWhereToolStrip.ResumeLayout(false);
            FillByLedNameAnyWhereToolStrip.PerformLayout();
            TableLayoutPanel1.ResumeLayout(false);
            Panel2.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel5.ResumeLayout(false);
            Panel5.PerformLayout();
            Panel6.ResumeLayout(false);
            Panel7.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            Panel13.ResumeLayout(false);
            FillByEqlLedNameToolStrip.ResumeLayout(false);
            FillByEqlLedNameToolStrip.PerformLayout();
            FillByVCNameBranchVcNoToolStrip.ResumeLayout(false);
            FillByVCNameBranchVcNoToolStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
