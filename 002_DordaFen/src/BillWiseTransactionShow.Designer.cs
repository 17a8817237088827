namespace DordaFen
{
    public partial class BillWiseTransactionShow : System.Windows.Forms.Form
    {
        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(BillWiseTransactionShow));
            DordaFenDBDataSet = new DordaFenDBDataSet();
            CLTraSingleRptBindingSource = new System.Windows.Forms.BindingSource(this.components);
            CLTraSingleRptTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.CLTraSingleRptTableAdapter();
            TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            CLTraSingleRptBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
            CLTraSingleRptBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            CheckBox1 = new System.Windows.Forms.CheckBox();
            CheckBox2 = new System.Windows.Forms.CheckBox();
            CheckBox3 = new System.Windows.Forms.CheckBox();
            CheckBox4 = new System.Windows.Forms.CheckBox();
            CheckBox5 = new System.Windows.Forms.CheckBox();
            CheckBox6 = new System.Windows.Forms.CheckBox();
            CheckBox7 = new System.Windows.Forms.CheckBox();
            CheckBox8 = new System.Windows.Forms.CheckBox();
            CheckBox9 = new System.Windows.Forms.CheckBox();
            CheckBox10 = new System.Windows.Forms.CheckBox();
            CLTraSingleRptDataGridView = new System.Windows.Forms.DataGridView();
            Button1 = new System.Windows.Forms.Button();
            CheckBox11 = new System.Windows.Forms.CheckBox();
            CheckBox12 = new System.Windows.Forms.CheckBox();
            CheckBox13 = new System.Windows.Forms.CheckBox();
            CheckBox14 = new System.Windows.Forms.CheckBox();
            CheckBox15 = new System.Windows.Forms.CheckBox();
            CheckBox16 = new System.Windows.Forms.CheckBox();
            CheckBox17 = new System.Windows.Forms.CheckBox();
            CheckBox18 = new System.Windows.Forms.CheckBox();
            CheckBox19 = new System.Windows.Forms.CheckBox();
            CheckBox20 = new System.Windows.Forms.CheckBox();
            CheckBox21 = new System.Windows.Forms.CheckBox();
            CheckBox22 = new System.Windows.Forms.CheckBox();
            CheckBox23 = new System.Windows.Forms.CheckBox();
            CheckBox24 = new System.Windows.Forms.CheckBox();
            CheckBox25 = new System.Windows.Forms.CheckBox();
            CheckBox26 = new System.Windows.Forms.CheckBox();
            CheckBox27 = new System.Windows.Forms.CheckBox();
            CheckBox28 = new System.Windows.Forms.CheckBox();
            CheckBox29 = new System.Windows.Forms.CheckBox();
            CheckBox30 = new System.Windows.Forms.CheckBox();
            CheckBox31 = new System.Windows.Forms.CheckBox();
            CheckBox32 = new System.Windows.Forms.CheckBox();
            CheckBox33 = new System.Windows.Forms.CheckBox();
            CheckBox34 = new System.Windows.Forms.CheckBox();
            CheckBox35 = new System.Windows.Forms.CheckBox();
            CheckBox36 = new System.Windows.Forms.CheckBox();
            CheckBox37 = new System.Windows.Forms.CheckBox();
            CheckBox38 = new System.Windows.Forms.CheckBox();
            CheckBox39 = new System.Windows.Forms.CheckBox();
            CheckBox40 = new System.Windows.Forms.CheckBox();
            CheckBox41 = new System.Windows.Forms.CheckBox();
            Panel1 = new System.Windows.Forms.Panel();
            Label1 = new System.Windows.Forms.Label();
            Button35 = new System.Windows.Forms.Button();
            Panel2 = new System.Windows.Forms.Panel();
            FreeAmtTotal = new System.Windows.Forms.CheckBox();
            FreeQtyTotal = new System.Windows.Forms.CheckBox();
            Label2 = new System.Windows.Forms.Label();
            CheckBox42 = new System.Windows.Forms.CheckBox();
            DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn35 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            iSProfitPer = new System.Windows.Forms.DataGridViewTextBoxColumn();
            iSFreeQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
            iSFreeAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptBindingNavigator).BeginInit();
            CLTraSingleRptBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptDataGridView).BeginInit();
            Panel1.SuspendLayout();
            Panel2.SuspendLayout();
            SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // CLTraSingleRptBindingSource
            // 
            CLTraSingleRptBindingSource.DataMember = "CLTraSingleRpt";
            CLTraSingleRptBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // CLTraSingleRptTableAdapter
            // 
            CLTraSingleRptTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.BatchHeadTableAdapter = null;
            TableAdapterManager.BranchHeadTblTableAdapter = null;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.CLTraItmRptTableAdapter = null;
            TableAdapterManager.CLTraSingleRptTableAdapter = CLTraSingleRptTableAdapter;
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
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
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
            TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // CLTraSingleRptBindingNavigator
            // 
            CLTraSingleRptBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            CLTraSingleRptBindingNavigator.BindingSource = CLTraSingleRptBindingSource;
            CLTraSingleRptBindingNavigator.CountItem = BindingNavigatorCountItem;
            CLTraSingleRptBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            CLTraSingleRptBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, CLTraSingleRptBindingNavigatorSaveItem });
            CLTraSingleRptBindingNavigator.Location = new System.Drawing.Point(0, 0);
            CLTraSingleRptBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            CLTraSingleRptBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            CLTraSingleRptBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            CLTraSingleRptBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            CLTraSingleRptBindingNavigator.Name = "CLTraSingleRptBindingNavigator";
            CLTraSingleRptBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            CLTraSingleRptBindingNavigator.Size = new System.Drawing.Size(1075, 25);
            CLTraSingleRptBindingNavigator.TabIndex = 0;
            CLTraSingleRptBindingNavigator.Text = "BindingNavigator1";
            CLTraSingleRptBindingNavigator.Visible = false;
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
            BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9.0f);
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
            // CLTraSingleRptBindingNavigatorSaveItem
            // 
            CLTraSingleRptBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            CLTraSingleRptBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("CLTraSingleRptBindingNavigatorSaveItem.Image");
            CLTraSingleRptBindingNavigatorSaveItem.Name = "CLTraSingleRptBindingNavigatorSaveItem";
            CLTraSingleRptBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            CLTraSingleRptBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.Location = new System.Drawing.Point(13, 12);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new System.Drawing.Size(49, 17);
            CheckBox1.TabIndex = 2;
            CheckBox1.Text = "Date";
            CheckBox1.UseVisualStyleBackColor = true;
            // 
            // CheckBox2
            // 
            CheckBox2.AutoSize = true;
            CheckBox2.Location = new System.Drawing.Point(13, 35);
            CheckBox2.Name = "CheckBox2";
            CheckBox2.Size = new System.Drawing.Size(66, 17);
            CheckBox2.TabIndex = 3;
            CheckBox2.Text = "Voucher";
            CheckBox2.UseVisualStyleBackColor = true;
            // 
            // CheckBox3
            // 
            CheckBox3.AutoSize = true;
            CheckBox3.Location = new System.Drawing.Point(13, 58);
            CheckBox3.Name = "CheckBox3";
            CheckBox3.Size = new System.Drawing.Size(93, 17);
            CheckBox3.TabIndex = 4;
            CheckBox3.Text = "Voucher Type";
            CheckBox3.UseVisualStyleBackColor = true;
            // 
            // CheckBox4
            // 
            CheckBox4.AutoSize = true;
            CheckBox4.Location = new System.Drawing.Point(13, 81);
            CheckBox4.Name = "CheckBox4";
            CheckBox4.Size = new System.Drawing.Size(60, 17);
            CheckBox4.TabIndex = 5;
            CheckBox4.Text = "Branch";
            CheckBox4.UseVisualStyleBackColor = true;
            // 
            // CheckBox5
            // 
            CheckBox5.AutoSize = true;
            CheckBox5.Location = new System.Drawing.Point(13, 104);
            CheckBox5.Name = "CheckBox5";
            CheckBox5.Size = new System.Drawing.Size(85, 17);
            CheckBox5.TabIndex = 6;
            CheckBox5.Text = "Dest Branch";
            CheckBox5.UseVisualStyleBackColor = true;
            // 
            // CheckBox6
            // 
            CheckBox6.AutoSize = true;
            CheckBox6.Location = new System.Drawing.Point(13, 127);
            CheckBox6.Name = "CheckBox6";
            CheckBox6.Size = new System.Drawing.Size(83, 17);
            CheckBox6.TabIndex = 7;
            CheckBox6.Text = "Voucher No";
            CheckBox6.UseVisualStyleBackColor = true;
            // 
            // CheckBox7
            // 
            CheckBox7.AutoSize = true;
            CheckBox7.Location = new System.Drawing.Point(13, 150);
            CheckBox7.Name = "CheckBox7";
            CheckBox7.Size = new System.Drawing.Size(50, 17);
            CheckBox7.TabIndex = 8;
            CheckBox7.Text = "Party";
            CheckBox7.UseVisualStyleBackColor = true;
            // 
            // CheckBox8
            // 
            CheckBox8.AutoSize = true;
            CheckBox8.Location = new System.Drawing.Point(13, 173);
            CheckBox8.Name = "CheckBox8";
            CheckBox8.Size = new System.Drawing.Size(87, 17);
            CheckBox8.TabIndex = 9;
            CheckBox8.Text = "TAX Number";
            CheckBox8.UseVisualStyleBackColor = true;
            // 
            // CheckBox9
            // 
            CheckBox9.AutoSize = true;
            CheckBox9.Location = new System.Drawing.Point(13, 196);
            CheckBox9.Name = "CheckBox9";
            CheckBox9.Size = new System.Drawing.Size(76, 17);
            CheckBox9.TabIndex = 10;
            CheckBox9.Text = "Reference";
            CheckBox9.UseVisualStyleBackColor = true;
            // 
            // CheckBox10
            // 
            CheckBox10.AutoSize = true;
            CheckBox10.Location = new System.Drawing.Point(13, 219);
            CheckBox10.Name = "CheckBox10";
            CheckBox10.Size = new System.Drawing.Size(69, 17);
            CheckBox10.TabIndex = 11;
            CheckBox10.Text = "Price List";
            CheckBox10.UseVisualStyleBackColor = true;
            // 
            // CLTraSingleRptDataGridView
            // 
            CLTraSingleRptDataGridView.AllowUserToAddRows = false;
            CLTraSingleRptDataGridView.AllowUserToDeleteRows = false;
            CLTraSingleRptDataGridView.AutoGenerateColumns = false;
            CLTraSingleRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CLTraSingleRptDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, iSProfitPer, iSFreeQty, iSFreeAmt });
            CLTraSingleRptDataGridView.DataSource = CLTraSingleRptBindingSource;
            CLTraSingleRptDataGridView.Location = new System.Drawing.Point(301, 341);
            CLTraSingleRptDataGridView.Name = "CLTraSingleRptDataGridView";
            CLTraSingleRptDataGridView.ReadOnly = true;
            CLTraSingleRptDataGridView.Size = new System.Drawing.Size(347, 84);
            CLTraSingleRptDataGridView.TabIndex = 11;
            // 
            // Button1
            // 
            Button1.Location = new System.Drawing.Point(457, 247);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(229, 47);
            Button1.TabIndex = 12;
            Button1.Text = "Button1";
            Button1.UseVisualStyleBackColor = true;
            // 
            // CheckBox11
            // 
            CheckBox11.AutoSize = true;
            CheckBox11.Location = new System.Drawing.Point(13, 242);
            CheckBox11.Name = "CheckBox11";
            CheckBox11.Size = new System.Drawing.Size(72, 17);
            CheckBox11.TabIndex = 13;
            CheckBox11.Text = "Employee";
            CheckBox11.UseVisualStyleBackColor = true;
            // 
            // CheckBox12
            // 
            CheckBox12.AutoSize = true;
            CheckBox12.Location = new System.Drawing.Point(13, 265);
            CheckBox12.Name = "CheckBox12";
            CheckBox12.Size = new System.Drawing.Size(48, 17);
            CheckBox12.TabIndex = 14;
            CheckBox12.Text = "User";
            CheckBox12.UseVisualStyleBackColor = true;
            // 
            // CheckBox13
            // 
            CheckBox13.AutoSize = true;
            CheckBox13.Location = new System.Drawing.Point(13, 288);
            CheckBox13.Name = "CheckBox13";
            CheckBox13.Size = new System.Drawing.Size(42, 17);
            CheckBox13.TabIndex = 15;
            CheckBox13.Text = "Qty";
            CheckBox13.UseVisualStyleBackColor = true;
            // 
            // CheckBox14
            // 
            CheckBox14.AutoSize = true;
            CheckBox14.Location = new System.Drawing.Point(13, 311);
            CheckBox14.Name = "CheckBox14";
            CheckBox14.Size = new System.Drawing.Size(82, 17);
            CheckBox14.TabIndex = 16;
            CheckBox14.Text = "Grand Total";
            CheckBox14.UseVisualStyleBackColor = true;
            // 
            // CheckBox15
            // 
            CheckBox15.AutoSize = true;
            CheckBox15.Location = new System.Drawing.Point(13, 334);
            CheckBox15.Name = "CheckBox15";
            CheckBox15.Size = new System.Drawing.Size(68, 17);
            CheckBox15.TabIndex = 17;
            CheckBox15.Text = "Discount";
            CheckBox15.UseVisualStyleBackColor = true;
            // 
            // CheckBox16
            // 
            CheckBox16.AutoSize = true;
            CheckBox16.Location = new System.Drawing.Point(13, 357);
            CheckBox16.Name = "CheckBox16";
            CheckBox16.Size = new System.Drawing.Size(85, 17);
            CheckBox16.TabIndex = 18;
            CheckBox16.Text = "Taxable Amt";
            CheckBox16.UseVisualStyleBackColor = true;
            // 
            // CheckBox17
            // 
            CheckBox17.AutoSize = true;
            CheckBox17.Location = new System.Drawing.Point(13, 380);
            CheckBox17.Name = "CheckBox17";
            CheckBox17.Size = new System.Drawing.Size(108, 17);
            CheckBox17.TabIndex = 19;
            CheckBox17.Text = "Non Taxable Amt";
            CheckBox17.UseVisualStyleBackColor = true;
            // 
            // CheckBox18
            // 
            CheckBox18.AutoSize = true;
            CheckBox18.Location = new System.Drawing.Point(13, 403);
            CheckBox18.Name = "CheckBox18";
            CheckBox18.Size = new System.Drawing.Size(47, 17);
            CheckBox18.TabIndex = 20;
            CheckBox18.Text = "TAX";
            CheckBox18.UseVisualStyleBackColor = true;
            // 
            // CheckBox19
            // 
            CheckBox19.AutoSize = true;
            CheckBox19.Location = new System.Drawing.Point(13, 426);
            CheckBox19.Name = "CheckBox19";
            CheckBox19.Size = new System.Drawing.Size(64, 17);
            CheckBox19.TabIndex = 21;
            CheckBox19.Text = "Net Amt";
            CheckBox19.UseVisualStyleBackColor = true;
            // 
            // CheckBox20
            // 
            CheckBox20.AutoSize = true;
            CheckBox20.Location = new System.Drawing.Point(13, 449);
            CheckBox20.Name = "CheckBox20";
            CheckBox20.Size = new System.Drawing.Size(50, 17);
            CheckBox20.TabIndex = 22;
            CheckBox20.Text = "MOP";
            CheckBox20.UseVisualStyleBackColor = true;
            // 
            // CheckBox21
            // 
            CheckBox21.AutoSize = true;
            CheckBox21.Location = new System.Drawing.Point(13, 472);
            CheckBox21.Name = "CheckBox21";
            CheckBox21.Size = new System.Drawing.Size(120, 17);
            CheckBox21.TabIndex = 23;
            CheckBox21.Text = "MOP Cash Account";
            CheckBox21.UseVisualStyleBackColor = true;
            // 
            // CheckBox22
            // 
            CheckBox22.AutoSize = true;
            CheckBox22.Location = new System.Drawing.Point(13, 495);
            CheckBox22.Name = "CheckBox22";
            CheckBox22.Size = new System.Drawing.Size(116, 17);
            CheckBox22.TabIndex = 24;
            CheckBox22.Text = "MOP Cash Amount";
            CheckBox22.UseVisualStyleBackColor = true;
            // 
            // CheckBox23
            // 
            CheckBox23.AutoSize = true;
            CheckBox23.Location = new System.Drawing.Point(13, 518);
            CheckBox23.Name = "CheckBox23";
            CheckBox23.Size = new System.Drawing.Size(121, 17);
            CheckBox23.TabIndex = 25;
            CheckBox23.Text = "MOP Bank Account";
            CheckBox23.UseVisualStyleBackColor = true;
            // 
            // CheckBox24
            // 
            CheckBox24.AutoSize = true;
            CheckBox24.Location = new System.Drawing.Point(13, 541);
            CheckBox24.Name = "CheckBox24";
            CheckBox24.Size = new System.Drawing.Size(117, 17);
            CheckBox24.TabIndex = 26;
            CheckBox24.Text = "MOP Bank Amount";
            CheckBox24.UseVisualStyleBackColor = true;
            // 
            // CheckBox25
            // 
            CheckBox25.AutoSize = true;
            CheckBox25.Location = new System.Drawing.Point(13, 564);
            CheckBox25.Name = "CheckBox25";
            CheckBox25.Size = new System.Drawing.Size(123, 17);
            CheckBox25.TabIndex = 27;
            CheckBox25.Text = "MOP Credit Account";
            CheckBox25.UseVisualStyleBackColor = true;
            // 
            // CheckBox26
            // 
            CheckBox26.AutoSize = true;
            CheckBox26.Location = new System.Drawing.Point(13, 587);
            CheckBox26.Name = "CheckBox26";
            CheckBox26.Size = new System.Drawing.Size(119, 17);
            CheckBox26.TabIndex = 28;
            CheckBox26.Text = "MOP Credit Amount";
            CheckBox26.UseVisualStyleBackColor = true;
            // 
            // CheckBox27
            // 
            CheckBox27.AutoSize = true;
            CheckBox27.Location = new System.Drawing.Point(13, 610);
            CheckBox27.Name = "CheckBox27";
            CheckBox27.Size = new System.Drawing.Size(90, 17);
            CheckBox27.TabIndex = 29;
            CheckBox27.Text = "Exta Account";
            CheckBox27.UseVisualStyleBackColor = true;
            // 
            // CheckBox28
            // 
            CheckBox28.AutoSize = true;
            CheckBox28.Location = new System.Drawing.Point(13, 633);
            CheckBox28.Name = "CheckBox28";
            CheckBox28.Size = new System.Drawing.Size(128, 17);
            CheckBox28.TabIndex = 30;
            CheckBox28.Text = "Extra Account Details";
            CheckBox28.UseVisualStyleBackColor = true;
            // 
            // CheckBox29
            // 
            CheckBox29.AutoSize = true;
            CheckBox29.Location = new System.Drawing.Point(13, 656);
            CheckBox29.Name = "CheckBox29";
            CheckBox29.Size = new System.Drawing.Size(132, 17);
            CheckBox29.TabIndex = 31;
            CheckBox29.Text = "Extra Account Amount";
            CheckBox29.UseVisualStyleBackColor = true;
            // 
            // CheckBox30
            // 
            CheckBox30.AutoSize = true;
            CheckBox30.Location = new System.Drawing.Point(13, 679);
            CheckBox30.Name = "CheckBox30";
            CheckBox30.Size = new System.Drawing.Size(146, 17);
            CheckBox30.TabIndex = 32;
            CheckBox30.Text = "Net Total - Extra Account";
            CheckBox30.UseVisualStyleBackColor = true;
            // 
            // CheckBox31
            // 
            CheckBox31.AutoSize = true;
            CheckBox31.Location = new System.Drawing.Point(13, 702);
            CheckBox31.Name = "CheckBox31";
            CheckBox31.Size = new System.Drawing.Size(69, 17);
            CheckBox31.TabIndex = 33;
            CheckBox31.Text = "Narration";
            CheckBox31.UseVisualStyleBackColor = true;
            // 
            // CheckBox32
            // 
            CheckBox32.AutoSize = true;
            CheckBox32.Location = new System.Drawing.Point(13, 725);
            CheckBox32.Name = "CheckBox32";
            CheckBox32.Size = new System.Drawing.Size(102, 17);
            CheckBox32.TabIndex = 34;
            CheckBox32.Text = "Importing Status";
            CheckBox32.UseVisualStyleBackColor = true;
            // 
            // CheckBox33
            // 
            CheckBox33.AutoSize = true;
            CheckBox33.Location = new System.Drawing.Point(13, 748);
            CheckBox33.Name = "CheckBox33";
            CheckBox33.Size = new System.Drawing.Size(55, 17);
            CheckBox33.TabIndex = 35;
            CheckBox33.Text = "SGST";
            CheckBox33.UseVisualStyleBackColor = true;
            // 
            // CheckBox34
            // 
            CheckBox34.AutoSize = true;
            CheckBox34.Location = new System.Drawing.Point(13, 771);
            CheckBox34.Name = "CheckBox34";
            CheckBox34.Size = new System.Drawing.Size(55, 17);
            CheckBox34.TabIndex = 36;
            CheckBox34.Text = "CGST";
            CheckBox34.UseVisualStyleBackColor = true;
            // 
            // CheckBox35
            // 
            CheckBox35.AutoSize = true;
            CheckBox35.Location = new System.Drawing.Point(13, 794);
            CheckBox35.Name = "CheckBox35";
            CheckBox35.Size = new System.Drawing.Size(51, 17);
            CheckBox35.TabIndex = 37;
            CheckBox35.Text = "IGST";
            CheckBox35.UseVisualStyleBackColor = true;
            // 
            // CheckBox36
            // 
            CheckBox36.AutoSize = true;
            CheckBox36.Location = new System.Drawing.Point(13, 817);
            CheckBox36.Name = "CheckBox36";
            CheckBox36.Size = new System.Drawing.Size(54, 17);
            CheckBox36.TabIndex = 38;
            CheckBox36.Text = "CESS";
            CheckBox36.UseVisualStyleBackColor = true;
            // 
            // CheckBox37
            // 
            CheckBox37.AutoSize = true;
            CheckBox37.Location = new System.Drawing.Point(13, 840);
            CheckBox37.Name = "CheckBox37";
            CheckBox37.Size = new System.Drawing.Size(78, 17);
            CheckBox37.TabIndex = 39;
            CheckBox37.Text = "Party State";
            CheckBox37.UseVisualStyleBackColor = true;
            // 
            // CheckBox38
            // 
            CheckBox38.AutoSize = true;
            CheckBox38.Location = new System.Drawing.Point(13, 863);
            CheckBox38.Name = "CheckBox38";
            CheckBox38.Size = new System.Drawing.Size(79, 17);
            CheckBox38.TabIndex = 40;
            CheckBox38.Text = "State Code";
            CheckBox38.UseVisualStyleBackColor = true;
            // 
            // CheckBox39
            // 
            CheckBox39.AutoSize = true;
            CheckBox39.Location = new System.Drawing.Point(13, 886);
            CheckBox39.Name = "CheckBox39";
            CheckBox39.Size = new System.Drawing.Size(114, 17);
            CheckBox39.TabIndex = 41;
            CheckBox39.Text = "Transactions Type";
            CheckBox39.UseVisualStyleBackColor = true;
            // 
            // CheckBox40
            // 
            CheckBox40.AutoSize = true;
            CheckBox40.Location = new System.Drawing.Point(13, 909);
            CheckBox40.Name = "CheckBox40";
            CheckBox40.Size = new System.Drawing.Size(95, 17);
            CheckBox40.TabIndex = 42;
            CheckBox40.Text = "Business Type";
            CheckBox40.UseVisualStyleBackColor = true;
            // 
            // CheckBox41
            // 
            CheckBox41.AutoSize = true;
            CheckBox41.Location = new System.Drawing.Point(13, 932);
            CheckBox41.Name = "CheckBox41";
            CheckBox41.Size = new System.Drawing.Size(50, 17);
            CheckBox41.TabIndex = 43;
            CheckBox41.Text = "Profit";
            CheckBox41.UseVisualStyleBackColor = true;
            // 
            // Panel1
            // 
            Panel1.BackColor = System.Drawing.Color.Teal;
            Panel1.Controls.Add(Label1);
            Panel1.Controls.Add(Button35);
            Panel1.Dock = System.Windows.Forms.DockStyle.Top;
            Panel1.Location = new System.Drawing.Point(0, 0);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(250, 36);
            Panel1.TabIndex = 44;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)0));
            Label1.ForeColor = System.Drawing.Color.White;
            Label1.Location = new System.Drawing.Point(4, 8);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(125, 20);
            Label1.TabIndex = 440;
            Label1.Text = "Enable Columns";
            // 
            // Button35
            // 
            Button35.BackColor = System.Drawing.Color.Crimson;
            Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button35.Dock = System.Windows.Forms.DockStyle.Right;
            Button35.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button35.FlatAppearance.BorderSize = 0;
            Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button35.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)0));
            Button35.ForeColor = System.Drawing.Color.White;
            Button35.Location = new System.Drawing.Point(210, 0);
            Button35.Name = "Button35";
            Button35.Size = new System.Drawing.Size(40, 36);
            Button35.TabIndex = 439;
            Button35.Text = "X";
            Button35.UseVisualStyleBackColor = false;
            // 
            // Panel2
            // 
            Panel2.AutoScroll = true;
            Panel2.Controls.Add(FreeAmtTotal);
            Panel2.Controls.Add(FreeQtyTotal);
            Panel2.Controls.Add(Label2);
            Panel2.Controls.Add(CheckBox42);
            Panel2.Controls.Add(CheckBox1);
            Panel2.Controls.Add(CheckBox2);
            Panel2.Controls.Add(CheckBox41);
            Panel2.Controls.Add(CheckBox3);
            Panel2.Controls.Add(CheckBox40);
            Panel2.Controls.Add(CheckBox4);
            Panel2.Controls.Add(CheckBox39);
            Panel2.Controls.Add(CheckBox5);
            Panel2.Controls.Add(CheckBox38);
            Panel2.Controls.Add(CheckBox6);
            Panel2.Controls.Add(CheckBox37);
            Panel2.Controls.Add(CheckBox7);
            Panel2.Controls.Add(CheckBox36);
            Panel2.Controls.Add(CheckBox8);
            Panel2.Controls.Add(CheckBox35);
            Panel2.Controls.Add(CheckBox9);
            Panel2.Controls.Add(CheckBox34);
            Panel2.Controls.Add(CheckBox10);
            Panel2.Controls.Add(CheckBox33);
            Panel2.Controls.Add(CheckBox11);
            Panel2.Controls.Add(CheckBox32);
            Panel2.Controls.Add(CheckBox12);
            Panel2.Controls.Add(CheckBox31);
            Panel2.Controls.Add(CheckBox13);
            Panel2.Controls.Add(CheckBox30);
            Panel2.Controls.Add(CheckBox14);
            Panel2.Controls.Add(CheckBox29);
            Panel2.Controls.Add(CheckBox15);
            Panel2.Controls.Add(CheckBox28);
            Panel2.Controls.Add(CheckBox16);
            Panel2.Controls.Add(CheckBox27);
            Panel2.Controls.Add(CheckBox17);
            Panel2.Controls.Add(CheckBox26);
            Panel2.Controls.Add(CheckBox18);
            Panel2.Controls.Add(CheckBox25);
            Panel2.Controls.Add(CheckBox19);
            Panel2.Controls.Add(CheckBox24);
            Panel2.Controls.Add(CheckBox20);
            Panel2.Controls.Add(CheckBox23);
            Panel2.Controls.Add(CheckBox21);
            Panel2.Controls.Add(CheckBox22);
            Panel2.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel2.Location = new System.Drawing.Point(0, 36);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(250, 649);
            Panel2.TabIndex = 45;
            // 
            // FreeAmtTotal
            // 
            FreeAmtTotal.AutoSize = true;
            FreeAmtTotal.Location = new System.Drawing.Point(13, 1001);
            FreeAmtTotal.Name = "FreeAmtTotal";
            FreeAmtTotal.Size = new System.Drawing.Size(95, 17);
            FreeAmtTotal.TabIndex = 48;
            FreeAmtTotal.Text = "Free Amt Total";
            FreeAmtTotal.UseVisualStyleBackColor = true;
            // 
            // FreeQtyTotal
            // 
            FreeQtyTotal.AutoSize = true;
            FreeQtyTotal.Location = new System.Drawing.Point(13, 978);
            FreeQtyTotal.Name = "FreeQtyTotal";
            FreeQtyTotal.Size = new System.Drawing.Size(93, 17);
            FreeQtyTotal.TabIndex = 47;
            FreeQtyTotal.Text = "Free Qty Total";
            FreeQtyTotal.UseVisualStyleBackColor = true;
            // 
            // Label2
            // 
            Label2.Location = new System.Drawing.Point(13, 1023);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(83, 23);
            Label2.TabIndex = 46;
            Label2.Text = "___";
            Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // CheckBox42
            // 
            CheckBox42.AutoSize = true;
            CheckBox42.Location = new System.Drawing.Point(13, 955);
            CheckBox42.Name = "CheckBox42";
            CheckBox42.Size = new System.Drawing.Size(61, 17);
            CheckBox42.TabIndex = 44;
            CheckBox42.Text = "Profit %";
            CheckBox42.UseVisualStyleBackColor = true;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "CLSRID";
            DataGridViewTextBoxColumn1.HeaderText = "CLSRID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "SDate";
            DataGridViewTextBoxColumn2.HeaderText = "SDate";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "SVoucher";
            DataGridViewTextBoxColumn3.HeaderText = "SVoucher";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "SVoucherType";
            DataGridViewTextBoxColumn4.HeaderText = "SVoucherType";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "SBranch";
            DataGridViewTextBoxColumn5.HeaderText = "SBranch";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "SDestBranch";
            DataGridViewTextBoxColumn6.HeaderText = "SDestBranch";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "SInvNo";
            DataGridViewTextBoxColumn7.HeaderText = "SInvNo";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "SParty";
            DataGridViewTextBoxColumn8.HeaderText = "SParty";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "STaxNo";
            DataGridViewTextBoxColumn9.HeaderText = "STaxNo";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "SReference";
            DataGridViewTextBoxColumn10.HeaderText = "SReference";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "SPriceList";
            DataGridViewTextBoxColumn11.HeaderText = "SPriceList";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "SEmployee";
            DataGridViewTextBoxColumn12.HeaderText = "SEmployee";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "SUser";
            DataGridViewTextBoxColumn13.HeaderText = "SUser";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "STotalQty";
            DataGridViewTextBoxColumn14.HeaderText = "STotalQty";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "SGrandTotal";
            DataGridViewTextBoxColumn15.HeaderText = "SGrandTotal";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "SDiscount";
            DataGridViewTextBoxColumn16.HeaderText = "SDiscount";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "STaxableAmt";
            DataGridViewTextBoxColumn17.HeaderText = "STaxableAmt";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "SNonTaxableAmt";
            DataGridViewTextBoxColumn18.HeaderText = "SNonTaxableAmt";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "STax";
            DataGridViewTextBoxColumn19.HeaderText = "STax";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "SNetAmount";
            DataGridViewTextBoxColumn20.HeaderText = "SNetAmount";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "SMOP";
            DataGridViewTextBoxColumn21.HeaderText = "SMOP";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "SMOPCashAC";
            DataGridViewTextBoxColumn22.HeaderText = "SMOPCashAC";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "SMOPCashAmt";
            DataGridViewTextBoxColumn23.HeaderText = "SMOPCashAmt";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "SMOPBankAC";
            DataGridViewTextBoxColumn24.HeaderText = "SMOPBankAC";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "SMOPBankAmt";
            DataGridViewTextBoxColumn25.HeaderText = "SMOPBankAmt";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "SMOPCreditAC";
            DataGridViewTextBoxColumn26.HeaderText = "SMOPCreditAC";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "SMOPCreditAmt";
            DataGridViewTextBoxColumn27.HeaderText = "SMOPCreditAmt";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "SExtraAccount";
            DataGridViewTextBoxColumn28.HeaderText = "SExtraAccount";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "SExtraACDetails";
            DataGridViewTextBoxColumn29.HeaderText = "SExtraACDetails";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "SExtraAccAmt";
            DataGridViewTextBoxColumn30.HeaderText = "SExtraAccAmt";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "SNetMinExtraAcc";
            DataGridViewTextBoxColumn31.HeaderText = "SNetMinExtraAcc";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "SNarration";
            DataGridViewTextBoxColumn32.HeaderText = "SNarration";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "SImportingStatus";
            DataGridViewTextBoxColumn33.HeaderText = "SImportingStatus";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "SSGST";
            DataGridViewTextBoxColumn34.HeaderText = "SSGST";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "SCGST";
            DataGridViewTextBoxColumn35.HeaderText = "SCGST";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "SIGST";
            DataGridViewTextBoxColumn36.HeaderText = "SIGST";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "SCess";
            DataGridViewTextBoxColumn37.HeaderText = "SCess";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "SPartyState";
            DataGridViewTextBoxColumn38.HeaderText = "SPartyState";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "SStateCode";
            DataGridViewTextBoxColumn39.HeaderText = "SStateCode";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "STransactionType";
            DataGridViewTextBoxColumn40.HeaderText = "STransactionType";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "SBusinessType";
            DataGridViewTextBoxColumn41.HeaderText = "SBusinessType";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "SPrifit";
            DataGridViewTextBoxColumn42.HeaderText = "SPrifit";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // iSProfitPer
            // 
            iSProfitPer.DataPropertyName = "iSProfitPer";
            iSProfitPer.HeaderText = "iSProfitPer";
            iSProfitPer.Name = "iSProfitPer";
            iSProfitPer.ReadOnly = true;
            // 
            // iSFreeQty
            // 
            iSFreeQty.DataPropertyName = "iSFreeQty";
            iSFreeQty.HeaderText = "iSFreeQty";
            iSFreeQty.Name = "iSFreeQty";
            iSFreeQty.ReadOnly = true;
            // 
            // iSFreeAmt
            // 
            iSFreeAmt.DataPropertyName = "iSFreeAmt";
            iSFreeAmt.HeaderText = "iSFreeAmt";
            iSFreeAmt.Name = "iSFreeAmt";
            iSFreeAmt.ReadOnly = true;
            // 
            // BillWiseTransactionShow
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.SystemColors.ActiveCaption;
            ClientSize = new System.Drawing.Size(250, 685);
            Controls.Add(Panel2);
            Controls.Add(Panel1);
            Controls.Add(Button1);
            Controls.Add(CLTraSingleRptDataGridView);
            Controls.Add(CLTraSingleRptBindingNavigator);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "BillWiseTransactionShow";
            StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            Text = "BillWiseTransactionShow";
            TopMost = true;
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptBindingNavigator).EndInit();
            CLTraSingleRptBindingNavigator.ResumeLayout(false);
            CLTraSingleRptBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptDataGridView).EndInit();
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            ResumeLayout(false);
            PerformLayout();

        }
    }
}
