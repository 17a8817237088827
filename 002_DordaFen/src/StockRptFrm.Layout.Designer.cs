using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class StockRptFrm : System.Windows.Forms.Form
    {

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.Windows.Forms.Label RptIDLabel;
            System.Windows.Forms.Label RptBranchLabel;
            System.Windows.Forms.Label RptTittleLabel;
            System.Windows.Forms.Label RptDateFrmAndToLabel;
            System.Windows.Forms.Label ReportGeneratedAtLabel;
            System.Windows.Forms.Label OpeningBalanceLabel;
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(StockRptFrm));
            DataGridViewCellStyle DataGridViewCellStyle1 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle2 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle3 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle4 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle5 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle6 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle7 = new DataGridViewCellStyle();
            DataGridViewCellStyle DataGridViewCellStyle8 = new DataGridViewCellStyle();
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource ReportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
            CompanyTBLBindingSource = new BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            ReportTittleBindingSource = new BindingSource(components);
            ItemHeadTblBindingSource = new BindingSource(components);
            ItemHeadTblBindingNavigator = new BindingNavigator(components);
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
            ItemHeadTblBindingNavigatorSaveItem = new ToolStripButton();
            ItemHeadTblDataGridView = new DataGridView();
            ItemName = new DataGridViewTextBoxColumn();
            ItemCode = new DataGridViewTextBoxColumn();
            ItemBarcode = new DataGridViewTextBoxColumn();
            ItemAvailableQty = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new DataGridViewTextBoxColumn();
            ItemCategory = new DataGridViewTextBoxColumn();
            ItemManufacturer = new DataGridViewTextBoxColumn();
            ItemRack = new DataGridViewTextBoxColumn();
            ItemStockValue = new DataGridViewTextBoxColumn();
            ItemReOrderLevel = new DataGridViewTextBoxColumn();
            ReOrderCalc = new DataGridViewTextBoxColumn();
            StockIN = new DataGridViewTextBoxColumn();
            StockOUT = new DataGridViewTextBoxColumn();
            ItemTAXClass = new DataGridViewTextBoxColumn();
            ItemMode = new DataGridViewTextBoxColumn();
            ItemSection = new DataGridViewTextBoxColumn();
            ItemHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            TransactionsTBLBindingSource = new BindingSource(components);
            TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            TransactionsTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new DataGridViewTextBoxColumn();
            BranchHeadTblBindingSource = new BindingSource(components);
            BranchHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            OldDate = new DateTimePicker();
            StockLocationHeadBindingSource = new BindingSource(components);
            SectionsTBLBindingSource = new BindingSource(components);
            ManufacturerTblBindingSource = new BindingSource(components);
            CategoryHeadBindingSource = new BindingSource(components);
            HedderLabel = new Label();
            LinkLabel2 = new LinkLabel();
            Panel4 = new Panel();
            OutBtn = new Button();
            StkInBtn = new Button();
            ViewReport = new Button();
            TemplateCmb = new ComboBox();
            Panel2 = new Panel();
            GroupBox1 = new GroupBox();
            RptIDTextBox = new TextBox();
            RptBranchTextBox = new TextBox();
            RptTittleTextBox = new TextBox();
            RptDateFrmAndToTextBox = new TextBox();
            ReportGeneratedAtTextBox = new TextBox();
            OpeningBalanceTextBox = new TextBox();
            StkRptWidthRpDataGridView = new DataGridView();
            DataGridViewTextBoxColumn24 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new DataGridViewTextBoxColumn();
            Section = new DataGridViewTextBoxColumn();
            StkRptWidthRpBindingSource = new BindingSource(components);
            Label1 = new Label();
            CompanyTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn1 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new DataGridViewImageColumn();
            DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
            Timer1 = new Timer(components);
            PictureBox1 = new PictureBox();
            ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
            CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            ReportTittleTableAdapter = new DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            StockLocationHeadTableAdapter = new DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter();
            CategoryHeadTableAdapter = new DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter();
            ManufacturerTblTableAdapter = new DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter();
            Timer2 = new Timer(components);
            ContextMenuStrip1 = new ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new ToolStripMenuItem();
            TableLayoutPanel1 = new TableLayoutPanel();
            Panel6 = new Panel();
            Panel5 = new Panel();
            ColumnWidtBtn = new Button();
            Panel1 = new Panel();
            Panel13 = new Panel();
            MorePnl = new Panel();
            Search2Btn = new Button();
            Button7 = new Button();
            SectionCmb = new ComboBox();
            Manufacturer = new ComboBox();
            Button3 = new Button();
            Button6 = new Button();
            CatergoryNm = new ComboBox();
            GeneralPanel = new Panel();
            allbranchcheck = new CheckBox();
            Button8 = new Button();
            StkLocChk = new CheckBox();
            StkLocation = new ComboBox();
            Button5 = new Button();
            StockClassCmb = new ComboBox();
            Button12 = new Button();
            NewDate = new DateTimePicker();
            BranchCmb = new ComboBox();
            Button2 = new Button();
            Button11 = new Button();
            Panel14 = new Panel();
            HeavyChk = new CheckBox();
            RadioButton1 = new RadioButton();
            RadioButton2 = new RadioButton();
            Panel7 = new Panel();
            Panel11 = new Panel();
            ToExcel = new Button();
            PrintBtn = new Button();
            ColumnBtn = new Button();
            Button9 = new Button();
            Panel8 = new Panel();
            Button1 = new Button();
            CloseBtn = new Button();
            Panel9 = new Panel();
            Panel12 = new Panel();
            Label2 = new Label();
            TotQty = new Label();
            TotStockValue = new Label();
            Label8 = new Label();
            Panel10 = new Panel();
            pvtemplatepreviewbtn = new Button();
            Button53 = new Button();
            Panel3 = new Panel();
            StkRptWidthRpTableAdapter = new DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter();
            ToolTip1 = new ToolTip(components);
            SectionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter();
            LedgerVoucherTBLTableAdapter1 = new DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter();
            ContextMenuStrip2 = new ContextMenuStrip(components);
            StockTransferRequestToolStripMenuItem = new ToolStripMenuItem();
            RptIDLabel = new Label();
            RptBranchLabel = new Label();
            RptTittleLabel = new Label();
            RptDateFrmAndToLabel = new Label();
            ReportGeneratedAtLabel = new Label();
            OpeningBalanceLabel = new Label();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingNavigator).BeginInit();
            ItemHeadTblBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)StockLocationHeadBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)SectionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ManufacturerTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CategoryHeadBindingSource).BeginInit();
            Panel4.SuspendLayout();
            Panel2.SuspendLayout();
            GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)StkRptWidthRpDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)StkRptWidthRpBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            ContextMenuStrip1.SuspendLayout();
            TableLayoutPanel1.SuspendLayout();
            Panel5.SuspendLayout();
            Panel1.SuspendLayout();
            Panel13.SuspendLayout();
            MorePnl.SuspendLayout();
            GeneralPanel.SuspendLayout();
            Panel14.SuspendLayout();
            Panel7.SuspendLayout();
            Panel11.SuspendLayout();
            Panel8.SuspendLayout();
            Panel9.SuspendLayout();
            Panel12.SuspendLayout();
            Panel10.SuspendLayout();
            Panel3.SuspendLayout();
            ContextMenuStrip2.SuspendLayout();
            SuspendLayout();
            // 
            // RptIDLabel
            // 
            RptIDLabel.AutoSize = true;
            RptIDLabel.Location = new Point(10, 87);
            RptIDLabel.Name = "RptIDLabel";
            RptIDLabel.Size = new Size(41, 13);
            RptIDLabel.TabIndex = 380;
            RptIDLabel.Text = "Rpt ID:";
            // 
            // RptBranchLabel
            // 
            RptBranchLabel.AutoSize = true;
            RptBranchLabel.Location = new Point(10, 113);
            RptBranchLabel.Name = "RptBranchLabel";
            RptBranchLabel.Size = new Size(64, 13);
            RptBranchLabel.TabIndex = 382;
            RptBranchLabel.Text = "Rpt Branch:";
            // 
            // RptTittleLabel
            // 
            RptTittleLabel.AutoSize = true;
            RptTittleLabel.Location = new Point(10, 139);
            RptTittleLabel.Name = "RptTittleLabel";
            RptTittleLabel.Size = new Size(53, 13);
            RptTittleLabel.TabIndex = 384;
            RptTittleLabel.Text = "Rpt Tittle:";
            // 
            // RptDateFrmAndToLabel
            // 
            RptDateFrmAndToLabel.AutoSize = true;
            RptDateFrmAndToLabel.Location = new Point(10, 165);
            RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel";
            RptDateFrmAndToLabel.Size = new Size(111, 13);
            RptDateFrmAndToLabel.TabIndex = 386;
            RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:";
            // 
            // ReportGeneratedAtLabel
            // 
            ReportGeneratedAtLabel.AutoSize = true;
            ReportGeneratedAtLabel.Location = new Point(10, 191);
            ReportGeneratedAtLabel.Name = "ReportGeneratedAtLabel";
            ReportGeneratedAtLabel.Size = new Size(108, 13);
            ReportGeneratedAtLabel.TabIndex = 388;
            ReportGeneratedAtLabel.Text = "Report Generated At:";
            // 
            // OpeningBalanceLabel
            // 
            OpeningBalanceLabel.AutoSize = true;
            OpeningBalanceLabel.Location = new Point(10, 217);
            OpeningBalanceLabel.Name = "OpeningBalanceLabel";
            OpeningBalanceLabel.Size = new Size(92, 13);
            OpeningBalanceLabel.TabIndex = 390;
            OpeningBalanceLabel.Text = "Opening Balance:";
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
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ItemHeadTblBindingNavigator
            // 
            ItemHeadTblBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            ItemHeadTblBindingNavigator.BindingSource = ItemHeadTblBindingSource;
            ItemHeadTblBindingNavigator.CountItem = BindingNavigatorCountItem;
            ItemHeadTblBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            ItemHeadTblBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, ItemHeadTblBindingNavigatorSaveItem });
            ItemHeadTblBindingNavigator.Location = new Point(0, 0);
            ItemHeadTblBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            ItemHeadTblBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            ItemHeadTblBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            ItemHeadTblBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator";
            ItemHeadTblBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            ItemHeadTblBindingNavigator.Size = new Size(1212, 25);
            ItemHeadTblBindingNavigator.TabIndex = 0;
            ItemHeadTblBindingNavigator.Text = "BindingNavigator1";
            ItemHeadTblBindingNavigator.Visible = false;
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
            BindingNavigatorPositionItem.Font = new Font("Segoe UI", 9.0f);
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
            // ItemHeadTblBindingNavigatorSaveItem
            // 
            ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ItemHeadTblBindingNavigatorSaveItem.Image = (Image)resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image");
            ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem";
            ItemHeadTblBindingNavigatorSaveItem.Size = new Size(23, 22);
            ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // ItemHeadTblDataGridView
            // 
            ItemHeadTblDataGridView.AllowUserToAddRows = false;
            ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
            ItemHeadTblDataGridView.AutoGenerateColumns = false;
            ItemHeadTblDataGridView.BackgroundColor = Color.White;
            ItemHeadTblDataGridView.BorderStyle = BorderStyle.None;
            ItemHeadTblDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
            ItemHeadTblDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single;
            ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ItemHeadTblDataGridView.Columns.AddRange(new DataGridViewColumn[] { ItemName, ItemCode, ItemBarcode, ItemAvailableQty, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, ItemCategory, ItemManufacturer, ItemRack, ItemStockValue, ItemReOrderLevel, ReOrderCalc, StockIN, StockOUT, ItemTAXClass, ItemMode, ItemSection });
            ItemHeadTblDataGridView.DataSource = ItemHeadTblBindingSource;
            DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = Color.White;
            DataGridViewCellStyle1.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            DataGridViewCellStyle1.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = Color.Turquoise;
            DataGridViewCellStyle1.SelectionForeColor = Color.Black;
            DataGridViewCellStyle1.WrapMode = DataGridViewTriState.False;
            ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            ItemHeadTblDataGridView.Dock = DockStyle.Fill;
            ItemHeadTblDataGridView.Location = new Point(0, 0);
            ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
            ItemHeadTblDataGridView.ReadOnly = true;
            ItemHeadTblDataGridView.RowHeadersVisible = false;
            ItemHeadTblDataGridView.RowTemplate.Height = 26;
            ItemHeadTblDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            ItemHeadTblDataGridView.Size = new Size(1094, 596);
            ItemHeadTblDataGridView.TabIndex = 1;
            ItemHeadTblDataGridView.Visible = false;
            // 
            // ItemName
            // 
            ItemName.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            ItemName.DataPropertyName = "ItemName";
            ItemName.HeaderText = "ItemName";
            ItemName.MinimumWidth = 100;
            ItemName.Name = "ItemName";
            ItemName.ReadOnly = true;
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
            DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleCenter;
            ItemAvailableQty.DefaultCellStyle = DataGridViewCellStyle2;
            ItemAvailableQty.HeaderText = "Qty";
            ItemAvailableQty.Name = "ItemAvailableQty";
            ItemAvailableQty.ReadOnly = true;
            ItemAvailableQty.Width = 70;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "ItemUnit";
            DataGridViewTextBoxColumn7.HeaderText = "Unit";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            DataGridViewTextBoxColumn7.Width = 70;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "ItemCostRate";
            DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle3.Format = "N2";
            DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle3;
            DataGridViewTextBoxColumn12.HeaderText = "Cost Rate";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            DataGridViewTextBoxColumn12.Width = 70;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "ItemSaleRate";
            DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle4.Format = "N2";
            DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4;
            DataGridViewTextBoxColumn13.HeaderText = "Sale Rate";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            DataGridViewTextBoxColumn13.Width = 70;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "ItemWholesaleRate";
            DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle5.Format = "N2";
            DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle5;
            DataGridViewTextBoxColumn14.HeaderText = "Wh Rate";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            DataGridViewTextBoxColumn14.Width = 70;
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
            DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle6.Format = "N2";
            ItemStockValue.DefaultCellStyle = DataGridViewCellStyle6;
            ItemStockValue.HeaderText = "Stock Value";
            ItemStockValue.Name = "ItemStockValue";
            ItemStockValue.ReadOnly = true;
            ItemStockValue.Width = 80;
            // 
            // ItemReOrderLevel
            // 
            ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel";
            DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle7.Format = "N2";
            DataGridViewCellStyle7.NullValue = null;
            ItemReOrderLevel.DefaultCellStyle = DataGridViewCellStyle7;
            ItemReOrderLevel.HeaderText = "Re Order Level";
            ItemReOrderLevel.Name = "ItemReOrderLevel";
            ItemReOrderLevel.ReadOnly = true;
            // 
            // ReOrderCalc
            // 
            ReOrderCalc.DataPropertyName = "ReOrderCalc";
            DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight;
            ReOrderCalc.DefaultCellStyle = DataGridViewCellStyle8;
            ReOrderCalc.HeaderText = "ReOrderCalc";
            ReOrderCalc.Name = "ReOrderCalc";
            ReOrderCalc.ReadOnly = true;
            ReOrderCalc.Visible = false;
            // 
            // StockIN
            // 
            StockIN.DataPropertyName = "StockIN";
            StockIN.HeaderText = "StockIN";
            StockIN.Name = "StockIN";
            StockIN.ReadOnly = true;
            StockIN.Visible = false;
            // 
            // StockOUT
            // 
            StockOUT.DataPropertyName = "StockOUT";
            StockOUT.HeaderText = "StockOUT";
            StockOUT.Name = "StockOUT";
            StockOUT.ReadOnly = true;
            StockOUT.Visible = false;
            // 
            // ItemTAXClass
            // 
            ItemTAXClass.DataPropertyName = "ItemTAXClass";
            ItemTAXClass.HeaderText = "TaxClass / HSN";
            ItemTAXClass.Name = "ItemTAXClass";
            ItemTAXClass.ReadOnly = true;
            // 
            // ItemMode
            // 
            ItemMode.DataPropertyName = "ItemMode";
            ItemMode.HeaderText = "Mode";
            ItemMode.Name = "ItemMode";
            ItemMode.ReadOnly = true;
            // 
            // ItemSection
            // 
            ItemSection.DataPropertyName = "ItemSection";
            ItemSection.HeaderText = "Section";
            ItemSection.Name = "ItemSection";
            ItemSection.ReadOnly = true;
            // 
            // ItemHeadTblTableAdapter
            // 
            ItemHeadTblTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // TransactionsTBLBindingSource
            // 
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TransactionsTBLTableAdapter
            // 
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionsTBLDataGridView
            // 
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45 });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            TransactionsTBLDataGridView.Location = new Point(40, 53);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.Size = new Size(103, 38);
            TransactionsTBLDataGridView.TabIndex = 3;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "MDate";
            DataGridViewTextBoxColumn21.HeaderText = "MDate";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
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
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // OldDate
            // 
            OldDate.Enabled = false;
            OldDate.Format = DateTimePickerFormat.Short;
            OldDate.Location = new Point(40, 32);
            OldDate.Name = "OldDate";
            OldDate.Size = new Size(95, 20);
            OldDate.TabIndex = 6;
            OldDate.Value = new DateTime(1800, 5, 20, 12, 56, 0, 0);
            // 
            // StockLocationHeadBindingSource
            // 
            StockLocationHeadBindingSource.DataMember = "StockLocationHead";
            StockLocationHeadBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // SectionsTBLBindingSource
            // 
            SectionsTBLBindingSource.DataMember = "SectionsTBL";
            SectionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ManufacturerTblBindingSource
            // 
            ManufacturerTblBindingSource.DataMember = "ManufacturerTbl";
            ManufacturerTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // CategoryHeadBindingSource
            // 
            CategoryHeadBindingSource.DataMember = "CategoryHead";
            CategoryHeadBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // HedderLabel
            // 
            HedderLabel.Dock = DockStyle.Top;
            HedderLabel.Font = new Font("Arial", 15.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            HedderLabel.ForeColor = Color.Black;
            HedderLabel.Location = new Point(0, 0);
            HedderLabel.Name = "HedderLabel";
            HedderLabel.Size = new Size(269, 48);
            HedderLabel.TabIndex = 44;
            HedderLabel.Text = "Stock Report";
            HedderLabel.TextAlign = ContentAlignment.MiddleCenter;
            // 
            // LinkLabel2
            // 
            LinkLabel2.AutoSize = true;
            LinkLabel2.BackColor = SystemColors.ControlLight;
            LinkLabel2.LinkColor = Color.Blue;
            LinkLabel2.Location = new Point(279, 17);
            LinkLabel2.Name = "LinkLabel2";
            LinkLabel2.Size = new Size(34, 13);
            LinkLabel2.TabIndex = 416;
            LinkLabel2.TabStop = true;
            LinkLabel2.Text = "Menu";
            // 
            // Panel4
            // 
            Panel4.Controls.Add(OutBtn);
            Panel4.Controls.Add(StkInBtn);
            Panel4.Controls.Add(ViewReport);
            Panel4.Location = new Point(411, 89);
            Panel4.Name = "Panel4";
            Panel4.Size = new Size(126, 10);
            Panel4.TabIndex = 415;
            // 
            // OutBtn
            // 
            OutBtn.BackColor = Color.FromArgb(0, 64, 64);
            OutBtn.BackgroundImageLayout = ImageLayout.Stretch;
            OutBtn.FlatAppearance.BorderColor = Color.White;
            OutBtn.FlatAppearance.BorderSize = 0;
            OutBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            OutBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            OutBtn.FlatStyle = FlatStyle.Flat;
            OutBtn.Font = new Font("Arial", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            OutBtn.ForeColor = Color.White;
            OutBtn.Location = new Point(100, 16);
            OutBtn.Name = "OutBtn";
            OutBtn.Size = new Size(83, 28);
            OutBtn.TabIndex = 413;
            OutBtn.Text = "Out";
            OutBtn.UseVisualStyleBackColor = false;
            // 
            // StkInBtn
            // 
            StkInBtn.BackColor = Color.FromArgb(0, 64, 64);
            StkInBtn.BackgroundImageLayout = ImageLayout.Stretch;
            StkInBtn.FlatAppearance.BorderColor = Color.White;
            StkInBtn.FlatAppearance.BorderSize = 0;
            StkInBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            StkInBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            StkInBtn.FlatStyle = FlatStyle.Flat;
            StkInBtn.Font = new Font("Arial", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            StkInBtn.ForeColor = Color.White;
            StkInBtn.Location = new Point(11, 16);
            StkInBtn.Name = "StkInBtn";
            StkInBtn.Size = new Size(83, 28);
            StkInBtn.TabIndex = 412;
            StkInBtn.Text = "in";
            StkInBtn.UseVisualStyleBackColor = false;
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
            ViewReport.Font = new Font("Arial", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ViewReport.ForeColor = Color.White;
            ViewReport.Location = new Point(11, 50);
            ViewReport.Name = "ViewReport";
            ViewReport.Size = new Size(172, 35);
            ViewReport.TabIndex = 208;
            ViewReport.Text = "Load Report";
            ViewReport.UseVisualStyleBackColor = false;
            // 
            // TemplateCmb
            // 
            TemplateCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            TemplateCmb.FormattingEnabled = true;
            TemplateCmb.Location = new Point(81, 13);
            TemplateCmb.Name = "TemplateCmb";
            TemplateCmb.Size = new Size(250, 21);
            TemplateCmb.TabIndex = 401;
            // 
            // Panel2
            // 
            Panel2.AutoScroll = true;
            Panel2.Controls.Add(Panel4);
            Panel2.Controls.Add(GroupBox1);
            Panel2.Controls.Add(OldDate);
            Panel2.Controls.Add(TransactionsTBLDataGridView);
            Panel2.Controls.Add(StkRptWidthRpDataGridView);
            Panel2.Controls.Add(Label1);
            Panel2.Controls.Add(CompanyTBLDataGridView);
            Panel2.Location = new Point(24, 97);
            Panel2.Name = "Panel2";
            Panel2.Size = new Size(180, 52);
            Panel2.TabIndex = 9;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(RptIDLabel);
            GroupBox1.Controls.Add(RptIDTextBox);
            GroupBox1.Controls.Add(RptBranchLabel);
            GroupBox1.Controls.Add(RptBranchTextBox);
            GroupBox1.Controls.Add(RptTittleLabel);
            GroupBox1.Controls.Add(RptTittleTextBox);
            GroupBox1.Controls.Add(RptDateFrmAndToLabel);
            GroupBox1.Controls.Add(RptDateFrmAndToTextBox);
            GroupBox1.Controls.Add(ReportGeneratedAtLabel);
            GroupBox1.Controls.Add(ReportGeneratedAtTextBox);
            GroupBox1.Controls.Add(OpeningBalanceLabel);
            GroupBox1.Controls.Add(OpeningBalanceTextBox);
            GroupBox1.Location = new Point(584, 32);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new Size(90, 22);
            GroupBox1.TabIndex = 404;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // RptIDTextBox
            // 
            RptIDTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptID", true));
            RptIDTextBox.Location = new Point(127, 84);
            RptIDTextBox.Name = "RptIDTextBox";
            RptIDTextBox.Size = new Size(100, 20);
            RptIDTextBox.TabIndex = 381;
            // 
            // RptBranchTextBox
            // 
            RptBranchTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptBranch", true));
            RptBranchTextBox.Location = new Point(127, 110);
            RptBranchTextBox.Name = "RptBranchTextBox";
            RptBranchTextBox.Size = new Size(100, 20);
            RptBranchTextBox.TabIndex = 383;
            // 
            // RptTittleTextBox
            // 
            RptTittleTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptTittle", true));
            RptTittleTextBox.Location = new Point(127, 136);
            RptTittleTextBox.Name = "RptTittleTextBox";
            RptTittleTextBox.Size = new Size(100, 20);
            RptTittleTextBox.TabIndex = 385;
            // 
            // RptDateFrmAndToTextBox
            // 
            RptDateFrmAndToTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "RptDateFrmAndTo", true));
            RptDateFrmAndToTextBox.Location = new Point(127, 162);
            RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox";
            RptDateFrmAndToTextBox.Size = new Size(100, 20);
            RptDateFrmAndToTextBox.TabIndex = 387;
            // 
            // ReportGeneratedAtTextBox
            // 
            ReportGeneratedAtTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "ReportGeneratedAt", true));
            ReportGeneratedAtTextBox.Location = new Point(127, 188);
            ReportGeneratedAtTextBox.Name = "ReportGeneratedAtTextBox";
            ReportGeneratedAtTextBox.Size = new Size(100, 20);
            ReportGeneratedAtTextBox.TabIndex = 389;
            // 
            // OpeningBalanceTextBox
            // 
            OpeningBalanceTextBox.DataBindings.Add(new Binding("Text", ReportTittleBindingSource, "OpeningBalance", true));
            OpeningBalanceTextBox.Location = new Point(127, 214);
            OpeningBalanceTextBox.Name = "OpeningBalanceTextBox";
            OpeningBalanceTextBox.Size = new Size(100, 20);
            OpeningBalanceTextBox.TabIndex = 391;
            // 
            // StkRptWidthRpDataGridView
            // 
            StkRptWidthRpDataGridView.AllowUserToAddRows = false;
            StkRptWidthRpDataGridView.AllowUserToDeleteRows = false;
            StkRptWidthRpDataGridView.AutoGenerateColumns = false;
            StkRptWidthRpDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            StkRptWidthRpDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn51, Section });
            StkRptWidthRpDataGridView.DataSource = StkRptWidthRpBindingSource;
            StkRptWidthRpDataGridView.Location = new Point(170, 32);
            StkRptWidthRpDataGridView.Name = "StkRptWidthRpDataGridView";
            StkRptWidthRpDataGridView.ReadOnly = true;
            StkRptWidthRpDataGridView.Size = new Size(190, 80);
            StkRptWidthRpDataGridView.TabIndex = 415;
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
            DataGridViewTextBoxColumn25.DataPropertyName = "ItemCode";
            DataGridViewTextBoxColumn25.HeaderText = "ItemCode";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "ItemBarcode";
            DataGridViewTextBoxColumn26.HeaderText = "ItemBarcode";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "Qty";
            DataGridViewTextBoxColumn27.HeaderText = "Qty";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "Unit";
            DataGridViewTextBoxColumn29.HeaderText = "Unit";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "CostRate";
            DataGridViewTextBoxColumn30.HeaderText = "CostRate";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "SaleRate";
            DataGridViewTextBoxColumn31.HeaderText = "SaleRate";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "WhRate";
            DataGridViewTextBoxColumn33.HeaderText = "WhRate";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "Category";
            DataGridViewTextBoxColumn42.HeaderText = "Category";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "Manufacturer";
            DataGridViewTextBoxColumn43.HeaderText = "Manufacturer";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "Rack";
            DataGridViewTextBoxColumn46.HeaderText = "Rack";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            DataGridViewTextBoxColumn48.DataPropertyName = "StockValue";
            DataGridViewTextBoxColumn48.HeaderText = "StockValue";
            DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            DataGridViewTextBoxColumn49.DataPropertyName = "ReOrderLevel";
            DataGridViewTextBoxColumn49.HeaderText = "ReOrderLevel";
            DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            DataGridViewTextBoxColumn50.DataPropertyName = "TaxClass";
            DataGridViewTextBoxColumn50.HeaderText = "TaxClass";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            DataGridViewTextBoxColumn51.DataPropertyName = "Mode";
            DataGridViewTextBoxColumn51.HeaderText = "Mode";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // Section
            // 
            Section.DataPropertyName = "Section";
            Section.HeaderText = "Section";
            Section.Name = "Section";
            Section.ReadOnly = true;
            // 
            // StkRptWidthRpBindingSource
            // 
            StkRptWidthRpBindingSource.DataMember = "StkRptWidthRp";
            StkRptWidthRpBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new Point(17, 15);
            Label1.Name = "Label1";
            Label1.Size = new Size(13, 13);
            Label1.TabIndex = 376;
            Label1.Text = "0";
            Label1.Visible = false;
            // 
            // CompanyTBLDataGridView
            // 
            CompanyTBLDataGridView.AutoGenerateColumns = false;
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewImageColumn1, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn22 });
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new Point(110, 148);
            CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            CompanyTBLDataGridView.Size = new Size(214, 64);
            CompanyTBLDataGridView.TabIndex = 380;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "ComID";
            DataGridViewTextBoxColumn1.HeaderText = "ComID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "ComName";
            DataGridViewTextBoxColumn3.HeaderText = "ComName";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "ComTaxNo";
            DataGridViewTextBoxColumn6.HeaderText = "ComTaxNo";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "ComCountry";
            DataGridViewTextBoxColumn8.HeaderText = "ComCountry";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "ComState";
            DataGridViewTextBoxColumn9.HeaderText = "ComState";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "ComAddress";
            DataGridViewTextBoxColumn10.HeaderText = "ComAddress";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            // 
            // DataGridViewImageColumn1
            // 
            DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            DataGridViewImageColumn1.HeaderText = "ComLogo";
            DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "ComCurrencyMode";
            DataGridViewTextBoxColumn11.HeaderText = "ComCurrencyMode";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "ComMajorCur";
            DataGridViewTextBoxColumn15.HeaderText = "ComMajorCur";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "ComMinorCur";
            DataGridViewTextBoxColumn16.HeaderText = "ComMinorCur";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "ComSymbol";
            DataGridViewTextBoxColumn17.HeaderText = "ComSymbol";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "ComFinancialYearStart";
            DataGridViewTextBoxColumn18.HeaderText = "ComFinancialYearStart";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn19.HeaderText = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "ComDesimalPls";
            DataGridViewTextBoxColumn20.HeaderText = "ComDesimalPls";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "ComBranch";
            DataGridViewTextBoxColumn22.HeaderText = "ComBranch";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            // 
            // Timer1
            // 
            Timer1.Interval = 200;
            // 
            // PictureBox1
            // 
            PictureBox1.Dock = DockStyle.Fill;
            PictureBox1.Image = (Image)resources.GetObject("PictureBox1.Image");
            PictureBox1.Location = new Point(0, 0);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new Size(1094, 596);
            PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage;
            PictureBox1.TabIndex = 397;
            PictureBox1.TabStop = false;
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = BorderStyle.None;
            ReportViewer1.Dock = DockStyle.Fill;
            ReportViewer1.DocumentMapWidth = 39;
            ReportDataSource1.Name = "CompanyDetails";
            ReportDataSource1.Value = CompanyTBLBindingSource;
            ReportDataSource2.Name = "ReportTittle";
            ReportDataSource2.Value = ReportTittleBindingSource;
            ReportDataSource3.Name = "ItemList";
            ReportDataSource3.Value = ItemHeadTblBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.StockReport.rdlc";
            ReportViewer1.Location = new Point(0, 0);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.Size = new Size(1094, 596);
            ReportViewer1.TabIndex = 398;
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
            // StockLocationHeadTableAdapter
            // 
            StockLocationHeadTableAdapter.ClearBeforeFill = true;
            // 
            // CategoryHeadTableAdapter
            // 
            CategoryHeadTableAdapter.ClearBeforeFill = true;
            // 
            // ManufacturerTblTableAdapter
            // 
            ManufacturerTblTableAdapter.ClearBeforeFill = true;
            // 
            // Timer2
            // 
            Timer2.Enabled = true;
            Timer2.Interval = 1000;
            // 
            // ContextMenuStrip1
            // 
            ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { ReDesignTemplateToolStripMenuItem, ImportNewTemplatesFromStoreToolStripMenuItem, ImportTemplatesFromFileToolStripMenuItem, CopyTemplateToolStripMenuItem, DeleteTemplateToolStripMenuItem, RefreshTemplateToolStripMenuItem });
            ContextMenuStrip1.Name = "ContextMenuStrip1";
            ContextMenuStrip1.Size = new Size(255, 136);
            // 
            // ReDesignTemplateToolStripMenuItem
            // 
            ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem";
            ReDesignTemplateToolStripMenuItem.Size = new Size(254, 22);
            ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template";
            // 
            // ImportNewTemplatesFromStoreToolStripMenuItem
            // 
            ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem";
            ImportNewTemplatesFromStoreToolStripMenuItem.Size = new Size(254, 22);
            ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store";
            // 
            // ImportTemplatesFromFileToolStripMenuItem
            // 
            ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem";
            ImportTemplatesFromFileToolStripMenuItem.Size = new Size(254, 22);
            ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File";
            // 
            // CopyTemplateToolStripMenuItem
            // 
            CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem";
            CopyTemplateToolStripMenuItem.Size = new Size(254, 22);
            CopyTemplateToolStripMenuItem.Text = "Copy Template";
            // 
            // DeleteTemplateToolStripMenuItem
            // 
            DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem";
            DeleteTemplateToolStripMenuItem.Size = new Size(254, 22);
            DeleteTemplateToolStripMenuItem.Text = "Delete Template";
            // 
            // RefreshTemplateToolStripMenuItem
            // 
            RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem";
            RefreshTemplateToolStripMenuItem.Size = new Size(254, 22);
            RefreshTemplateToolStripMenuItem.Text = "Refresh Template";
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.BackColor = SystemColors.InactiveCaption;
            TableLayoutPanel1.ColumnCount = 1;
            TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100.0f));
            TableLayoutPanel1.Controls.Add(Panel6, 0, 2);
            TableLayoutPanel1.Controls.Add(Panel5, 0, 0);
            TableLayoutPanel1.Controls.Add(Panel1, 0, 1);
            TableLayoutPanel1.Dock = DockStyle.Left;
            TableLayoutPanel1.Location = new Point(0, 0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 3;
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 50.0f));
            TableLayoutPanel1.RowStyles.Add(new RowStyle());
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 50.0f));
            TableLayoutPanel1.Size = new Size(275, 698);
            TableLayoutPanel1.TabIndex = 399;
            // 
            // Panel6
            // 
            Panel6.BackColor = SystemColors.InactiveCaption;
            Panel6.Dock = DockStyle.Fill;
            Panel6.Location = new Point(3, 466);
            Panel6.Name = "Panel6";
            Panel6.Size = new Size(269, 229);
            Panel6.TabIndex = 1;
            // 
            // Panel5
            // 
            Panel5.Controls.Add(Panel2);
            Panel5.Controls.Add(ColumnWidtBtn);
            Panel5.Controls.Add(HedderLabel);
            Panel5.Location = new Point(3, 3);
            Panel5.Name = "Panel5";
            Panel5.Size = new Size(269, 54);
            Panel5.TabIndex = 0;
            // 
            // ColumnWidtBtn
            // 
            ColumnWidtBtn.Location = new Point(156, 173);
            ColumnWidtBtn.Name = "ColumnWidtBtn";
            ColumnWidtBtn.Size = new Size(75, 23);
            ColumnWidtBtn.TabIndex = 416;
            ColumnWidtBtn.Text = "Button4";
            ColumnWidtBtn.UseVisualStyleBackColor = true;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(Panel13);
            Panel1.Dock = DockStyle.Fill;
            Panel1.Location = new Point(3, 238);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(269, 222);
            Panel1.TabIndex = 2;
            // 
            // Panel13
            // 
            Panel13.BackColor = SystemColors.InactiveCaption;
            Panel13.Controls.Add(MorePnl);
            Panel13.Controls.Add(GeneralPanel);
            Panel13.Controls.Add(Panel14);
            Panel13.Dock = DockStyle.Fill;
            Panel13.Location = new Point(0, 0);
            Panel13.Name = "Panel13";
            Panel13.Size = new Size(269, 222);
            Panel13.TabIndex = 424;
            // 
            // MorePnl
            // 
            MorePnl.Controls.Add(Search2Btn);
            MorePnl.Controls.Add(Button7);
            MorePnl.Controls.Add(SectionCmb);
            MorePnl.Controls.Add(Manufacturer);
            MorePnl.Controls.Add(Button3);
            MorePnl.Controls.Add(Button6);
            MorePnl.Controls.Add(CatergoryNm);
            MorePnl.Dock = DockStyle.Bottom;
            MorePnl.Location = new Point(0, 206);
            MorePnl.Name = "MorePnl";
            MorePnl.Size = new Size(269, 16);
            MorePnl.TabIndex = 3;
            MorePnl.Visible = false;
            // 
            // Search2Btn
            // 
            Search2Btn.BackColor = Color.FromArgb(0, 64, 64);
            Search2Btn.BackgroundImageLayout = ImageLayout.Stretch;
            Search2Btn.FlatAppearance.BorderColor = Color.White;
            Search2Btn.FlatAppearance.BorderSize = 0;
            Search2Btn.FlatAppearance.MouseDownBackColor = Color.Olive;
            Search2Btn.FlatAppearance.MouseOverBackColor = Color.Olive;
            Search2Btn.FlatStyle = FlatStyle.Flat;
            Search2Btn.Font = new Font("Microsoft Sans Serif", 8.25f);
            Search2Btn.ForeColor = Color.White;
            Search2Btn.Location = new Point(7, 94);
            Search2Btn.Name = "Search2Btn";
            Search2Btn.Size = new Size(248, 27);
            Search2Btn.TabIndex = 434;
            Search2Btn.Text = "Load Report";
            Search2Btn.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.BorderColor = Color.Black;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button7.FlatStyle = FlatStyle.Flat;
            Button7.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button7.ForeColor = Color.White;
            Button7.Location = new Point(7, 36);
            Button7.Name = "Button7";
            Button7.Size = new Size(98, 21);
            Button7.TabIndex = 431;
            Button7.Text = "Manufacturer";
            Button7.TextAlign = ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // SectionCmb
            // 
            SectionCmb.DataSource = SectionsTBLBindingSource;
            SectionCmb.DisplayMember = "SectionName";
            SectionCmb.FlatStyle = FlatStyle.Flat;
            SectionCmb.FormattingEnabled = true;
            SectionCmb.Location = new Point(104, 65);
            SectionCmb.Name = "SectionCmb";
            SectionCmb.Size = new Size(151, 21);
            SectionCmb.TabIndex = 432;
            // 
            // Manufacturer
            // 
            Manufacturer.DataSource = ManufacturerTblBindingSource;
            Manufacturer.DisplayMember = "ManufacturerName";
            Manufacturer.FlatStyle = FlatStyle.Flat;
            Manufacturer.FormattingEnabled = true;
            Manufacturer.Location = new Point(104, 36);
            Manufacturer.Name = "Manufacturer";
            Manufacturer.Size = new Size(151, 21);
            Manufacturer.TabIndex = 430;
            // 
            // Button3
            // 
            Button3.BackColor = Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.BorderColor = Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button3.FlatStyle = FlatStyle.Flat;
            Button3.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button3.ForeColor = Color.White;
            Button3.Location = new Point(7, 65);
            Button3.Name = "Button3";
            Button3.Size = new Size(98, 21);
            Button3.TabIndex = 433;
            Button3.Text = "Section";
            Button3.TextAlign = ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.BorderColor = Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button6.FlatStyle = FlatStyle.Flat;
            Button6.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button6.ForeColor = Color.White;
            Button6.Location = new Point(7, 8);
            Button6.Name = "Button6";
            Button6.Size = new Size(98, 21);
            Button6.TabIndex = 429;
            Button6.Text = "Category";
            Button6.TextAlign = ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // CatergoryNm
            // 
            CatergoryNm.DataSource = CategoryHeadBindingSource;
            CatergoryNm.DisplayMember = "CategoryName";
            CatergoryNm.FlatStyle = FlatStyle.Flat;
            CatergoryNm.FormattingEnabled = true;
            CatergoryNm.Location = new Point(104, 8);
            CatergoryNm.Name = "CatergoryNm";
            CatergoryNm.Size = new Size(151, 21);
            CatergoryNm.TabIndex = 428;
            // 
            // GeneralPanel
            // 
            GeneralPanel.Controls.Add(allbranchcheck);
            GeneralPanel.Controls.Add(Button8);
            GeneralPanel.Controls.Add(StkLocChk);
            GeneralPanel.Controls.Add(StkLocation);
            GeneralPanel.Controls.Add(Button5);
            GeneralPanel.Controls.Add(StockClassCmb);
            GeneralPanel.Controls.Add(Button12);
            GeneralPanel.Controls.Add(NewDate);
            GeneralPanel.Controls.Add(BranchCmb);
            GeneralPanel.Controls.Add(Button2);
            GeneralPanel.Controls.Add(Button11);
            GeneralPanel.Dock = DockStyle.Fill;
            GeneralPanel.Location = new Point(0, 28);
            GeneralPanel.Name = "GeneralPanel";
            GeneralPanel.Size = new Size(269, 194);
            GeneralPanel.TabIndex = 2;
            // 
            // allbranchcheck
            // 
            allbranchcheck.AutoSize = true;
            allbranchcheck.BackColor = Color.FromArgb(0, 64, 64);
            allbranchcheck.FlatAppearance.CheckedBackColor = Color.White;
            allbranchcheck.FlatStyle = FlatStyle.Flat;
            allbranchcheck.ForeColor = Color.White;
            allbranchcheck.Location = new Point(68, 11);
            allbranchcheck.Name = "allbranchcheck";
            allbranchcheck.Size = new Size(34, 17);
            allbranchcheck.TabIndex = 439;
            allbranchcheck.Text = "All";
            allbranchcheck.UseVisualStyleBackColor = false;
            // 
            // Button8
            // 
            Button8.BackColor = Color.FromArgb(0, 64, 64);
            Button8.BackgroundImageLayout = ImageLayout.Stretch;
            Button8.FlatAppearance.BorderColor = Color.White;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = Color.Olive;
            Button8.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button8.FlatStyle = FlatStyle.Flat;
            Button8.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button8.ForeColor = Color.White;
            Button8.Location = new Point(8, 114);
            Button8.Name = "Button8";
            Button8.Size = new Size(248, 27);
            Button8.TabIndex = 438;
            Button8.Text = "Load Report";
            Button8.UseVisualStyleBackColor = false;
            // 
            // StkLocChk
            // 
            StkLocChk.AutoSize = true;
            StkLocChk.BackColor = Color.FromArgb(0, 64, 64);
            StkLocChk.FlatAppearance.CheckedBackColor = Color.White;
            StkLocChk.FlatStyle = FlatStyle.Flat;
            StkLocChk.Location = new Point(87, 41);
            StkLocChk.Name = "StkLocChk";
            StkLocChk.Size = new Size(12, 11);
            StkLocChk.TabIndex = 435;
            StkLocChk.UseVisualStyleBackColor = false;
            // 
            // StkLocation
            // 
            StkLocation.DataSource = StockLocationHeadBindingSource;
            StkLocation.DisplayMember = "StockLocationName";
            StkLocation.DropDownStyle = ComboBoxStyle.DropDownList;
            StkLocation.FlatStyle = FlatStyle.Flat;
            StkLocation.FormattingEnabled = true;
            StkLocation.Location = new Point(105, 36);
            StkLocation.Name = "StkLocation";
            StkLocation.Size = new Size(151, 21);
            StkLocation.TabIndex = 436;
            StkLocation.Visible = false;
            // 
            // Button5
            // 
            Button5.BackColor = Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.BorderColor = Color.Black;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button5.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button5.FlatStyle = FlatStyle.Flat;
            Button5.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button5.ForeColor = Color.White;
            Button5.Location = new Point(8, 36);
            Button5.Name = "Button5";
            Button5.Size = new Size(98, 21);
            Button5.TabIndex = 437;
            Button5.Text = "StkLocation";
            Button5.TextAlign = ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // StockClassCmb
            // 
            StockClassCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            StockClassCmb.FlatStyle = FlatStyle.Flat;
            StockClassCmb.FormattingEnabled = true;
            StockClassCmb.Items.AddRange(new object[] { "Stock Available Items", "Stock Negative Items", "Stock Zero Items", "All", "Re Order Level" });
            StockClassCmb.Location = new Point(105, 62);
            StockClassCmb.Name = "StockClassCmb";
            StockClassCmb.Size = new Size(151, 21);
            StockClassCmb.TabIndex = 431;
            // 
            // Button12
            // 
            Button12.BackColor = Color.FromArgb(0, 64, 64);
            Button12.FlatAppearance.BorderColor = Color.Black;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button12.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button12.FlatStyle = FlatStyle.Flat;
            Button12.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button12.ForeColor = Color.White;
            Button12.Location = new Point(8, 90);
            Button12.Name = "Button12";
            Button12.Size = new Size(98, 19);
            Button12.TabIndex = 434;
            Button12.Text = "Date";
            Button12.TextAlign = ContentAlignment.MiddleLeft;
            Button12.UseVisualStyleBackColor = false;
            // 
            // NewDate
            // 
            NewDate.Format = DateTimePickerFormat.Short;
            NewDate.Location = new Point(105, 90);
            NewDate.Name = "NewDate";
            NewDate.Size = new Size(151, 20);
            NewDate.TabIndex = 429;
            // 
            // BranchCmb
            // 
            BranchCmb.DataSource = BranchHeadTblBindingSource;
            BranchCmb.DisplayMember = "BranchName";
            BranchCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            BranchCmb.FlatStyle = FlatStyle.Flat;
            BranchCmb.FormattingEnabled = true;
            BranchCmb.Location = new Point(105, 9);
            BranchCmb.Name = "BranchCmb";
            BranchCmb.Size = new Size(151, 21);
            BranchCmb.TabIndex = 430;
            // 
            // Button2
            // 
            Button2.BackColor = Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.BorderColor = Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button2.FlatStyle = FlatStyle.Flat;
            Button2.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button2.ForeColor = Color.White;
            Button2.Location = new Point(8, 62);
            Button2.Name = "Button2";
            Button2.Size = new Size(98, 21);
            Button2.TabIndex = 433;
            Button2.Text = "Condition";
            Button2.TextAlign = ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.BorderColor = Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button11.FlatStyle = FlatStyle.Flat;
            Button11.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button11.ForeColor = Color.White;
            Button11.Location = new Point(8, 9);
            Button11.Name = "Button11";
            Button11.Size = new Size(98, 21);
            Button11.TabIndex = 432;
            Button11.Text = "Branch";
            Button11.TextAlign = ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // Panel14
            // 
            Panel14.Controls.Add(HeavyChk);
            Panel14.Controls.Add(RadioButton1);
            Panel14.Controls.Add(RadioButton2);
            Panel14.Dock = DockStyle.Top;
            Panel14.Location = new Point(0, 0);
            Panel14.Name = "Panel14";
            Panel14.Size = new Size(269, 28);
            Panel14.TabIndex = 4;
            // 
            // HeavyChk
            // 
            HeavyChk.AutoSize = true;
            HeavyChk.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            HeavyChk.Location = new Point(179, 6);
            HeavyChk.Name = "HeavyChk";
            HeavyChk.Size = new Size(83, 17);
            HeavyChk.TabIndex = 440;
            HeavyChk.Text = "Heavy Data";
            HeavyChk.UseVisualStyleBackColor = true;
            // 
            // RadioButton1
            // 
            RadioButton1.AutoSize = true;
            RadioButton1.Checked = true;
            RadioButton1.Location = new Point(7, 4);
            RadioButton1.Name = "RadioButton1";
            RadioButton1.Size = new Size(62, 17);
            RadioButton1.TabIndex = 0;
            RadioButton1.TabStop = true;
            RadioButton1.Text = "General";
            RadioButton1.UseVisualStyleBackColor = true;
            RadioButton1.Visible = false;
            // 
            // RadioButton2
            // 
            RadioButton2.AutoSize = true;
            RadioButton2.Location = new Point(74, 5);
            RadioButton2.Name = "RadioButton2";
            RadioButton2.Size = new Size(49, 17);
            RadioButton2.TabIndex = 1;
            RadioButton2.Text = "More";
            RadioButton2.UseVisualStyleBackColor = true;
            RadioButton2.Visible = false;
            // 
            // Panel7
            // 
            Panel7.Controls.Add(Panel11);
            Panel7.Controls.Add(Panel8);
            Panel7.Dock = DockStyle.Top;
            Panel7.Location = new Point(275, 0);
            Panel7.Name = "Panel7";
            Panel7.Size = new Size(1094, 57);
            Panel7.TabIndex = 400;
            // 
            // Panel11
            // 
            Panel11.Controls.Add(ToExcel);
            Panel11.Controls.Add(PrintBtn);
            Panel11.Controls.Add(ColumnBtn);
            Panel11.Controls.Add(Button9);
            Panel11.Dock = DockStyle.Left;
            Panel11.Location = new Point(0, 0);
            Panel11.Name = "Panel11";
            Panel11.Size = new Size(232, 57);
            Panel11.TabIndex = 22262;
            Panel11.Visible = false;
            // 
            // ToExcel
            // 
            ToExcel.BackColor = Color.FromArgb(0, 64, 64);
            ToExcel.FlatAppearance.BorderColor = Color.Black;
            ToExcel.FlatAppearance.BorderSize = 0;
            ToExcel.FlatAppearance.MouseDownBackColor = Color.Olive;
            ToExcel.FlatAppearance.MouseOverBackColor = Color.Olive;
            ToExcel.FlatStyle = FlatStyle.Flat;
            ToExcel.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ToExcel.ForeColor = Color.White;
            ToExcel.Image = (Image)resources.GetObject("ToExcel.Image");
            ToExcel.Location = new Point(148, 6);
            ToExcel.Name = "ToExcel";
            ToExcel.Size = new Size(45, 45);
            ToExcel.TabIndex = 22262;
            ToExcel.TextAlign = ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ToExcel, "Excel - Export");
            ToExcel.UseVisualStyleBackColor = false;
            // 
            // PrintBtn
            // 
            PrintBtn.BackColor = Color.FromArgb(0, 64, 64);
            PrintBtn.BackgroundImageLayout = ImageLayout.Stretch;
            PrintBtn.FlatAppearance.BorderColor = Color.White;
            PrintBtn.FlatAppearance.BorderSize = 0;
            PrintBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            PrintBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            PrintBtn.FlatStyle = FlatStyle.Flat;
            PrintBtn.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            PrintBtn.ForeColor = Color.White;
            PrintBtn.Image = (Image)resources.GetObject("PrintBtn.Image");
            PrintBtn.Location = new Point(7, 6);
            PrintBtn.Name = "PrintBtn";
            PrintBtn.Size = new Size(45, 45);
            PrintBtn.TabIndex = 22259;
            PrintBtn.TextAlign = ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(PrintBtn, "Print");
            PrintBtn.UseVisualStyleBackColor = false;
            // 
            // ColumnBtn
            // 
            ColumnBtn.BackColor = Color.FromArgb(0, 64, 64);
            ColumnBtn.BackgroundImage = (Image)resources.GetObject("ColumnBtn.BackgroundImage");
            ColumnBtn.BackgroundImageLayout = ImageLayout.Center;
            ColumnBtn.FlatAppearance.BorderColor = Color.Olive;
            ColumnBtn.FlatAppearance.BorderSize = 0;
            ColumnBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            ColumnBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            ColumnBtn.FlatStyle = FlatStyle.Flat;
            ColumnBtn.Font = new Font("Arial", 14.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ColumnBtn.ForeColor = Color.White;
            ColumnBtn.Location = new Point(101, 6);
            ColumnBtn.Name = "ColumnBtn";
            ColumnBtn.Size = new Size(45, 45);
            ColumnBtn.TabIndex = 22261;
            ColumnBtn.TextAlign = ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ColumnBtn, "Enable Columns");
            ColumnBtn.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            Button9.BackColor = Color.FromArgb(0, 64, 64);
            Button9.BackgroundImageLayout = ImageLayout.Stretch;
            Button9.FlatAppearance.BorderColor = Color.White;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = Color.Olive;
            Button9.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button9.FlatStyle = FlatStyle.Flat;
            Button9.Font = new Font("Microsoft Sans Serif", 8.25f);
            Button9.ForeColor = Color.White;
            Button9.Image = (Image)resources.GetObject("Button9.Image");
            Button9.Location = new Point(54, 6);
            Button9.Name = "Button9";
            Button9.Size = new Size(45, 45);
            Button9.TabIndex = 22260;
            Button9.TextAlign = ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(Button9, "Tracking");
            Button9.UseVisualStyleBackColor = false;
            // 
            // Panel8
            // 
            Panel8.Controls.Add(Button1);
            Panel8.Controls.Add(CloseBtn);
            Panel8.Dock = DockStyle.Right;
            Panel8.Location = new Point(695, 0);
            Panel8.Name = "Panel8";
            Panel8.Size = new Size(399, 57);
            Panel8.TabIndex = 0;
            // 
            // Button1
            // 
            Button1.BackColor = Color.White;
            Button1.Dock = DockStyle.Right;
            Button1.FlatAppearance.BorderColor = Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = SystemColors.ActiveBorder;
            Button1.FlatAppearance.MouseOverBackColor = SystemColors.ActiveBorder;
            Button1.FlatStyle = FlatStyle.Flat;
            Button1.Font = new Font("Impact", 12.0f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Button1.ForeColor = Color.Black;
            Button1.Location = new Point(273, 0);
            Button1.Name = "Button1";
            Button1.Size = new Size(42, 57);
            Button1.TabIndex = 395;
            Button1.Text = "_";
            Button1.UseVisualStyleBackColor = false;
            // 
            // CloseBtn
            // 
            CloseBtn.BackColor = Color.White;
            CloseBtn.Dock = DockStyle.Right;
            CloseBtn.FlatAppearance.BorderColor = Color.Black;
            CloseBtn.FlatAppearance.BorderSize = 0;
            CloseBtn.FlatAppearance.MouseDownBackColor = SystemColors.ActiveBorder;
            CloseBtn.FlatAppearance.MouseOverBackColor = SystemColors.ActiveBorder;
            CloseBtn.FlatStyle = FlatStyle.Flat;
            CloseBtn.Font = new Font("Microsoft Sans Serif", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            CloseBtn.ForeColor = Color.Black;
            CloseBtn.Location = new Point(315, 0);
            CloseBtn.Name = "CloseBtn";
            CloseBtn.Size = new Size(84, 57);
            CloseBtn.TabIndex = 394;
            CloseBtn.Text = "X";
            CloseBtn.UseVisualStyleBackColor = false;
            // 
            // Panel9
            // 
            Panel9.Controls.Add(Panel12);
            Panel9.Controls.Add(Panel10);
            Panel9.Dock = DockStyle.Bottom;
            Panel9.Location = new Point(275, 653);
            Panel9.Name = "Panel9";
            Panel9.Size = new Size(1094, 45);
            Panel9.TabIndex = 401;
            // 
            // Panel12
            // 
            Panel12.Controls.Add(Label2);
            Panel12.Controls.Add(TotQty);
            Panel12.Controls.Add(TotStockValue);
            Panel12.Controls.Add(Label8);
            Panel12.Dock = DockStyle.Right;
            Panel12.Location = new Point(449, 0);
            Panel12.Name = "Panel12";
            Panel12.Size = new Size(232, 45);
            Panel12.TabIndex = 1;
            Panel12.Visible = false;
            // 
            // Label2
            // 
            Label2.BackColor = SystemColors.ActiveBorder;
            Label2.FlatStyle = FlatStyle.Flat;
            Label2.ForeColor = Color.Black;
            Label2.Location = new Point(4, 4);
            Label2.Name = "Label2";
            Label2.Size = new Size(107, 15);
            Label2.TabIndex = 564;
            Label2.Text = "Total Qty";
            Label2.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // TotQty
            // 
            TotQty.BackColor = SystemColors.ActiveBorder;
            TotQty.FlatStyle = FlatStyle.Flat;
            TotQty.ForeColor = Color.Black;
            TotQty.Location = new Point(111, 4);
            TotQty.Name = "TotQty";
            TotQty.Size = new Size(107, 15);
            TotQty.TabIndex = 565;
            TotQty.Text = "0";
            TotQty.TextAlign = ContentAlignment.MiddleRight;
            // 
            // TotStockValue
            // 
            TotStockValue.BackColor = SystemColors.ActiveBorder;
            TotStockValue.FlatStyle = FlatStyle.Flat;
            TotStockValue.ForeColor = Color.Black;
            TotStockValue.Location = new Point(111, 20);
            TotStockValue.Name = "TotStockValue";
            TotStockValue.Size = new Size(107, 15);
            TotStockValue.TabIndex = 567;
            TotStockValue.Text = "0";
            TotStockValue.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label8
            // 
            Label8.BackColor = SystemColors.ActiveBorder;
            Label8.FlatStyle = FlatStyle.Flat;
            Label8.ForeColor = Color.Black;
            Label8.Location = new Point(4, 20);
            Label8.Name = "Label8";
            Label8.Size = new Size(107, 15);
            Label8.TabIndex = 566;
            Label8.Text = "Total Stock Value";
            Label8.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(pvtemplatepreviewbtn);
            Panel10.Controls.Add(LinkLabel2);
            Panel10.Controls.Add(Button53);
            Panel10.Controls.Add(TemplateCmb);
            Panel10.Dock = DockStyle.Right;
            Panel10.Location = new Point(681, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new Size(413, 45);
            Panel10.TabIndex = 0;
            Panel10.Visible = false;
            // 
            // pvtemplatepreviewbtn
            // 
            pvtemplatepreviewbtn.BackColor = Color.FromArgb(0, 64, 64);
            pvtemplatepreviewbtn.FlatAppearance.BorderColor = Color.Black;
            pvtemplatepreviewbtn.FlatAppearance.BorderSize = 0;
            pvtemplatepreviewbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            pvtemplatepreviewbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            pvtemplatepreviewbtn.FlatStyle = FlatStyle.Flat;
            pvtemplatepreviewbtn.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            pvtemplatepreviewbtn.ForeColor = Color.White;
            pvtemplatepreviewbtn.Location = new Point(330, 13);
            pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn";
            pvtemplatepreviewbtn.Size = new Size(69, 21);
            pvtemplatepreviewbtn.TabIndex = 417;
            pvtemplatepreviewbtn.Text = "Preview";
            pvtemplatepreviewbtn.UseVisualStyleBackColor = false;
            // 
            // Button53
            // 
            Button53.BackColor = Color.FromArgb(0, 64, 64);
            Button53.FlatAppearance.BorderColor = Color.Black;
            Button53.FlatAppearance.BorderSize = 0;
            Button53.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button53.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button53.FlatStyle = FlatStyle.Flat;
            Button53.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button53.ForeColor = Color.White;
            Button53.Location = new Point(12, 13);
            Button53.Name = "Button53";
            Button53.Size = new Size(69, 21);
            Button53.TabIndex = 403;
            Button53.Text = "Template";
            Button53.TextAlign = ContentAlignment.MiddleLeft;
            Button53.UseVisualStyleBackColor = false;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(PictureBox1);
            Panel3.Controls.Add(ReportViewer1);
            Panel3.Controls.Add(ItemHeadTblDataGridView);
            Panel3.Dock = DockStyle.Fill;
            Panel3.Location = new Point(275, 57);
            Panel3.Name = "Panel3";
            Panel3.Size = new Size(1094, 596);
            Panel3.TabIndex = 402;
            // 
            // StkRptWidthRpTableAdapter
            // 
            StkRptWidthRpTableAdapter.ClearBeforeFill = true;
            // 
            // SectionsTBLTableAdapter
            // 
            SectionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerVoucherTBLTableAdapter1
            // 
            LedgerVoucherTBLTableAdapter1.ClearBeforeFill = true;
            // 
            // ContextMenuStrip2
            // 
            ContextMenuStrip2.Items.AddRange(new ToolStripItem[] { StockTransferRequestToolStripMenuItem });
            ContextMenuStrip2.Name = "ContextMenuStrip2";
            ContextMenuStrip2.Size = new Size(193, 26);
            // 
            // StockTransferRequestToolStripMenuItem
            // 
            StockTransferRequestToolStripMenuItem.Name = "StockTransferRequestToolStripMenuItem";
            StockTransferRequestToolStripMenuItem.Size = new Size(192, 22);
            StockTransferRequestToolStripMenuItem.Text = "Stock Transfer Request";
            // 
            // StockRptFrm
            // 
            AutoScaleDimensions = new SizeF(6.0f, 13.0f);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = Color.White;
            ClientSize = new Size(1369, 698);
            Controls.Add(Panel3);
            Controls.Add(Panel9);
            Controls.Add(Panel7);
            Controls.Add(TableLayoutPanel1);
            Controls.Add(ItemHeadTblBindingNavigator);
            FormBorderStyle = FormBorderStyle.None;
            Icon = (Icon)resources.GetObject("$this.Icon");
            Name = "StockRptFrm";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Loading...";
            WindowState = FormWindowState.Maximized;
            ((ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((ISupportInitialize)ReportTittleBindingSource).EndInit();
            ((ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            ((ISupportInitialize)ItemHeadTblBindingNavigator).EndInit();
            ItemHeadTblBindingNavigator.ResumeLayout(false);
            ItemHeadTblBindingNavigator.PerformLayout();
            ((ISupportInitialize)ItemHeadTblDataGridView).EndInit();
            ((ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            ((ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            ((ISupportInitialize)StockLocationHeadBindingSource).EndInit();
            ((ISupportInitialize)SectionsTBLBindingSource).EndInit();
            ((ISupportInitialize)ManufacturerTblBindingSource).EndInit();
            ((ISupportInitialize)CategoryHeadBindingSource).EndInit();
            Panel4.ResumeLayout(false);
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            ((ISupportInitialize)StkRptWidthRpDataGridView).EndInit();
            ((ISupportInitialize)StkRptWidthRpBindingSource).EndInit();
            ((ISupportInitialize)CompanyTBLDataGridView).EndInit();
            ((ISupportInitialize)PictureBox1).EndInit();
            ContextMenuStrip1.ResumeLayout(false);
            TableLayoutPanel1.ResumeLayout(false);
            Panel5.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            Panel13.ResumeLayout(false);
            MorePnl.ResumeLayout(false);
            GeneralPanel.ResumeLayout(false);
            GeneralPanel.PerformLayout();
            Panel14.ResumeLayout(false);
            Panel14.PerformLayout();
            Panel7.ResumeLayout(false);
            Panel11.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            Panel9.ResumeLayout(false);
            Panel12.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel10.PerformLayout();
            Panel3.ResumeLayout(false);
            ContextMenuStrip2.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
