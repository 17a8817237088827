using Microsoft.VisualBasic.CompilerServices;
using System.Drawing;
using System.Windows.Forms;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class GSTanalysisFrm : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(GSTanalysisFrm));
            var TaxSummaryTBLDataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var TSQtyDataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn11DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn12DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn13DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var TSTaxRateDataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn16DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn17DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn18DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn19DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn20DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn21DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn22DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn23DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            var DataGridViewTextBoxColumn26DataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            DordaFenDBDataSet = new DordaFenDBDataSet();
            TaxSummaryTBLBindingSource = new BindingSource(components);
            TaxSummaryTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TaxSummaryTBLTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            BranchHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            VoucherSettingTBLTableAdapter = new DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            TaxSummaryTBLBindingNavigator = new BindingNavigator(components);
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
            TaxSummaryTBLBindingNavigatorSaveItem = new ToolStripButton();
            TaxSummaryTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn29 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
            TSQty = new DataGridViewTextBoxColumn();
            TSUnit = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
            TSTaxRate = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
            TSBranch = new DataGridViewTextBoxColumn();
            Panel16 = new Panel();
            Button1 = new Button();
            Button34 = new Button();
            Button32 = new Button();
            Button77 = new Button();
            SalesRtnCombo = new ComboBox();
            VoucherSettingTBLBindingSource1 = new BindingSource(components);
            PurchaseCombo = new ComboBox();
            VoucherSettingTBLBindingSource2 = new BindingSource(components);
            PurchaseRtnCmb = new ComboBox();
            VoucherSettingTBLBindingSource3 = new BindingSource(components);
            SalesCmbo = new ComboBox();
            VoucherSettingTBLBindingSource = new BindingSource(components);
            DateTimePicker1 = new DateTimePicker();
            BranchCmb = new ComboBox();
            BranchHeadTblBindingSource = new BindingSource(components);
            DateTimePicker2 = new DateTimePicker();
            Button19 = new Button();
            Button26 = new Button();
            Button30 = new Button();
            ViewReport = new Button();
            CheckBox6 = new CheckBox();
            sgstgenbtn = new Button();
            sgstsales = new Button();
            Button23 = new Button();
            MoveLbl = new Label();
            Panel1 = new Panel();
            logopnl = new PictureBox();
            ExcelImportBtn = new Button();
            ShortKeyTxt = new TextBox();
            tittlenote = new Button();
            Button42 = new Button();
            totalpurchasertngstbtn = new Button();
            totalpurchasegstbtn = new Button();
            totalstrngstbtn = new Button();
            allsalesbtn2 = new Button();
            Button35 = new Button();
            prtncessbtn = new Button();
            purchasecessbtn = new Button();
            srtncessbtn = new Button();
            salescessbtn = new Button();
            Button22 = new Button();
            igstprtnbtn = new Button();
            igstpurbtn = new Button();
            igstsrtnbtn = new Button();
            igstsalesbtn = new Button();
            Button14 = new Button();
            cgstpurrtnbtn = new Button();
            cgstpurchasebtn = new Button();
            cgstsrtnbtn = new Button();
            cgstsalesbtn = new Button();
            Button13 = new Button();
            sgstprtnbtn = new Button();
            sgstpurbtn = new Button();
            sgstsrtnbtn2 = new Button();
            totalgstpnl = new Panel();
            Button8 = new Button();
            grosstotal = new Button();
            Button86 = new Button();
            taxabletotal = new Button();
            Button88 = new Button();
            disccounttotal = new Button();
            Button94 = new Button();
            sgst2 = new Button();
            Button92 = new Button();
            igst2 = new Button();
            Button90 = new Button();
            cgst2 = new Button();
            Button96 = new Button();
            cess2 = new Button();
            Button98 = new Button();
            totalgst2 = new Button();
            sgstsalesbtn = new Button();
            sgstpurchase = new Button();
            Button45 = new Button();
            Button4 = new Button();
            igstrtn = new Button();
            igstprtn = new Button();
            Button3 = new Button();
            igstpay = new Button();
            Button43 = new Button();
            Button5 = new Button();
            Button48 = new Button();
            Button73 = new Button();
            sgstpayable = new Button();
            Button49 = new Button();
            totalprtn = new Button();
            sgstsrtn = new Button();
            Button50 = new Button();
            Button75 = new Button();
            Button37 = new Button();
            igstpurchase = new Button();
            totalsrtn = new Button();
            sgstpurrtn = new Button();
            igstgenbtn = new Button();
            totalpay = new Button();
            cesssales = new Button();
            Button39 = new Button();
            igstsales = new Button();
            Button79 = new Button();
            cessgenbtn = new Button();
            Button80 = new Button();
            cesspurchase = new Button();
            Button81 = new Button();
            Button65 = new Button();
            totalpurchase = new Button();
            Button64 = new Button();
            totalgenbtn = new Button();
            Button63 = new Button();
            cgstsales = new Button();
            Button18 = new Button();
            totalgst = new Button();
            cesspay = new Button();
            cgstgenbtn = new Button();
            cgstprtn = new Button();
            cessrtn = new Button();
            cgstpurchase = new Button();
            Button21 = new Button();
            Button60 = new Button();
            Button28 = new Button();
            cgstrtn = new Button();
            cessptrn = new Button();
            Button27 = new Button();
            cgstpay = new Button();
            Button58 = new Button();
            Button25 = new Button();
            FillByDateRngToolStrip = new ToolStrip();
            TSDateToolStripLabel = new ToolStripLabel();
            TSDateToolStripTextBox = new ToolStripTextBox();
            TSDate2ToolStripLabel = new ToolStripLabel();
            TSDate2ToolStripTextBox = new ToolStripTextBox();
            FillByDateRngToolStripButton = new ToolStripButton();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TaxSummaryTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TaxSummaryTBLBindingNavigator).BeginInit();
            TaxSummaryTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TaxSummaryTBLDataGridView).BeginInit();
            Panel16.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)logopnl).BeginInit();
            totalgstpnl.SuspendLayout();
            FillByDateRngToolStrip.SuspendLayout();
            SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // TaxSummaryTBLBindingSource
            // 
            TaxSummaryTBLBindingSource.DataMember = "TaxSummaryTBL";
            TaxSummaryTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TaxSummaryTBLTableAdapter
            // 
            TaxSummaryTBLTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.BarcodeImageTblTableAdapter = null;
            TableAdapterManager.BatchHeadTableAdapter = null;
            TableAdapterManager.BranchHeadTblTableAdapter = BranchHeadTblTableAdapter;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.CompanyTBLTableAdapter = null;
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
            TableAdapterManager.LedgerHeadTblTableAdapter = null;
            TableAdapterManager.LedgerMainTBLTableAdapter = null;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.PayRollTableAdapter = null;
            TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            TableAdapterManager.ProjectHeadTableAdapter = null;
            TableAdapterManager.ProjectItemHeadTableAdapter = null;
            TableAdapterManager.RackHeadTblTableAdapter = null;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = TaxSummaryTBLTableAdapter;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = VoucherSettingTBLTableAdapter;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // VoucherSettingTBLTableAdapter
            // 
            VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TaxSummaryTBLBindingNavigator
            // 
            TaxSummaryTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            TaxSummaryTBLBindingNavigator.BindingSource = TaxSummaryTBLBindingSource;
            TaxSummaryTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            TaxSummaryTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            TaxSummaryTBLBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, TaxSummaryTBLBindingNavigatorSaveItem });
            TaxSummaryTBLBindingNavigator.Location = new Point(0, 0);
            TaxSummaryTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            TaxSummaryTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            TaxSummaryTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            TaxSummaryTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            TaxSummaryTBLBindingNavigator.Name = "TaxSummaryTBLBindingNavigator";
            TaxSummaryTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            TaxSummaryTBLBindingNavigator.Size = new Size(1212, 25);
            TaxSummaryTBLBindingNavigator.TabIndex = 0;
            TaxSummaryTBLBindingNavigator.Text = "BindingNavigator1";
            TaxSummaryTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new Size(23, 22);
            BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // BindingNavigatorCountItem
            // 
            BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            BindingNavigatorCountItem.Size = new Size(35, 22);
            BindingNavigatorCountItem.Text = "of {0}";
            BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            BindingNavigatorDeleteItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorDeleteItem.Image = (Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            BindingNavigatorSeparator.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            BindingNavigatorPositionItem.AccessibleName = "Position";
            BindingNavigatorPositionItem.AutoSize = false;
            BindingNavigatorPositionItem.Font = new Font("Segoe UI", 9f);
            BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            BindingNavigatorPositionItem.Size = new Size(50, 23);
            BindingNavigatorPositionItem.Text = "0";
            BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            BindingNavigatorSeparator1.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new Size(6, 25);
            // 
            // TaxSummaryTBLBindingNavigatorSaveItem
            // 
            TaxSummaryTBLBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            TaxSummaryTBLBindingNavigatorSaveItem.Image = (Image)resources.GetObject("TaxSummaryTBLBindingNavigatorSaveItem.Image");
            TaxSummaryTBLBindingNavigatorSaveItem.Name = "TaxSummaryTBLBindingNavigatorSaveItem";
            TaxSummaryTBLBindingNavigatorSaveItem.Size = new Size(23, 22);
            TaxSummaryTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // TaxSummaryTBLDataGridView
            // 
            TaxSummaryTBLDataGridView.AllowUserToAddRows = false;
            TaxSummaryTBLDataGridView.AllowUserToDeleteRows = false;
            TaxSummaryTBLDataGridView.AutoGenerateColumns = false;
            TaxSummaryTBLDataGridView.BackgroundColor = SystemColors.InactiveCaption;
            TaxSummaryTBLDataGridView.BorderStyle = BorderStyle.None;
            TaxSummaryTBLDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
            TaxSummaryTBLDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None;
            TaxSummaryTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TaxSummaryTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, TSQty, TSUnit, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, TSTaxRate, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn26, TSBranch });
            TaxSummaryTBLDataGridView.DataSource = TaxSummaryTBLBindingSource;
            TaxSummaryTBLDataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft;
            TaxSummaryTBLDataGridViewCellStyle.BackColor = SystemColors.InactiveCaption;
            TaxSummaryTBLDataGridViewCellStyle.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            TaxSummaryTBLDataGridViewCellStyle.ForeColor = SystemColors.ControlText;
            TaxSummaryTBLDataGridViewCellStyle.SelectionBackColor = Color.Turquoise;
            TaxSummaryTBLDataGridViewCellStyle.SelectionForeColor = Color.Black;
            TaxSummaryTBLDataGridViewCellStyle.WrapMode = DataGridViewTriState.False;
            TaxSummaryTBLDataGridView.DefaultCellStyle = TaxSummaryTBLDataGridViewCellStyle;
            TaxSummaryTBLDataGridView.Location = new Point(290, 51);
            TaxSummaryTBLDataGridView.Name = "TaxSummaryTBLDataGridView";
            TaxSummaryTBLDataGridView.ReadOnly = true;
            TaxSummaryTBLDataGridView.RowHeadersVisible = false;
            TaxSummaryTBLDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            TaxSummaryTBLDataGridView.Size = new Size(991, 423);
            TaxSummaryTBLDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "TSDate";
            DataGridViewTextBoxColumn29.HeaderText = "Date";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            DataGridViewTextBoxColumn29.Width = 80;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "TSTransactionType";
            DataGridViewTextBoxColumn27.HeaderText = "BillType";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            DataGridViewTextBoxColumn27.Width = 80;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "TSBusinessType";
            DataGridViewTextBoxColumn28.HeaderText = "BusinessType";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            DataGridViewTextBoxColumn28.Width = 80;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "TSVoucherName";
            DataGridViewTextBoxColumn3.HeaderText = "Voucher";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            DataGridViewTextBoxColumn3.Width = 80;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "TSParty";
            DataGridViewTextBoxColumn6.HeaderText = "Party";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "TSTaxNo";
            DataGridViewTextBoxColumn7.HeaderText = "GST No";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            DataGridViewTextBoxColumn7.Width = 80;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "TSState";
            DataGridViewTextBoxColumn8.HeaderText = "State";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            DataGridViewTextBoxColumn8.Width = 80;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "TSVoucherNo";
            DataGridViewTextBoxColumn5.HeaderText = "Bill No";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            DataGridViewTextBoxColumn5.Width = 80;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "TSReference";
            DataGridViewTextBoxColumn9.HeaderText = "Refer";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            DataGridViewTextBoxColumn9.Width = 80;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "TSTaxClass";
            DataGridViewTextBoxColumn10.HeaderText = "HSN Code";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            DataGridViewTextBoxColumn10.Width = 80;
            // 
            // TSQty
            // 
            TSQty.DataPropertyName = "TSQty";
            TSQtyDataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            TSQtyDataGridViewCellStyle.Format = Conversions.ToString("N2");
            TSQtyDataGridViewCellStyle.NullValue = null;
            TSQty.DefaultCellStyle = TSQtyDataGridViewCellStyle;
            TSQty.HeaderText = "Qty";
            TSQty.Name = "TSQty";
            TSQty.ReadOnly = true;
            TSQty.Width = 80;
            // 
            // TSUnit
            // 
            TSUnit.DataPropertyName = "TSUnit";
            TSUnit.HeaderText = "Unit";
            TSUnit.Name = "TSUnit";
            TSUnit.ReadOnly = true;
            TSUnit.Width = 80;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "TSGrossAmt";
            DataGridViewTextBoxColumn11DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn11DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn11DataGridViewCellStyle.NullValue = null;
            DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewTextBoxColumn11DataGridViewCellStyle;
            DataGridViewTextBoxColumn11.HeaderText = "GrossAmt";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            DataGridViewTextBoxColumn11.Width = 80;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "TSDiscount";
            DataGridViewTextBoxColumn12DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn12DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewTextBoxColumn12DataGridViewCellStyle;
            DataGridViewTextBoxColumn12.HeaderText = "Discount";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            DataGridViewTextBoxColumn12.Width = 80;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "TSTaxable";
            DataGridViewTextBoxColumn13DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn13DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewTextBoxColumn13DataGridViewCellStyle;
            DataGridViewTextBoxColumn13.HeaderText = "Taxable";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            DataGridViewTextBoxColumn13.Width = 80;
            // 
            // TSTaxRate
            // 
            TSTaxRate.DataPropertyName = "TSTaxRate";
            TSTaxRateDataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            TSTaxRateDataGridViewCellStyle.Format = Conversions.ToString("N2");
            TSTaxRateDataGridViewCellStyle.NullValue = null;
            TSTaxRate.DefaultCellStyle = TSTaxRateDataGridViewCellStyle;
            TSTaxRate.HeaderText = "Tax Rate %";
            TSTaxRate.Name = "TSTaxRate";
            TSTaxRate.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "TSSGSTPer";
            DataGridViewTextBoxColumn16DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn16DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewTextBoxColumn16DataGridViewCellStyle;
            DataGridViewTextBoxColumn16.HeaderText = "SGST %";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            DataGridViewTextBoxColumn16.Width = 80;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "TSSGSTAmt";
            DataGridViewTextBoxColumn17DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn17DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewTextBoxColumn17DataGridViewCellStyle;
            DataGridViewTextBoxColumn17.HeaderText = "SGST Amt";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            DataGridViewTextBoxColumn17.Width = 80;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "TSCGSTPer";
            DataGridViewTextBoxColumn18DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn18DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewTextBoxColumn18DataGridViewCellStyle;
            DataGridViewTextBoxColumn18.HeaderText = "CGST %";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            DataGridViewTextBoxColumn18.Width = 80;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "TSCGSTAmt";
            DataGridViewTextBoxColumn19DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn19DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewTextBoxColumn19DataGridViewCellStyle;
            DataGridViewTextBoxColumn19.HeaderText = "CGST Amt";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            DataGridViewTextBoxColumn19.Width = 80;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "TSIGSTPer";
            DataGridViewTextBoxColumn20DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn20DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewTextBoxColumn20DataGridViewCellStyle;
            DataGridViewTextBoxColumn20.HeaderText = "IGST %";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            DataGridViewTextBoxColumn20.Width = 80;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "TSIGSTAmt";
            DataGridViewTextBoxColumn21DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn21DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewTextBoxColumn21DataGridViewCellStyle;
            DataGridViewTextBoxColumn21.HeaderText = "IGST Amt";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            DataGridViewTextBoxColumn21.Width = 80;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "TSCEssPer";
            DataGridViewTextBoxColumn22DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn22DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewTextBoxColumn22DataGridViewCellStyle;
            DataGridViewTextBoxColumn22.HeaderText = "Cess %";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            DataGridViewTextBoxColumn22.Width = 80;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "TSCessAmt";
            DataGridViewTextBoxColumn23DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn23DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewTextBoxColumn23DataGridViewCellStyle;
            DataGridViewTextBoxColumn23.HeaderText = "Cess Amt";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Width = 80;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "TSTAXTotal";
            DataGridViewTextBoxColumn26DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn26DataGridViewCellStyle.Format = Conversions.ToString("N2");
            DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewTextBoxColumn26DataGridViewCellStyle;
            DataGridViewTextBoxColumn26.HeaderText = "Total GST";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            DataGridViewTextBoxColumn26.Width = 80;
            // 
            // TSBranch
            // 
            TSBranch.DataPropertyName = "TSBranch";
            TSBranch.HeaderText = "TSBranch";
            TSBranch.Name = "TSBranch";
            TSBranch.ReadOnly = true;
            TSBranch.Visible = false;
            // 
            // Panel16
            // 
            Panel16.Controls.Add(Button1);
            Panel16.Controls.Add(Button34);
            Panel16.Controls.Add(Button32);
            Panel16.Controls.Add(Button77);
            Panel16.Controls.Add(SalesRtnCombo);
            Panel16.Controls.Add(PurchaseCombo);
            Panel16.Controls.Add(PurchaseRtnCmb);
            Panel16.Controls.Add(SalesCmbo);
            Panel16.Location = new Point(531, 144);
            Panel16.Name = "Panel16";
            Panel16.Size = new Size(260, 113);
            Panel16.TabIndex = 472;
            Panel16.Visible = false;
            // 
            // Button1
            // 
            Button1.BackColor = Color.FromArgb(0, 64, 64);
            Button1.BackgroundImageLayout = ImageLayout.Stretch;
            Button1.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button1.FlatStyle = FlatStyle.Flat;
            Button1.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button1.ForeColor = Color.White;
            Button1.Location = new Point(8, 5);
            Button1.Name = "Button1";
            Button1.Size = new Size(106, 21);
            Button1.TabIndex = 337;
            Button1.Text = "Sales";
            Button1.TextAlign = ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // Button34
            // 
            Button34.BackColor = Color.FromArgb(0, 64, 64);
            Button34.BackgroundImageLayout = ImageLayout.Stretch;
            Button34.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button34.FlatAppearance.BorderSize = 0;
            Button34.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button34.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button34.FlatStyle = FlatStyle.Flat;
            Button34.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button34.ForeColor = Color.White;
            Button34.Location = new Point(8, 61);
            Button34.Name = "Button34";
            Button34.Size = new Size(106, 21);
            Button34.TabIndex = 465;
            Button34.Text = "Purchase";
            Button34.TextAlign = ContentAlignment.MiddleLeft;
            Button34.UseVisualStyleBackColor = false;
            // 
            // Button32
            // 
            Button32.BackColor = Color.FromArgb(0, 64, 64);
            Button32.BackgroundImageLayout = ImageLayout.Stretch;
            Button32.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button32.FlatAppearance.BorderSize = 0;
            Button32.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button32.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button32.FlatStyle = FlatStyle.Flat;
            Button32.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button32.ForeColor = Color.White;
            Button32.Location = new Point(8, 30);
            Button32.Name = "Button32";
            Button32.Size = new Size(106, 21);
            Button32.TabIndex = 463;
            Button32.Text = "Sales Return";
            Button32.TextAlign = ContentAlignment.MiddleLeft;
            Button32.UseVisualStyleBackColor = false;
            // 
            // Button77
            // 
            Button77.BackColor = Color.FromArgb(0, 64, 64);
            Button77.BackgroundImageLayout = ImageLayout.Stretch;
            Button77.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button77.FlatAppearance.BorderSize = 0;
            Button77.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button77.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button77.FlatStyle = FlatStyle.Flat;
            Button77.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button77.ForeColor = Color.White;
            Button77.Location = new Point(8, 85);
            Button77.Name = "Button77";
            Button77.Size = new Size(106, 21);
            Button77.TabIndex = 466;
            Button77.Text = "Purchase Return";
            Button77.TextAlign = ContentAlignment.MiddleLeft;
            Button77.UseVisualStyleBackColor = false;
            // 
            // SalesRtnCombo
            // 
            SalesRtnCombo.BackColor = Color.White;
            SalesRtnCombo.DataSource = VoucherSettingTBLBindingSource1;
            SalesRtnCombo.DisplayMember = "VoucherName";
            SalesRtnCombo.DropDownStyle = ComboBoxStyle.DropDownList;
            SalesRtnCombo.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            SalesRtnCombo.FormattingEnabled = true;
            SalesRtnCombo.Location = new Point(114, 30);
            SalesRtnCombo.Name = "SalesRtnCombo";
            SalesRtnCombo.Size = new Size(137, 21);
            SalesRtnCombo.TabIndex = 387;
            // 
            // VoucherSettingTBLBindingSource1
            // 
            VoucherSettingTBLBindingSource1.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource1.DataSource = DordaFenDBDataSet;
            // 
            // PurchaseCombo
            // 
            PurchaseCombo.BackColor = Color.White;
            PurchaseCombo.DataSource = VoucherSettingTBLBindingSource2;
            PurchaseCombo.DisplayMember = "VoucherName";
            PurchaseCombo.DropDownStyle = ComboBoxStyle.DropDownList;
            PurchaseCombo.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            PurchaseCombo.FormattingEnabled = true;
            PurchaseCombo.Location = new Point(114, 61);
            PurchaseCombo.Name = "PurchaseCombo";
            PurchaseCombo.Size = new Size(137, 21);
            PurchaseCombo.TabIndex = 392;
            // 
            // VoucherSettingTBLBindingSource2
            // 
            VoucherSettingTBLBindingSource2.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource2.DataSource = DordaFenDBDataSet;
            // 
            // PurchaseRtnCmb
            // 
            PurchaseRtnCmb.BackColor = Color.White;
            PurchaseRtnCmb.DataSource = VoucherSettingTBLBindingSource3;
            PurchaseRtnCmb.DisplayMember = "VoucherName";
            PurchaseRtnCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            PurchaseRtnCmb.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            PurchaseRtnCmb.FormattingEnabled = true;
            PurchaseRtnCmb.Location = new Point(114, 85);
            PurchaseRtnCmb.Name = "PurchaseRtnCmb";
            PurchaseRtnCmb.Size = new Size(137, 21);
            PurchaseRtnCmb.TabIndex = 393;
            // 
            // VoucherSettingTBLBindingSource3
            // 
            VoucherSettingTBLBindingSource3.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource3.DataSource = DordaFenDBDataSet;
            // 
            // SalesCmbo
            // 
            SalesCmbo.BackColor = Color.White;
            SalesCmbo.DataSource = VoucherSettingTBLBindingSource;
            SalesCmbo.DisplayMember = "VoucherName";
            SalesCmbo.DropDownStyle = ComboBoxStyle.DropDownList;
            SalesCmbo.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            SalesCmbo.FormattingEnabled = true;
            SalesCmbo.Location = new Point(114, 5);
            SalesCmbo.Name = "SalesCmbo";
            SalesCmbo.Size = new Size(137, 21);
            SalesCmbo.TabIndex = 398;
            // 
            // VoucherSettingTBLBindingSource
            // 
            VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Format = DateTimePickerFormat.Short;
            DateTimePicker1.Location = new Point(614, 284);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new Size(168, 20);
            DateTimePicker1.TabIndex = 476;
            // 
            // BranchCmb
            // 
            BranchCmb.DataSource = BranchHeadTblBindingSource;
            BranchCmb.DisplayMember = "BranchName";
            BranchCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            BranchCmb.FormattingEnabled = true;
            BranchCmb.Location = new Point(614, 261);
            BranchCmb.Name = "BranchCmb";
            BranchCmb.Size = new Size(168, 21);
            BranchCmb.TabIndex = 479;
            // 
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DateTimePicker2
            // 
            DateTimePicker2.Format = DateTimePickerFormat.Short;
            DateTimePicker2.Location = new Point(614, 305);
            DateTimePicker2.Name = "DateTimePicker2";
            DateTimePicker2.Size = new Size(168, 20);
            DateTimePicker2.TabIndex = 477;
            // 
            // Button19
            // 
            Button19.BackColor = Color.FromArgb(0, 64, 64);
            Button19.FlatAppearance.BorderColor = Color.Black;
            Button19.FlatAppearance.BorderSize = 0;
            Button19.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button19.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button19.FlatStyle = FlatStyle.Flat;
            Button19.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button19.ForeColor = Color.White;
            Button19.Location = new Point(539, 305);
            Button19.Name = "Button19";
            Button19.Size = new Size(75, 20);
            Button19.TabIndex = 478;
            Button19.Text = "To Date";
            Button19.TextAlign = ContentAlignment.MiddleLeft;
            Button19.UseVisualStyleBackColor = false;
            // 
            // Button26
            // 
            Button26.BackColor = Color.FromArgb(0, 64, 64);
            Button26.FlatAppearance.BorderColor = Color.Black;
            Button26.FlatAppearance.BorderSize = 0;
            Button26.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button26.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button26.FlatStyle = FlatStyle.Flat;
            Button26.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button26.ForeColor = Color.White;
            Button26.Location = new Point(539, 284);
            Button26.Name = "Button26";
            Button26.Size = new Size(75, 19);
            Button26.TabIndex = 475;
            Button26.Text = "From Date";
            Button26.TextAlign = ContentAlignment.MiddleLeft;
            Button26.UseVisualStyleBackColor = false;
            // 
            // Button30
            // 
            Button30.BackColor = Color.FromArgb(0, 64, 64);
            Button30.FlatAppearance.BorderColor = Color.Black;
            Button30.FlatAppearance.BorderSize = 0;
            Button30.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button30.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button30.FlatStyle = FlatStyle.Flat;
            Button30.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button30.ForeColor = Color.White;
            Button30.Location = new Point(539, 261);
            Button30.Name = "Button30";
            Button30.Size = new Size(75, 21);
            Button30.TabIndex = 474;
            Button30.Text = "Branch";
            Button30.TextAlign = ContentAlignment.MiddleLeft;
            Button30.UseVisualStyleBackColor = false;
            // 
            // ViewReport
            // 
            ViewReport.BackColor = Color.FromArgb(0, 64, 64);
            ViewReport.BackgroundImageLayout = ImageLayout.Stretch;
            ViewReport.FlatAppearance.BorderColor = Color.White;
            ViewReport.FlatAppearance.BorderSize = 0;
            ViewReport.FlatAppearance.MouseDownBackColor = Color.Olive;
            ViewReport.FlatAppearance.MouseOverBackColor = Color.Olive;
            ViewReport.FlatStyle = FlatStyle.Flat;
            ViewReport.Font = new Font("Arial", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            ViewReport.ForeColor = Color.White;
            ViewReport.Location = new Point(539, 331);
            ViewReport.Name = "ViewReport";
            ViewReport.Size = new Size(243, 43);
            ViewReport.TabIndex = 473;
            ViewReport.Text = "Show >>";
            ViewReport.UseVisualStyleBackColor = false;
            // 
            // CheckBox6
            // 
            CheckBox6.AutoSize = true;
            CheckBox6.ForeColor = Color.Black;
            CheckBox6.Location = new Point(12, 595);
            CheckBox6.Name = "CheckBox6";
            CheckBox6.Size = new Size(113, 17);
            CheckBox6.TabIndex = 481;
            CheckBox6.Text = "Voucher Selection";
            CheckBox6.UseVisualStyleBackColor = true;
            // 
            // sgstgenbtn
            // 
            sgstgenbtn.BackColor = Color.FromArgb(0, 64, 64);
            sgstgenbtn.BackgroundImageLayout = ImageLayout.Stretch;
            sgstgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            sgstgenbtn.FlatAppearance.BorderSize = 0;
            sgstgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            sgstgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            sgstgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            sgstgenbtn.FlatStyle = FlatStyle.Flat;
            sgstgenbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstgenbtn.ForeColor = Color.White;
            sgstgenbtn.Location = new Point(5, 12);
            sgstgenbtn.Name = "sgstgenbtn";
            sgstgenbtn.Size = new Size(56, 104);
            sgstgenbtn.TabIndex = 463;
            sgstgenbtn.Text = "S - GST";
            sgstgenbtn.TextAlign = ContentAlignment.MiddleLeft;
            sgstgenbtn.UseVisualStyleBackColor = false;
            // 
            // sgstsales
            // 
            sgstsales.BackColor = Color.DarkSlateGray;
            sgstsales.BackgroundImageLayout = ImageLayout.Stretch;
            sgstsales.FlatAppearance.BorderColor = Color.DarkSlateGray;
            sgstsales.FlatAppearance.BorderSize = 0;
            sgstsales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            sgstsales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            sgstsales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            sgstsales.FlatStyle = FlatStyle.Flat;
            sgstsales.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstsales.ForeColor = Color.White;
            sgstsales.Location = new Point(150, 12);
            sgstsales.Name = "sgstsales";
            sgstsales.Size = new Size(103, 20);
            sgstsales.TabIndex = 459;
            sgstsales.Text = "0";
            sgstsales.TextAlign = ContentAlignment.MiddleRight;
            sgstsales.UseVisualStyleBackColor = false;
            // 
            // Button23
            // 
            Button23.BackColor = Color.FromArgb(0, 64, 64);
            Button23.BackgroundImageLayout = ImageLayout.Stretch;
            Button23.FlatAppearance.BorderColor = Color.White;
            Button23.FlatAppearance.BorderSize = 0;
            Button23.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod;
            Button23.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button23.FlatStyle = FlatStyle.Flat;
            Button23.Font = new Font("Arial", 15.75f);
            Button23.ForeColor = Color.White;
            Button23.Location = new Point(1199, 0);
            Button23.Name = "Button23";
            Button23.Size = new Size(98, 33);
            Button23.TabIndex = 483;
            Button23.Text = "X";
            Button23.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = Color.FromArgb(0, 64, 64);
            MoveLbl.Dock = DockStyle.Top;
            MoveLbl.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            MoveLbl.ForeColor = Color.White;
            MoveLbl.Location = new Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new Size(1297, 33);
            MoveLbl.TabIndex = 484;
            MoveLbl.Text = "  GST Analysis Report";
            MoveLbl.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(logopnl);
            Panel1.Controls.Add(ExcelImportBtn);
            Panel1.Controls.Add(ShortKeyTxt);
            Panel1.Controls.Add(tittlenote);
            Panel1.Controls.Add(Button42);
            Panel1.Controls.Add(totalpurchasertngstbtn);
            Panel1.Controls.Add(totalpurchasegstbtn);
            Panel1.Controls.Add(totalstrngstbtn);
            Panel1.Controls.Add(allsalesbtn2);
            Panel1.Controls.Add(Button35);
            Panel1.Controls.Add(prtncessbtn);
            Panel1.Controls.Add(purchasecessbtn);
            Panel1.Controls.Add(srtncessbtn);
            Panel1.Controls.Add(salescessbtn);
            Panel1.Controls.Add(Button22);
            Panel1.Controls.Add(igstprtnbtn);
            Panel1.Controls.Add(igstpurbtn);
            Panel1.Controls.Add(igstsrtnbtn);
            Panel1.Controls.Add(igstsalesbtn);
            Panel1.Controls.Add(Button14);
            Panel1.Controls.Add(cgstpurrtnbtn);
            Panel1.Controls.Add(cgstpurchasebtn);
            Panel1.Controls.Add(cgstsrtnbtn);
            Panel1.Controls.Add(cgstsalesbtn);
            Panel1.Controls.Add(Button13);
            Panel1.Controls.Add(sgstprtnbtn);
            Panel1.Controls.Add(sgstpurbtn);
            Panel1.Controls.Add(sgstsrtnbtn2);
            Panel1.Controls.Add(totalgstpnl);
            Panel1.Controls.Add(sgstsalesbtn);
            Panel1.Controls.Add(sgstgenbtn);
            Panel1.Controls.Add(sgstsales);
            Panel1.Controls.Add(sgstpurchase);
            Panel1.Controls.Add(TaxSummaryTBLDataGridView);
            Panel1.Controls.Add(Button45);
            Panel1.Controls.Add(Button4);
            Panel1.Controls.Add(igstrtn);
            Panel1.Controls.Add(igstprtn);
            Panel1.Controls.Add(Button3);
            Panel1.Controls.Add(igstpay);
            Panel1.Controls.Add(Button43);
            Panel1.Controls.Add(Button5);
            Panel1.Controls.Add(Button48);
            Panel1.Controls.Add(Button73);
            Panel1.Controls.Add(sgstpayable);
            Panel1.Controls.Add(Button49);
            Panel1.Controls.Add(totalprtn);
            Panel1.Controls.Add(sgstsrtn);
            Panel1.Controls.Add(Button50);
            Panel1.Controls.Add(Button75);
            Panel1.Controls.Add(Button37);
            Panel1.Controls.Add(igstpurchase);
            Panel1.Controls.Add(totalsrtn);
            Panel1.Controls.Add(sgstpurrtn);
            Panel1.Controls.Add(igstgenbtn);
            Panel1.Controls.Add(totalpay);
            Panel1.Controls.Add(cesssales);
            Panel1.Controls.Add(Button39);
            Panel1.Controls.Add(igstsales);
            Panel1.Controls.Add(Button79);
            Panel1.Controls.Add(cessgenbtn);
            Panel1.Controls.Add(Button80);
            Panel1.Controls.Add(cesspurchase);
            Panel1.Controls.Add(Button81);
            Panel1.Controls.Add(Button65);
            Panel1.Controls.Add(totalpurchase);
            Panel1.Controls.Add(Button64);
            Panel1.Controls.Add(totalgenbtn);
            Panel1.Controls.Add(Button63);
            Panel1.Controls.Add(cgstsales);
            Panel1.Controls.Add(Button18);
            Panel1.Controls.Add(totalgst);
            Panel1.Controls.Add(cesspay);
            Panel1.Controls.Add(cgstgenbtn);
            Panel1.Controls.Add(cgstprtn);
            Panel1.Controls.Add(cessrtn);
            Panel1.Controls.Add(cgstpurchase);
            Panel1.Controls.Add(Button21);
            Panel1.Controls.Add(Button60);
            Panel1.Controls.Add(Button28);
            Panel1.Controls.Add(cgstrtn);
            Panel1.Controls.Add(cessptrn);
            Panel1.Controls.Add(Button27);
            Panel1.Controls.Add(cgstpay);
            Panel1.Controls.Add(Button58);
            Panel1.Controls.Add(Button25);
            Panel1.Location = new Point(4, 36);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(1285, 584);
            Panel1.TabIndex = 485;
            Panel1.Visible = false;
            // 
            // logopnl
            // 
            logopnl.Image = (Image)resources.GetObject("logopnl.Image");
            logopnl.Location = new Point(290, 0);
            logopnl.Name = "logopnl";
            logopnl.Size = new Size(995, 584);
            logopnl.SizeMode = PictureBoxSizeMode.CenterImage;
            logopnl.TabIndex = 642;
            logopnl.TabStop = false;
            // 
            // ExcelImportBtn
            // 
            ExcelImportBtn.BackColor = Color.Transparent;
            ExcelImportBtn.BackgroundImage = (Image)resources.GetObject("ExcelImportBtn.BackgroundImage");
            ExcelImportBtn.BackgroundImageLayout = ImageLayout.None;
            ExcelImportBtn.Cursor = Cursors.Hand;
            ExcelImportBtn.FlatAppearance.BorderSize = 0;
            ExcelImportBtn.FlatAppearance.CheckedBackColor = Color.Transparent;
            ExcelImportBtn.FlatAppearance.MouseDownBackColor = Color.Transparent;
            ExcelImportBtn.FlatAppearance.MouseOverBackColor = Color.LightPink;
            ExcelImportBtn.FlatStyle = FlatStyle.Flat;
            ExcelImportBtn.Font = new Font("Arial", 12f, FontStyle.Bold, GraphicsUnit.Point, Conversions.ToByte(0));
            ExcelImportBtn.Location = new Point(290, 490);
            ExcelImportBtn.Name = "ExcelImportBtn";
            ExcelImportBtn.Size = new Size(57, 72);
            ExcelImportBtn.TabIndex = 22245;
            ExcelImportBtn.TextAlign = ContentAlignment.BottomCenter;
            ExcelImportBtn.UseVisualStyleBackColor = false;
            // 
            // ShortKeyTxt
            // 
            ShortKeyTxt.Location = new Point(372, 511);
            ShortKeyTxt.Multiline = true;
            ShortKeyTxt.Name = "ShortKeyTxt";
            ShortKeyTxt.Size = new Size(67, 38);
            ShortKeyTxt.TabIndex = 22244;
            ShortKeyTxt.Text = "Export To Excel...\r\n\r\n1) Ctrl +A (Select All)\r\n2) Ctrl +C (Copy)\r\n3) Open Excel\r\n4) Ctrl +V (Paste)\r\n5) Set wrap text";
            ShortKeyTxt.Visible = false;
            // 
            // tittlenote
            // 
            tittlenote.BackColor = Color.FromArgb(0, 64, 64);
            tittlenote.BackgroundImageLayout = ImageLayout.Stretch;
            tittlenote.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            tittlenote.FlatAppearance.BorderSize = 0;
            tittlenote.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            tittlenote.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            tittlenote.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            tittlenote.FlatStyle = FlatStyle.Flat;
            tittlenote.Font = new Font("Microsoft Sans Serif", 8.25f);
            tittlenote.ForeColor = Color.White;
            tittlenote.Location = new Point(290, 12);
            tittlenote.Name = "tittlenote";
            tittlenote.Size = new Size(991, 27);
            tittlenote.TabIndex = 641;
            tittlenote.UseVisualStyleBackColor = false;
            // 
            // Button42
            // 
            Button42.BackColor = Color.FromArgb(0, 64, 64);
            Button42.BackgroundImageLayout = ImageLayout.Stretch;
            Button42.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button42.FlatAppearance.BorderSize = 0;
            Button42.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button42.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button42.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button42.FlatStyle = FlatStyle.Flat;
            Button42.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button42.ForeColor = Color.White;
            Button42.Location = new Point(253, 553);
            Button42.Name = "Button42";
            Button42.Size = new Size(31, 20);
            Button42.TabIndex = 640;
            Button42.TextAlign = ContentAlignment.MiddleRight;
            Button42.UseVisualStyleBackColor = false;
            // 
            // totalpurchasertngstbtn
            // 
            totalpurchasertngstbtn.BackColor = Color.FromArgb(0, 64, 64);
            totalpurchasertngstbtn.BackgroundImageLayout = ImageLayout.Stretch;
            totalpurchasertngstbtn.FlatAppearance.BorderColor = Color.White;
            totalpurchasertngstbtn.FlatAppearance.BorderSize = 0;
            totalpurchasertngstbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            totalpurchasertngstbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            totalpurchasertngstbtn.FlatStyle = FlatStyle.Flat;
            totalpurchasertngstbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalpurchasertngstbtn.ForeColor = Color.White;
            totalpurchasertngstbtn.Location = new Point(253, 532);
            totalpurchasertngstbtn.Name = "totalpurchasertngstbtn";
            totalpurchasertngstbtn.Size = new Size(31, 20);
            totalpurchasertngstbtn.TabIndex = 639;
            totalpurchasertngstbtn.Text = ">>";
            totalpurchasertngstbtn.UseVisualStyleBackColor = false;
            // 
            // totalpurchasegstbtn
            // 
            totalpurchasegstbtn.BackColor = Color.FromArgb(0, 64, 64);
            totalpurchasegstbtn.BackgroundImageLayout = ImageLayout.Stretch;
            totalpurchasegstbtn.FlatAppearance.BorderColor = Color.White;
            totalpurchasegstbtn.FlatAppearance.BorderSize = 0;
            totalpurchasegstbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            totalpurchasegstbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            totalpurchasegstbtn.FlatStyle = FlatStyle.Flat;
            totalpurchasegstbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalpurchasegstbtn.ForeColor = Color.White;
            totalpurchasegstbtn.Location = new Point(253, 511);
            totalpurchasegstbtn.Name = "totalpurchasegstbtn";
            totalpurchasegstbtn.Size = new Size(31, 20);
            totalpurchasegstbtn.TabIndex = 638;
            totalpurchasegstbtn.Text = ">>";
            totalpurchasegstbtn.UseVisualStyleBackColor = false;
            // 
            // totalstrngstbtn
            // 
            totalstrngstbtn.BackColor = Color.FromArgb(0, 64, 64);
            totalstrngstbtn.BackgroundImageLayout = ImageLayout.Stretch;
            totalstrngstbtn.FlatAppearance.BorderColor = Color.White;
            totalstrngstbtn.FlatAppearance.BorderSize = 0;
            totalstrngstbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            totalstrngstbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            totalstrngstbtn.FlatStyle = FlatStyle.Flat;
            totalstrngstbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalstrngstbtn.ForeColor = Color.White;
            totalstrngstbtn.Location = new Point(253, 490);
            totalstrngstbtn.Name = "totalstrngstbtn";
            totalstrngstbtn.Size = new Size(31, 20);
            totalstrngstbtn.TabIndex = 637;
            totalstrngstbtn.Text = ">>";
            totalstrngstbtn.UseVisualStyleBackColor = false;
            // 
            // allsalesbtn2
            // 
            allsalesbtn2.BackColor = Color.FromArgb(0, 64, 64);
            allsalesbtn2.BackgroundImageLayout = ImageLayout.Stretch;
            allsalesbtn2.FlatAppearance.BorderColor = Color.White;
            allsalesbtn2.FlatAppearance.BorderSize = 0;
            allsalesbtn2.FlatAppearance.MouseDownBackColor = Color.Olive;
            allsalesbtn2.FlatAppearance.MouseOverBackColor = Color.Olive;
            allsalesbtn2.FlatStyle = FlatStyle.Flat;
            allsalesbtn2.Font = new Font("Microsoft Sans Serif", 8.25f);
            allsalesbtn2.ForeColor = Color.White;
            allsalesbtn2.Location = new Point(253, 469);
            allsalesbtn2.Name = "allsalesbtn2";
            allsalesbtn2.Size = new Size(31, 20);
            allsalesbtn2.TabIndex = 636;
            allsalesbtn2.Text = ">>";
            allsalesbtn2.UseVisualStyleBackColor = false;
            // 
            // Button35
            // 
            Button35.BackColor = Color.FromArgb(0, 64, 64);
            Button35.BackgroundImageLayout = ImageLayout.Stretch;
            Button35.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button35.FlatAppearance.BorderSize = 0;
            Button35.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button35.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button35.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button35.FlatStyle = FlatStyle.Flat;
            Button35.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button35.ForeColor = Color.White;
            Button35.Location = new Point(253, 438);
            Button35.Name = "Button35";
            Button35.Size = new Size(31, 20);
            Button35.TabIndex = 635;
            Button35.TextAlign = ContentAlignment.MiddleRight;
            Button35.UseVisualStyleBackColor = false;
            // 
            // prtncessbtn
            // 
            prtncessbtn.BackColor = Color.FromArgb(0, 64, 64);
            prtncessbtn.BackgroundImageLayout = ImageLayout.Stretch;
            prtncessbtn.FlatAppearance.BorderColor = Color.White;
            prtncessbtn.FlatAppearance.BorderSize = 0;
            prtncessbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            prtncessbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            prtncessbtn.FlatStyle = FlatStyle.Flat;
            prtncessbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            prtncessbtn.ForeColor = Color.White;
            prtncessbtn.Location = new Point(253, 417);
            prtncessbtn.Name = "prtncessbtn";
            prtncessbtn.Size = new Size(31, 20);
            prtncessbtn.TabIndex = 634;
            prtncessbtn.Text = ">>";
            prtncessbtn.UseVisualStyleBackColor = false;
            // 
            // purchasecessbtn
            // 
            purchasecessbtn.BackColor = Color.FromArgb(0, 64, 64);
            purchasecessbtn.BackgroundImageLayout = ImageLayout.Stretch;
            purchasecessbtn.FlatAppearance.BorderColor = Color.White;
            purchasecessbtn.FlatAppearance.BorderSize = 0;
            purchasecessbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            purchasecessbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            purchasecessbtn.FlatStyle = FlatStyle.Flat;
            purchasecessbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            purchasecessbtn.ForeColor = Color.White;
            purchasecessbtn.Location = new Point(253, 396);
            purchasecessbtn.Name = "purchasecessbtn";
            purchasecessbtn.Size = new Size(31, 20);
            purchasecessbtn.TabIndex = 633;
            purchasecessbtn.Text = ">>";
            purchasecessbtn.UseVisualStyleBackColor = false;
            // 
            // srtncessbtn
            // 
            srtncessbtn.BackColor = Color.FromArgb(0, 64, 64);
            srtncessbtn.BackgroundImageLayout = ImageLayout.Stretch;
            srtncessbtn.FlatAppearance.BorderColor = Color.White;
            srtncessbtn.FlatAppearance.BorderSize = 0;
            srtncessbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            srtncessbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            srtncessbtn.FlatStyle = FlatStyle.Flat;
            srtncessbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            srtncessbtn.ForeColor = Color.White;
            srtncessbtn.Location = new Point(253, 375);
            srtncessbtn.Name = "srtncessbtn";
            srtncessbtn.Size = new Size(31, 20);
            srtncessbtn.TabIndex = 632;
            srtncessbtn.Text = ">>";
            srtncessbtn.UseVisualStyleBackColor = false;
            // 
            // salescessbtn
            // 
            salescessbtn.BackColor = Color.FromArgb(0, 64, 64);
            salescessbtn.BackgroundImageLayout = ImageLayout.Stretch;
            salescessbtn.FlatAppearance.BorderColor = Color.White;
            salescessbtn.FlatAppearance.BorderSize = 0;
            salescessbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            salescessbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            salescessbtn.FlatStyle = FlatStyle.Flat;
            salescessbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            salescessbtn.ForeColor = Color.White;
            salescessbtn.Location = new Point(253, 354);
            salescessbtn.Name = "salescessbtn";
            salescessbtn.Size = new Size(31, 20);
            salescessbtn.TabIndex = 631;
            salescessbtn.Text = ">>";
            salescessbtn.UseVisualStyleBackColor = false;
            // 
            // Button22
            // 
            Button22.BackColor = Color.FromArgb(0, 64, 64);
            Button22.BackgroundImageLayout = ImageLayout.Stretch;
            Button22.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button22.FlatAppearance.BorderSize = 0;
            Button22.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button22.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button22.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button22.FlatStyle = FlatStyle.Flat;
            Button22.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button22.ForeColor = Color.White;
            Button22.Location = new Point(253, 324);
            Button22.Name = "Button22";
            Button22.Size = new Size(31, 20);
            Button22.TabIndex = 630;
            Button22.TextAlign = ContentAlignment.MiddleRight;
            Button22.UseVisualStyleBackColor = false;
            // 
            // igstprtnbtn
            // 
            igstprtnbtn.BackColor = Color.FromArgb(0, 64, 64);
            igstprtnbtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstprtnbtn.FlatAppearance.BorderColor = Color.White;
            igstprtnbtn.FlatAppearance.BorderSize = 0;
            igstprtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            igstprtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            igstprtnbtn.FlatStyle = FlatStyle.Flat;
            igstprtnbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstprtnbtn.ForeColor = Color.White;
            igstprtnbtn.Location = new Point(253, 303);
            igstprtnbtn.Name = "igstprtnbtn";
            igstprtnbtn.Size = new Size(31, 20);
            igstprtnbtn.TabIndex = 629;
            igstprtnbtn.Text = ">>";
            igstprtnbtn.UseVisualStyleBackColor = false;
            // 
            // igstpurbtn
            // 
            igstpurbtn.BackColor = Color.FromArgb(0, 64, 64);
            igstpurbtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstpurbtn.FlatAppearance.BorderColor = Color.White;
            igstpurbtn.FlatAppearance.BorderSize = 0;
            igstpurbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            igstpurbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            igstpurbtn.FlatStyle = FlatStyle.Flat;
            igstpurbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstpurbtn.ForeColor = Color.White;
            igstpurbtn.Location = new Point(253, 282);
            igstpurbtn.Name = "igstpurbtn";
            igstpurbtn.Size = new Size(31, 20);
            igstpurbtn.TabIndex = 628;
            igstpurbtn.Text = ">>";
            igstpurbtn.UseVisualStyleBackColor = false;
            // 
            // igstsrtnbtn
            // 
            igstsrtnbtn.BackColor = Color.FromArgb(0, 64, 64);
            igstsrtnbtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstsrtnbtn.FlatAppearance.BorderColor = Color.White;
            igstsrtnbtn.FlatAppearance.BorderSize = 0;
            igstsrtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            igstsrtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            igstsrtnbtn.FlatStyle = FlatStyle.Flat;
            igstsrtnbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstsrtnbtn.ForeColor = Color.White;
            igstsrtnbtn.Location = new Point(253, 261);
            igstsrtnbtn.Name = "igstsrtnbtn";
            igstsrtnbtn.Size = new Size(31, 20);
            igstsrtnbtn.TabIndex = 627;
            igstsrtnbtn.Text = ">>";
            igstsrtnbtn.UseVisualStyleBackColor = false;
            // 
            // igstsalesbtn
            // 
            igstsalesbtn.BackColor = Color.FromArgb(0, 64, 64);
            igstsalesbtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstsalesbtn.FlatAppearance.BorderColor = Color.White;
            igstsalesbtn.FlatAppearance.BorderSize = 0;
            igstsalesbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            igstsalesbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            igstsalesbtn.FlatStyle = FlatStyle.Flat;
            igstsalesbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstsalesbtn.ForeColor = Color.White;
            igstsalesbtn.Location = new Point(253, 240);
            igstsalesbtn.Name = "igstsalesbtn";
            igstsalesbtn.Size = new Size(31, 20);
            igstsalesbtn.TabIndex = 626;
            igstsalesbtn.Text = ">>";
            igstsalesbtn.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            Button14.BackColor = Color.FromArgb(0, 64, 64);
            Button14.BackgroundImageLayout = ImageLayout.Stretch;
            Button14.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.BorderSize = 0;
            Button14.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button14.FlatStyle = FlatStyle.Flat;
            Button14.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button14.ForeColor = Color.White;
            Button14.Location = new Point(253, 210);
            Button14.Name = "Button14";
            Button14.Size = new Size(31, 20);
            Button14.TabIndex = 625;
            Button14.TextAlign = ContentAlignment.MiddleRight;
            Button14.UseVisualStyleBackColor = false;
            // 
            // cgstpurrtnbtn
            // 
            cgstpurrtnbtn.BackColor = Color.FromArgb(0, 64, 64);
            cgstpurrtnbtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstpurrtnbtn.FlatAppearance.BorderColor = Color.White;
            cgstpurrtnbtn.FlatAppearance.BorderSize = 0;
            cgstpurrtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            cgstpurrtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            cgstpurrtnbtn.FlatStyle = FlatStyle.Flat;
            cgstpurrtnbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstpurrtnbtn.ForeColor = Color.White;
            cgstpurrtnbtn.Location = new Point(253, 189);
            cgstpurrtnbtn.Name = "cgstpurrtnbtn";
            cgstpurrtnbtn.Size = new Size(31, 20);
            cgstpurrtnbtn.TabIndex = 624;
            cgstpurrtnbtn.Text = ">>";
            cgstpurrtnbtn.UseVisualStyleBackColor = false;
            // 
            // cgstpurchasebtn
            // 
            cgstpurchasebtn.BackColor = Color.FromArgb(0, 64, 64);
            cgstpurchasebtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstpurchasebtn.FlatAppearance.BorderColor = Color.White;
            cgstpurchasebtn.FlatAppearance.BorderSize = 0;
            cgstpurchasebtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            cgstpurchasebtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            cgstpurchasebtn.FlatStyle = FlatStyle.Flat;
            cgstpurchasebtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstpurchasebtn.ForeColor = Color.White;
            cgstpurchasebtn.Location = new Point(253, 168);
            cgstpurchasebtn.Name = "cgstpurchasebtn";
            cgstpurchasebtn.Size = new Size(31, 20);
            cgstpurchasebtn.TabIndex = 623;
            cgstpurchasebtn.Text = ">>";
            cgstpurchasebtn.UseVisualStyleBackColor = false;
            // 
            // cgstsrtnbtn
            // 
            cgstsrtnbtn.BackColor = Color.FromArgb(0, 64, 64);
            cgstsrtnbtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstsrtnbtn.FlatAppearance.BorderColor = Color.White;
            cgstsrtnbtn.FlatAppearance.BorderSize = 0;
            cgstsrtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            cgstsrtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            cgstsrtnbtn.FlatStyle = FlatStyle.Flat;
            cgstsrtnbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstsrtnbtn.ForeColor = Color.White;
            cgstsrtnbtn.Location = new Point(253, 147);
            cgstsrtnbtn.Name = "cgstsrtnbtn";
            cgstsrtnbtn.Size = new Size(31, 20);
            cgstsrtnbtn.TabIndex = 622;
            cgstsrtnbtn.Text = ">>";
            cgstsrtnbtn.UseVisualStyleBackColor = false;
            // 
            // cgstsalesbtn
            // 
            cgstsalesbtn.BackColor = Color.FromArgb(0, 64, 64);
            cgstsalesbtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstsalesbtn.FlatAppearance.BorderColor = Color.White;
            cgstsalesbtn.FlatAppearance.BorderSize = 0;
            cgstsalesbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            cgstsalesbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            cgstsalesbtn.FlatStyle = FlatStyle.Flat;
            cgstsalesbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstsalesbtn.ForeColor = Color.White;
            cgstsalesbtn.Location = new Point(253, 126);
            cgstsalesbtn.Name = "cgstsalesbtn";
            cgstsalesbtn.Size = new Size(31, 20);
            cgstsalesbtn.TabIndex = 621;
            cgstsalesbtn.Text = ">>";
            cgstsalesbtn.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            Button13.BackColor = Color.FromArgb(0, 64, 64);
            Button13.BackgroundImageLayout = ImageLayout.Stretch;
            Button13.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.BorderSize = 0;
            Button13.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button13.FlatStyle = FlatStyle.Flat;
            Button13.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button13.ForeColor = Color.White;
            Button13.Location = new Point(253, 96);
            Button13.Name = "Button13";
            Button13.Size = new Size(31, 20);
            Button13.TabIndex = 620;
            Button13.TextAlign = ContentAlignment.MiddleRight;
            Button13.UseVisualStyleBackColor = false;
            // 
            // sgstprtnbtn
            // 
            sgstprtnbtn.BackColor = Color.FromArgb(0, 64, 64);
            sgstprtnbtn.BackgroundImageLayout = ImageLayout.Stretch;
            sgstprtnbtn.FlatAppearance.BorderColor = Color.White;
            sgstprtnbtn.FlatAppearance.BorderSize = 0;
            sgstprtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            sgstprtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            sgstprtnbtn.FlatStyle = FlatStyle.Flat;
            sgstprtnbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstprtnbtn.ForeColor = Color.White;
            sgstprtnbtn.Location = new Point(253, 75);
            sgstprtnbtn.Name = "sgstprtnbtn";
            sgstprtnbtn.Size = new Size(31, 20);
            sgstprtnbtn.TabIndex = 619;
            sgstprtnbtn.Text = ">>";
            sgstprtnbtn.UseVisualStyleBackColor = false;
            // 
            // sgstpurbtn
            // 
            sgstpurbtn.BackColor = Color.FromArgb(0, 64, 64);
            sgstpurbtn.BackgroundImageLayout = ImageLayout.Stretch;
            sgstpurbtn.FlatAppearance.BorderColor = Color.White;
            sgstpurbtn.FlatAppearance.BorderSize = 0;
            sgstpurbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            sgstpurbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            sgstpurbtn.FlatStyle = FlatStyle.Flat;
            sgstpurbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstpurbtn.ForeColor = Color.White;
            sgstpurbtn.Location = new Point(253, 54);
            sgstpurbtn.Name = "sgstpurbtn";
            sgstpurbtn.Size = new Size(31, 20);
            sgstpurbtn.TabIndex = 618;
            sgstpurbtn.Text = ">>";
            sgstpurbtn.UseVisualStyleBackColor = false;
            // 
            // sgstsrtnbtn2
            // 
            sgstsrtnbtn2.BackColor = Color.FromArgb(0, 64, 64);
            sgstsrtnbtn2.BackgroundImageLayout = ImageLayout.Stretch;
            sgstsrtnbtn2.FlatAppearance.BorderColor = Color.White;
            sgstsrtnbtn2.FlatAppearance.BorderSize = 0;
            sgstsrtnbtn2.FlatAppearance.MouseDownBackColor = Color.Olive;
            sgstsrtnbtn2.FlatAppearance.MouseOverBackColor = Color.Olive;
            sgstsrtnbtn2.FlatStyle = FlatStyle.Flat;
            sgstsrtnbtn2.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstsrtnbtn2.ForeColor = Color.White;
            sgstsrtnbtn2.Location = new Point(253, 33);
            sgstsrtnbtn2.Name = "sgstsrtnbtn2";
            sgstsrtnbtn2.Size = new Size(31, 20);
            sgstsrtnbtn2.TabIndex = 617;
            sgstsrtnbtn2.Text = ">>";
            sgstsrtnbtn2.UseVisualStyleBackColor = false;
            // 
            // totalgstpnl
            // 
            totalgstpnl.Controls.Add(Button8);
            totalgstpnl.Controls.Add(grosstotal);
            totalgstpnl.Controls.Add(Button86);
            totalgstpnl.Controls.Add(taxabletotal);
            totalgstpnl.Controls.Add(Button88);
            totalgstpnl.Controls.Add(disccounttotal);
            totalgstpnl.Controls.Add(Button94);
            totalgstpnl.Controls.Add(sgst2);
            totalgstpnl.Controls.Add(Button92);
            totalgstpnl.Controls.Add(igst2);
            totalgstpnl.Controls.Add(Button90);
            totalgstpnl.Controls.Add(cgst2);
            totalgstpnl.Controls.Add(Button96);
            totalgstpnl.Controls.Add(cess2);
            totalgstpnl.Controls.Add(Button98);
            totalgstpnl.Controls.Add(totalgst2);
            totalgstpnl.Location = new Point(909, 483);
            totalgstpnl.Name = "totalgstpnl";
            totalgstpnl.Size = new Size(372, 93);
            totalgstpnl.TabIndex = 613;
            // 
            // Button8
            // 
            Button8.BackColor = Color.FromArgb(0, 64, 64);
            Button8.BackgroundImageLayout = ImageLayout.Stretch;
            Button8.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button8.FlatStyle = FlatStyle.Flat;
            Button8.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button8.ForeColor = Color.White;
            Button8.Location = new Point(3, 3);
            Button8.Name = "Button8";
            Button8.Size = new Size(76, 20);
            Button8.TabIndex = 568;
            Button8.Text = "Gross";
            Button8.TextAlign = ContentAlignment.MiddleLeft;
            Button8.UseVisualStyleBackColor = false;
            // 
            // grosstotal
            // 
            grosstotal.BackColor = Color.DarkSlateGray;
            grosstotal.BackgroundImageLayout = ImageLayout.Stretch;
            grosstotal.FlatAppearance.BorderColor = Color.DarkSlateGray;
            grosstotal.FlatAppearance.BorderSize = 0;
            grosstotal.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            grosstotal.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            grosstotal.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            grosstotal.FlatStyle = FlatStyle.Flat;
            grosstotal.Font = new Font("Microsoft Sans Serif", 8.25f);
            grosstotal.ForeColor = Color.White;
            grosstotal.Location = new Point(79, 3);
            grosstotal.Name = "grosstotal";
            grosstotal.Size = new Size(102, 20);
            grosstotal.TabIndex = 569;
            grosstotal.Text = "0";
            grosstotal.TextAlign = ContentAlignment.MiddleRight;
            grosstotal.UseVisualStyleBackColor = false;
            // 
            // Button86
            // 
            Button86.BackColor = Color.FromArgb(0, 64, 64);
            Button86.BackgroundImageLayout = ImageLayout.Stretch;
            Button86.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button86.FlatAppearance.BorderSize = 0;
            Button86.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button86.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button86.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button86.FlatStyle = FlatStyle.Flat;
            Button86.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button86.ForeColor = Color.White;
            Button86.Location = new Point(3, 45);
            Button86.Name = "Button86";
            Button86.Size = new Size(76, 21);
            Button86.TabIndex = 570;
            Button86.Text = "Taxable";
            Button86.TextAlign = ContentAlignment.MiddleLeft;
            Button86.UseVisualStyleBackColor = false;
            // 
            // taxabletotal
            // 
            taxabletotal.BackColor = Color.DarkSlateGray;
            taxabletotal.BackgroundImageLayout = ImageLayout.Stretch;
            taxabletotal.FlatAppearance.BorderColor = Color.DarkSlateGray;
            taxabletotal.FlatAppearance.BorderSize = 0;
            taxabletotal.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            taxabletotal.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            taxabletotal.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            taxabletotal.FlatStyle = FlatStyle.Flat;
            taxabletotal.Font = new Font("Microsoft Sans Serif", 8.25f);
            taxabletotal.ForeColor = Color.White;
            taxabletotal.Location = new Point(79, 45);
            taxabletotal.Name = "taxabletotal";
            taxabletotal.Size = new Size(102, 21);
            taxabletotal.TabIndex = 571;
            taxabletotal.Text = "0";
            taxabletotal.TextAlign = ContentAlignment.MiddleRight;
            taxabletotal.UseVisualStyleBackColor = false;
            // 
            // Button88
            // 
            Button88.BackColor = Color.FromArgb(0, 64, 64);
            Button88.BackgroundImageLayout = ImageLayout.Stretch;
            Button88.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button88.FlatAppearance.BorderSize = 0;
            Button88.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button88.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button88.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button88.FlatStyle = FlatStyle.Flat;
            Button88.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button88.ForeColor = Color.White;
            Button88.Location = new Point(3, 24);
            Button88.Name = "Button88";
            Button88.Size = new Size(76, 20);
            Button88.TabIndex = 572;
            Button88.Text = "Discount";
            Button88.TextAlign = ContentAlignment.MiddleLeft;
            Button88.UseVisualStyleBackColor = false;
            // 
            // disccounttotal
            // 
            disccounttotal.BackColor = Color.DarkSlateGray;
            disccounttotal.BackgroundImageLayout = ImageLayout.Stretch;
            disccounttotal.FlatAppearance.BorderColor = Color.DarkSlateGray;
            disccounttotal.FlatAppearance.BorderSize = 0;
            disccounttotal.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            disccounttotal.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            disccounttotal.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            disccounttotal.FlatStyle = FlatStyle.Flat;
            disccounttotal.Font = new Font("Microsoft Sans Serif", 8.25f);
            disccounttotal.ForeColor = Color.White;
            disccounttotal.Location = new Point(79, 24);
            disccounttotal.Name = "disccounttotal";
            disccounttotal.Size = new Size(102, 20);
            disccounttotal.TabIndex = 573;
            disccounttotal.Text = "0";
            disccounttotal.TextAlign = ContentAlignment.MiddleRight;
            disccounttotal.UseVisualStyleBackColor = false;
            // 
            // Button94
            // 
            Button94.BackColor = Color.FromArgb(0, 64, 64);
            Button94.BackgroundImageLayout = ImageLayout.Stretch;
            Button94.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button94.FlatAppearance.BorderSize = 0;
            Button94.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button94.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button94.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button94.FlatStyle = FlatStyle.Flat;
            Button94.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button94.ForeColor = Color.White;
            Button94.Location = new Point(191, 3);
            Button94.Name = "Button94";
            Button94.Size = new Size(76, 20);
            Button94.TabIndex = 574;
            Button94.Text = "S - GST";
            Button94.TextAlign = ContentAlignment.MiddleLeft;
            Button94.UseVisualStyleBackColor = false;
            // 
            // sgst2
            // 
            sgst2.BackColor = Color.DarkSlateGray;
            sgst2.BackgroundImageLayout = ImageLayout.Stretch;
            sgst2.FlatAppearance.BorderColor = Color.DarkSlateGray;
            sgst2.FlatAppearance.BorderSize = 0;
            sgst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            sgst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            sgst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            sgst2.FlatStyle = FlatStyle.Flat;
            sgst2.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgst2.ForeColor = Color.White;
            sgst2.Location = new Point(267, 3);
            sgst2.Name = "sgst2";
            sgst2.Size = new Size(102, 20);
            sgst2.TabIndex = 575;
            sgst2.Text = "0";
            sgst2.TextAlign = ContentAlignment.MiddleRight;
            sgst2.UseVisualStyleBackColor = false;
            // 
            // Button92
            // 
            Button92.BackColor = Color.FromArgb(0, 64, 64);
            Button92.BackgroundImageLayout = ImageLayout.Stretch;
            Button92.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button92.FlatAppearance.BorderSize = 0;
            Button92.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button92.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button92.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button92.FlatStyle = FlatStyle.Flat;
            Button92.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button92.ForeColor = Color.White;
            Button92.Location = new Point(191, 45);
            Button92.Name = "Button92";
            Button92.Size = new Size(76, 20);
            Button92.TabIndex = 576;
            Button92.Text = "I - GST";
            Button92.TextAlign = ContentAlignment.MiddleLeft;
            Button92.UseVisualStyleBackColor = false;
            // 
            // igst2
            // 
            igst2.BackColor = Color.DarkSlateGray;
            igst2.BackgroundImageLayout = ImageLayout.Stretch;
            igst2.FlatAppearance.BorderColor = Color.DarkSlateGray;
            igst2.FlatAppearance.BorderSize = 0;
            igst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            igst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            igst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            igst2.FlatStyle = FlatStyle.Flat;
            igst2.Font = new Font("Microsoft Sans Serif", 8.25f);
            igst2.ForeColor = Color.White;
            igst2.Location = new Point(267, 45);
            igst2.Name = "igst2";
            igst2.Size = new Size(102, 20);
            igst2.TabIndex = 577;
            igst2.Text = "0";
            igst2.TextAlign = ContentAlignment.MiddleRight;
            igst2.UseVisualStyleBackColor = false;
            // 
            // Button90
            // 
            Button90.BackColor = Color.FromArgb(0, 64, 64);
            Button90.BackgroundImageLayout = ImageLayout.Stretch;
            Button90.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button90.FlatAppearance.BorderSize = 0;
            Button90.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button90.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button90.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button90.FlatStyle = FlatStyle.Flat;
            Button90.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button90.ForeColor = Color.White;
            Button90.Location = new Point(191, 24);
            Button90.Name = "Button90";
            Button90.Size = new Size(76, 20);
            Button90.TabIndex = 578;
            Button90.Text = "C - GST";
            Button90.TextAlign = ContentAlignment.MiddleLeft;
            Button90.UseVisualStyleBackColor = false;
            // 
            // cgst2
            // 
            cgst2.BackColor = Color.DarkSlateGray;
            cgst2.BackgroundImageLayout = ImageLayout.Stretch;
            cgst2.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cgst2.FlatAppearance.BorderSize = 0;
            cgst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cgst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cgst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cgst2.FlatStyle = FlatStyle.Flat;
            cgst2.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgst2.ForeColor = Color.White;
            cgst2.Location = new Point(267, 24);
            cgst2.Name = "cgst2";
            cgst2.Size = new Size(102, 20);
            cgst2.TabIndex = 579;
            cgst2.Text = "0";
            cgst2.TextAlign = ContentAlignment.MiddleRight;
            cgst2.UseVisualStyleBackColor = false;
            // 
            // Button96
            // 
            Button96.BackColor = Color.FromArgb(0, 64, 64);
            Button96.BackgroundImageLayout = ImageLayout.Stretch;
            Button96.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button96.FlatAppearance.BorderSize = 0;
            Button96.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button96.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button96.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button96.FlatStyle = FlatStyle.Flat;
            Button96.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button96.ForeColor = Color.White;
            Button96.Location = new Point(191, 66);
            Button96.Name = "Button96";
            Button96.Size = new Size(76, 20);
            Button96.TabIndex = 580;
            Button96.Text = "Cess";
            Button96.TextAlign = ContentAlignment.MiddleLeft;
            Button96.UseVisualStyleBackColor = false;
            // 
            // cess2
            // 
            cess2.BackColor = Color.DarkSlateGray;
            cess2.BackgroundImageLayout = ImageLayout.Stretch;
            cess2.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cess2.FlatAppearance.BorderSize = 0;
            cess2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cess2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cess2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cess2.FlatStyle = FlatStyle.Flat;
            cess2.Font = new Font("Microsoft Sans Serif", 8.25f);
            cess2.ForeColor = Color.White;
            cess2.Location = new Point(267, 66);
            cess2.Name = "cess2";
            cess2.Size = new Size(102, 20);
            cess2.TabIndex = 581;
            cess2.Text = "0";
            cess2.TextAlign = ContentAlignment.MiddleRight;
            cess2.UseVisualStyleBackColor = false;
            // 
            // Button98
            // 
            Button98.BackColor = Color.FromArgb(0, 64, 64);
            Button98.BackgroundImageLayout = ImageLayout.Stretch;
            Button98.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button98.FlatAppearance.BorderSize = 0;
            Button98.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button98.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button98.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button98.FlatStyle = FlatStyle.Flat;
            Button98.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button98.ForeColor = Color.White;
            Button98.Location = new Point(3, 67);
            Button98.Name = "Button98";
            Button98.Size = new Size(76, 21);
            Button98.TabIndex = 582;
            Button98.Text = "Total GST";
            Button98.TextAlign = ContentAlignment.MiddleLeft;
            Button98.UseVisualStyleBackColor = false;
            // 
            // totalgst2
            // 
            totalgst2.BackColor = Color.DarkSlateGray;
            totalgst2.BackgroundImageLayout = ImageLayout.Stretch;
            totalgst2.FlatAppearance.BorderColor = Color.DarkSlateGray;
            totalgst2.FlatAppearance.BorderSize = 0;
            totalgst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            totalgst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            totalgst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            totalgst2.FlatStyle = FlatStyle.Flat;
            totalgst2.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalgst2.ForeColor = Color.White;
            totalgst2.Location = new Point(79, 67);
            totalgst2.Name = "totalgst2";
            totalgst2.Size = new Size(102, 21);
            totalgst2.TabIndex = 583;
            totalgst2.Text = "0";
            totalgst2.TextAlign = ContentAlignment.MiddleRight;
            totalgst2.UseVisualStyleBackColor = false;
            // 
            // sgstsalesbtn
            // 
            sgstsalesbtn.BackColor = Color.FromArgb(0, 64, 64);
            sgstsalesbtn.BackgroundImageLayout = ImageLayout.Stretch;
            sgstsalesbtn.FlatAppearance.BorderColor = Color.White;
            sgstsalesbtn.FlatAppearance.BorderSize = 0;
            sgstsalesbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            sgstsalesbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            sgstsalesbtn.FlatStyle = FlatStyle.Flat;
            sgstsalesbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstsalesbtn.ForeColor = Color.White;
            sgstsalesbtn.Location = new Point(253, 12);
            sgstsalesbtn.Name = "sgstsalesbtn";
            sgstsalesbtn.Size = new Size(31, 20);
            sgstsalesbtn.TabIndex = 584;
            sgstsalesbtn.Text = ">>";
            sgstsalesbtn.UseVisualStyleBackColor = false;
            // 
            // sgstpurchase
            // 
            sgstpurchase.BackColor = Color.DarkSlateGray;
            sgstpurchase.BackgroundImageLayout = ImageLayout.Stretch;
            sgstpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray;
            sgstpurchase.FlatAppearance.BorderSize = 0;
            sgstpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            sgstpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            sgstpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            sgstpurchase.FlatStyle = FlatStyle.Flat;
            sgstpurchase.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstpurchase.ForeColor = Color.White;
            sgstpurchase.Location = new Point(150, 54);
            sgstpurchase.Name = "sgstpurchase";
            sgstpurchase.Size = new Size(103, 20);
            sgstpurchase.TabIndex = 474;
            sgstpurchase.Text = "0";
            sgstpurchase.TextAlign = ContentAlignment.MiddleRight;
            sgstpurchase.UseVisualStyleBackColor = false;
            // 
            // Button45
            // 
            Button45.BackColor = Color.DarkSlateGray;
            Button45.BackgroundImageLayout = ImageLayout.Stretch;
            Button45.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button45.FlatAppearance.BorderSize = 0;
            Button45.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button45.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button45.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button45.FlatStyle = FlatStyle.Flat;
            Button45.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button45.ForeColor = Color.White;
            Button45.Location = new Point(62, 261);
            Button45.Name = "Button45";
            Button45.Size = new Size(88, 20);
            Button45.TabIndex = 531;
            Button45.Text = "Sales Rtn";
            Button45.TextAlign = ContentAlignment.MiddleLeft;
            Button45.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = Color.DarkSlateGray;
            Button4.BackgroundImageLayout = ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button4.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button4.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button4.FlatStyle = FlatStyle.Flat;
            Button4.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button4.ForeColor = Color.White;
            Button4.Location = new Point(62, 12);
            Button4.Name = "Button4";
            Button4.Size = new Size(88, 20);
            Button4.TabIndex = 475;
            Button4.Text = "Sales";
            Button4.TextAlign = ContentAlignment.MiddleLeft;
            Button4.UseVisualStyleBackColor = false;
            // 
            // igstrtn
            // 
            igstrtn.BackColor = Color.DarkSlateGray;
            igstrtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstrtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            igstrtn.FlatAppearance.BorderSize = 0;
            igstrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            igstrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            igstrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            igstrtn.FlatStyle = FlatStyle.Flat;
            igstrtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstrtn.ForeColor = Color.White;
            igstrtn.Location = new Point(150, 261);
            igstrtn.Name = "igstrtn";
            igstrtn.Size = new Size(103, 20);
            igstrtn.TabIndex = 530;
            igstrtn.Text = "0";
            igstrtn.TextAlign = ContentAlignment.MiddleRight;
            igstrtn.UseVisualStyleBackColor = false;
            // 
            // igstprtn
            // 
            igstprtn.BackColor = Color.DarkSlateGray;
            igstprtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstprtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            igstprtn.FlatAppearance.BorderSize = 0;
            igstprtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            igstprtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            igstprtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            igstprtn.FlatStyle = FlatStyle.Flat;
            igstprtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstprtn.ForeColor = Color.White;
            igstprtn.Location = new Point(150, 303);
            igstprtn.Name = "igstprtn";
            igstprtn.Size = new Size(103, 20);
            igstprtn.TabIndex = 532;
            igstprtn.Text = "0";
            igstprtn.TextAlign = ContentAlignment.MiddleRight;
            igstprtn.UseVisualStyleBackColor = false;
            // 
            // Button3
            // 
            Button3.BackColor = Color.DarkSlateGray;
            Button3.BackgroundImageLayout = ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button3.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button3.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button3.FlatStyle = FlatStyle.Flat;
            Button3.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button3.ForeColor = Color.White;
            Button3.Location = new Point(62, 54);
            Button3.Name = "Button3";
            Button3.Size = new Size(88, 20);
            Button3.TabIndex = 476;
            Button3.Text = "Purchase";
            Button3.TextAlign = ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // igstpay
            // 
            igstpay.BackColor = Color.FromArgb(0, 64, 64);
            igstpay.BackgroundImageLayout = ImageLayout.Stretch;
            igstpay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            igstpay.FlatAppearance.BorderSize = 0;
            igstpay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            igstpay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            igstpay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            igstpay.FlatStyle = FlatStyle.Flat;
            igstpay.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstpay.ForeColor = Color.White;
            igstpay.Location = new Point(150, 324);
            igstpay.Name = "igstpay";
            igstpay.Size = new Size(103, 20);
            igstpay.TabIndex = 529;
            igstpay.Text = "0";
            igstpay.TextAlign = ContentAlignment.MiddleRight;
            igstpay.UseVisualStyleBackColor = false;
            // 
            // Button43
            // 
            Button43.BackColor = Color.DarkSlateGray;
            Button43.BackgroundImageLayout = ImageLayout.Stretch;
            Button43.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button43.FlatAppearance.BorderSize = 0;
            Button43.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button43.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button43.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button43.FlatStyle = FlatStyle.Flat;
            Button43.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button43.ForeColor = Color.White;
            Button43.Location = new Point(62, 303);
            Button43.Name = "Button43";
            Button43.Size = new Size(88, 20);
            Button43.TabIndex = 533;
            Button43.Text = "Purchase Rtn";
            Button43.TextAlign = ContentAlignment.MiddleLeft;
            Button43.UseVisualStyleBackColor = false;
            // 
            // Button5
            // 
            Button5.BackColor = Color.FromArgb(0, 64, 64);
            Button5.BackgroundImageLayout = ImageLayout.Stretch;
            Button5.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button5.FlatStyle = FlatStyle.Flat;
            Button5.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button5.ForeColor = Color.White;
            Button5.Location = new Point(62, 96);
            Button5.Name = "Button5";
            Button5.Size = new Size(88, 20);
            Button5.TabIndex = 477;
            Button5.Text = "S - GST Payable";
            Button5.TextAlign = ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // Button48
            // 
            Button48.BackColor = Color.FromArgb(0, 64, 64);
            Button48.BackgroundImageLayout = ImageLayout.Stretch;
            Button48.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button48.FlatAppearance.BorderSize = 0;
            Button48.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button48.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button48.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button48.FlatStyle = FlatStyle.Flat;
            Button48.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button48.ForeColor = Color.White;
            Button48.Location = new Point(62, 324);
            Button48.Name = "Button48";
            Button48.Size = new Size(88, 20);
            Button48.TabIndex = 528;
            Button48.Text = "I-GST Payable";
            Button48.TextAlign = ContentAlignment.MiddleLeft;
            Button48.UseVisualStyleBackColor = false;
            // 
            // Button73
            // 
            Button73.BackColor = Color.DarkSlateGray;
            Button73.BackgroundImageLayout = ImageLayout.Stretch;
            Button73.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button73.FlatAppearance.BorderSize = 0;
            Button73.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button73.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button73.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button73.FlatStyle = FlatStyle.Flat;
            Button73.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button73.ForeColor = Color.White;
            Button73.Location = new Point(62, 532);
            Button73.Name = "Button73";
            Button73.Size = new Size(88, 20);
            Button73.TabIndex = 563;
            Button73.Text = "Purchase Rtn";
            Button73.TextAlign = ContentAlignment.MiddleLeft;
            Button73.UseVisualStyleBackColor = false;
            // 
            // sgstpayable
            // 
            sgstpayable.BackColor = Color.FromArgb(0, 64, 64);
            sgstpayable.BackgroundImageLayout = ImageLayout.Stretch;
            sgstpayable.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            sgstpayable.FlatAppearance.BorderSize = 0;
            sgstpayable.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            sgstpayable.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            sgstpayable.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            sgstpayable.FlatStyle = FlatStyle.Flat;
            sgstpayable.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstpayable.ForeColor = Color.White;
            sgstpayable.Location = new Point(150, 96);
            sgstpayable.Name = "sgstpayable";
            sgstpayable.Size = new Size(103, 20);
            sgstpayable.TabIndex = 478;
            sgstpayable.Text = "0";
            sgstpayable.TextAlign = ContentAlignment.MiddleRight;
            sgstpayable.UseVisualStyleBackColor = false;
            // 
            // Button49
            // 
            Button49.BackColor = Color.DarkSlateGray;
            Button49.BackgroundImageLayout = ImageLayout.Stretch;
            Button49.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button49.FlatAppearance.BorderSize = 0;
            Button49.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button49.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button49.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button49.FlatStyle = FlatStyle.Flat;
            Button49.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button49.ForeColor = Color.White;
            Button49.Location = new Point(62, 282);
            Button49.Name = "Button49";
            Button49.Size = new Size(88, 20);
            Button49.TabIndex = 527;
            Button49.Text = "Purchase";
            Button49.TextAlign = ContentAlignment.MiddleLeft;
            Button49.UseVisualStyleBackColor = false;
            // 
            // totalprtn
            // 
            totalprtn.BackColor = Color.DarkSlateGray;
            totalprtn.BackgroundImageLayout = ImageLayout.Stretch;
            totalprtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            totalprtn.FlatAppearance.BorderSize = 0;
            totalprtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            totalprtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            totalprtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            totalprtn.FlatStyle = FlatStyle.Flat;
            totalprtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalprtn.ForeColor = Color.White;
            totalprtn.Location = new Point(150, 532);
            totalprtn.Name = "totalprtn";
            totalprtn.Size = new Size(103, 20);
            totalprtn.TabIndex = 562;
            totalprtn.Text = "0";
            totalprtn.TextAlign = ContentAlignment.MiddleRight;
            totalprtn.UseVisualStyleBackColor = false;
            // 
            // sgstsrtn
            // 
            sgstsrtn.BackColor = Color.DarkSlateGray;
            sgstsrtn.BackgroundImageLayout = ImageLayout.Stretch;
            sgstsrtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            sgstsrtn.FlatAppearance.BorderSize = 0;
            sgstsrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            sgstsrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            sgstsrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            sgstsrtn.FlatStyle = FlatStyle.Flat;
            sgstsrtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstsrtn.ForeColor = Color.White;
            sgstsrtn.Location = new Point(150, 33);
            sgstsrtn.Name = "sgstsrtn";
            sgstsrtn.Size = new Size(103, 20);
            sgstsrtn.TabIndex = 500;
            sgstsrtn.Text = "0";
            sgstsrtn.TextAlign = ContentAlignment.MiddleRight;
            sgstsrtn.UseVisualStyleBackColor = false;
            // 
            // Button50
            // 
            Button50.BackColor = Color.DarkSlateGray;
            Button50.BackgroundImageLayout = ImageLayout.Stretch;
            Button50.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button50.FlatAppearance.BorderSize = 0;
            Button50.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button50.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button50.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button50.FlatStyle = FlatStyle.Flat;
            Button50.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button50.ForeColor = Color.White;
            Button50.Location = new Point(62, 240);
            Button50.Name = "Button50";
            Button50.Size = new Size(88, 20);
            Button50.TabIndex = 526;
            Button50.Text = "Sales";
            Button50.TextAlign = ContentAlignment.MiddleLeft;
            Button50.UseVisualStyleBackColor = false;
            // 
            // Button75
            // 
            Button75.BackColor = Color.DarkSlateGray;
            Button75.BackgroundImageLayout = ImageLayout.Stretch;
            Button75.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button75.FlatAppearance.BorderSize = 0;
            Button75.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button75.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button75.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button75.FlatStyle = FlatStyle.Flat;
            Button75.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button75.ForeColor = Color.White;
            Button75.Location = new Point(62, 490);
            Button75.Name = "Button75";
            Button75.Size = new Size(88, 20);
            Button75.TabIndex = 561;
            Button75.Text = "Sales Rtn";
            Button75.TextAlign = ContentAlignment.MiddleLeft;
            Button75.UseVisualStyleBackColor = false;
            // 
            // Button37
            // 
            Button37.BackColor = Color.DarkSlateGray;
            Button37.BackgroundImageLayout = ImageLayout.Stretch;
            Button37.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button37.FlatAppearance.BorderSize = 0;
            Button37.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button37.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button37.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button37.FlatStyle = FlatStyle.Flat;
            Button37.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button37.ForeColor = Color.White;
            Button37.Location = new Point(62, 33);
            Button37.Name = "Button37";
            Button37.Size = new Size(88, 20);
            Button37.TabIndex = 501;
            Button37.Text = "Sales Rtn";
            Button37.TextAlign = ContentAlignment.MiddleLeft;
            Button37.UseVisualStyleBackColor = false;
            // 
            // igstpurchase
            // 
            igstpurchase.BackColor = Color.DarkSlateGray;
            igstpurchase.BackgroundImageLayout = ImageLayout.Stretch;
            igstpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray;
            igstpurchase.FlatAppearance.BorderSize = 0;
            igstpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            igstpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            igstpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            igstpurchase.FlatStyle = FlatStyle.Flat;
            igstpurchase.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstpurchase.ForeColor = Color.White;
            igstpurchase.Location = new Point(150, 282);
            igstpurchase.Name = "igstpurchase";
            igstpurchase.Size = new Size(103, 20);
            igstpurchase.TabIndex = 525;
            igstpurchase.Text = "0";
            igstpurchase.TextAlign = ContentAlignment.MiddleRight;
            igstpurchase.UseVisualStyleBackColor = false;
            // 
            // totalsrtn
            // 
            totalsrtn.BackColor = Color.DarkSlateGray;
            totalsrtn.BackgroundImageLayout = ImageLayout.Stretch;
            totalsrtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            totalsrtn.FlatAppearance.BorderSize = 0;
            totalsrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            totalsrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            totalsrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            totalsrtn.FlatStyle = FlatStyle.Flat;
            totalsrtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalsrtn.ForeColor = Color.White;
            totalsrtn.Location = new Point(150, 490);
            totalsrtn.Name = "totalsrtn";
            totalsrtn.Size = new Size(103, 20);
            totalsrtn.TabIndex = 560;
            totalsrtn.Text = "0";
            totalsrtn.TextAlign = ContentAlignment.MiddleRight;
            totalsrtn.UseVisualStyleBackColor = false;
            // 
            // sgstpurrtn
            // 
            sgstpurrtn.BackColor = Color.DarkSlateGray;
            sgstpurrtn.BackgroundImageLayout = ImageLayout.Stretch;
            sgstpurrtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            sgstpurrtn.FlatAppearance.BorderSize = 0;
            sgstpurrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            sgstpurrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            sgstpurrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            sgstpurrtn.FlatStyle = FlatStyle.Flat;
            sgstpurrtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            sgstpurrtn.ForeColor = Color.White;
            sgstpurrtn.Location = new Point(150, 75);
            sgstpurrtn.Name = "sgstpurrtn";
            sgstpurrtn.Size = new Size(103, 20);
            sgstpurrtn.TabIndex = 502;
            sgstpurrtn.Text = "0";
            sgstpurrtn.TextAlign = ContentAlignment.MiddleRight;
            sgstpurrtn.UseVisualStyleBackColor = false;
            // 
            // igstgenbtn
            // 
            igstgenbtn.BackColor = Color.FromArgb(0, 64, 64);
            igstgenbtn.BackgroundImageLayout = ImageLayout.Stretch;
            igstgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            igstgenbtn.FlatAppearance.BorderSize = 0;
            igstgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            igstgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            igstgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            igstgenbtn.FlatStyle = FlatStyle.Flat;
            igstgenbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstgenbtn.ForeColor = Color.White;
            igstgenbtn.Location = new Point(5, 240);
            igstgenbtn.Name = "igstgenbtn";
            igstgenbtn.Size = new Size(56, 104);
            igstgenbtn.TabIndex = 524;
            igstgenbtn.Text = "I - GST";
            igstgenbtn.TextAlign = ContentAlignment.MiddleLeft;
            igstgenbtn.UseVisualStyleBackColor = false;
            // 
            // totalpay
            // 
            totalpay.BackColor = Color.FromArgb(0, 64, 64);
            totalpay.BackgroundImageLayout = ImageLayout.Stretch;
            totalpay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            totalpay.FlatAppearance.BorderSize = 0;
            totalpay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            totalpay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            totalpay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            totalpay.FlatStyle = FlatStyle.Flat;
            totalpay.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalpay.ForeColor = Color.White;
            totalpay.Location = new Point(150, 553);
            totalpay.Name = "totalpay";
            totalpay.Size = new Size(103, 20);
            totalpay.TabIndex = 559;
            totalpay.Text = "0";
            totalpay.TextAlign = ContentAlignment.MiddleRight;
            totalpay.UseVisualStyleBackColor = false;
            // 
            // cesssales
            // 
            cesssales.BackColor = Color.DarkSlateGray;
            cesssales.BackgroundImageLayout = ImageLayout.Stretch;
            cesssales.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cesssales.FlatAppearance.BorderSize = 0;
            cesssales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cesssales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cesssales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cesssales.FlatStyle = FlatStyle.Flat;
            cesssales.Font = new Font("Microsoft Sans Serif", 8.25f);
            cesssales.ForeColor = Color.White;
            cesssales.Location = new Point(150, 354);
            cesssales.Name = "cesssales";
            cesssales.Size = new Size(103, 20);
            cesssales.TabIndex = 538;
            cesssales.Text = "0";
            cesssales.TextAlign = ContentAlignment.MiddleRight;
            cesssales.UseVisualStyleBackColor = false;
            // 
            // Button39
            // 
            Button39.BackColor = Color.DarkSlateGray;
            Button39.BackgroundImageLayout = ImageLayout.Stretch;
            Button39.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button39.FlatAppearance.BorderSize = 0;
            Button39.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button39.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button39.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button39.FlatStyle = FlatStyle.Flat;
            Button39.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button39.ForeColor = Color.White;
            Button39.Location = new Point(62, 75);
            Button39.Name = "Button39";
            Button39.Size = new Size(88, 20);
            Button39.TabIndex = 503;
            Button39.Text = "Purchase Rtn";
            Button39.TextAlign = ContentAlignment.MiddleLeft;
            Button39.UseVisualStyleBackColor = false;
            // 
            // igstsales
            // 
            igstsales.BackColor = Color.DarkSlateGray;
            igstsales.BackgroundImageLayout = ImageLayout.Stretch;
            igstsales.FlatAppearance.BorderColor = Color.DarkSlateGray;
            igstsales.FlatAppearance.BorderSize = 0;
            igstsales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            igstsales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            igstsales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            igstsales.FlatStyle = FlatStyle.Flat;
            igstsales.Font = new Font("Microsoft Sans Serif", 8.25f);
            igstsales.ForeColor = Color.White;
            igstsales.Location = new Point(150, 240);
            igstsales.Name = "igstsales";
            igstsales.Size = new Size(103, 20);
            igstsales.TabIndex = 523;
            igstsales.Text = "0";
            igstsales.TextAlign = ContentAlignment.MiddleRight;
            igstsales.UseVisualStyleBackColor = false;
            // 
            // Button79
            // 
            Button79.BackColor = Color.FromArgb(0, 64, 64);
            Button79.BackgroundImageLayout = ImageLayout.Stretch;
            Button79.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button79.FlatAppearance.BorderSize = 0;
            Button79.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button79.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button79.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button79.FlatStyle = FlatStyle.Flat;
            Button79.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button79.ForeColor = Color.White;
            Button79.Location = new Point(62, 553);
            Button79.Name = "Button79";
            Button79.Size = new Size(88, 20);
            Button79.TabIndex = 558;
            Button79.Text = "GST Payable";
            Button79.TextAlign = ContentAlignment.MiddleLeft;
            Button79.UseVisualStyleBackColor = false;
            // 
            // cessgenbtn
            // 
            cessgenbtn.BackColor = Color.FromArgb(0, 64, 64);
            cessgenbtn.BackgroundImageLayout = ImageLayout.Stretch;
            cessgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            cessgenbtn.FlatAppearance.BorderSize = 0;
            cessgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            cessgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            cessgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            cessgenbtn.FlatStyle = FlatStyle.Flat;
            cessgenbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cessgenbtn.ForeColor = Color.White;
            cessgenbtn.Location = new Point(5, 354);
            cessgenbtn.Name = "cessgenbtn";
            cessgenbtn.Size = new Size(56, 104);
            cessgenbtn.TabIndex = 539;
            cessgenbtn.Text = "Cess";
            cessgenbtn.TextAlign = ContentAlignment.MiddleLeft;
            cessgenbtn.UseVisualStyleBackColor = false;
            // 
            // Button80
            // 
            Button80.BackColor = Color.DarkSlateGray;
            Button80.BackgroundImageLayout = ImageLayout.Stretch;
            Button80.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button80.FlatAppearance.BorderSize = 0;
            Button80.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button80.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button80.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button80.FlatStyle = FlatStyle.Flat;
            Button80.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button80.ForeColor = Color.White;
            Button80.Location = new Point(62, 511);
            Button80.Name = "Button80";
            Button80.Size = new Size(88, 20);
            Button80.TabIndex = 557;
            Button80.Text = "Purchase";
            Button80.TextAlign = ContentAlignment.MiddleLeft;
            Button80.UseVisualStyleBackColor = false;
            // 
            // cesspurchase
            // 
            cesspurchase.BackColor = Color.DarkSlateGray;
            cesspurchase.BackgroundImageLayout = ImageLayout.Stretch;
            cesspurchase.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cesspurchase.FlatAppearance.BorderSize = 0;
            cesspurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cesspurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cesspurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cesspurchase.FlatStyle = FlatStyle.Flat;
            cesspurchase.Font = new Font("Microsoft Sans Serif", 8.25f);
            cesspurchase.ForeColor = Color.White;
            cesspurchase.Location = new Point(150, 396);
            cesspurchase.Name = "cesspurchase";
            cesspurchase.Size = new Size(103, 20);
            cesspurchase.TabIndex = 540;
            cesspurchase.Text = "0";
            cesspurchase.TextAlign = ContentAlignment.MiddleRight;
            cesspurchase.UseVisualStyleBackColor = false;
            // 
            // Button81
            // 
            Button81.BackColor = Color.DarkSlateGray;
            Button81.BackgroundImageLayout = ImageLayout.Stretch;
            Button81.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button81.FlatAppearance.BorderSize = 0;
            Button81.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button81.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button81.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button81.FlatStyle = FlatStyle.Flat;
            Button81.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button81.ForeColor = Color.White;
            Button81.Location = new Point(62, 469);
            Button81.Name = "Button81";
            Button81.Size = new Size(88, 20);
            Button81.TabIndex = 556;
            Button81.Text = "Sales";
            Button81.TextAlign = ContentAlignment.MiddleLeft;
            Button81.UseVisualStyleBackColor = false;
            // 
            // Button65
            // 
            Button65.BackColor = Color.DarkSlateGray;
            Button65.BackgroundImageLayout = ImageLayout.Stretch;
            Button65.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button65.FlatAppearance.BorderSize = 0;
            Button65.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button65.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button65.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button65.FlatStyle = FlatStyle.Flat;
            Button65.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button65.ForeColor = Color.White;
            Button65.Location = new Point(62, 354);
            Button65.Name = "Button65";
            Button65.Size = new Size(88, 20);
            Button65.TabIndex = 541;
            Button65.Text = "Sales";
            Button65.TextAlign = ContentAlignment.MiddleLeft;
            Button65.UseVisualStyleBackColor = false;
            // 
            // totalpurchase
            // 
            totalpurchase.BackColor = Color.DarkSlateGray;
            totalpurchase.BackgroundImageLayout = ImageLayout.Stretch;
            totalpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray;
            totalpurchase.FlatAppearance.BorderSize = 0;
            totalpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            totalpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            totalpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            totalpurchase.FlatStyle = FlatStyle.Flat;
            totalpurchase.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalpurchase.ForeColor = Color.White;
            totalpurchase.Location = new Point(150, 511);
            totalpurchase.Name = "totalpurchase";
            totalpurchase.Size = new Size(103, 20);
            totalpurchase.TabIndex = 555;
            totalpurchase.Text = "0";
            totalpurchase.TextAlign = ContentAlignment.MiddleRight;
            totalpurchase.UseVisualStyleBackColor = false;
            // 
            // Button64
            // 
            Button64.BackColor = Color.DarkSlateGray;
            Button64.BackgroundImageLayout = ImageLayout.Stretch;
            Button64.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button64.FlatAppearance.BorderSize = 0;
            Button64.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button64.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button64.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button64.FlatStyle = FlatStyle.Flat;
            Button64.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button64.ForeColor = Color.White;
            Button64.Location = new Point(62, 396);
            Button64.Name = "Button64";
            Button64.Size = new Size(88, 20);
            Button64.TabIndex = 542;
            Button64.Text = "Purchase";
            Button64.TextAlign = ContentAlignment.MiddleLeft;
            Button64.UseVisualStyleBackColor = false;
            // 
            // totalgenbtn
            // 
            totalgenbtn.BackColor = Color.FromArgb(0, 64, 64);
            totalgenbtn.BackgroundImageLayout = ImageLayout.Stretch;
            totalgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            totalgenbtn.FlatAppearance.BorderSize = 0;
            totalgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            totalgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            totalgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            totalgenbtn.FlatStyle = FlatStyle.Flat;
            totalgenbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalgenbtn.ForeColor = Color.White;
            totalgenbtn.Location = new Point(5, 469);
            totalgenbtn.Name = "totalgenbtn";
            totalgenbtn.Size = new Size(56, 104);
            totalgenbtn.TabIndex = 554;
            totalgenbtn.Text = "Total";
            totalgenbtn.TextAlign = ContentAlignment.MiddleLeft;
            totalgenbtn.UseVisualStyleBackColor = false;
            // 
            // Button63
            // 
            Button63.BackColor = Color.FromArgb(0, 64, 64);
            Button63.BackgroundImageLayout = ImageLayout.Stretch;
            Button63.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button63.FlatAppearance.BorderSize = 0;
            Button63.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button63.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button63.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button63.FlatStyle = FlatStyle.Flat;
            Button63.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button63.ForeColor = Color.White;
            Button63.Location = new Point(62, 438);
            Button63.Name = "Button63";
            Button63.Size = new Size(88, 20);
            Button63.TabIndex = 543;
            Button63.Text = "Cess Payable";
            Button63.TextAlign = ContentAlignment.MiddleLeft;
            Button63.UseVisualStyleBackColor = false;
            // 
            // cgstsales
            // 
            cgstsales.BackColor = Color.DarkSlateGray;
            cgstsales.BackgroundImageLayout = ImageLayout.Stretch;
            cgstsales.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cgstsales.FlatAppearance.BorderSize = 0;
            cgstsales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cgstsales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cgstsales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cgstsales.FlatStyle = FlatStyle.Flat;
            cgstsales.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstsales.ForeColor = Color.White;
            cgstsales.Location = new Point(150, 126);
            cgstsales.Name = "cgstsales";
            cgstsales.Size = new Size(103, 20);
            cgstsales.TabIndex = 508;
            cgstsales.Text = "0";
            cgstsales.TextAlign = ContentAlignment.MiddleRight;
            cgstsales.UseVisualStyleBackColor = false;
            // 
            // Button18
            // 
            Button18.BackColor = Color.DarkSlateGray;
            Button18.BackgroundImageLayout = ImageLayout.Stretch;
            Button18.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button18.FlatAppearance.BorderSize = 0;
            Button18.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button18.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button18.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button18.FlatStyle = FlatStyle.Flat;
            Button18.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button18.ForeColor = Color.White;
            Button18.Location = new Point(62, 189);
            Button18.Name = "Button18";
            Button18.Size = new Size(88, 20);
            Button18.TabIndex = 518;
            Button18.Text = "Purchase Rtn";
            Button18.TextAlign = ContentAlignment.MiddleLeft;
            Button18.UseVisualStyleBackColor = false;
            // 
            // totalgst
            // 
            totalgst.BackColor = Color.DarkSlateGray;
            totalgst.BackgroundImageLayout = ImageLayout.Stretch;
            totalgst.FlatAppearance.BorderColor = Color.DarkSlateGray;
            totalgst.FlatAppearance.BorderSize = 0;
            totalgst.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            totalgst.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            totalgst.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            totalgst.FlatStyle = FlatStyle.Flat;
            totalgst.Font = new Font("Microsoft Sans Serif", 8.25f);
            totalgst.ForeColor = Color.White;
            totalgst.Location = new Point(150, 469);
            totalgst.Name = "totalgst";
            totalgst.Size = new Size(103, 20);
            totalgst.TabIndex = 553;
            totalgst.Text = "0";
            totalgst.TextAlign = ContentAlignment.MiddleRight;
            totalgst.UseVisualStyleBackColor = false;
            // 
            // cesspay
            // 
            cesspay.BackColor = Color.FromArgb(0, 64, 64);
            cesspay.BackgroundImageLayout = ImageLayout.Stretch;
            cesspay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            cesspay.FlatAppearance.BorderSize = 0;
            cesspay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            cesspay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            cesspay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            cesspay.FlatStyle = FlatStyle.Flat;
            cesspay.Font = new Font("Microsoft Sans Serif", 8.25f);
            cesspay.ForeColor = Color.White;
            cesspay.Location = new Point(150, 438);
            cesspay.Name = "cesspay";
            cesspay.Size = new Size(103, 20);
            cesspay.TabIndex = 544;
            cesspay.Text = "0";
            cesspay.TextAlign = ContentAlignment.MiddleRight;
            cesspay.UseVisualStyleBackColor = false;
            // 
            // cgstgenbtn
            // 
            cgstgenbtn.BackColor = Color.FromArgb(0, 64, 64);
            cgstgenbtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            cgstgenbtn.FlatAppearance.BorderSize = 0;
            cgstgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            cgstgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            cgstgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            cgstgenbtn.FlatStyle = FlatStyle.Flat;
            cgstgenbtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstgenbtn.ForeColor = Color.White;
            cgstgenbtn.Location = new Point(5, 126);
            cgstgenbtn.Name = "cgstgenbtn";
            cgstgenbtn.Size = new Size(56, 104);
            cgstgenbtn.TabIndex = 509;
            cgstgenbtn.Text = "C - GST";
            cgstgenbtn.TextAlign = ContentAlignment.MiddleLeft;
            cgstgenbtn.UseVisualStyleBackColor = false;
            // 
            // cgstprtn
            // 
            cgstprtn.BackColor = Color.DarkSlateGray;
            cgstprtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstprtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cgstprtn.FlatAppearance.BorderSize = 0;
            cgstprtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cgstprtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cgstprtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cgstprtn.FlatStyle = FlatStyle.Flat;
            cgstprtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstprtn.ForeColor = Color.White;
            cgstprtn.Location = new Point(150, 189);
            cgstprtn.Name = "cgstprtn";
            cgstprtn.Size = new Size(103, 20);
            cgstprtn.TabIndex = 517;
            cgstprtn.Text = "0";
            cgstprtn.TextAlign = ContentAlignment.MiddleRight;
            cgstprtn.UseVisualStyleBackColor = false;
            // 
            // cessrtn
            // 
            cessrtn.BackColor = Color.DarkSlateGray;
            cessrtn.BackgroundImageLayout = ImageLayout.Stretch;
            cessrtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cessrtn.FlatAppearance.BorderSize = 0;
            cessrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cessrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cessrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cessrtn.FlatStyle = FlatStyle.Flat;
            cessrtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cessrtn.ForeColor = Color.White;
            cessrtn.Location = new Point(150, 375);
            cessrtn.Name = "cessrtn";
            cessrtn.Size = new Size(103, 20);
            cessrtn.TabIndex = 545;
            cessrtn.Text = "0";
            cessrtn.TextAlign = ContentAlignment.MiddleRight;
            cessrtn.UseVisualStyleBackColor = false;
            // 
            // cgstpurchase
            // 
            cgstpurchase.BackColor = Color.DarkSlateGray;
            cgstpurchase.BackgroundImageLayout = ImageLayout.Stretch;
            cgstpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cgstpurchase.FlatAppearance.BorderSize = 0;
            cgstpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cgstpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cgstpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cgstpurchase.FlatStyle = FlatStyle.Flat;
            cgstpurchase.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstpurchase.ForeColor = Color.White;
            cgstpurchase.Location = new Point(150, 168);
            cgstpurchase.Name = "cgstpurchase";
            cgstpurchase.Size = new Size(103, 20);
            cgstpurchase.TabIndex = 510;
            cgstpurchase.Text = "0";
            cgstpurchase.TextAlign = ContentAlignment.MiddleRight;
            cgstpurchase.UseVisualStyleBackColor = false;
            // 
            // Button21
            // 
            Button21.BackColor = Color.DarkSlateGray;
            Button21.BackgroundImageLayout = ImageLayout.Stretch;
            Button21.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button21.FlatAppearance.BorderSize = 0;
            Button21.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button21.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button21.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button21.FlatStyle = FlatStyle.Flat;
            Button21.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button21.ForeColor = Color.White;
            Button21.Location = new Point(62, 147);
            Button21.Name = "Button21";
            Button21.Size = new Size(88, 20);
            Button21.TabIndex = 516;
            Button21.Text = "Sales Rtn";
            Button21.TextAlign = ContentAlignment.MiddleLeft;
            Button21.UseVisualStyleBackColor = false;
            // 
            // Button60
            // 
            Button60.BackColor = Color.DarkSlateGray;
            Button60.BackgroundImageLayout = ImageLayout.Stretch;
            Button60.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button60.FlatAppearance.BorderSize = 0;
            Button60.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button60.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button60.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button60.FlatStyle = FlatStyle.Flat;
            Button60.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button60.ForeColor = Color.White;
            Button60.Location = new Point(62, 375);
            Button60.Name = "Button60";
            Button60.Size = new Size(88, 20);
            Button60.TabIndex = 546;
            Button60.Text = "Sales Rtn";
            Button60.TextAlign = ContentAlignment.MiddleLeft;
            Button60.UseVisualStyleBackColor = false;
            // 
            // Button28
            // 
            Button28.BackColor = Color.DarkSlateGray;
            Button28.BackgroundImageLayout = ImageLayout.Stretch;
            Button28.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button28.FlatAppearance.BorderSize = 0;
            Button28.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button28.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button28.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button28.FlatStyle = FlatStyle.Flat;
            Button28.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button28.ForeColor = Color.White;
            Button28.Location = new Point(62, 126);
            Button28.Name = "Button28";
            Button28.Size = new Size(88, 20);
            Button28.TabIndex = 511;
            Button28.Text = "Sales";
            Button28.TextAlign = ContentAlignment.MiddleLeft;
            Button28.UseVisualStyleBackColor = false;
            // 
            // cgstrtn
            // 
            cgstrtn.BackColor = Color.DarkSlateGray;
            cgstrtn.BackgroundImageLayout = ImageLayout.Stretch;
            cgstrtn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cgstrtn.FlatAppearance.BorderSize = 0;
            cgstrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cgstrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cgstrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cgstrtn.FlatStyle = FlatStyle.Flat;
            cgstrtn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstrtn.ForeColor = Color.White;
            cgstrtn.Location = new Point(150, 147);
            cgstrtn.Name = "cgstrtn";
            cgstrtn.Size = new Size(103, 20);
            cgstrtn.TabIndex = 515;
            cgstrtn.Text = "0";
            cgstrtn.TextAlign = ContentAlignment.MiddleRight;
            cgstrtn.UseVisualStyleBackColor = false;
            // 
            // cessptrn
            // 
            cessptrn.BackColor = Color.DarkSlateGray;
            cessptrn.BackgroundImageLayout = ImageLayout.Stretch;
            cessptrn.FlatAppearance.BorderColor = Color.DarkSlateGray;
            cessptrn.FlatAppearance.BorderSize = 0;
            cessptrn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            cessptrn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            cessptrn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            cessptrn.FlatStyle = FlatStyle.Flat;
            cessptrn.Font = new Font("Microsoft Sans Serif", 8.25f);
            cessptrn.ForeColor = Color.White;
            cessptrn.Location = new Point(150, 417);
            cessptrn.Name = "cessptrn";
            cessptrn.Size = new Size(103, 20);
            cessptrn.TabIndex = 547;
            cessptrn.Text = "0";
            cessptrn.TextAlign = ContentAlignment.MiddleRight;
            cessptrn.UseVisualStyleBackColor = false;
            // 
            // Button27
            // 
            Button27.BackColor = Color.DarkSlateGray;
            Button27.BackgroundImageLayout = ImageLayout.Stretch;
            Button27.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button27.FlatAppearance.BorderSize = 0;
            Button27.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button27.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button27.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button27.FlatStyle = FlatStyle.Flat;
            Button27.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button27.ForeColor = Color.White;
            Button27.Location = new Point(62, 168);
            Button27.Name = "Button27";
            Button27.Size = new Size(88, 20);
            Button27.TabIndex = 512;
            Button27.Text = "Purchase";
            Button27.TextAlign = ContentAlignment.MiddleLeft;
            Button27.UseVisualStyleBackColor = false;
            // 
            // cgstpay
            // 
            cgstpay.BackColor = Color.FromArgb(0, 64, 64);
            cgstpay.BackgroundImageLayout = ImageLayout.Stretch;
            cgstpay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            cgstpay.FlatAppearance.BorderSize = 0;
            cgstpay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            cgstpay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            cgstpay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            cgstpay.FlatStyle = FlatStyle.Flat;
            cgstpay.Font = new Font("Microsoft Sans Serif", 8.25f);
            cgstpay.ForeColor = Color.White;
            cgstpay.Location = new Point(150, 210);
            cgstpay.Name = "cgstpay";
            cgstpay.Size = new Size(103, 20);
            cgstpay.TabIndex = 514;
            cgstpay.Text = "0";
            cgstpay.TextAlign = ContentAlignment.MiddleRight;
            cgstpay.UseVisualStyleBackColor = false;
            // 
            // Button58
            // 
            Button58.BackColor = Color.DarkSlateGray;
            Button58.BackgroundImageLayout = ImageLayout.Stretch;
            Button58.FlatAppearance.BorderColor = Color.DarkSlateGray;
            Button58.FlatAppearance.BorderSize = 0;
            Button58.FlatAppearance.CheckedBackColor = Color.DarkSlateGray;
            Button58.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray;
            Button58.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray;
            Button58.FlatStyle = FlatStyle.Flat;
            Button58.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button58.ForeColor = Color.White;
            Button58.Location = new Point(62, 417);
            Button58.Name = "Button58";
            Button58.Size = new Size(88, 20);
            Button58.TabIndex = 548;
            Button58.Text = "Purchase Rtn";
            Button58.TextAlign = ContentAlignment.MiddleLeft;
            Button58.UseVisualStyleBackColor = false;
            // 
            // Button25
            // 
            Button25.BackColor = Color.FromArgb(0, 64, 64);
            Button25.BackgroundImageLayout = ImageLayout.Stretch;
            Button25.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64);
            Button25.FlatAppearance.BorderSize = 0;
            Button25.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64);
            Button25.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button25.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button25.FlatStyle = FlatStyle.Flat;
            Button25.Font = new Font("Microsoft Sans Serif", 6.75f, FontStyle.Regular, GraphicsUnit.Point, Conversions.ToByte(0));
            Button25.ForeColor = Color.White;
            Button25.Location = new Point(62, 210);
            Button25.Name = "Button25";
            Button25.Size = new Size(88, 20);
            Button25.TabIndex = 513;
            Button25.Text = "C-GST Payable";
            Button25.TextAlign = ContentAlignment.MiddleLeft;
            Button25.UseVisualStyleBackColor = false;
            // 
            // FillByDateRngToolStrip
            // 
            FillByDateRngToolStrip.Items.AddRange(new ToolStripItem[] { TSDateToolStripLabel, TSDateToolStripTextBox, TSDate2ToolStripLabel, TSDate2ToolStripTextBox, FillByDateRngToolStripButton });
            FillByDateRngToolStrip.Location = new Point(0, 33);
            FillByDateRngToolStrip.Name = "FillByDateRngToolStrip";
            FillByDateRngToolStrip.Size = new Size(1318, 25);
            FillByDateRngToolStrip.TabIndex = 486;
            FillByDateRngToolStrip.Text = "FillByDateRngToolStrip";
            FillByDateRngToolStrip.Visible = false;
            // 
            // TSDateToolStripLabel
            // 
            TSDateToolStripLabel.Name = "TSDateToolStripLabel";
            TSDateToolStripLabel.Size = new Size(46, 22);
            TSDateToolStripLabel.Text = "TSDate:";
            // 
            // TSDateToolStripTextBox
            // 
            TSDateToolStripTextBox.Font = new Font("Segoe UI", 9f);
            TSDateToolStripTextBox.Name = "TSDateToolStripTextBox";
            TSDateToolStripTextBox.Size = new Size(100, 25);
            // 
            // TSDate2ToolStripLabel
            // 
            TSDate2ToolStripLabel.Name = "TSDate2ToolStripLabel";
            TSDate2ToolStripLabel.Size = new Size(52, 22);
            TSDate2ToolStripLabel.Text = "TSDate2:";
            // 
            // TSDate2ToolStripTextBox
            // 
            TSDate2ToolStripTextBox.Font = new Font("Segoe UI", 9f);
            TSDate2ToolStripTextBox.Name = "TSDate2ToolStripTextBox";
            TSDate2ToolStripTextBox.Size = new Size(100, 25);
            // 
            // FillByDateRngToolStripButton
            // 
            FillByDateRngToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByDateRngToolStripButton.Name = "FillByDateRngToolStripButton";
            FillByDateRngToolStripButton.Size = new Size(84, 22);
            FillByDateRngToolStripButton.Text = "FillByDateRng";

            // 
            // GSTanalysisFrm
            // 
            AutoScaleDimensions = new SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = SystemColors.InactiveCaption;
            ClientSize = new Size(1297, 624);
            Controls.Add(FillByDateRngToolStrip);
            Controls.Add(Panel1);
            Controls.Add(Button23);
            Controls.Add(MoveLbl);
            Controls.Add(CheckBox6);
            Controls.Add(DateTimePicker1);
            Controls.Add(BranchCmb);
            Controls.Add(DateTimePicker2);
            Controls.Add(Button19);
            Controls.Add(Button26);
            Controls.Add(Button30);
            Controls.Add(ViewReport);
            Controls.Add(Panel16);
            Controls.Add(TaxSummaryTBLBindingNavigator);
            FormBorderStyle = FormBorderStyle.None;
            Name = "GSTanalysisFrm";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "GSTanalysisFrm";
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)TaxSummaryTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TaxSummaryTBLBindingNavigator).EndInit();
            TaxSummaryTBLBindingNavigator.ResumeLayout(false);
            TaxSummaryTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TaxSummaryTBLDataGridView).EndInit();
            Panel16.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource1).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource2).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource3).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)logopnl).EndInit();
            totalgstpnl.ResumeLayout(false);
            FillByDateRngToolStrip.ResumeLayout(false);
            FillByDateRngToolStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }

}
