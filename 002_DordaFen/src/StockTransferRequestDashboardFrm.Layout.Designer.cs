using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    partial class StockTransferRequestDashboardFrm : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new global::System.ComponentModel.Container();
            global::System.ComponentModel.ComponentResourceManager resources = new global::System.ComponentModel.ComponentResourceManager(typeof(global::DordaFen.StockTransferRequestDashboardFrm));
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle2 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle4 = new global::System.Windows.Forms.DataGridViewCellStyle();
            this.DordaFenDBDataSet = new global::DordaFen.DordaFenDBDataSet();
            this.StockOrderRequestBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.StockOrderRequestTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.StockOrderRequestTableAdapter();
            this.TableAdapterManager = new global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.BranchHeadTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            this.StockOrderRequestBindingNavigator = new global::System.Windows.Forms.BindingNavigator(this.components);
            this.BindingNavigatorAddNewItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorCountItem = new global::System.Windows.Forms.ToolStripLabel();
            this.BindingNavigatorDeleteItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveFirstItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMovePreviousItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator = new global::System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorPositionItem = new global::System.Windows.Forms.ToolStripTextBox();
            this.BindingNavigatorSeparator1 = new global::System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorMoveNextItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveLastItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator2 = new global::System.Windows.Forms.ToolStripSeparator();
            this.StockOrderRequestBindingNavigatorSaveItem = new global::System.Windows.Forms.ToolStripButton();
            this.StockOrderRequestDataGridView = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORBranch = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORLocation = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORToBranch = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORToLocation = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORToSupplier = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn11 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORItemCode = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORBarcode = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn14 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORAvailableQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORTransferredQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORID = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORStatus = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ORNotes = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.RadioButton1 = new global::System.Windows.Forms.RadioButton();
            this.RadioButton2 = new global::System.Windows.Forms.RadioButton();
            this.BranchCmb = new global::System.Windows.Forms.ComboBox();
            this.BranchHeadTblBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.FillByinreqbranchToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.ORToBranchToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.ORToBranchToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORStatusToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.ORStatusToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByinreqbranchToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.FillByinreqlocationToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.ORToLocationToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.ORToLocationToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORStatusToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORStatusToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByinreqlocationToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.RequestSelectionCmb = new global::System.Windows.Forms.ComboBox();
            this.FillByoutreqbranchToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.ORBranchToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.ORBranchToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORStatusToolStripLabel2 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORStatusToolStripTextBox2 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByoutreqbranchToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.FillByoutreqlocationToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.ORLocationToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.ORLocationToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORStatusToolStripLabel3 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORStatusToolStripTextBox3 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByoutreqlocationToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.Button4 = new global::System.Windows.Forms.Button();
            this.MoveLbl = new global::System.Windows.Forms.Label();
            this.RectangleShape2 = new global::Microsoft.VisualBasic.PowerPacks.RectangleShape();
            this.ShapeContainer1 = new global::Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            this.GenerateBtn = new global::System.Windows.Forms.Button();
            this.Panel1 = new global::System.Windows.Forms.Panel();
            this.RadioButton3 = new global::System.Windows.Forms.RadioButton();
            this.LocationCmb = new global::System.Windows.Forms.ComboBox();
            this.StockLocationHeadBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.ORNotesTextBox = new global::System.Windows.Forms.TextBox();
            this.StockLocationHeadTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter();
            this.StatusCmb = new global::System.Windows.Forms.ComboBox();
            this.FillByoutsupplierToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.ORToSupplierToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.ORToSupplierToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORStatusToolStripLabel4 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORStatusToolStripTextBox4 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByoutsupplierToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.FillByOutBranchSupplierToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.ORBranchToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORBranchToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORToSupplierToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORToSupplierToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            this.ORStatusToolStripLabel5 = new global::System.Windows.Forms.ToolStripLabel();
            this.ORStatusToolStripTextBox5 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByOutBranchSupplierToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.Button1 = new global::System.Windows.Forms.Button();
            this.importBtn = new global::System.Windows.Forms.Button();
            this.RTimeLBL = new global::System.Windows.Forms.Label();
            this.RDate = new global::System.Windows.Forms.DateTimePicker();
            this.Timer1 = new global::System.Windows.Forms.Timer(this.components);
            this.LinkLabel1 = new global::System.Windows.Forms.LinkLabel();
            this.updatePnl = new global::System.Windows.Forms.Panel();
            this.Label2 = new global::System.Windows.Forms.Label();
            this.Label1 = new global::System.Windows.Forms.Label();
            this.CloseUpdateBtn = new global::System.Windows.Forms.Button();
            this.UpdateBtn = new global::System.Windows.Forms.Button();
            this.UpdateNote = new global::System.Windows.Forms.TextBox();
            this.UpdateCmb = new global::System.Windows.Forms.ComboBox();
            this.SearchBtn = new global::System.Windows.Forms.Button();
            ((global::System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockOrderRequestBindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockOrderRequestBindingNavigator)).BeginInit();
            this.StockOrderRequestBindingNavigator.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockOrderRequestDataGridView)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).BeginInit();
            this.FillByinreqbranchToolStrip.SuspendLayout();
            this.FillByinreqlocationToolStrip.SuspendLayout();
            this.FillByoutreqbranchToolStrip.SuspendLayout();
            this.FillByoutreqlocationToolStrip.SuspendLayout();
            this.Panel1.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockLocationHeadBindingSource)).BeginInit();
            this.FillByoutsupplierToolStrip.SuspendLayout();
            this.FillByOutBranchSupplierToolStrip.SuspendLayout();
            this.updatePnl.SuspendLayout();
            this.SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // StockOrderRequestBindingSource
            // 
            this.StockOrderRequestBindingSource.DataMember = "StockOrderRequest";
            this.StockOrderRequestBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // StockOrderRequestTableAdapter
            // 
            this.StockOrderRequestTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            this.TableAdapterManager.AccountGroupHeadTableAdapter = null;
            this.TableAdapterManager.AccountUndersTblTableAdapter = null;
            this.TableAdapterManager.AccTBtblTableAdapter = null;
            this.TableAdapterManager.ActivityMonitor2TableAdapter = null;
            this.TableAdapterManager.AlternativeItemsTableAdapter = null;
            this.TableAdapterManager.AreaPartyTBLTableAdapter = null;
            this.TableAdapterManager.AttachDocTblTableAdapter = null;
            this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
            this.TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
            this.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
            this.TableAdapterManager.BarcodeImageTblTableAdapter = null;
            this.TableAdapterManager.BatchAutoGenTableAdapter = null;
            this.TableAdapterManager.BatchHeadTableAdapter = null;
            this.TableAdapterManager.BranchHeadTblTableAdapter = this.BranchHeadTblTableAdapter;
            this.TableAdapterManager.BudgetAssignTableAdapter = null;
            this.TableAdapterManager.BudgetMainTableAdapter = null;
            this.TableAdapterManager.BVSettleTableAdapter = null;
            this.TableAdapterManager.CategoryHeadTableAdapter = null;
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
            this.TableAdapterManager.DBverTBLTableAdapter = null;
            this.TableAdapterManager.ERGTableAdapter = null;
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
            this.TableAdapterManager.PandLAccountTableAdapter = null;
            this.TableAdapterManager.PartyDataTableAdapter = null;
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
            this.TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            this.TableAdapterManager.SMSStoreTBLTableAdapter = null;
            this.TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            this.TableAdapterManager.StateListTBLTableAdapter = null;
            this.TableAdapterManager.StkRptWidthRpTableAdapter = null;
            this.TableAdapterManager.StockLocationHeadTableAdapter = null;
            this.TableAdapterManager.StockOrderRequestTableAdapter = this.StockOrderRequestTableAdapter;
            this.TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
            this.TableAdapterManager.SummariseSingleRptTableAdapter = null;
            this.TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            this.TableAdapterManager.TaxHeadTblTableAdapter = null;
            this.TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            this.TableAdapterManager.TradingAccountTableAdapter = null;
            this.TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            this.TableAdapterManager.TransactionsTBLTableAdapter = null;
            this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            this.TableAdapterManager.UnitTblTableAdapter = null;
            this.TableAdapterManager.UpdateOrder = global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            this.TableAdapterManager.UserAcc2TableAdapter = null;
            this.TableAdapterManager.UsrPrmissTableAdapter = null;
            this.TableAdapterManager.VCRefHeadTableAdapter = null;
            this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // BranchHeadTblTableAdapter
            // 
            this.BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // StockOrderRequestBindingNavigator
            // 
            this.StockOrderRequestBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.StockOrderRequestBindingNavigator.BindingSource = this.StockOrderRequestBindingSource;
            this.StockOrderRequestBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.StockOrderRequestBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.StockOrderRequestBindingNavigator.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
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
            this.StockOrderRequestBindingNavigatorSaveItem});
            this.StockOrderRequestBindingNavigator.Location = new global::System.Drawing.Point(0, 0);
            this.StockOrderRequestBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.StockOrderRequestBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.StockOrderRequestBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.StockOrderRequestBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.StockOrderRequestBindingNavigator.Name = "StockOrderRequestBindingNavigator";
            this.StockOrderRequestBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.StockOrderRequestBindingNavigator.Size = new global::System.Drawing.Size(800, 25);
            this.StockOrderRequestBindingNavigator.TabIndex = 0;
            this.StockOrderRequestBindingNavigator.Text = "BindingNavigator1";
            this.StockOrderRequestBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // BindingNavigatorCountItem
            // 
            this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            this.BindingNavigatorCountItem.Size = new global::System.Drawing.Size(35, 22);
            this.BindingNavigatorCountItem.Text = "of {0}";
            this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            this.BindingNavigatorDeleteItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorDeleteItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMovePreviousItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            this.BindingNavigatorSeparator.Size = new global::System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            this.BindingNavigatorPositionItem.AccessibleName = "Position";
            this.BindingNavigatorPositionItem.AutoSize = false;
            this.BindingNavigatorPositionItem.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            this.BindingNavigatorPositionItem.Size = new global::System.Drawing.Size(50, 23);
            this.BindingNavigatorPositionItem.Text = "0";
            this.BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            this.BindingNavigatorSeparator1.Size = new global::System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            this.BindingNavigatorMoveNextItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveNextItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            this.BindingNavigatorSeparator2.Size = new global::System.Drawing.Size(6, 25);
            // 
            // StockOrderRequestBindingNavigatorSaveItem
            // 
            this.StockOrderRequestBindingNavigatorSaveItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.StockOrderRequestBindingNavigatorSaveItem.Image = (global::System.Drawing.Image)resources.GetObject("StockOrderRequestBindingNavigatorSaveItem.Image");
            this.StockOrderRequestBindingNavigatorSaveItem.Name = "StockOrderRequestBindingNavigatorSaveItem";
            this.StockOrderRequestBindingNavigatorSaveItem.Size = new global::System.Drawing.Size(23, 22);
            this.StockOrderRequestBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // StockOrderRequestDataGridView
            // 
            this.StockOrderRequestDataGridView.AllowUserToAddRows = false;
            this.StockOrderRequestDataGridView.AllowUserToDeleteRows = false;
            this.StockOrderRequestDataGridView.AutoGenerateColumns = false;
            this.StockOrderRequestDataGridView.BackgroundColor = global::System.Drawing.Color.White;
            this.StockOrderRequestDataGridView.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            this.StockOrderRequestDataGridView.CellBorderStyle = global::System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            this.StockOrderRequestDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.StockOrderRequestDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn3,
            this.ORBranch,
            this.ORLocation,
            this.ORToBranch,
            this.ORToLocation,
            this.ORToSupplier,
            this.DataGridViewTextBoxColumn11,
            this.ORItemCode,
            this.ORBarcode,
            this.DataGridViewTextBoxColumn14,
            this.ORAvailableQty,
            this.ORTransferredQty,
            this.ORID,
            this.ORStatus,
            this.ORNotes});
            this.StockOrderRequestDataGridView.DataSource = this.StockOrderRequestBindingSource;
            DataGridViewCellStyle1.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = global::System.Drawing.Color.White;
            DataGridViewCellStyle1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            DataGridViewCellStyle1.ForeColor = global::System.Drawing.Color.Black;
            DataGridViewCellStyle1.SelectionBackColor = global::System.Drawing.Color.Turquoise;
            DataGridViewCellStyle1.SelectionForeColor = global::System.Drawing.Color.Black;
            DataGridViewCellStyle1.WrapMode = global::System.Windows.Forms.DataGridViewTriState.False;
            this.StockOrderRequestDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            this.StockOrderRequestDataGridView.Location = new global::System.Drawing.Point(253, 79);
            this.StockOrderRequestDataGridView.Name = "StockOrderRequestDataGridView";
            this.StockOrderRequestDataGridView.RowHeadersVisible = false;
            this.StockOrderRequestDataGridView.SelectionMode = global::System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.StockOrderRequestDataGridView.Size = new global::System.Drawing.Size(835, 264);
            this.StockOrderRequestDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn2
            // 
            this.DataGridViewTextBoxColumn2.DataPropertyName = "ORDate";
            this.DataGridViewTextBoxColumn2.HeaderText = "Date";
            this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            this.DataGridViewTextBoxColumn2.ReadOnly = true;
            this.DataGridViewTextBoxColumn2.Width = 80;
            // 
            // DataGridViewTextBoxColumn3
            // 
            this.DataGridViewTextBoxColumn3.DataPropertyName = "ORTime";
            this.DataGridViewTextBoxColumn3.HeaderText = "Time";
            this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            this.DataGridViewTextBoxColumn3.ReadOnly = true;
            this.DataGridViewTextBoxColumn3.Width = 80;
            // 
            // ORBranch
            // 
            this.ORBranch.DataPropertyName = "ORBranch";
            this.ORBranch.HeaderText = "InBranch";
            this.ORBranch.Name = "ORBranch";
            this.ORBranch.ReadOnly = true;
            // 
            // ORLocation
            // 
            this.ORLocation.DataPropertyName = "ORLocation";
            this.ORLocation.HeaderText = "InLocation";
            this.ORLocation.Name = "ORLocation";
            this.ORLocation.ReadOnly = true;
            // 
            // ORToBranch
            // 
            this.ORToBranch.DataPropertyName = "ORToBranch";
            this.ORToBranch.HeaderText = "OutBranch";
            this.ORToBranch.Name = "ORToBranch";
            this.ORToBranch.ReadOnly = true;
            // 
            // ORToLocation
            // 
            this.ORToLocation.DataPropertyName = "ORToLocation";
            this.ORToLocation.HeaderText = "OutLocation";
            this.ORToLocation.Name = "ORToLocation";
            this.ORToLocation.ReadOnly = true;
            // 
            // ORToSupplier
            // 
            this.ORToSupplier.DataPropertyName = "ORToSupplier";
            this.ORToSupplier.HeaderText = "Supplier";
            this.ORToSupplier.Name = "ORToSupplier";
            this.ORToSupplier.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            this.DataGridViewTextBoxColumn11.AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.DataGridViewTextBoxColumn11.DataPropertyName = "OrItmName";
            this.DataGridViewTextBoxColumn11.HeaderText = "Itm Name";
            this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            this.DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // ORItemCode
            // 
            this.ORItemCode.DataPropertyName = "ORItemCode";
            this.ORItemCode.HeaderText = "Code";
            this.ORItemCode.Name = "ORItemCode";
            this.ORItemCode.ReadOnly = true;
            this.ORItemCode.Width = 80;
            // 
            // ORBarcode
            // 
            this.ORBarcode.DataPropertyName = "ORBarcode";
            this.ORBarcode.HeaderText = "Barcode";
            this.ORBarcode.Name = "ORBarcode";
            this.ORBarcode.ReadOnly = true;
            this.ORBarcode.Width = 80;
            // 
            // DataGridViewTextBoxColumn14
            // 
            this.DataGridViewTextBoxColumn14.DataPropertyName = "ORReqQty";
            DataGridViewCellStyle2.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle2.Format = "N2";
            this.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle2;
            this.DataGridViewTextBoxColumn14.HeaderText = "Order Qty";
            this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            this.DataGridViewTextBoxColumn14.ReadOnly = true;
            this.DataGridViewTextBoxColumn14.Width = 60;
            // 
            // ORAvailableQty
            // 
            this.ORAvailableQty.DataPropertyName = "ORAvailableQty";
            DataGridViewCellStyle3.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle3.Format = "N2";
            this.ORAvailableQty.DefaultCellStyle = DataGridViewCellStyle3;
            this.ORAvailableQty.HeaderText = "Available Stock";
            this.ORAvailableQty.Name = "ORAvailableQty";
            this.ORAvailableQty.ReadOnly = true;
            this.ORAvailableQty.Width = 60;
            // 
            // ORTransferredQty
            // 
            this.ORTransferredQty.DataPropertyName = "ORTransferredQty";
            DataGridViewCellStyle4.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            DataGridViewCellStyle4.Format = "N2";
            this.ORTransferredQty.DefaultCellStyle = DataGridViewCellStyle4;
            this.ORTransferredQty.HeaderText = "Transfer Qty";
            this.ORTransferredQty.Name = "ORTransferredQty";
            this.ORTransferredQty.Visible = false;
            this.ORTransferredQty.Width = 60;
            // 
            // ORID
            // 
            this.ORID.DataPropertyName = "ORID";
            this.ORID.HeaderText = "ORID";
            this.ORID.Name = "ORID";
            this.ORID.ReadOnly = true;
            this.ORID.Visible = false;
            // 
            // ORStatus
            // 
            this.ORStatus.DataPropertyName = "ORStatus";
            this.ORStatus.HeaderText = "ORStatus";
            this.ORStatus.Name = "ORStatus";
            this.ORStatus.Visible = false;
            // 
            // ORNotes
            // 
            this.ORNotes.DataPropertyName = "ORNotes";
            this.ORNotes.HeaderText = "ORNotes";
            this.ORNotes.Name = "ORNotes";
            this.ORNotes.Visible = false;
            // 
            // RadioButton1
            // 
            this.RadioButton1.AutoSize = true;
            this.RadioButton1.ForeColor = global::System.Drawing.Color.White;
            this.RadioButton1.Location = new global::System.Drawing.Point(13, 230);
            this.RadioButton1.Name = "RadioButton1";
            this.RadioButton1.Size = new global::System.Drawing.Size(59, 17);
            this.RadioButton1.TabIndex = 2;
            this.RadioButton1.TabStop = true;
            this.RadioButton1.Text = "Branch";
            this.RadioButton1.UseVisualStyleBackColor = true;
            // 
            // RadioButton2
            // 
            this.RadioButton2.AutoSize = true;
            this.RadioButton2.ForeColor = global::System.Drawing.Color.White;
            this.RadioButton2.Location = new global::System.Drawing.Point(85, 230);
            this.RadioButton2.Name = "RadioButton2";
            this.RadioButton2.Size = new global::System.Drawing.Size(66, 17);
            this.RadioButton2.TabIndex = 3;
            this.RadioButton2.TabStop = true;
            this.RadioButton2.Text = "Location";
            this.RadioButton2.UseVisualStyleBackColor = true;
            // 
            // BranchCmb
            // 
            this.BranchCmb.DataSource = this.BranchHeadTblBindingSource;
            this.BranchCmb.DisplayMember = "BranchName";
            this.BranchCmb.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.BranchCmb.FormattingEnabled = true;
            this.BranchCmb.Location = new global::System.Drawing.Point(13, 289);
            this.BranchCmb.Name = "BranchCmb";
            this.BranchCmb.Size = new global::System.Drawing.Size(214, 21);
            this.BranchCmb.TabIndex = 4;
            // 
            // BranchHeadTblBindingSource
            // 
            this.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            this.BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // FillByinreqbranchToolStrip
            // 
            this.FillByinreqbranchToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.ORToBranchToolStripLabel,
            this.ORToBranchToolStripTextBox,
            this.ORStatusToolStripLabel,
            this.ORStatusToolStripTextBox,
            this.FillByinreqbranchToolStripButton});
            this.FillByinreqbranchToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByinreqbranchToolStrip.Name = "FillByinreqbranchToolStrip";
            this.FillByinreqbranchToolStrip.Size = new global::System.Drawing.Size(800, 25);
            this.FillByinreqbranchToolStrip.TabIndex = 5;
            this.FillByinreqbranchToolStrip.Text = "FillByinreqbranchToolStrip";
            this.FillByinreqbranchToolStrip.Visible = false;
            // 
            // ORToBranchToolStripLabel
            // 
            this.ORToBranchToolStripLabel.Name = "ORToBranchToolStripLabel";
            this.ORToBranchToolStripLabel.Size = new global::System.Drawing.Size(74, 22);
            this.ORToBranchToolStripLabel.Text = "ORToBranch:";
            // 
            // ORToBranchToolStripTextBox
            // 
            this.ORToBranchToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORToBranchToolStripTextBox.Name = "ORToBranchToolStripTextBox";
            this.ORToBranchToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORStatusToolStripLabel
            // 
            this.ORStatusToolStripLabel.Name = "ORStatusToolStripLabel";
            this.ORStatusToolStripLabel.Size = new global::System.Drawing.Size(58, 22);
            this.ORStatusToolStripLabel.Text = "ORStatus:";
            // 
            // ORStatusToolStripTextBox
            // 
            this.ORStatusToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORStatusToolStripTextBox.Name = "ORStatusToolStripTextBox";
            this.ORStatusToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByinreqbranchToolStripButton
            // 
            this.FillByinreqbranchToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByinreqbranchToolStripButton.Name = "FillByinreqbranchToolStripButton";
            this.FillByinreqbranchToolStripButton.Size = new global::System.Drawing.Size(103, 22);
            this.FillByinreqbranchToolStripButton.Text = "FillByinreqbranch";
            // 
            // FillByinreqlocationToolStrip
            // 
            this.FillByinreqlocationToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.ORToLocationToolStripLabel,
            this.ORToLocationToolStripTextBox,
            this.ORStatusToolStripLabel1,
            this.ORStatusToolStripTextBox1,
            this.FillByinreqlocationToolStripButton});
            this.FillByinreqlocationToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByinreqlocationToolStrip.Name = "FillByinreqlocationToolStrip";
            this.FillByinreqlocationToolStrip.Size = new global::System.Drawing.Size(800, 25);
            this.FillByinreqlocationToolStrip.TabIndex = 6;
            this.FillByinreqlocationToolStrip.Text = "FillByinreqlocationToolStrip";
            this.FillByinreqlocationToolStrip.Visible = false;
            // 
            // ORToLocationToolStripLabel
            // 
            this.ORToLocationToolStripLabel.Name = "ORToLocationToolStripLabel";
            this.ORToLocationToolStripLabel.Size = new global::System.Drawing.Size(83, 22);
            this.ORToLocationToolStripLabel.Text = "ORToLocation:";
            // 
            // ORToLocationToolStripTextBox
            // 
            this.ORToLocationToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORToLocationToolStripTextBox.Name = "ORToLocationToolStripTextBox";
            this.ORToLocationToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORStatusToolStripLabel1
            // 
            this.ORStatusToolStripLabel1.Name = "ORStatusToolStripLabel1";
            this.ORStatusToolStripLabel1.Size = new global::System.Drawing.Size(58, 22);
            this.ORStatusToolStripLabel1.Text = "ORStatus:";
            // 
            // ORStatusToolStripTextBox1
            // 
            this.ORStatusToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORStatusToolStripTextBox1.Name = "ORStatusToolStripTextBox1";
            this.ORStatusToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByinreqlocationToolStripButton
            // 
            this.FillByinreqlocationToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByinreqlocationToolStripButton.Name = "FillByinreqlocationToolStripButton";
            this.FillByinreqlocationToolStripButton.Size = new global::System.Drawing.Size(109, 22);
            this.FillByinreqlocationToolStripButton.Text = "FillByinreqlocation";
            // 
            // RequestSelectionCmb
            // 
            this.RequestSelectionCmb.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.RequestSelectionCmb.FormattingEnabled = true;
            this.RequestSelectionCmb.Items.AddRange(new object[] {
            "Incomig Requests",
            "Outgoing Requests"});
            this.RequestSelectionCmb.Location = new global::System.Drawing.Point(13, 256);
            this.RequestSelectionCmb.Name = "RequestSelectionCmb";
            this.RequestSelectionCmb.Size = new global::System.Drawing.Size(214, 21);
            this.RequestSelectionCmb.TabIndex = 12;
            // 
            // FillByoutreqbranchToolStrip
            // 
            this.FillByoutreqbranchToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.ORBranchToolStripLabel,
            this.ORBranchToolStripTextBox,
            this.ORStatusToolStripLabel2,
            this.ORStatusToolStripTextBox2,
            this.FillByoutreqbranchToolStripButton});
            this.FillByoutreqbranchToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByoutreqbranchToolStrip.Name = "FillByoutreqbranchToolStrip";
            this.FillByoutreqbranchToolStrip.Size = new global::System.Drawing.Size(1097, 25);
            this.FillByoutreqbranchToolStrip.TabIndex = 14;
            this.FillByoutreqbranchToolStrip.Text = "FillByoutreqbranchToolStrip";
            this.FillByoutreqbranchToolStrip.Visible = false;
            // 
            // ORBranchToolStripLabel
            // 
            this.ORBranchToolStripLabel.Name = "ORBranchToolStripLabel";
            this.ORBranchToolStripLabel.Size = new global::System.Drawing.Size(63, 22);
            this.ORBranchToolStripLabel.Text = "ORBranch:";
            // 
            // ORBranchToolStripTextBox
            // 
            this.ORBranchToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORBranchToolStripTextBox.Name = "ORBranchToolStripTextBox";
            this.ORBranchToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORStatusToolStripLabel2
            // 
            this.ORStatusToolStripLabel2.Name = "ORStatusToolStripLabel2";
            this.ORStatusToolStripLabel2.Size = new global::System.Drawing.Size(58, 22);
            this.ORStatusToolStripLabel2.Text = "ORStatus:";
            // 
            // ORStatusToolStripTextBox2
            // 
            this.ORStatusToolStripTextBox2.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORStatusToolStripTextBox2.Name = "ORStatusToolStripTextBox2";
            this.ORStatusToolStripTextBox2.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByoutreqbranchToolStripButton
            // 
            this.FillByoutreqbranchToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByoutreqbranchToolStripButton.Name = "FillByoutreqbranchToolStripButton";
            this.FillByoutreqbranchToolStripButton.Size = new global::System.Drawing.Size(111, 22);
            this.FillByoutreqbranchToolStripButton.Text = "FillByoutreqbranch";
            // 
            // FillByoutreqlocationToolStrip
            // 
            this.FillByoutreqlocationToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.ORLocationToolStripLabel,
            this.ORLocationToolStripTextBox,
            this.ORStatusToolStripLabel3,
            this.ORStatusToolStripTextBox3,
            this.FillByoutreqlocationToolStripButton});
            this.FillByoutreqlocationToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByoutreqlocationToolStrip.Name = "FillByoutreqlocationToolStrip";
            this.FillByoutreqlocationToolStrip.Size = new global::System.Drawing.Size(1089, 25);
            this.FillByoutreqlocationToolStrip.TabIndex = 15;
            this.FillByoutreqlocationToolStrip.Text = "FillByoutreqlocationToolStrip";
            this.FillByoutreqlocationToolStrip.Visible = false;
            // 
            // ORLocationToolStripLabel
            // 
            this.ORLocationToolStripLabel.Name = "ORLocationToolStripLabel";
            this.ORLocationToolStripLabel.Size = new global::System.Drawing.Size(72, 22);
            this.ORLocationToolStripLabel.Text = "ORLocation:";
            // 
            // ORLocationToolStripTextBox
            // 
            this.ORLocationToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORLocationToolStripTextBox.Name = "ORLocationToolStripTextBox";
            this.ORLocationToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORStatusToolStripLabel3
            // 
            this.ORStatusToolStripLabel3.Name = "ORStatusToolStripLabel3";
            this.ORStatusToolStripLabel3.Size = new global::System.Drawing.Size(58, 22);
            this.ORStatusToolStripLabel3.Text = "ORStatus:";
            // 
            // ORStatusToolStripTextBox3
            // 
            this.ORStatusToolStripTextBox3.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORStatusToolStripTextBox3.Name = "ORStatusToolStripTextBox3";
            this.ORStatusToolStripTextBox3.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByoutreqlocationToolStripButton
            // 
            this.FillByoutreqlocationToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByoutreqlocationToolStripButton.Name = "FillByoutreqlocationToolStripButton";
            this.FillByoutreqlocationToolStripButton.Size = new global::System.Drawing.Size(117, 22);
            this.FillByoutreqlocationToolStripButton.Text = "FillByoutreqlocation";
            // 
            // Button4
            // 
            this.Button4.BackColor = global::System.Drawing.Color.Teal;
            this.Button4.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button4.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button4.FlatAppearance.BorderSize = 0;
            this.Button4.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.Button4.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.Button4.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button4.Font = new global::System.Drawing.Font("Arial", 14.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button4.ForeColor = global::System.Drawing.Color.White;
            this.Button4.Location = new global::System.Drawing.Point(1003, 0);
            this.Button4.Name = "Button4";
            this.Button4.Size = new global::System.Drawing.Size(97, 33);
            this.Button4.TabIndex = 413;
            this.Button4.Text = "X";
            this.Button4.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            this.MoveLbl.BackColor = global::System.Drawing.Color.Teal;
            this.MoveLbl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.MoveLbl.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.MoveLbl.ForeColor = global::System.Drawing.Color.White;
            this.MoveLbl.Location = new global::System.Drawing.Point(0, 0);
            this.MoveLbl.Name = "MoveLbl";
            this.MoveLbl.Size = new global::System.Drawing.Size(1100, 33);
            this.MoveLbl.TabIndex = 414;
            this.MoveLbl.Text = "  Stock Order Request";
            this.MoveLbl.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // RectangleShape2
            // 
            this.RectangleShape2.BackColor = global::System.Drawing.Color.Transparent;
            this.RectangleShape2.BorderColor = global::System.Drawing.Color.Teal;
            this.RectangleShape2.BorderWidth = 6;
            this.RectangleShape2.Location = new global::System.Drawing.Point(1120, 407);
            this.RectangleShape2.Name = "RectangleShape2";
            this.RectangleShape2.Size = new global::System.Drawing.Size(49, 30);
            // 
            // ShapeContainer1
            // 
            this.ShapeContainer1.Location = new global::System.Drawing.Point(0, 0);
            this.ShapeContainer1.Margin = new global::System.Windows.Forms.Padding(0);
            this.ShapeContainer1.Name = "ShapeContainer1";
            this.ShapeContainer1.Shapes.AddRange(new global::Microsoft.VisualBasic.PowerPacks.Shape[] {
            this.RectangleShape2});
            this.ShapeContainer1.Size = new global::System.Drawing.Size(1100, 674);
            this.ShapeContainer1.TabIndex = 415;
            this.ShapeContainer1.TabStop = false;
            // 
            // GenerateBtn
            // 
            this.GenerateBtn.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.GenerateBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.GenerateBtn.FlatAppearance.BorderSize = 0;
            this.GenerateBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.GenerateBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.GenerateBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.GenerateBtn.ForeColor = global::System.Drawing.Color.White;
            this.GenerateBtn.Location = new global::System.Drawing.Point(13, 321);
            this.GenerateBtn.Name = "GenerateBtn";
            this.GenerateBtn.Size = new global::System.Drawing.Size(214, 33);
            this.GenerateBtn.TabIndex = 416;
            this.GenerateBtn.Text = "Generate";
            this.GenerateBtn.UseVisualStyleBackColor = false;
            // 
            // Panel1
            // 
            this.Panel1.BackColor = global::System.Drawing.Color.Teal;
            this.Panel1.Controls.Add(this.RadioButton3);
            this.Panel1.Controls.Add(this.LocationCmb);
            this.Panel1.Controls.Add(this.RequestSelectionCmb);
            this.Panel1.Controls.Add(this.GenerateBtn);
            this.Panel1.Controls.Add(this.RadioButton1);
            this.Panel1.Controls.Add(this.RadioButton2);
            this.Panel1.Controls.Add(this.BranchCmb);
            this.Panel1.Dock = global::System.Windows.Forms.DockStyle.Left;
            this.Panel1.Location = new global::System.Drawing.Point(0, 33);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new global::System.Drawing.Size(242, 641);
            this.Panel1.TabIndex = 417;
            // 
            // RadioButton3
            // 
            this.RadioButton3.AutoSize = true;
            this.RadioButton3.ForeColor = global::System.Drawing.Color.White;
            this.RadioButton3.Location = new global::System.Drawing.Point(164, 230);
            this.RadioButton3.Name = "RadioButton3";
            this.RadioButton3.Size = new global::System.Drawing.Size(63, 17);
            this.RadioButton3.TabIndex = 418;
            this.RadioButton3.TabStop = true;
            this.RadioButton3.Text = "Supplier";
            this.RadioButton3.UseVisualStyleBackColor = true;
            // 
            // LocationCmb
            // 
            this.LocationCmb.DataSource = this.StockLocationHeadBindingSource;
            this.LocationCmb.DisplayMember = "StockLocationName";
            this.LocationCmb.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.LocationCmb.FormattingEnabled = true;
            this.LocationCmb.Location = new global::System.Drawing.Point(13, 289);
            this.LocationCmb.Name = "LocationCmb";
            this.LocationCmb.Size = new global::System.Drawing.Size(214, 21);
            this.LocationCmb.TabIndex = 417;
            // 
            // StockLocationHeadBindingSource
            // 
            this.StockLocationHeadBindingSource.DataMember = "StockLocationHead";
            this.StockLocationHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // ORNotesTextBox
            // 
            this.ORNotesTextBox.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            this.ORNotesTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.StockOrderRequestBindingSource, "ORNotes", true));
            this.ORNotesTextBox.Location = new global::System.Drawing.Point(253, 366);
            this.ORNotesTextBox.Multiline = true;
            this.ORNotesTextBox.Name = "ORNotesTextBox";
            this.ORNotesTextBox.ScrollBars = global::System.Windows.Forms.ScrollBars.Vertical;
            this.ORNotesTextBox.Size = new global::System.Drawing.Size(835, 236);
            this.ORNotesTextBox.TabIndex = 1;
            // 
            // StockLocationHeadTableAdapter
            // 
            this.StockLocationHeadTableAdapter.ClearBeforeFill = true;
            // 
            // StatusCmb
            // 
            this.StatusCmb.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.StatusCmb.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.StatusCmb.FormattingEnabled = true;
            this.StatusCmb.Items.AddRange(new object[] {
            "Requested",
            "Rejected",
            "Transferred",
            "Hold"});
            this.StatusCmb.Location = new global::System.Drawing.Point(253, 45);
            this.StatusCmb.Name = "StatusCmb";
            this.StatusCmb.Size = new global::System.Drawing.Size(192, 28);
            this.StatusCmb.TabIndex = 418;
            // 
            // FillByoutsupplierToolStrip
            // 
            this.FillByoutsupplierToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.ORToSupplierToolStripLabel,
            this.ORToSupplierToolStripTextBox,
            this.ORStatusToolStripLabel4,
            this.ORStatusToolStripTextBox4,
            this.FillByoutsupplierToolStripButton});
            this.FillByoutsupplierToolStrip.Location = new global::System.Drawing.Point(192, 33);
            this.FillByoutsupplierToolStrip.Name = "FillByoutsupplierToolStrip";
            this.FillByoutsupplierToolStrip.Size = new global::System.Drawing.Size(905, 25);
            this.FillByoutsupplierToolStrip.TabIndex = 419;
            this.FillByoutsupplierToolStrip.Text = "FillByoutsupplierToolStrip";
            this.FillByoutsupplierToolStrip.Visible = false;
            // 
            // ORToSupplierToolStripLabel
            // 
            this.ORToSupplierToolStripLabel.Name = "ORToSupplierToolStripLabel";
            this.ORToSupplierToolStripLabel.Size = new global::System.Drawing.Size(80, 22);
            this.ORToSupplierToolStripLabel.Text = "ORToSupplier:";
            // 
            // ORToSupplierToolStripTextBox
            // 
            this.ORToSupplierToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORToSupplierToolStripTextBox.Name = "ORToSupplierToolStripTextBox";
            this.ORToSupplierToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORStatusToolStripLabel4
            // 
            this.ORStatusToolStripLabel4.Name = "ORStatusToolStripLabel4";
            this.ORStatusToolStripLabel4.Size = new global::System.Drawing.Size(58, 22);
            this.ORStatusToolStripLabel4.Text = "ORStatus:";
            // 
            // ORStatusToolStripTextBox4
            // 
            this.ORStatusToolStripTextBox4.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORStatusToolStripTextBox4.Name = "ORStatusToolStripTextBox4";
            this.ORStatusToolStripTextBox4.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByoutsupplierToolStripButton
            // 
            this.FillByoutsupplierToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByoutsupplierToolStripButton.Name = "FillByoutsupplierToolStripButton";
            this.FillByoutsupplierToolStripButton.Size = new global::System.Drawing.Size(99, 22);
            this.FillByoutsupplierToolStripButton.Text = "FillByoutsupplier";
            // 
            // FillByOutBranchSupplierToolStrip
            // 
            this.FillByOutBranchSupplierToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.ORBranchToolStripLabel1,
            this.ORBranchToolStripTextBox1,
            this.ORToSupplierToolStripLabel1,
            this.ORToSupplierToolStripTextBox1,
            this.ORStatusToolStripLabel5,
            this.ORStatusToolStripTextBox5,
            this.FillByOutBranchSupplierToolStripButton});
            this.FillByOutBranchSupplierToolStrip.Location = new global::System.Drawing.Point(192, 33);
            this.FillByOutBranchSupplierToolStrip.Name = "FillByOutBranchSupplierToolStrip";
            this.FillByOutBranchSupplierToolStrip.Size = new global::System.Drawing.Size(908, 25);
            this.FillByOutBranchSupplierToolStrip.TabIndex = 420;
            this.FillByOutBranchSupplierToolStrip.Text = "FillByOutBranchSupplierToolStrip";
            this.FillByOutBranchSupplierToolStrip.Visible = false;
            // 
            // ORBranchToolStripLabel1
            // 
            this.ORBranchToolStripLabel1.Name = "ORBranchToolStripLabel1";
            this.ORBranchToolStripLabel1.Size = new global::System.Drawing.Size(63, 22);
            this.ORBranchToolStripLabel1.Text = "ORBranch:";
            // 
            // ORBranchToolStripTextBox1
            // 
            this.ORBranchToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORBranchToolStripTextBox1.Name = "ORBranchToolStripTextBox1";
            this.ORBranchToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORToSupplierToolStripLabel1
            // 
            this.ORToSupplierToolStripLabel1.Name = "ORToSupplierToolStripLabel1";
            this.ORToSupplierToolStripLabel1.Size = new global::System.Drawing.Size(80, 22);
            this.ORToSupplierToolStripLabel1.Text = "ORToSupplier:";
            // 
            // ORToSupplierToolStripTextBox1
            // 
            this.ORToSupplierToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORToSupplierToolStripTextBox1.Name = "ORToSupplierToolStripTextBox1";
            this.ORToSupplierToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
            // 
            // ORStatusToolStripLabel5
            // 
            this.ORStatusToolStripLabel5.Name = "ORStatusToolStripLabel5";
            this.ORStatusToolStripLabel5.Size = new global::System.Drawing.Size(58, 22);
            this.ORStatusToolStripLabel5.Text = "ORStatus:";
            // 
            // ORStatusToolStripTextBox5
            // 
            this.ORStatusToolStripTextBox5.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.ORStatusToolStripTextBox5.Name = "ORStatusToolStripTextBox5";
            this.ORStatusToolStripTextBox5.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByOutBranchSupplierToolStripButton
            // 
            this.FillByOutBranchSupplierToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByOutBranchSupplierToolStripButton.Name = "FillByOutBranchSupplierToolStripButton";
            this.FillByOutBranchSupplierToolStripButton.Size = new global::System.Drawing.Size(139, 22);
            this.FillByOutBranchSupplierToolStripButton.Text = "FillByOutBranchSupplier";
            // 
            // Button1
            // 
            this.Button1.BackColor = global::System.Drawing.Color.Teal;
            this.Button1.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.Button1.FlatAppearance.BorderSize = 0;
            this.Button1.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.Button1.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.Button1.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button1.ForeColor = global::System.Drawing.Color.White;
            this.Button1.Location = new global::System.Drawing.Point(253, 627);
            this.Button1.Name = "Button1";
            this.Button1.Size = new global::System.Drawing.Size(147, 33);
            this.Button1.TabIndex = 421;
            this.Button1.Text = "Send Request";
            this.Button1.UseVisualStyleBackColor = false;
            // 
            // importBtn
            // 
            this.importBtn.BackColor = global::System.Drawing.Color.Teal;
            this.importBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.importBtn.FlatAppearance.BorderSize = 0;
            this.importBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.importBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.importBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.importBtn.ForeColor = global::System.Drawing.Color.White;
            this.importBtn.Location = new global::System.Drawing.Point(941, 627);
            this.importBtn.Name = "importBtn";
            this.importBtn.Size = new global::System.Drawing.Size(147, 33);
            this.importBtn.TabIndex = 422;
            this.importBtn.Text = "Import";
            this.importBtn.UseVisualStyleBackColor = false;
            // 
            // RTimeLBL
            // 
            this.RTimeLBL.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            this.RTimeLBL.Location = new global::System.Drawing.Point(655, 715);
            this.RTimeLBL.Name = "RTimeLBL";
            this.RTimeLBL.Size = new global::System.Drawing.Size(180, 23);
            this.RTimeLBL.TabIndex = 424;
            this.RTimeLBL.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // RDate
            // 
            this.RDate.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 11.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RDate.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.RDate.Location = new global::System.Drawing.Point(501, 711);
            this.RDate.Name = "RDate";
            this.RDate.Size = new global::System.Drawing.Size(135, 24);
            this.RDate.TabIndex = 423;
            // 
            // Timer1
            // 
            this.Timer1.Enabled = true;
            this.Timer1.Interval = 1000;
            // 
            // LinkLabel1
            // 
            this.LinkLabel1.AutoSize = true;
            this.LinkLabel1.Location = new global::System.Drawing.Point(1013, 45);
            this.LinkLabel1.Name = "LinkLabel1";
            this.LinkLabel1.Size = new global::System.Drawing.Size(75, 13);
            this.LinkLabel1.TabIndex = 425;
            this.LinkLabel1.TabStop = true;
            this.LinkLabel1.Text = "Update Status";
            // 
            // updatePnl
            // 
            this.updatePnl.Controls.Add(this.Label2);
            this.updatePnl.Controls.Add(this.Label1);
            this.updatePnl.Controls.Add(this.CloseUpdateBtn);
            this.updatePnl.Controls.Add(this.UpdateBtn);
            this.updatePnl.Controls.Add(this.UpdateNote);
            this.updatePnl.Controls.Add(this.UpdateCmb);
            this.updatePnl.Location = new global::System.Drawing.Point(248, 39);
            this.updatePnl.Name = "updatePnl";
            this.updatePnl.Size = new global::System.Drawing.Size(840, 623);
            this.updatePnl.TabIndex = 426;
            this.updatePnl.Visible = false;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new global::System.Drawing.Point(147, 172);
            this.Label2.Name = "Label2";
            this.Label2.Size = new global::System.Drawing.Size(37, 13);
            this.Label2.TabIndex = 426;
            this.Label2.Text = "Status";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new global::System.Drawing.Point(147, 226);
            this.Label1.Name = "Label1";
            this.Label1.Size = new global::System.Drawing.Size(35, 13);
            this.Label1.TabIndex = 425;
            this.Label1.Text = "Notes";
            // 
            // CloseUpdateBtn
            // 
            this.CloseUpdateBtn.BackColor = global::System.Drawing.Color.Crimson;
            this.CloseUpdateBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.CloseUpdateBtn.FlatAppearance.BorderSize = 0;
            this.CloseUpdateBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.CloseUpdateBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.CloseUpdateBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.CloseUpdateBtn.ForeColor = global::System.Drawing.Color.White;
            this.CloseUpdateBtn.Location = new global::System.Drawing.Point(642, 430);
            this.CloseUpdateBtn.Name = "CloseUpdateBtn";
            this.CloseUpdateBtn.Size = new global::System.Drawing.Size(43, 33);
            this.CloseUpdateBtn.TabIndex = 424;
            this.CloseUpdateBtn.Text = "X";
            this.CloseUpdateBtn.UseVisualStyleBackColor = false;
            // 
            // UpdateBtn
            // 
            this.UpdateBtn.BackColor = global::System.Drawing.Color.Teal;
            this.UpdateBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.UpdateBtn.FlatAppearance.BorderSize = 0;
            this.UpdateBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.UpdateBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.UpdateBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.UpdateBtn.ForeColor = global::System.Drawing.Color.White;
            this.UpdateBtn.Location = new global::System.Drawing.Point(493, 430);
            this.UpdateBtn.Name = "UpdateBtn";
            this.UpdateBtn.Size = new global::System.Drawing.Size(147, 33);
            this.UpdateBtn.TabIndex = 423;
            this.UpdateBtn.Text = "Update";
            this.UpdateBtn.UseVisualStyleBackColor = false;
            // 
            // UpdateNote
            // 
            this.UpdateNote.Location = new global::System.Drawing.Point(150, 242);
            this.UpdateNote.Multiline = true;
            this.UpdateNote.Name = "UpdateNote";
            this.UpdateNote.Size = new global::System.Drawing.Size(536, 179);
            this.UpdateNote.TabIndex = 420;
            // 
            // UpdateCmb
            // 
            this.UpdateCmb.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.UpdateCmb.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.UpdateCmb.FormattingEnabled = true;
            this.UpdateCmb.Items.AddRange(new object[] {
            "Requested",
            "Rejected",
            "Transferred",
            "Hold"});
            this.UpdateCmb.Location = new global::System.Drawing.Point(150, 188);
            this.UpdateCmb.Name = "UpdateCmb";
            this.UpdateCmb.Size = new global::System.Drawing.Size(535, 28);
            this.UpdateCmb.TabIndex = 419;
            // 
            // SearchBtn
            // 
            this.SearchBtn.BackColor = global::System.Drawing.Color.Teal;
            this.SearchBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.SearchBtn.FlatAppearance.BorderSize = 0;
            this.SearchBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.SearchBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.SearchBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.SearchBtn.ForeColor = global::System.Drawing.Color.White;
            this.SearchBtn.Location = new global::System.Drawing.Point(444, 45);
            this.SearchBtn.Name = "SearchBtn";
            this.SearchBtn.Size = new global::System.Drawing.Size(86, 28);
            this.SearchBtn.TabIndex = 427;
            this.SearchBtn.Text = "Search";
            this.SearchBtn.UseVisualStyleBackColor = false;
            // 
            // StockTransferRequestDashboardFrm
            // 
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = global::System.Drawing.Color.White;
            this.ClientSize = new global::System.Drawing.Size(1100, 674);
            this.Controls.Add(this.updatePnl);
            this.Controls.Add(this.SearchBtn);
            this.Controls.Add(this.LinkLabel1);
            this.Controls.Add(this.RTimeLBL);
            this.Controls.Add(this.RDate);
            this.Controls.Add(this.importBtn);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.StatusCmb);
            this.Controls.Add(this.ORNotesTextBox);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.Button4);
            this.Controls.Add(this.MoveLbl);
            this.Controls.Add(this.StockOrderRequestDataGridView);
            this.Controls.Add(this.StockOrderRequestBindingNavigator);
            this.Controls.Add(this.FillByinreqbranchToolStrip);
            this.Controls.Add(this.FillByinreqlocationToolStrip);
            this.Controls.Add(this.FillByoutreqbranchToolStrip);
            this.Controls.Add(this.FillByoutreqlocationToolStrip);
            this.Controls.Add(this.FillByoutsupplierToolStrip);
            this.Controls.Add(this.FillByOutBranchSupplierToolStrip);
            this.Controls.Add(this.ShapeContainer1);
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.Name = "StockTransferRequestDashboardFrm";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "StockTransferRequestDashboardFrm";
            ((global::System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockOrderRequestBindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockOrderRequestBindingNavigator)).EndInit();
            this.StockOrderRequestBindingNavigator.ResumeLayout(false);
            this.StockOrderRequestBindingNavigator.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockOrderRequestDataGridView)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).EndInit();
            this.FillByinreqbranchToolStrip.ResumeLayout(false);
            this.FillByinreqbranchToolStrip.PerformLayout();
            this.FillByinreqlocationToolStrip.ResumeLayout(false);
            this.FillByinreqlocationToolStrip.PerformLayout();
            this.FillByoutreqbranchToolStrip.ResumeLayout(false);
            this.FillByoutreqbranchToolStrip.PerformLayout();
            this.FillByoutreqlocationToolStrip.ResumeLayout(false);
            this.FillByoutreqlocationToolStrip.PerformLayout();
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.StockLocationHeadBindingSource)).EndInit();
            this.FillByoutsupplierToolStrip.ResumeLayout(false);
            this.FillByoutsupplierToolStrip.PerformLayout();
            this.FillByOutBranchSupplierToolStrip.ResumeLayout(false);
            this.FillByOutBranchSupplierToolStrip.PerformLayout();
            this.updatePnl.ResumeLayout(false);
            this.updatePnl.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }
}
