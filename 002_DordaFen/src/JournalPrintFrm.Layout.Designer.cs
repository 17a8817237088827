using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks.Printing;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using DordaFen.DordaFenDBDataSetTableAdapters;
namespace DordaFen
{
    [DesignerGenerated()]
    public partial class JournalPrintFrm : Form
    {
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            Label Label1;
            Label MasterVoucherLabel;
            Label MasterVCNoLabel;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(JournalPrintFrm));
            ReportDataSource ReportDataSource1 = new ReportDataSource();
            ReportDataSource ReportDataSource2 = new ReportDataSource();
            ReportDataSource ReportDataSource3 = new ReportDataSource();
            ReportDataSource ReportDataSource4 = new ReportDataSource();
            CompanyTBLBindingSource = new BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            VoucherSettingTBLBindingSource = new BindingSource(components);
            LedgerVoucherTBLBindingSource = new BindingSource(components);
            BVSettleBindingSource = new BindingSource(components);
            CompanyTBLBindingNavigator = new BindingNavigator(components);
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
            CompanyTBLBindingNavigatorSaveItem = new ToolStripButton();
            ReportViewer1 = new ReportViewer();
            Panel2 = new Panel();
            Panel12 = new Panel();
            Panel8 = new Panel();
            Label8 = new Label();
            Label7 = new Label();
            savebttn = new Button();
            Label6 = new Label();
            PrintHeightTextBox = new TextBox();
            Label5 = new Label();
            PageSizeTemplateComboBox = new ComboBox();
            PrintPageSizeComboBox = new ComboBox();
            PrintWidthTextBox = new TextBox();
            Panel5 = new Panel();
            Panel7 = new Panel();
            Button1 = new Button();
            PageSize = new CheckBox();
            PrintTools = new CheckBox();
            Panel6 = new Panel();
            Button4 = new Button();
            Panel4 = new Panel();
            Label1 = new Label();
            LinkLabel2 = new LinkLabel();
            Button3 = new Button();
            ComboBox2 = new ComboBox();
            Label4 = new Label();
            Panel3 = new Panel();
            ViewReport = new Button();
            Panel1 = new Panel();
            MasterVCNoLabel = new Label();
            MasterVCNoTextBox = new TextBox();
            MasterVoucherLabel = new Label();
            MasterVoucherTextBox = new TextBox();
            Label2 = new Label();
            GroupBox1 = new GroupBox();
            LedgerVoucherTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn87 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn88 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn89 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn90 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn91 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn92 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn93 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn94 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn95 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn96 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn97 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn98 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn99 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn100 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn101 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn102 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn103 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn104 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn105 = new DataGridViewTextBoxColumn();
            VoucherSettingTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn15 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn35 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn39 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn52 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn53 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn54 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn55 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn56 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn57 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn58 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn59 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn60 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn61 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn62 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn63 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn64 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn65 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn66 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn67 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn68 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn69 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn70 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn71 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn72 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn73 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn74 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn75 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn76 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn77 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn78 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn79 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn80 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn81 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn82 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn83 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn84 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn85 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new DataGridViewTextBoxColumn();
            CompanyTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn1 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new DataGridViewImageColumn();
            DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new DataGridViewTextBoxColumn();
            VcNameTxt = new TextBox();
            VcNoTxt = new TextBox();
            Timer1 = new Timer(components);
            FillByLedSinVoucherNoToolStrip = new ToolStrip();
            LedSinVoucherNoToolStripLabel = new ToolStripLabel();
            LedSinVoucherNoToolStripTextBox = new ToolStripTextBox();
            FillByLedSinVoucherNoToolStripButton = new ToolStripButton();
            Timer2 = new Timer(components);
            ContextMenuStrip1 = new ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new ToolStripMenuItem();
            ToolStripSeparator1 = new ToolStripSeparator();
            PageSizeSettingToolStripMenuItem = new ToolStripMenuItem();
            EditContentsToolStripMenuItem = new ToolStripMenuItem();
            FillByVoucherNameVoucherBranchLastINVNoToolStrip = new ToolStrip();
            VoucherNameToolStripLabel = new ToolStripLabel();
            VoucherNameToolStripTextBox = new ToolStripTextBox();
            VoucherBranchToolStripLabel = new ToolStripLabel();
            VoucherBranchToolStripTextBox = new ToolStripTextBox();
            LastINVNoToolStripLabel = new ToolStripLabel();
            LastINVNoToolStripTextBox = new ToolStripTextBox();
            FillByVoucherNameVoucherBranchLastINVNoToolStripButton = new ToolStripButton();
            FillByVoucherNameVoucherBranchToolStrip = new ToolStrip();
            VoucherNameToolStripLabel1 = new ToolStripLabel();
            VoucherNameToolStripTextBox1 = new ToolStripTextBox();
            VoucherBranchToolStripLabel1 = new ToolStripLabel();
            VoucherBranchToolStripTextBox1 = new ToolStripTextBox();
            FillByVoucherNameVoucherBranchToolStripButton = new ToolStripButton();
            TransactionsTBLBindingSource = new BindingSource(components);
            TransactionSingleTBLBindingSource = new BindingSource(components);
            LedgerHeadTblBindingSource = new BindingSource(components);
            CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            LedgerVoucherTBLTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter();
            VoucherSettingTBLTableAdapter = new DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            TransactionSingleTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            LedgerHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip = new ToolStrip();
            LedSinVoucherNameToolStripLabel = new ToolStripLabel();
            LedSinVoucherNameToolStripTextBox = new ToolStripTextBox();
            LedSinBranchToolStripLabel = new ToolStripLabel();
            LedSinBranchToolStripTextBox = new ToolStripTextBox();
            LedSinVoucherNoToolStripLabel1 = new ToolStripLabel();
            LedSinVoucherNoToolStripTextBox1 = new ToolStripTextBox();
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton = new ToolStripButton();
            FillByBranchToolStrip = new ToolStrip();
            ComBranchToolStripLabel = new ToolStripLabel();
            ComBranchToolStripTextBox = new ToolStripTextBox();
            FillByBranchToolStripButton = new ToolStripButton();
            BVSettleTableAdapter = new DordaFenDBDataSetTableAdapters.BVSettleTableAdapter();
            FillByMasterVoucherMasterVCNoBranchToolStrip = new ToolStrip();
            MasterVoucherToolStripLabel = new ToolStripLabel();
            MasterVoucherToolStripTextBox = new ToolStripTextBox();
            MasterVCNoToolStripLabel = new ToolStripLabel();
            MasterVCNoToolStripTextBox = new ToolStripTextBox();
            BranchToolStripLabel = new ToolStripLabel();
            BranchToolStripTextBox = new ToolStripTextBox();
            FillByMasterVoucherMasterVCNoBranchToolStripButton = new ToolStripButton();
            LedgerMainTBLBindingSource = new BindingSource(components);
            LedgerMainTBLTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            Panel9 = new Panel();
            Panel10 = new Panel();
            Panel11 = new Panel();
            RefreshTimer = new Timer(components);
            previewtimer = new Timer(components);
            SentWhatsAppLink = new LinkLabel();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerVoucherTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BVSettleBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingNavigator).BeginInit();
            CompanyTBLBindingNavigator.SuspendLayout();
            Panel2.SuspendLayout();
            Panel8.SuspendLayout();
            Panel5.SuspendLayout();
            Panel7.SuspendLayout();
            Panel6.SuspendLayout();
            Panel4.SuspendLayout();
            Panel3.SuspendLayout();
            Panel1.SuspendLayout();
            GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerVoucherTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            FillByLedSinVoucherNoToolStrip.SuspendLayout();
            ContextMenuStrip1.SuspendLayout();
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.SuspendLayout();
            FillByVoucherNameVoucherBranchToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.SuspendLayout();
            FillByBranchToolStrip.SuspendLayout();
            FillByMasterVoucherMasterVCNoBranchToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            Panel9.SuspendLayout();
            Panel10.SuspendLayout();
            Panel11.SuspendLayout();
            Panel12.SuspendLayout();
            this.SuspendLayout();
            // 
            // CompanyTBLBindingSource
            // 
            CompanyTBLBindingSource.DataMember = "CompanyTBL";
            CompanyTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema;
            // 
            // VoucherSettingTBLBindingSource
            // 
            VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerVoucherTBLBindingSource
            // 
            LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL";
            LedgerVoucherTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // BVSettleBindingSource
            // 
            BVSettleBindingSource.DataMember = "BVSettle";
            BVSettleBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // CompanyTBLBindingNavigator
            // 
            CompanyTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            CompanyTBLBindingNavigator.BindingSource = CompanyTBLBindingSource;
            CompanyTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            CompanyTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            CompanyTBLBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, CompanyTBLBindingNavigatorSaveItem });
            CompanyTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            CompanyTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            CompanyTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            CompanyTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            CompanyTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator";
            CompanyTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            CompanyTBLBindingNavigator.Size = new System.Drawing.Size(1208, 25);
            CompanyTBLBindingNavigator.TabIndex = 0;
            CompanyTBLBindingNavigator.Text = "BindingNavigator1";
            CompanyTBLBindingNavigator.Visible = false;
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
            // CompanyTBLBindingNavigatorSaveItem
            // 
            CompanyTBLBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            CompanyTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image");
            CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem";
            CompanyTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            CompanyTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = BorderStyle.None;
            ReportViewer1.Dock = DockStyle.Fill;
            ReportDataSource1.Name = "CompanyDetails";
            ReportDataSource1.Value = CompanyTBLBindingSource;
            ReportDataSource2.Name = "VoucherHeader";
            ReportDataSource2.Value = VoucherSettingTBLBindingSource;
            ReportDataSource3.Name = "Table";
            ReportDataSource3.Value = LedgerVoucherTBLBindingSource;
            ReportDataSource4.Name = "SettlementDetails";
            ReportDataSource4.Value = BVSettleBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.JournalPrint.rdlc";
            ReportViewer1.Location = new System.Drawing.Point(0, 0);
            ReportViewer1.Margin = new Padding(0);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.ShowToolBar = false;
            ReportViewer1.Size = new System.Drawing.Size(904, 589);
            ReportViewer1.TabIndex = 344;
            // 
            // Panel2
            // 
            Panel2.BackColor = System.Drawing.Color.Teal;
            Panel2.Controls.Add(Panel12);
            Panel2.Controls.Add(Panel8);
            Panel2.Controls.Add(Panel5);
            Panel2.Controls.Add(Panel4);
            Panel2.Controls.Add(Panel3);
            Panel2.Controls.Add(Panel1);
            Panel2.Dock = DockStyle.Fill;
            Panel2.Location = new System.Drawing.Point(0, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(304, 589);
            Panel2.TabIndex = 345;
            // 
            // Panel8
            // 
            Panel8.Controls.Add(Label8);
            Panel8.Controls.Add(Label7);
            Panel8.Controls.Add(savebttn);
            Panel8.Controls.Add(Label6);
            Panel8.Controls.Add(PrintHeightTextBox);
            Panel8.Controls.Add(Label5);
            Panel8.Controls.Add(PageSizeTemplateComboBox);
            Panel8.Controls.Add(PrintPageSizeComboBox);
            Panel8.Controls.Add(PrintWidthTextBox);
            Panel8.Dock = DockStyle.Top;
            Panel8.Location = new System.Drawing.Point(0, 54);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(304, 10);
            Panel8.TabIndex = 368;
            // 
            // Label8
            // 
            Label8.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Label8.ForeColor = System.Drawing.Color.White;
            Label8.Location = new System.Drawing.Point(12, 89);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(79, 20);
            Label8.TabIndex = 366;
            Label8.Text = "Height - In";
            Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label7
            // 
            Label7.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Label7.ForeColor = System.Drawing.Color.White;
            Label7.Location = new System.Drawing.Point(12, 64);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(79, 20);
            Label7.TabIndex = 365;
            Label7.Text = "Width - In";
            Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // savebttn
            // 
            savebttn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            savebttn.BackgroundImageLayout = ImageLayout.Stretch;
            savebttn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            savebttn.FlatAppearance.BorderSize = 0;
            savebttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            savebttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            savebttn.FlatStyle = FlatStyle.Flat;
            savebttn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            savebttn.ForeColor = System.Drawing.Color.White;
            savebttn.Location = new System.Drawing.Point(12, 114);
            savebttn.Name = "savebttn";
            savebttn.Size = new System.Drawing.Size(277, 25);
            savebttn.TabIndex = 366;
            savebttn.Text = "Save";
            savebttn.UseVisualStyleBackColor = false;
            // 
            // Label6
            // 
            Label6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Label6.ForeColor = System.Drawing.Color.White;
            Label6.Location = new System.Drawing.Point(12, 38);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(79, 21);
            Label6.TabIndex = 364;
            Label6.Text = "Page Size";
            Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // PrintHeightTextBox
            // 
            PrintHeightTextBox.BorderStyle = BorderStyle.FixedSingle;
            PrintHeightTextBox.DataBindings.Add(new Binding("Text", VoucherSettingTBLBindingSource, "PrintHeight", true));
            PrintHeightTextBox.Location = new System.Drawing.Point(91, 89);
            PrintHeightTextBox.Name = "PrintHeightTextBox";
            PrintHeightTextBox.Size = new System.Drawing.Size(198, 20);
            PrintHeightTextBox.TabIndex = 365;
            // 
            // Label5
            // 
            Label5.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Label5.ForeColor = System.Drawing.Color.White;
            Label5.Location = new System.Drawing.Point(12, 11);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(79, 21);
            Label5.TabIndex = 363;
            Label5.Text = "Page Settings";
            Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // PageSizeTemplateComboBox
            // 
            PageSizeTemplateComboBox.DataBindings.Add(new Binding("Text", VoucherSettingTBLBindingSource, "PageSizeTemplate", true));
            PageSizeTemplateComboBox.DropDownStyle = ComboBoxStyle.DropDownList;
            PageSizeTemplateComboBox.FormattingEnabled = true;
            PageSizeTemplateComboBox.Items.AddRange(new object[] { "A4", "A5", "Letter", "Custom", "ThermalRoll" });
            PageSizeTemplateComboBox.Location = new System.Drawing.Point(91, 38);
            PageSizeTemplateComboBox.Name = "PageSizeTemplateComboBox";
            PageSizeTemplateComboBox.Size = new System.Drawing.Size(198, 21);
            PageSizeTemplateComboBox.TabIndex = 363;
            // 
            // PrintPageSizeComboBox
            // 
            PrintPageSizeComboBox.DataBindings.Add(new Binding("Text", VoucherSettingTBLBindingSource, "PrintPageSize", true));
            PrintPageSizeComboBox.DropDownStyle = ComboBoxStyle.DropDownList;
            PrintPageSizeComboBox.FormattingEnabled = true;
            PrintPageSizeComboBox.Items.AddRange(new object[] { "Enable", "Disable" });
            PrintPageSizeComboBox.Location = new System.Drawing.Point(91, 11);
            PrintPageSizeComboBox.Name = "PrintPageSizeComboBox";
            PrintPageSizeComboBox.Size = new System.Drawing.Size(198, 21);
            PrintPageSizeComboBox.TabIndex = 362;
            // 
            // PrintWidthTextBox
            // 
            PrintWidthTextBox.BorderStyle = BorderStyle.FixedSingle;
            PrintWidthTextBox.DataBindings.Add(new Binding("Text", VoucherSettingTBLBindingSource, "PrintWidth", true));
            PrintWidthTextBox.Location = new System.Drawing.Point(91, 64);
            PrintWidthTextBox.Name = "PrintWidthTextBox";
            PrintWidthTextBox.Size = new System.Drawing.Size(198, 20);
            PrintWidthTextBox.TabIndex = 364;
            // 
            // Panel5
            // 
            Panel5.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Panel5.Controls.Add(Panel7);
            Panel5.Controls.Add(Panel6);
            Panel5.Dock = DockStyle.Top;
            Panel5.Location = new System.Drawing.Point(0, 0);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(304, 54);
            Panel5.TabIndex = 363;
            // 
            // Panel7
            // 
            Panel7.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Panel7.Controls.Add(Button1);
            Panel7.Controls.Add(PageSize);
            Panel7.Controls.Add(PrintTools);
            Panel7.Dock = DockStyle.Fill;
            Panel7.Location = new System.Drawing.Point(0, 0);
            Panel7.Name = "Panel7";
            Panel7.Size = new System.Drawing.Size(218, 54);
            Panel7.TabIndex = 2;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.BackgroundImageLayout = ImageLayout.Stretch;
            Button1.Dock = DockStyle.Left;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            Button1.FlatStyle = FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Image = (System.Drawing.Image)resources.GetObject("Button1.Image");
            Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            Button1.Location = new System.Drawing.Point(0, 0);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(52, 54);
            Button1.TabIndex = 377;
            Button1.Text = "Edit";
            Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button1.UseVisualStyleBackColor = false;
            // 
            // PageSize
            // 
            PageSize.AutoSize = true;
            PageSize.ForeColor = System.Drawing.Color.White;
            PageSize.Location = new System.Drawing.Point(55, 9);
            PageSize.Name = "PageSize";
            PageSize.Size = new System.Drawing.Size(77, 17);
            PageSize.TabIndex = 0;
            PageSize.Text = "Page Size ";
            PageSize.UseVisualStyleBackColor = true;
            // 
            // PrintTools
            // 
            PrintTools.AutoSize = true;
            PrintTools.ForeColor = System.Drawing.Color.White;
            PrintTools.Location = new System.Drawing.Point(55, 30);
            PrintTools.Name = "PrintTools";
            PrintTools.Size = new System.Drawing.Size(93, 17);
            PrintTools.TabIndex = 367;
            PrintTools.Text = "Show ToolBar";
            PrintTools.UseVisualStyleBackColor = true;
            // 
            // Panel6
            // 
            Panel6.Controls.Add(Button4);
            Panel6.Dock = DockStyle.Right;
            Panel6.Location = new System.Drawing.Point(218, 0);
            Panel6.Name = "Panel6";
            Panel6.Size = new System.Drawing.Size(86, 54);
            Panel6.TabIndex = 0;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button4.BackgroundImageLayout = ImageLayout.Stretch;
            Button4.Dock = DockStyle.Fill;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button4.FlatStyle = FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75f);
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(0, 0);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(86, 54);
            Button4.TabIndex = 217;
            Button4.Text = "X";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Panel4
            // 
            Panel4.Controls.Add(Label1);
            Panel4.Controls.Add(LinkLabel2);
            Panel4.Controls.Add(Button3);
            Panel4.Controls.Add(ComboBox2);
            Panel4.Controls.Add(Label4);
            Panel4.Dock = DockStyle.Bottom;
            Panel4.Location = new System.Drawing.Point(0, 497);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(304, 50);
            Panel4.TabIndex = 362;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.ForeColor = System.Drawing.Color.White;
            Label1.Location = new System.Drawing.Point(6, 5);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(51, 13);
            Label1.TabIndex = 210;
            Label1.Text = "Template";
            // 
            // LinkLabel2
            // 
            LinkLabel2.AutoSize = true;
            LinkLabel2.BackColor = System.Drawing.SystemColors.ButtonFace;
            LinkLabel2.LinkColor = System.Drawing.Color.Blue;
            LinkLabel2.Location = new System.Drawing.Point(149, 23);
            LinkLabel2.Name = "LinkLabel2";
            LinkLabel2.Size = new System.Drawing.Size(45, 13);
            LinkLabel2.TabIndex = 357;
            LinkLabel2.TabStop = true;
            LinkLabel2.Text = "Settings";
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.BackgroundImageLayout = ImageLayout.Stretch;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            Button3.FlatStyle = FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(214, 19);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(77, 21);
            Button3.TabIndex = 212;
            Button3.Text = "Preview";
            Button3.UseVisualStyleBackColor = false;
            // 
            // ComboBox2
            // 
            ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList;
            ComboBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            ComboBox2.FormattingEnabled = true;
            ComboBox2.Location = new System.Drawing.Point(9, 19);
            ComboBox2.Name = "ComboBox2";
            ComboBox2.Size = new System.Drawing.Size(205, 21);
            ComboBox2.TabIndex = 209;
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.Color.Red;
            Label4.Dock = DockStyle.Fill;
            Label4.Location = new System.Drawing.Point(0, 0);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(304, 50);
            Label4.TabIndex = 354;
            Label4.Visible = false;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(ViewReport);
            Panel3.Dock = DockStyle.Bottom;
            Panel3.Location = new System.Drawing.Point(0, 547);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(304, 42);
            Panel3.TabIndex = 361;
            // 
            // ViewReport
            // 
            ViewReport.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ViewReport.BackgroundImageLayout = ImageLayout.Stretch;
            ViewReport.Dock = DockStyle.Fill;
            ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ViewReport.FlatAppearance.BorderSize = 0;
            ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
            ViewReport.FlatStyle = FlatStyle.Flat;
            ViewReport.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            ViewReport.ForeColor = System.Drawing.Color.White;
            ViewReport.Location = new System.Drawing.Point(0, 0);
            ViewReport.Name = "ViewReport";
            ViewReport.Size = new System.Drawing.Size(304, 42);
            ViewReport.TabIndex = 214;
            ViewReport.Text = "Print";
            ViewReport.UseVisualStyleBackColor = false;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(MasterVCNoLabel);
            Panel1.Controls.Add(MasterVCNoTextBox);
            Panel1.Controls.Add(MasterVoucherLabel);
            Panel1.Controls.Add(MasterVoucherTextBox);
            Panel1.Controls.Add(Label2);
            Panel1.Controls.Add(GroupBox1);
            Panel1.Controls.Add(VcNameTxt);
            Panel1.Controls.Add(VcNoTxt);
            Panel1.Location = new System.Drawing.Point(231, 119);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(18, 18);
            Panel1.TabIndex = 360;
            // 
            // MasterVCNoLabel
            // 
            MasterVCNoLabel.AutoSize = true;
            MasterVCNoLabel.Location = new System.Drawing.Point(28, 169);
            MasterVCNoLabel.Name = "MasterVCNoLabel";
            MasterVCNoLabel.Size = new System.Drawing.Size(73, 13);
            MasterVCNoLabel.TabIndex = 360;
            MasterVCNoLabel.Text = "Master VCNo:";
            // 
            // MasterVCNoTextBox
            // 
            MasterVCNoTextBox.DataBindings.Add(new Binding("Text", BVSettleBindingSource, "MasterVCNo", true));
            MasterVCNoTextBox.Location = new System.Drawing.Point(107, 166);
            MasterVCNoTextBox.Name = "MasterVCNoTextBox";
            MasterVCNoTextBox.Size = new System.Drawing.Size(100, 20);
            MasterVCNoTextBox.TabIndex = 361;
            // 
            // MasterVoucherLabel
            // 
            MasterVoucherLabel.AutoSize = true;
            MasterVoucherLabel.Location = new System.Drawing.Point(16, 143);
            MasterVoucherLabel.Name = "MasterVoucherLabel";
            MasterVoucherLabel.Size = new System.Drawing.Size(85, 13);
            MasterVoucherLabel.TabIndex = 359;
            MasterVoucherLabel.Text = "Master Voucher:";
            // 
            // MasterVoucherTextBox
            // 
            MasterVoucherTextBox.DataBindings.Add(new Binding("Text", BVSettleBindingSource, "MasterVoucher", true));
            MasterVoucherTextBox.Location = new System.Drawing.Point(107, 140);
            MasterVoucherTextBox.Name = "MasterVoucherTextBox";
            MasterVoucherTextBox.Size = new System.Drawing.Size(100, 20);
            MasterVoucherTextBox.TabIndex = 360;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new System.Drawing.Point(25, 82);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(13, 13);
            Label2.TabIndex = 343;
            Label2.Text = "0";
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(LedgerVoucherTBLDataGridView);
            GroupBox1.Controls.Add(VoucherSettingTBLDataGridView);
            GroupBox1.Controls.Add(CompanyTBLDataGridView);
            GroupBox1.Location = new System.Drawing.Point(119, 94);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(84, 19);
            GroupBox1.TabIndex = 4;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // LedgerVoucherTBLDataGridView
            // 
            LedgerVoucherTBLDataGridView.AutoGenerateColumns = false;
            LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerVoucherTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn87, DataGridViewTextBoxColumn88, DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn90, DataGridViewTextBoxColumn91, DataGridViewTextBoxColumn92, DataGridViewTextBoxColumn93, DataGridViewTextBoxColumn94, DataGridViewTextBoxColumn95, DataGridViewTextBoxColumn96, DataGridViewTextBoxColumn97, DataGridViewTextBoxColumn98, DataGridViewTextBoxColumn99, DataGridViewTextBoxColumn100, DataGridViewTextBoxColumn101, DataGridViewTextBoxColumn102, DataGridViewTextBoxColumn103, DataGridViewTextBoxColumn104, DataGridViewTextBoxColumn105 });
            LedgerVoucherTBLDataGridView.DataSource = LedgerVoucherTBLBindingSource;
            LedgerVoucherTBLDataGridView.Location = new System.Drawing.Point(86, 215);
            LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView";
            LedgerVoucherTBLDataGridView.Size = new System.Drawing.Size(116, 89);
            LedgerVoucherTBLDataGridView.TabIndex = 3;
            // 
            // DataGridViewTextBoxColumn87
            // 
            DataGridViewTextBoxColumn87.DataPropertyName = "LedSinID";
            DataGridViewTextBoxColumn87.HeaderText = "LedSinID";
            DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
            DataGridViewTextBoxColumn87.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn88
            // 
            DataGridViewTextBoxColumn88.DataPropertyName = "LedSinVoucherName";
            DataGridViewTextBoxColumn88.HeaderText = "LedSinVoucherName";
            DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
            // 
            // DataGridViewTextBoxColumn89
            // 
            DataGridViewTextBoxColumn89.DataPropertyName = "LedSinVoucherType";
            DataGridViewTextBoxColumn89.HeaderText = "LedSinVoucherType";
            DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            // 
            // DataGridViewTextBoxColumn90
            // 
            DataGridViewTextBoxColumn90.DataPropertyName = "LedSinBranch";
            DataGridViewTextBoxColumn90.HeaderText = "LedSinBranch";
            DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            // 
            // DataGridViewTextBoxColumn91
            // 
            DataGridViewTextBoxColumn91.DataPropertyName = "LedSinVoucherNo";
            DataGridViewTextBoxColumn91.HeaderText = "LedSinVoucherNo";
            DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            // 
            // DataGridViewTextBoxColumn92
            // 
            DataGridViewTextBoxColumn92.DataPropertyName = "LedSinVoucherDate";
            DataGridViewTextBoxColumn92.HeaderText = "LedSinVoucherDate";
            DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            // 
            // DataGridViewTextBoxColumn93
            // 
            DataGridViewTextBoxColumn93.DataPropertyName = "LedSinPosingDate";
            DataGridViewTextBoxColumn93.HeaderText = "LedSinPosingDate";
            DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            // 
            // DataGridViewTextBoxColumn94
            // 
            DataGridViewTextBoxColumn94.DataPropertyName = "LedSinDebitLedger";
            DataGridViewTextBoxColumn94.HeaderText = "LedSinDebitLedger";
            DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
            // 
            // DataGridViewTextBoxColumn95
            // 
            DataGridViewTextBoxColumn95.DataPropertyName = "LedSinCreditLedger";
            DataGridViewTextBoxColumn95.HeaderText = "LedSinCreditLedger";
            DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            // 
            // DataGridViewTextBoxColumn96
            // 
            DataGridViewTextBoxColumn96.DataPropertyName = "LedSinGroup";
            DataGridViewTextBoxColumn96.HeaderText = "LedSinGroup";
            DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
            // 
            // DataGridViewTextBoxColumn97
            // 
            DataGridViewTextBoxColumn97.DataPropertyName = "LedSinUnder";
            DataGridViewTextBoxColumn97.HeaderText = "LedSinUnder";
            DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
            // 
            // DataGridViewTextBoxColumn98
            // 
            DataGridViewTextBoxColumn98.DataPropertyName = "LedSinNarration";
            DataGridViewTextBoxColumn98.HeaderText = "LedSinNarration";
            DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98";
            // 
            // DataGridViewTextBoxColumn99
            // 
            DataGridViewTextBoxColumn99.DataPropertyName = "LedSinAmount";
            DataGridViewTextBoxColumn99.HeaderText = "LedSinAmount";
            DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99";
            // 
            // DataGridViewTextBoxColumn100
            // 
            DataGridViewTextBoxColumn100.DataPropertyName = "LedSinInwords";
            DataGridViewTextBoxColumn100.HeaderText = "LedSinInwords";
            DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100";
            // 
            // DataGridViewTextBoxColumn101
            // 
            DataGridViewTextBoxColumn101.DataPropertyName = "LedSinUser";
            DataGridViewTextBoxColumn101.HeaderText = "LedSinUser";
            DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101";
            // 
            // DataGridViewTextBoxColumn102
            // 
            DataGridViewTextBoxColumn102.DataPropertyName = "LedSinSno";
            DataGridViewTextBoxColumn102.HeaderText = "LedSinSno";
            DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102";
            // 
            // DataGridViewTextBoxColumn103
            // 
            DataGridViewTextBoxColumn103.DataPropertyName = "LedSingGroupLed2";
            DataGridViewTextBoxColumn103.HeaderText = "LedSingGroupLed2";
            DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103";
            // 
            // DataGridViewTextBoxColumn104
            // 
            DataGridViewTextBoxColumn104.DataPropertyName = "LedSingUnderLed2";
            DataGridViewTextBoxColumn104.HeaderText = "LedSingUnderLed2";
            DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104";
            // 
            // DataGridViewTextBoxColumn105
            // 
            DataGridViewTextBoxColumn105.DataPropertyName = "LedSingChqNo";
            DataGridViewTextBoxColumn105.HeaderText = "LedSingChqNo";
            DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105";
            // 
            // VoucherSettingTBLDataGridView
            // 
            VoucherSettingTBLDataGridView.AutoGenerateColumns = false;
            VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            VoucherSettingTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn51, DataGridViewTextBoxColumn52, DataGridViewTextBoxColumn53, DataGridViewTextBoxColumn54, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn56, DataGridViewTextBoxColumn57, DataGridViewTextBoxColumn58, DataGridViewTextBoxColumn59, DataGridViewTextBoxColumn60, DataGridViewTextBoxColumn61, DataGridViewTextBoxColumn62, DataGridViewTextBoxColumn63, DataGridViewTextBoxColumn64, DataGridViewTextBoxColumn65, DataGridViewTextBoxColumn66, DataGridViewTextBoxColumn67, DataGridViewTextBoxColumn68, DataGridViewTextBoxColumn69, DataGridViewTextBoxColumn70, DataGridViewTextBoxColumn71, DataGridViewTextBoxColumn72, DataGridViewTextBoxColumn73, DataGridViewTextBoxColumn74, DataGridViewTextBoxColumn75, DataGridViewTextBoxColumn76, DataGridViewTextBoxColumn77, DataGridViewTextBoxColumn78, DataGridViewTextBoxColumn79, DataGridViewTextBoxColumn80, DataGridViewTextBoxColumn81, DataGridViewTextBoxColumn82, DataGridViewTextBoxColumn83, DataGridViewTextBoxColumn84, DataGridViewTextBoxColumn85, DataGridViewTextBoxColumn86 });
            VoucherSettingTBLDataGridView.DataSource = VoucherSettingTBLBindingSource;
            VoucherSettingTBLDataGridView.Location = new System.Drawing.Point(86, 127);
            VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView";
            VoucherSettingTBLDataGridView.Size = new System.Drawing.Size(116, 82);
            VoucherSettingTBLDataGridView.TabIndex = 2;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "VcSetID";
            DataGridViewTextBoxColumn15.HeaderText = "VcSetID";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "VoucherType";
            DataGridViewTextBoxColumn16.HeaderText = "VoucherType";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "VoucherName";
            DataGridViewTextBoxColumn17.HeaderText = "VoucherName";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "WSno";
            DataGridViewTextBoxColumn18.HeaderText = "WSno";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "WItem";
            DataGridViewTextBoxColumn19.HeaderText = "WItem";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "WDefLang";
            DataGridViewTextBoxColumn20.HeaderText = "WDefLang";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "WItemCode";
            DataGridViewTextBoxColumn21.HeaderText = "WItemCode";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "WBarCode";
            DataGridViewTextBoxColumn22.HeaderText = "WBarCode";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "WMode";
            DataGridViewTextBoxColumn23.HeaderText = "WMode";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "WUnit";
            DataGridViewTextBoxColumn24.HeaderText = "WUnit";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "WCategory";
            DataGridViewTextBoxColumn25.HeaderText = "WCategory";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "WManufacurer";
            DataGridViewTextBoxColumn26.HeaderText = "WManufacurer";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "WRack";
            DataGridViewTextBoxColumn27.HeaderText = "WRack";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "WBatchCode";
            DataGridViewTextBoxColumn28.HeaderText = "WBatchCode";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "WExpDate";
            DataGridViewTextBoxColumn29.HeaderText = "WExpDate";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "WTaxClass";
            DataGridViewTextBoxColumn30.HeaderText = "WTaxClass";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "WTaxPer";
            DataGridViewTextBoxColumn31.HeaderText = "WTaxPer";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "WQty";
            DataGridViewTextBoxColumn32.HeaderText = "WQty";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "WRate";
            DataGridViewTextBoxColumn33.HeaderText = "WRate";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "WDiscPerPerQty";
            DataGridViewTextBoxColumn34.HeaderText = "WDiscPerPerQty";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "WDiscAmtPerQty";
            DataGridViewTextBoxColumn35.HeaderText = "WDiscAmtPerQty";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "WTaxablePerQty";
            DataGridViewTextBoxColumn36.HeaderText = "WTaxablePerQty";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "WTaxPerQty";
            DataGridViewTextBoxColumn37.HeaderText = "WTaxPerQty";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "WWithTaxPerQty";
            DataGridViewTextBoxColumn38.HeaderText = "WWithTaxPerQty";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "WSGSTPer";
            DataGridViewTextBoxColumn39.HeaderText = "WSGSTPer";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "WSGSTAmt";
            DataGridViewTextBoxColumn40.HeaderText = "WSGSTAmt";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "WCGSTPer";
            DataGridViewTextBoxColumn41.HeaderText = "WCGSTPer";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "WCGSTAmt";
            DataGridViewTextBoxColumn42.HeaderText = "WCGSTAmt";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "WIGSTPer";
            DataGridViewTextBoxColumn43.HeaderText = "WIGSTPer";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "WIGSTAmt";
            DataGridViewTextBoxColumn44.HeaderText = "WIGSTAmt";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            // 
            // DataGridViewTextBoxColumn45
            // 
            DataGridViewTextBoxColumn45.DataPropertyName = "WCESSPer";
            DataGridViewTextBoxColumn45.HeaderText = "WCESSPer";
            DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "WCESSAmt";
            DataGridViewTextBoxColumn46.HeaderText = "WCESSAmt";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            // 
            // DataGridViewTextBoxColumn47
            // 
            DataGridViewTextBoxColumn47.DataPropertyName = "WGrandTotal";
            DataGridViewTextBoxColumn47.HeaderText = "WGrandTotal";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            // 
            // DataGridViewTextBoxColumn48
            // 
            DataGridViewTextBoxColumn48.DataPropertyName = "WDiscTotal";
            DataGridViewTextBoxColumn48.HeaderText = "WDiscTotal";
            DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            // 
            // DataGridViewTextBoxColumn49
            // 
            DataGridViewTextBoxColumn49.DataPropertyName = "WTaxableTotal";
            DataGridViewTextBoxColumn49.HeaderText = "WTaxableTotal";
            DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            // 
            // DataGridViewTextBoxColumn50
            // 
            DataGridViewTextBoxColumn50.DataPropertyName = "WTaxTotal";
            DataGridViewTextBoxColumn50.HeaderText = "WTaxTotal";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            // 
            // DataGridViewTextBoxColumn51
            // 
            DataGridViewTextBoxColumn51.DataPropertyName = "WNetAmt";
            DataGridViewTextBoxColumn51.HeaderText = "WNetAmt";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            // 
            // DataGridViewTextBoxColumn52
            // 
            DataGridViewTextBoxColumn52.DataPropertyName = "PrintMode";
            DataGridViewTextBoxColumn52.HeaderText = "PrintMode";
            DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            // 
            // DataGridViewTextBoxColumn53
            // 
            DataGridViewTextBoxColumn53.DataPropertyName = "RestrictRePrint";
            DataGridViewTextBoxColumn53.HeaderText = "RestrictRePrint";
            DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            // 
            // DataGridViewTextBoxColumn54
            // 
            DataGridViewTextBoxColumn54.DataPropertyName = "BillDiscount";
            DataGridViewTextBoxColumn54.HeaderText = "BillDiscount";
            DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            // 
            // DataGridViewTextBoxColumn55
            // 
            DataGridViewTextBoxColumn55.DataPropertyName = "ItemDiscountPer";
            DataGridViewTextBoxColumn55.HeaderText = "ItemDiscountPer";
            DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            // 
            // DataGridViewTextBoxColumn56
            // 
            DataGridViewTextBoxColumn56.DataPropertyName = "ItemDiscountAmt";
            DataGridViewTextBoxColumn56.HeaderText = "ItemDiscountAmt";
            DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            // 
            // DataGridViewTextBoxColumn57
            // 
            DataGridViewTextBoxColumn57.DataPropertyName = "ZeroValueVoucherProcess";
            DataGridViewTextBoxColumn57.HeaderText = "ZeroValueVoucherProcess";
            DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            // 
            // DataGridViewTextBoxColumn58
            // 
            DataGridViewTextBoxColumn58.DataPropertyName = "ChaingeVCDateAndTime";
            DataGridViewTextBoxColumn58.HeaderText = "ChaingeVCDateAndTime";
            DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            // 
            // DataGridViewTextBoxColumn59
            // 
            DataGridViewTextBoxColumn59.DataPropertyName = "Costing";
            DataGridViewTextBoxColumn59.HeaderText = "Costing";
            DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            // 
            // DataGridViewTextBoxColumn60
            // 
            DataGridViewTextBoxColumn60.DataPropertyName = "SMSAction";
            DataGridViewTextBoxColumn60.HeaderText = "SMSAction";
            DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            // 
            // DataGridViewTextBoxColumn61
            // 
            DataGridViewTextBoxColumn61.DataPropertyName = "SMSText";
            DataGridViewTextBoxColumn61.HeaderText = "SMSText";
            DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            // 
            // DataGridViewTextBoxColumn62
            // 
            DataGridViewTextBoxColumn62.DataPropertyName = "PartySelection";
            DataGridViewTextBoxColumn62.HeaderText = "PartySelection";
            DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            // 
            // DataGridViewTextBoxColumn63
            // 
            DataGridViewTextBoxColumn63.DataPropertyName = "DefaultItemSearchMode";
            DataGridViewTextBoxColumn63.HeaderText = "DefaultItemSearchMode";
            DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            // 
            // DataGridViewTextBoxColumn64
            // 
            DataGridViewTextBoxColumn64.DataPropertyName = "EditRate";
            DataGridViewTextBoxColumn64.HeaderText = "EditRate";
            DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            // 
            // DataGridViewTextBoxColumn65
            // 
            DataGridViewTextBoxColumn65.DataPropertyName = "ZeroValueItemEntry";
            DataGridViewTextBoxColumn65.HeaderText = "ZeroValueItemEntry";
            DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            // 
            // DataGridViewTextBoxColumn66
            // 
            DataGridViewTextBoxColumn66.DataPropertyName = "NegativeStockProcess";
            DataGridViewTextBoxColumn66.HeaderText = "NegativeStockProcess";
            DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            // 
            // DataGridViewTextBoxColumn67
            // 
            DataGridViewTextBoxColumn67.DataPropertyName = "DefaultPrintTemplate";
            DataGridViewTextBoxColumn67.HeaderText = "DefaultPrintTemplate";
            DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            // 
            // DataGridViewTextBoxColumn68
            // 
            DataGridViewTextBoxColumn68.DataPropertyName = "VoucherHead";
            DataGridViewTextBoxColumn68.HeaderText = "VoucherHead";
            DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            // 
            // DataGridViewTextBoxColumn69
            // 
            DataGridViewTextBoxColumn69.DataPropertyName = "VCToHead";
            DataGridViewTextBoxColumn69.HeaderText = "VCToHead";
            DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            // 
            // DataGridViewTextBoxColumn70
            // 
            DataGridViewTextBoxColumn70.DataPropertyName = "VCNoHead";
            DataGridViewTextBoxColumn70.HeaderText = "VCNoHead";
            DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            // 
            // DataGridViewTextBoxColumn71
            // 
            DataGridViewTextBoxColumn71.DataPropertyName = "Prefix";
            DataGridViewTextBoxColumn71.HeaderText = "Prefix";
            DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            // 
            // DataGridViewTextBoxColumn72
            // 
            DataGridViewTextBoxColumn72.DataPropertyName = "Suffix";
            DataGridViewTextBoxColumn72.HeaderText = "Suffix";
            DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            // 
            // DataGridViewTextBoxColumn73
            // 
            DataGridViewTextBoxColumn73.DataPropertyName = "DefPriceList";
            DataGridViewTextBoxColumn73.HeaderText = "DefPriceList";
            DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            // 
            // DataGridViewTextBoxColumn74
            // 
            DataGridViewTextBoxColumn74.DataPropertyName = "DefEmployee";
            DataGridViewTextBoxColumn74.HeaderText = "DefEmployee";
            DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            // 
            // DataGridViewTextBoxColumn75
            // 
            DataGridViewTextBoxColumn75.DataPropertyName = "DefMOP";
            DataGridViewTextBoxColumn75.HeaderText = "DefMOP";
            DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            // 
            // DataGridViewTextBoxColumn76
            // 
            DataGridViewTextBoxColumn76.DataPropertyName = "WSearchItemName";
            DataGridViewTextBoxColumn76.HeaderText = "WSearchItemName";
            DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            // 
            // DataGridViewTextBoxColumn77
            // 
            DataGridViewTextBoxColumn77.DataPropertyName = "WSearchDefLang";
            DataGridViewTextBoxColumn77.HeaderText = "WSearchDefLang";
            DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            // 
            // DataGridViewTextBoxColumn78
            // 
            DataGridViewTextBoxColumn78.DataPropertyName = "WSearchItemCode";
            DataGridViewTextBoxColumn78.HeaderText = "WSearchItemCode";
            DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            // 
            // DataGridViewTextBoxColumn79
            // 
            DataGridViewTextBoxColumn79.DataPropertyName = "WSearchBarcode";
            DataGridViewTextBoxColumn79.HeaderText = "WSearchBarcode";
            DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            // 
            // DataGridViewTextBoxColumn80
            // 
            DataGridViewTextBoxColumn80.DataPropertyName = "WSearchCost";
            DataGridViewTextBoxColumn80.HeaderText = "WSearchCost";
            DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            // 
            // DataGridViewTextBoxColumn81
            // 
            DataGridViewTextBoxColumn81.DataPropertyName = "WSearchRetail";
            DataGridViewTextBoxColumn81.HeaderText = "WSearchRetail";
            DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            // 
            // DataGridViewTextBoxColumn82
            // 
            DataGridViewTextBoxColumn82.DataPropertyName = "WSearchWholeSale";
            DataGridViewTextBoxColumn82.HeaderText = "WSearchWholeSale";
            DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            // 
            // DataGridViewTextBoxColumn83
            // 
            DataGridViewTextBoxColumn83.DataPropertyName = "WSearchMRP";
            DataGridViewTextBoxColumn83.HeaderText = "WSearchMRP";
            DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            // 
            // DataGridViewTextBoxColumn84
            // 
            DataGridViewTextBoxColumn84.DataPropertyName = "VoucherBranch";
            DataGridViewTextBoxColumn84.HeaderText = "VoucherBranch";
            DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            // 
            // DataGridViewTextBoxColumn85
            // 
            DataGridViewTextBoxColumn85.DataPropertyName = "LastINVNo";
            DataGridViewTextBoxColumn85.HeaderText = "LastINVNo";
            DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            // 
            // DataGridViewTextBoxColumn86
            // 
            DataGridViewTextBoxColumn86.DataPropertyName = "TandC";
            DataGridViewTextBoxColumn86.HeaderText = "TandC";
            DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            // 
            // CompanyTBLDataGridView
            // 
            CompanyTBLDataGridView.AutoGenerateColumns = false;
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewImageColumn1, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14 });
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new System.Drawing.Point(86, 34);
            CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            CompanyTBLDataGridView.Size = new System.Drawing.Size(116, 87);
            CompanyTBLDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "ComID";
            DataGridViewTextBoxColumn1.HeaderText = "ComID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "ComName";
            DataGridViewTextBoxColumn2.HeaderText = "ComName";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo";
            DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry";
            DataGridViewTextBoxColumn4.HeaderText = "ComCountry";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "ComState";
            DataGridViewTextBoxColumn5.HeaderText = "ComState";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress";
            DataGridViewTextBoxColumn6.HeaderText = "ComAddress";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            // 
            // DataGridViewImageColumn1
            // 
            DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            DataGridViewImageColumn1.HeaderText = "ComLogo";
            DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode";
            DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur";
            DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur";
            DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol";
            DataGridViewTextBoxColumn10.HeaderText = "ComSymbol";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart";
            DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls";
            DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch";
            DataGridViewTextBoxColumn14.HeaderText = "ComBranch";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            // 
            // VcNameTxt
            // 
            VcNameTxt.Location = new System.Drawing.Point(28, 22);
            VcNameTxt.Name = "VcNameTxt";
            VcNameTxt.Size = new System.Drawing.Size(153, 20);
            VcNameTxt.TabIndex = 359;
            // 
            // VcNoTxt
            // 
            VcNoTxt.Location = new System.Drawing.Point(30, 48);
            VcNoTxt.Name = "VcNoTxt";
            VcNoTxt.Size = new System.Drawing.Size(153, 20);
            VcNoTxt.TabIndex = 358;
            // 
            // Timer1
            // 
            Timer1.Interval = 200;
            // 
            // FillByLedSinVoucherNoToolStrip
            // 
            FillByLedSinVoucherNoToolStrip.Items.AddRange(new ToolStripItem[] { LedSinVoucherNoToolStripLabel, LedSinVoucherNoToolStripTextBox, FillByLedSinVoucherNoToolStripButton });
            FillByLedSinVoucherNoToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedSinVoucherNoToolStrip.Name = "FillByLedSinVoucherNoToolStrip";
            FillByLedSinVoucherNoToolStrip.Size = new System.Drawing.Size(1208, 25);
            FillByLedSinVoucherNoToolStrip.TabIndex = 347;
            FillByLedSinVoucherNoToolStrip.Text = "FillByLedSinVoucherNoToolStrip";
            FillByLedSinVoucherNoToolStrip.Visible = false;
            // 
            // LedSinVoucherNoToolStripLabel
            // 
            LedSinVoucherNoToolStripLabel.Name = "LedSinVoucherNoToolStripLabel";
            LedSinVoucherNoToolStripLabel.Size = new System.Drawing.Size(104, 22);
            LedSinVoucherNoToolStripLabel.Text = "LedSinVoucherNo:";
            // 
            // LedSinVoucherNoToolStripTextBox
            // 
            LedSinVoucherNoToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedSinVoucherNoToolStripTextBox.Name = "LedSinVoucherNoToolStripTextBox";
            LedSinVoucherNoToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedSinVoucherNoToolStripButton
            // 
            FillByLedSinVoucherNoToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByLedSinVoucherNoToolStripButton.Name = "FillByLedSinVoucherNoToolStripButton";
            FillByLedSinVoucherNoToolStripButton.Size = new System.Drawing.Size(133, 22);
            FillByLedSinVoucherNoToolStripButton.Text = "FillByLedSinVoucherNo";
            // 
            // Timer2
            // 
            Timer2.Interval = 500;
            // 
            // ContextMenuStrip1
            // 
            ContextMenuStrip1.Items.AddRange(new ToolStripItem[] { ReDesignTemplateToolStripMenuItem, ImportNewTemplatesFromStoreToolStripMenuItem, ImportTemplatesFromFileToolStripMenuItem, CopyTemplateToolStripMenuItem, DeleteTemplateToolStripMenuItem, RefreshTemplateToolStripMenuItem, ToolStripSeparator1, PageSizeSettingToolStripMenuItem, EditContentsToolStripMenuItem });
            ContextMenuStrip1.Name = "ContextMenuStrip1";
            ContextMenuStrip1.Size = new System.Drawing.Size(256, 186);
            // 
            // ReDesignTemplateToolStripMenuItem
            // 
            ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem";
            ReDesignTemplateToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template";
            // 
            // ImportNewTemplatesFromStoreToolStripMenuItem
            // 
            ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem";
            ImportNewTemplatesFromStoreToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store";
            // 
            // ImportTemplatesFromFileToolStripMenuItem
            // 
            ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem";
            ImportTemplatesFromFileToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File";
            // 
            // CopyTemplateToolStripMenuItem
            // 
            CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem";
            CopyTemplateToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            CopyTemplateToolStripMenuItem.Text = "Copy Template";
            // 
            // DeleteTemplateToolStripMenuItem
            // 
            DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem";
            DeleteTemplateToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            DeleteTemplateToolStripMenuItem.Text = "Delete Template";
            // 
            // RefreshTemplateToolStripMenuItem
            // 
            RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem";
            RefreshTemplateToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            RefreshTemplateToolStripMenuItem.Text = "Refresh Template";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new System.Drawing.Size(252, 6);
            // 
            // PageSizeSettingToolStripMenuItem
            // 
            PageSizeSettingToolStripMenuItem.Name = "PageSizeSettingToolStripMenuItem";
            PageSizeSettingToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            PageSizeSettingToolStripMenuItem.Text = "Page Size Setting";
            // 
            // EditContentsToolStripMenuItem
            // 
            EditContentsToolStripMenuItem.Name = "EditContentsToolStripMenuItem";
            EditContentsToolStripMenuItem.Size = new System.Drawing.Size(255, 22);
            EditContentsToolStripMenuItem.Text = "Edit Contents";
            // 
            // FillByVoucherNameVoucherBranchLastINVNoToolStrip
            // 
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.Items.AddRange(new ToolStripItem[] { VoucherNameToolStripLabel, VoucherNameToolStripTextBox, VoucherBranchToolStripLabel, VoucherBranchToolStripTextBox, LastINVNoToolStripLabel, LastINVNoToolStripTextBox, FillByVoucherNameVoucherBranchLastINVNoToolStripButton });
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.Name = "FillByVoucherNameVoucherBranchLastINVNoToolStrip";
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.Size = new System.Drawing.Size(1208, 25);
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.TabIndex = 348;
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.Text = "FillByVoucherNameVoucherBranchLastINVNoToolStrip";
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.Visible = false;
            // 
            // VoucherNameToolStripLabel
            // 
            VoucherNameToolStripLabel.Name = "VoucherNameToolStripLabel";
            VoucherNameToolStripLabel.Size = new System.Drawing.Size(85, 22);
            VoucherNameToolStripLabel.Text = "VoucherName:";
            // 
            // VoucherNameToolStripTextBox
            // 
            VoucherNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            VoucherNameToolStripTextBox.Name = "VoucherNameToolStripTextBox";
            VoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // VoucherBranchToolStripLabel
            // 
            VoucherBranchToolStripLabel.Name = "VoucherBranchToolStripLabel";
            VoucherBranchToolStripLabel.Size = new System.Drawing.Size(90, 22);
            VoucherBranchToolStripLabel.Text = "VoucherBranch:";
            // 
            // VoucherBranchToolStripTextBox
            // 
            VoucherBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            VoucherBranchToolStripTextBox.Name = "VoucherBranchToolStripTextBox";
            VoucherBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LastINVNoToolStripLabel
            // 
            LastINVNoToolStripLabel.Name = "LastINVNoToolStripLabel";
            LastINVNoToolStripLabel.Size = new System.Drawing.Size(66, 22);
            LastINVNoToolStripLabel.Text = "LastINVNo:";
            // 
            // LastINVNoToolStripTextBox
            // 
            LastINVNoToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LastINVNoToolStripTextBox.Name = "LastINVNoToolStripTextBox";
            LastINVNoToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByVoucherNameVoucherBranchLastINVNoToolStripButton
            // 
            FillByVoucherNameVoucherBranchLastINVNoToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Name = "FillByVoucherNameVoucherBranchLastINVNoToolStripButton";
            FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Size = new System.Drawing.Size(250, 22);
            FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Text = "FillByVoucherNameVoucherBranchLastINVNo";
            // 
            // FillByVoucherNameVoucherBranchToolStrip
            // 
            FillByVoucherNameVoucherBranchToolStrip.Items.AddRange(new ToolStripItem[] { VoucherNameToolStripLabel1, VoucherNameToolStripTextBox1, VoucherBranchToolStripLabel1, VoucherBranchToolStripTextBox1, FillByVoucherNameVoucherBranchToolStripButton });
            FillByVoucherNameVoucherBranchToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByVoucherNameVoucherBranchToolStrip.Name = "FillByVoucherNameVoucherBranchToolStrip";
            FillByVoucherNameVoucherBranchToolStrip.Size = new System.Drawing.Size(1208, 25);
            FillByVoucherNameVoucherBranchToolStrip.TabIndex = 349;
            FillByVoucherNameVoucherBranchToolStrip.Text = "FillByVoucherNameVoucherBranchToolStrip";
            FillByVoucherNameVoucherBranchToolStrip.Visible = false;
            // 
            // VoucherNameToolStripLabel1
            // 
            VoucherNameToolStripLabel1.Name = "VoucherNameToolStripLabel1";
            VoucherNameToolStripLabel1.Size = new System.Drawing.Size(85, 22);
            VoucherNameToolStripLabel1.Text = "VoucherName:";
            // 
            // VoucherNameToolStripTextBox1
            // 
            VoucherNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            VoucherNameToolStripTextBox1.Name = "VoucherNameToolStripTextBox1";
            VoucherNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // VoucherBranchToolStripLabel1
            // 
            VoucherBranchToolStripLabel1.Name = "VoucherBranchToolStripLabel1";
            VoucherBranchToolStripLabel1.Size = new System.Drawing.Size(90, 22);
            VoucherBranchToolStripLabel1.Text = "VoucherBranch:";
            // 
            // VoucherBranchToolStripTextBox1
            // 
            VoucherBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            VoucherBranchToolStripTextBox1.Name = "VoucherBranchToolStripTextBox1";
            VoucherBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByVoucherNameVoucherBranchToolStripButton
            // 
            FillByVoucherNameVoucherBranchToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByVoucherNameVoucherBranchToolStripButton.Name = "FillByVoucherNameVoucherBranchToolStripButton";
            FillByVoucherNameVoucherBranchToolStripButton.Size = new System.Drawing.Size(194, 22);
            FillByVoucherNameVoucherBranchToolStripButton.Text = "FillByVoucherNameVoucherBranch";
            // 
            // TransactionsTBLBindingSource
            // 
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TransactionSingleTBLBindingSource
            // 
            TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            TransactionSingleTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // CompanyTBLTableAdapter
            // 
            CompanyTBLTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = null;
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
            TableAdapterManager.CompanyTBLTableAdapter = CompanyTBLTableAdapter;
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
            TableAdapterManager.FinancialYearTBLTableAdapter = null;
            TableAdapterManager.FTP_TblTableAdapter = null;
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemAddonsTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
            TableAdapterManager.KOTStatusTBLTableAdapter = null;
            TableAdapterManager.LedgerAllMainTableAdapter = null;
            TableAdapterManager.LedgerHeadTblTableAdapter = null;
            TableAdapterManager.LedgerMainTBLTableAdapter = null;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = LedgerVoucherTBLTableAdapter;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.MOPBankSummaryTableAdapter = null;
            TableAdapterManager.MOPCreditSummaryTableAdapter = null;
            TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
            TableAdapterManager.MOPSummaryTableAdapter = null;
            TableAdapterManager.MOPUserSummaryTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.OrderMgmtTableAdapter = null;
            TableAdapterManager.OrderTBLTableAdapter = null;
            TableAdapterManager.PandLAccountTableAdapter = null;
            TableAdapterManager.PandLVerticalTBLTableAdapter = null;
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
            TableAdapterManager.ShiftTenderTblTableAdapter = null;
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
            TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = VoucherSettingTBLTableAdapter;
            TableAdapterManager.WIPCategoryHeadTableAdapter = null;
            TableAdapterManager.WIPStagesTableAdapter = null;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // LedgerVoucherTBLTableAdapter
            // 
            LedgerVoucherTBLTableAdapter.ClearBeforeFill = true;
            // 
            // VoucherSettingTBLTableAdapter
            // 
            VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionsTBLTableAdapter
            // 
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionSingleTBLTableAdapter
            // 
            TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip
            // 
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Items.AddRange(new ToolStripItem[] { LedSinVoucherNameToolStripLabel, LedSinVoucherNameToolStripTextBox, LedSinBranchToolStripLabel, LedSinBranchToolStripTextBox, LedSinVoucherNoToolStripLabel1, LedSinVoucherNoToolStripTextBox1, FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton });
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip";
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Size = new System.Drawing.Size(1208, 25);
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.TabIndex = 350;
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Text = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip";
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Visible = false;
            // 
            // LedSinVoucherNameToolStripLabel
            // 
            LedSinVoucherNameToolStripLabel.Name = "LedSinVoucherNameToolStripLabel";
            LedSinVoucherNameToolStripLabel.Size = new System.Drawing.Size(120, 22);
            LedSinVoucherNameToolStripLabel.Text = "LedSinVoucherName:";
            // 
            // LedSinVoucherNameToolStripTextBox
            // 
            LedSinVoucherNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedSinVoucherNameToolStripTextBox.Name = "LedSinVoucherNameToolStripTextBox";
            LedSinVoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedSinBranchToolStripLabel
            // 
            LedSinBranchToolStripLabel.Name = "LedSinBranchToolStripLabel";
            LedSinBranchToolStripLabel.Size = new System.Drawing.Size(82, 22);
            LedSinBranchToolStripLabel.Text = "LedSinBranch:";
            // 
            // LedSinBranchToolStripTextBox
            // 
            LedSinBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedSinBranchToolStripTextBox.Name = "LedSinBranchToolStripTextBox";
            LedSinBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedSinVoucherNoToolStripLabel1
            // 
            LedSinVoucherNoToolStripLabel1.Name = "LedSinVoucherNoToolStripLabel1";
            LedSinVoucherNoToolStripLabel1.Size = new System.Drawing.Size(104, 22);
            LedSinVoucherNoToolStripLabel1.Text = "LedSinVoucherNo:";
            // 
            // LedSinVoucherNoToolStripTextBox1
            // 
            LedSinVoucherNoToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedSinVoucherNoToolStripTextBox1.Name = "LedSinVoucherNoToolStripTextBox1";
            LedSinVoucherNoToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton
            // 
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton";
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Size = new System.Drawing.Size(315, 22);
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Text = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo";
            // 
            // FillByBranchToolStrip
            // 
            FillByBranchToolStrip.Items.AddRange(new ToolStripItem[] { ComBranchToolStripLabel, ComBranchToolStripTextBox, FillByBranchToolStripButton });
            FillByBranchToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByBranchToolStrip.Name = "FillByBranchToolStrip";
            FillByBranchToolStrip.Size = new System.Drawing.Size(1208, 25);
            FillByBranchToolStrip.TabIndex = 351;
            FillByBranchToolStrip.Text = "FillByBranchToolStrip";
            FillByBranchToolStrip.Visible = false;
            // 
            // ComBranchToolStripLabel
            // 
            ComBranchToolStripLabel.Name = "ComBranchToolStripLabel";
            ComBranchToolStripLabel.Size = new System.Drawing.Size(73, 22);
            ComBranchToolStripLabel.Text = "ComBranch:";
            // 
            // ComBranchToolStripTextBox
            // 
            ComBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            ComBranchToolStripTextBox.Name = "ComBranchToolStripTextBox";
            ComBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByBranchToolStripButton
            // 
            FillByBranchToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByBranchToolStripButton.Name = "FillByBranchToolStripButton";
            FillByBranchToolStripButton.Size = new System.Drawing.Size(76, 22);
            FillByBranchToolStripButton.Text = "FillByBranch";
            // 
            // BVSettleTableAdapter
            // 
            BVSettleTableAdapter.ClearBeforeFill = true;
            // 
            // FillByMasterVoucherMasterVCNoBranchToolStrip
            // 
            FillByMasterVoucherMasterVCNoBranchToolStrip.Items.AddRange(new ToolStripItem[] { MasterVoucherToolStripLabel, MasterVoucherToolStripTextBox, MasterVCNoToolStripLabel, MasterVCNoToolStripTextBox, BranchToolStripLabel, BranchToolStripTextBox, FillByMasterVoucherMasterVCNoBranchToolStripButton });
            FillByMasterVoucherMasterVCNoBranchToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByMasterVoucherMasterVCNoBranchToolStrip.Name = "FillByMasterVoucherMasterVCNoBranchToolStrip";
            FillByMasterVoucherMasterVCNoBranchToolStrip.Size = new System.Drawing.Size(1208, 25);
            FillByMasterVoucherMasterVCNoBranchToolStrip.TabIndex = 352;
            FillByMasterVoucherMasterVCNoBranchToolStrip.Text = "FillByMasterVoucherMasterVCNoBranchToolStrip";
            FillByMasterVoucherMasterVCNoBranchToolStrip.Visible = false;
            // 
            // MasterVoucherToolStripLabel
            // 
            MasterVoucherToolStripLabel.Name = "MasterVoucherToolStripLabel";
            MasterVoucherToolStripLabel.Size = new System.Drawing.Size(89, 22);
            MasterVoucherToolStripLabel.Text = "MasterVoucher:";
            // 
            // MasterVoucherToolStripTextBox
            // 
            MasterVoucherToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MasterVoucherToolStripTextBox.Name = "MasterVoucherToolStripTextBox";
            MasterVoucherToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MasterVCNoToolStripLabel
            // 
            MasterVCNoToolStripLabel.Name = "MasterVCNoToolStripLabel";
            MasterVCNoToolStripLabel.Size = new System.Drawing.Size(77, 22);
            MasterVCNoToolStripLabel.Text = "MasterVCNo:";
            // 
            // MasterVCNoToolStripTextBox
            // 
            MasterVCNoToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MasterVCNoToolStripTextBox.Name = "MasterVCNoToolStripTextBox";
            MasterVCNoToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // BranchToolStripLabel
            // 
            BranchToolStripLabel.Name = "BranchToolStripLabel";
            BranchToolStripLabel.Size = new System.Drawing.Size(47, 22);
            BranchToolStripLabel.Text = "Branch:";
            // 
            // BranchToolStripTextBox
            // 
            BranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            BranchToolStripTextBox.Name = "BranchToolStripTextBox";
            BranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByMasterVoucherMasterVCNoBranchToolStripButton
            // 
            FillByMasterVoucherMasterVCNoBranchToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByMasterVoucherMasterVCNoBranchToolStripButton.Name = "FillByMasterVoucherMasterVCNoBranchToolStripButton";
            FillByMasterVoucherMasterVCNoBranchToolStripButton.Size = new System.Drawing.Size(222, 22);
            FillByMasterVoucherMasterVCNoBranchToolStripButton.Text = "FillByMasterVoucherMasterVCNoBranch";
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
            // Panel9
            // 
            Panel9.Controls.Add(Panel10);
            Panel9.Controls.Add(Panel11);
            Panel9.Dock = DockStyle.Fill;
            Panel9.Location = new System.Drawing.Point(0, 0);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(1208, 589);
            Panel9.TabIndex = 353;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(ReportViewer1);
            Panel10.Dock = DockStyle.Fill;
            Panel10.Location = new System.Drawing.Point(0, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(904, 589);
            Panel10.TabIndex = 0;
            // 
            // Panel11
            // 
            Panel11.BackColor = System.Drawing.Color.Teal;
            Panel11.Controls.Add(Panel2);
            Panel11.Dock = DockStyle.Right;
            Panel11.Location = new System.Drawing.Point(904, 0);
            Panel11.Name = "Panel11";
            Panel11.Size = new System.Drawing.Size(304, 589);
            Panel11.TabIndex = 1;
            // 
            // RefreshTimer
            // 
            RefreshTimer.Interval = 500;
            // 
            // previewtimer
            // 
            previewtimer.Interval = 500;
            // 
            // SentWhatsAppLink
            // 
            SentWhatsAppLink.AutoSize = true;
            SentWhatsAppLink.BackColor = System.Drawing.Color.Teal;
            SentWhatsAppLink.ForeColor = System.Drawing.Color.White;
            SentWhatsAppLink.LinkColor = System.Drawing.Color.White;
            SentWhatsAppLink.Location = new System.Drawing.Point(204, 10);
            SentWhatsAppLink.Name = "SentWhatsAppLink";
            SentWhatsAppLink.Size = new System.Drawing.Size(85, 13);
            SentWhatsAppLink.TabIndex = 22266;
            SentWhatsAppLink.TabStop = true;
            SentWhatsAppLink.Text = "Send WhatsApp";
            // 
            // Panel12
            // 
            Panel12.Controls.Add(SentWhatsAppLink);
            Panel12.Dock = DockStyle.Bottom;
            Panel12.Location = new System.Drawing.Point(0, 468);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(304, 29);
            Panel12.TabIndex = 22267;
            // 
            // JournalPrintFrm
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(1208, 589);
            Controls.Add(Panel9);
            Controls.Add(FillByMasterVoucherMasterVCNoBranchToolStrip);
            Controls.Add(FillByVoucherNameVoucherBranchLastINVNoToolStrip);
            Controls.Add(FillByVoucherNameVoucherBranchToolStrip);
            Controls.Add(FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip);
            Controls.Add(FillByBranchToolStrip);
            Controls.Add(FillByLedSinVoucherNoToolStrip);
            Controls.Add(CompanyTBLBindingNavigator);
            FormBorderStyle = FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "JournalPrintFrm";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "JournalPrintFrm";
            WindowState = FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerVoucherTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)BVSettleBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingNavigator).EndInit();
            CompanyTBLBindingNavigator.ResumeLayout(false);
            CompanyTBLBindingNavigator.PerformLayout();
            Panel2.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            Panel8.PerformLayout();
            Panel5.ResumeLayout(false);
            Panel7.ResumeLayout(false);
            Panel7.PerformLayout();
            Panel6.ResumeLayout(false);
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            Panel3.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            GroupBox1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)LedgerVoucherTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).EndInit();
            FillByLedSinVoucherNoToolStrip.ResumeLayout(false);
            FillByLedSinVoucherNoToolStrip.PerformLayout();
            ContextMenuStrip1.ResumeLayout(false);
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.ResumeLayout(false);
            FillByVoucherNameVoucherBranchLastINVNoToolStrip.PerformLayout();
            FillByVoucherNameVoucherBranchToolStrip.ResumeLayout(false);
            FillByVoucherNameVoucherBranchToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.ResumeLayout(false);
            FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.PerformLayout();
            FillByBranchToolStrip.ResumeLayout(false);
            FillByBranchToolStrip.PerformLayout();
            FillByMasterVoucherMasterVCNoBranchToolStrip.ResumeLayout(false);
            FillByMasterVoucherMasterVCNoBranchToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            Panel9.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel11.ResumeLayout(false);
            Panel12.ResumeLayout(false);
            Panel12.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
