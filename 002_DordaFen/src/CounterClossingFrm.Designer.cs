using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using DordaFen.DordaFenDBDataSetTableAdapters;
using System.ComponentModel;
using System.Windows.Forms;

namespace DordaFen
{
	[DesignerGenerated()]
	public partial class CounterClossingFrm : Form
	{

		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}
		/// <summary>
		/// Required by the Windows Form Designer
		/// </summary>
		private System.ComponentModel.IContainer components;

		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(CounterClossingFrm));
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
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle11 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle12 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle13 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle14 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle15 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle16 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle17 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle18 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle19 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle20 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle21 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle22 = new System.Windows.Forms.DataGridViewCellStyle();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource4 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource5 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource6 = new Microsoft.Reporting.WinForms.ReportDataSource();
			ReportTittleBindingSource = new BindingSource(components);
			DordaFenDBDataSet = new DordaFenDBDataSet();
			CompanyTBLBindingSource = new BindingSource(components);
			LedgerHeadTblBindingSource = new BindingSource(components);
			CounterClossingBindingSource = new BindingSource(components);
			CounterTrSummaryBindingSource = new BindingSource(components);
			CounterUserLoginBindingSource = new BindingSource(components);
			LedgerMainTBLBindingSource = new BindingSource(components);
			LedgerMainTBLTableAdapter = new LedgerMainTBLTableAdapter();
			TableAdapterManager = new TableAdapterManager();
			LedgerHeadTblTableAdapter = new LedgerHeadTblTableAdapter();
			LedgerMainTBLBindingNavigator = new BindingNavigator(components);
			BindingNavigatorAddNewItem = new ToolStripButton();
			BindingNavigatorCountItem = new ToolStripLabel();
			BindingNavigatorDeleteItem = new ToolStripButton();
			BindingNavigatorMoveFirstItem = new ToolStripButton();
			BindingNavigatorMovePreviousItem = new ToolStripButton();
			BindingNavigatorSeparator = new ToolStripSeparator();
			BindingNavigatorPositionItem = new ToolStripTextBox();
			BindingNavigatorSeparator1 = new ToolStripSeparator();
			BindingNavigatorMoveNextItem = new ToolStripButton();
			BindingNavigatorMoveLastItem = new ToolStripButton();
			BindingNavigatorSeparator2 = new ToolStripSeparator();
			LedgerMainTBLBindingNavigatorSaveItem = new ToolStripButton();
			LedgerMainTBLDataGridView = new DataGridView();
			DataGridViewTextBoxColumn5 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn23 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn24 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn2 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn4 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
			Ledger2 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
			LedVoucherType = new DataGridViewTextBoxColumn();
			LedID = new DataGridViewTextBoxColumn();
			StartDate = new DateTimePicker();
			EndDate = new DateTimePicker();
			VeryOldDate = new DateTimePicker();
			StartDateMin1 = new DateTimePicker();
			Panel1 = new Panel();
			Label3 = new Label();
			OpBal = new Label();
			TransactionSingleTBLDataGridView = new DataGridView();
			DataGridViewTextBoxColumn28 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn31 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn49 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn53 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn55 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn57 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn50 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn39 = new DataGridViewTextBoxColumn();
			TransactionSingleTBLBindingSource = new BindingSource(components);
			adduseractivity = new Button();
			pdcpickerstart = new DateTimePicker();
			DateTimePicker2 = new DateTimePicker();
			LedNameTextBox = new TextBox();
			loadtransactions = new Button();
			DateTimePicker1 = new DateTimePicker();
			pdcpicker = new DateTimePicker();
			loadDT = new Button();
			GroupBox1 = new GroupBox();
			RptBranchTextBox1 = new TextBox();
			RptIDTextBox1 = new TextBox();
			RptTittleTextBox1 = new TextBox();
			Label1 = new Label();
			RptDateFrmAndToTextBox1 = new TextBox();
			Label2 = new Label();
			ReportGeneratedAtTextBox1 = new TextBox();
			OpeningBalanceTextBox1 = new TextBox();
			BranchHeadTblBindingSource = new BindingSource(components);
			Panel3 = new Panel();
			LedgerHeadTblDataGridView = new DataGridView();
			DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
			cltxt = new TextBox();
			optxt = new TextBox();
			Button5 = new Button();
			Collection = new Button();
			Button9 = new Button();
			Button10 = new Button();
			Button4 = new Button();
			LedgerHeadTblBindingSource1 = new BindingSource(components);
			Button7 = new Button();
			TemplateCmb = new ComboBox();
			Button3 = new Button();
			BranchHeadTblTableAdapter = new BranchHeadTblTableAdapter();
			Label14 = new Label();
			Label13 = new Label();
			Label11 = new Label();
			Label12 = new Label();
			Label10 = new Label();
			DashBordCalcTimer = new Timer(components);
			CompanyTBLTableAdapter = new CompanyTBLTableAdapter();
			ReportTittleTableAdapter = new ReportTittleTableAdapter();
			RptIDTextBox = new TextBox();
			RptBranchTextBox = new TextBox();
			RptTittleTextBox = new TextBox();
			RptDateFrmAndToTextBox = new TextBox();
			ReportGeneratedAtTextBox = new TextBox();
			OpeningBalanceTextBox = new TextBox();
			TotalBtn = new PictureBox();
			clickload = new Timer(components);
			Label RptIDLabel = new Label();
			Label RptBranchLabel = new Label();
			Label RptTittleLabel = new Label();
			Label RptDateFrmAndToLabel = new Label();
			Label ReportGeneratedAtLabel = new Label();
			Label OpeningBalanceLabel = new Label();
			Label RptIDLabel1 = new Label();
			Label RptBranchLabel1 = new Label();
			Label RptTittleLabel1 = new Label();
			Label RptDateFrmAndToLabel1 = new Label();
			Label ReportGeneratedAtLabel1 = new Label();
			Label OpeningBalanceLabel1 = new Label();
			Label LedNameLabel = new Label();
			Timer1 = new Timer(components);
			Panel4 = new Panel();
			Panel9 = new Panel();
			pvtemplagridbtn = new Button();
			LinkLabel2 = new LinkLabel();
			FillByLedLedgerNameStatementToolStrip = new ToolStrip();
			LedLedgerNameToolStripLabel = new ToolStripLabel();
			LedLedgerNameToolStripTextBox = new ToolStripTextBox();
			FillByLedLedgerNameStatementToolStripButton = new ToolStripButton();
			FillByLedLedgerNameLedBranchLedgerToolStrip = new ToolStrip();
			LedLedgerNameToolStripLabel1 = new ToolStripLabel();
			LedLedgerNameToolStripTextBox1 = new ToolStripTextBox();
			LedBranchToolStripLabel = new ToolStripLabel();
			LedBranchToolStripTextBox = new ToolStripTextBox();
			FillByLedLedgerNameLedBranchLedgerToolStripButton = new ToolStripButton();
			FillByLedLedgerNameLedBranchLedDateToolStrip = new ToolStrip();
			LedLedgerNameToolStripLabel2 = new ToolStripLabel();
			LedLedgerNameToolStripTextBox2 = new ToolStripTextBox();
			LedBranchToolStripLabel1 = new ToolStripLabel();
			LedBranchToolStripTextBox1 = new ToolStripTextBox();
			LedDateToolStripLabel = new ToolStripLabel();
			LedDateToolStripTextBox = new ToolStripTextBox();
			LedDate2ToolStripLabel = new ToolStripLabel();
			LedDate2ToolStripTextBox = new ToolStripTextBox();
			FillByLedLedgerNameLedBranchLedDateToolStripButton = new ToolStripButton();
			FillByLedLedgerNameLedDateRangeToolStrip = new ToolStrip();
			LedLedgerNameToolStripLabel3 = new ToolStripLabel();
			LedLedgerNameToolStripTextBox3 = new ToolStripTextBox();
			LedDateToolStripLabel1 = new ToolStripLabel();
			LedDateToolStripTextBox1 = new ToolStripTextBox();
			LedDate2ToolStripLabel1 = new ToolStripLabel();
			LedDate2ToolStripTextBox1 = new ToolStripTextBox();
			FillByLedLedgerNameLedDateRangeToolStripButton = new ToolStripButton();
			ContextMenuStrip1 = new ContextMenuStrip(components);
			ReDesignTemplateToolStripMenuItem = new ToolStripMenuItem();
			ImportNewTemplatesFromStoreToolStripMenuItem = new ToolStripMenuItem();
			ImportTemplatesFromFileToolStripMenuItem = new ToolStripMenuItem();
			CopyTemplateToolStripMenuItem = new ToolStripMenuItem();
			DeleteTemplateToolStripMenuItem = new ToolStripMenuItem();
			RefreshTemplateToolStripMenuItem = new ToolStripMenuItem();
			FillByLedNameAnyWhereToolStrip = new ToolStrip();
			LedNameToolStripLabel = new ToolStripLabel();
			LedNameToolStripTextBox = new ToolStripTextBox();
			FillByLedNameAnyWhereToolStripButton = new ToolStripButton();
			MoveLbl = new Label();
			SerchTimer = new Timer(components);
			TableLayoutPanel1 = new TableLayoutPanel();
			Panel2 = new Panel();
			Panel10 = new Panel();
			Button1 = new Button();
			CloseBtn = new Button();
			Panel5 = new Panel();
			Panel12 = new Panel();
			GridPnl = new Panel();
			Panel13 = new Panel();
			CounterTrSummaryDataGridView = new DataGridView();
			DataGridViewTextBoxColumn15 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn16 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn25 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
			Panel11 = new Panel();
			Panel15 = new Panel();
			CounterUserLoginDataGridView = new DataGridView();
			DataGridViewTextBoxColumn29 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn30 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn32 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn33 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn34 = new DataGridViewTextBoxColumn();
			Label17 = new Label();
			UserAct = new Label();
			Label15 = new Label();
			Label16 = new Label();
			Label18 = new Label();
			Panel14 = new Panel();
			CounterClossingDataGridView = new DataGridView();
			DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
			DataGridViewTextBoxColumn14 = new DataGridViewTextBoxColumn();
			statementhead = new Label();
			Label6 = new Label();
			Panel16 = new Panel();
			Label23 = new Label();
			balancetxt = new Label();
			totalcr = new Label();
			totaldr = new Label();
			Label8 = new Label();
			Label7 = new Label();
			Label9 = new Label();
			showtimer = new Timer(components);
			FillByEqlLedNameToolStrip = new ToolStrip();
			LedNameToolStripLabel1 = new ToolStripLabel();
			LedNameToolStripTextBox1 = new ToolStripTextBox();
			FillByEqlLedNameToolStripButton = new ToolStripButton();
			CounterClossingTableAdapter = new CounterClossingTableAdapter();
			CounterTrSummaryTableAdapter = new CounterTrSummaryTableAdapter();
			TransactionSingleTBLTableAdapter = new TransactionSingleTBLTableAdapter();
			FillByMSDateRangeToolStrip = new ToolStrip();
			MSDateToolStripLabel = new ToolStripLabel();
			MSDateToolStripTextBox = new ToolStripTextBox();
			MSDate2ToolStripLabel = new ToolStripLabel();
			MSDate2ToolStripTextBox = new ToolStripTextBox();
			FillByMSDateRangeToolStripButton = new ToolStripButton();
			FillByMSBranchDaterangeToolStrip = new ToolStrip();
			MSBranchToolStripLabel = new ToolStripLabel();
			MSBranchToolStripTextBox = new ToolStripTextBox();
			MSDateToolStripLabel1 = new ToolStripLabel();
			MSDateToolStripTextBox1 = new ToolStripTextBox();
			MSDate2ToolStripLabel1 = new ToolStripLabel();
			MSDate2ToolStripTextBox1 = new ToolStripTextBox();
			FillByMSBranchDaterangeToolStripButton = new ToolStripButton();
			CounterUserLoginTableAdapter = new CounterUserLoginTableAdapter();
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip = new ToolStrip();
			ConUserToolStripLabel = new ToolStripLabel();
			ConUserToolStripTextBox = new ToolStripTextBox();
			ConUsrDateToolStripLabel = new ToolStripLabel();
			ConUsrDateToolStripTextBox = new ToolStripTextBox();
			ConUsrBranchToolStripLabel = new ToolStripLabel();
			ConUsrBranchToolStripTextBox = new ToolStripTextBox();
			ConUsrLedgerToolStripLabel = new ToolStripLabel();
			ConUsrLedgerToolStripTextBox = new ToolStripTextBox();
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton = new ToolStripButton();
			FillByLedAccountSpecificToolStrip = new ToolStrip();
			LedAccountSpecificToolStripLabel = new ToolStripLabel();
			LedAccountSpecificToolStripTextBox = new ToolStripTextBox();
			FillByLedAccountSpecificToolStripButton = new ToolStripButton();
			PRINTPNL = new Panel();
			ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
			((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
			((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)CounterClossingBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)CounterTrSummaryBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)CounterUserLoginBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingNavigator).BeginInit();
			LedgerMainTBLBindingNavigator.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
			Panel1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).BeginInit();
			GroupBox1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
			Panel3.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource1).BeginInit();
			((System.ComponentModel.ISupportInitialize)TotalBtn).BeginInit();
			Panel4.SuspendLayout();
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
			GridPnl.SuspendLayout();
			Panel13.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)CounterTrSummaryDataGridView).BeginInit();
			Panel11.SuspendLayout();
			Panel15.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)CounterUserLoginDataGridView).BeginInit();
			Panel14.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)CounterClossingDataGridView).BeginInit();
			Panel16.SuspendLayout();
			FillByEqlLedNameToolStrip.SuspendLayout();
			FillByMSDateRangeToolStrip.SuspendLayout();
			FillByMSBranchDaterangeToolStrip.SuspendLayout();
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.SuspendLayout();
			FillByLedAccountSpecificToolStrip.SuspendLayout();
			PRINTPNL.SuspendLayout();
			SuspendLayout();
			// 
			// ReportTittleBindingSource
			// 
			ReportTittleBindingSource.DataMember = "ReportTittle";
			ReportTittleBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// DordaFenDBDataSet
			// 
			DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
			DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// CompanyTBLBindingSource
			// 
			CompanyTBLBindingSource.DataMember = "CompanyTBL";
			CompanyTBLBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// LedgerHeadTblBindingSource
			// 
			LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
			LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// CounterClossingBindingSource
			// 
			CounterClossingBindingSource.DataMember = "CounterClossing";
			CounterClossingBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// CounterTrSummaryBindingSource
			// 
			CounterTrSummaryBindingSource.DataMember = "CounterTrSummary";
			CounterTrSummaryBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// CounterUserLoginBindingSource
			// 
			CounterUserLoginBindingSource.DataMember = "CounterUserLogin";
			CounterUserLoginBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// LedgerMainTBLBindingSource
			// 
			LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
			LedgerMainTBLBindingSource.DataSource = DordaFenDBDataSet;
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
			TableAdapterManager.AreaPartyTBLTableAdapter = null;
			TableAdapterManager.AttachDocTblTableAdapter = null;
			TableAdapterManager.BackupDataSetBeforeUpdate = false;
			TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
			TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
			TableAdapterManager.BarcodeImageTblTableAdapter = null;
			TableAdapterManager.BatchHeadTableAdapter = null;
			TableAdapterManager.BranchHeadTblTableAdapter = null;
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
			TableAdapterManager.DBverTBLTableAdapter = null;
			TableAdapterManager.ERGTableAdapter = null;
			TableAdapterManager.ItemDescriptionTableAdapter = null;
			TableAdapterManager.ItemGroupTblTableAdapter = null;
			TableAdapterManager.ItemHeadSettingsTableAdapter = null;
			TableAdapterManager.ItemHeadTblTableAdapter = null;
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
			LedgerMainTBLBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, LedgerMainTBLBindingNavigatorSaveItem });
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
			BindingNavigatorAddNewItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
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
			BindingNavigatorDeleteItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
			BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
			BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
			BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorDeleteItem.Text = "Delete";
			// 
			// BindingNavigatorMoveFirstItem
			// 
			BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
			BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
			BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorMoveFirstItem.Text = "Move first";
			// 
			// BindingNavigatorMovePreviousItem
			// 
			BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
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
			BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
			BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
			BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
			BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
			BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
			BindingNavigatorMoveNextItem.Text = "Move next";
			// 
			// BindingNavigatorMoveLastItem
			// 
			BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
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
			LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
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
			LedgerMainTBLDataGridView.BorderStyle = BorderStyle.None;
			LedgerMainTBLDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
			LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			LedgerMainTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn22,
				DataGridViewTextBoxColumn23,
				DataGridViewTextBoxColumn24,
				DataGridViewTextBoxColumn21,
				DataGridViewTextBoxColumn20,
				DataGridViewTextBoxColumn2,
				DataGridViewTextBoxColumn4,
				DataGridViewTextBoxColumn6,
				DataGridViewTextBoxColumn7,
				Ledger2, DataGridViewTextBoxColumn11,
				DataGridViewTextBoxColumn8,
				DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, LedVoucherType, LedID });
			LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
			dataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle1.BackColor = System.Drawing.Color.White;
			dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
			dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle1.WrapMode = DataGridViewTriState.False;
			LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
			LedgerMainTBLDataGridView.Location = new System.Drawing.Point(0, 220);
			LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
			LedgerMainTBLDataGridView.ReadOnly = true;
			LedgerMainTBLDataGridView.RowHeadersVisible = false;
			LedgerMainTBLDataGridView.RowTemplate.Height = 26;
			LedgerMainTBLDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			LedgerMainTBLDataGridView.Size = new System.Drawing.Size(243, 77);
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
			DataGridViewTextBoxColumn7.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName";
			DataGridViewTextBoxColumn7.HeaderText = "Ledger";
			DataGridViewTextBoxColumn7.MinimumWidth = 100;
			DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
			DataGridViewTextBoxColumn7.ReadOnly = true;
			// 
			// Ledger2
			// 
			Ledger2.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			Ledger2.DataPropertyName = "Ledger2";
			Ledger2.HeaderText = "Ledger";
			Ledger2.MinimumWidth = 100;
			Ledger2.Name = "Ledger2";
			Ledger2.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn11
			// 
			DataGridViewTextBoxColumn11.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration";
			DataGridViewTextBoxColumn11.HeaderText = "Narration";
			DataGridViewTextBoxColumn11.MinimumWidth = 100;
			DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
			DataGridViewTextBoxColumn11.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn8
			// 
			DataGridViewTextBoxColumn8.DataPropertyName = "LedDr";
			dataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.TopRight;
			dataGridViewCellStyle3.Format = "N2";
			dataGridViewCellStyle3.NullValue = null;
			DataGridViewTextBoxColumn8.DefaultCellStyle = dataGridViewCellStyle3;
			DataGridViewTextBoxColumn8.HeaderText = "Dr";
			DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
			DataGridViewTextBoxColumn8.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn9
			// 
			DataGridViewTextBoxColumn9.DataPropertyName = "LedCr";
			dataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle4.Format = "N2";
			dataGridViewCellStyle4.NullValue = null;
			DataGridViewTextBoxColumn9.DefaultCellStyle = dataGridViewCellStyle4;
			DataGridViewTextBoxColumn9.HeaderText = "Cr";
			DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
			DataGridViewTextBoxColumn9.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn10
			// 
			DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance";
			dataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle5.Format = "N2";
			dataGridViewCellStyle5.NullValue = null;
			DataGridViewTextBoxColumn10.DefaultCellStyle = dataGridViewCellStyle5;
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
			StartDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			StartDate.Format = DateTimePickerFormat.Short;
			StartDate.Location = new System.Drawing.Point(102, 206);
			StartDate.Name = "StartDate";
			StartDate.Size = new System.Drawing.Size(153, 26);
			StartDate.TabIndex = 3;
			// 
			// EndDate
			// 
			EndDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			EndDate.Format = DateTimePickerFormat.Short;
			EndDate.Location = new System.Drawing.Point(102, 238);
			EndDate.Name = "EndDate";
			EndDate.Size = new System.Drawing.Size(153, 26);
			EndDate.TabIndex = 4;
			// 
			// VeryOldDate
			// 
			VeryOldDate.Format = DateTimePickerFormat.Short;
			VeryOldDate.Location = new System.Drawing.Point(36, 27);
			VeryOldDate.Name = "VeryOldDate";
			VeryOldDate.Size = new System.Drawing.Size(123, 20);
			VeryOldDate.TabIndex = 8;
			VeryOldDate.Value = new System.DateTime(1800, 4, 11, 0, 0, 0, 0);
			// 
			// StartDateMin1
			// 
			StartDateMin1.Format = DateTimePickerFormat.Short;
			StartDateMin1.Location = new System.Drawing.Point(36, 53);
			StartDateMin1.Name = "StartDateMin1";
			StartDateMin1.Size = new System.Drawing.Size(123, 20);
			StartDateMin1.TabIndex = 9;
			// 
			// Panel1
			// 
			Panel1.Controls.Add(Label3);
			Panel1.Controls.Add(OpBal);
			Panel1.Controls.Add(TransactionSingleTBLDataGridView);
			Panel1.Controls.Add(LedNameLabel);
			Panel1.Controls.Add(adduseractivity);
			Panel1.Controls.Add(pdcpickerstart);
			Panel1.Controls.Add(DateTimePicker2);
			Panel1.Controls.Add(LedNameTextBox);
			Panel1.Controls.Add(loadtransactions);
			Panel1.Controls.Add(DateTimePicker1);
			Panel1.Controls.Add(pdcpicker);
			Panel1.Controls.Add(loadDT);
			Panel1.Controls.Add(GroupBox1);
			Panel1.Controls.Add(LedgerMainTBLDataGridView);
			Panel1.Location = new System.Drawing.Point(3, 3);
			Panel1.Name = "Panel1";
			Panel1.Size = new System.Drawing.Size(10, 14);
			Panel1.TabIndex = 402;
			// 
			// Label3
			// 
			Label3.BackColor = System.Drawing.Color.White;
			Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
			Label3.ForeColor = System.Drawing.Color.Black;
			Label3.Location = new System.Drawing.Point(138, 36);
			Label3.Name = "Label3";
			Label3.Size = new System.Drawing.Size(72, 39);
			Label3.TabIndex = 393;
			Label3.Text = "Opening : ";
			Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// OpBal
			// 
			OpBal.BackColor = System.Drawing.Color.White;
			OpBal.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
			OpBal.ForeColor = System.Drawing.Color.Black;
			OpBal.Location = new System.Drawing.Point(210, 36);
			OpBal.Name = "OpBal";
			OpBal.Size = new System.Drawing.Size(126, 39);
			OpBal.TabIndex = 391;
			OpBal.Text = "0";
			OpBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// TransactionSingleTBLDataGridView
			// 
			TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
			TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
			TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
			TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			TransactionSingleTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn53, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn57, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn39 });
			TransactionSingleTBLDataGridView.DataSource = TransactionSingleTBLBindingSource;
			TransactionSingleTBLDataGridView.Location = new System.Drawing.Point(124, 136);
			TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
			TransactionSingleTBLDataGridView.ReadOnly = true;
			TransactionSingleTBLDataGridView.Size = new System.Drawing.Size(69, 55);
			TransactionSingleTBLDataGridView.TabIndex = 397;
			// 
			// DataGridViewTextBoxColumn28
			// 
			DataGridViewTextBoxColumn28.DataPropertyName = "MSVoucherName";
			DataGridViewTextBoxColumn28.HeaderText = "MSVoucherName";
			DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
			DataGridViewTextBoxColumn28.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn31
			// 
			DataGridViewTextBoxColumn31.DataPropertyName = "MSParyt";
			DataGridViewTextBoxColumn31.HeaderText = "MSParyt";
			DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
			DataGridViewTextBoxColumn31.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn49
			// 
			DataGridViewTextBoxColumn49.DataPropertyName = "MSNetTotal";
			DataGridViewTextBoxColumn49.HeaderText = "MSNetTotal";
			DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
			DataGridViewTextBoxColumn49.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn53
			// 
			DataGridViewTextBoxColumn53.DataPropertyName = "MSMOPCashAmt";
			DataGridViewTextBoxColumn53.HeaderText = "MSMOPCashAmt";
			DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
			DataGridViewTextBoxColumn53.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn55
			// 
			DataGridViewTextBoxColumn55.DataPropertyName = "MSMOPBankAmt";
			DataGridViewTextBoxColumn55.HeaderText = "MSMOPBankAmt";
			DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
			DataGridViewTextBoxColumn55.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn57
			// 
			DataGridViewTextBoxColumn57.DataPropertyName = "MSMOPCreditAmt";
			DataGridViewTextBoxColumn57.HeaderText = "MSMOPCreditAmt";
			DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
			DataGridViewTextBoxColumn57.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn50
			// 
			DataGridViewTextBoxColumn50.DataPropertyName = "MSProfitTotal";
			DataGridViewTextBoxColumn50.HeaderText = "MSProfitTotal";
			DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
			DataGridViewTextBoxColumn50.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn39
			// 
			DataGridViewTextBoxColumn39.DataPropertyName = "MSBranch";
			DataGridViewTextBoxColumn39.HeaderText = "MSBranch";
			DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
			DataGridViewTextBoxColumn39.ReadOnly = true;
			// 
			// TransactionSingleTBLBindingSource
			// 
			TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
			TransactionSingleTBLBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// adduseractivity
			// 
			adduseractivity.Location = new System.Drawing.Point(105, 98);
			adduseractivity.Name = "adduseractivity";
			adduseractivity.Size = new System.Drawing.Size(39, 24);
			adduseractivity.TabIndex = 421;
			adduseractivity.Text = "Load";
			adduseractivity.UseVisualStyleBackColor = true;
			// 
			// pdcpickerstart
			// 
			pdcpickerstart.Format = DateTimePickerFormat.Short;
			pdcpickerstart.Location = new System.Drawing.Point(24, 10);
			pdcpickerstart.Name = "pdcpickerstart";
			pdcpickerstart.Size = new System.Drawing.Size(109, 20);
			pdcpickerstart.TabIndex = 412;
			// 
			// DateTimePicker2
			// 
			DateTimePicker2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			DateTimePicker2.Format = DateTimePickerFormat.Time;
			DateTimePicker2.Location = new System.Drawing.Point(42, 62);
			DateTimePicker2.Name = "DateTimePicker2";
			DateTimePicker2.Size = new System.Drawing.Size(32, 20);
			DateTimePicker2.TabIndex = 420;
			// 
			// LedNameTextBox
			// 
			LedNameTextBox.DataBindings.Add(new Binding("Text", LedgerHeadTblBindingSource, "LedName", true));
			LedNameTextBox.Location = new System.Drawing.Point(80, 65);
			LedNameTextBox.Name = "LedNameTextBox";
			LedNameTextBox.Size = new System.Drawing.Size(100, 20);
			LedNameTextBox.TabIndex = 396;
			// 
			// loadtransactions
			// 
			loadtransactions.Location = new System.Drawing.Point(58, 98);
			loadtransactions.Name = "loadtransactions";
			loadtransactions.Size = new System.Drawing.Size(42, 24);
			loadtransactions.TabIndex = 397;
			loadtransactions.Text = "Load";
			loadtransactions.UseVisualStyleBackColor = true;
			// 
			// DateTimePicker1
			// 
			DateTimePicker1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			DateTimePicker1.Format = DateTimePickerFormat.Short;
			DateTimePicker1.Location = new System.Drawing.Point(3, 62);
			DateTimePicker1.Name = "DateTimePicker1";
			DateTimePicker1.Size = new System.Drawing.Size(33, 20);
			DateTimePicker1.TabIndex = 419;
			// 
			// pdcpicker
			// 
			pdcpicker.Format = DateTimePickerFormat.Short;
			pdcpicker.Location = new System.Drawing.Point(24, 39);
			pdcpicker.Name = "pdcpicker";
			pdcpicker.Size = new System.Drawing.Size(109, 20);
			pdcpicker.TabIndex = 406;
			// 
			// loadDT
			// 
			loadDT.Location = new System.Drawing.Point(3, 98);
			loadDT.Name = "loadDT";
			loadDT.Size = new System.Drawing.Size(50, 24);
			loadDT.TabIndex = 396;
			loadDT.Text = "Load";
			loadDT.UseVisualStyleBackColor = true;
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
			GroupBox1.Location = new System.Drawing.Point(186, 16);
			GroupBox1.Name = "GroupBox1";
			GroupBox1.Size = new System.Drawing.Size(30, 20);
			GroupBox1.TabIndex = 391;
			GroupBox1.TabStop = false;
			GroupBox1.Text = "GroupBox1";
			// 
			// RptBranchTextBox1
			// 
			RptBranchTextBox1.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptBranch", true));
			RptBranchTextBox1.Location = new System.Drawing.Point(368, 42);
			RptBranchTextBox1.Name = "RptBranchTextBox1";
			RptBranchTextBox1.Size = new System.Drawing.Size(100, 20);
			RptBranchTextBox1.TabIndex = 3;
			// 
			// RptIDTextBox1
			// 
			RptIDTextBox1.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptID", true));
			RptIDTextBox1.Location = new System.Drawing.Point(368, 19);
			RptIDTextBox1.Name = "RptIDTextBox1";
			RptIDTextBox1.Size = new System.Drawing.Size(100, 20);
			RptIDTextBox1.TabIndex = 1;
			// 
			// RptTittleTextBox1
			// 
			RptTittleTextBox1.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptTittle", true));
			RptTittleTextBox1.Location = new System.Drawing.Point(368, 68);
			RptTittleTextBox1.Name = "RptTittleTextBox1";
			RptTittleTextBox1.Size = new System.Drawing.Size(100, 20);
			RptTittleTextBox1.TabIndex = 5;
			// 
			// Label1
			// 
			Label1.Font = new System.Drawing.Font("Arial", 15.75f);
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
			RptDateFrmAndToTextBox1.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
			RptDateFrmAndToTextBox1.Location = new System.Drawing.Point(368, 94);
			RptDateFrmAndToTextBox1.Name = "RptDateFrmAndToTextBox1";
			RptDateFrmAndToTextBox1.Size = new System.Drawing.Size(100, 20);
			RptDateFrmAndToTextBox1.TabIndex = 7;
			// 
			// Label2
			// 
			Label2.Font = new System.Drawing.Font("Arial", 15.75f);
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
			ReportGeneratedAtTextBox1.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "ReportGeneratedAt", true));
			ReportGeneratedAtTextBox1.Location = new System.Drawing.Point(368, 120);
			ReportGeneratedAtTextBox1.Name = "ReportGeneratedAtTextBox1";
			ReportGeneratedAtTextBox1.Size = new System.Drawing.Size(100, 20);
			ReportGeneratedAtTextBox1.TabIndex = 9;
			// 
			// OpeningBalanceTextBox1
			// 
			OpeningBalanceTextBox1.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "OpeningBalance", true));
			OpeningBalanceTextBox1.Location = new System.Drawing.Point(368, 146);
			OpeningBalanceTextBox1.Name = "OpeningBalanceTextBox1";
			OpeningBalanceTextBox1.Size = new System.Drawing.Size(100, 20);
			OpeningBalanceTextBox1.TabIndex = 11;
			// 
			// BranchHeadTblBindingSource
			// 
			BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
			BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
			// 
			// Panel3
			// 
			Panel3.AutoScroll = true;
			Panel3.BackColor = System.Drawing.SystemColors.ActiveBorder;
			Panel3.Controls.Add(LedgerHeadTblDataGridView);
			Panel3.Controls.Add(cltxt);
			Panel3.Controls.Add(optxt);
			Panel3.Controls.Add(Button5);
			Panel3.Controls.Add(Collection);
			Panel3.Controls.Add(Button9);
			Panel3.Controls.Add(Button10);
			Panel3.Controls.Add(Button4);
			Panel3.Controls.Add(StartDate);
			Panel3.Controls.Add(EndDate);
			Panel3.Dock = DockStyle.Fill;
			Panel3.Location = new System.Drawing.Point(3, 176);
			Panel3.Name = "Panel3";
			Panel3.Size = new System.Drawing.Size(267, 376);
			Panel3.TabIndex = 390;
			// 
			// LedgerHeadTblDataGridView
			// 
			LedgerHeadTblDataGridView.AllowUserToAddRows = false;
			LedgerHeadTblDataGridView.AllowUserToDeleteRows = false;
			LedgerHeadTblDataGridView.AutoGenerateColumns = false;
			LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveBorder;
			LedgerHeadTblDataGridView.BorderStyle = BorderStyle.None;
			LedgerHeadTblDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
			LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			LedgerHeadTblDataGridView.ColumnHeadersVisible = false;
			LedgerHeadTblDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn27 });
			LedgerHeadTblDataGridView.DataSource = LedgerHeadTblBindingSource;
			dataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.ActiveBorder;
			dataGridViewCellStyle6.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
			dataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle6.WrapMode = DataGridViewTriState.False;
			LedgerHeadTblDataGridView.DefaultCellStyle = dataGridViewCellStyle6;
			LedgerHeadTblDataGridView.Location = new System.Drawing.Point(11, 18);
			LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView";
			LedgerHeadTblDataGridView.ReadOnly = true;
			LedgerHeadTblDataGridView.RowHeadersVisible = false;
			LedgerHeadTblDataGridView.RowTemplate.Height = 26;
			LedgerHeadTblDataGridView.ScrollBars = ScrollBars.None;
			LedgerHeadTblDataGridView.Size = new System.Drawing.Size(244, 179);
			LedgerHeadTblDataGridView.TabIndex = 423;
			// 
			// DataGridViewTextBoxColumn27
			// 
			DataGridViewTextBoxColumn27.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			DataGridViewTextBoxColumn27.DataPropertyName = "LedName";
			DataGridViewTextBoxColumn27.HeaderText = "LedName";
			DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
			DataGridViewTextBoxColumn27.ReadOnly = true;
			// 
			// cltxt
			// 
			cltxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			cltxt.Location = new System.Drawing.Point(102, 300);
			cltxt.Name = "cltxt";
			cltxt.Size = new System.Drawing.Size(153, 26);
			cltxt.TabIndex = 423;
			// 
			// optxt
			// 
			optxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			optxt.Location = new System.Drawing.Point(102, 268);
			optxt.Name = "optxt";
			optxt.Size = new System.Drawing.Size(153, 26);
			optxt.TabIndex = 422;
			// 
			// Button5
			// 
			Button5.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button5.FlatAppearance.BorderSize = 0;
			Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button5.FlatStyle = FlatStyle.Flat;
			Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button5.ForeColor = System.Drawing.Color.White;
			Button5.Location = new System.Drawing.Point(11, 268);
			Button5.Name = "Button5";
			Button5.Size = new System.Drawing.Size(91, 26);
			Button5.TabIndex = 417;
			Button5.Text = "Opening Bal";
			Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button5.UseVisualStyleBackColor = false;
			// 
			// Collection
			// 
			Collection.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Collection.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Collection.FlatAppearance.BorderSize = 0;
			Collection.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Collection.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Collection.FlatStyle = FlatStyle.Flat;
			Collection.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Collection.ForeColor = System.Drawing.Color.White;
			Collection.Location = new System.Drawing.Point(11, 300);
			Collection.Name = "Collection";
			Collection.Size = new System.Drawing.Size(91, 26);
			Collection.TabIndex = 418;
			Collection.Text = "Clossing Bal";
			Collection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Collection.UseVisualStyleBackColor = false;
			// 
			// Button9
			// 
			Button9.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button9.FlatAppearance.BorderSize = 0;
			Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button9.FlatStyle = FlatStyle.Flat;
			Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button9.ForeColor = System.Drawing.Color.White;
			Button9.Location = new System.Drawing.Point(11, 206);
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
			Button10.FlatStyle = FlatStyle.Flat;
			Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button10.ForeColor = System.Drawing.Color.White;
			Button10.Location = new System.Drawing.Point(11, 238);
			Button10.Name = "Button10";
			Button10.Size = new System.Drawing.Size(91, 26);
			Button10.TabIndex = 416;
			Button10.Text = "To Date";
			Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button10.UseVisualStyleBackColor = false;
			// 
			// Button4
			// 
			Button4.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button4.BackgroundImageLayout = ImageLayout.Stretch;
			Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
			Button4.FlatAppearance.BorderSize = 0;
			Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			Button4.FlatStyle = FlatStyle.Flat;
			Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button4.ForeColor = System.Drawing.Color.White;
			Button4.Location = new System.Drawing.Point(11, 332);
			Button4.Name = "Button4";
			Button4.Size = new System.Drawing.Size(244, 30);
			Button4.TabIndex = 357;
			Button4.Text = "Show Statement";
			Button4.UseVisualStyleBackColor = false;
			// 
			// LedgerHeadTblBindingSource1
			// 
			LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl";
			LedgerHeadTblBindingSource1.DataSource = DordaFenDBDataSet;
			// 
			// Button7
			// 
			Button7.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button7.FlatAppearance.BorderSize = 0;
			Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button7.FlatStyle = FlatStyle.Flat;
			Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Button7.ForeColor = System.Drawing.Color.White;
			Button7.Location = new System.Drawing.Point(11, 7);
			Button7.Name = "Button7";
			Button7.Size = new System.Drawing.Size(89, 21);
			Button7.TabIndex = 398;
			Button7.Text = "Print Template";
			Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			Button7.UseVisualStyleBackColor = false;
			// 
			// TemplateCmb
			// 
			TemplateCmb.DropDownStyle = ComboBoxStyle.DropDownList;
			TemplateCmb.FormattingEnabled = true;
			TemplateCmb.Location = new System.Drawing.Point(100, 7);
			TemplateCmb.Name = "TemplateCmb";
			TemplateCmb.Size = new System.Drawing.Size(221, 21);
			TemplateCmb.TabIndex = 397;
			// 
			// Button3
			// 
			Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			Button3.BackgroundImageLayout = ImageLayout.Stretch;
			Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
			Button3.FlatAppearance.BorderSize = 0;
			Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			Button3.FlatStyle = FlatStyle.Flat;
			Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
			Button3.ForeColor = System.Drawing.Color.White;
			Button3.Location = new System.Drawing.Point(321, 7);
			Button3.Name = "Button3";
			Button3.Size = new System.Drawing.Size(69, 21);
			Button3.TabIndex = 396;
			Button3.Text = "Print View";
			Button3.UseVisualStyleBackColor = false;
			// 
			// BranchHeadTblTableAdapter
			// 
			BranchHeadTblTableAdapter.ClearBeforeFill = true;
			// 
			// Label14
			// 
			Label14.BackColor = System.Drawing.SystemColors.ActiveBorder;
			Label14.Dock = DockStyle.Top;
			Label14.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
			Label14.ForeColor = System.Drawing.Color.Black;
			Label14.Location = new System.Drawing.Point(21, 18);
			Label14.Name = "Label14";
			Label14.Size = new System.Drawing.Size(241, 29);
			Label14.TabIndex = 452;
			Label14.Text = "Transactions Summary";
			Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label13
			// 
			Label13.BackColor = System.Drawing.Color.White;
			Label13.Dock = DockStyle.Top;
			Label13.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label13.ForeColor = System.Drawing.Color.Black;
			Label13.Location = new System.Drawing.Point(21, 0);
			Label13.Name = "Label13";
			Label13.Size = new System.Drawing.Size(241, 18);
			Label13.TabIndex = 451;
			Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label11
			// 
			Label11.BackColor = System.Drawing.Color.White;
			Label11.Dock = DockStyle.Right;
			Label11.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label11.ForeColor = System.Drawing.Color.Black;
			Label11.Location = new System.Drawing.Point(262, 0);
			Label11.Name = "Label11";
			Label11.Size = new System.Drawing.Size(20, 0);
			Label11.TabIndex = 449;
			Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label12
			// 
			Label12.BackColor = System.Drawing.Color.White;
			Label12.Dock = DockStyle.Left;
			Label12.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label12.ForeColor = System.Drawing.Color.Black;
			Label12.Location = new System.Drawing.Point(0, 0);
			Label12.Name = "Label12";
			Label12.Size = new System.Drawing.Size(21, 0);
			Label12.TabIndex = 450;
			Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label10
			// 
			Label10.BackColor = System.Drawing.Color.White;
			Label10.Dock = DockStyle.Bottom;
			Label10.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label10.ForeColor = System.Drawing.Color.Black;
			Label10.Location = new System.Drawing.Point(21, -18);
			Label10.Name = "Label10";
			Label10.Size = new System.Drawing.Size(241, 18);
			Label10.TabIndex = 448;
			Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// DashBordCalcTimer
			// 
			DashBordCalcTimer.Interval = 200;
			// 
			// CompanyTBLTableAdapter
			// 
			CompanyTBLTableAdapter.ClearBeforeFill = true;
			// 
			// ReportTittleTableAdapter
			// 
			ReportTittleTableAdapter.ClearBeforeFill = true;
			// 
			// RptIDTextBox
			// 
			RptIDTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptID", true));
			RptIDTextBox.Location = new System.Drawing.Point(970, 343);
			RptIDTextBox.Name = "RptIDTextBox";
			RptIDTextBox.Size = new System.Drawing.Size(100, 20);
			RptIDTextBox.TabIndex = 1;
			// 
			// RptBranchTextBox
			// 
			RptBranchTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptBranch", true));
			RptBranchTextBox.Location = new System.Drawing.Point(970, 369);
			RptBranchTextBox.Name = "RptBranchTextBox";
			RptBranchTextBox.Size = new System.Drawing.Size(100, 20);
			RptBranchTextBox.TabIndex = 3;
			// 
			// RptTittleTextBox
			// 
			RptTittleTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptTittle", true));
			RptTittleTextBox.Location = new System.Drawing.Point(970, 395);
			RptTittleTextBox.Name = "RptTittleTextBox";
			RptTittleTextBox.Size = new System.Drawing.Size(100, 20);
			RptTittleTextBox.TabIndex = 5;
			// 
			// RptDateFrmAndToTextBox
			// 
			RptDateFrmAndToTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
			RptDateFrmAndToTextBox.Location = new System.Drawing.Point(970, 421);
			RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox";
			RptDateFrmAndToTextBox.Size = new System.Drawing.Size(100, 20);
			RptDateFrmAndToTextBox.TabIndex = 7;
			// 
			// ReportGeneratedAtTextBox
			// 
			ReportGeneratedAtTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "ReportGeneratedAt", true));
			ReportGeneratedAtTextBox.Location = new System.Drawing.Point(970, 447);
			ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox";
			ReportGeneratedAtTextBox.Size = new System.Drawing.Size(100, 20);
			ReportGeneratedAtTextBox.TabIndex = 9;
			// 
			// OpeningBalanceTextBox
			// 
			OpeningBalanceTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "OpeningBalance", true));
			OpeningBalanceTextBox.Location = new System.Drawing.Point(970, 473);
			OpeningBalanceTextBox.Name = "OpeningBalanceTextBox";
			OpeningBalanceTextBox.Size = new System.Drawing.Size(100, 20);
			OpeningBalanceTextBox.TabIndex = 11;
			// 
			// TotalBtn
			// 
			TotalBtn.Dock = DockStyle.Fill;
			TotalBtn.Image = (System.Drawing.Image)resources.GetObject("TotalBtn.Image");
			TotalBtn.Location = new System.Drawing.Point(273, 39);
			TotalBtn.Name = "TotalBtn";
			TotalBtn.Size = new System.Drawing.Size(1165, 720);
			TotalBtn.SizeMode = PictureBoxSizeMode.CenterImage;
			TotalBtn.TabIndex = 395;
			TotalBtn.TabStop = false;
			// 
			// clickload
			// 
			clickload.Enabled = true;
			clickload.Interval = 1000;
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
			// RptBranchLabel
			// 
			RptBranchLabel.AutoSize = true;
			RptBranchLabel.Location = new System.Drawing.Point(853, 372);
			RptBranchLabel.Name = "RptBranchLabel";
			RptBranchLabel.Size = new System.Drawing.Size(64, 13);
			RptBranchLabel.TabIndex = 2;
			RptBranchLabel.Text = "Rpt Branch:";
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
			// RptDateFrmAndToLabel
			// 
			RptDateFrmAndToLabel.AutoSize = true;
			RptDateFrmAndToLabel.Location = new System.Drawing.Point(853, 424);
			RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel";
			RptDateFrmAndToLabel.Size = new System.Drawing.Size(111, 13);
			RptDateFrmAndToLabel.TabIndex = 6;
			RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:";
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
			// OpeningBalanceLabel
			// 
			OpeningBalanceLabel.AutoSize = true;
			OpeningBalanceLabel.Location = new System.Drawing.Point(853, 476);
			OpeningBalanceLabel.Name = "OpeningBalanceLabel";
			OpeningBalanceLabel.Size = new System.Drawing.Size(92, 13);
			OpeningBalanceLabel.TabIndex = 10;
			OpeningBalanceLabel.Text = "Opening Balance:";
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
			LedNameLabel.Location = new System.Drawing.Point(85, 50);
			LedNameLabel.Name = "LedNameLabel";
			LedNameLabel.Size = new System.Drawing.Size(59, 13);
			LedNameLabel.TabIndex = 395;
			LedNameLabel.Text = "Led Name:";
			// 
			// Timer1
			// 
			Timer1.Enabled = true;
			Timer1.Interval = 1000;
			// 
			// Panel4
			// 
			Panel4.BackColor = System.Drawing.Color.White;
			Panel4.Controls.Add(Panel9);
			Panel4.Dock = DockStyle.Bottom;
			Panel4.Location = new System.Drawing.Point(273, 759);
			Panel4.Name = "Panel4";
			Panel4.Size = new System.Drawing.Size(1165, 36);
			Panel4.TabIndex = 400;
			Panel4.Visible = false;
			// 
			// Panel9
			// 
			Panel9.Controls.Add(pvtemplagridbtn);
			Panel9.Controls.Add(Button3);
			Panel9.Controls.Add(LinkLabel2);
			Panel9.Controls.Add(TemplateCmb);
			Panel9.Controls.Add(Button7);
			Panel9.Dock = DockStyle.Right;
			Panel9.Location = new System.Drawing.Point(695, 0);
			Panel9.Name = "Panel9";
			Panel9.Size = new System.Drawing.Size(470, 36);
			Panel9.TabIndex = 413;
			// 
			// pvtemplagridbtn
			// 
			pvtemplagridbtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
			pvtemplagridbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			pvtemplagridbtn.FlatAppearance.BorderSize = 0;
			pvtemplagridbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			pvtemplagridbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			pvtemplagridbtn.FlatStyle = FlatStyle.Flat;
			pvtemplagridbtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			pvtemplagridbtn.ForeColor = System.Drawing.Color.White;
			pvtemplagridbtn.Location = new System.Drawing.Point(391, 7);
			pvtemplagridbtn.Name = "pvtemplagridbtn";
			pvtemplagridbtn.Size = new System.Drawing.Size(69, 21);
			pvtemplagridbtn.TabIndex = 413;
			pvtemplagridbtn.Text = "Grid View";
			pvtemplagridbtn.UseVisualStyleBackColor = false;
			// 
			// LinkLabel2
			// 
			LinkLabel2.AutoSize = true;
			LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight;
			LinkLabel2.LinkColor = System.Drawing.Color.Blue;
			LinkLabel2.Location = new System.Drawing.Point(259, 10);
			LinkLabel2.Name = "LinkLabel2";
			LinkLabel2.Size = new System.Drawing.Size(45, 13);
			LinkLabel2.TabIndex = 412;
			LinkLabel2.TabStop = true;
			LinkLabel2.Text = "Settings";
			// 
			// FillByLedLedgerNameStatementToolStrip
			// 
			FillByLedLedgerNameStatementToolStrip.Items.AddRange(new ToolStripItem[] { LedLedgerNameToolStripLabel, LedLedgerNameToolStripTextBox, FillByLedLedgerNameStatementToolStripButton });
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
			LedLedgerNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox";
			LedLedgerNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByLedLedgerNameStatementToolStripButton
			// 
			FillByLedLedgerNameStatementToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByLedLedgerNameStatementToolStripButton.Name = "FillByLedLedgerNameStatementToolStripButton";
			FillByLedLedgerNameStatementToolStripButton.Size = new System.Drawing.Size(180, 22);
			FillByLedLedgerNameStatementToolStripButton.Text = "FillByLedLedgerNameStatement";
			// 
			// FillByLedLedgerNameLedBranchLedgerToolStrip
			// 
			FillByLedLedgerNameLedBranchLedgerToolStrip.Items.AddRange(new ToolStripItem[] { LedLedgerNameToolStripLabel1, LedLedgerNameToolStripTextBox1, LedBranchToolStripLabel, LedBranchToolStripTextBox, FillByLedLedgerNameLedBranchLedgerToolStripButton });
			FillByLedLedgerNameLedBranchLedgerToolStrip.Location = new System.Drawing.Point(0, 0);
			FillByLedLedgerNameLedBranchLedgerToolStrip.Name = "FillByLedLedgerNameLedBranchLedgerToolStrip";
			FillByLedLedgerNameLedBranchLedgerToolStrip.Size = new System.Drawing.Size(1336, 25);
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
			LedLedgerNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			LedBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox";
			LedBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByLedLedgerNameLedBranchLedgerToolStripButton
			// 
			FillByLedLedgerNameLedBranchLedgerToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByLedLedgerNameLedBranchLedgerToolStripButton.Name = "FillByLedLedgerNameLedBranchLedgerToolStripButton";
			FillByLedLedgerNameLedBranchLedgerToolStripButton.Size = new System.Drawing.Size(218, 22);
			FillByLedLedgerNameLedBranchLedgerToolStripButton.Text = "FillByLedLedgerNameLedBranchLedger";
			// 
			// FillByLedLedgerNameLedBranchLedDateToolStrip
			// 
			FillByLedLedgerNameLedBranchLedDateToolStrip.Items.AddRange(new ToolStripItem[] { LedLedgerNameToolStripLabel2, LedLedgerNameToolStripTextBox2, LedBranchToolStripLabel1, LedBranchToolStripTextBox1, LedDateToolStripLabel, LedDateToolStripTextBox, LedDate2ToolStripLabel, LedDate2ToolStripTextBox, FillByLedLedgerNameLedBranchLedDateToolStripButton });
			FillByLedLedgerNameLedBranchLedDateToolStrip.Location = new System.Drawing.Point(0, 0);
			FillByLedLedgerNameLedBranchLedDateToolStrip.Name = "FillByLedLedgerNameLedBranchLedDateToolStrip";
			FillByLedLedgerNameLedBranchLedDateToolStrip.Size = new System.Drawing.Size(1438, 25);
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
			LedLedgerNameToolStripTextBox2.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			LedBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			LedDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			LedDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox";
			LedDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByLedLedgerNameLedBranchLedDateToolStripButton
			// 
			FillByLedLedgerNameLedBranchLedDateToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByLedLedgerNameLedBranchLedDateToolStripButton.Name = "FillByLedLedgerNameLedBranchLedDateToolStripButton";
			FillByLedLedgerNameLedBranchLedDateToolStripButton.Size = new System.Drawing.Size(225, 22);
			FillByLedLedgerNameLedBranchLedDateToolStripButton.Text = "FillByLedLedgerNameLedBranchLedDate";
			// 
			// FillByLedLedgerNameLedDateRangeToolStrip
			// 
			FillByLedLedgerNameLedDateRangeToolStrip.Items.AddRange(new ToolStripItem[] { LedLedgerNameToolStripLabel3, LedLedgerNameToolStripTextBox3, LedDateToolStripLabel1, LedDateToolStripTextBox1, LedDate2ToolStripLabel1, LedDate2ToolStripTextBox1, FillByLedLedgerNameLedDateRangeToolStripButton });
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
			LedLedgerNameToolStripTextBox3.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			LedDateToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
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
			LedDate2ToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedDate2ToolStripTextBox1.Name = "LedDate2ToolStripTextBox1";
			LedDate2ToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByLedLedgerNameLedDateRangeToolStripButton
			// 
			FillByLedLedgerNameLedDateRangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByLedLedgerNameLedDateRangeToolStripButton.Name = "FillByLedLedgerNameLedDateRangeToolStripButton";
			FillByLedLedgerNameLedDateRangeToolStripButton.Size = new System.Drawing.Size(202, 22);
			FillByLedLedgerNameLedDateRangeToolStripButton.Text = "FillByLedLedgerNameLedDateRange";
			// 
			// ContextMenuStrip1
			// 
			ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { ReDesignTemplateToolStripMenuItem, ImportNewTemplatesFromStoreToolStripMenuItem, ImportTemplatesFromFileToolStripMenuItem, CopyTemplateToolStripMenuItem, DeleteTemplateToolStripMenuItem, RefreshTemplateToolStripMenuItem });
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
			FillByLedNameAnyWhereToolStrip.Items.AddRange(new ToolStripItem[] { LedNameToolStripLabel, LedNameToolStripTextBox, FillByLedNameAnyWhereToolStripButton });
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
			LedNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedNameToolStripTextBox.Name = "LedNameToolStripTextBox";
			LedNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByLedNameAnyWhereToolStripButton
			// 
			FillByLedNameAnyWhereToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByLedNameAnyWhereToolStripButton.Name = "FillByLedNameAnyWhereToolStripButton";
			FillByLedNameAnyWhereToolStripButton.Size = new System.Drawing.Size(145, 22);
			FillByLedNameAnyWhereToolStripButton.Text = "FillByLedNameAnyWhere";
			// 
			// MoveLbl
			// 
			MoveLbl.BackColor = System.Drawing.Color.White;
			MoveLbl.Dock = DockStyle.Left;
			MoveLbl.Font = new System.Drawing.Font("Arial", 18f, System.Drawing.FontStyle.Bold);
			MoveLbl.ForeColor = System.Drawing.Color.Black;
			MoveLbl.Location = new System.Drawing.Point(13, 0);
			MoveLbl.Name = "MoveLbl";
			MoveLbl.Size = new System.Drawing.Size(424, 39);
			MoveLbl.TabIndex = 443;
			MoveLbl.Text = "Day Summary";
			MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// SerchTimer
			// 
			SerchTimer.Interval = 500;
			// 
			// TableLayoutPanel1
			// 
			TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder;
			TableLayoutPanel1.ColumnCount = 1;
			TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100f));
			TableLayoutPanel1.Controls.Add(Panel1, 0, 0);
			TableLayoutPanel1.Controls.Add(Panel3, 0, 1);
			TableLayoutPanel1.Dock = DockStyle.Left;
			TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
			TableLayoutPanel1.Name = "TableLayoutPanel1";
			TableLayoutPanel1.RowCount = 3;
			TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 21.76101f));
			TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 48.05032f));
			TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 30f));
			TableLayoutPanel1.Size = new System.Drawing.Size(273, 795);
			TableLayoutPanel1.TabIndex = 446;
			// 
			// statementhead
			// 
			statementhead.BackColor = System.Drawing.SystemColors.ActiveBorder;
			statementhead.Dock = DockStyle.Top;
			statementhead.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
			statementhead.ForeColor = System.Drawing.Color.Black;
			statementhead.Location = new System.Drawing.Point(21, 18);
			statementhead.Name = "statementhead";
			statementhead.Size = new System.Drawing.Size(601, 29);
			statementhead.TabIndex = 444;
			statementhead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label6
			// 
			Label6.BackColor = System.Drawing.Color.White;
			Label6.Dock = DockStyle.Top;
			Label6.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label6.ForeColor = System.Drawing.Color.Black;
			Label6.Location = new System.Drawing.Point(21, 0);
			Label6.Name = "Label6";
			Label6.Size = new System.Drawing.Size(601, 18);
			Label6.TabIndex = 445;
			Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Panel2
			// 
			Panel2.Controls.Add(Panel10);
			Panel2.Controls.Add(Panel5);
			Panel2.Dock = DockStyle.Top;
			Panel2.Location = new System.Drawing.Point(273, 0);
			Panel2.Name = "Panel2";
			Panel2.Size = new System.Drawing.Size(1165, 39);
			Panel2.TabIndex = 447;
			// 
			// Panel10
			// 
			Panel10.Controls.Add(Button1);
			Panel10.Controls.Add(CloseBtn);
			Panel10.Dock = DockStyle.Right;
			Panel10.Location = new System.Drawing.Point(742, 0);
			Panel10.Name = "Panel10";
			Panel10.Size = new System.Drawing.Size(423, 39);
			Panel10.TabIndex = 394;
			// 
			// Button1
			// 
			Button1.BackColor = System.Drawing.Color.White;
			Button1.Dock = DockStyle.Right;
			Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			Button1.FlatAppearance.BorderSize = 0;
			Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
			Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
			Button1.FlatStyle = FlatStyle.Flat;
			Button1.Font = new System.Drawing.Font("Impact", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
			Button1.ForeColor = System.Drawing.Color.Black;
			Button1.Location = new System.Drawing.Point(297, 0);
			Button1.Name = "Button1";
			Button1.Size = new System.Drawing.Size(42, 39);
			Button1.TabIndex = 393;
			Button1.Text = "_";
			Button1.UseVisualStyleBackColor = false;
			// 
			// CloseBtn
			// 
			CloseBtn.BackColor = System.Drawing.Color.White;
			CloseBtn.Dock = DockStyle.Right;
			CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			CloseBtn.FlatAppearance.BorderSize = 0;
			CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
			CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
			CloseBtn.FlatStyle = FlatStyle.Flat;
			CloseBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			CloseBtn.ForeColor = System.Drawing.Color.Black;
			CloseBtn.Location = new System.Drawing.Point(339, 0);
			CloseBtn.Name = "CloseBtn";
			CloseBtn.Size = new System.Drawing.Size(84, 39);
			CloseBtn.TabIndex = 392;
			CloseBtn.Text = "X";
			CloseBtn.UseVisualStyleBackColor = false;
			// 
			// Panel5
			// 
			Panel5.Controls.Add(MoveLbl);
			Panel5.Controls.Add(Panel12);
			Panel5.Dock = DockStyle.Left;
			Panel5.Location = new System.Drawing.Point(0, 0);
			Panel5.Name = "Panel5";
			Panel5.Size = new System.Drawing.Size(505, 39);
			Panel5.TabIndex = 0;
			// 
			// Panel12
			// 
			Panel12.BackColor = System.Drawing.Color.White;
			Panel12.Dock = DockStyle.Left;
			Panel12.Location = new System.Drawing.Point(0, 0);
			Panel12.Name = "Panel12";
			Panel12.Size = new System.Drawing.Size(13, 39);
			Panel12.TabIndex = 448;
			// 
			// GridPnl
			// 
			GridPnl.Controls.Add(Panel13);
			GridPnl.Controls.Add(Panel11);
			GridPnl.Location = new System.Drawing.Point(513, 253);
			GridPnl.Name = "GridPnl";
			GridPnl.Size = new System.Drawing.Size(282, 177);
			GridPnl.TabIndex = 448;
			// 
			// Panel13
			// 
			Panel13.Controls.Add(CounterTrSummaryDataGridView);
			Panel13.Controls.Add(Label10);
			Panel13.Controls.Add(Label14);
			Panel13.Controls.Add(Label13);
			Panel13.Controls.Add(Label11);
			Panel13.Controls.Add(Label12);
			Panel13.Dock = DockStyle.Fill;
			Panel13.Location = new System.Drawing.Point(0, 383);
			Panel13.Name = "Panel13";
			Panel13.Size = new System.Drawing.Size(282, 0);
			Panel13.TabIndex = 397;
			// 
			// CounterTrSummaryDataGridView
			// 
			CounterTrSummaryDataGridView.AllowUserToAddRows = false;
			CounterTrSummaryDataGridView.AllowUserToDeleteRows = false;
			CounterTrSummaryDataGridView.AutoGenerateColumns = false;
			CounterTrSummaryDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight;
			CounterTrSummaryDataGridView.BorderStyle = BorderStyle.None;
			CounterTrSummaryDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
			CounterTrSummaryDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None;
			dataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ActiveBorder;
			dataGridViewCellStyle7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText;
			dataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			dataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			dataGridViewCellStyle7.WrapMode = DataGridViewTriState.True;
			CounterTrSummaryDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle7;
			CounterTrSummaryDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			CounterTrSummaryDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26 });
			CounterTrSummaryDataGridView.DataSource = CounterTrSummaryBindingSource;
			dataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ControlLight;
			dataGridViewCellStyle8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ControlLight;
			dataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle8.WrapMode = DataGridViewTriState.False;
			CounterTrSummaryDataGridView.DefaultCellStyle = dataGridViewCellStyle8;
			CounterTrSummaryDataGridView.Dock = DockStyle.Fill;
			CounterTrSummaryDataGridView.EnableHeadersVisualStyles = false;
			CounterTrSummaryDataGridView.Location = new System.Drawing.Point(21, 47);
			CounterTrSummaryDataGridView.Name = "CounterTrSummaryDataGridView";
			CounterTrSummaryDataGridView.ReadOnly = true;
			CounterTrSummaryDataGridView.RowHeadersVisible = false;
			CounterTrSummaryDataGridView.RowTemplate.Height = 26;
			CounterTrSummaryDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			CounterTrSummaryDataGridView.Size = new System.Drawing.Size(241, 0);
			CounterTrSummaryDataGridView.TabIndex = 395;
			// 
			// DataGridViewTextBoxColumn15
			// 
			DataGridViewTextBoxColumn15.DataPropertyName = "ConTRVoucher";
			DataGridViewTextBoxColumn15.HeaderText = "Voucher";
			DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
			DataGridViewTextBoxColumn15.ReadOnly = true;
			DataGridViewTextBoxColumn15.Width = 150;
			// 
			// DataGridViewTextBoxColumn16
			// 
			DataGridViewTextBoxColumn16.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			DataGridViewTextBoxColumn16.DataPropertyName = "ConTRDescription";
			DataGridViewTextBoxColumn16.HeaderText = "Description";
			DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
			DataGridViewTextBoxColumn16.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn17
			// 
			DataGridViewTextBoxColumn17.DataPropertyName = "ConTRTotal";
			dataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle9.Format = "N2";
			DataGridViewTextBoxColumn17.DefaultCellStyle = dataGridViewCellStyle9;
			DataGridViewTextBoxColumn17.HeaderText = "Total";
			DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
			DataGridViewTextBoxColumn17.ReadOnly = true;
			DataGridViewTextBoxColumn17.Width = 150;
			// 
			// DataGridViewTextBoxColumn18
			// 
			DataGridViewTextBoxColumn18.DataPropertyName = "ConTRCash";
			dataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle10.Format = "N2";
			DataGridViewTextBoxColumn18.DefaultCellStyle = dataGridViewCellStyle10;
			DataGridViewTextBoxColumn18.HeaderText = "Cash";
			DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
			DataGridViewTextBoxColumn18.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn19
			// 
			DataGridViewTextBoxColumn19.DataPropertyName = "ConTRBank";
			dataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle11.Format = "N2";
			DataGridViewTextBoxColumn19.DefaultCellStyle = dataGridViewCellStyle11;
			DataGridViewTextBoxColumn19.HeaderText = "Bank / Card";
			DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
			DataGridViewTextBoxColumn19.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn25
			// 
			DataGridViewTextBoxColumn25.DataPropertyName = "ConTRCredit";
			dataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle12.Format = "N2";
			DataGridViewTextBoxColumn25.DefaultCellStyle = dataGridViewCellStyle12;
			DataGridViewTextBoxColumn25.HeaderText = "Credit";
			DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
			DataGridViewTextBoxColumn25.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn26
			// 
			DataGridViewTextBoxColumn26.DataPropertyName = "ConTRProfit";
			dataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle13.Format = "N2";
			DataGridViewTextBoxColumn26.DefaultCellStyle = dataGridViewCellStyle13;
			DataGridViewTextBoxColumn26.HeaderText = "Profit";
			DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
			DataGridViewTextBoxColumn26.ReadOnly = true;
			DataGridViewTextBoxColumn26.Visible = false;
			// 
			// Panel11
			// 
			Panel11.Controls.Add(Panel15);
			Panel11.Controls.Add(Panel14);
			Panel11.Dock = DockStyle.Top;
			Panel11.Location = new System.Drawing.Point(0, 0);
			Panel11.Name = "Panel11";
			Panel11.Size = new System.Drawing.Size(282, 383);
			Panel11.TabIndex = 396;
			// 
			// Panel15
			// 
			Panel15.AutoScroll = true;
			Panel15.Controls.Add(CounterUserLoginDataGridView);
			Panel15.Controls.Add(Label17);
			Panel15.Controls.Add(UserAct);
			Panel15.Controls.Add(Label15);
			Panel15.Controls.Add(Label16);
			Panel15.Controls.Add(Label18);
			Panel15.Dock = DockStyle.Fill;
			Panel15.Location = new System.Drawing.Point(642, 0);
			Panel15.Name = "Panel15";
			Panel15.Size = new System.Drawing.Size(0, 383);
			Panel15.TabIndex = 397;
			// 
			// CounterUserLoginDataGridView
			// 
			CounterUserLoginDataGridView.AllowUserToAddRows = false;
			CounterUserLoginDataGridView.AllowUserToDeleteRows = false;
			CounterUserLoginDataGridView.AutoGenerateColumns = false;
			CounterUserLoginDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight;
			CounterUserLoginDataGridView.BorderStyle = BorderStyle.None;
			CounterUserLoginDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
			CounterUserLoginDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None;
			dataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.ActiveBorder;
			dataGridViewCellStyle14.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText;
			dataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			dataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			dataGridViewCellStyle14.WrapMode = DataGridViewTriState.True;
			CounterUserLoginDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle14;
			CounterUserLoginDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			CounterUserLoginDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34 });
			CounterUserLoginDataGridView.DataSource = CounterUserLoginBindingSource;
			dataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.ControlLight;
			dataGridViewCellStyle15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.ControlLight;
			dataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle15.WrapMode = DataGridViewTriState.False;
			CounterUserLoginDataGridView.DefaultCellStyle = dataGridViewCellStyle15;
			CounterUserLoginDataGridView.Dock = DockStyle.Fill;
			CounterUserLoginDataGridView.EnableHeadersVisualStyles = false;
			CounterUserLoginDataGridView.Location = new System.Drawing.Point(21, 47);
			CounterUserLoginDataGridView.Name = "CounterUserLoginDataGridView";
			CounterUserLoginDataGridView.ReadOnly = true;
			CounterUserLoginDataGridView.RowHeadersVisible = false;
			CounterUserLoginDataGridView.RowTemplate.Height = 26;
			CounterUserLoginDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			CounterUserLoginDataGridView.Size = new System.Drawing.Size(0, 318);
			CounterUserLoginDataGridView.TabIndex = 0;
			// 
			// DataGridViewTextBoxColumn29
			// 
			DataGridViewTextBoxColumn29.DataPropertyName = "ConUsrDate";
			DataGridViewTextBoxColumn29.HeaderText = "Date";
			DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
			DataGridViewTextBoxColumn29.ReadOnly = true;
			DataGridViewTextBoxColumn29.Width = 80;
			// 
			// DataGridViewTextBoxColumn30
			// 
			DataGridViewTextBoxColumn30.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			DataGridViewTextBoxColumn30.DataPropertyName = "ConSysDt";
			DataGridViewTextBoxColumn30.HeaderText = "Action Date";
			DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
			DataGridViewTextBoxColumn30.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn32
			// 
			DataGridViewTextBoxColumn32.DataPropertyName = "ConUsrOpeningBalance";
			dataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle16.Format = "N2";
			DataGridViewTextBoxColumn32.DefaultCellStyle = dataGridViewCellStyle16;
			DataGridViewTextBoxColumn32.HeaderText = "Opening";
			DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
			DataGridViewTextBoxColumn32.ReadOnly = true;
			DataGridViewTextBoxColumn32.Width = 80;
			// 
			// DataGridViewTextBoxColumn33
			// 
			DataGridViewTextBoxColumn33.DataPropertyName = "ConUsrClossingBalance";
			dataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle17.Format = "N2";
			DataGridViewTextBoxColumn33.DefaultCellStyle = dataGridViewCellStyle17;
			DataGridViewTextBoxColumn33.HeaderText = "Clossing";
			DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
			DataGridViewTextBoxColumn33.ReadOnly = true;
			DataGridViewTextBoxColumn33.Width = 80;
			// 
			// DataGridViewTextBoxColumn34
			// 
			DataGridViewTextBoxColumn34.DataPropertyName = "ConUsrBalance";
			dataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle18.Format = "N2";
			DataGridViewTextBoxColumn34.DefaultCellStyle = dataGridViewCellStyle18;
			DataGridViewTextBoxColumn34.HeaderText = "Balance";
			DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
			DataGridViewTextBoxColumn34.ReadOnly = true;
			DataGridViewTextBoxColumn34.Width = 80;
			// 
			// Label17
			// 
			Label17.BackColor = System.Drawing.Color.White;
			Label17.Dock = DockStyle.Bottom;
			Label17.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label17.ForeColor = System.Drawing.Color.Black;
			Label17.Location = new System.Drawing.Point(21, 365);
			Label17.Name = "Label17";
			Label17.Size = new System.Drawing.Size(0, 18);
			Label17.TabIndex = 448;
			Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// UserAct
			// 
			UserAct.BackColor = System.Drawing.SystemColors.ActiveBorder;
			UserAct.Dock = DockStyle.Top;
			UserAct.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
			UserAct.ForeColor = System.Drawing.Color.Black;
			UserAct.Location = new System.Drawing.Point(21, 18);
			UserAct.Name = "UserAct";
			UserAct.Size = new System.Drawing.Size(0, 29);
			UserAct.TabIndex = 450;
			UserAct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label15
			// 
			Label15.BackColor = System.Drawing.Color.White;
			Label15.Dock = DockStyle.Top;
			Label15.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label15.ForeColor = System.Drawing.Color.Black;
			Label15.Location = new System.Drawing.Point(21, 0);
			Label15.Name = "Label15";
			Label15.Size = new System.Drawing.Size(0, 18);
			Label15.TabIndex = 446;
			Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label16
			// 
			Label16.BackColor = System.Drawing.Color.White;
			Label16.Dock = DockStyle.Left;
			Label16.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label16.ForeColor = System.Drawing.Color.Black;
			Label16.Location = new System.Drawing.Point(0, 0);
			Label16.Name = "Label16";
			Label16.Size = new System.Drawing.Size(21, 383);
			Label16.TabIndex = 447;
			Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label18
			// 
			Label18.BackColor = System.Drawing.Color.White;
			Label18.Dock = DockStyle.Right;
			Label18.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label18.ForeColor = System.Drawing.Color.Black;
			Label18.Location = new System.Drawing.Point(21, 0);
			Label18.Name = "Label18";
			Label18.Size = new System.Drawing.Size(20, 383);
			Label18.TabIndex = 449;
			Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Panel14
			// 
			Panel14.Controls.Add(CounterClossingDataGridView);
			Panel14.Controls.Add(statementhead);
			Panel14.Controls.Add(Label6);
			Panel14.Controls.Add(Panel16);
			Panel14.Controls.Add(Label8);
			Panel14.Controls.Add(Label7);
			Panel14.Controls.Add(Label9);
			Panel14.Dock = DockStyle.Left;
			Panel14.Location = new System.Drawing.Point(0, 0);
			Panel14.Name = "Panel14";
			Panel14.Size = new System.Drawing.Size(642, 383);
			Panel14.TabIndex = 396;
			// 
			// CounterClossingDataGridView
			// 
			CounterClossingDataGridView.AllowUserToAddRows = false;
			CounterClossingDataGridView.AllowUserToDeleteRows = false;
			CounterClossingDataGridView.AutoGenerateColumns = false;
			CounterClossingDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight;
			CounterClossingDataGridView.BorderStyle = BorderStyle.None;
			CounterClossingDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
			CounterClossingDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None;
			dataGridViewCellStyle19.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.ActiveBorder;
			dataGridViewCellStyle19.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText;
			dataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight;
			dataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
			dataGridViewCellStyle19.WrapMode = DataGridViewTriState.True;
			CounterClossingDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle19;
			CounterClossingDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			CounterClossingDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14 });
			CounterClossingDataGridView.DataSource = CounterClossingBindingSource;
			dataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.ControlLight;
			dataGridViewCellStyle20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			dataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.ControlLight;
			dataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle20.WrapMode = DataGridViewTriState.False;
			CounterClossingDataGridView.DefaultCellStyle = dataGridViewCellStyle20;
			CounterClossingDataGridView.Dock = DockStyle.Fill;
			CounterClossingDataGridView.EnableHeadersVisualStyles = false;
			CounterClossingDataGridView.Location = new System.Drawing.Point(21, 47);
			CounterClossingDataGridView.Name = "CounterClossingDataGridView";
			CounterClossingDataGridView.ReadOnly = true;
			CounterClossingDataGridView.RowHeadersVisible = false;
			CounterClossingDataGridView.RowTemplate.Height = 26;
			CounterClossingDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			CounterClossingDataGridView.Size = new System.Drawing.Size(601, 276);
			CounterClossingDataGridView.TabIndex = 395;
			// 
			// DataGridViewTextBoxColumn3
			// 
			DataGridViewTextBoxColumn3.DataPropertyName = "ConVoucher";
			DataGridViewTextBoxColumn3.HeaderText = "Voucher";
			DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
			DataGridViewTextBoxColumn3.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn12
			// 
			DataGridViewTextBoxColumn12.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			DataGridViewTextBoxColumn12.DataPropertyName = "ConDescription";
			DataGridViewTextBoxColumn12.HeaderText = "Description";
			DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
			DataGridViewTextBoxColumn12.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn13
			// 
			DataGridViewTextBoxColumn13.DataPropertyName = "ConDr";
			dataGridViewCellStyle21.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle21.Format = "N2";
			DataGridViewTextBoxColumn13.DefaultCellStyle = dataGridViewCellStyle21;
			DataGridViewTextBoxColumn13.HeaderText = "Dr (IN)";
			DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
			DataGridViewTextBoxColumn13.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn14
			// 
			DataGridViewTextBoxColumn14.DataPropertyName = "ConCR";
			dataGridViewCellStyle22.Alignment = DataGridViewContentAlignment.MiddleRight;
			dataGridViewCellStyle22.Format = "N2";
			DataGridViewTextBoxColumn14.DefaultCellStyle = dataGridViewCellStyle22;
			DataGridViewTextBoxColumn14.HeaderText = "Cr (OUT)";
			DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
			DataGridViewTextBoxColumn14.ReadOnly = true;
			// 
			// Panel16
			// 
			Panel16.BackColor = System.Drawing.SystemColors.ControlLight;
			Panel16.Controls.Add(Label23);
			Panel16.Controls.Add(balancetxt);
			Panel16.Controls.Add(totalcr);
			Panel16.Controls.Add(totaldr);
			Panel16.Dock = DockStyle.Bottom;
			Panel16.Location = new System.Drawing.Point(21, 323);
			Panel16.Name = "Panel16";
			Panel16.Size = new System.Drawing.Size(601, 42);
			Panel16.TabIndex = 449;
			// 
			// Label23
			// 
			Label23.BackColor = System.Drawing.SystemColors.ActiveBorder;
			Label23.Location = new System.Drawing.Point(0, 2);
			Label23.Name = "Label23";
			Label23.Size = new System.Drawing.Size(404, 39);
			Label23.TabIndex = 3;
			Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// balancetxt
			// 
			balancetxt.BackColor = System.Drawing.SystemColors.ActiveBorder;
			balancetxt.Location = new System.Drawing.Point(405, 22);
			balancetxt.Name = "balancetxt";
			balancetxt.Size = new System.Drawing.Size(196, 19);
			balancetxt.TabIndex = 2;
			balancetxt.Text = "0";
			balancetxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// totalcr
			// 
			totalcr.BackColor = System.Drawing.SystemColors.ActiveBorder;
			totalcr.Location = new System.Drawing.Point(502, 2);
			totalcr.Name = "totalcr";
			totalcr.Size = new System.Drawing.Size(99, 19);
			totalcr.TabIndex = 1;
			totalcr.Text = "0";
			totalcr.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// totaldr
			// 
			totaldr.BackColor = System.Drawing.SystemColors.ActiveBorder;
			totaldr.Location = new System.Drawing.Point(405, 2);
			totaldr.Name = "totaldr";
			totaldr.Size = new System.Drawing.Size(96, 19);
			totaldr.TabIndex = 0;
			totaldr.Text = "0";
			totaldr.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// Label8
			// 
			Label8.BackColor = System.Drawing.Color.White;
			Label8.Dock = DockStyle.Bottom;
			Label8.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label8.ForeColor = System.Drawing.Color.Black;
			Label8.Location = new System.Drawing.Point(21, 365);
			Label8.Name = "Label8";
			Label8.Size = new System.Drawing.Size(601, 18);
			Label8.TabIndex = 447;
			Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label7
			// 
			Label7.BackColor = System.Drawing.Color.White;
			Label7.Dock = DockStyle.Left;
			Label7.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label7.ForeColor = System.Drawing.Color.Black;
			Label7.Location = new System.Drawing.Point(0, 0);
			Label7.Name = "Label7";
			Label7.Size = new System.Drawing.Size(21, 383);
			Label7.TabIndex = 446;
			Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label9
			// 
			Label9.BackColor = System.Drawing.Color.White;
			Label9.Dock = DockStyle.Right;
			Label9.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			Label9.ForeColor = System.Drawing.Color.Black;
			Label9.Location = new System.Drawing.Point(622, 0);
			Label9.Name = "Label9";
			Label9.Size = new System.Drawing.Size(20, 383);
			Label9.TabIndex = 448;
			Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// showtimer
			// 
			showtimer.Interval = 500;
			// 
			// FillByEqlLedNameToolStrip
			// 
			FillByEqlLedNameToolStrip.Items.AddRange(new ToolStripItem[] { LedNameToolStripLabel1, LedNameToolStripTextBox1, FillByEqlLedNameToolStripButton });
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
			LedNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedNameToolStripTextBox1.Name = "LedNameToolStripTextBox1";
			LedNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByEqlLedNameToolStripButton
			// 
			FillByEqlLedNameToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByEqlLedNameToolStripButton.Name = "FillByEqlLedNameToolStripButton";
			FillByEqlLedNameToolStripButton.Size = new System.Drawing.Size(106, 22);
			FillByEqlLedNameToolStripButton.Text = "FillByEqlLedName";
			// 
			// CounterClossingTableAdapter
			// 
			CounterClossingTableAdapter.ClearBeforeFill = true;
			// 
			// CounterTrSummaryTableAdapter
			// 
			CounterTrSummaryTableAdapter.ClearBeforeFill = true;
			// 
			// TransactionSingleTBLTableAdapter
			// 
			TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
			// 
			// FillByMSDateRangeToolStrip
			// 
			FillByMSDateRangeToolStrip.Items.AddRange(new ToolStripItem[] { MSDateToolStripLabel, MSDateToolStripTextBox, MSDate2ToolStripLabel, MSDate2ToolStripTextBox, FillByMSDateRangeToolStripButton });
			FillByMSDateRangeToolStrip.Location = new System.Drawing.Point(273, 39);
			FillByMSDateRangeToolStrip.Name = "FillByMSDateRangeToolStrip";
			FillByMSDateRangeToolStrip.Size = new System.Drawing.Size(1165, 25);
			FillByMSDateRangeToolStrip.TabIndex = 450;
			FillByMSDateRangeToolStrip.Text = "FillByMSDateRangeToolStrip";
			FillByMSDateRangeToolStrip.Visible = false;
			// 
			// MSDateToolStripLabel
			// 
			MSDateToolStripLabel.Name = "MSDateToolStripLabel";
			MSDateToolStripLabel.Size = new System.Drawing.Size(51, 22);
			MSDateToolStripLabel.Text = "MSDate:";
			// 
			// MSDateToolStripTextBox
			// 
			MSDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			MSDateToolStripTextBox.Name = "MSDateToolStripTextBox";
			MSDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// MSDate2ToolStripLabel
			// 
			MSDate2ToolStripLabel.Name = "MSDate2ToolStripLabel";
			MSDate2ToolStripLabel.Size = new System.Drawing.Size(57, 22);
			MSDate2ToolStripLabel.Text = "MSDate2:";
			// 
			// MSDate2ToolStripTextBox
			// 
			MSDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox";
			MSDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByMSDateRangeToolStripButton
			// 
			FillByMSDateRangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByMSDateRangeToolStripButton.Name = "FillByMSDateRangeToolStripButton";
			FillByMSDateRangeToolStripButton.Size = new System.Drawing.Size(113, 22);
			FillByMSDateRangeToolStripButton.Text = "FillByMSDateRange";
			// 
			// FillByMSBranchDaterangeToolStrip
			// 
			FillByMSBranchDaterangeToolStrip.Items.AddRange(new ToolStripItem[] { MSBranchToolStripLabel, MSBranchToolStripTextBox, MSDateToolStripLabel1, MSDateToolStripTextBox1, MSDate2ToolStripLabel1, MSDate2ToolStripTextBox1, FillByMSBranchDaterangeToolStripButton });
			FillByMSBranchDaterangeToolStrip.Location = new System.Drawing.Point(273, 39);
			FillByMSBranchDaterangeToolStrip.Name = "FillByMSBranchDaterangeToolStrip";
			FillByMSBranchDaterangeToolStrip.Size = new System.Drawing.Size(1165, 25);
			FillByMSBranchDaterangeToolStrip.TabIndex = 451;
			FillByMSBranchDaterangeToolStrip.Text = "FillByMSBranchDaterangeToolStrip";
			FillByMSBranchDaterangeToolStrip.Visible = false;
			// 
			// MSBranchToolStripLabel
			// 
			MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
			MSBranchToolStripLabel.Size = new System.Drawing.Size(64, 22);
			MSBranchToolStripLabel.Text = "MSBranch:";
			// 
			// MSBranchToolStripTextBox
			// 
			MSBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
			MSBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// MSDateToolStripLabel1
			// 
			MSDateToolStripLabel1.Name = "MSDateToolStripLabel1";
			MSDateToolStripLabel1.Size = new System.Drawing.Size(51, 22);
			MSDateToolStripLabel1.Text = "MSDate:";
			// 
			// MSDateToolStripTextBox1
			// 
			MSDateToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			MSDateToolStripTextBox1.Name = "MSDateToolStripTextBox1";
			MSDateToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// MSDate2ToolStripLabel1
			// 
			MSDate2ToolStripLabel1.Name = "MSDate2ToolStripLabel1";
			MSDate2ToolStripLabel1.Size = new System.Drawing.Size(57, 22);
			MSDate2ToolStripLabel1.Text = "MSDate2:";
			// 
			// MSDate2ToolStripTextBox1
			// 
			MSDate2ToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
			MSDate2ToolStripTextBox1.Name = "MSDate2ToolStripTextBox1";
			MSDate2ToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByMSBranchDaterangeToolStripButton
			// 
			FillByMSBranchDaterangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByMSBranchDaterangeToolStripButton.Name = "FillByMSBranchDaterangeToolStripButton";
			FillByMSBranchDaterangeToolStripButton.Size = new System.Drawing.Size(147, 22);
			FillByMSBranchDaterangeToolStripButton.Text = "FillByMSBranchDaterange";
			// 
			// CounterUserLoginTableAdapter
			// 
			CounterUserLoginTableAdapter.ClearBeforeFill = true;
			// 
			// FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip
			// 
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Items.AddRange(new ToolStripItem[] { ConUserToolStripLabel, ConUserToolStripTextBox, ConUsrDateToolStripLabel, ConUsrDateToolStripTextBox, ConUsrBranchToolStripLabel, ConUsrBranchToolStripTextBox, ConUsrLedgerToolStripLabel, ConUsrLedgerToolStripTextBox, FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton });
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Location = new System.Drawing.Point(273, 39);
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Name = "FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip";
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Size = new System.Drawing.Size(1165, 25);
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.TabIndex = 452;
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Text = "FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip";
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.Visible = false;
			// 
			// ConUserToolStripLabel
			// 
			ConUserToolStripLabel.Name = "ConUserToolStripLabel";
			ConUserToolStripLabel.Size = new System.Drawing.Size(55, 22);
			ConUserToolStripLabel.Text = "ConUser:";
			// 
			// ConUserToolStripTextBox
			// 
			ConUserToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			ConUserToolStripTextBox.Name = "ConUserToolStripTextBox";
			ConUserToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// ConUsrDateToolStripLabel
			// 
			ConUsrDateToolStripLabel.Name = "ConUsrDateToolStripLabel";
			ConUsrDateToolStripLabel.Size = new System.Drawing.Size(73, 22);
			ConUsrDateToolStripLabel.Text = "ConUsrDate:";
			// 
			// ConUsrDateToolStripTextBox
			// 
			ConUsrDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			ConUsrDateToolStripTextBox.Name = "ConUsrDateToolStripTextBox";
			ConUsrDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// ConUsrBranchToolStripLabel
			// 
			ConUsrBranchToolStripLabel.Name = "ConUsrBranchToolStripLabel";
			ConUsrBranchToolStripLabel.Size = new System.Drawing.Size(86, 22);
			ConUsrBranchToolStripLabel.Text = "ConUsrBranch:";
			// 
			// ConUsrBranchToolStripTextBox
			// 
			ConUsrBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			ConUsrBranchToolStripTextBox.Name = "ConUsrBranchToolStripTextBox";
			ConUsrBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// ConUsrLedgerToolStripLabel
			// 
			ConUsrLedgerToolStripLabel.Name = "ConUsrLedgerToolStripLabel";
			ConUsrLedgerToolStripLabel.Size = new System.Drawing.Size(85, 22);
			ConUsrLedgerToolStripLabel.Text = "ConUsrLedger:";
			ConUsrLedgerToolStripLabel.Visible = false;
			// 
			// ConUsrLedgerToolStripTextBox
			// 
			ConUsrLedgerToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			ConUsrLedgerToolStripTextBox.Name = "ConUsrLedgerToolStripTextBox";
			ConUsrLedgerToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton
			// 
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Name = "FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton";
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Size = new System.Drawing.Size(298, 22);
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStripButton.Text = "FillByConUserConUsrDateConUsrBranchConUsrLedger";
			// 
			// FillByLedAccountSpecificToolStrip
			// 
			FillByLedAccountSpecificToolStrip.Items.AddRange(new ToolStripItem[] { LedAccountSpecificToolStripLabel, LedAccountSpecificToolStripTextBox, FillByLedAccountSpecificToolStripButton });
			FillByLedAccountSpecificToolStrip.Location = new System.Drawing.Point(273, 39);
			FillByLedAccountSpecificToolStrip.Name = "FillByLedAccountSpecificToolStrip";
			FillByLedAccountSpecificToolStrip.Size = new System.Drawing.Size(1165, 25);
			FillByLedAccountSpecificToolStrip.TabIndex = 453;
			FillByLedAccountSpecificToolStrip.Text = "FillByLedAccountSpecificToolStrip";
			FillByLedAccountSpecificToolStrip.Visible = false;
			// 
			// LedAccountSpecificToolStripLabel
			// 
			LedAccountSpecificToolStripLabel.Name = "LedAccountSpecificToolStripLabel";
			LedAccountSpecificToolStripLabel.Size = new System.Drawing.Size(115, 22);
			LedAccountSpecificToolStripLabel.Text = "LedAccountSpecific:";
			// 
			// LedAccountSpecificToolStripTextBox
			// 
			LedAccountSpecificToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
			LedAccountSpecificToolStripTextBox.Name = "LedAccountSpecificToolStripTextBox";
			LedAccountSpecificToolStripTextBox.Size = new System.Drawing.Size(100, 25);
			// 
			// FillByLedAccountSpecificToolStripButton
			// 
			FillByLedAccountSpecificToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
			FillByLedAccountSpecificToolStripButton.Name = "FillByLedAccountSpecificToolStripButton";
			FillByLedAccountSpecificToolStripButton.Size = new System.Drawing.Size(144, 22);
			FillByLedAccountSpecificToolStripButton.Text = "FillByLedAccountSpecific";
			// 
			// PRINTPNL
			// 
			PRINTPNL.Controls.Add(ReportViewer1);
			PRINTPNL.Location = new System.Drawing.Point(829, 138);
			PRINTPNL.Name = "PRINTPNL";
			PRINTPNL.Size = new System.Drawing.Size(459, 178);
			PRINTPNL.TabIndex = 454;
			// 
			// ReportViewer1
			// 
			ReportViewer1.BorderStyle = BorderStyle.None;
			ReportViewer1.Dock = DockStyle.Fill;
			reportDataSource1.Name = "ReportTittle";
			reportDataSource1.Value = ReportTittleBindingSource;
			reportDataSource2.Name = "Company";
			reportDataSource2.Value = CompanyTBLBindingSource;
			reportDataSource3.Name = "Account";
			reportDataSource3.Value = LedgerHeadTblBindingSource;
			reportDataSource4.Name = "StatementSummary";
			reportDataSource4.Value = CounterClossingBindingSource;
			reportDataSource5.Name = "TransactionSummary";
			reportDataSource5.Value = CounterTrSummaryBindingSource;
			reportDataSource6.Name = "UserLogin";
			reportDataSource6.Value = CounterUserLoginBindingSource;
			ReportViewer1.LocalReport.DataSources.Add(reportDataSource1);
			ReportViewer1.LocalReport.DataSources.Add(reportDataSource2);
			ReportViewer1.LocalReport.DataSources.Add(reportDataSource3);
			ReportViewer1.LocalReport.DataSources.Add(reportDataSource4);
			ReportViewer1.LocalReport.DataSources.Add(reportDataSource5);
			ReportViewer1.LocalReport.DataSources.Add(reportDataSource6);
			ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.DailySummary.rdlc";
			ReportViewer1.Location = new System.Drawing.Point(0, 0);
			ReportViewer1.Name = "ReportViewer1";
			ReportViewer1.ServerReport.BearerToken = null;
			ReportViewer1.Size = new System.Drawing.Size(459, 178);
			ReportViewer1.TabIndex = 0;
			// 
			// CounterClossingFrm
			// 
			AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			AutoScaleMode = AutoScaleMode.Font;
			BackColor = System.Drawing.Color.White;
			ClientSize = new System.Drawing.Size(1438, 795);
			Controls.Add(TotalBtn);
			Controls.Add(PRINTPNL);
			Controls.Add(FillByLedAccountSpecificToolStrip);
			Controls.Add(FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip);
			Controls.Add(FillByEqlLedNameToolStrip);
			Controls.Add(FillByMSDateRangeToolStrip);
			Controls.Add(FillByMSBranchDaterangeToolStrip);
			Controls.Add(GridPnl);
			Controls.Add(Panel4);
			Controls.Add(Panel2);
			Controls.Add(TableLayoutPanel1);
			Controls.Add(LedgerMainTBLBindingNavigator);
			Controls.Add(FillByLedLedgerNameStatementToolStrip);
			Controls.Add(FillByLedLedgerNameLedBranchLedgerToolStrip);
			Controls.Add(FillByLedNameAnyWhereToolStrip);
			Controls.Add(FillByLedLedgerNameLedBranchLedDateToolStrip);
			Controls.Add(FillByLedLedgerNameLedDateRangeToolStrip);
			FormBorderStyle = FormBorderStyle.None;
			Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
			KeyPreview = true;
			Name = "CounterClossingFrm";
			StartPosition = FormStartPosition.CenterScreen;
			Text = "Loading...";
			WindowState = FormWindowState.Maximized;
			((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
			((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)CounterClossingBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)CounterTrSummaryBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)CounterUserLoginBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingNavigator).EndInit();
			LedgerMainTBLBindingNavigator.ResumeLayout(false);
			LedgerMainTBLBindingNavigator.PerformLayout();
			((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
			Panel1.ResumeLayout(false);
			Panel1.PerformLayout();
			((System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).EndInit();
			GroupBox1.ResumeLayout(false);
			GroupBox1.PerformLayout();
			((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
			Panel3.ResumeLayout(false);
			Panel3.PerformLayout();
			((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource1).EndInit();
			((System.ComponentModel.ISupportInitialize)TotalBtn).EndInit();
			Panel4.ResumeLayout(false);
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
			GridPnl.ResumeLayout(false);
			Panel13.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)CounterTrSummaryDataGridView).EndInit();
			Panel11.ResumeLayout(false);
			Panel15.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)CounterUserLoginDataGridView).EndInit();
			Panel14.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)CounterClossingDataGridView).EndInit();
			Panel16.ResumeLayout(false);
			FillByEqlLedNameToolStrip.ResumeLayout(false);
			FillByEqlLedNameToolStrip.PerformLayout();
			FillByMSDateRangeToolStrip.ResumeLayout(false);
			FillByMSDateRangeToolStrip.PerformLayout();
			FillByMSBranchDaterangeToolStrip.ResumeLayout(false);
			FillByMSBranchDaterangeToolStrip.PerformLayout();
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.ResumeLayout(false);
			FillByConUserConUsrDateConUsrBranchConUsrLedgerToolStrip.PerformLayout();
			FillByLedAccountSpecificToolStrip.ResumeLayout(false);
			FillByLedAccountSpecificToolStrip.PerformLayout();
			PRINTPNL.ResumeLayout(false);
			ResumeLayout(false);
			PerformLayout();
		}
	}
}
