namespace DordaFen
{
    public partial class ItemWiseTransactonsShow : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(ItemWiseTransactonsShow));
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            this.CLTraItmRptBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.CLTraItmRptTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter();
            this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.CLTraItmRptBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
            this.CLTraItmRptBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            this.CLTraItmRptDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn31 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn33 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn35 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn36 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn37 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn43 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn45 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn48 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn49 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn50 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn51 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn52 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn53 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.iProfitPer = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.iNonTaxableAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.iFreeQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.iFreeAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.iStockInHand = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.CheckBox1 = new System.Windows.Forms.CheckBox();
            this.CheckBox2 = new System.Windows.Forms.CheckBox();
            this.CheckBox3 = new System.Windows.Forms.CheckBox();
            this.CheckBox4 = new System.Windows.Forms.CheckBox();
            this.CheckBox5 = new System.Windows.Forms.CheckBox();
            this.CheckBox6 = new System.Windows.Forms.CheckBox();
            this.CheckBox7 = new System.Windows.Forms.CheckBox();
            this.CheckBox8 = new System.Windows.Forms.CheckBox();
            this.CheckBox9 = new System.Windows.Forms.CheckBox();
            this.CheckBox10 = new System.Windows.Forms.CheckBox();
            this.CheckBox11 = new System.Windows.Forms.CheckBox();
            this.CheckBox12 = new System.Windows.Forms.CheckBox();
            this.CheckBox13 = new System.Windows.Forms.CheckBox();
            this.CheckBox14 = new System.Windows.Forms.CheckBox();
            this.CheckBox15 = new System.Windows.Forms.CheckBox();
            this.CheckBox16 = new System.Windows.Forms.CheckBox();
            this.CheckBox17 = new System.Windows.Forms.CheckBox();
            this.CheckBox18 = new System.Windows.Forms.CheckBox();
            this.CheckBox19 = new System.Windows.Forms.CheckBox();
            this.CheckBox20 = new System.Windows.Forms.CheckBox();
            this.CheckBox21 = new System.Windows.Forms.CheckBox();
            this.CheckBox22 = new System.Windows.Forms.CheckBox();
            this.CheckBox23 = new System.Windows.Forms.CheckBox();
            this.CheckBox24 = new System.Windows.Forms.CheckBox();
            this.CheckBox25 = new System.Windows.Forms.CheckBox();
            this.CheckBox26 = new System.Windows.Forms.CheckBox();
            this.CheckBox27 = new System.Windows.Forms.CheckBox();
            this.CheckBox28 = new System.Windows.Forms.CheckBox();
            this.CheckBox29 = new System.Windows.Forms.CheckBox();
            this.CheckBox30 = new System.Windows.Forms.CheckBox();
            this.CheckBox31 = new System.Windows.Forms.CheckBox();
            this.CheckBox32 = new System.Windows.Forms.CheckBox();
            this.CheckBox33 = new System.Windows.Forms.CheckBox();
            this.CheckBox34 = new System.Windows.Forms.CheckBox();
            this.CheckBox35 = new System.Windows.Forms.CheckBox();
            this.CheckBox36 = new System.Windows.Forms.CheckBox();
            this.CheckBox37 = new System.Windows.Forms.CheckBox();
            this.CheckBox38 = new System.Windows.Forms.CheckBox();
            this.CheckBox39 = new System.Windows.Forms.CheckBox();
            this.CheckBox40 = new System.Windows.Forms.CheckBox();
            this.CheckBox41 = new System.Windows.Forms.CheckBox();
            this.CheckBox42 = new System.Windows.Forms.CheckBox();
            this.CheckBox43 = new System.Windows.Forms.CheckBox();
            this.CheckBox44 = new System.Windows.Forms.CheckBox();
            this.CheckBox45 = new System.Windows.Forms.CheckBox();
            this.CheckBox46 = new System.Windows.Forms.CheckBox();
            this.CheckBox47 = new System.Windows.Forms.CheckBox();
            this.CheckBox48 = new System.Windows.Forms.CheckBox();
            this.CheckBox49 = new System.Windows.Forms.CheckBox();
            this.CheckBox50 = new System.Windows.Forms.CheckBox();
            this.CheckBox51 = new System.Windows.Forms.CheckBox();
            this.CheckBox52 = new System.Windows.Forms.CheckBox();
            this.Panel1 = new System.Windows.Forms.Panel();
            this.StockinHandChk = new System.Windows.Forms.CheckBox();
            this.NonTaxableCmb = new System.Windows.Forms.CheckBox();
            this.FreeAmtChk = new System.Windows.Forms.CheckBox();
            this.FreeQtyChk = new System.Windows.Forms.CheckBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.CheckBox53 = new System.Windows.Forms.CheckBox();
            this.Panel2 = new System.Windows.Forms.Panel();
            this.Label1 = new System.Windows.Forms.Label();
            this.Button35 = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CLTraItmRptBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CLTraItmRptBindingNavigator)).BeginInit();
            this.CLTraItmRptBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.CLTraItmRptDataGridView)).BeginInit();
            this.Panel1.SuspendLayout();
            this.Panel2.SuspendLayout();
            this.SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // CLTraItmRptBindingSource
            // 
            this.CLTraItmRptBindingSource.DataMember = "CLTraItmRpt";
            this.CLTraItmRptBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // CLTraItmRptTableAdapter
            // 
            this.CLTraItmRptTableAdapter.ClearBeforeFill = true;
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
            this.TableAdapterManager.BranchHeadTblTableAdapter = null;
            this.TableAdapterManager.BudgetAssignTableAdapter = null;
            this.TableAdapterManager.BudgetMainTableAdapter = null;
            this.TableAdapterManager.BVSettleTableAdapter = null;
            this.TableAdapterManager.CategoryHeadTableAdapter = null;
            this.TableAdapterManager.CLTraItmRptTableAdapter = this.CLTraItmRptTableAdapter;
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
            this.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            this.TableAdapterManager.UserAcc2TableAdapter = null;
            this.TableAdapterManager.UsrPrmissTableAdapter = null;
            this.TableAdapterManager.VCRefHeadTableAdapter = null;
            this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // CLTraItmRptBindingNavigator
            // 
            this.CLTraItmRptBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.CLTraItmRptBindingNavigator.BindingSource = this.CLTraItmRptBindingSource;
            this.CLTraItmRptBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.CLTraItmRptBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.CLTraItmRptBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            this.CLTraItmRptBindingNavigatorSaveItem});
            this.CLTraItmRptBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.CLTraItmRptBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.CLTraItmRptBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.CLTraItmRptBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.CLTraItmRptBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.CLTraItmRptBindingNavigator.Name = "CLTraItmRptBindingNavigator";
            this.CLTraItmRptBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.CLTraItmRptBindingNavigator.Size = new System.Drawing.Size(1055, 25);
            this.CLTraItmRptBindingNavigator.TabIndex = 0;
            this.CLTraItmRptBindingNavigator.Text = "BindingNavigator1";
            this.CLTraItmRptBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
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
            this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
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
            this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            // 
            // CLTraItmRptBindingNavigatorSaveItem
            // 
            this.CLTraItmRptBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.CLTraItmRptBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("CLTraItmRptBindingNavigatorSaveItem.Image");
            this.CLTraItmRptBindingNavigatorSaveItem.Name = "CLTraItmRptBindingNavigatorSaveItem";
            this.CLTraItmRptBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.CLTraItmRptBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // CLTraItmRptDataGridView
            // 
            this.CLTraItmRptDataGridView.AllowUserToAddRows = false;
            this.CLTraItmRptDataGridView.AllowUserToDeleteRows = false;
            this.CLTraItmRptDataGridView.AutoGenerateColumns = false;
            this.CLTraItmRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.CLTraItmRptDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn3,
            this.DataGridViewTextBoxColumn4,
            this.DataGridViewTextBoxColumn5,
            this.DataGridViewTextBoxColumn6,
            this.DataGridViewTextBoxColumn7,
            this.DataGridViewTextBoxColumn8,
            this.DataGridViewTextBoxColumn9,
            this.DataGridViewTextBoxColumn10,
            this.DataGridViewTextBoxColumn11,
            this.DataGridViewTextBoxColumn12,
            this.DataGridViewTextBoxColumn13,
            this.DataGridViewTextBoxColumn14,
            this.DataGridViewTextBoxColumn15,
            this.DataGridViewTextBoxColumn16,
            this.DataGridViewTextBoxColumn17,
            this.DataGridViewTextBoxColumn18,
            this.DataGridViewTextBoxColumn19,
            this.DataGridViewTextBoxColumn20,
            this.DataGridViewTextBoxColumn21,
            this.DataGridViewTextBoxColumn22,
            this.DataGridViewTextBoxColumn23,
            this.DataGridViewTextBoxColumn24,
            this.DataGridViewTextBoxColumn25,
            this.DataGridViewTextBoxColumn26,
            this.DataGridViewTextBoxColumn27,
            this.DataGridViewTextBoxColumn28,
            this.DataGridViewTextBoxColumn29,
            this.DataGridViewTextBoxColumn30,
            this.DataGridViewTextBoxColumn31,
            this.DataGridViewTextBoxColumn32,
            this.DataGridViewTextBoxColumn33,
            this.DataGridViewTextBoxColumn34,
            this.DataGridViewTextBoxColumn35,
            this.DataGridViewTextBoxColumn36,
            this.DataGridViewTextBoxColumn37,
            this.DataGridViewTextBoxColumn38,
            this.DataGridViewTextBoxColumn39,
            this.DataGridViewTextBoxColumn40,
            this.DataGridViewTextBoxColumn41,
            this.DataGridViewTextBoxColumn42,
            this.DataGridViewTextBoxColumn43,
            this.DataGridViewTextBoxColumn44,
            this.DataGridViewTextBoxColumn45,
            this.DataGridViewTextBoxColumn46,
            this.DataGridViewTextBoxColumn47,
            this.DataGridViewTextBoxColumn48,
            this.DataGridViewTextBoxColumn49,
            this.DataGridViewTextBoxColumn50,
            this.DataGridViewTextBoxColumn51,
            this.DataGridViewTextBoxColumn52,
            this.DataGridViewTextBoxColumn53,
            this.iProfitPer,
            this.iNonTaxableAmt,
            this.iFreeQty,
            this.iFreeAmt,
            this.iStockInHand});
            this.CLTraItmRptDataGridView.DataSource = this.CLTraItmRptBindingSource;
            this.CLTraItmRptDataGridView.Location = new System.Drawing.Point(269, 244);
            this.CLTraItmRptDataGridView.Name = "CLTraItmRptDataGridView";
            this.CLTraItmRptDataGridView.ReadOnly = true;
            this.CLTraItmRptDataGridView.Size = new System.Drawing.Size(335, 100);
            this.CLTraItmRptDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn2
            // 
            this.DataGridViewTextBoxColumn2.DataPropertyName = "iDate";
            this.DataGridViewTextBoxColumn2.HeaderText = "iDate";
            this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            this.DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            this.DataGridViewTextBoxColumn3.DataPropertyName = "iBranch";
            this.DataGridViewTextBoxColumn3.HeaderText = "iBranch";
            this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            this.DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            this.DataGridViewTextBoxColumn4.DataPropertyName = "iVoucher";
            this.DataGridViewTextBoxColumn4.HeaderText = "iVoucher";
            this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            this.DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            this.DataGridViewTextBoxColumn5.DataPropertyName = "iVoucherType";
            this.DataGridViewTextBoxColumn5.HeaderText = "iVoucherType";
            this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            this.DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            this.DataGridViewTextBoxColumn6.DataPropertyName = "iInvNo";
            this.DataGridViewTextBoxColumn6.HeaderText = "iInvNo";
            this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            this.DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            this.DataGridViewTextBoxColumn7.DataPropertyName = "iParty";
            this.DataGridViewTextBoxColumn7.HeaderText = "iParty";
            this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            this.DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            this.DataGridViewTextBoxColumn8.DataPropertyName = "iTaxNo";
            this.DataGridViewTextBoxColumn8.HeaderText = "iTaxNo";
            this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            this.DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            this.DataGridViewTextBoxColumn9.DataPropertyName = "iReference";
            this.DataGridViewTextBoxColumn9.HeaderText = "iReference";
            this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            this.DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            this.DataGridViewTextBoxColumn10.DataPropertyName = "iPriceList";
            this.DataGridViewTextBoxColumn10.HeaderText = "iPriceList";
            this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            this.DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            this.DataGridViewTextBoxColumn11.DataPropertyName = "iEmployee";
            this.DataGridViewTextBoxColumn11.HeaderText = "iEmployee";
            this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            this.DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            this.DataGridViewTextBoxColumn12.DataPropertyName = "iMOP";
            this.DataGridViewTextBoxColumn12.HeaderText = "iMOP";
            this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            this.DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            this.DataGridViewTextBoxColumn13.DataPropertyName = "iUser";
            this.DataGridViewTextBoxColumn13.HeaderText = "iUser";
            this.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            this.DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            this.DataGridViewTextBoxColumn14.DataPropertyName = "iItemName";
            this.DataGridViewTextBoxColumn14.HeaderText = "iItemName";
            this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            this.DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            this.DataGridViewTextBoxColumn15.DataPropertyName = "iItemOthLang";
            this.DataGridViewTextBoxColumn15.HeaderText = "iItemOthLang";
            this.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            this.DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            this.DataGridViewTextBoxColumn16.DataPropertyName = "iItemCode";
            this.DataGridViewTextBoxColumn16.HeaderText = "iItemCode";
            this.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            this.DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            this.DataGridViewTextBoxColumn17.DataPropertyName = "iBarcode";
            this.DataGridViewTextBoxColumn17.HeaderText = "iBarcode";
            this.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            this.DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            this.DataGridViewTextBoxColumn18.DataPropertyName = "iModeOfItem";
            this.DataGridViewTextBoxColumn18.HeaderText = "iModeOfItem";
            this.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            this.DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            this.DataGridViewTextBoxColumn19.DataPropertyName = "iUnit";
            this.DataGridViewTextBoxColumn19.HeaderText = "iUnit";
            this.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            this.DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            this.DataGridViewTextBoxColumn20.DataPropertyName = "iCategory";
            this.DataGridViewTextBoxColumn20.HeaderText = "iCategory";
            this.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            this.DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            this.DataGridViewTextBoxColumn21.DataPropertyName = "iManufacturer";
            this.DataGridViewTextBoxColumn21.HeaderText = "iManufacturer";
            this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            this.DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            this.DataGridViewTextBoxColumn22.DataPropertyName = "iRack";
            this.DataGridViewTextBoxColumn22.HeaderText = "iRack";
            this.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            this.DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn23
            // 
            this.DataGridViewTextBoxColumn23.DataPropertyName = "iSection";
            this.DataGridViewTextBoxColumn23.HeaderText = "iSection";
            this.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            this.DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            this.DataGridViewTextBoxColumn24.DataPropertyName = "iCountryOfOrigin";
            this.DataGridViewTextBoxColumn24.HeaderText = "iCountryOfOrigin";
            this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            this.DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            this.DataGridViewTextBoxColumn25.DataPropertyName = "iBatchCode";
            this.DataGridViewTextBoxColumn25.HeaderText = "iBatchCode";
            this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            this.DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            this.DataGridViewTextBoxColumn26.DataPropertyName = "iExpiryDate";
            this.DataGridViewTextBoxColumn26.HeaderText = "iExpiryDate";
            this.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            this.DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            this.DataGridViewTextBoxColumn27.DataPropertyName = "iTaxClass";
            this.DataGridViewTextBoxColumn27.HeaderText = "iTaxClass";
            this.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            this.DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            this.DataGridViewTextBoxColumn28.DataPropertyName = "iTaxPer";
            this.DataGridViewTextBoxColumn28.HeaderText = "iTaxPer";
            this.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            this.DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            this.DataGridViewTextBoxColumn29.DataPropertyName = "iQty";
            this.DataGridViewTextBoxColumn29.HeaderText = "iQty";
            this.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            this.DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            this.DataGridViewTextBoxColumn30.DataPropertyName = "iRate";
            this.DataGridViewTextBoxColumn30.HeaderText = "iRate";
            this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            this.DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            this.DataGridViewTextBoxColumn31.DataPropertyName = "iDiscountPerPerItem";
            this.DataGridViewTextBoxColumn31.HeaderText = "iDiscountPerPerItem";
            this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            this.DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            this.DataGridViewTextBoxColumn32.DataPropertyName = "iDiscountAmtPerItem";
            this.DataGridViewTextBoxColumn32.HeaderText = "iDiscountAmtPerItem";
            this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            this.DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            this.DataGridViewTextBoxColumn33.DataPropertyName = "iTaxableRatePerItem";
            this.DataGridViewTextBoxColumn33.HeaderText = "iTaxableRatePerItem";
            this.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            this.DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            this.DataGridViewTextBoxColumn34.DataPropertyName = "iTaxRatePerItem";
            this.DataGridViewTextBoxColumn34.HeaderText = "iTaxRatePerItem";
            this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            this.DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            this.DataGridViewTextBoxColumn35.DataPropertyName = "iTaxableRateWithTax";
            this.DataGridViewTextBoxColumn35.HeaderText = "iTaxableRateWithTax";
            this.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            this.DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            this.DataGridViewTextBoxColumn36.DataPropertyName = "iSGSTPer";
            this.DataGridViewTextBoxColumn36.HeaderText = "iSGSTPer";
            this.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            this.DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            this.DataGridViewTextBoxColumn37.DataPropertyName = "iSGSTAmt";
            this.DataGridViewTextBoxColumn37.HeaderText = "iSGSTAmt";
            this.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            this.DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            this.DataGridViewTextBoxColumn38.DataPropertyName = "iCGSTPer";
            this.DataGridViewTextBoxColumn38.HeaderText = "iCGSTPer";
            this.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            this.DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            this.DataGridViewTextBoxColumn39.DataPropertyName = "iCGSTAmt";
            this.DataGridViewTextBoxColumn39.HeaderText = "iCGSTAmt";
            this.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            this.DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            this.DataGridViewTextBoxColumn40.DataPropertyName = "iIGSTPer";
            this.DataGridViewTextBoxColumn40.HeaderText = "iIGSTPer";
            this.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            this.DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            this.DataGridViewTextBoxColumn41.DataPropertyName = "iIGSTAmt";
            this.DataGridViewTextBoxColumn41.HeaderText = "iIGSTAmt";
            this.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            this.DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            this.DataGridViewTextBoxColumn42.DataPropertyName = "iCessPer";
            this.DataGridViewTextBoxColumn42.HeaderText = "iCessPer";
            this.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            this.DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            this.DataGridViewTextBoxColumn43.DataPropertyName = "iCessAmt";
            this.DataGridViewTextBoxColumn43.HeaderText = "iCessAmt";
            this.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            this.DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            this.DataGridViewTextBoxColumn44.DataPropertyName = "iGrandTotal";
            this.DataGridViewTextBoxColumn44.HeaderText = "iGrandTotal";
            this.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            this.DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn45
            // 
            this.DataGridViewTextBoxColumn45.DataPropertyName = "iDiscountTotal";
            this.DataGridViewTextBoxColumn45.HeaderText = "iDiscountTotal";
            this.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            this.DataGridViewTextBoxColumn45.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            this.DataGridViewTextBoxColumn46.DataPropertyName = "iTaxableTotal";
            this.DataGridViewTextBoxColumn46.HeaderText = "iTaxableTotal";
            this.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            this.DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            this.DataGridViewTextBoxColumn47.DataPropertyName = "iTaxTotal";
            this.DataGridViewTextBoxColumn47.HeaderText = "iTaxTotal";
            this.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            this.DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            this.DataGridViewTextBoxColumn48.DataPropertyName = "iNetTotal";
            this.DataGridViewTextBoxColumn48.HeaderText = "iNetTotal";
            this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            this.DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            this.DataGridViewTextBoxColumn49.DataPropertyName = "iLineDescription";
            this.DataGridViewTextBoxColumn49.HeaderText = "iLineDescription";
            this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            this.DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            this.DataGridViewTextBoxColumn50.DataPropertyName = "iImportingStatus";
            this.DataGridViewTextBoxColumn50.HeaderText = "iImportingStatus";
            this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            this.DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            this.DataGridViewTextBoxColumn51.DataPropertyName = "iCostRate";
            this.DataGridViewTextBoxColumn51.HeaderText = "iCostRate";
            this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            this.DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            this.DataGridViewTextBoxColumn52.DataPropertyName = "iProfitPerqty";
            this.DataGridViewTextBoxColumn52.HeaderText = "iProfitPerqty";
            this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            this.DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            this.DataGridViewTextBoxColumn53.DataPropertyName = "iProfitTotal";
            this.DataGridViewTextBoxColumn53.HeaderText = "iProfitTotal";
            this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            this.DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // iProfitPer
            // 
            this.iProfitPer.DataPropertyName = "iProfitPer";
            this.iProfitPer.HeaderText = "iProfitPer";
            this.iProfitPer.Name = "iProfitPer";
            this.iProfitPer.ReadOnly = true;
            // 
            // iNonTaxableAmt
            // 
            this.iNonTaxableAmt.DataPropertyName = "iNonTaxableAmt";
            this.iNonTaxableAmt.HeaderText = "iNonTaxableAmt";
            this.iNonTaxableAmt.Name = "iNonTaxableAmt";
            this.iNonTaxableAmt.ReadOnly = true;
            // 
            // iFreeQty
            // 
            this.iFreeQty.DataPropertyName = "iFreeQty";
            this.iFreeQty.HeaderText = "iFreeQty";
            this.iFreeQty.Name = "iFreeQty";
            this.iFreeQty.ReadOnly = true;
            // 
            // iFreeAmt
            // 
            this.iFreeAmt.DataPropertyName = "iFreeAmt";
            this.iFreeAmt.HeaderText = "iFreeAmt";
            this.iFreeAmt.Name = "iFreeAmt";
            this.iFreeAmt.ReadOnly = true;
            // 
            // iStockInHand
            // 
            this.iStockInHand.DataPropertyName = "iStockInHand";
            this.iStockInHand.HeaderText = "iStockInHand";
            this.iStockInHand.Name = "iStockInHand";
            this.iStockInHand.ReadOnly = true;
            // 
            // CheckBox1
            // 
            this.CheckBox1.AutoSize = true;
            this.CheckBox1.Location = new System.Drawing.Point(16, 13);
            this.CheckBox1.Name = "CheckBox1";
            this.CheckBox1.Size = new System.Drawing.Size(49, 17);
            this.CheckBox1.TabIndex = 2;
            this.CheckBox1.Text = "Date";
            this.CheckBox1.UseVisualStyleBackColor = true;
            // 
            // CheckBox2
            // 
            this.CheckBox2.AutoSize = true;
            this.CheckBox2.Location = new System.Drawing.Point(16, 36);
            this.CheckBox2.Name = "CheckBox2";
            this.CheckBox2.Size = new System.Drawing.Size(60, 17);
            this.CheckBox2.TabIndex = 3;
            this.CheckBox2.Text = "Branch";
            this.CheckBox2.UseVisualStyleBackColor = true;
            // 
            // CheckBox3
            // 
            this.CheckBox3.AutoSize = true;
            this.CheckBox3.Location = new System.Drawing.Point(16, 59);
            this.CheckBox3.Name = "CheckBox3";
            this.CheckBox3.Size = new System.Drawing.Size(66, 17);
            this.CheckBox3.TabIndex = 4;
            this.CheckBox3.Text = "Voucher";
            this.CheckBox3.UseVisualStyleBackColor = true;
            // 
            // CheckBox4
            // 
            this.CheckBox4.AutoSize = true;
            this.CheckBox4.Location = new System.Drawing.Point(16, 82);
            this.CheckBox4.Name = "CheckBox4";
            this.CheckBox4.Size = new System.Drawing.Size(93, 17);
            this.CheckBox4.TabIndex = 5;
            this.CheckBox4.Text = "Voucher Type";
            this.CheckBox4.UseVisualStyleBackColor = true;
            // 
            // CheckBox5
            // 
            this.CheckBox5.AutoSize = true;
            this.CheckBox5.Location = new System.Drawing.Point(16, 105);
            this.CheckBox5.Name = "CheckBox5";
            this.CheckBox5.Size = new System.Drawing.Size(83, 17);
            this.CheckBox5.TabIndex = 6;
            this.CheckBox5.Text = "Voucher No";
            this.CheckBox5.UseVisualStyleBackColor = true;
            // 
            // CheckBox6
            // 
            this.CheckBox6.AutoSize = true;
            this.CheckBox6.Location = new System.Drawing.Point(16, 128);
            this.CheckBox6.Name = "CheckBox6";
            this.CheckBox6.Size = new System.Drawing.Size(50, 17);
            this.CheckBox6.TabIndex = 7;
            this.CheckBox6.Text = "Party";
            this.CheckBox6.UseVisualStyleBackColor = true;
            // 
            // CheckBox7
            // 
            this.CheckBox7.AutoSize = true;
            this.CheckBox7.Location = new System.Drawing.Point(16, 151);
            this.CheckBox7.Name = "CheckBox7";
            this.CheckBox7.Size = new System.Drawing.Size(64, 17);
            this.CheckBox7.TabIndex = 8;
            this.CheckBox7.Text = "TAX No";
            this.CheckBox7.UseVisualStyleBackColor = true;
            // 
            // CheckBox8
            // 
            this.CheckBox8.AutoSize = true;
            this.CheckBox8.Location = new System.Drawing.Point(16, 174);
            this.CheckBox8.Name = "CheckBox8";
            this.CheckBox8.Size = new System.Drawing.Size(76, 17);
            this.CheckBox8.TabIndex = 9;
            this.CheckBox8.Text = "Reference";
            this.CheckBox8.UseVisualStyleBackColor = true;
            // 
            // CheckBox9
            // 
            this.CheckBox9.AutoSize = true;
            this.CheckBox9.Location = new System.Drawing.Point(16, 197);
            this.CheckBox9.Name = "CheckBox9";
            this.CheckBox9.Size = new System.Drawing.Size(62, 17);
            this.CheckBox9.TabIndex = 10;
            this.CheckBox9.Text = "Pricelist";
            this.CheckBox9.UseVisualStyleBackColor = true;
            // 
            // CheckBox10
            // 
            this.CheckBox10.AutoSize = true;
            this.CheckBox10.Location = new System.Drawing.Point(16, 220);
            this.CheckBox10.Name = "CheckBox10";
            this.CheckBox10.Size = new System.Drawing.Size(72, 17);
            this.CheckBox10.TabIndex = 11;
            this.CheckBox10.Text = "Employee";
            this.CheckBox10.UseVisualStyleBackColor = true;
            // 
            // CheckBox11
            // 
            this.CheckBox11.AutoSize = true;
            this.CheckBox11.Location = new System.Drawing.Point(16, 243);
            this.CheckBox11.Name = "CheckBox11";
            this.CheckBox11.Size = new System.Drawing.Size(50, 17);
            this.CheckBox11.TabIndex = 12;
            this.CheckBox11.Text = "MOP";
            this.CheckBox11.UseVisualStyleBackColor = true;
            // 
            // CheckBox12
            // 
            this.CheckBox12.AutoSize = true;
            this.CheckBox12.Location = new System.Drawing.Point(16, 266);
            this.CheckBox12.Name = "CheckBox12";
            this.CheckBox12.Size = new System.Drawing.Size(48, 17);
            this.CheckBox12.TabIndex = 13;
            this.CheckBox12.Text = "User";
            this.CheckBox12.UseVisualStyleBackColor = true;
            // 
            // CheckBox13
            // 
            this.CheckBox13.AutoSize = true;
            this.CheckBox13.Location = new System.Drawing.Point(16, 289);
            this.CheckBox13.Name = "CheckBox13";
            this.CheckBox13.Size = new System.Drawing.Size(77, 17);
            this.CheckBox13.TabIndex = 14;
            this.CheckBox13.Text = "Item Name";
            this.CheckBox13.UseVisualStyleBackColor = true;
            // 
            // CheckBox14
            // 
            this.CheckBox14.AutoSize = true;
            this.CheckBox14.Location = new System.Drawing.Point(16, 312);
            this.CheckBox14.Name = "CheckBox14";
            this.CheckBox14.Size = new System.Drawing.Size(126, 17);
            this.CheckBox14.TabIndex = 15;
            this.CheckBox14.Text = "Item Other Language";
            this.CheckBox14.UseVisualStyleBackColor = true;
            // 
            // CheckBox15
            // 
            this.CheckBox15.AutoSize = true;
            this.CheckBox15.Location = new System.Drawing.Point(16, 335);
            this.CheckBox15.Name = "CheckBox15";
            this.CheckBox15.Size = new System.Drawing.Size(74, 17);
            this.CheckBox15.TabIndex = 16;
            this.CheckBox15.Text = "Item Code";
            this.CheckBox15.UseVisualStyleBackColor = true;
            // 
            // CheckBox16
            // 
            this.CheckBox16.AutoSize = true;
            this.CheckBox16.Location = new System.Drawing.Point(16, 358);
            this.CheckBox16.Name = "CheckBox16";
            this.CheckBox16.Size = new System.Drawing.Size(66, 17);
            this.CheckBox16.TabIndex = 17;
            this.CheckBox16.Text = "Barcode";
            this.CheckBox16.UseVisualStyleBackColor = true;
            // 
            // CheckBox17
            // 
            this.CheckBox17.AutoSize = true;
            this.CheckBox17.Location = new System.Drawing.Point(16, 381);
            this.CheckBox17.Name = "CheckBox17";
            this.CheckBox17.Size = new System.Drawing.Size(88, 17);
            this.CheckBox17.TabIndex = 18;
            this.CheckBox17.Text = "Mode of Item";
            this.CheckBox17.UseVisualStyleBackColor = true;
            // 
            // CheckBox18
            // 
            this.CheckBox18.AutoSize = true;
            this.CheckBox18.Location = new System.Drawing.Point(16, 404);
            this.CheckBox18.Name = "CheckBox18";
            this.CheckBox18.Size = new System.Drawing.Size(45, 17);
            this.CheckBox18.TabIndex = 19;
            this.CheckBox18.Text = "Unit";
            this.CheckBox18.UseVisualStyleBackColor = true;
            // 
            // CheckBox19
            // 
            this.CheckBox19.AutoSize = true;
            this.CheckBox19.Location = new System.Drawing.Point(16, 427);
            this.CheckBox19.Name = "CheckBox19";
            this.CheckBox19.Size = new System.Drawing.Size(68, 17);
            this.CheckBox19.TabIndex = 20;
            this.CheckBox19.Text = "Catogery";
            this.CheckBox19.UseVisualStyleBackColor = true;
            // 
            // CheckBox20
            // 
            this.CheckBox20.AutoSize = true;
            this.CheckBox20.Location = new System.Drawing.Point(16, 450);
            this.CheckBox20.Name = "CheckBox20";
            this.CheckBox20.Size = new System.Drawing.Size(89, 17);
            this.CheckBox20.TabIndex = 21;
            this.CheckBox20.Text = "Manufacturer";
            this.CheckBox20.UseVisualStyleBackColor = true;
            // 
            // CheckBox21
            // 
            this.CheckBox21.AutoSize = true;
            this.CheckBox21.Location = new System.Drawing.Point(16, 473);
            this.CheckBox21.Name = "CheckBox21";
            this.CheckBox21.Size = new System.Drawing.Size(52, 17);
            this.CheckBox21.TabIndex = 22;
            this.CheckBox21.Text = "Rack";
            this.CheckBox21.UseVisualStyleBackColor = true;
            // 
            // CheckBox22
            // 
            this.CheckBox22.AutoSize = true;
            this.CheckBox22.Location = new System.Drawing.Point(16, 496);
            this.CheckBox22.Name = "CheckBox22";
            this.CheckBox22.Size = new System.Drawing.Size(62, 17);
            this.CheckBox22.TabIndex = 23;
            this.CheckBox22.Text = "Section";
            this.CheckBox22.UseVisualStyleBackColor = true;
            // 
            // CheckBox23
            // 
            this.CheckBox23.AutoSize = true;
            this.CheckBox23.Location = new System.Drawing.Point(16, 519);
            this.CheckBox23.Name = "CheckBox23";
            this.CheckBox23.Size = new System.Drawing.Size(104, 17);
            this.CheckBox23.TabIndex = 24;
            this.CheckBox23.Text = "Country of Origin";
            this.CheckBox23.UseVisualStyleBackColor = true;
            // 
            // CheckBox24
            // 
            this.CheckBox24.AutoSize = true;
            this.CheckBox24.Location = new System.Drawing.Point(16, 542);
            this.CheckBox24.Name = "CheckBox24";
            this.CheckBox24.Size = new System.Drawing.Size(82, 17);
            this.CheckBox24.TabIndex = 25;
            this.CheckBox24.Text = "Batch Code";
            this.CheckBox24.UseVisualStyleBackColor = true;
            // 
            // CheckBox25
            // 
            this.CheckBox25.AutoSize = true;
            this.CheckBox25.Location = new System.Drawing.Point(16, 565);
            this.CheckBox25.Name = "CheckBox25";
            this.CheckBox25.Size = new System.Drawing.Size(80, 17);
            this.CheckBox25.TabIndex = 26;
            this.CheckBox25.Text = "Expiry Date";
            this.CheckBox25.UseVisualStyleBackColor = true;
            // 
            // CheckBox26
            // 
            this.CheckBox26.AutoSize = true;
            this.CheckBox26.Location = new System.Drawing.Point(16, 588);
            this.CheckBox26.Name = "CheckBox26";
            this.CheckBox26.Size = new System.Drawing.Size(75, 17);
            this.CheckBox26.TabIndex = 27;
            this.CheckBox26.Text = "TAX Class";
            this.CheckBox26.UseVisualStyleBackColor = true;
            // 
            // CheckBox27
            // 
            this.CheckBox27.AutoSize = true;
            this.CheckBox27.Location = new System.Drawing.Point(16, 611);
            this.CheckBox27.Name = "CheckBox27";
            this.CheckBox27.Size = new System.Drawing.Size(58, 17);
            this.CheckBox27.TabIndex = 28;
            this.CheckBox27.Text = "TAX %";
            this.CheckBox27.UseVisualStyleBackColor = true;
            // 
            // CheckBox28
            // 
            this.CheckBox28.AutoSize = true;
            this.CheckBox28.Location = new System.Drawing.Point(16, 634);
            this.CheckBox28.Name = "CheckBox28";
            this.CheckBox28.Size = new System.Drawing.Size(42, 17);
            this.CheckBox28.TabIndex = 29;
            this.CheckBox28.Text = "Qty";
            this.CheckBox28.UseVisualStyleBackColor = true;
            // 
            // CheckBox29
            // 
            this.CheckBox29.AutoSize = true;
            this.CheckBox29.Location = new System.Drawing.Point(16, 657);
            this.CheckBox29.Name = "CheckBox29";
            this.CheckBox29.Size = new System.Drawing.Size(49, 17);
            this.CheckBox29.TabIndex = 30;
            this.CheckBox29.Text = "Rate";
            this.CheckBox29.UseVisualStyleBackColor = true;
            // 
            // CheckBox30
            // 
            this.CheckBox30.AutoSize = true;
            this.CheckBox30.Location = new System.Drawing.Point(16, 680);
            this.CheckBox30.Name = "CheckBox30";
            this.CheckBox30.Size = new System.Drawing.Size(79, 17);
            this.CheckBox30.TabIndex = 31;
            this.CheckBox30.Text = "Discount %";
            this.CheckBox30.UseVisualStyleBackColor = true;
            // 
            // CheckBox31
            // 
            this.CheckBox31.AutoSize = true;
            this.CheckBox31.Location = new System.Drawing.Point(16, 703);
            this.CheckBox31.Name = "CheckBox31";
            this.CheckBox31.Size = new System.Drawing.Size(89, 17);
            this.CheckBox31.TabIndex = 32;
            this.CheckBox31.Text = "Discount Amt";
            this.CheckBox31.UseVisualStyleBackColor = true;
            // 
            // CheckBox32
            // 
            this.CheckBox32.AutoSize = true;
            this.CheckBox32.Location = new System.Drawing.Point(16, 726);
            this.CheckBox32.Name = "CheckBox32";
            this.CheckBox32.Size = new System.Drawing.Size(90, 17);
            this.CheckBox32.TabIndex = 33;
            this.CheckBox32.Text = "Taxable Rate";
            this.CheckBox32.UseVisualStyleBackColor = true;
            // 
            // CheckBox33
            // 
            this.CheckBox33.AutoSize = true;
            this.CheckBox33.Location = new System.Drawing.Point(16, 749);
            this.CheckBox33.Name = "CheckBox33";
            this.CheckBox33.Size = new System.Drawing.Size(73, 17);
            this.CheckBox33.TabIndex = 34;
            this.CheckBox33.Text = "TAX Rate";
            this.CheckBox33.UseVisualStyleBackColor = true;
            // 
            // CheckBox34
            // 
            this.CheckBox34.AutoSize = true;
            this.CheckBox34.Location = new System.Drawing.Point(16, 772);
            this.CheckBox34.Name = "CheckBox34";
            this.CheckBox34.Size = new System.Drawing.Size(97, 17);
            this.CheckBox34.TabIndex = 35;
            this.CheckBox34.Text = "Taxable + TAX";
            this.CheckBox34.UseVisualStyleBackColor = true;
            // 
            // CheckBox35
            // 
            this.CheckBox35.AutoSize = true;
            this.CheckBox35.Location = new System.Drawing.Point(16, 795);
            this.CheckBox35.Name = "CheckBox35";
            this.CheckBox35.Size = new System.Drawing.Size(66, 17);
            this.CheckBox35.TabIndex = 36;
            this.CheckBox35.Text = "SGST %";
            this.CheckBox35.UseVisualStyleBackColor = true;
            // 
            // CheckBox36
            // 
            this.CheckBox36.AutoSize = true;
            this.CheckBox36.Location = new System.Drawing.Point(16, 818);
            this.CheckBox36.Name = "CheckBox36";
            this.CheckBox36.Size = new System.Drawing.Size(76, 17);
            this.CheckBox36.TabIndex = 37;
            this.CheckBox36.Text = "SGST Amt";
            this.CheckBox36.UseVisualStyleBackColor = true;
            // 
            // CheckBox37
            // 
            this.CheckBox37.AutoSize = true;
            this.CheckBox37.Location = new System.Drawing.Point(16, 841);
            this.CheckBox37.Name = "CheckBox37";
            this.CheckBox37.Size = new System.Drawing.Size(66, 17);
            this.CheckBox37.TabIndex = 38;
            this.CheckBox37.Text = "CGST %";
            this.CheckBox37.UseVisualStyleBackColor = true;
            // 
            // CheckBox38
            // 
            this.CheckBox38.AutoSize = true;
            this.CheckBox38.Location = new System.Drawing.Point(16, 864);
            this.CheckBox38.Name = "CheckBox38";
            this.CheckBox38.Size = new System.Drawing.Size(76, 17);
            this.CheckBox38.TabIndex = 39;
            this.CheckBox38.Text = "CGST Amt";
            this.CheckBox38.UseVisualStyleBackColor = true;
            // 
            // CheckBox39
            // 
            this.CheckBox39.AutoSize = true;
            this.CheckBox39.Location = new System.Drawing.Point(16, 887);
            this.CheckBox39.Name = "CheckBox39";
            this.CheckBox39.Size = new System.Drawing.Size(62, 17);
            this.CheckBox39.TabIndex = 40;
            this.CheckBox39.Text = "IGST %";
            this.CheckBox39.UseVisualStyleBackColor = true;
            // 
            // CheckBox40
            // 
            this.CheckBox40.AutoSize = true;
            this.CheckBox40.Location = new System.Drawing.Point(16, 910);
            this.CheckBox40.Name = "CheckBox40";
            this.CheckBox40.Size = new System.Drawing.Size(72, 17);
            this.CheckBox40.TabIndex = 41;
            this.CheckBox40.Text = "IGST Amt";
            this.CheckBox40.UseVisualStyleBackColor = true;
            // 
            // CheckBox41
            // 
            this.CheckBox41.AutoSize = true;
            this.CheckBox41.Location = new System.Drawing.Point(16, 933);
            this.CheckBox41.Name = "CheckBox41";
            this.CheckBox41.Size = new System.Drawing.Size(60, 17);
            this.CheckBox41.TabIndex = 42;
            this.CheckBox41.Text = "Cess %";
            this.CheckBox41.UseVisualStyleBackColor = true;
            // 
            // CheckBox42
            // 
            this.CheckBox42.AutoSize = true;
            this.CheckBox42.Location = new System.Drawing.Point(16, 956);
            this.CheckBox42.Name = "CheckBox42";
            this.CheckBox42.Size = new System.Drawing.Size(70, 17);
            this.CheckBox42.TabIndex = 43;
            this.CheckBox42.Text = "Cess Amt";
            this.CheckBox42.UseVisualStyleBackColor = true;
            // 
            // CheckBox43
            // 
            this.CheckBox43.AutoSize = true;
            this.CheckBox43.Location = new System.Drawing.Point(16, 979);
            this.CheckBox43.Name = "CheckBox43";
            this.CheckBox43.Size = new System.Drawing.Size(82, 17);
            this.CheckBox43.TabIndex = 44;
            this.CheckBox43.Text = "Grand Total";
            this.CheckBox43.UseVisualStyleBackColor = true;
            // 
            // CheckBox44
            // 
            this.CheckBox44.AutoSize = true;
            this.CheckBox44.Location = new System.Drawing.Point(16, 1002);
            this.CheckBox44.Name = "CheckBox44";
            this.CheckBox44.Size = new System.Drawing.Size(95, 17);
            this.CheckBox44.TabIndex = 45;
            this.CheckBox44.Text = "Discount Total";
            this.CheckBox44.UseVisualStyleBackColor = true;
            // 
            // CheckBox45
            // 
            this.CheckBox45.AutoSize = true;
            this.CheckBox45.Location = new System.Drawing.Point(16, 1025);
            this.CheckBox45.Name = "CheckBox45";
            this.CheckBox45.Size = new System.Drawing.Size(91, 17);
            this.CheckBox45.TabIndex = 46;
            this.CheckBox45.Text = "Taxable Total";
            this.CheckBox45.UseVisualStyleBackColor = true;
            // 
            // CheckBox46
            // 
            this.CheckBox46.AutoSize = true;
            this.CheckBox46.Location = new System.Drawing.Point(16, 1068);
            this.CheckBox46.Name = "CheckBox46";
            this.CheckBox46.Size = new System.Drawing.Size(74, 17);
            this.CheckBox46.TabIndex = 47;
            this.CheckBox46.Text = "TAX Total";
            this.CheckBox46.UseVisualStyleBackColor = true;
            // 
            // CheckBox47
            // 
            this.CheckBox47.AutoSize = true;
            this.CheckBox47.Location = new System.Drawing.Point(16, 1091);
            this.CheckBox47.Name = "CheckBox47";
            this.CheckBox47.Size = new System.Drawing.Size(70, 17);
            this.CheckBox47.TabIndex = 48;
            this.CheckBox47.Text = "Net Total";
            this.CheckBox47.UseVisualStyleBackColor = true;
            // 
            // CheckBox48
            // 
            this.CheckBox48.AutoSize = true;
            this.CheckBox48.Location = new System.Drawing.Point(16, 1114);
            this.CheckBox48.Name = "CheckBox48";
            this.CheckBox48.Size = new System.Drawing.Size(102, 17);
            this.CheckBox48.TabIndex = 49;
            this.CheckBox48.Text = "Line Description";
            this.CheckBox48.UseVisualStyleBackColor = true;
            // 
            // CheckBox49
            // 
            this.CheckBox49.AutoSize = true;
            this.CheckBox49.Location = new System.Drawing.Point(16, 1137);
            this.CheckBox49.Name = "CheckBox49";
            this.CheckBox49.Size = new System.Drawing.Size(102, 17);
            this.CheckBox49.TabIndex = 50;
            this.CheckBox49.Text = "Importing Status";
            this.CheckBox49.UseVisualStyleBackColor = true;
            // 
            // CheckBox50
            // 
            this.CheckBox50.AutoSize = true;
            this.CheckBox50.Location = new System.Drawing.Point(16, 1223);
            this.CheckBox50.Name = "CheckBox50";
            this.CheckBox50.Size = new System.Drawing.Size(73, 17);
            this.CheckBox50.TabIndex = 51;
            this.CheckBox50.Text = "Cost Rate";
            this.CheckBox50.UseVisualStyleBackColor = true;
            // 
            // CheckBox51
            // 
            this.CheckBox51.AutoSize = true;
            this.CheckBox51.Location = new System.Drawing.Point(16, 1246);
            this.CheckBox51.Name = "CheckBox51";
            this.CheckBox51.Size = new System.Drawing.Size(72, 17);
            this.CheckBox51.TabIndex = 52;
            this.CheckBox51.Text = "Unit Profit";
            this.CheckBox51.UseVisualStyleBackColor = true;
            // 
            // CheckBox52
            // 
            this.CheckBox52.AutoSize = true;
            this.CheckBox52.Location = new System.Drawing.Point(16, 1269);
            this.CheckBox52.Name = "CheckBox52";
            this.CheckBox52.Size = new System.Drawing.Size(77, 17);
            this.CheckBox52.TabIndex = 53;
            this.CheckBox52.Text = "Profit Total";
            this.CheckBox52.UseVisualStyleBackColor = true;
            // 
            // Panel1
            // 
            this.Panel1.AutoScroll = true;
            this.Panel1.Controls.Add(this.StockinHandChk);
            this.Panel1.Controls.Add(this.NonTaxableCmb);
            this.Panel1.Controls.Add(this.FreeAmtChk);
            this.Panel1.Controls.Add(this.FreeQtyChk);
            this.Panel1.Controls.Add(this.Label2);
            this.Panel1.Controls.Add(this.CheckBox53);
            this.Panel1.Controls.Add(this.CheckBox1);
            this.Panel1.Controls.Add(this.CheckBox52);
            this.Panel1.Controls.Add(this.CheckBox2);
            this.Panel1.Controls.Add(this.CheckBox51);
            this.Panel1.Controls.Add(this.CheckBox3);
            this.Panel1.Controls.Add(this.CheckBox50);
            this.Panel1.Controls.Add(this.CheckBox4);
            this.Panel1.Controls.Add(this.CheckBox49);
            this.Panel1.Controls.Add(this.CheckBox5);
            this.Panel1.Controls.Add(this.CheckBox48);
            this.Panel1.Controls.Add(this.CheckBox6);
            this.Panel1.Controls.Add(this.CheckBox47);
            this.Panel1.Controls.Add(this.CheckBox7);
            this.Panel1.Controls.Add(this.CheckBox46);
            this.Panel1.Controls.Add(this.CheckBox8);
            this.Panel1.Controls.Add(this.CheckBox45);
            this.Panel1.Controls.Add(this.CheckBox9);
            this.Panel1.Controls.Add(this.CheckBox44);
            this.Panel1.Controls.Add(this.CheckBox10);
            this.Panel1.Controls.Add(this.CheckBox43);
            this.Panel1.Controls.Add(this.CheckBox11);
            this.Panel1.Controls.Add(this.CheckBox42);
            this.Panel1.Controls.Add(this.CheckBox12);
            this.Panel1.Controls.Add(this.CheckBox41);
            this.Panel1.Controls.Add(this.CheckBox13);
            this.Panel1.Controls.Add(this.CheckBox40);
            this.Panel1.Controls.Add(this.CheckBox14);
            this.Panel1.Controls.Add(this.CheckBox39);
            this.Panel1.Controls.Add(this.CheckBox15);
            this.Panel1.Controls.Add(this.CheckBox38);
            this.Panel1.Controls.Add(this.CheckBox16);
            this.Panel1.Controls.Add(this.CheckBox37);
            this.Panel1.Controls.Add(this.CheckBox17);
            this.Panel1.Controls.Add(this.CheckBox36);
            this.Panel1.Controls.Add(this.CheckBox18);
            this.Panel1.Controls.Add(this.CheckBox35);
            this.Panel1.Controls.Add(this.CheckBox19);
            this.Panel1.Controls.Add(this.CheckBox34);
            this.Panel1.Controls.Add(this.CheckBox20);
            this.Panel1.Controls.Add(this.CheckBox33);
            this.Panel1.Controls.Add(this.CheckBox21);
            this.Panel1.Controls.Add(this.CheckBox32);
            this.Panel1.Controls.Add(this.CheckBox22);
            this.Panel1.Controls.Add(this.CheckBox31);
            this.Panel1.Controls.Add(this.CheckBox23);
            this.Panel1.Controls.Add(this.CheckBox30);
            this.Panel1.Controls.Add(this.CheckBox24);
            this.Panel1.Controls.Add(this.CheckBox29);
            this.Panel1.Controls.Add(this.CheckBox25);
            this.Panel1.Controls.Add(this.CheckBox28);
            this.Panel1.Controls.Add(this.CheckBox26);
            this.Panel1.Controls.Add(this.CheckBox27);
            this.Panel1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Panel1.Location = new System.Drawing.Point(0, 36);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(267, 568);
            this.Panel1.TabIndex = 54;
            // 
            // StockinHandChk
            // 
            this.StockinHandChk.AutoSize = true;
            this.StockinHandChk.Location = new System.Drawing.Point(16, 1202);
            this.StockinHandChk.Name = "StockinHandChk";
            this.StockinHandChk.Size = new System.Drawing.Size(95, 17);
            this.StockinHandChk.TabIndex = 59;
            this.StockinHandChk.Text = "Stock In Hand";
            this.StockinHandChk.UseVisualStyleBackColor = true;
            // 
            // NonTaxableCmb
            // 
            this.NonTaxableCmb.AutoSize = true;
            this.NonTaxableCmb.Location = new System.Drawing.Point(16, 1046);
            this.NonTaxableCmb.Name = "NonTaxableCmb";
            this.NonTaxableCmb.Size = new System.Drawing.Size(87, 17);
            this.NonTaxableCmb.TabIndex = 58;
            this.NonTaxableCmb.Text = "Non Taxable";
            this.NonTaxableCmb.UseVisualStyleBackColor = true;
            // 
            // FreeAmtChk
            // 
            this.FreeAmtChk.AutoSize = true;
            this.FreeAmtChk.Location = new System.Drawing.Point(16, 1181);
            this.FreeAmtChk.Name = "FreeAmtChk";
            this.FreeAmtChk.Size = new System.Drawing.Size(68, 17);
            this.FreeAmtChk.TabIndex = 57;
            this.FreeAmtChk.Text = "Free Amt";
            this.FreeAmtChk.UseVisualStyleBackColor = true;
            // 
            // FreeQtyChk
            // 
            this.FreeQtyChk.AutoSize = true;
            this.FreeQtyChk.Location = new System.Drawing.Point(16, 1160);
            this.FreeQtyChk.Name = "FreeQtyChk";
            this.FreeQtyChk.Size = new System.Drawing.Size(66, 17);
            this.FreeQtyChk.TabIndex = 56;
            this.FreeQtyChk.Text = "Free Qty";
            this.FreeQtyChk.UseVisualStyleBackColor = true;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(13, 1347);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(37, 13);
            this.Label2.TabIndex = 56;
            this.Label2.Text = "_____";
            // 
            // CheckBox53
            // 
            this.CheckBox53.AutoSize = true;
            this.CheckBox53.Location = new System.Drawing.Point(16, 1291);
            this.CheckBox53.Name = "CheckBox53";
            this.CheckBox53.Size = new System.Drawing.Size(61, 17);
            this.CheckBox53.TabIndex = 54;
            this.CheckBox53.Text = "Profit %";
            this.CheckBox53.UseVisualStyleBackColor = true;
            // 
            // Panel2
            // 
            this.Panel2.BackColor = System.Drawing.Color.Teal;
            this.Panel2.Controls.Add(this.Label1);
            this.Panel2.Controls.Add(this.Button35);
            this.Panel2.Dock = System.Windows.Forms.DockStyle.Top;
            this.Panel2.Location = new System.Drawing.Point(0, 0);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new System.Drawing.Size(267, 36);
            this.Panel2.TabIndex = 55;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.ForeColor = System.Drawing.Color.White;
            this.Label1.Location = new System.Drawing.Point(4, 8);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(125, 20);
            this.Label1.TabIndex = 440;
            this.Label1.Text = "Enable Columns";
            // 
            // Button35
            // 
            this.Button35.BackColor = System.Drawing.Color.Crimson;
            this.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button35.Dock = System.Windows.Forms.DockStyle.Right;
            this.Button35.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button35.FlatAppearance.BorderSize = 0;
            this.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button35.Font = new System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button35.ForeColor = System.Drawing.Color.White;
            this.Button35.Location = new System.Drawing.Point(227, 0);
            this.Button35.Name = "Button35";
            this.Button35.Size = new System.Drawing.Size(40, 36);
            this.Button35.TabIndex = 439;
            this.Button35.Text = "X";
            this.Button35.UseVisualStyleBackColor = false;
            // 
            // ItemWiseTransactonsShow
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.ActiveCaption;
            this.ClientSize = new System.Drawing.Size(267, 604);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.CLTraItmRptDataGridView);
            this.Controls.Add(this.Panel2);
            this.Controls.Add(this.CLTraItmRptBindingNavigator);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "ItemWiseTransactonsShow";
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "ItemWiseTransactonsShow";
            this.TopMost = true;
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CLTraItmRptBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CLTraItmRptBindingNavigator)).EndInit();
            this.CLTraItmRptBindingNavigator.ResumeLayout(false);
            this.CLTraItmRptBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.CLTraItmRptDataGridView)).EndInit();
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.Panel2.ResumeLayout(false);
            this.Panel2.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }
}
