namespace DordaFen {
    using System;
    
    
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class UpdateAnywhereSearch : global::System.Windows.Forms.Form {
        
        private global::System.ComponentModel.IContainer components = null;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFenDBDataSet _DordaFenDBDataSet;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.BindingSource _ItemHeadTblBindingSource;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter _ItemHeadTblTableAdapter;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.BindingNavigator _ItemHeadTblBindingNavigator;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.ToolStripButton _ItemHeadTblBindingNavigatorSaveItem;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.DataGridView _ItemHeadTblDataGridView;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn54;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.Button _UpdateBtn;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.TextBox _ItemNameTextBox;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.TextBox _ItemCodeTextBox;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.TextBox _ItemBarcodeTextBox;
        
        [global::System.Diagnostics.DebuggerBrowsableAttribute(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        private global::System.Windows.Forms.TextBox _ItemDescriptionTextBox;
        
        public UpdateAnywhereSearch() {
            this.Load += this.UpdateAnywhereSearch_Load;
            this.InitializeComponent();
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void Dispose(bool disposing) {
            try {
                if ((disposing && (this.components != null))) {
                    this.components.Dispose();
                }
            }
            finally {
                base.Dispose(disposing);
            }
        }
        
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(UpdateAnywhereSearch));
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            this.ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.ItemHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.ItemHeadTblBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
            this.BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
            this.BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
            this.BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
            this.ItemHeadTblBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            this.ItemHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn54 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.UpdateBtn = new System.Windows.Forms.Button();
            var ItemNameLabel = new System.Windows.Forms.Label();
            this.ItemNameTextBox = new System.Windows.Forms.TextBox();
            var ItemCodeLabel = new System.Windows.Forms.Label();
            this.ItemCodeTextBox = new System.Windows.Forms.TextBox();
            var ItemBarcodeLabel = new System.Windows.Forms.Label();
            this.ItemBarcodeTextBox = new System.Windows.Forms.TextBox();
            var ItemDescriptionLabel = new System.Windows.Forms.Label();
            this.ItemDescriptionTextBox = new System.Windows.Forms.TextBox();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingNavigator)).BeginInit();
            this.ItemHeadTblBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblDataGridView)).BeginInit();
            this.SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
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
            this.TableAdapterManager.ItemHeadTblTableAdapter = this.ItemHeadTblTableAdapter;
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
            // ItemHeadTblBindingNavigator
            // 
            this.ItemHeadTblBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.ItemHeadTblBindingNavigator.BindingSource = this.ItemHeadTblBindingSource;
            this.ItemHeadTblBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.ItemHeadTblBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.ItemHeadTblBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            this.ItemHeadTblBindingNavigatorSaveItem});
            this.ItemHeadTblBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.ItemHeadTblBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.ItemHeadTblBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.ItemHeadTblBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.ItemHeadTblBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator";
            this.ItemHeadTblBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.ItemHeadTblBindingNavigator.Size = new System.Drawing.Size(955, 25);
            this.ItemHeadTblBindingNavigator.TabIndex = 0;
            this.ItemHeadTblBindingNavigator.Text = "BindingNavigator1";
            this.ItemHeadTblBindingNavigator.Visible = false;
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveFirstItem.Image")));
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMovePreviousItem.Image")));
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
            // BindingNavigatorCountItem
            // 
            this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            this.BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
            this.BindingNavigatorCountItem.Text = "of {0}";
            this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorSeparator1
            // 
            this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator";
            this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveNextItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveNextItem.Image")));
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveLastItem.Image")));
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator";
            this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorAddNewItem.Image")));
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // BindingNavigatorDeleteItem
            // 
            this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorDeleteItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorDeleteItem.Image")));
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // ItemHeadTblBindingNavigatorSaveItem
            // 
            this.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.ItemHeadTblBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image")));
            this.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem";
            this.ItemHeadTblBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // ItemHeadTblDataGridView
            // 
            this.ItemHeadTblDataGridView.AllowUserToAddRows = false;
            this.ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
            this.ItemHeadTblDataGridView.AutoGenerateColumns = false;
            this.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.ItemHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn4,
            this.DataGridViewTextBoxColumn5,
            this.DataGridViewTextBoxColumn24,
            this.DataGridViewTextBoxColumn54});
            this.ItemHeadTblDataGridView.DataSource = this.ItemHeadTblBindingSource;
            this.ItemHeadTblDataGridView.Location = new System.Drawing.Point(613, 193);
            this.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
            this.ItemHeadTblDataGridView.ReadOnly = true;
            this.ItemHeadTblDataGridView.Size = new System.Drawing.Size(596, 220);
            this.ItemHeadTblDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn2
            // 
            this.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName";
            this.DataGridViewTextBoxColumn2.HeaderText = "ItemName";
            this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            this.DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            this.DataGridViewTextBoxColumn4.DataPropertyName = "ItemCode";
            this.DataGridViewTextBoxColumn4.HeaderText = "ItemCode";
            this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            this.DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            this.DataGridViewTextBoxColumn5.DataPropertyName = "ItemBarcode";
            this.DataGridViewTextBoxColumn5.HeaderText = "ItemBarcode";
            this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            this.DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            this.DataGridViewTextBoxColumn24.DataPropertyName = "ItemDescription";
            this.DataGridViewTextBoxColumn24.HeaderText = "ItemDescription";
            this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            this.DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            this.DataGridViewTextBoxColumn54.DataPropertyName = "ItemAnywareSearch";
            this.DataGridViewTextBoxColumn54.HeaderText = "ItemAnywareSearch";
            this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            this.DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // UpdateBtn
            // 
            this.UpdateBtn.BackColor = System.Drawing.Color.Teal;
            this.UpdateBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.UpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.UpdateBtn.FlatAppearance.BorderSize = 0;
            this.UpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.UpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.UpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.UpdateBtn.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.UpdateBtn.ForeColor = System.Drawing.Color.White;
            this.UpdateBtn.Location = new System.Drawing.Point(26, 21);
            this.UpdateBtn.Name = "UpdateBtn";
            this.UpdateBtn.Size = new System.Drawing.Size(146, 29);
            this.UpdateBtn.TabIndex = 512;
            this.UpdateBtn.Text = "Update";
            this.UpdateBtn.UseVisualStyleBackColor = false;
            // 
            // ItemNameLabel
            // 
            ItemNameLabel.AutoSize = true;
            ItemNameLabel.Enabled = false;
            ItemNameLabel.Location = new System.Drawing.Point(763, 65);
            ItemNameLabel.Name = "ItemNameLabel";
            ItemNameLabel.Size = new System.Drawing.Size(61, 13);
            ItemNameLabel.TabIndex = 512;
            ItemNameLabel.Text = "Item Name:";
            // 
            // ItemNameTextBox
            // 
            this.ItemNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemName", true));
            this.ItemNameTextBox.Enabled = false;
            this.ItemNameTextBox.Location = new System.Drawing.Point(830, 62);
            this.ItemNameTextBox.Name = "ItemNameTextBox";
            this.ItemNameTextBox.Size = new System.Drawing.Size(100, 20);
            this.ItemNameTextBox.TabIndex = 513;
            // 
            // ItemCodeLabel
            // 
            ItemCodeLabel.AutoSize = true;
            ItemCodeLabel.Enabled = false;
            ItemCodeLabel.Location = new System.Drawing.Point(766, 91);
            ItemCodeLabel.Name = "ItemCodeLabel";
            ItemCodeLabel.Size = new System.Drawing.Size(58, 13);
            ItemCodeLabel.TabIndex = 513;
            ItemCodeLabel.Text = "Item Code:";
            // 
            // ItemCodeTextBox
            // 
            this.ItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemCode", true));
            this.ItemCodeTextBox.Enabled = false;
            this.ItemCodeTextBox.Location = new System.Drawing.Point(830, 88);
            this.ItemCodeTextBox.Name = "ItemCodeTextBox";
            this.ItemCodeTextBox.Size = new System.Drawing.Size(100, 20);
            this.ItemCodeTextBox.TabIndex = 514;
            // 
            // ItemBarcodeLabel
            // 
            ItemBarcodeLabel.AutoSize = true;
            ItemBarcodeLabel.Enabled = false;
            ItemBarcodeLabel.Location = new System.Drawing.Point(751, 117);
            ItemBarcodeLabel.Name = "ItemBarcodeLabel";
            ItemBarcodeLabel.Size = new System.Drawing.Size(73, 13);
            ItemBarcodeLabel.TabIndex = 514;
            ItemBarcodeLabel.Text = "Item Barcode:";
            // 
            // ItemBarcodeTextBox
            // 
            this.ItemBarcodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemBarcode", true));
            this.ItemBarcodeTextBox.Enabled = false;
            this.ItemBarcodeTextBox.Location = new System.Drawing.Point(830, 88+26);
            this.ItemBarcodeTextBox.Name = "ItemBarcodeTextBox";
            this.ItemBarcodeTextBox.Size = new System.Drawing.Size(100, 20);
            this.ItemBarcodeTextBox.TabIndex = 515;
            // 
            // ItemDescriptionLabel
            // 
            ItemDescriptionLabel.AutoSize = true;
            ItemDescriptionLabel.Enabled = false;
            ItemDescriptionLabel.Location = new System.Drawing.Point(738, 143);
            ItemDescriptionLabel.Name = "ItemDescriptionLabel";
            ItemDescriptionLabel.Size = new System.Drawing.Size(86, 13);
            ItemDescriptionLabel.TabIndex = 515;
            ItemDescriptionLabel.Text = "Item Description:";
            // 
            // ItemDescriptionTextBox
            // 
            this.ItemDescriptionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemDescription", true));
            this.ItemDescriptionTextBox.Enabled = false;
            this.ItemDescriptionTextBox.Location = new System.Drawing.Point(830, 114+26);
            this.ItemDescriptionTextBox.Name = "ItemDescriptionTextBox";
            this.ItemDescriptionTextBox.Size = new System.Drawing.Size(100, 20);
            this.ItemDescriptionTextBox.TabIndex = 516;
            // 
            // UpdateAnywhereSearch
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(201 , 71);
            this.Controls.Add(ItemDescriptionLabel);
            this.Controls.Add(this.ItemDescriptionTextBox);
            this.Controls.Add(ItemBarcodeLabel);
            this.Controls.Add(this.ItemBarcodeTextBox);
            this.Controls.Add(ItemCodeLabel);
            this.Controls.Add(this.ItemCodeTextBox);
            this.Controls.Add(ItemNameLabel);
            this.Controls.Add(this.ItemNameTextBox);
            this.Controls.Add(this.UpdateBtn);
            this.Controls.Add(this.ItemHeadTblDataGridView);
            this.Controls.Add(this.ItemHeadTblBindingNavigator);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "UpdateAnywhereSearch";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Update Anywhere Search";
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingNavigator)).EndInit();
            this.ItemHeadTblBindingNavigator.ResumeLayout(false);
            this.ItemHeadTblBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblDataGridView)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        
        internal virtual DordaFenDBDataSet DordaFenDBDataSet {
            get {
                return this._DordaFenDBDataSet;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._DordaFenDBDataSet = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.BindingSource ItemHeadTblBindingSource {
            get {
                return this._ItemHeadTblBindingSource;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemHeadTblBindingSource = value;
            }
        }
        
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter {
            get {
                return this._ItemHeadTblTableAdapter;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemHeadTblTableAdapter = value;
            }
        }
        
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager {
            get {
                return this._TableAdapterManager;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TableAdapterManager = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.BindingNavigator ItemHeadTblBindingNavigator {
            get {
                return this._ItemHeadTblBindingNavigator;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemHeadTblBindingNavigator = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem {
            get {
                return this._BindingNavigatorAddNewItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorAddNewItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem {
            get {
                return this._BindingNavigatorCountItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorCountItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem {
            get {
                return this._BindingNavigatorDeleteItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorDeleteItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem {
            get {
                return this._BindingNavigatorMoveFirstItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorMoveFirstItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem {
            get {
                return this._BindingNavigatorMovePreviousItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorMovePreviousItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator {
            get {
                return this._BindingNavigatorSeparator;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorSeparator = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem {
            get {
                return this._BindingNavigatorPositionItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorPositionItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1 {
            get {
                return this._BindingNavigatorSeparator1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorSeparator1 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem {
            get {
                return this._BindingNavigatorMoveNextItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorMoveNextItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem {
            get {
                return this._BindingNavigatorMoveLastItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorMoveLastItem = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2 {
            get {
                return this._BindingNavigatorSeparator2;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._BindingNavigatorSeparator2 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.ToolStripButton ItemHeadTblBindingNavigatorSaveItem {
            get {
                return this._ItemHeadTblBindingNavigatorSaveItem;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler handler = new System.EventHandler(this.ItemHeadTblBindingNavigatorSaveItem_Click);
                System.Windows.Forms.ToolStripButton value2 = ItemHeadTblBindingNavigatorSaveItem;
                if ((value2 != null)) {
                    value2.Click -= handler;
                }
                _ItemHeadTblBindingNavigatorSaveItem = value;
                value2 = ItemHeadTblBindingNavigatorSaveItem;
                if ((value2 != null)) {
                    value2.Click += handler;
                }
            }
        }
        
        internal virtual global::System.Windows.Forms.DataGridView ItemHeadTblDataGridView {
            get {
                return this._ItemHeadTblDataGridView;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemHeadTblDataGridView = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2 {
            get {
                return this._DataGridViewTextBoxColumn2;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._DataGridViewTextBoxColumn2 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4 {
            get {
                return this._DataGridViewTextBoxColumn4;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._DataGridViewTextBoxColumn4 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5 {
            get {
                return this._DataGridViewTextBoxColumn5;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._DataGridViewTextBoxColumn5 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24 {
            get {
                return this._DataGridViewTextBoxColumn24;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._DataGridViewTextBoxColumn24 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54 {
            get {
                return this._DataGridViewTextBoxColumn54;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._DataGridViewTextBoxColumn54 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Button UpdateBtn {
            get {
                return this._UpdateBtn;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler handler = new System.EventHandler(this.UpdateBtn_Click);
                System.Windows.Forms.Button value2 = UpdateBtn;
                if ((value2 != null)) {
                    value2.Click -= handler;
                }
                _UpdateBtn = value;
                value2 = UpdateBtn;
                if ((value2 != null)) {
                    value2.Click += handler;
                }
            }
        }
        
        internal virtual global::System.Windows.Forms.TextBox ItemNameTextBox {
            get {
                return this._ItemNameTextBox;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemNameTextBox = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.TextBox ItemCodeTextBox {
            get {
                return this._ItemCodeTextBox;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemCodeTextBox = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.TextBox ItemBarcodeTextBox {
            get {
                return this._ItemBarcodeTextBox;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemBarcodeTextBox = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.TextBox ItemDescriptionTextBox {
            get {
                return this._ItemDescriptionTextBox;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ItemDescriptionTextBox = value;
            }
        }
    }
}
