namespace DordaFen
{
    public partial class StatementAllStd
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.Windows.Forms.Label RptBranchLabel1;
            System.Windows.Forms.Label RptIDLabel1;
            System.Windows.Forms.Label RptTittleLabel1;
            System.Windows.Forms.Label RptDateFrmAndToLabel1;
            System.Windows.Forms.Label ReportGeneratedAtLabel1;
            System.Windows.Forms.Label OpeningBalanceLabel1;
            System.Windows.Forms.Label RptBranchLabel;
            System.Windows.Forms.Label RptTittleLabel;
            System.Windows.Forms.Label RptDateFrmAndToLabel;
            System.Windows.Forms.Label ReportGeneratedAtLabel;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(StatementAllStd));
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle10 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle11 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle12 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle13 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle14 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle15 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle16 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle17 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle18 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle19 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle20 = new System.Windows.Forms.DataGridViewCellStyle();
            var _Report_CompanyDataSource = new Microsoft.Reporting.WinForms.ReportDataSource();
            var _Report_ReportTittleDataSource = new Microsoft.Reporting.WinForms.ReportDataSource();
            var _Report_StatementDataSource = new Microsoft.Reporting.WinForms.ReportDataSource();
            CompanyTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            ReportTittleBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerAllMainBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            BranchHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            LedgerAllMainTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerAllMainTableAdapter();
            LedgerMainTBLTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            LedgerHeadTblBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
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
            LedgerHeadTblBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            LedgerHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedLedgerType = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedStatementBalance = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedgerUnder = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TotalDebit = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TotalCredit = new System.Windows.Forms.DataGridViewTextBoxColumn();
            BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerMainTBLBindingSource = new System.Windows.Forms.BindingSource(components);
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
            LedUnder = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedSettledAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedBalanceAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedChqNo = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedEmployee = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedOverdueDays = new System.Windows.Forms.DataGridViewTextBoxColumn();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            RptBranchTextBox1 = new System.Windows.Forms.TextBox();
            RptIDTextBox1 = new System.Windows.Forms.TextBox();
            RptTittleTextBox1 = new System.Windows.Forms.TextBox();
            Label1 = new System.Windows.Forms.Label();
            RptDateFrmAndToTextBox1 = new System.Windows.Forms.TextBox();
            Label2 = new System.Windows.Forms.Label();
            VeryOldDate = new System.Windows.Forms.DateTimePicker();
            ReportGeneratedAtTextBox1 = new System.Windows.Forms.TextBox();
            StartDateMin1 = new System.Windows.Forms.DateTimePicker();
            OpeningBalanceTextBox1 = new System.Windows.Forms.TextBox();
            OpBal = new System.Windows.Forms.TextBox();
            LedgerAllMainDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            billwisetotaltxt = new System.Windows.Forms.TextBox();
            TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            Panel4 = new System.Windows.Forms.Panel();
            Panel6 = new System.Windows.Forms.Panel();
            MoveLbl = new System.Windows.Forms.Label();
            Panel8 = new System.Windows.Forms.Panel();
            Panel7 = new System.Windows.Forms.Panel();
            Panel1 = new System.Windows.Forms.Panel();
            CarryCmb = new System.Windows.Forms.ComboBox();
            ComboBox3 = new System.Windows.Forms.ComboBox();
            LedgerHeadTblBindingSource1 = new System.Windows.Forms.BindingSource(components);
            CheckBox1 = new System.Windows.Forms.CheckBox();
            Button6 = new System.Windows.Forms.Button();
            ComboBox1 = new System.Windows.Forms.ComboBox();
            Button9 = new System.Windows.Forms.Button();
            Button10 = new System.Windows.Forms.Button();
            StartDate = new System.Windows.Forms.DateTimePicker();
            billwisebtn = new System.Windows.Forms.Button();
            AllCheck = new System.Windows.Forms.CheckBox();
            Button1 = new System.Windows.Forms.Button();
            BranchCombo = new System.Windows.Forms.ComboBox();
            EndDate = new System.Windows.Forms.DateTimePicker();
            Button2 = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            JournalsChk = new System.Windows.Forms.CheckBox();
            Panel2 = new System.Windows.Forms.Panel();
            Panel5 = new System.Windows.Forms.Panel();
            Panel3 = new System.Windows.Forms.Panel();
            ReportGeneratedAtTextBox = new System.Windows.Forms.TextBox();
            RptDateFrmAndToTextBox = new System.Windows.Forms.TextBox();
            RptTittleTextBox = new System.Windows.Forms.TextBox();
            RptBranchTextBox = new System.Windows.Forms.TextBox();
            CompanyTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn35 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new System.Windows.Forms.DataGridViewImageColumn();
            DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            Panel12 = new System.Windows.Forms.Panel();
            Button8 = new System.Windows.Forms.Button();
            PrintBtn = new System.Windows.Forms.Button();
            Button7 = new System.Windows.Forms.Button();
            Panel10 = new System.Windows.Forms.Panel();
            Button3 = new System.Windows.Forms.Button();
            CloseBtn = new System.Windows.Forms.Button();
            Panel9 = new System.Windows.Forms.Panel();
            Panel11 = new System.Windows.Forms.Panel();
            Panel13 = new System.Windows.Forms.Panel();
            Button12 = new System.Windows.Forms.Button();
            MoreTemplate = new System.Windows.Forms.LinkLabel();
            Button5 = new System.Windows.Forms.Button();
            ComboBox2 = new System.Windows.Forms.ComboBox();
            Panel14 = new System.Windows.Forms.Panel();
            logopnl = new System.Windows.Forms.PictureBox();
            FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
            ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
            ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            ReportTittleTableAdapter = new DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            RptBranchLabel1 = new System.Windows.Forms.Label();
            RptIDLabel1 = new System.Windows.Forms.Label();
            RptTittleLabel1 = new System.Windows.Forms.Label();
            RptDateFrmAndToLabel1 = new System.Windows.Forms.Label();
            ReportGeneratedAtLabel1 = new System.Windows.Forms.Label();
            OpeningBalanceLabel1 = new System.Windows.Forms.Label();
            RptBranchLabel = new System.Windows.Forms.Label();
            RptTittleLabel = new System.Windows.Forms.Label();
            RptDateFrmAndToLabel = new System.Windows.Forms.Label();
            ReportGeneratedAtLabel = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerAllMainBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingNavigator).BeginInit();
            LedgerHeadTblBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerAllMainDataGridView).BeginInit();
            TableLayoutPanel1.SuspendLayout();
            Panel4.SuspendLayout();
            Panel6.SuspendLayout();
            Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource1).BeginInit();
            Panel2.SuspendLayout();
            Panel5.SuspendLayout();
            Panel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            Panel12.SuspendLayout();
            Panel10.SuspendLayout();
            Panel9.SuspendLayout();
            Panel13.SuspendLayout();
            Panel14.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)logopnl).BeginInit();
            ContextMenuStrip1.SuspendLayout();
            SuspendLayout();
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
            // RptIDLabel1
            // 
            RptIDLabel1.AutoSize = true;
            RptIDLabel1.Location = new System.Drawing.Point(321, 22);
            RptIDLabel1.Name = "RptIDLabel1";
            RptIDLabel1.Size = new System.Drawing.Size(41, 13);
            RptIDLabel1.TabIndex = 0;
            RptIDLabel1.Text = "Rpt ID:";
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
            // RptBranchLabel
            // 
            RptBranchLabel.AutoSize = true;
            RptBranchLabel.Location = new System.Drawing.Point(61, 358);
            RptBranchLabel.Name = "RptBranchLabel";
            RptBranchLabel.Size = new System.Drawing.Size(64, 13);
            RptBranchLabel.TabIndex = 432;
            RptBranchLabel.Text = "Rpt Branch:";
            // 
            // RptTittleLabel
            // 
            RptTittleLabel.AutoSize = true;
            RptTittleLabel.Location = new System.Drawing.Point(72, 382);
            RptTittleLabel.Name = "RptTittleLabel";
            RptTittleLabel.Size = new System.Drawing.Size(53, 13);
            RptTittleLabel.TabIndex = 433;
            RptTittleLabel.Text = "Rpt Tittle:";
            // 
            // RptDateFrmAndToLabel
            // 
            RptDateFrmAndToLabel.AutoSize = true;
            RptDateFrmAndToLabel.Location = new System.Drawing.Point(14, 408);
            RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel";
            RptDateFrmAndToLabel.Size = new System.Drawing.Size(111, 13);
            RptDateFrmAndToLabel.TabIndex = 434;
            RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:";
            // 
            // ReportGeneratedAtLabel
            // 
            ReportGeneratedAtLabel.AutoSize = true;
            ReportGeneratedAtLabel.Location = new System.Drawing.Point(17, 434);
            ReportGeneratedAtLabel.Name = "ReportGeneratedAtLabel";
            ReportGeneratedAtLabel.Size = new System.Drawing.Size(108, 13);
            ReportGeneratedAtLabel.TabIndex = 435;
            ReportGeneratedAtLabel.Text = "Report Generated At:";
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
            // LedgerAllMainBindingSource
            // 
            LedgerAllMainBindingSource.DataMember = "LedgerAllMain";
            LedgerAllMainBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.BranchHeadTblTableAdapter = BranchHeadTblTableAdapter;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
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
            TableAdapterManager.LedgerAllMainTableAdapter = LedgerAllMainTableAdapter;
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
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerAllMainTableAdapter
            // 
            LedgerAllMainTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerMainTBLTableAdapter
            // 
            LedgerMainTBLTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerHeadTblBindingNavigator
            // 
            LedgerHeadTblBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            LedgerHeadTblBindingNavigator.BindingSource = LedgerHeadTblBindingSource;
            LedgerHeadTblBindingNavigator.CountItem = BindingNavigatorCountItem;
            LedgerHeadTblBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            LedgerHeadTblBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, LedgerHeadTblBindingNavigatorSaveItem });
            LedgerHeadTblBindingNavigator.Location = new System.Drawing.Point(0, 0);
            LedgerHeadTblBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            LedgerHeadTblBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            LedgerHeadTblBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            LedgerHeadTblBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            LedgerHeadTblBindingNavigator.Name = "LedgerHeadTblBindingNavigator";
            LedgerHeadTblBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            LedgerHeadTblBindingNavigator.Size = new System.Drawing.Size(1281, 25);
            LedgerHeadTblBindingNavigator.TabIndex = 0;
            LedgerHeadTblBindingNavigator.Text = "BindingNavigator1";
            LedgerHeadTblBindingNavigator.Visible = false;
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
            // LedgerHeadTblBindingNavigatorSaveItem
            // 
            LedgerHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            LedgerHeadTblBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("LedgerHeadTblBindingNavigatorSaveItem.Image");
            LedgerHeadTblBindingNavigatorSaveItem.Name = "LedgerHeadTblBindingNavigatorSaveItem";
            LedgerHeadTblBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            LedgerHeadTblBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // LedgerHeadTblDataGridView
            // 
            LedgerHeadTblDataGridView.AllowUserToAddRows = false;
            LedgerHeadTblDataGridView.AllowUserToDeleteRows = false;
            LedgerHeadTblDataGridView.AutoGenerateColumns = false;
            LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Silver;
            LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerHeadTblDataGridView.ColumnHeadersVisible = false;
            LedgerHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn12, LedLedgerType, LedStatementBalance, LedgerUnder, TotalDebit, TotalCredit });
            LedgerHeadTblDataGridView.DataSource = LedgerHeadTblBindingSource;
            DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver;
            DataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
            DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            LedgerHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            LedgerHeadTblDataGridView.Location = new System.Drawing.Point(14, 42);
            LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView";
            LedgerHeadTblDataGridView.ReadOnly = true;
            LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            LedgerHeadTblDataGridView.RowHeadersVisible = false;
            LedgerHeadTblDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None;
            LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerHeadTblDataGridView.Size = new System.Drawing.Size(329, 433);
            LedgerHeadTblDataGridView.TabIndex = 10;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn12.DataPropertyName = "LedName";
            DataGridViewTextBoxColumn12.HeaderText = "LedName";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // LedLedgerType
            // 
            LedLedgerType.DataPropertyName = "LedLedgerType";
            LedLedgerType.HeaderText = "LedLedgerType";
            LedLedgerType.Name = "LedLedgerType";
            LedLedgerType.ReadOnly = true;
            // 
            // LedStatementBalance
            // 
            LedStatementBalance.DataPropertyName = "LedStatementBalance";
            DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle3.Format = "N2";
            DataGridViewCellStyle3.NullValue = "0";
            LedStatementBalance.DefaultCellStyle = DataGridViewCellStyle3;
            LedStatementBalance.HeaderText = "LedStatementBalance";
            LedStatementBalance.Name = "LedStatementBalance";
            LedStatementBalance.ReadOnly = true;
            LedStatementBalance.Visible = false;
            LedStatementBalance.Width = 80;
            // 
            // LedgerUnder
            // 
            LedgerUnder.DataPropertyName = "LedgerUnder";
            LedgerUnder.HeaderText = "LedgerUnder";
            LedgerUnder.Name = "LedgerUnder";
            LedgerUnder.ReadOnly = true;
            LedgerUnder.Visible = false;
            // 
            // TotalDebit
            // 
            TotalDebit.DataPropertyName = "TotalDebit";
            TotalDebit.HeaderText = "TotalDebit";
            TotalDebit.Name = "TotalDebit";
            TotalDebit.ReadOnly = true;
            TotalDebit.Visible = false;
            // 
            // TotalCredit
            // 
            TotalCredit.DataPropertyName = "TotalCredit";
            TotalCredit.HeaderText = "TotalCredit";
            TotalCredit.Name = "TotalCredit";
            TotalCredit.ReadOnly = true;
            TotalCredit.Visible = false;
            // 
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerMainTBLBindingSource
            // 
            LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource.DataSource = DordaFenDBDataSet;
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
            LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, Ledger2, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, LedVoucherType, LedID, LedUnder, LedSettledAmt, LedBalanceAmt, LedStatus, LedChqNo, LedEmployee, LedOverdueDays });
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle9.BackColor = System.Drawing.Color.White;
            DataGridViewCellStyle9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle9;
            LedgerMainTBLDataGridView.Location = new System.Drawing.Point(20, 39);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.RowTemplate.Height = 26;
            LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new System.Drawing.Size(594, 168);
            LedgerMainTBLDataGridView.TabIndex = 428;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "LedDate";
            DataGridViewCellStyle10.Format = "d";
            DataGridViewCellStyle10.NullValue = null;
            DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle10;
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
            DataGridViewTextBoxColumn11.HeaderText = "Narration";
            DataGridViewTextBoxColumn11.MinimumWidth = 100;
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "LedDr";
            DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            DataGridViewCellStyle11.Format = "N2";
            DataGridViewCellStyle11.NullValue = null;
            DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle11;
            DataGridViewTextBoxColumn8.HeaderText = "Dr";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "LedCr";
            DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle12.Format = "N2";
            DataGridViewCellStyle12.NullValue = null;
            DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle12;
            DataGridViewTextBoxColumn9.HeaderText = "Cr";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance";
            DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle13.Format = "N2";
            DataGridViewCellStyle13.NullValue = null;
            DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle13;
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
            // LedUnder
            // 
            LedUnder.DataPropertyName = "LedUnder";
            LedUnder.HeaderText = "LedUnder";
            LedUnder.Name = "LedUnder";
            LedUnder.ReadOnly = true;
            // 
            // LedSettledAmt
            // 
            LedSettledAmt.DataPropertyName = "LedSettledAmt";
            LedSettledAmt.HeaderText = "LedSettledAmt";
            LedSettledAmt.Name = "LedSettledAmt";
            LedSettledAmt.ReadOnly = true;
            // 
            // LedBalanceAmt
            // 
            LedBalanceAmt.DataPropertyName = "LedBalanceAmt";
            LedBalanceAmt.HeaderText = "LedBalanceAmt";
            LedBalanceAmt.Name = "LedBalanceAmt";
            LedBalanceAmt.ReadOnly = true;
            // 
            // LedStatus
            // 
            LedStatus.DataPropertyName = "LedStatus";
            LedStatus.HeaderText = "LedStatus";
            LedStatus.Name = "LedStatus";
            LedStatus.ReadOnly = true;
            // 
            // LedChqNo
            // 
            LedChqNo.DataPropertyName = "LedChqNo";
            LedChqNo.HeaderText = "LedChqNo";
            LedChqNo.Name = "LedChqNo";
            LedChqNo.ReadOnly = true;
            // 
            // LedEmployee
            // 
            LedEmployee.DataPropertyName = "LedEmployee";
            LedEmployee.HeaderText = "LedEmployee";
            LedEmployee.Name = "LedEmployee";
            LedEmployee.ReadOnly = true;
            // 
            // LedOverdueDays
            // 
            LedOverdueDays.DataPropertyName = "LedOverdueDays";
            LedOverdueDays.HeaderText = "LedOverdueDays";
            LedOverdueDays.Name = "LedOverdueDays";
            LedOverdueDays.ReadOnly = true;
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
            GroupBox1.Location = new System.Drawing.Point(380, 233);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(204, 80);
            GroupBox1.TabIndex = 429;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // RptBranchTextBox1
            // 
            RptBranchTextBox1.Location = new System.Drawing.Point(368, 42);
            RptBranchTextBox1.Name = "RptBranchTextBox1";
            RptBranchTextBox1.Size = new System.Drawing.Size(100, 20);
            RptBranchTextBox1.TabIndex = 3;
            // 
            // RptIDTextBox1
            // 
            RptIDTextBox1.Location = new System.Drawing.Point(368, 19);
            RptIDTextBox1.Name = "RptIDTextBox1";
            RptIDTextBox1.Size = new System.Drawing.Size(100, 20);
            RptIDTextBox1.TabIndex = 1;
            // 
            // RptTittleTextBox1
            // 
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
            // VeryOldDate
            // 
            VeryOldDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            VeryOldDate.Location = new System.Drawing.Point(36, 27);
            VeryOldDate.Name = "VeryOldDate";
            VeryOldDate.Size = new System.Drawing.Size(123, 20);
            VeryOldDate.TabIndex = 8;
            VeryOldDate.Value = new System.DateTime(1800, 4, 11, 0, 0, 0, 0);
            // 
            // ReportGeneratedAtTextBox1
            // 
            ReportGeneratedAtTextBox1.Location = new System.Drawing.Point(368, 120);
            ReportGeneratedAtTextBox1.Name = "ReportGeneratedAtTextBox1";
            ReportGeneratedAtTextBox1.Size = new System.Drawing.Size(100, 20);
            ReportGeneratedAtTextBox1.TabIndex = 9;
            // 
            // StartDateMin1
            // 
            StartDateMin1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            StartDateMin1.Location = new System.Drawing.Point(36, 53);
            StartDateMin1.Name = "StartDateMin1";
            StartDateMin1.Size = new System.Drawing.Size(123, 20);
            StartDateMin1.TabIndex = 9;
            // 
            // OpeningBalanceTextBox1
            // 
            OpeningBalanceTextBox1.Location = new System.Drawing.Point(368, 146);
            OpeningBalanceTextBox1.Name = "OpeningBalanceTextBox1";
            OpeningBalanceTextBox1.Size = new System.Drawing.Size(100, 20);
            OpeningBalanceTextBox1.TabIndex = 11;
            // 
            // OpBal
            // 
            OpBal.Location = new System.Drawing.Point(489, 10);
            OpBal.Name = "OpBal";
            OpBal.Size = new System.Drawing.Size(125, 20);
            OpBal.TabIndex = 430;
            // 
            // LedgerAllMainDataGridView
            // 
            LedgerAllMainDataGridView.AllowUserToAddRows = false;
            LedgerAllMainDataGridView.AllowUserToDeleteRows = false;
            LedgerAllMainDataGridView.AutoGenerateColumns = false;
            LedgerAllMainDataGridView.BackgroundColor = System.Drawing.Color.White;
            LedgerAllMainDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerAllMainDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            LedgerAllMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerAllMainDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33 });
            LedgerAllMainDataGridView.DataSource = LedgerAllMainBindingSource;
            DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle17.BackColor = System.Drawing.Color.White;
            DataGridViewCellStyle17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerAllMainDataGridView.DefaultCellStyle = DataGridViewCellStyle17;
            LedgerAllMainDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            LedgerAllMainDataGridView.Location = new System.Drawing.Point(19, 0);
            LedgerAllMainDataGridView.Name = "LedgerAllMainDataGridView";
            LedgerAllMainDataGridView.ReadOnly = true;
            LedgerAllMainDataGridView.RowHeadersVisible = false;
            LedgerAllMainDataGridView.RowTemplate.Height = 26;
            LedgerAllMainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerAllMainDataGridView.Size = new System.Drawing.Size(903, 623);
            LedgerAllMainDataGridView.TabIndex = 430;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "LedAllDate";
            DataGridViewTextBoxColumn3.HeaderText = "Date";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "LedAllVoucherName";
            DataGridViewTextBoxColumn13.HeaderText = "Voucher";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "LedAllUnder";
            DataGridViewTextBoxColumn14.HeaderText = "LedAllUnder";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            DataGridViewTextBoxColumn14.Visible = false;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "LedAllBranch";
            DataGridViewTextBoxColumn15.HeaderText = "Branch";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            DataGridViewTextBoxColumn15.Visible = false;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "LedAllVoucherNumber";
            DataGridViewTextBoxColumn16.HeaderText = "Vc No";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn17.DataPropertyName = "LedAllLedgerName";
            DataGridViewTextBoxColumn17.HeaderText = "Ledger";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "Ledger2All";
            DataGridViewTextBoxColumn18.HeaderText = "Ledger2All";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            DataGridViewTextBoxColumn18.Visible = false;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "LedAllNarration";
            DataGridViewTextBoxColumn19.HeaderText = "Narration";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            DataGridViewTextBoxColumn19.Visible = false;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "LedAllDr";
            DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle18.Format = "N3";
            DataGridViewCellStyle18.NullValue = null;
            DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle18;
            DataGridViewTextBoxColumn25.HeaderText = "Dr";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "LedAllCr";
            DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle19.Format = "n3";
            DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle19;
            DataGridViewTextBoxColumn26.HeaderText = "Cr";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "LedAllBalance";
            DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle20.Format = "n3";
            DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle20;
            DataGridViewTextBoxColumn27.HeaderText = "Balance";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "LedAllSettledAmt";
            DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle14.Format = "n3";
            DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle14;
            DataGridViewTextBoxColumn28.HeaderText = "SettledAmt";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "LedAllBalanceAmt";
            DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle15.Format = "n3";
            DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle15;
            DataGridViewTextBoxColumn29.HeaderText = "BalanceAmt";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "LedAllStatus";
            DataGridViewTextBoxColumn30.HeaderText = "Status";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            DataGridViewTextBoxColumn30.Visible = false;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "LedAllRefer";
            DataGridViewTextBoxColumn31.HeaderText = "Refer";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "LedAllEmployee";
            DataGridViewTextBoxColumn32.HeaderText = "Employee";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "LedAllOverdueDays";
            DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle16;
            DataGridViewTextBoxColumn33.HeaderText = "Aging";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // billwisetotaltxt
            // 
            billwisetotaltxt.Location = new System.Drawing.Point(82, 10);
            billwisetotaltxt.Name = "billwisetotaltxt";
            billwisetotaltxt.Size = new System.Drawing.Size(125, 20);
            billwisetotaltxt.TabIndex = 432;
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.BackColor = System.Drawing.Color.Silver;
            TableLayoutPanel1.ColumnCount = 1;
            TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            TableLayoutPanel1.Controls.Add(Panel4, 0, 0);
            TableLayoutPanel1.Controls.Add(Panel1, 0, 1);
            TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left;
            TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 2;
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.57301F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 245F));
            TableLayoutPanel1.Size = new System.Drawing.Size(359, 726);
            TableLayoutPanel1.TabIndex = 433;
            // 
            // Panel4
            // 
            Panel4.Controls.Add(LedgerHeadTblDataGridView);
            Panel4.Controls.Add(Panel6);
            Panel4.Controls.Add(Panel8);
            Panel4.Controls.Add(Panel7);
            Panel4.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel4.Location = new System.Drawing.Point(3, 3);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(353, 475);
            Panel4.TabIndex = 435;
            // 
            // Panel6
            // 
            Panel6.Controls.Add(MoveLbl);
            Panel6.Dock = System.Windows.Forms.DockStyle.Top;
            Panel6.Location = new System.Drawing.Point(14, 0);
            Panel6.Name = "Panel6";
            Panel6.Size = new System.Drawing.Size(329, 42);
            Panel6.TabIndex = 13;
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = System.Drawing.Color.Silver;
            MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
            MoveLbl.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            MoveLbl.ForeColor = System.Drawing.Color.Black;
            MoveLbl.Location = new System.Drawing.Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new System.Drawing.Size(329, 45);
            MoveLbl.TabIndex = 443;
            MoveLbl.Text = "Statement Of Accounts";
            MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel8
            // 
            Panel8.Dock = System.Windows.Forms.DockStyle.Right;
            Panel8.Location = new System.Drawing.Point(343, 0);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(10, 475);
            Panel8.TabIndex = 12;
            // 
            // Panel7
            // 
            Panel7.Dock = System.Windows.Forms.DockStyle.Left;
            Panel7.Location = new System.Drawing.Point(0, 0);
            Panel7.Name = "Panel7";
            Panel7.Size = new System.Drawing.Size(14, 475);
            Panel7.TabIndex = 11;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(CarryCmb);
            Panel1.Controls.Add(ComboBox3);
            Panel1.Controls.Add(CheckBox1);
            Panel1.Controls.Add(Button6);
            Panel1.Controls.Add(ComboBox1);
            Panel1.Controls.Add(Button9);
            Panel1.Controls.Add(Button10);
            Panel1.Controls.Add(StartDate);
            Panel1.Controls.Add(billwisebtn);
            Panel1.Controls.Add(AllCheck);
            Panel1.Controls.Add(Button1);
            Panel1.Controls.Add(BranchCombo);
            Panel1.Controls.Add(EndDate);
            Panel1.Controls.Add(Button2);
            Panel1.Controls.Add(Button4);
            Panel1.Controls.Add(JournalsChk);
            Panel1.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel1.Location = new System.Drawing.Point(3, 484);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(353, 239);
            Panel1.TabIndex = 423;
            // 
            // CarryCmb
            // 
            CarryCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            CarryCmb.FormattingEnabled = true;
            CarryCmb.Items.AddRange(new object[] { "Between Dates Only", "Carry Forward Assets and Liabilities", "Carry Forward All Ledgers" });
            CarryCmb.Location = new System.Drawing.Point(11, 44);
            CarryCmb.Name = "CarryCmb";
            CarryCmb.Size = new System.Drawing.Size(332, 21);
            CarryCmb.TabIndex = 450;
            // 
            // ComboBox3
            // 
            ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ComboBox3.BackColor = System.Drawing.Color.White;
            ComboBox3.DataSource = LedgerHeadTblBindingSource1;
            ComboBox3.DisplayMember = "LedName";
            ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox3.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ComboBox3.ForeColor = System.Drawing.Color.Black;
            ComboBox3.FormattingEnabled = true;
            ComboBox3.Location = new System.Drawing.Point(117, 103);
            ComboBox3.Name = "ComboBox3";
            ComboBox3.Size = new System.Drawing.Size(226, 26);
            ComboBox3.TabIndex = 449;
            ComboBox3.Visible = false;
            // 
            // LedgerHeadTblBindingSource1
            // 
            LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource1.DataSource = DordaFenDBDataSet;
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            CheckBox1.ForeColor = System.Drawing.Color.White;
            CheckBox1.Location = new System.Drawing.Point(98, 107);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new System.Drawing.Size(15, 14);
            CheckBox1.TabIndex = 447;
            CheckBox1.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Location = new System.Drawing.Point(11, 103);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(107, 26);
            Button6.TabIndex = 448;
            Button6.Text = "Employee";
            Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // ComboBox1
            // 
            ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ComboBox1.BackColor = System.Drawing.Color.White;
            ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F);
            ComboBox1.ForeColor = System.Drawing.Color.Black;
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Items.AddRange(new object[] { "All", "Customer", "Supplier", "Employee", "Income", "Expenses", "Assets", "Liabilities", "Capital", "CASH ON HAND", "CASH ON BANK", "PAYABLES", "RECEIVABLES", "FIXED ASSETS", "Direct Expenses", "Indirect Expenses", "Direct Income", "Indirect Income" });
            ComboBox1.Location = new System.Drawing.Point(117, 71);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new System.Drawing.Size(226, 26);
            ComboBox1.TabIndex = 226;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(11, 134);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(57, 20);
            Button9.TabIndex = 426;
            Button9.Text = "From";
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
            Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.Location = new System.Drawing.Point(11, 71);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(107, 26);
            Button10.TabIndex = 445;
            Button10.Text = "Acconts Group";
            Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // StartDate
            // 
            StartDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            StartDate.Location = new System.Drawing.Point(68, 134);
            StartDate.Name = "StartDate";
            StartDate.Size = new System.Drawing.Size(103, 20);
            StartDate.TabIndex = 423;
            // 
            // billwisebtn
            // 
            billwisebtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            billwisebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            billwisebtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            billwisebtn.FlatAppearance.BorderSize = 0;
            billwisebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            billwisebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            billwisebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            billwisebtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            billwisebtn.ForeColor = System.Drawing.Color.White;
            billwisebtn.Location = new System.Drawing.Point(178, 193);
            billwisebtn.Name = "billwisebtn";
            billwisebtn.Size = new System.Drawing.Size(165, 30);
            billwisebtn.TabIndex = 431;
            billwisebtn.Text = "Bill Wise Statement";
            billwisebtn.UseVisualStyleBackColor = false;
            // 
            // AllCheck
            // 
            AllCheck.AutoSize = true;
            AllCheck.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            AllCheck.ForeColor = System.Drawing.Color.White;
            AllCheck.Location = new System.Drawing.Point(74, 164);
            AllCheck.Name = "AllCheck";
            AllCheck.Size = new System.Drawing.Size(37, 17);
            AllCheck.TabIndex = 401;
            AllCheck.Text = "All";
            AllCheck.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(179, 134);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(61, 20);
            Button1.TabIndex = 427;
            Button1.Text = "To";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // BranchCombo
            // 
            BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            BranchCombo.BackColor = System.Drawing.Color.White;
            BranchCombo.DataSource = BranchHeadTblBindingSource;
            BranchCombo.DisplayMember = "BranchName";
            BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            BranchCombo.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            BranchCombo.ForeColor = System.Drawing.Color.Black;
            BranchCombo.FormattingEnabled = true;
            BranchCombo.Location = new System.Drawing.Point(117, 160);
            BranchCombo.Name = "BranchCombo";
            BranchCombo.Size = new System.Drawing.Size(226, 26);
            BranchCombo.TabIndex = 390;
            // 
            // EndDate
            // 
            EndDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            EndDate.Location = new System.Drawing.Point(240, 134);
            EndDate.Name = "EndDate";
            EndDate.Size = new System.Drawing.Size(103, 20);
            EndDate.TabIndex = 424;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(11, 160);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(107, 26);
            Button2.TabIndex = 429;
            Button2.Text = "Branch";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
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
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(11, 193);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(166, 30);
            Button4.TabIndex = 425;
            Button4.Text = "Standard Statement";
            Button4.UseVisualStyleBackColor = false;
            // 
            // JournalsChk
            // 
            JournalsChk.AutoSize = true;
            JournalsChk.Location = new System.Drawing.Point(159, 21);
            JournalsChk.Name = "JournalsChk";
            JournalsChk.Size = new System.Drawing.Size(184, 17);
            JournalsChk.TabIndex = 446;
            JournalsChk.Text = "Show Journal Vouchers (BillWise)";
            JournalsChk.UseVisualStyleBackColor = true;
            // 
            // Panel2
            // 
            Panel2.BackColor = System.Drawing.Color.White;
            Panel2.Controls.Add(Panel5);
            Panel2.Controls.Add(Panel10);
            Panel2.Dock = System.Windows.Forms.DockStyle.Top;
            Panel2.Location = new System.Drawing.Point(359, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(922, 55);
            Panel2.TabIndex = 434;
            // 
            // Panel5
            // 
            Panel5.Controls.Add(Panel3);
            Panel5.Controls.Add(Panel12);
            Panel5.Dock = System.Windows.Forms.DockStyle.Left;
            Panel5.Location = new System.Drawing.Point(0, 0);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(430, 55);
            Panel5.TabIndex = 396;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(ReportGeneratedAtLabel);
            Panel3.Controls.Add(ReportGeneratedAtTextBox);
            Panel3.Controls.Add(RptDateFrmAndToLabel);
            Panel3.Controls.Add(RptDateFrmAndToTextBox);
            Panel3.Controls.Add(RptTittleLabel);
            Panel3.Controls.Add(RptTittleTextBox);
            Panel3.Controls.Add(RptBranchLabel);
            Panel3.Controls.Add(RptBranchTextBox);
            Panel3.Controls.Add(CompanyTBLDataGridView);
            Panel3.Controls.Add(LedgerMainTBLDataGridView);
            Panel3.Controls.Add(OpBal);
            Panel3.Controls.Add(billwisetotaltxt);
            Panel3.Controls.Add(GroupBox1);
            Panel3.Location = new System.Drawing.Point(404, 12);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(23, 20);
            Panel3.TabIndex = 435;
            // 
            // ReportGeneratedAtTextBox
            // 
            ReportGeneratedAtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "ReportGeneratedAt", true));
            ReportGeneratedAtTextBox.Location = new System.Drawing.Point(131, 431);
            ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox";
            ReportGeneratedAtTextBox.Size = new System.Drawing.Size(100, 20);
            ReportGeneratedAtTextBox.TabIndex = 436;
            // 
            // RptDateFrmAndToTextBox
            // 
            RptDateFrmAndToTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
            RptDateFrmAndToTextBox.Location = new System.Drawing.Point(131, 405);
            RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox";
            RptDateFrmAndToTextBox.Size = new System.Drawing.Size(100, 20);
            RptDateFrmAndToTextBox.TabIndex = 435;
            // 
            // RptTittleTextBox
            // 
            RptTittleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptTittle", true));
            RptTittleTextBox.Location = new System.Drawing.Point(131, 379);
            RptTittleTextBox.Name = "RptTittleTextBox";
            RptTittleTextBox.Size = new System.Drawing.Size(100, 20);
            RptTittleTextBox.TabIndex = 434;
            // 
            // RptBranchTextBox
            // 
            RptBranchTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptBranch", true));
            RptBranchTextBox.Location = new System.Drawing.Point(131, 355);
            RptBranchTextBox.Name = "RptBranchTextBox";
            RptBranchTextBox.Size = new System.Drawing.Size(100, 20);
            RptBranchTextBox.TabIndex = 433;
            // 
            // CompanyTBLDataGridView
            // 
            CompanyTBLDataGridView.AutoGenerateColumns = false;
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewImageColumn1, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn51 });
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new System.Drawing.Point(55, 246);
            CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            CompanyTBLDataGridView.Size = new System.Drawing.Size(267, 60);
            CompanyTBLDataGridView.TabIndex = 432;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "ComID";
            DataGridViewTextBoxColumn1.HeaderText = "ComID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "ComName";
            DataGridViewTextBoxColumn34.HeaderText = "ComName";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "ComTaxNo";
            DataGridViewTextBoxColumn35.HeaderText = "ComTaxNo";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "ComCountry";
            DataGridViewTextBoxColumn36.HeaderText = "ComCountry";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "ComState";
            DataGridViewTextBoxColumn37.HeaderText = "ComState";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "ComAddress";
            DataGridViewTextBoxColumn38.HeaderText = "ComAddress";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            // 
            // DataGridViewImageColumn1
            // 
            DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            DataGridViewImageColumn1.HeaderText = "ComLogo";
            DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "ComCurrencyMode";
            DataGridViewTextBoxColumn39.HeaderText = "ComCurrencyMode";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "ComMajorCur";
            DataGridViewTextBoxColumn40.HeaderText = "ComMajorCur";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "ComMinorCur";
            DataGridViewTextBoxColumn41.HeaderText = "ComMinorCur";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "ComSymbol";
            DataGridViewTextBoxColumn42.HeaderText = "ComSymbol";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "ComFinancialYearStart";
            DataGridViewTextBoxColumn43.HeaderText = "ComFinancialYearStart";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn44.HeaderText = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            // 
            // DataGridViewTextBoxColumn45
            // 
            DataGridViewTextBoxColumn45.DataPropertyName = "ComDesimalPls";
            DataGridViewTextBoxColumn45.HeaderText = "ComDesimalPls";
            DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "ComBranch";
            DataGridViewTextBoxColumn46.HeaderText = "ComBranch";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            // 
            // DataGridViewTextBoxColumn47
            // 
            DataGridViewTextBoxColumn47.DataPropertyName = "ComTaxType";
            DataGridViewTextBoxColumn47.HeaderText = "ComTaxType";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            // 
            // DataGridViewTextBoxColumn48
            // 
            DataGridViewTextBoxColumn48.DataPropertyName = "ComStockCalculationMode";
            DataGridViewTextBoxColumn48.HeaderText = "ComStockCalculationMode";
            DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            // 
            // DataGridViewTextBoxColumn49
            // 
            DataGridViewTextBoxColumn49.DataPropertyName = "ComBatchWiseCosting";
            DataGridViewTextBoxColumn49.HeaderText = "ComBatchWiseCosting";
            DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            // 
            // DataGridViewTextBoxColumn50
            // 
            DataGridViewTextBoxColumn50.DataPropertyName = "ComTransactionQRcode";
            DataGridViewTextBoxColumn50.HeaderText = "ComTransactionQRcode";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            // 
            // DataGridViewTextBoxColumn51
            // 
            DataGridViewTextBoxColumn51.DataPropertyName = "DutyAndTaxesPosting";
            DataGridViewTextBoxColumn51.HeaderText = "DutyAndTaxesPosting";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            // 
            // Panel12
            // 
            Panel12.Controls.Add(Button8);
            Panel12.Controls.Add(PrintBtn);
            Panel12.Controls.Add(Button7);
            Panel12.Dock = System.Windows.Forms.DockStyle.Left;
            Panel12.Location = new System.Drawing.Point(0, 0);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(164, 55);
            Panel12.TabIndex = 448;
            Panel12.Visible = false;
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
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Image = (System.Drawing.Image)resources.GetObject("Button8.Image");
            Button8.Location = new System.Drawing.Point(53, 5);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(45, 45);
            Button8.TabIndex = 454;
            Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button8.UseVisualStyleBackColor = false;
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
            PrintBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            PrintBtn.ForeColor = System.Drawing.Color.White;
            PrintBtn.Image = (System.Drawing.Image)resources.GetObject("PrintBtn.Image");
            PrintBtn.Location = new System.Drawing.Point(6, 5);
            PrintBtn.Name = "PrintBtn";
            PrintBtn.Size = new System.Drawing.Size(45, 45);
            PrintBtn.TabIndex = 452;
            PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            PrintBtn.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Image = (System.Drawing.Image)resources.GetObject("Button7.Image");
            Button7.Location = new System.Drawing.Point(100, 5);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(45, 45);
            Button7.TabIndex = 453;
            Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button7.UseVisualStyleBackColor = false;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(Button3);
            Panel10.Controls.Add(CloseBtn);
            Panel10.Dock = System.Windows.Forms.DockStyle.Right;
            Panel10.Location = new System.Drawing.Point(499, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(423, 55);
            Panel10.TabIndex = 395;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.White;
            Button3.Dock = System.Windows.Forms.DockStyle.Right;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Impact", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Button3.ForeColor = System.Drawing.Color.Black;
            Button3.Location = new System.Drawing.Point(297, 0);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(42, 55);
            Button3.TabIndex = 393;
            Button3.Text = "_";
            Button3.UseVisualStyleBackColor = false;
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
            CloseBtn.Location = new System.Drawing.Point(339, 0);
            CloseBtn.Name = "CloseBtn";
            CloseBtn.Size = new System.Drawing.Size(84, 55);
            CloseBtn.TabIndex = 392;
            CloseBtn.Text = "X";
            CloseBtn.UseVisualStyleBackColor = false;
            // 
            // Panel9
            // 
            Panel9.BackColor = System.Drawing.Color.White;
            Panel9.Controls.Add(Panel11);
            Panel9.Controls.Add(Panel13);
            Panel9.Dock = System.Windows.Forms.DockStyle.Bottom;
            Panel9.Location = new System.Drawing.Point(359, 678);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(922, 48);
            Panel9.TabIndex = 449;
            // 
            // Panel11
            // 
            Panel11.Dock = System.Windows.Forms.DockStyle.Left;
            Panel11.Location = new System.Drawing.Point(0, 0);
            Panel11.Name = "Panel11";
            Panel11.Size = new System.Drawing.Size(247, 48);
            Panel11.TabIndex = 578;
            Panel11.Visible = false;
            // 
            // Panel13
            // 
            Panel13.Controls.Add(Button12);
            Panel13.Controls.Add(MoreTemplate);
            Panel13.Controls.Add(Button5);
            Panel13.Controls.Add(ComboBox2);
            Panel13.Dock = System.Windows.Forms.DockStyle.Right;
            Panel13.Location = new System.Drawing.Point(528, 0);
            Panel13.Name = "Panel13";
            Panel13.Size = new System.Drawing.Size(394, 48);
            Panel13.TabIndex = 577;
            Panel13.Visible = false;
            // 
            // Button12
            // 
            Button12.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button12.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button12.ForeColor = System.Drawing.Color.White;
            Button12.Location = new System.Drawing.Point(304, 13);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(69, 21);
            Button12.TabIndex = 575;
            Button12.Text = "Preview";
            Button12.UseVisualStyleBackColor = false;
            // 
            // MoreTemplate
            // 
            MoreTemplate.AutoSize = true;
            MoreTemplate.BackColor = System.Drawing.SystemColors.ControlLight;
            MoreTemplate.ForeColor = System.Drawing.Color.White;
            MoreTemplate.LinkColor = System.Drawing.Color.Blue;
            MoreTemplate.Location = new System.Drawing.Point(240, 17);
            MoreTemplate.Name = "MoreTemplate";
            MoreTemplate.Size = new System.Drawing.Size(45, 13);
            MoreTemplate.TabIndex = 346;
            MoreTemplate.TabStop = true;
            MoreTemplate.Text = "Settings";
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Location = new System.Drawing.Point(24, 13);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(74, 21);
            Button5.TabIndex = 574;
            Button5.Text = "Template";
            Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // ComboBox2
            // 
            ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            ComboBox2.FormattingEnabled = true;
            ComboBox2.Location = new System.Drawing.Point(97, 13);
            ComboBox2.Name = "ComboBox2";
            ComboBox2.Size = new System.Drawing.Size(207, 21);
            ComboBox2.TabIndex = 347;
            // 
            // Panel14
            // 
            Panel14.Controls.Add(logopnl);
            Panel14.Controls.Add(LedgerAllMainDataGridView);
            Panel14.Controls.Add(FlowLayoutPanel1);
            Panel14.Controls.Add(ReportViewer1);
            Panel14.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel14.Location = new System.Drawing.Point(359, 55);
            Panel14.Name = "Panel14";
            Panel14.Size = new System.Drawing.Size(922, 623);
            Panel14.TabIndex = 450;
            // 
            // logopnl
            // 
            logopnl.Dock = System.Windows.Forms.DockStyle.Fill;
            logopnl.Image = (System.Drawing.Image)resources.GetObject("logopnl.Image");
            logopnl.Location = new System.Drawing.Point(19, 0);
            logopnl.Name = "logopnl";
            logopnl.Size = new System.Drawing.Size(903, 623);
            logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            logopnl.TabIndex = 570;
            logopnl.TabStop = false;
            // 
            // FlowLayoutPanel1
            // 
            FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left;
            FlowLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            FlowLayoutPanel1.Size = new System.Drawing.Size(19, 623);
            FlowLayoutPanel1.TabIndex = 431;
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill;
            // 
            // _Report_CompanyDataSource
            // 
            _Report_CompanyDataSource.Name = "Company";
            _Report_CompanyDataSource.Value = CompanyTBLBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(_Report_CompanyDataSource);
            // 
            // _Report_ReportTittleDataSource
            // 
            _Report_ReportTittleDataSource.Name = "ReportTittle";
            _Report_ReportTittleDataSource.Value = ReportTittleBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(_Report_ReportTittleDataSource);
            // 
            // _Report_StatementDataSource
            // 
            _Report_StatementDataSource.Name = "Statement";
            _Report_StatementDataSource.Value = LedgerAllMainBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(_Report_StatementDataSource);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.StatementAll.rdlc";
            ReportViewer1.Location = new System.Drawing.Point(0, 0);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.Size = new System.Drawing.Size(922, 623);
            ReportViewer1.TabIndex = 571;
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
            // CompanyTBLTableAdapter
            // 
            CompanyTBLTableAdapter.ClearBeforeFill = true;
            // 
            // ReportTittleTableAdapter
            // 
            ReportTittleTableAdapter.ClearBeforeFill = true;
            // 
            // StatementAllStd
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(1281, 726);
            Controls.Add(Panel14);
            Controls.Add(Panel2);
            Controls.Add(Panel9);
            Controls.Add(TableLayoutPanel1);
            Controls.Add(LedgerHeadTblBindingNavigator);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Name = "StatementAllStd";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "StatementAllStd";
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerAllMainBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingNavigator).EndInit();
            LedgerHeadTblBindingNavigator.ResumeLayout(false);
            LedgerHeadTblBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerAllMainDataGridView).EndInit();
            TableLayoutPanel1.ResumeLayout(false);
            Panel4.ResumeLayout(false);
            Panel6.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource1).EndInit();
            Panel2.ResumeLayout(false);
            Panel5.ResumeLayout(false);
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).EndInit();
            Panel12.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel9.ResumeLayout(false);
            Panel13.ResumeLayout(false);
            Panel13.PerformLayout();
            Panel14.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)logopnl).EndInit();
            ContextMenuStrip1.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
