using System;
using System.Data;
using System.Collections.Generic;
using System.ComponentModel.Design;
using System.Windows.Forms;
using System.Drawing;

namespace DordaFen
{
    public partial class TrialBalanceFrm : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(TrialBalanceFrm));
            CompanyTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            ReportTittleBindingSource = new System.Windows.Forms.BindingSource(components);
            AccTBtblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            LedgerMainTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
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
            LedAct = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedgerUnder = new System.Windows.Forms.DataGridViewTextBoxColumn();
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
            StartDate = new System.Windows.Forms.DateTimePicker();
            EndDate = new System.Windows.Forms.DateTimePicker();
            BranchCombo = new System.Windows.Forms.ComboBox();
            BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            AccTBtblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter();
            AccTBtblDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedGroup = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            Panel3 = new System.Windows.Forms.Panel();
            Button2 = new System.Windows.Forms.Button();
            Button13 = new System.Windows.Forms.Button();
            HedderLabel = new System.Windows.Forms.Label();
            Panel1 = new System.Windows.Forms.Panel();
            Panel5 = new System.Windows.Forms.Panel();
            Button26 = new System.Windows.Forms.Button();
            Button27 = new System.Windows.Forms.Button();
            Button28 = new System.Windows.Forms.Button();
            Button29 = new System.Windows.Forms.Button();
            Button30 = new System.Windows.Forms.Button();
            Button24 = new System.Windows.Forms.Button();
            Button25 = new System.Windows.Forms.Button();
            Button22 = new System.Windows.Forms.Button();
            Button23 = new System.Windows.Forms.Button();
            Button21 = new System.Windows.Forms.Button();
            Button20 = new System.Windows.Forms.Button();
            PurchaseTot = new System.Windows.Forms.TextBox();
            Button16 = new System.Windows.Forms.Button();
            Button15 = new System.Windows.Forms.Button();
            StkValTot = new System.Windows.Forms.Button();
            TotStockoutVal = new System.Windows.Forms.Button();
            Button17 = new System.Windows.Forms.Button();
            TotStkinVal = new System.Windows.Forms.Button();
            Button14 = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            StoTranOutTxt = new System.Windows.Forms.TextBox();
            Button5 = new System.Windows.Forms.Button();
            DeliveryNoteTxt = new System.Windows.Forms.TextBox();
            Button6 = new System.Windows.Forms.Button();
            JobCardsTxt = new System.Windows.Forms.TextBox();
            Button10 = new System.Windows.Forms.Button();
            StockOutTxt = new System.Windows.Forms.TextBox();
            Button9 = new System.Windows.Forms.Button();
            PurchasertnTxt = new System.Windows.Forms.TextBox();
            Button8 = new System.Windows.Forms.Button();
            ReceiptNotes = new System.Windows.Forms.TextBox();
            Button7 = new System.Windows.Forms.Button();
            StockTransferInTxt = new System.Windows.Forms.TextBox();
            Button18 = new System.Windows.Forms.Button();
            StockInTxt = new System.Windows.Forms.TextBox();
            Button19 = new System.Windows.Forms.Button();
            OpeningStkTxt = new System.Windows.Forms.TextBox();
            Button31 = new System.Windows.Forms.Button();
            Button32 = new System.Windows.Forms.Button();
            SalesRtnTxt = new System.Windows.Forms.TextBox();
            Button33 = new System.Windows.Forms.Button();
            SalesAmtTxt = new System.Windows.Forms.TextBox();
            Button4 = new System.Windows.Forms.Button();
            TemplateCmb = new System.Windows.Forms.ComboBox();
            MoreTemplate = new System.Windows.Forms.LinkLabel();
            Panel4 = new System.Windows.Forms.Panel();
            OpeningstkLastDate = new System.Windows.Forms.DateTimePicker();
            ClosingStkBtn = new System.Windows.Forms.Button();
            OldDate = new System.Windows.Forms.DateTimePicker();
            OpeningStockBtn = new System.Windows.Forms.Button();
            RadioButton3 = new System.Windows.Forms.RadioButton();
            PLBtn = new System.Windows.Forms.Button();
            RadioButton2 = new System.Windows.Forms.RadioButton();
            ClosingStk = new System.Windows.Forms.TextBox();
            RadioButton1 = new System.Windows.Forms.RadioButton();
            OpeningStk = new System.Windows.Forms.TextBox();
            TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            ItemHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            ItemName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemCode = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemBarcode = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemAvailableQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemCategory = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemManufacturer = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemRack = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemStockValue = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            TBBtn = new System.Windows.Forms.Button();
            Bsheet = new System.Windows.Forms.Button();
            Panel2 = new System.Windows.Forms.Panel();
            GroupBox2 = new System.Windows.Forms.GroupBox();
            RptDateFrmAndToTextBox = new System.Windows.Forms.TextBox();
            RptTittleTextBox = new System.Windows.Forms.TextBox();
            RptBranchTextBox = new System.Windows.Forms.TextBox();
            CompanyTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new System.Windows.Forms.DataGridViewImageColumn();
            DataGridViewTextBoxColumn35 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            NetProfitTxt = new System.Windows.Forms.TextBox();
            Button3 = new System.Windows.Forms.Button();
            Button12 = new System.Windows.Forms.Button();
            ViewReport = new System.Windows.Forms.Button();
            Button11 = new System.Windows.Forms.Button();
            RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            ItemHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            TransactionsTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
            CompanyTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            ReportTittleTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            PictureBox1 = new System.Windows.Forms.PictureBox();
            Timer1 = new System.Windows.Forms.Timer(components);
            ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            System.Windows.Forms.Label RptBranchLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptTittleLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label RptDateFrmAndToLabel = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)AccTBtblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingNavigator).BeginInit();
            LedgerHeadTblBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)AccTBtblDataGridView).BeginInit();
            GroupBox1.SuspendLayout();
            Panel3.SuspendLayout();
            Panel1.SuspendLayout();
            Panel5.SuspendLayout();
            Panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            Panel2.SuspendLayout();
            GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            ContextMenuStrip1.SuspendLayout();
            SuspendLayout();
            // 
            // RptBranchLabel
            // 
            RptBranchLabel.AutoSize = true;
            RptBranchLabel.Location = new System.Drawing.Point(23, 116);
            RptBranchLabel.Name = "RptBranchLabel";
            RptBranchLabel.Size = new System.Drawing.Size(64, 13);
            RptBranchLabel.TabIndex = 406;
            RptBranchLabel.Text = "Rpt Branch:";
            // 
            // RptTittleLabel
            // 
            RptTittleLabel.AutoSize = true;
            RptTittleLabel.Location = new System.Drawing.Point(34, 73);
            RptTittleLabel.Name = "RptTittleLabel";
            RptTittleLabel.Size = new System.Drawing.Size(53, 13);
            RptTittleLabel.TabIndex = 407;
            RptTittleLabel.Text = "Rpt Tittle:";
            // 
            // RptDateFrmAndToLabel
            // 
            RptDateFrmAndToLabel.AutoSize = true;
            RptDateFrmAndToLabel.Location = new System.Drawing.Point(23, 155);
            RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel";
            RptDateFrmAndToLabel.Size = new System.Drawing.Size(111, 13);
            RptDateFrmAndToLabel.TabIndex = 408;
            RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:";
            // 
            // CompanyTBLBindingSource
            // 
            CompanyTBLBindingSource.DataMember = "CompanyTBL";
            CompanyTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // ReportTittleBindingSource
            // 
            ReportTittleBindingSource.DataMember = "ReportTittle";
            ReportTittleBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // AccTBtblBindingSource
            // 
            AccTBtblBindingSource.DataMember = "AccTBtbl";
            AccTBtblBindingSource.DataSource = DordaFenDBDataSet;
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
            TableAdapterManager.LedgerHeadTblTableAdapter = LedgerHeadTblTableAdapter;
            TableAdapterManager.LedgerMainTBLTableAdapter = LedgerMainTBLTableAdapter;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.PayRollTableAdapter = null;
            TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            TableAdapterManager.ProjectHeadTableAdapter = null;
            TableAdapterManager.RackHeadTblTableAdapter = null;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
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
            LedgerHeadTblBindingNavigator.Size = new System.Drawing.Size(1210, 25);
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
            System.Drawing.Font tempBindingNavigatorPosition = new System.Drawing.Font("Segoe UI", 9.0f);
            BindingNavigatorPositionItem.Font = tempBindingNavigatorPosition;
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
            LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerHeadTblDataGridView.ColumnHeadersVisible = false;
            LedgerHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn12, LedLedgerType, LedStatementBalance, LedAct, LedgerUnder });
            LedgerHeadTblDataGridView.DataSource = LedgerHeadTblBindingSource;
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control;
            System.Drawing.Font tempDataGridViewCellStyle2 = new System.Drawing.Font("Microsoft Sans Serif", 12.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle1.Font = tempDataGridViewCellStyle2;
            dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerHeadTblDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
            LedgerHeadTblDataGridView.Location = new System.Drawing.Point(27, 57);
            LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView";
            LedgerHeadTblDataGridView.ReadOnly = true;
            LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            LedgerHeadTblDataGridView.RowHeadersVisible = false;
            LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerHeadTblDataGridView.Size = new System.Drawing.Size(343, 91);
            LedgerHeadTblDataGridView.TabIndex = 10;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "LedName";
            DataGridViewTextBoxColumn12.HeaderText = "LedName";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            DataGridViewTextBoxColumn12.Width = 130;
            // 
            // LedLedgerType
            // 
            LedLedgerType.DataPropertyName = "LedLedgerType";
            LedLedgerType.HeaderText = "LedLedgerType";
            LedLedgerType.Name = "LedLedgerType";
            LedLedgerType.ReadOnly = true;
            LedLedgerType.Width = 90;
            // 
            // LedStatementBalance
            // 
            LedStatementBalance.DataPropertyName = "LedStatementBalance";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle2.Format = "N2";
            dataGridViewCellStyle2.NullValue = "0";
            LedStatementBalance.DefaultCellStyle = dataGridViewCellStyle2;
            LedStatementBalance.HeaderText = "LedStatementBalance";
            LedStatementBalance.Name = "LedStatementBalance";
            LedStatementBalance.ReadOnly = true;
            LedStatementBalance.Width = 80;
            // 
            // LedAct
            // 
            LedAct.DataPropertyName = "LedAct";
            LedAct.HeaderText = "LedAct";
            LedAct.Name = "LedAct";
            LedAct.ReadOnly = true;
            // 
            // LedgerUnder
            // 
            LedgerUnder.DataPropertyName = "LedgerUnder";
            LedgerUnder.HeaderText = "LedgerUnder";
            LedgerUnder.Name = "LedgerUnder";
            LedgerUnder.ReadOnly = true;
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
            LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, Ledger2, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, LedVoucherType });
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control;
            System.Drawing.Font tempDataGridViewCellStyle4 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle3.Font = tempDataGridViewCellStyle4;
            dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle3;
            LedgerMainTBLDataGridView.Location = new System.Drawing.Point(414, 24);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new System.Drawing.Size(272, 191);
            LedgerMainTBLDataGridView.TabIndex = 12;
            LedgerMainTBLDataGridView.Visible = false;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "LedDate";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle4.Format = "d";
            dataGridViewCellStyle4.NullValue = null;
            DataGridViewTextBoxColumn5.DefaultCellStyle = dataGridViewCellStyle4;
            DataGridViewTextBoxColumn5.HeaderText = "Date";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            DataGridViewTextBoxColumn5.Width = 80;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate";
            DataGridViewTextBoxColumn22.HeaderText = "ReconDate";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            DataGridViewTextBoxColumn22.Visible = false;
            DataGridViewTextBoxColumn22.Width = 80;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus";
            DataGridViewTextBoxColumn23.HeaderText = "ReconStatus";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Visible = false;
            DataGridViewTextBoxColumn23.Width = 80;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription";
            DataGridViewTextBoxColumn24.HeaderText = "ReconDesc";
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
            DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn7.HeaderText = "Ledger";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            DataGridViewTextBoxColumn7.Width = 90;
            // 
            // Ledger2
            // 
            Ledger2.DataPropertyName = "Ledger2";
            Ledger2.HeaderText = "Ledger";
            Ledger2.Name = "Ledger2";
            Ledger2.ReadOnly = true;
            Ledger2.Width = 90;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration";
            DataGridViewTextBoxColumn11.HeaderText = "Narration";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            DataGridViewTextBoxColumn11.Width = 150;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "LedDr";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            dataGridViewCellStyle5.Format = "N2";
            dataGridViewCellStyle5.NullValue = null;
            DataGridViewTextBoxColumn8.DefaultCellStyle = dataGridViewCellStyle5;
            DataGridViewTextBoxColumn8.HeaderText = "Dr";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            DataGridViewTextBoxColumn8.Width = 75;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "LedCr";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle6.Format = "N2";
            dataGridViewCellStyle6.NullValue = null;
            DataGridViewTextBoxColumn9.DefaultCellStyle = dataGridViewCellStyle6;
            DataGridViewTextBoxColumn9.HeaderText = "Cr";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            DataGridViewTextBoxColumn9.Width = 75;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle7.Format = "N2";
            dataGridViewCellStyle7.NullValue = null;
            DataGridViewTextBoxColumn10.DefaultCellStyle = dataGridViewCellStyle7;
            DataGridViewTextBoxColumn10.HeaderText = "Balance";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            DataGridViewTextBoxColumn10.Width = 90;
            // 
            // LedVoucherType
            // 
            LedVoucherType.DataPropertyName = "LedVoucherType";
            LedVoucherType.HeaderText = "LedVoucherType";
            LedVoucherType.Name = "LedVoucherType";
            LedVoucherType.ReadOnly = true;
            LedVoucherType.Visible = false;
            // 
            // StartDate
            // 
            StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            StartDate.Location = new System.Drawing.Point(86, 408);
            StartDate.Name = "StartDate";
            StartDate.Size = new System.Drawing.Size(173, 20);
            StartDate.TabIndex = 13;
            // 
            // EndDate
            // 
            EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            EndDate.Location = new System.Drawing.Point(86, 432);
            EndDate.Name = "EndDate";
            EndDate.Size = new System.Drawing.Size(173, 20);
            EndDate.TabIndex = 14;
            // 
            // BranchCombo
            // 
            BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            BranchCombo.BackColor = System.Drawing.Color.White;
            BranchCombo.DataSource = BranchHeadTblBindingSource;
            BranchCombo.DisplayMember = "BranchName";
            BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            BranchCombo.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            BranchCombo.ForeColor = System.Drawing.Color.Black;
            BranchCombo.FormattingEnabled = true;
            BranchCombo.Location = new System.Drawing.Point(86, 382);
            BranchCombo.Name = "BranchCombo";
            BranchCombo.Size = new System.Drawing.Size(173, 21);
            BranchCombo.TabIndex = 391;
            // 
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // AccTBtblTableAdapter
            // 
            AccTBtblTableAdapter.ClearBeforeFill = true;
            // 
            // AccTBtblDataGridView
            // 
            AccTBtblDataGridView.AllowUserToAddRows = false;
            AccTBtblDataGridView.AllowUserToDeleteRows = false;
            AccTBtblDataGridView.AutoGenerateColumns = false;
            AccTBtblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            AccTBtblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            AccTBtblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical;
            AccTBtblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control;
            System.Drawing.Font tempDataGridViewCellStyle10 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle8.Font = tempDataGridViewCellStyle10;
            dataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            AccTBtblDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle8;
            AccTBtblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            AccTBtblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn13, LedGroup, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16 });
            AccTBtblDataGridView.DataSource = AccTBtblBindingSource;
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control;
            System.Drawing.Font tempDataGridViewCellStyle11 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle9.Font = tempDataGridViewCellStyle11;
            dataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            AccTBtblDataGridView.DefaultCellStyle = dataGridViewCellStyle9;
            AccTBtblDataGridView.Location = new System.Drawing.Point(276, 55);
            AccTBtblDataGridView.Name = "AccTBtblDataGridView";
            AccTBtblDataGridView.ReadOnly = true;
            AccTBtblDataGridView.RowHeadersVisible = false;
            AccTBtblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            AccTBtblDataGridView.Size = new System.Drawing.Size(977, 500);
            AccTBtblDataGridView.TabIndex = 391;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "TBId";
            DataGridViewTextBoxColumn1.HeaderText = "TBId";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            DataGridViewTextBoxColumn1.Visible = false;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "TBDate";
            DataGridViewTextBoxColumn3.HeaderText = "TBDate";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            DataGridViewTextBoxColumn3.Visible = false;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "TBParticulars";
            DataGridViewTextBoxColumn13.HeaderText = "Particulars";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            DataGridViewTextBoxColumn13.Width = 300;
            // 
            // LedGroup
            // 
            LedGroup.DataPropertyName = "LedGroup";
            LedGroup.HeaderText = "A/C Group";
            LedGroup.Name = "LedGroup";
            LedGroup.ReadOnly = true;
            LedGroup.Width = 150;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "TBDr";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle10 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle10.Format = "N3";
            DataGridViewTextBoxColumn14.DefaultCellStyle = dataGridViewCellStyle10;
            DataGridViewTextBoxColumn14.HeaderText = "Debit";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            DataGridViewTextBoxColumn14.Width = 150;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "TBCr";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle11 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle11.Format = "N3";
            DataGridViewTextBoxColumn15.DefaultCellStyle = dataGridViewCellStyle11;
            DataGridViewTextBoxColumn15.HeaderText = "Credit";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            DataGridViewTextBoxColumn15.Width = 150;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "TBTotal";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle12 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle12.Format = "n3";
            DataGridViewTextBoxColumn16.DefaultCellStyle = dataGridViewCellStyle12;
            DataGridViewTextBoxColumn16.HeaderText = "";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            DataGridViewTextBoxColumn16.Width = 150;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(LedgerMainTBLDataGridView);
            GroupBox1.Controls.Add(LedgerHeadTblDataGridView);
            GroupBox1.Location = new System.Drawing.Point(21, 21);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(740, 250);
            GroupBox1.TabIndex = 392;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // Panel3
            // 
            Panel3.BackColor = System.Drawing.Color.Teal;
            Panel3.Controls.Add(Button2);
            Panel3.Controls.Add(Button13);
            Panel3.Controls.Add(HedderLabel);
            Panel3.Location = new System.Drawing.Point(-2, -1);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(1268, 50);
            Panel3.TabIndex = 393;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.Teal;
            Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button2.Dock = System.Windows.Forms.DockStyle.Right;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton2 = new System.Drawing.Font("Arial", 15.75f);
            Button2.Font = tempButton2;
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(1170, 0);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(98, 50);
            Button2.TabIndex = 375;
            Button2.Text = "X";
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            Button13.BackColor = System.Drawing.Color.Teal;
            Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button13.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button13.FlatAppearance.BorderSize = 0;
            Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton13 = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button13.Font = tempButton13;
            Button13.ForeColor = System.Drawing.Color.White;
            Button13.Image = (System.Drawing.Image)resources.GetObject("Button13.Image");
            Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button13.Location = new System.Drawing.Point(11, 5);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(42, 36);
            Button13.TabIndex = 192;
            Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button13.UseVisualStyleBackColor = false;
            // 
            // HedderLabel
            // 
            System.Drawing.Font tempHedderLabel = new System.Drawing.Font("Arial", 15.75f);
            HedderLabel.Font = tempHedderLabel;
            HedderLabel.ForeColor = System.Drawing.Color.White;
            HedderLabel.Location = new System.Drawing.Point(59, 13);
            HedderLabel.Name = "HedderLabel";
            HedderLabel.Size = new System.Drawing.Size(243, 25);
            HedderLabel.TabIndex = 44;
            HedderLabel.Text = "Trial Balance";
            HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Panel1
            // 
            Panel1.BackColor = System.Drawing.Color.Teal;
            Panel1.Controls.Add(Panel2);
            Panel1.Controls.Add(Panel5);
            Panel1.Controls.Add(Panel4);
            Panel1.Controls.Add(Button4);
            Panel1.Controls.Add(TemplateCmb);
            Panel1.Controls.Add(MoreTemplate);
            Panel1.Controls.Add(Button3);
            Panel1.Controls.Add(Button12);
            Panel1.Controls.Add(EndDate);
            Panel1.Controls.Add(ViewReport);
            Panel1.Controls.Add(StartDate);
            Panel1.Controls.Add(BranchCombo);
            Panel1.Controls.Add(Button11);
            Panel1.Location = new System.Drawing.Point(-1, 48);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(271, 549);
            Panel1.TabIndex = 394;
            // 
            // Panel5
            // 
            Panel5.Controls.Add(Button26);
            Panel5.Controls.Add(Button27);
            Panel5.Controls.Add(Button28);
            Panel5.Controls.Add(Button29);
            Panel5.Controls.Add(Button30);
            Panel5.Controls.Add(Button24);
            Panel5.Controls.Add(Button25);
            Panel5.Controls.Add(Button22);
            Panel5.Controls.Add(Button23);
            Panel5.Controls.Add(Button21);
            Panel5.Controls.Add(Button20);
            Panel5.Controls.Add(PurchaseTot);
            Panel5.Controls.Add(Button16);
            Panel5.Controls.Add(Button15);
            Panel5.Controls.Add(StkValTot);
            Panel5.Controls.Add(TotStockoutVal);
            Panel5.Controls.Add(Button17);
            Panel5.Controls.Add(TotStkinVal);
            Panel5.Controls.Add(Button14);
            Panel5.Controls.Add(Button1);
            Panel5.Controls.Add(StoTranOutTxt);
            Panel5.Controls.Add(Button5);
            Panel5.Controls.Add(DeliveryNoteTxt);
            Panel5.Controls.Add(Button6);
            Panel5.Controls.Add(JobCardsTxt);
            Panel5.Controls.Add(Button10);
            Panel5.Controls.Add(StockOutTxt);
            Panel5.Controls.Add(Button9);
            Panel5.Controls.Add(PurchasertnTxt);
            Panel5.Controls.Add(Button8);
            Panel5.Controls.Add(ReceiptNotes);
            Panel5.Controls.Add(Button7);
            Panel5.Controls.Add(StockTransferInTxt);
            Panel5.Controls.Add(Button18);
            Panel5.Controls.Add(StockInTxt);
            Panel5.Controls.Add(Button19);
            Panel5.Controls.Add(OpeningStkTxt);
            Panel5.Controls.Add(Button31);
            Panel5.Controls.Add(Button32);
            Panel5.Controls.Add(SalesRtnTxt);
            Panel5.Controls.Add(Button33);
            Panel5.Controls.Add(SalesAmtTxt);
            Panel5.Location = new System.Drawing.Point(52, 81);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(80, 10);
            Panel5.TabIndex = 441;
            // 
            // Button26
            // 
            Button26.BackColor = System.Drawing.Color.Crimson;
            Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button26.FlatAppearance.BorderSize = 0;
            Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton26 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button26.Font = tempButton26;
            Button26.ForeColor = System.Drawing.Color.White;
            Button26.Location = new System.Drawing.Point(817, 152);
            Button26.Name = "Button26";
            Button26.Size = new System.Drawing.Size(28, 22);
            Button26.TabIndex = 440;
            Button26.Text = ">>";
            Button26.UseVisualStyleBackColor = false;
            // 
            // Button27
            // 
            Button27.BackColor = System.Drawing.Color.Crimson;
            Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button27.FlatAppearance.BorderSize = 0;
            Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton27 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button27.Font = tempButton27;
            Button27.ForeColor = System.Drawing.Color.White;
            Button27.Location = new System.Drawing.Point(817, 124);
            Button27.Name = "Button27";
            Button27.Size = new System.Drawing.Size(28, 22);
            Button27.TabIndex = 439;
            Button27.Text = ">>";
            Button27.UseVisualStyleBackColor = false;
            // 
            // Button28
            // 
            Button28.BackColor = System.Drawing.Color.Crimson;
            Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button28.FlatAppearance.BorderSize = 0;
            Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton28 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button28.Font = tempButton28;
            Button28.ForeColor = System.Drawing.Color.White;
            Button28.Location = new System.Drawing.Point(817, 96);
            Button28.Name = "Button28";
            Button28.Size = new System.Drawing.Size(28, 22);
            Button28.TabIndex = 438;
            Button28.Text = ">>";
            Button28.UseVisualStyleBackColor = false;
            // 
            // Button29
            // 
            Button29.BackColor = System.Drawing.Color.Crimson;
            Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button29.FlatAppearance.BorderSize = 0;
            Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton29 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button29.Font = tempButton29;
            Button29.ForeColor = System.Drawing.Color.White;
            Button29.Location = new System.Drawing.Point(817, 68);
            Button29.Name = "Button29";
            Button29.Size = new System.Drawing.Size(28, 22);
            Button29.TabIndex = 437;
            Button29.Text = ">>";
            Button29.UseVisualStyleBackColor = false;
            // 
            // Button30
            // 
            Button30.BackColor = System.Drawing.Color.Crimson;
            Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button30.FlatAppearance.BorderSize = 0;
            Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton30 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button30.Font = tempButton30;
            Button30.ForeColor = System.Drawing.Color.White;
            Button30.Location = new System.Drawing.Point(817, 40);
            Button30.Name = "Button30";
            Button30.Size = new System.Drawing.Size(28, 22);
            Button30.TabIndex = 436;
            Button30.Text = ">>";
            Button30.UseVisualStyleBackColor = false;
            // 
            // Button24
            // 
            Button24.BackColor = System.Drawing.Color.Crimson;
            Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button24.FlatAppearance.BorderSize = 0;
            Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton24 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button24.Font = tempButton24;
            Button24.ForeColor = System.Drawing.Color.White;
            Button24.Location = new System.Drawing.Point(395, 152);
            Button24.Name = "Button24";
            Button24.Size = new System.Drawing.Size(28, 22);
            Button24.TabIndex = 435;
            Button24.Text = ">>";
            Button24.UseVisualStyleBackColor = false;
            // 
            // Button25
            // 
            Button25.BackColor = System.Drawing.Color.Crimson;
            Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button25.FlatAppearance.BorderSize = 0;
            Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton25 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button25.Font = tempButton25;
            Button25.ForeColor = System.Drawing.Color.White;
            Button25.Location = new System.Drawing.Point(395, 124);
            Button25.Name = "Button25";
            Button25.Size = new System.Drawing.Size(28, 22);
            Button25.TabIndex = 434;
            Button25.Text = ">>";
            Button25.UseVisualStyleBackColor = false;
            // 
            // Button22
            // 
            Button22.BackColor = System.Drawing.Color.Crimson;
            Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button22.FlatAppearance.BorderSize = 0;
            Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton22 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button22.Font = tempButton22;
            Button22.ForeColor = System.Drawing.Color.White;
            Button22.Location = new System.Drawing.Point(395, 96);
            Button22.Name = "Button22";
            Button22.Size = new System.Drawing.Size(28, 22);
            Button22.TabIndex = 433;
            Button22.Text = ">>";
            Button22.UseVisualStyleBackColor = false;
            // 
            // Button23
            // 
            Button23.BackColor = System.Drawing.Color.Crimson;
            Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button23.FlatAppearance.BorderSize = 0;
            Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton23 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button23.Font = tempButton23;
            Button23.ForeColor = System.Drawing.Color.White;
            Button23.Location = new System.Drawing.Point(395, 68);
            Button23.Name = "Button23";
            Button23.Size = new System.Drawing.Size(28, 22);
            Button23.TabIndex = 432;
            Button23.Text = ">>";
            Button23.UseVisualStyleBackColor = false;
            // 
            // Button21
            // 
            Button21.BackColor = System.Drawing.Color.Crimson;
            Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button21.FlatAppearance.BorderSize = 0;
            Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton21 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button21.Font = tempButton21;
            Button21.ForeColor = System.Drawing.Color.White;
            Button21.Location = new System.Drawing.Point(395, 40);
            Button21.Name = "Button21";
            Button21.Size = new System.Drawing.Size(28, 22);
            Button21.TabIndex = 431;
            Button21.Text = ">>";
            Button21.UseVisualStyleBackColor = false;
            // 
            // Button20
            // 
            Button20.BackColor = System.Drawing.Color.Crimson;
            Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button20.FlatAppearance.BorderSize = 0;
            Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton20 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button20.Font = tempButton20;
            Button20.ForeColor = System.Drawing.Color.White;
            Button20.Location = new System.Drawing.Point(817, 12);
            Button20.Name = "Button20";
            Button20.Size = new System.Drawing.Size(28, 22);
            Button20.TabIndex = 430;
            Button20.Text = ">>";
            Button20.UseVisualStyleBackColor = false;
            // 
            // PurchaseTot
            // 
            PurchaseTot.Enabled = false;
            System.Drawing.Font tempPurchaseTot = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            PurchaseTot.Font = tempPurchaseTot;
            PurchaseTot.Location = new System.Drawing.Point(218, 12);
            PurchaseTot.Name = "PurchaseTot";
            PurchaseTot.Size = new System.Drawing.Size(177, 22);
            PurchaseTot.TabIndex = 403;
            PurchaseTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button16
            // 
            Button16.BackColor = System.Drawing.Color.Crimson;
            Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button16.FlatAppearance.BorderSize = 0;
            Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton16 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button16.Font = tempButton16;
            Button16.ForeColor = System.Drawing.Color.White;
            Button16.Location = new System.Drawing.Point(395, 12);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(28, 22);
            Button16.TabIndex = 429;
            Button16.Text = ">>";
            Button16.UseVisualStyleBackColor = false;
            // 
            // Button15
            // 
            Button15.BackColor = System.Drawing.Color.Crimson;
            Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button15.FlatAppearance.BorderSize = 0;
            Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton15 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button15.Font = tempButton15;
            Button15.ForeColor = System.Drawing.Color.White;
            Button15.Location = new System.Drawing.Point(613, 209);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(232, 39);
            Button15.TabIndex = 428;
            Button15.Text = "View Stock Report  >>";
            Button15.UseVisualStyleBackColor = false;
            // 
            // StkValTot
            // 
            StkValTot.BackColor = System.Drawing.Color.Teal;
            StkValTot.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            StkValTot.FlatAppearance.BorderSize = 0;
            StkValTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            StkValTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            StkValTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempStkValTot = new System.Drawing.Font("Microsoft Sans Serif", 20.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            StkValTot.Font = tempStkValTot;
            StkValTot.ForeColor = System.Drawing.Color.White;
            StkValTot.Location = new System.Drawing.Point(22, 209);
            StkValTot.Name = "StkValTot";
            StkValTot.Size = new System.Drawing.Size(590, 39);
            StkValTot.TabIndex = 427;
            StkValTot.Text = "0";
            StkValTot.UseVisualStyleBackColor = false;
            // 
            // TotStockoutVal
            // 
            TotStockoutVal.BackColor = System.Drawing.Color.DarkGoldenrod;
            TotStockoutVal.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            TotStockoutVal.FlatAppearance.BorderSize = 0;
            TotStockoutVal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            TotStockoutVal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            TotStockoutVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempTotStockoutVal = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            TotStockoutVal.Font = tempTotStockoutVal;
            TotStockoutVal.ForeColor = System.Drawing.Color.White;
            TotStockoutVal.Location = new System.Drawing.Point(640, 180);
            TotStockoutVal.Name = "TotStockoutVal";
            TotStockoutVal.Size = new System.Drawing.Size(205, 23);
            TotStockoutVal.TabIndex = 426;
            TotStockoutVal.Text = "0";
            TotStockoutVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            TotStockoutVal.UseVisualStyleBackColor = false;
            // 
            // Button17
            // 
            Button17.BackColor = System.Drawing.Color.DarkGoldenrod;
            Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button17.FlatAppearance.BorderSize = 0;
            Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton17 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button17.Font = tempButton17;
            Button17.ForeColor = System.Drawing.Color.White;
            Button17.Location = new System.Drawing.Point(444, 180);
            Button17.Name = "Button17";
            Button17.Size = new System.Drawing.Size(196, 23);
            Button17.TabIndex = 425;
            Button17.Text = "Total Stock Out Value";
            Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button17.UseVisualStyleBackColor = false;
            // 
            // TotStkinVal
            // 
            TotStkinVal.BackColor = System.Drawing.Color.DarkGoldenrod;
            TotStkinVal.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            TotStkinVal.FlatAppearance.BorderSize = 0;
            TotStkinVal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            TotStkinVal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            TotStkinVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempTotStkinVal = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            TotStkinVal.Font = tempTotStkinVal;
            TotStkinVal.ForeColor = System.Drawing.Color.White;
            TotStkinVal.Location = new System.Drawing.Point(218, 180);
            TotStkinVal.Name = "TotStkinVal";
            TotStkinVal.Size = new System.Drawing.Size(205, 23);
            TotStkinVal.TabIndex = 424;
            TotStkinVal.Text = "0";
            TotStkinVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            TotStkinVal.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            Button14.BackColor = System.Drawing.Color.DarkGoldenrod;
            Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button14.FlatAppearance.BorderSize = 0;
            Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton14 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button14.Font = tempButton14;
            Button14.ForeColor = System.Drawing.Color.White;
            Button14.Location = new System.Drawing.Point(22, 180);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(196, 23);
            Button14.TabIndex = 423;
            Button14.Text = "Total Stock IN Value";
            Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button14.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton1 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button1.Font = tempButton1;
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(444, 152);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(196, 22);
            Button1.TabIndex = 422;
            Button1.Text = "Cost Of Stock Transfer OUT";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // StoTranOutTxt
            // 
            StoTranOutTxt.Enabled = false;
            System.Drawing.Font tempStoTranOutTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            StoTranOutTxt.Font = tempStoTranOutTxt;
            StoTranOutTxt.Location = new System.Drawing.Point(637, 152);
            StoTranOutTxt.Name = "StoTranOutTxt";
            StoTranOutTxt.Size = new System.Drawing.Size(180, 22);
            StoTranOutTxt.TabIndex = 421;
            StoTranOutTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton5 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button5.Font = tempButton5;
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Location = new System.Drawing.Point(444, 124);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(196, 22);
            Button5.TabIndex = 420;
            Button5.Text = "Cost Of Non Imported Deliverynote";
            Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // DeliveryNoteTxt
            // 
            DeliveryNoteTxt.Enabled = false;
            System.Drawing.Font tempDeliveryNoteTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            DeliveryNoteTxt.Font = tempDeliveryNoteTxt;
            DeliveryNoteTxt.Location = new System.Drawing.Point(637, 124);
            DeliveryNoteTxt.Name = "DeliveryNoteTxt";
            DeliveryNoteTxt.Size = new System.Drawing.Size(180, 22);
            DeliveryNoteTxt.TabIndex = 419;
            DeliveryNoteTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.Teal;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton6 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button6.Font = tempButton6;
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Location = new System.Drawing.Point(444, 96);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(196, 22);
            Button6.TabIndex = 418;
            Button6.Text = "Cost Of Non Imported JobCard";
            Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // JobCardsTxt
            // 
            JobCardsTxt.Enabled = false;
            System.Drawing.Font tempJobCardsTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            JobCardsTxt.Font = tempJobCardsTxt;
            JobCardsTxt.Location = new System.Drawing.Point(637, 96);
            JobCardsTxt.Name = "JobCardsTxt";
            JobCardsTxt.Size = new System.Drawing.Size(180, 22);
            JobCardsTxt.TabIndex = 417;
            JobCardsTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button10
            // 
            Button10.BackColor = System.Drawing.Color.Teal;
            Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton10 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button10.Font = tempButton10;
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.Location = new System.Drawing.Point(444, 68);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(196, 22);
            Button10.TabIndex = 416;
            Button10.Text = "Cost Of Stock Stock Adjustment Out";
            Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // StockOutTxt
            // 
            StockOutTxt.Enabled = false;
            System.Drawing.Font tempStockOutTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            StockOutTxt.Font = tempStockOutTxt;
            StockOutTxt.Location = new System.Drawing.Point(637, 68);
            StockOutTxt.Name = "StockOutTxt";
            StockOutTxt.Size = new System.Drawing.Size(180, 22);
            StockOutTxt.TabIndex = 415;
            StockOutTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.Teal;
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton9 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button9.Font = tempButton9;
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(444, 40);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(196, 22);
            Button9.TabIndex = 414;
            Button9.Text = "Cost Of Purchase Return";
            Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // PurchasertnTxt
            // 
            PurchasertnTxt.Enabled = false;
            System.Drawing.Font tempPurchasertnTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            PurchasertnTxt.Font = tempPurchasertnTxt;
            PurchasertnTxt.Location = new System.Drawing.Point(637, 40);
            PurchasertnTxt.Name = "PurchasertnTxt";
            PurchasertnTxt.Size = new System.Drawing.Size(180, 22);
            PurchasertnTxt.TabIndex = 413;
            PurchasertnTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.Teal;
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton8 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button8.Font = tempButton8;
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Location = new System.Drawing.Point(22, 124);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(196, 22);
            Button8.TabIndex = 412;
            Button8.Text = "Cost Of Non Imported Receipt Notes";
            Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button8.UseVisualStyleBackColor = false;
            // 
            // ReceiptNotes
            // 
            ReceiptNotes.Enabled = false;
            System.Drawing.Font tempReceiptNotes = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            ReceiptNotes.Font = tempReceiptNotes;
            ReceiptNotes.Location = new System.Drawing.Point(218, 124);
            ReceiptNotes.Name = "ReceiptNotes";
            ReceiptNotes.Size = new System.Drawing.Size(177, 22);
            ReceiptNotes.TabIndex = 411;
            ReceiptNotes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.Teal;
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton7 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button7.Font = tempButton7;
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Location = new System.Drawing.Point(22, 152);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(196, 22);
            Button7.TabIndex = 410;
            Button7.Text = "Cost Of Stock Transfer IN";
            Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // StockTransferInTxt
            // 
            StockTransferInTxt.Enabled = false;
            System.Drawing.Font tempStockTransferInTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            StockTransferInTxt.Font = tempStockTransferInTxt;
            StockTransferInTxt.Location = new System.Drawing.Point(218, 152);
            StockTransferInTxt.Name = "StockTransferInTxt";
            StockTransferInTxt.Size = new System.Drawing.Size(177, 22);
            StockTransferInTxt.TabIndex = 409;
            StockTransferInTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button18
            // 
            Button18.BackColor = System.Drawing.Color.Teal;
            Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button18.FlatAppearance.BorderSize = 0;
            Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton18 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button18.Font = tempButton18;
            Button18.ForeColor = System.Drawing.Color.White;
            Button18.Location = new System.Drawing.Point(22, 96);
            Button18.Name = "Button18";
            Button18.Size = new System.Drawing.Size(196, 22);
            Button18.TabIndex = 408;
            Button18.Text = "Cost Of Stock Adjustment IN";
            Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button18.UseVisualStyleBackColor = false;
            // 
            // StockInTxt
            // 
            StockInTxt.Enabled = false;
            System.Drawing.Font tempStockInTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            StockInTxt.Font = tempStockInTxt;
            StockInTxt.Location = new System.Drawing.Point(218, 96);
            StockInTxt.Name = "StockInTxt";
            StockInTxt.Size = new System.Drawing.Size(177, 22);
            StockInTxt.TabIndex = 407;
            StockInTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button19
            // 
            Button19.BackColor = System.Drawing.Color.Teal;
            Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button19.FlatAppearance.BorderSize = 0;
            Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton19 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button19.Font = tempButton19;
            Button19.ForeColor = System.Drawing.Color.White;
            Button19.Location = new System.Drawing.Point(22, 68);
            Button19.Name = "Button19";
            Button19.Size = new System.Drawing.Size(196, 22);
            Button19.TabIndex = 406;
            Button19.Text = "Cost Of Opening Stock";
            Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button19.UseVisualStyleBackColor = false;
            // 
            // OpeningStkTxt
            // 
            OpeningStkTxt.Enabled = false;
            System.Drawing.Font tempOpeningStkTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            OpeningStkTxt.Font = tempOpeningStkTxt;
            OpeningStkTxt.Location = new System.Drawing.Point(218, 68);
            OpeningStkTxt.Name = "OpeningStkTxt";
            OpeningStkTxt.Size = new System.Drawing.Size(177, 22);
            OpeningStkTxt.TabIndex = 405;
            OpeningStkTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button31
            // 
            Button31.BackColor = System.Drawing.Color.Teal;
            Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button31.FlatAppearance.BorderSize = 0;
            Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton31 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button31.Font = tempButton31;
            Button31.ForeColor = System.Drawing.Color.White;
            Button31.Location = new System.Drawing.Point(22, 12);
            Button31.Name = "Button31";
            Button31.Size = new System.Drawing.Size(196, 22);
            Button31.TabIndex = 404;
            Button31.Text = "Cost Of Purchase";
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
            System.Drawing.Font tempButton32 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button32.Font = tempButton32;
            Button32.ForeColor = System.Drawing.Color.White;
            Button32.Location = new System.Drawing.Point(22, 40);
            Button32.Name = "Button32";
            Button32.Size = new System.Drawing.Size(196, 22);
            Button32.TabIndex = 402;
            Button32.Text = "Cost Of Sales Return";
            Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button32.UseVisualStyleBackColor = false;
            // 
            // SalesRtnTxt
            // 
            SalesRtnTxt.Enabled = false;
            System.Drawing.Font tempSalesRtnTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            SalesRtnTxt.Font = tempSalesRtnTxt;
            SalesRtnTxt.Location = new System.Drawing.Point(218, 40);
            SalesRtnTxt.Name = "SalesRtnTxt";
            SalesRtnTxt.Size = new System.Drawing.Size(177, 22);
            SalesRtnTxt.TabIndex = 401;
            SalesRtnTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button33
            // 
            Button33.BackColor = System.Drawing.Color.Teal;
            Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button33.FlatAppearance.BorderSize = 0;
            Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton33 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button33.Font = tempButton33;
            Button33.ForeColor = System.Drawing.Color.White;
            Button33.Location = new System.Drawing.Point(444, 12);
            Button33.Name = "Button33";
            Button33.Size = new System.Drawing.Size(196, 22);
            Button33.TabIndex = 400;
            Button33.Text = "Cost Of Sold Goods";
            Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button33.UseVisualStyleBackColor = false;
            // 
            // SalesAmtTxt
            // 
            SalesAmtTxt.Enabled = false;
            System.Drawing.Font tempSalesAmtTxt = new System.Drawing.Font("Microsoft Sans Serif", 9.75f);
            SalesAmtTxt.Font = tempSalesAmtTxt;
            SalesAmtTxt.Location = new System.Drawing.Point(637, 12);
            SalesAmtTxt.Name = "SalesAmtTxt";
            SalesAmtTxt.Size = new System.Drawing.Size(180, 22);
            SalesAmtTxt.TabIndex = 399;
            SalesAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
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
            System.Drawing.Font tempButton4 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button4.Font = tempButton4;
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(176, 508);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(83, 21);
            Button4.TabIndex = 404;
            Button4.Text = "Print >>";
            Button4.UseVisualStyleBackColor = false;
            // 
            // TemplateCmb
            // 
            TemplateCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            TemplateCmb.FormattingEnabled = true;
            TemplateCmb.Location = new System.Drawing.Point(11, 508);
            TemplateCmb.Name = "TemplateCmb";
            TemplateCmb.Size = new System.Drawing.Size(162, 21);
            TemplateCmb.TabIndex = 405;
            // 
            // MoreTemplate
            // 
            MoreTemplate.AutoSize = true;
            MoreTemplate.LinkColor = System.Drawing.Color.Yellow;
            MoreTemplate.Location = new System.Drawing.Point(128, 494);
            MoreTemplate.Name = "MoreTemplate";
            MoreTemplate.Size = new System.Drawing.Size(45, 13);
            MoreTemplate.TabIndex = 406;
            MoreTemplate.TabStop = true;
            MoreTemplate.Text = "Settings";
            // 
            // Panel4
            // 
            Panel4.Controls.Add(OpeningstkLastDate);
            Panel4.Controls.Add(ClosingStkBtn);
            Panel4.Controls.Add(OldDate);
            Panel4.Controls.Add(OpeningStockBtn);
            Panel4.Controls.Add(RadioButton3);
            Panel4.Controls.Add(PLBtn);
            Panel4.Controls.Add(RadioButton2);
            Panel4.Controls.Add(ClosingStk);
            Panel4.Controls.Add(RadioButton1);
            Panel4.Controls.Add(OpeningStk);
            Panel4.Controls.Add(TransactionsTBLDataGridView);
            Panel4.Controls.Add(ItemHeadTblDataGridView);
            Panel4.Controls.Add(TBBtn);
            Panel4.Controls.Add(Bsheet);
            Panel4.Location = new System.Drawing.Point(74, 30);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(88, 10);
            Panel4.TabIndex = 400;
            // 
            // OpeningstkLastDate
            // 
            OpeningstkLastDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            OpeningstkLastDate.Location = new System.Drawing.Point(24, 330);
            OpeningstkLastDate.Name = "OpeningstkLastDate";
            OpeningstkLastDate.Size = new System.Drawing.Size(173, 20);
            OpeningstkLastDate.TabIndex = 407;
            // 
            // ClosingStkBtn
            // 
            ClosingStkBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ClosingStkBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            ClosingStkBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ClosingStkBtn.FlatAppearance.BorderSize = 0;
            ClosingStkBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ClosingStkBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ClosingStkBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempClosingStkBtn = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            ClosingStkBtn.Font = tempClosingStkBtn;
            ClosingStkBtn.ForeColor = System.Drawing.Color.White;
            ClosingStkBtn.Location = new System.Drawing.Point(113, 356);
            ClosingStkBtn.Name = "ClosingStkBtn";
            ClosingStkBtn.Size = new System.Drawing.Size(83, 21);
            ClosingStkBtn.TabIndex = 409;
            ClosingStkBtn.Text = "ClosingStk";
            ClosingStkBtn.UseVisualStyleBackColor = false;
            // 
            // OldDate
            // 
            OldDate.Enabled = false;
            OldDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            OldDate.Location = new System.Drawing.Point(339, 73);
            OldDate.Name = "OldDate";
            OldDate.Size = new System.Drawing.Size(94, 20);
            OldDate.TabIndex = 6;
            OldDate.Value = new System.DateTime(1800, 5, 20, 12, 56, 0, 0);
            // 
            // OpeningStockBtn
            // 
            OpeningStockBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            OpeningStockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            OpeningStockBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            OpeningStockBtn.FlatAppearance.BorderSize = 0;
            OpeningStockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            OpeningStockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            OpeningStockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempOpeningStockBtn = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            OpeningStockBtn.Font = tempOpeningStockBtn;
            OpeningStockBtn.ForeColor = System.Drawing.Color.White;
            OpeningStockBtn.Location = new System.Drawing.Point(24, 356);
            OpeningStockBtn.Name = "OpeningStockBtn";
            OpeningStockBtn.Size = new System.Drawing.Size(83, 21);
            OpeningStockBtn.TabIndex = 408;
            OpeningStockBtn.Text = "OpStock";
            OpeningStockBtn.UseVisualStyleBackColor = false;
            // 
            // RadioButton3
            // 
            RadioButton3.AutoSize = true;
            RadioButton3.ForeColor = System.Drawing.Color.White;
            RadioButton3.Location = new System.Drawing.Point(139, 58);
            RadioButton3.Name = "RadioButton3";
            RadioButton3.Size = new System.Drawing.Size(95, 17);
            RadioButton3.TabIndex = 404;
            RadioButton3.TabStop = true;
            RadioButton3.Text = "Balance Sheet";
            RadioButton3.UseVisualStyleBackColor = true;
            // 
            // PLBtn
            // 
            PLBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            PLBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PLBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            PLBtn.FlatAppearance.BorderSize = 0;
            PLBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            PLBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            PLBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempPLBtn = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            PLBtn.Font = tempPLBtn;
            PLBtn.ForeColor = System.Drawing.Color.White;
            PLBtn.Location = new System.Drawing.Point(34, 213);
            PLBtn.Name = "PLBtn";
            PLBtn.Size = new System.Drawing.Size(248, 35);
            PLBtn.TabIndex = 399;
            PLBtn.Text = "Profit And Loss";
            PLBtn.UseVisualStyleBackColor = false;
            // 
            // RadioButton2
            // 
            RadioButton2.AutoSize = true;
            RadioButton2.ForeColor = System.Drawing.Color.White;
            RadioButton2.Location = new System.Drawing.Point(139, 36);
            RadioButton2.Name = "RadioButton2";
            RadioButton2.Size = new System.Drawing.Size(96, 17);
            RadioButton2.TabIndex = 403;
            RadioButton2.TabStop = true;
            RadioButton2.Text = "Profit And Loss";
            RadioButton2.UseVisualStyleBackColor = true;
            // 
            // ClosingStk
            // 
            ClosingStk.Location = new System.Drawing.Point(9, 53);
            ClosingStk.Name = "ClosingStk";
            ClosingStk.Size = new System.Drawing.Size(100, 20);
            ClosingStk.TabIndex = 401;
            // 
            // RadioButton1
            // 
            RadioButton1.AutoSize = true;
            RadioButton1.ForeColor = System.Drawing.Color.White;
            RadioButton1.Location = new System.Drawing.Point(139, 13);
            RadioButton1.Name = "RadioButton1";
            RadioButton1.Size = new System.Drawing.Size(87, 17);
            RadioButton1.TabIndex = 402;
            RadioButton1.TabStop = true;
            RadioButton1.Text = "Trial Balance";
            RadioButton1.UseVisualStyleBackColor = true;
            // 
            // OpeningStk
            // 
            OpeningStk.Location = new System.Drawing.Point(9, 27);
            OpeningStk.Name = "OpeningStk";
            OpeningStk.Size = new System.Drawing.Size(100, 20);
            OpeningStk.TabIndex = 400;
            // 
            // TransactionsTBLDataGridView
            // 
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45 });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            TransactionsTBLDataGridView.Location = new System.Drawing.Point(339, 94);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.Size = new System.Drawing.Size(436, 117);
            TransactionsTBLDataGridView.TabIndex = 3;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "MDate";
            DataGridViewTextBoxColumn26.HeaderText = "MDate";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "MBranch";
            DataGridViewTextBoxColumn28.HeaderText = "MBranch";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "MItemCode";
            DataGridViewTextBoxColumn32.HeaderText = "MItemCode";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "MCategory";
            DataGridViewTextBoxColumn36.HeaderText = "MCategory";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "MManufacturer";
            DataGridViewTextBoxColumn37.HeaderText = "MManufacturer";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "MRack";
            DataGridViewTextBoxColumn38.HeaderText = "MRack";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "MQtyIN";
            DataGridViewTextBoxColumn44.HeaderText = "MQtyIN";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            // 
            // DataGridViewTextBoxColumn45
            // 
            DataGridViewTextBoxColumn45.DataPropertyName = "MQtyOUT";
            DataGridViewTextBoxColumn45.HeaderText = "MQtyOUT";
            DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            // 
            // TransactionsTBLBindingSource
            // 
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ItemHeadTblDataGridView
            // 
            ItemHeadTblDataGridView.AllowUserToAddRows = false;
            ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
            ItemHeadTblDataGridView.AutoGenerateColumns = false;
            ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ItemHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { ItemName, ItemCode, ItemBarcode, ItemAvailableQty, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn25, ItemCategory, ItemManufacturer, ItemRack, ItemStockValue });
            ItemHeadTblDataGridView.DataSource = ItemHeadTblBindingSource;
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle13 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control;
            System.Drawing.Font tempDataGridViewCellStyle16 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle13.Font = tempDataGridViewCellStyle16;
            dataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            ItemHeadTblDataGridView.DefaultCellStyle = dataGridViewCellStyle13;
            ItemHeadTblDataGridView.Location = new System.Drawing.Point(34, 93);
            ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
            ItemHeadTblDataGridView.ReadOnly = true;
            ItemHeadTblDataGridView.RowHeadersVisible = false;
            ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            ItemHeadTblDataGridView.Size = new System.Drawing.Size(225, 72);
            ItemHeadTblDataGridView.TabIndex = 396;
            ItemHeadTblDataGridView.Visible = false;
            // 
            // ItemName
            // 
            ItemName.DataPropertyName = "ItemName";
            ItemName.HeaderText = "ItemName";
            ItemName.Name = "ItemName";
            ItemName.ReadOnly = true;
            ItemName.Width = 120;
            // 
            // ItemCode
            // 
            ItemCode.DataPropertyName = "ItemCode";
            ItemCode.HeaderText = "ItemCode";
            ItemCode.Name = "ItemCode";
            ItemCode.ReadOnly = true;
            // 
            // ItemBarcode
            // 
            ItemBarcode.DataPropertyName = "ItemBarcode";
            ItemBarcode.HeaderText = "ItemBarcode";
            ItemBarcode.Name = "ItemBarcode";
            ItemBarcode.ReadOnly = true;
            ItemBarcode.Width = 80;
            // 
            // ItemAvailableQty
            // 
            ItemAvailableQty.DataPropertyName = "ItemAvailableQty";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle14 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            ItemAvailableQty.DefaultCellStyle = dataGridViewCellStyle14;
            ItemAvailableQty.HeaderText = "Qty";
            ItemAvailableQty.Name = "ItemAvailableQty";
            ItemAvailableQty.ReadOnly = true;
            ItemAvailableQty.Width = 70;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "ItemUnit";
            DataGridViewTextBoxColumn17.HeaderText = "Unit";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            DataGridViewTextBoxColumn17.Width = 70;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "ItemCostRate";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle15 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle15.Format = "N2";
            DataGridViewTextBoxColumn18.DefaultCellStyle = dataGridViewCellStyle15;
            DataGridViewTextBoxColumn18.HeaderText = "Cost Rate";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            DataGridViewTextBoxColumn18.Width = 70;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "ItemSaleRate";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle16 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle16.Format = "N2";
            DataGridViewTextBoxColumn19.DefaultCellStyle = dataGridViewCellStyle16;
            DataGridViewTextBoxColumn19.HeaderText = "Sale Rate";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            DataGridViewTextBoxColumn19.Width = 70;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "ItemWholesaleRate";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle17 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle17.Format = "N2";
            DataGridViewTextBoxColumn25.DefaultCellStyle = dataGridViewCellStyle17;
            DataGridViewTextBoxColumn25.HeaderText = "Wh Rate";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            DataGridViewTextBoxColumn25.Width = 70;
            // 
            // ItemCategory
            // 
            ItemCategory.DataPropertyName = "ItemCategory";
            ItemCategory.HeaderText = "Category";
            ItemCategory.Name = "ItemCategory";
            ItemCategory.ReadOnly = true;
            ItemCategory.Width = 80;
            // 
            // ItemManufacturer
            // 
            ItemManufacturer.DataPropertyName = "ItemManufacturer";
            ItemManufacturer.HeaderText = "Manufacturer";
            ItemManufacturer.Name = "ItemManufacturer";
            ItemManufacturer.ReadOnly = true;
            ItemManufacturer.Width = 80;
            // 
            // ItemRack
            // 
            ItemRack.DataPropertyName = "ItemRack";
            ItemRack.HeaderText = "Rack";
            ItemRack.Name = "ItemRack";
            ItemRack.ReadOnly = true;
            ItemRack.Width = 60;
            // 
            // ItemStockValue
            // 
            ItemStockValue.DataPropertyName = "ItemStockValue";
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle18 = new System.Windows.Forms.DataGridViewCellStyle();
            dataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle18.Format = "N2";
            ItemStockValue.DefaultCellStyle = dataGridViewCellStyle18;
            ItemStockValue.HeaderText = "Stock Value";
            ItemStockValue.Name = "ItemStockValue";
            ItemStockValue.ReadOnly = true;
            ItemStockValue.Width = 80;
            // 
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TBBtn
            // 
            TBBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            TBBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            TBBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            TBBtn.FlatAppearance.BorderSize = 0;
            TBBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            TBBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            TBBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempTBBtn = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            TBBtn.Font = tempTBBtn;
            TBBtn.ForeColor = System.Drawing.Color.White;
            TBBtn.Location = new System.Drawing.Point(34, 176);
            TBBtn.Name = "TBBtn";
            TBBtn.Size = new System.Drawing.Size(248, 35);
            TBBtn.TabIndex = 398;
            TBBtn.Text = "Trial Balance";
            TBBtn.UseVisualStyleBackColor = false;
            // 
            // Bsheet
            // 
            Bsheet.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Bsheet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Bsheet.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Bsheet.FlatAppearance.BorderSize = 0;
            Bsheet.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Bsheet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Bsheet.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempBsheet = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Bsheet.Font = tempBsheet;
            Bsheet.ForeColor = System.Drawing.Color.White;
            Bsheet.Location = new System.Drawing.Point(34, 250);
            Bsheet.Name = "Bsheet";
            Bsheet.Size = new System.Drawing.Size(248, 35);
            Bsheet.TabIndex = 397;
            Bsheet.Text = "Balance Sheet";
            Bsheet.UseVisualStyleBackColor = false;
            // 
            // Panel2
            // 
            Panel2.Controls.Add(GroupBox2);
            Panel2.Controls.Add(NetProfitTxt);
            Panel2.Controls.Add(GroupBox1);
            Panel2.Location = new System.Drawing.Point(74, 133);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(69, 10);
            Panel2.TabIndex = 396;
            // 
            // GroupBox2
            // 
            GroupBox2.Controls.Add(RptDateFrmAndToLabel);
            GroupBox2.Controls.Add(RptDateFrmAndToTextBox);
            GroupBox2.Controls.Add(RptTittleLabel);
            GroupBox2.Controls.Add(RptTittleTextBox);
            GroupBox2.Controls.Add(RptBranchLabel);
            GroupBox2.Controls.Add(RptBranchTextBox);
            GroupBox2.Controls.Add(CompanyTBLDataGridView);
            GroupBox2.Location = new System.Drawing.Point(41, 350);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new System.Drawing.Size(112, 14);
            GroupBox2.TabIndex = 410;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "GroupBox2";
            // 
            // RptDateFrmAndToTextBox
            // 
            RptDateFrmAndToTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
            RptDateFrmAndToTextBox.Location = new System.Drawing.Point(26, 171);
            RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox";
            RptDateFrmAndToTextBox.Size = new System.Drawing.Size(100, 20);
            RptDateFrmAndToTextBox.TabIndex = 409;
            // 
            // RptTittleTextBox
            // 
            RptTittleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptTittle", true));
            RptTittleTextBox.Location = new System.Drawing.Point(34, 93);
            RptTittleTextBox.Name = "RptTittleTextBox";
            RptTittleTextBox.Size = new System.Drawing.Size(100, 20);
            RptTittleTextBox.TabIndex = 408;
            // 
            // RptBranchTextBox
            // 
            RptBranchTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ReportTittleBindingSource, "RptBranch", true));
            RptBranchTextBox.Location = new System.Drawing.Point(26, 132);
            RptBranchTextBox.Name = "RptBranchTextBox";
            RptBranchTextBox.Size = new System.Drawing.Size(100, 20);
            RptBranchTextBox.TabIndex = 407;
            // 
            // CompanyTBLDataGridView
            // 
            CompanyTBLDataGridView.AutoGenerateColumns = false;
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewImageColumn1, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47 });
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new System.Drawing.Point(26, 22);
            CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            CompanyTBLDataGridView.Size = new System.Drawing.Size(151, 48);
            CompanyTBLDataGridView.TabIndex = 400;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "ComID";
            DataGridViewTextBoxColumn27.HeaderText = "ComID";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "ComName";
            DataGridViewTextBoxColumn29.HeaderText = "ComName";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "ComTaxNo";
            DataGridViewTextBoxColumn30.HeaderText = "ComTaxNo";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "ComCountry";
            DataGridViewTextBoxColumn31.HeaderText = "ComCountry";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "ComState";
            DataGridViewTextBoxColumn33.HeaderText = "ComState";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "ComAddress";
            DataGridViewTextBoxColumn34.HeaderText = "ComAddress";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            // 
            // DataGridViewImageColumn1
            // 
            DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            DataGridViewImageColumn1.HeaderText = "ComLogo";
            DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "ComCurrencyMode";
            DataGridViewTextBoxColumn35.HeaderText = "ComCurrencyMode";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "ComMajorCur";
            DataGridViewTextBoxColumn39.HeaderText = "ComMajorCur";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "ComMinorCur";
            DataGridViewTextBoxColumn40.HeaderText = "ComMinorCur";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "ComSymbol";
            DataGridViewTextBoxColumn41.HeaderText = "ComSymbol";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "ComFinancialYearStart";
            DataGridViewTextBoxColumn42.HeaderText = "ComFinancialYearStart";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn43.HeaderText = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "ComDesimalPls";
            DataGridViewTextBoxColumn46.HeaderText = "ComDesimalPls";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            // 
            // DataGridViewTextBoxColumn47
            // 
            DataGridViewTextBoxColumn47.DataPropertyName = "ComBranch";
            DataGridViewTextBoxColumn47.HeaderText = "ComBranch";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            // 
            // NetProfitTxt
            // 
            NetProfitTxt.Location = new System.Drawing.Point(270, 305);
            NetProfitTxt.Name = "NetProfitTxt";
            NetProfitTxt.Size = new System.Drawing.Size(100, 20);
            NetProfitTxt.TabIndex = 396;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton3 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button3.Font = tempButton3;
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(11, 432);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(75, 19);
            Button3.TabIndex = 380;
            Button3.Text = "To";
            Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // Button12
            // 
            Button12.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton12 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button12.Font = tempButton12;
            Button12.ForeColor = System.Drawing.Color.White;
            Button12.Location = new System.Drawing.Point(11, 408);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(75, 19);
            Button12.TabIndex = 223;
            Button12.Text = "From";
            Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button12.UseVisualStyleBackColor = false;
            // 
            // ViewReport
            // 
            ViewReport.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ViewReport.FlatAppearance.BorderSize = 0;
            ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempViewReport = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            ViewReport.Font = tempViewReport;
            ViewReport.ForeColor = System.Drawing.Color.White;
            ViewReport.Location = new System.Drawing.Point(10, 456);
            ViewReport.Name = "ViewReport";
            ViewReport.Size = new System.Drawing.Size(249, 35);
            ViewReport.TabIndex = 397;
            ViewReport.Text = "Load Report";
            ViewReport.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            System.Drawing.Font tempButton11 = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button11.Font = tempButton11;
            Button11.ForeColor = System.Drawing.Color.White;
            Button11.Location = new System.Drawing.Point(11, 382);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(75, 21);
            Button11.TabIndex = 211;
            Button11.Text = "Branch";
            Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // RectangleShape2
            // 
            RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            RectangleShape2.BorderWidth = 4;
            RectangleShape2.Location = new System.Drawing.Point(325, 567);
            RectangleShape2.Name = "RectangleShape2";
            RectangleShape2.Size = new System.Drawing.Size(247, 9);
            // 
            // ShapeContainer1
            // 
            ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
            ShapeContainer1.Size = new System.Drawing.Size(1266, 587);
            ShapeContainer1.TabIndex = 395;
            ShapeContainer1.TabStop = false;
            // 
            // ItemHeadTblTableAdapter
            // 
            ItemHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionsTBLTableAdapter
            // 
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource4 = new Microsoft.Reporting.WinForms.ReportDataSource();
            ReportDataSource4.Name = "CompanyDetails";
            ReportDataSource4.Value = CompanyTBLBindingSource;
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource5 = new Microsoft.Reporting.WinForms.ReportDataSource();
            ReportDataSource5.Name = "ReportTittle";
            ReportDataSource5.Value = ReportTittleBindingSource;
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource6 = new Microsoft.Reporting.WinForms.ReportDataSource();
            ReportDataSource6.Name = "Accounts";
            ReportDataSource6.Value = AccTBtblBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.AccReports.rdlc";
            ReportViewer1.Location = new System.Drawing.Point(276, 55);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.Size = new System.Drawing.Size(977, 500);
            ReportViewer1.TabIndex = 396;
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
            // PictureBox1
            // 
            PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
            PictureBox1.Location = new System.Drawing.Point(276, 55);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new System.Drawing.Size(978, 500);
            PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            PictureBox1.TabIndex = 398;
            PictureBox1.TabStop = false;
            // 
            // Timer1
            // 
            Timer1.Enabled = true;
            Timer1.Interval = 1000;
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
            // TrialBalanceFrm
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(1266, 587);
            Controls.Add(PictureBox1);
            Controls.Add(ReportViewer1);
            Controls.Add(Panel1);
            Controls.Add(Panel3);
            Controls.Add(AccTBtblDataGridView);
            Controls.Add(LedgerHeadTblBindingNavigator);
            Controls.Add(ShapeContainer1);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Name = "TrialBalanceFrm";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "TrialBalanceFrm";
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)AccTBtblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingNavigator).EndInit();
            LedgerHeadTblBindingNavigator.ResumeLayout(false);
            LedgerHeadTblBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)AccTBtblDataGridView).EndInit();
            GroupBox1.ResumeLayout(false);
            Panel3.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            Panel5.ResumeLayout(false);
            Panel5.PerformLayout();
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            ContextMenuStrip1.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
