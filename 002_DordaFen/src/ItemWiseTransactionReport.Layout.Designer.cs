using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using Microsoft.VisualBasic.PowerPacks.Printing;
using System.Data.SqlClient;
using System.Data;
namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ItemWiseTransactionReport : System.Windows.Forms.Form
    {

        // Required by the Windows Form Designer

        private System.ComponentModel.Container components;
        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(ItemWiseTransactionReport));
            var DataGridViewCellStyle1 = new DataGridViewCellStyle();
            var DataGridViewCellStyle10 = new DataGridViewCellStyle();
            var DataGridViewCellStyle11 = new DataGridViewCellStyle();
            var DataGridViewCellStyle12 = new DataGridViewCellStyle();
            var DataGridViewCellStyle13 = new DataGridViewCellStyle();
            var DataGridViewCellStyle14 = new DataGridViewCellStyle();
            var DataGridViewCellStyle15 = new DataGridViewCellStyle();
            var DataGridViewCellStyle16 = new DataGridViewCellStyle();
            var DataGridViewCellStyle17 = new DataGridViewCellStyle();
            var DataGridViewCellStyle18 = new DataGridViewCellStyle();
            var DataGridViewCellStyle19 = new DataGridViewCellStyle();
            var DataGridViewCellStyle20 = new DataGridViewCellStyle();
            var DataGridViewCellStyle21 = new DataGridViewCellStyle();
            var DataGridViewCellStyle22 = new DataGridViewCellStyle();
            var DataGridViewCellStyle23 = new DataGridViewCellStyle();
            var DataGridViewCellStyle24 = new DataGridViewCellStyle();
            var DataGridViewCellStyle25 = new DataGridViewCellStyle();
            var DataGridViewCellStyle26 = new DataGridViewCellStyle();
            var DataGridViewCellStyle27 = new DataGridViewCellStyle();
            var DataGridViewCellStyle28 = new DataGridViewCellStyle();
            var DataGridViewCellStyle29 = new DataGridViewCellStyle();
            var DataGridViewCellStyle30 = new DataGridViewCellStyle();
            var DataGridViewCellStyle31 = new DataGridViewCellStyle();
            var DataGridViewCellStyle32 = new DataGridViewCellStyle();
            var DataGridViewCellStyle33 = new DataGridViewCellStyle();
            var DataGridViewCellStyle34 = new DataGridViewCellStyle();
            var DataGridViewCellStyle35 = new DataGridViewCellStyle();
            var DataGridViewCellStyle36 = new DataGridViewCellStyle();
            var DataGridViewCellStyle37 = new DataGridViewCellStyle();
            var ReportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
            var ReportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
            var ReportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
            CompanyTBLBindingSource = new BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            ReportTittleBindingSource = new BindingSource(components);
            TransactionsTBLBindingSource = new BindingSource(components);
            ConditionCmb = new ComboBox();
            Button10 = new Button();
            Button9 = new Button();
            DateTimePicker2 = new DateTimePicker();
            DateTimePicker1 = new DateTimePicker();
            ComboBox4 = new ComboBox();
            BranchHeadTblBindingSource1 = new BindingSource(components);
            Button12 = new Button();
            Button2 = new Button();
            Button1 = new Button();
            VoucherCmb = new ComboBox();
            VoucherSettingTBLBindingSource = new BindingSource(components);
            ComboBox1 = new ComboBox();
            BranchHeadTblBindingSource = new BindingSource(components);
            VoucherSettingTBLTableAdapter = new DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            BranchHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            TransactionsTBLDataGridView = new DataGridView();
            DataGridViewTextBoxColumn51 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn57 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn53 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn54 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn55 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn56 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn59 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn60 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn61 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn62 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn63 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn64 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn65 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn66 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn67 = new DataGridViewTextBoxColumn();
            MSection = new DataGridViewTextBoxColumn();
            MCountryOfOrigin = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn68 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn69 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn70 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn71 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn72 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn75 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn76 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn77 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn78 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn79 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn80 = new DataGridViewTextBoxColumn();
            MSgstPer = new DataGridViewTextBoxColumn();
            MSgstAmtTotal = new DataGridViewTextBoxColumn();
            MCgstPer = new DataGridViewTextBoxColumn();
            MCgstAmtTotal = new DataGridViewTextBoxColumn();
            MIGstPer = new DataGridViewTextBoxColumn();
            MIgstAmtTotal = new DataGridViewTextBoxColumn();
            MCessPer = new DataGridViewTextBoxColumn();
            MCessAmtTotal = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn89 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn90 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn91 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn92 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn93 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn100 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn107 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn94 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn98 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn99 = new DataGridViewTextBoxColumn();
            MProfitPer = new DataGridViewTextBoxColumn();
            MNonTaxableValue = new DataGridViewTextBoxColumn();
            MFreeQty = new DataGridViewTextBoxColumn();
            MFreeAmt = new DataGridViewTextBoxColumn();
            MStockInHand = new DataGridViewTextBoxColumn();
            FillByDateRangeToolStrip = new ToolStrip();
            MDateToolStripLabel = new ToolStripLabel();
            MDateToolStripTextBox = new ToolStripTextBox();
            MDate2ToolStripLabel = new ToolStripLabel();
            MDate2ToolStripTextBox = new ToolStripTextBox();
            FillByDateRangeToolStripButton = new ToolStripButton();
            pvrptgenat = new Label();
            pvdatebetween = new Label();
            pvtittle = new Label();
            pttempsettlink = new LinkLabel();
            pvtemplatepreviewbtn = new Button();
            Button53 = new Button();
            pvtemplatescmb = new ComboBox();
            Panel1 = new Panel();
            Panel10 = new Panel();
            Button5 = new Button();
            CloseBtn = new Button();
            Panel9 = new Panel();
            ToExcel = new Button();
            SummarizeBtn = new Button();
            ColumnBtn = new Button();
            PrintBtn = new Button();
            Button18 = new Button();
            OldDt = new DateTimePicker();
            StockBtn = new Button();
            ColumnsBtn = new Button();
            ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
            Button4 = new Button();
            Panel7 = new Panel();
            CLTraItmRptDataGridView = new DataGridView();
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
            DataGridViewTextBoxColumn52 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn58 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn73 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn74 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn81 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn82 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn83 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn84 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn85 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn87 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn88 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn95 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn96 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn97 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn101 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn102 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn103 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn104 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn105 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn106 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn108 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn109 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn110 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn111 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn112 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn113 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn114 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn115 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn116 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn117 = new DataGridViewTextBoxColumn();
            iProfitPer = new DataGridViewTextBoxColumn();
            iNonTaxableAmt = new DataGridViewTextBoxColumn();
            iFreeQty = new DataGridViewTextBoxColumn();
            iFreeAmt = new DataGridViewTextBoxColumn();
            iStockInHand = new DataGridViewTextBoxColumn();
            CLTraItmRptBindingSource = new BindingSource(components);
            ViewTxt = new TextBox();
            reportgeneratedtime = new DateTimePicker();
            generatedatpicker = new DateTimePicker();
            ReportTittleDataGridView = new DataGridView();
            DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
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
            DataGridViewTextBoxColumn15 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new DataGridViewTextBoxColumn();
            Panel2 = new Panel();
            TableLayoutPanel1 = new TableLayoutPanel();
            Panel4 = new Panel();
            itemselection1 = new Button();
            allbranchcheck = new CheckBox();
            ContTitHead = new Button();
            Button3 = new Button();
            MOPCmb = new ComboBox();
            Modeofitemcmb = new ComboBox();
            TaxClassCmb = new ComboBox();
            TaxHeadTblBindingSource = new BindingSource(components);
            ManufactCmb = new ComboBox();
            ManufacturerTblBindingSource = new BindingSource(components);
            CategoryCmb = new ComboBox();
            CategoryHeadBindingSource = new BindingSource(components);
            SectionCmb = new ComboBox();
            SectionsTBLBindingSource = new BindingSource(components);
            ItemCombo = new ComboBox();
            ItemHeadTblBindingSource = new BindingSource(components);
            PartyCombo = new ComboBox();
            LedgerHeadTblBindingSource = new BindingSource(components);
            UserCmb = new ComboBox();
            UserAcc2BindingSource = new BindingSource(components);
            EmployeeCmb = new ComboBox();
            PriceListCmb = new ComboBox();
            StatusCmb = new ComboBox();
            Panel11 = new Panel();
            Secton2cmb = new ComboBox();
            Button16 = new Button();
            priselistcmb2 = new ComboBox();
            Pricelistlbl = new Button();
            itemSelection2 = new Button();
            EmployeeConsoleCmb = new ComboBox();
            LedgerHeadTblBindingSource1 = new BindingSource(components);
            Button15 = new Button();
            Button111 = new Button();
            TaxClass = new Button();
            TaxClassCombo = new ComboBox();
            Button8 = new Button();
            Button7 = new Button();
            ComboBox2 = new ComboBox();
            CategoryCombo = new ComboBox();
            Button6 = new Button();
            Button11 = new Button();
            Button13 = new Button();
            Button14 = new Button();
            PartyCmb = new ComboBox();
            StatusCombo = new ComboBox();
            ComboBox3 = new ComboBox();
            ComboBox5 = new ComboBox();
            Timer1 = new Timer(components);
            CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            ReportTittleTableAdapter = new DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            Panel5 = new Panel();
            Panel8 = new Panel();
            logopnl = new PictureBox();
            Panel6 = new Panel();
            Panel12 = new Panel();
            Label10 = new Label();
            qtytxt = new Label();
            Label12 = new Label();
            totalgst = new Label();
            Label14 = new Label();
            Label15 = new Label();
            Label16 = new Label();
            Label17 = new Label();
            cesstxt = new Label();
            sgst = new Label();
            igsttxt = new Label();
            cgst = new Label();
            Label4 = new Label();
            netamt = new Label();
            Label2 = new Label();
            taxtxt = new Label();
            Label9 = new Label();
            Label8 = new Label();
            Label7 = new Label();
            Label6 = new Label();
            nontaxabletxt = new Label();
            grandtotaltxt = new Label();
            taxabletxt = new Label();
            discoundtxt = new Label();
            Panel3 = new Panel();
            Label1 = new Label();
            ContextMenuStrip1 = new ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new ToolStripMenuItem();
            FillByMVoucherNameDateRangeToolStrip = new ToolStrip();
            MVoucherNameToolStripLabel = new ToolStripLabel();
            MVoucherNameToolStripTextBox = new ToolStripTextBox();
            MDateToolStripLabel1 = new ToolStripLabel();
            MDateToolStripTextBox1 = new ToolStripTextBox();
            MDate2ToolStripLabel1 = new ToolStripLabel();
            MDate2ToolStripTextBox1 = new ToolStripTextBox();
            FillByMVoucherNameDateRangeToolStripButton = new ToolStripButton();
            LedgerHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            UserAcc2TableAdapter = new DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter();
            ItemHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            CategoryHeadTableAdapter = new DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter();
            ManufacturerTblTableAdapter = new DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter();
            TaxHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter();
            Timer2 = new Timer(components);
            SectionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter();
            CLTraItmRptTableAdapter = new DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter();
            ToolTip1 = new ToolTip(components);
            SummarizeMenu = new ContextMenuStrip(components);
            ByItemSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByCategoryToolStripMenuItem = new ToolStripMenuItem();
            ByManufacturerSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByEmployeeSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByUserSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByTaxClassSummarizedToolStripMenuItem = new ToolStripMenuItem();
            BySectionSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByPartySummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByRackSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ByDateSummarizedToolStripMenuItem = new ToolStripMenuItem();
            ((ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((ISupportInitialize)ReportTittleBindingSource).BeginInit();
            ((ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((ISupportInitialize)BranchHeadTblBindingSource1).BeginInit();
            ((ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
            ((ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            ((ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            FillByDateRangeToolStrip.SuspendLayout();
            Panel1.SuspendLayout();
            Panel10.SuspendLayout();
            Panel9.SuspendLayout();
            Panel7.SuspendLayout();
            ((ISupportInitialize)CLTraItmRptDataGridView).BeginInit();
            ((ISupportInitialize)CLTraItmRptBindingSource).BeginInit();
            ((ISupportInitialize)ReportTittleDataGridView).BeginInit();
            ((ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            Panel2.SuspendLayout();
            TableLayoutPanel1.SuspendLayout();
            Panel4.SuspendLayout();
            ((ISupportInitialize)TaxHeadTblBindingSource).BeginInit();
            ((ISupportInitialize)ManufacturerTblBindingSource).BeginInit();
            ((ISupportInitialize)CategoryHeadBindingSource).BeginInit();
            ((ISupportInitialize)SectionsTBLBindingSource).BeginInit();
            ((ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            ((ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            ((ISupportInitialize)UserAcc2BindingSource).BeginInit();
            Panel11.SuspendLayout();
            ((ISupportInitialize)LedgerHeadTblBindingSource1).BeginInit();
            Panel5.SuspendLayout();
            Panel8.SuspendLayout();
            ((ISupportInitialize)logopnl).BeginInit();
            Panel6.SuspendLayout();
            Panel12.SuspendLayout();
            Panel3.SuspendLayout();
            ContextMenuStrip1.SuspendLayout();
            FillByMVoucherNameDateRangeToolStrip.SuspendLayout();
            SummarizeMenu.SuspendLayout();
            SuspendLayout();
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
            // ReportTittleBindingSource
            // 
            ReportTittleBindingSource.DataMember = "ReportTittle";
            ReportTittleBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TransactionsTBLBindingSource
            // 
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ConditionCmb
            // 
            ConditionCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            ConditionCmb.FormattingEnabled = true;
            ConditionCmb.Items.AddRange(new object[] { "Default Report", "By Mode Of Payment", "By Party", "By Employee", "By User", "By Voucher Status", "By Item", "By Category", "By Manufacturer", "By Tax Class", "By Mode Of Item", "By Section", "By Pricelist", "Consolidated Filters" });
            ConditionCmb.Location = new System.Drawing.Point(100, 169);
            ConditionCmb.Name = "ConditionCmb";
            ConditionCmb.Size = new System.Drawing.Size(157, 21);
            ConditionCmb.TabIndex = 368;
            // 
            // Button10
            // 
            Button10.BackColor = Color.FromArgb(0, 64, 64);
            Button10.FlatAppearance.BorderColor = Color.Black;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button10.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button10.FlatStyle = FlatStyle.Flat;
            Button10.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button10.ForeColor = Color.White;
            Button10.Location = new System.Drawing.Point(9, 145);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(91, 20);
            Button10.TabIndex = 379;
            Button10.Text = "To Date";
            Button10.TextAlign = ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            Button9.BackColor = Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.BorderColor = Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button9.FlatStyle = FlatStyle.Flat;
            Button9.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button9.ForeColor = Color.White;
            Button9.Location = new System.Drawing.Point(9, 121);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(91, 20);
            Button9.TabIndex = 378;
            Button9.Text = "From Date";
            Button9.TextAlign = ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // DateTimePicker2
            // 
            DateTimePicker2.Format = DateTimePickerFormat.Short;
            DateTimePicker2.Location = new System.Drawing.Point(99, 145);
            DateTimePicker2.Name = "DateTimePicker2";
            DateTimePicker2.Size = new System.Drawing.Size(158, 20);
            DateTimePicker2.TabIndex = 377;
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Format = DateTimePickerFormat.Short;
            DateTimePicker1.Location = new System.Drawing.Point(99, 121);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(158, 20);
            DateTimePicker1.TabIndex = 376;
            // 
            // ComboBox4
            // 
            ComboBox4.BackColor = Color.White;
            ComboBox4.DataSource = BranchHeadTblBindingSource1;
            ComboBox4.DisplayMember = "BranchName";
            ComboBox4.DropDownStyle = ComboBoxStyle.DropDownList;
            ComboBox4.FormattingEnabled = true;
            ComboBox4.Location = new System.Drawing.Point(100, 96);
            ComboBox4.Name = "ComboBox4";
            ComboBox4.Size = new System.Drawing.Size(157, 21);
            ComboBox4.TabIndex = 224;
            // 
            // BranchHeadTblBindingSource1
            // 
            BranchHeadTblBindingSource1.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource1.DataSource = DordaFenDBDataSet;
            // 
            // Button12
            // 
            Button12.BackColor = Color.Purple;
            Button12.FlatAppearance.BorderColor = Color.Black;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = Color.Purple;
            Button12.FlatAppearance.MouseOverBackColor = Color.Purple;
            Button12.FlatStyle = FlatStyle.Flat;
            Button12.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button12.ForeColor = Color.White;
            Button12.Location = new System.Drawing.Point(9, 96);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(91, 21);
            Button12.TabIndex = 223;
            Button12.Text = "Dest Branch";
            Button12.TextAlign = ContentAlignment.MiddleLeft;
            Button12.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.BorderColor = Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button2.FlatStyle = FlatStyle.Flat;
            Button2.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button2.ForeColor = Color.White;
            Button2.Location = new System.Drawing.Point(9, 71);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(91, 21);
            Button2.TabIndex = 212;
            Button2.Text = "Branch";
            Button2.TextAlign = ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.BorderColor = Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button1.FlatStyle = FlatStyle.Flat;
            Button1.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button1.ForeColor = Color.White;
            Button1.Location = new System.Drawing.Point(9, 46);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(91, 21);
            Button1.TabIndex = 211;
            Button1.Text = "Voucher";
            Button1.TextAlign = ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // VoucherCmb
            // 
            VoucherCmb.DataSource = VoucherSettingTBLBindingSource;
            VoucherCmb.DisplayMember = "VoucherName";
            VoucherCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            VoucherCmb.FormattingEnabled = true;
            VoucherCmb.Location = new System.Drawing.Point(100, 46);
            VoucherCmb.Name = "VoucherCmb";
            VoucherCmb.Size = new System.Drawing.Size(157, 21);
            VoucherCmb.TabIndex = 1;
            // 
            // VoucherSettingTBLBindingSource
            // 
            VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ComboBox1
            // 
            ComboBox1.DataSource = BranchHeadTblBindingSource;
            ComboBox1.DisplayMember = "BranchName";
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList;
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Location = new System.Drawing.Point(100, 71);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new System.Drawing.Size(157, 21);
            ComboBox1.TabIndex = 195;
            // 
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // VoucherSettingTBLTableAdapter
            // 
            VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionsTBLTableAdapter
            // 
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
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
            TableAdapterManager.TransactionsTBLTableAdapter = TransactionsTBLTableAdapter;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = VoucherSettingTBLTableAdapter;
            TableAdapterManager.WIPStagesTableAdapter = null;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // TransactionsTBLDataGridView
            // 
            TransactionsTBLDataGridView.AllowUserToAddRows = false;
            TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.BackgroundColor = Color.White;
            TransactionsTBLDataGridView.BorderStyle = BorderStyle.None;
            TransactionsTBLDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal;
            TransactionsTBLDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn51, DataGridViewTextBoxColumn57, DataGridViewTextBoxColumn45, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn53, DataGridViewTextBoxColumn54, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn56, DataGridViewTextBoxColumn59, DataGridViewTextBoxColumn60, DataGridViewTextBoxColumn61, DataGridViewTextBoxColumn62, DataGridViewTextBoxColumn63, DataGridViewTextBoxColumn64, DataGridViewTextBoxColumn65, DataGridViewTextBoxColumn66, DataGridViewTextBoxColumn67, MSection, MCountryOfOrigin, DataGridViewTextBoxColumn68, DataGridViewTextBoxColumn69, DataGridViewTextBoxColumn70, DataGridViewTextBoxColumn71, DataGridViewTextBoxColumn72, DataGridViewTextBoxColumn75, DataGridViewTextBoxColumn76, DataGridViewTextBoxColumn77, DataGridViewTextBoxColumn78, DataGridViewTextBoxColumn79, DataGridViewTextBoxColumn80, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTotal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn90, DataGridViewTextBoxColumn91, DataGridViewTextBoxColumn92, DataGridViewTextBoxColumn93, DataGridViewTextBoxColumn100, DataGridViewTextBoxColumn107, DataGridViewTextBoxColumn94, DataGridViewTextBoxColumn98, DataGridViewTextBoxColumn99, MProfitPer, MNonTaxableValue, MFreeQty, MFreeAmt, MStockInHand });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = Color.White;
            DataGridViewCellStyle1.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            DataGridViewCellStyle1.ForeColor = SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = Color.Turquoise;
            DataGridViewCellStyle1.SelectionForeColor = Color.Black;
            DataGridViewCellStyle1.WrapMode = DataGridViewTriState.False;
            TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            TransactionsTBLDataGridView.Location = new System.Drawing.Point(114, 63);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.ReadOnly = true;
            TransactionsTBLDataGridView.RowHeadersVisible = false;
            TransactionsTBLDataGridView.RowTemplate.Height = 26;
            TransactionsTBLDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            TransactionsTBLDataGridView.Size = new System.Drawing.Size(314, 161);
            TransactionsTBLDataGridView.TabIndex = 390;
            TransactionsTBLDataGridView.Visible = false;
            // 
            // DataGridViewTextBoxColumn51
            // 
            DataGridViewTextBoxColumn51.DataPropertyName = "MDate";
            DataGridViewTextBoxColumn51.HeaderText = "Date";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn57
            // 
            DataGridViewTextBoxColumn57.DataPropertyName = "MBranch";
            DataGridViewTextBoxColumn57.HeaderText = "Branch";
            DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            DataGridViewTextBoxColumn57.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn45
            // 
            DataGridViewTextBoxColumn45.DataPropertyName = "MVoucherName";
            DataGridViewTextBoxColumn45.HeaderText = "Voucher";
            DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            DataGridViewTextBoxColumn45.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "MVoucherType";
            DataGridViewTextBoxColumn46.HeaderText = "Voucher Type";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            DataGridViewTextBoxColumn47.DataPropertyName = "MInvNo";
            DataGridViewTextBoxColumn47.HeaderText = "Inv No.";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            DataGridViewTextBoxColumn48.DataPropertyName = "MParty";
            DataGridViewTextBoxColumn48.HeaderText = "Party";
            DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            DataGridViewTextBoxColumn49.DataPropertyName = "MTaxNo";
            DataGridViewTextBoxColumn49.HeaderText = "Tax No";
            DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            DataGridViewTextBoxColumn50.DataPropertyName = "MReference";
            DataGridViewTextBoxColumn50.HeaderText = "Reference";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            DataGridViewTextBoxColumn53.DataPropertyName = "MPriceList";
            DataGridViewTextBoxColumn53.HeaderText = "PriceList";
            DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            DataGridViewTextBoxColumn54.DataPropertyName = "MEmployee";
            DataGridViewTextBoxColumn54.HeaderText = "Employee";
            DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn55
            // 
            DataGridViewTextBoxColumn55.DataPropertyName = "MMop";
            DataGridViewTextBoxColumn55.HeaderText = "MOP";
            DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            DataGridViewTextBoxColumn55.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn56
            // 
            DataGridViewTextBoxColumn56.DataPropertyName = "MUser";
            DataGridViewTextBoxColumn56.HeaderText = "User";
            DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            DataGridViewTextBoxColumn56.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn59
            // 
            DataGridViewTextBoxColumn59.DataPropertyName = "MItemName";
            DataGridViewTextBoxColumn59.HeaderText = "Item Name";
            DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            DataGridViewTextBoxColumn59.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn60
            // 
            DataGridViewTextBoxColumn60.DataPropertyName = "MItemNameOthLang";
            DataGridViewTextBoxColumn60.HeaderText = "Item Oth Lang";
            DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            DataGridViewTextBoxColumn60.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn61
            // 
            DataGridViewTextBoxColumn61.DataPropertyName = "MItemCode";
            DataGridViewTextBoxColumn61.HeaderText = "Item Code";
            DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            DataGridViewTextBoxColumn61.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn62
            // 
            DataGridViewTextBoxColumn62.DataPropertyName = "MBarcode";
            DataGridViewTextBoxColumn62.HeaderText = "Barcode";
            DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            DataGridViewTextBoxColumn62.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn63
            // 
            DataGridViewTextBoxColumn63.DataPropertyName = "MModeOfItem";
            DataGridViewTextBoxColumn63.HeaderText = "Mode Of Item";
            DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            DataGridViewTextBoxColumn63.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn64
            // 
            DataGridViewTextBoxColumn64.DataPropertyName = "MUnit";
            DataGridViewTextBoxColumn64.HeaderText = "Unit";
            DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            DataGridViewTextBoxColumn64.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn65
            // 
            DataGridViewTextBoxColumn65.DataPropertyName = "MCategory";
            DataGridViewTextBoxColumn65.HeaderText = "Category";
            DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            DataGridViewTextBoxColumn65.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            DataGridViewTextBoxColumn66.DataPropertyName = "MManufacturer";
            DataGridViewTextBoxColumn66.HeaderText = "Manufacturer";
            DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn67
            // 
            DataGridViewTextBoxColumn67.DataPropertyName = "MRack";
            DataGridViewTextBoxColumn67.HeaderText = "Rack";
            DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            DataGridViewTextBoxColumn67.ReadOnly = true;
            // 
            // MSection
            // 
            MSection.DataPropertyName = "MSection";
            MSection.HeaderText = "Section";
            MSection.Name = "MSection";
            MSection.ReadOnly = true;
            // 
            // MCountryOfOrigin
            // 
            MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin";
            MCountryOfOrigin.HeaderText = "CountryOfOrigin";
            MCountryOfOrigin.Name = "MCountryOfOrigin";
            MCountryOfOrigin.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn68
            // 
            DataGridViewTextBoxColumn68.DataPropertyName = "MBatchCode";
            DataGridViewTextBoxColumn68.HeaderText = "Batch Code";
            DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            DataGridViewTextBoxColumn68.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn69
            // 
            DataGridViewTextBoxColumn69.DataPropertyName = "MBatchExpiry";
            DataGridViewTextBoxColumn69.HeaderText = "Expiry Date";
            DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            DataGridViewTextBoxColumn69.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn70
            // 
            DataGridViewTextBoxColumn70.DataPropertyName = "MTaxClass";
            DataGridViewTextBoxColumn70.HeaderText = "Tax Class";
            DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            DataGridViewTextBoxColumn70.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn71
            // 
            DataGridViewTextBoxColumn71.DataPropertyName = "MTaxPer";
            DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle10;
            DataGridViewTextBoxColumn71.HeaderText = "Tax %";
            DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            DataGridViewTextBoxColumn71.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn72
            // 
            DataGridViewTextBoxColumn72.DataPropertyName = "MQty";
            DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleCenter;
            DataGridViewCellStyle11.Format = "N2";
            DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle11;
            DataGridViewTextBoxColumn72.HeaderText = "Qty";
            DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            DataGridViewTextBoxColumn72.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn75
            // 
            DataGridViewTextBoxColumn75.DataPropertyName = "MRate";
            DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle12.Format = "N3";
            DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle12;
            DataGridViewTextBoxColumn75.HeaderText = "Rate";
            DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            DataGridViewTextBoxColumn75.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn76
            // 
            DataGridViewTextBoxColumn76.DataPropertyName = "MDiscountPercPerItem";
            DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle13.Format = "N3";
            DataGridViewTextBoxColumn76.DefaultCellStyle = DataGridViewCellStyle13;
            DataGridViewTextBoxColumn76.HeaderText = "Discount % Per Item";
            DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            DataGridViewTextBoxColumn76.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn77
            // 
            DataGridViewTextBoxColumn77.DataPropertyName = "MDiscAmtPerItem";
            DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle14.Format = "N3";
            DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle14;
            DataGridViewTextBoxColumn77.HeaderText = "Discount Amt Per Item";
            DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            DataGridViewTextBoxColumn77.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn78
            // 
            DataGridViewTextBoxColumn78.DataPropertyName = "MTaxableRatePerItem";
            DataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle15.Format = "N3";
            DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle15;
            DataGridViewTextBoxColumn78.HeaderText = "Taxable Rate Per Item";
            DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            DataGridViewTextBoxColumn78.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn79
            // 
            DataGridViewTextBoxColumn79.DataPropertyName = "MTaxRatePerItem";
            DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle16.Format = "N3";
            DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle16;
            DataGridViewTextBoxColumn79.HeaderText = "Tax Rate Per Item";
            DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            DataGridViewTextBoxColumn79.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn80
            // 
            DataGridViewTextBoxColumn80.DataPropertyName = "MTaxableRateWithTax";
            DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle17.Format = "N3";
            DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle17;
            DataGridViewTextBoxColumn80.HeaderText = "Taxable Rate With Tax";
            DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            DataGridViewTextBoxColumn80.ReadOnly = true;
            // 
            // MSgstPer
            // 
            MSgstPer.DataPropertyName = "MSgstPer";
            DataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle18.Format = "N3";
            MSgstPer.DefaultCellStyle = DataGridViewCellStyle18;
            MSgstPer.HeaderText = "S GST %";
            MSgstPer.Name = "MSgstPer";
            MSgstPer.ReadOnly = true;
            // 
            // MSgstAmtTotal
            // 
            MSgstAmtTotal.DataPropertyName = "MSgstAmtTotal";
            DataGridViewCellStyle19.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle19.Format = "N3";
            MSgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle19;
            MSgstAmtTotal.HeaderText = "S GST Amt";
            MSgstAmtTotal.Name = "MSgstAmtTotal";
            MSgstAmtTotal.ReadOnly = true;
            // 
            // MCgstPer
            // 
            MCgstPer.DataPropertyName = "MCgstPer";
            DataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle20.Format = "N3";
            MCgstPer.DefaultCellStyle = DataGridViewCellStyle20;
            MCgstPer.HeaderText = "C GST %";
            MCgstPer.Name = "MCgstPer";
            MCgstPer.ReadOnly = true;
            // 
            // MCgstAmtTotal
            // 
            MCgstAmtTotal.DataPropertyName = "MCgstAmtTotal";
            DataGridViewCellStyle21.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle21.Format = "N3";
            MCgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle21;
            MCgstAmtTotal.HeaderText = "C GST Amt";
            MCgstAmtTotal.Name = "MCgstAmtTotal";
            MCgstAmtTotal.ReadOnly = true;
            // 
            // MIGstPer
            // 
            MIGstPer.DataPropertyName = "MIGstPer";
            DataGridViewCellStyle22.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle22.Format = "N3";
            MIGstPer.DefaultCellStyle = DataGridViewCellStyle22;
            MIGstPer.HeaderText = "I  GST %";
            MIGstPer.Name = "MIGstPer";
            MIGstPer.ReadOnly = true;
            // 
            // MIgstAmtTotal
            // 
            MIgstAmtTotal.DataPropertyName = "MIgstAmtTotal";
            DataGridViewCellStyle23.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle23.Format = "N3";
            MIgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle23;
            MIgstAmtTotal.HeaderText = "I GST Amt";
            MIgstAmtTotal.Name = "MIgstAmtTotal";
            MIgstAmtTotal.ReadOnly = true;
            // 
            // MCessPer
            // 
            MCessPer.DataPropertyName = "MCessPer";
            DataGridViewCellStyle24.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle24.Format = "N3";
            MCessPer.DefaultCellStyle = DataGridViewCellStyle24;
            MCessPer.HeaderText = "Cess %";
            MCessPer.Name = "MCessPer";
            MCessPer.ReadOnly = true;
            // 
            // MCessAmtTotal
            // 
            MCessAmtTotal.DataPropertyName = "MCessAmtTotal";
            DataGridViewCellStyle25.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle25.Format = "N3";
            MCessAmtTotal.DefaultCellStyle = DataGridViewCellStyle25;
            MCessAmtTotal.HeaderText = "Cess Amt";
            MCessAmtTotal.Name = "MCessAmtTotal";
            MCessAmtTotal.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn89
            // 
            DataGridViewTextBoxColumn89.DataPropertyName = "MGrandTotal";
            DataGridViewCellStyle26.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle26.Format = "N3";
            DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle26;
            DataGridViewTextBoxColumn89.HeaderText = "Grand Total";
            DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            DataGridViewTextBoxColumn89.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn90
            // 
            DataGridViewTextBoxColumn90.DataPropertyName = "MDiscountTotal";
            DataGridViewCellStyle27.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle27.Format = "N3";
            DataGridViewTextBoxColumn90.DefaultCellStyle = DataGridViewCellStyle27;
            DataGridViewTextBoxColumn90.HeaderText = "Discount Total";
            DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            DataGridViewTextBoxColumn90.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn91
            // 
            DataGridViewTextBoxColumn91.DataPropertyName = "MTaxableTotal";
            DataGridViewCellStyle28.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle28.Format = "N3";
            DataGridViewTextBoxColumn91.DefaultCellStyle = DataGridViewCellStyle28;
            DataGridViewTextBoxColumn91.HeaderText = "Taxable Total";
            DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            DataGridViewTextBoxColumn91.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn92
            // 
            DataGridViewTextBoxColumn92.DataPropertyName = "MTaxTotal";
            DataGridViewCellStyle29.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle29.Format = "N3";
            DataGridViewTextBoxColumn92.DefaultCellStyle = DataGridViewCellStyle29;
            DataGridViewTextBoxColumn92.HeaderText = "Tax Total";
            DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            DataGridViewTextBoxColumn92.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn93
            // 
            DataGridViewTextBoxColumn93.DataPropertyName = "MNetTotal";
            DataGridViewCellStyle30.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle30.Format = "N3";
            DataGridViewTextBoxColumn93.DefaultCellStyle = DataGridViewCellStyle30;
            DataGridViewTextBoxColumn93.HeaderText = "Net Total";
            DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            DataGridViewTextBoxColumn93.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn100
            // 
            DataGridViewTextBoxColumn100.DataPropertyName = "MLineDescription";
            DataGridViewTextBoxColumn100.HeaderText = "Line Description";
            DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100";
            DataGridViewTextBoxColumn100.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn107
            // 
            DataGridViewTextBoxColumn107.DataPropertyName = "MProcessStatus";
            DataGridViewTextBoxColumn107.HeaderText = "Importing Status";
            DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107";
            DataGridViewTextBoxColumn107.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn94
            // 
            DataGridViewTextBoxColumn94.DataPropertyName = "MCostRate";
            DataGridViewCellStyle31.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle31.Format = "N3";
            DataGridViewTextBoxColumn94.DefaultCellStyle = DataGridViewCellStyle31;
            DataGridViewTextBoxColumn94.HeaderText = "Cost Rate";
            DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
            DataGridViewTextBoxColumn94.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn98
            // 
            DataGridViewTextBoxColumn98.DataPropertyName = "MProfitPerQty";
            DataGridViewCellStyle32.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle32.Format = "N3";
            DataGridViewTextBoxColumn98.DefaultCellStyle = DataGridViewCellStyle32;
            DataGridViewTextBoxColumn98.HeaderText = "Profit Per Qty";
            DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98";
            DataGridViewTextBoxColumn98.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn99
            // 
            DataGridViewTextBoxColumn99.DataPropertyName = "MProfitTotal";
            DataGridViewCellStyle33.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle33.Format = "N3";
            DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle33;
            DataGridViewTextBoxColumn99.HeaderText = "Profit Total";
            DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99";
            DataGridViewTextBoxColumn99.ReadOnly = true;
            // 
            // MProfitPer
            // 
            MProfitPer.DataPropertyName = "MProfitPer";
            MProfitPer.HeaderText = "Profit %";
            MProfitPer.Name = "MProfitPer";
            MProfitPer.ReadOnly = true;
            // 
            // MNonTaxableValue
            // 
            MNonTaxableValue.DataPropertyName = "MNonTaxableValue";
            DataGridViewCellStyle34.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle34.Format = "N3";
            MNonTaxableValue.DefaultCellStyle = DataGridViewCellStyle34;
            MNonTaxableValue.HeaderText = "NonTaxableValue";
            MNonTaxableValue.Name = "MNonTaxableValue";
            MNonTaxableValue.ReadOnly = true;
            MNonTaxableValue.Visible = false;
            // 
            // MFreeQty
            // 
            MFreeQty.DataPropertyName = "MFreeQty";
            DataGridViewCellStyle35.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle35.Format = "n2";
            MFreeQty.DefaultCellStyle = DataGridViewCellStyle35;
            MFreeQty.HeaderText = "FreeQty";
            MFreeQty.Name = "MFreeQty";
            MFreeQty.ReadOnly = true;
            // 
            // MFreeAmt
            // 
            MFreeAmt.DataPropertyName = "MFreeAmt";
            DataGridViewCellStyle36.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle36.Format = "n2";
            MFreeAmt.DefaultCellStyle = DataGridViewCellStyle36;
            MFreeAmt.HeaderText = "FreeAmt";
            MFreeAmt.Name = "MFreeAmt";
            MFreeAmt.ReadOnly = true;
            // 
            // MStockInHand
            // 
            MStockInHand.DataPropertyName = "MStockInHand";
            DataGridViewCellStyle37.Alignment = DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle37.Format = "N2";
            DataGridViewCellStyle37.NullValue = "0";
            MStockInHand.DefaultCellStyle = DataGridViewCellStyle37;
            MStockInHand.HeaderText = "StockInHand";
            MStockInHand.Name = "MStockInHand";
            MStockInHand.ReadOnly = true;
            // 
            // FillByDateRangeToolStrip
            // 
            FillByDateRangeToolStrip.ImageScalingSize = new System.Drawing.Size(20, 20);
            FillByDateRangeToolStrip.Items.AddRange(new ToolStripItem[] { MDateToolStripLabel, MDateToolStripTextBox, MDate2ToolStripLabel, MDate2ToolStripTextBox, FillByDateRangeToolStripButton });
            FillByDateRangeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip";
            FillByDateRangeToolStrip.Size = new System.Drawing.Size(996, 25);
            FillByDateRangeToolStrip.TabIndex = 391;
            FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip";
            FillByDateRangeToolStrip.Visible = false;
            // 
            // MDateToolStripLabel
            // 
            MDateToolStripLabel.Name = "MDateToolStripLabel";
            MDateToolStripLabel.Size = new System.Drawing.Size(45, 22);
            MDateToolStripLabel.Text = "MDate:";
            // 
            // MDateToolStripTextBox
            // 
            MDateToolStripTextBox.Font = new Font("Segoe UI", 9.0F);
            MDateToolStripTextBox.Name = "MDateToolStripTextBox";
            MDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MDate2ToolStripLabel
            // 
            MDate2ToolStripLabel.Name = "MDate2ToolStripLabel";
            MDate2ToolStripLabel.Size = new System.Drawing.Size(51, 22);
            MDate2ToolStripLabel.Text = "MDate2:";
            // 
            // MDate2ToolStripTextBox
            // 
            MDate2ToolStripTextBox.Font = new Font("Segoe UI", 9.0F);
            MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox";
            MDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByDateRangeToolStripButton
            // 
            FillByDateRangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton";
            FillByDateRangeToolStripButton.Size = new System.Drawing.Size(96, 22);
            FillByDateRangeToolStripButton.Text = "FillByDateRange";
            // 
            // pvrptgenat
            // 
            pvrptgenat.AutoSize = true;
            pvrptgenat.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            pvrptgenat.Location = new System.Drawing.Point(6, 23);
            pvrptgenat.Name = "pvrptgenat";
            pvrptgenat.Size = new System.Drawing.Size(70, 13);
            pvrptgenat.TabIndex = 390;
            pvrptgenat.Text = "Generated At";
            pvrptgenat.Visible = false;
            // 
            // pvdatebetween
            // 
            pvdatebetween.AutoSize = true;
            pvdatebetween.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            pvdatebetween.Location = new System.Drawing.Point(6, 4);
            pvdatebetween.Name = "pvdatebetween";
            pvdatebetween.Size = new System.Drawing.Size(75, 13);
            pvdatebetween.TabIndex = 389;
            pvdatebetween.Text = "Date Between";
            pvdatebetween.Visible = false;
            // 
            // pvtittle
            // 
            pvtittle.Dock = DockStyle.Top;
            pvtittle.Font = new Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, 0);
            pvtittle.Location = new System.Drawing.Point(0, 0);
            pvtittle.Name = "pvtittle";
            pvtittle.Size = new System.Drawing.Size(267, 41);
            pvtittle.TabIndex = 388;
            pvtittle.Text = "Tittle";
            pvtittle.TextAlign = ContentAlignment.MiddleCenter;
            pvtittle.Visible = false;
            // 
            // pttempsettlink
            // 
            pttempsettlink.AutoSize = true;
            pttempsettlink.BackColor = SystemColors.ControlLight;
            pttempsettlink.Location = new System.Drawing.Point(356, 93);
            pttempsettlink.Name = "pttempsettlink";
            pttempsettlink.Size = new System.Drawing.Size(34, 13);
            pttempsettlink.TabIndex = 387;
            pttempsettlink.TabStop = true;
            pttempsettlink.Text = "Menu";
            // 
            // pvtemplatepreviewbtn
            // 
            pvtemplatepreviewbtn.BackColor = Color.FromArgb(0, 64, 64);
            pvtemplatepreviewbtn.FlatAppearance.BorderColor = Color.Black;
            pvtemplatepreviewbtn.FlatAppearance.BorderSize = 0;
            pvtemplatepreviewbtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            pvtemplatepreviewbtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            pvtemplatepreviewbtn.FlatStyle = FlatStyle.Flat;
            pvtemplatepreviewbtn.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            pvtemplatepreviewbtn.ForeColor = Color.White;
            pvtemplatepreviewbtn.Location = new System.Drawing.Point(409, 89);
            pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn";
            pvtemplatepreviewbtn.Size = new System.Drawing.Size(69, 21);
            pvtemplatepreviewbtn.TabIndex = 386;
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
            Button53.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button53.ForeColor = Color.White;
            Button53.Location = new System.Drawing.Point(98, 89);
            Button53.Name = "Button53";
            Button53.Size = new System.Drawing.Size(67, 21);
            Button53.TabIndex = 384;
            Button53.Text = "Template";
            Button53.TextAlign = ContentAlignment.MiddleLeft;
            Button53.UseVisualStyleBackColor = false;
            // 
            // pvtemplatescmb
            // 
            pvtemplatescmb.DropDownStyle = ComboBoxStyle.DropDownList;
            pvtemplatescmb.FormattingEnabled = true;
            pvtemplatescmb.Location = new System.Drawing.Point(165, 89);
            pvtemplatescmb.Name = "pvtemplatescmb";
            pvtemplatescmb.Size = new System.Drawing.Size(245, 21);
            pvtemplatescmb.TabIndex = 383;
            // 
            // Panel1
            // 
            Panel1.BackColor = Color.White;
            Panel1.Controls.Add(Panel10);
            Panel1.Controls.Add(Panel9);
            Panel1.Dock = DockStyle.Top;
            Panel1.Location = new System.Drawing.Point(0, 0);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(1113, 56);
            Panel1.TabIndex = 392;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(Button5);
            Panel10.Controls.Add(pvrptgenat);
            Panel10.Controls.Add(CloseBtn);
            Panel10.Controls.Add(pvdatebetween);
            Panel10.Dock = DockStyle.Right;
            Panel10.Location = new System.Drawing.Point(690, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(423, 56);
            Panel10.TabIndex = 393;
            // 
            // Button5
            // 
            Button5.BackColor = Color.White;
            Button5.Dock = DockStyle.Right;
            Button5.FlatAppearance.BorderColor = Color.Black;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = SystemColors.ActiveBorder;
            Button5.FlatAppearance.MouseOverBackColor = SystemColors.ActiveBorder;
            Button5.FlatStyle = FlatStyle.Flat;
            Button5.Font = new Font("Impact", 12F, FontStyle.Bold, GraphicsUnit.Point, 0);
            Button5.ForeColor = Color.Black;
            Button5.Location = new System.Drawing.Point(297, 0);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(42, 56);
            Button5.TabIndex = 393;
            Button5.Text = "_";
            Button5.UseVisualStyleBackColor = false;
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
            CloseBtn.Font = new Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            CloseBtn.ForeColor = Color.Black;
            CloseBtn.Location = new System.Drawing.Point(339, 0);
            CloseBtn.Name = "CloseBtn";
            CloseBtn.Size = new System.Drawing.Size(84, 56);
            CloseBtn.TabIndex = 392;
            CloseBtn.Text = "X";
            CloseBtn.UseVisualStyleBackColor = false;
            // 
            // Panel9
            // 
            Panel9.Controls.Add(ToExcel);
            Panel9.Controls.Add(SummarizeBtn);
            Panel9.Controls.Add(ColumnBtn);
            Panel9.Controls.Add(PrintBtn);
            Panel9.Controls.Add(Button18);
            Panel9.Dock = DockStyle.Left;
            Panel9.Location = new System.Drawing.Point(0, 0);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(370, 56);
            Panel9.TabIndex = 391;
            Panel9.Visible = false;
            // 
            // ToExcel
            // 
            ToExcel.BackColor = Color.FromArgb(0, 64, 64);
            ToExcel.FlatAppearance.BorderColor = Color.Black;
            ToExcel.FlatAppearance.BorderSize = 0;
            ToExcel.FlatAppearance.MouseDownBackColor = Color.Olive;
            ToExcel.FlatAppearance.MouseOverBackColor = Color.Olive;
            ToExcel.FlatStyle = FlatStyle.Flat;
            ToExcel.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            ToExcel.ForeColor = Color.White;
            ToExcel.Image = (Image)resources.GetObject("ToExcel.Image");
            ToExcel.Location = new System.Drawing.Point(54, 6);
            ToExcel.Name = "ToExcel";
            ToExcel.Size = new System.Drawing.Size(45, 45);
            ToExcel.TabIndex = 22263;
            ToExcel.TextAlign = ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ToExcel, "Excel - Export");
            ToExcel.UseVisualStyleBackColor = false;
            // 
            // SummarizeBtn
            // 
            SummarizeBtn.BackColor = Color.FromArgb(0, 64, 64);
            SummarizeBtn.BackgroundImage = (Image)resources.GetObject("SummarizeBtn.BackgroundImage");
            SummarizeBtn.BackgroundImageLayout = ImageLayout.Center;
            SummarizeBtn.FlatAppearance.BorderColor = Color.Olive;
            SummarizeBtn.FlatAppearance.BorderSize = 0;
            SummarizeBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            SummarizeBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            SummarizeBtn.FlatStyle = FlatStyle.Flat;
            SummarizeBtn.Font = new Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            SummarizeBtn.ForeColor = Color.White;
            SummarizeBtn.Location = new System.Drawing.Point(195, 6);
            SummarizeBtn.Name = "SummarizeBtn";
            SummarizeBtn.Size = new System.Drawing.Size(45, 45);
            SummarizeBtn.TabIndex = 22262;
            SummarizeBtn.TextAlign = ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(SummarizeBtn, "Summarize");
            SummarizeBtn.UseVisualStyleBackColor = false;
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
            ColumnBtn.Font = new Font("Arial", 14.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            ColumnBtn.ForeColor = Color.White;
            ColumnBtn.Location = new System.Drawing.Point(148, 6);
            ColumnBtn.Name = "ColumnBtn";
            ColumnBtn.Size = new System.Drawing.Size(45, 45);
            ColumnBtn.TabIndex = 22261;
            ColumnBtn.TextAlign = ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ColumnBtn, "Enable / Disable Columns");
            ColumnBtn.UseVisualStyleBackColor = false;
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
            PrintBtn.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            PrintBtn.ForeColor = Color.White;
            PrintBtn.Image = (Image)resources.GetObject("PrintBtn.Image");
            PrintBtn.Location = new System.Drawing.Point(7, 6);
            PrintBtn.Name = "PrintBtn";
            PrintBtn.Size = new System.Drawing.Size(45, 45);
            PrintBtn.TabIndex = 22259;
            PrintBtn.TextAlign = ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(PrintBtn, "Print");
            PrintBtn.UseVisualStyleBackColor = false;
            // 
            // Button18
            // 
            Button18.BackColor = Color.FromArgb(0, 64, 64);
            Button18.BackgroundImageLayout = ImageLayout.Stretch;
            Button18.FlatAppearance.BorderColor = Color.White;
            Button18.FlatAppearance.BorderSize = 0;
            Button18.FlatAppearance.MouseDownBackColor = Color.Olive;
            Button18.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button18.FlatStyle = FlatStyle.Flat;
            Button18.Font = new Font("Microsoft Sans Serif", 8.25F);
            Button18.ForeColor = Color.White;
            Button18.Image = (Image)resources.GetObject("Button18.Image");
            Button18.Location = new System.Drawing.Point(101, 6);
            Button18.Name = "Button18";
            Button18.Size = new System.Drawing.Size(45, 45);
            Button18.TabIndex = 22260;
            Button18.TextAlign = ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(Button18, "Open Voucher");
            Button18.UseVisualStyleBackColor = false;
            // 
            // OldDt
            // 
            OldDt.Format = DateTimePickerFormat.Short;
            OldDt.Location = new System.Drawing.Point(254, 36);
            OldDt.Name = "OldDt";
            OldDt.Size = new System.Drawing.Size(85, 20);
            OldDt.TabIndex = 394;
            OldDt.Value = new System.DateTime(1800, 3, 20, 0, 0, 0, 0);
            // 
            // StockBtn
            // 
            StockBtn.BackColor = Color.FromArgb(0, 64, 64);
            StockBtn.BackgroundImageLayout = ImageLayout.Center;
            StockBtn.FlatAppearance.BorderColor = Color.Olive;
            StockBtn.FlatAppearance.BorderSize = 0;
            StockBtn.FlatAppearance.MouseDownBackColor = Color.Olive;
            StockBtn.FlatAppearance.MouseOverBackColor = Color.Olive;
            StockBtn.FlatStyle = FlatStyle.Flat;
            StockBtn.Font = new Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            StockBtn.ForeColor = Color.White;
            StockBtn.Location = new System.Drawing.Point(254, 15);
            StockBtn.Name = "StockBtn";
            StockBtn.Size = new System.Drawing.Size(85, 25);
            StockBtn.TabIndex = 22263;
            StockBtn.Text = "AvailableStk";
            StockBtn.TextAlign = ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(StockBtn, "Summarize");
            StockBtn.UseVisualStyleBackColor = false;
            // 
            // ColumnsBtn
            // 
            ColumnsBtn.Location = new System.Drawing.Point(178, 25);
            ColumnsBtn.Name = "ColumnsBtn";
            ColumnsBtn.Size = new System.Drawing.Size(55, 28);
            ColumnsBtn.TabIndex = 22262;
            ColumnsBtn.Text = "Columns";
            ColumnsBtn.UseVisualStyleBackColor = true;
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = BorderStyle.None;
            ReportDataSource1.Name = "CompanyHead";
            ReportDataSource1.Value = CompanyTBLBindingSource;
            ReportDataSource2.Name = "ReportTittle";
            ReportDataSource2.Value = ReportTittleBindingSource;
            ReportDataSource3.Name = "TransactionItem";
            ReportDataSource3.Value = TransactionsTBLBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2);
            ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.TransactItem.rdlc";
            ReportViewer1.Location = new System.Drawing.Point(645, 42);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.Size = new System.Drawing.Size(291, 182);
            ReportViewer1.TabIndex = 392;
            ReportViewer1.Visible = false;
            // 
            // Button4
            // 
            Button4.BackColor = Color.FromArgb(0, 64, 64);
            Button4.FlatAppearance.BorderColor = Color.Black;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button4.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button4.FlatStyle = FlatStyle.Flat;
            Button4.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button4.ForeColor = Color.White;
            Button4.Location = new System.Drawing.Point(9, 169);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(91, 21);
            Button4.TabIndex = 392;
            Button4.Text = "Condition";
            Button4.TextAlign = ContentAlignment.MiddleLeft;
            Button4.UseVisualStyleBackColor = false;
            // 
            // Panel7
            // 
            Panel7.Controls.Add(OldDt);
            Panel7.Controls.Add(ColumnsBtn);
            Panel7.Controls.Add(StockBtn);
            Panel7.Controls.Add(CLTraItmRptDataGridView);
            Panel7.Controls.Add(ViewTxt);
            Panel7.Controls.Add(reportgeneratedtime);
            Panel7.Controls.Add(generatedatpicker);
            Panel7.Controls.Add(ReportTittleDataGridView);
            Panel7.Controls.Add(CompanyTBLDataGridView);
            Panel7.Location = new System.Drawing.Point(3, 3);
            Panel7.Name = "Panel7";
            Panel7.Size = new System.Drawing.Size(72, 18);
            Panel7.TabIndex = 1;
            // 
            // CLTraItmRptDataGridView
            // 
            CLTraItmRptDataGridView.AllowUserToAddRows = false;
            CLTraItmRptDataGridView.AllowUserToDeleteRows = false;
            CLTraItmRptDataGridView.AutoGenerateColumns = false;
            CLTraItmRptDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CLTraItmRptDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn52, DataGridViewTextBoxColumn58, DataGridViewTextBoxColumn73, DataGridViewTextBoxColumn74, DataGridViewTextBoxColumn81, DataGridViewTextBoxColumn82, DataGridViewTextBoxColumn83, DataGridViewTextBoxColumn84, DataGridViewTextBoxColumn85, DataGridViewTextBoxColumn86, DataGridViewTextBoxColumn87, DataGridViewTextBoxColumn88, DataGridViewTextBoxColumn95, DataGridViewTextBoxColumn96, DataGridViewTextBoxColumn97, DataGridViewTextBoxColumn101, DataGridViewTextBoxColumn102, DataGridViewTextBoxColumn103, DataGridViewTextBoxColumn104, DataGridViewTextBoxColumn105, DataGridViewTextBoxColumn106, DataGridViewTextBoxColumn108, DataGridViewTextBoxColumn109, DataGridViewTextBoxColumn110, DataGridViewTextBoxColumn111, DataGridViewTextBoxColumn112, DataGridViewTextBoxColumn113, DataGridViewTextBoxColumn114, DataGridViewTextBoxColumn115, DataGridViewTextBoxColumn116, DataGridViewTextBoxColumn117, iProfitPer, iNonTaxableAmt, iFreeQty, iFreeAmt, iStockInHand });
            CLTraItmRptDataGridView.DataSource = CLTraItmRptBindingSource;
            CLTraItmRptDataGridView.Location = new System.Drawing.Point(183, 77);
            CLTraItmRptDataGridView.Name = "CLTraItmRptDataGridView";
            CLTraItmRptDataGridView.ReadOnly = true;
            CLTraItmRptDataGridView.Size = new System.Drawing.Size(244, 138);
            CLTraItmRptDataGridView.TabIndex = 396;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "iDate";
            DataGridViewTextBoxColumn24.HeaderText = "iDate";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "iBranch";
            DataGridViewTextBoxColumn25.HeaderText = "iBranch";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "iVoucher";
            DataGridViewTextBoxColumn26.HeaderText = "iVoucher";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "iVoucherType";
            DataGridViewTextBoxColumn27.HeaderText = "iVoucherType";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "iInvNo";
            DataGridViewTextBoxColumn28.HeaderText = "iInvNo";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "iParty";
            DataGridViewTextBoxColumn29.HeaderText = "iParty";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "iTaxNo";
            DataGridViewTextBoxColumn30.HeaderText = "iTaxNo";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "iReference";
            DataGridViewTextBoxColumn31.HeaderText = "iReference";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "iPriceList";
            DataGridViewTextBoxColumn32.HeaderText = "iPriceList";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "iEmployee";
            DataGridViewTextBoxColumn33.HeaderText = "iEmployee";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "iMOP";
            DataGridViewTextBoxColumn34.HeaderText = "iMOP";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "iUser";
            DataGridViewTextBoxColumn35.HeaderText = "iUser";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "iItemName";
            DataGridViewTextBoxColumn36.HeaderText = "iItemName";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "iItemOthLang";
            DataGridViewTextBoxColumn37.HeaderText = "iItemOthLang";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "iItemCode";
            DataGridViewTextBoxColumn38.HeaderText = "iItemCode";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "iBarcode";
            DataGridViewTextBoxColumn39.HeaderText = "iBarcode";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "iModeOfItem";
            DataGridViewTextBoxColumn40.HeaderText = "iModeOfItem";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "iUnit";
            DataGridViewTextBoxColumn41.HeaderText = "iUnit";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "iCategory";
            DataGridViewTextBoxColumn42.HeaderText = "iCategory";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "iManufacturer";
            DataGridViewTextBoxColumn43.HeaderText = "iManufacturer";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "iRack";
            DataGridViewTextBoxColumn44.HeaderText = "iRack";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            DataGridViewTextBoxColumn52.DataPropertyName = "iSection";
            DataGridViewTextBoxColumn52.HeaderText = "iSection";
            DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn58
            // 
            DataGridViewTextBoxColumn58.DataPropertyName = "iCountryOfOrigin";
            DataGridViewTextBoxColumn58.HeaderText = "iCountryOfOrigin";
            DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            DataGridViewTextBoxColumn58.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn73
            // 
            DataGridViewTextBoxColumn73.DataPropertyName = "iBatchCode";
            DataGridViewTextBoxColumn73.HeaderText = "iBatchCode";
            DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            DataGridViewTextBoxColumn73.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn74
            // 
            DataGridViewTextBoxColumn74.DataPropertyName = "iExpiryDate";
            DataGridViewTextBoxColumn74.HeaderText = "iExpiryDate";
            DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            DataGridViewTextBoxColumn74.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn81
            // 
            DataGridViewTextBoxColumn81.DataPropertyName = "iTaxClass";
            DataGridViewTextBoxColumn81.HeaderText = "iTaxClass";
            DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            DataGridViewTextBoxColumn81.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn82
            // 
            DataGridViewTextBoxColumn82.DataPropertyName = "iTaxPer";
            DataGridViewTextBoxColumn82.HeaderText = "iTaxPer";
            DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            DataGridViewTextBoxColumn82.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn83
            // 
            DataGridViewTextBoxColumn83.DataPropertyName = "iQty";
            DataGridViewTextBoxColumn83.HeaderText = "iQty";
            DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            DataGridViewTextBoxColumn83.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn84
            // 
            DataGridViewTextBoxColumn84.DataPropertyName = "iRate";
            DataGridViewTextBoxColumn84.HeaderText = "iRate";
            DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            DataGridViewTextBoxColumn84.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn85
            // 
            DataGridViewTextBoxColumn85.DataPropertyName = "iDiscountPerPerItem";
            DataGridViewTextBoxColumn85.HeaderText = "iDiscountPerPerItem";
            DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            DataGridViewTextBoxColumn85.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn86
            // 
            DataGridViewTextBoxColumn86.DataPropertyName = "iDiscountAmtPerItem";
            DataGridViewTextBoxColumn86.HeaderText = "iDiscountAmtPerItem";
            DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            DataGridViewTextBoxColumn86.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn87
            // 
            DataGridViewTextBoxColumn87.DataPropertyName = "iTaxableRatePerItem";
            DataGridViewTextBoxColumn87.HeaderText = "iTaxableRatePerItem";
            DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
            DataGridViewTextBoxColumn87.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn88
            // 
            DataGridViewTextBoxColumn88.DataPropertyName = "iTaxRatePerItem";
            DataGridViewTextBoxColumn88.HeaderText = "iTaxRatePerItem";
            DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
            DataGridViewTextBoxColumn88.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn95
            // 
            DataGridViewTextBoxColumn95.DataPropertyName = "iTaxableRateWithTax";
            DataGridViewTextBoxColumn95.HeaderText = "iTaxableRateWithTax";
            DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            DataGridViewTextBoxColumn95.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn96
            // 
            DataGridViewTextBoxColumn96.DataPropertyName = "iSGSTPer";
            DataGridViewTextBoxColumn96.HeaderText = "iSGSTPer";
            DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
            DataGridViewTextBoxColumn96.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn97
            // 
            DataGridViewTextBoxColumn97.DataPropertyName = "iSGSTAmt";
            DataGridViewTextBoxColumn97.HeaderText = "iSGSTAmt";
            DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
            DataGridViewTextBoxColumn97.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn101
            // 
            DataGridViewTextBoxColumn101.DataPropertyName = "iCGSTPer";
            DataGridViewTextBoxColumn101.HeaderText = "iCGSTPer";
            DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101";
            DataGridViewTextBoxColumn101.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn102
            // 
            DataGridViewTextBoxColumn102.DataPropertyName = "iCGSTAmt";
            DataGridViewTextBoxColumn102.HeaderText = "iCGSTAmt";
            DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102";
            DataGridViewTextBoxColumn102.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn103
            // 
            DataGridViewTextBoxColumn103.DataPropertyName = "iIGSTPer";
            DataGridViewTextBoxColumn103.HeaderText = "iIGSTPer";
            DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103";
            DataGridViewTextBoxColumn103.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn104
            // 
            DataGridViewTextBoxColumn104.DataPropertyName = "iIGSTAmt";
            DataGridViewTextBoxColumn104.HeaderText = "iIGSTAmt";
            DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104";
            DataGridViewTextBoxColumn104.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn105
            // 
            DataGridViewTextBoxColumn105.DataPropertyName = "iCessPer";
            DataGridViewTextBoxColumn105.HeaderText = "iCessPer";
            DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105";
            DataGridViewTextBoxColumn105.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn106
            // 
            DataGridViewTextBoxColumn106.DataPropertyName = "iCessAmt";
            DataGridViewTextBoxColumn106.HeaderText = "iCessAmt";
            DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
            DataGridViewTextBoxColumn106.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn108
            // 
            DataGridViewTextBoxColumn108.DataPropertyName = "iGrandTotal";
            DataGridViewTextBoxColumn108.HeaderText = "iGrandTotal";
            DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108";
            DataGridViewTextBoxColumn108.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn109
            // 
            DataGridViewTextBoxColumn109.DataPropertyName = "iDiscountTotal";
            DataGridViewTextBoxColumn109.HeaderText = "iDiscountTotal";
            DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109";
            DataGridViewTextBoxColumn109.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn110
            // 
            DataGridViewTextBoxColumn110.DataPropertyName = "iTaxableTotal";
            DataGridViewTextBoxColumn110.HeaderText = "iTaxableTotal";
            DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110";
            DataGridViewTextBoxColumn110.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn111
            // 
            DataGridViewTextBoxColumn111.DataPropertyName = "iTaxTotal";
            DataGridViewTextBoxColumn111.HeaderText = "iTaxTotal";
            DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
            DataGridViewTextBoxColumn111.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn112
            // 
            DataGridViewTextBoxColumn112.DataPropertyName = "iNetTotal";
            DataGridViewTextBoxColumn112.HeaderText = "iNetTotal";
            DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
            DataGridViewTextBoxColumn112.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn113
            // 
            DataGridViewTextBoxColumn113.DataPropertyName = "iLineDescription";
            DataGridViewTextBoxColumn113.HeaderText = "iLineDescription";
            DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
            DataGridViewTextBoxColumn113.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn114
            // 
            DataGridViewTextBoxColumn114.DataPropertyName = "iImportingStatus";
            DataGridViewTextBoxColumn114.HeaderText = "iImportingStatus";
            DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
            DataGridViewTextBoxColumn114.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn115
            // 
            DataGridViewTextBoxColumn115.DataPropertyName = "iCostRate";
            DataGridViewTextBoxColumn115.HeaderText = "iCostRate";
            DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
            DataGridViewTextBoxColumn115.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn116
            // 
            DataGridViewTextBoxColumn116.DataPropertyName = "iProfitPerqty";
            DataGridViewTextBoxColumn116.HeaderText = "iProfitPerqty";
            DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
            DataGridViewTextBoxColumn116.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn117
            // 
            DataGridViewTextBoxColumn117.DataPropertyName = "iProfitTotal";
            DataGridViewTextBoxColumn117.HeaderText = "iProfitTotal";
            DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
            DataGridViewTextBoxColumn117.ReadOnly = true;
            // 
            // iProfitPer
            // 
            iProfitPer.DataPropertyName = "iProfitPer";
            iProfitPer.HeaderText = "iProfitPer";
            iProfitPer.Name = "iProfitPer";
            iProfitPer.ReadOnly = true;
            // 
            // iNonTaxableAmt
            // 
            iNonTaxableAmt.DataPropertyName = "iNonTaxableAmt";
            iNonTaxableAmt.HeaderText = "iNonTaxableAmt";
            iNonTaxableAmt.Name = "iNonTaxableAmt";
            iNonTaxableAmt.ReadOnly = true;
            // 
            // iFreeQty
            // 
            iFreeQty.DataPropertyName = "iFreeQty";
            iFreeQty.HeaderText = "iFreeQty";
            iFreeQty.Name = "iFreeQty";
            iFreeQty.ReadOnly = true;
            // 
            // iFreeAmt
            // 
            iFreeAmt.DataPropertyName = "iFreeAmt";
            iFreeAmt.HeaderText = "iFreeAmt";
            iFreeAmt.Name = "iFreeAmt";
            iFreeAmt.ReadOnly = true;
            // 
            // iStockInHand
            // 
            iStockInHand.DataPropertyName = "iStockInHand";
            iStockInHand.HeaderText = "iStockInHand";
            iStockInHand.Name = "iStockInHand";
            iStockInHand.ReadOnly = true;
            // 
            // CLTraItmRptBindingSource
            // 
            CLTraItmRptBindingSource.DataMember = "CLTraItmRpt";
            CLTraItmRptBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ViewTxt
            // 
            ViewTxt.Location = new System.Drawing.Point(17, 84);
            ViewTxt.Name = "ViewTxt";
            ViewTxt.Size = new System.Drawing.Size(67, 20);
            ViewTxt.TabIndex = 379;
            // 
            // reportgeneratedtime
            // 
            reportgeneratedtime.Format = DateTimePickerFormat.Time;
            reportgeneratedtime.Location = new System.Drawing.Point(19, 152);
            reportgeneratedtime.Name = "reportgeneratedtime";
            reportgeneratedtime.Size = new System.Drawing.Size(112, 20);
            reportgeneratedtime.TabIndex = 378;
            // 
            // generatedatpicker
            // 
            generatedatpicker.Format = DateTimePickerFormat.Short;
            generatedatpicker.Location = new System.Drawing.Point(19, 126);
            generatedatpicker.Name = "generatedatpicker";
            generatedatpicker.Size = new System.Drawing.Size(112, 20);
            generatedatpicker.TabIndex = 377;
            // 
            // ReportTittleDataGridView
            // 
            ReportTittleDataGridView.AllowUserToAddRows = false;
            ReportTittleDataGridView.AllowUserToDeleteRows = false;
            ReportTittleDataGridView.AutoGenerateColumns = false;
            ReportTittleDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ReportTittleDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22 });
            ReportTittleDataGridView.DataSource = ReportTittleBindingSource;
            ReportTittleDataGridView.Location = new System.Drawing.Point(19, 25);
            ReportTittleDataGridView.Name = "ReportTittleDataGridView";
            ReportTittleDataGridView.ReadOnly = true;
            ReportTittleDataGridView.Size = new System.Drawing.Size(135, 44);
            ReportTittleDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "RptID";
            DataGridViewTextBoxColumn17.HeaderText = "RptID";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "RptBranch";
            DataGridViewTextBoxColumn18.HeaderText = "RptBranch";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "RptTittle";
            DataGridViewTextBoxColumn19.HeaderText = "RptTittle";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "RptDateFrmAndTo";
            DataGridViewTextBoxColumn20.HeaderText = "RptDateFrmAndTo";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "ReportGeneratedAt";
            DataGridViewTextBoxColumn21.HeaderText = "ReportGeneratedAt";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "OpeningBalance";
            DataGridViewTextBoxColumn22.HeaderText = "OpeningBalance";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // CompanyTBLDataGridView
            // 
            CompanyTBLDataGridView.AllowUserToAddRows = false;
            CompanyTBLDataGridView.AllowUserToDeleteRows = false;
            CompanyTBLDataGridView.AutoGenerateColumns = false;
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewImageColumn1, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16 });
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new System.Drawing.Point(112, 75);
            CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            CompanyTBLDataGridView.ReadOnly = true;
            CompanyTBLDataGridView.Size = new System.Drawing.Size(65, 29);
            CompanyTBLDataGridView.TabIndex = 0;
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
            DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo";
            DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry";
            DataGridViewTextBoxColumn4.HeaderText = "ComCountry";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "ComState";
            DataGridViewTextBoxColumn5.HeaderText = "ComState";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress";
            DataGridViewTextBoxColumn6.HeaderText = "ComAddress";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewImageColumn1
            // 
            DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            DataGridViewImageColumn1.HeaderText = "ComLogo";
            DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            DataGridViewImageColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode";
            DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur";
            DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur";
            DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol";
            DataGridViewTextBoxColumn10.HeaderText = "ComSymbol";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart";
            DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls";
            DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch";
            DataGridViewTextBoxColumn14.HeaderText = "ComBranch";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "ComTaxType";
            DataGridViewTextBoxColumn15.HeaderText = "ComTaxType";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "ComStockCalculationMode";
            DataGridViewTextBoxColumn16.HeaderText = "ComStockCalculationMode";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // Panel2
            // 
            Panel2.BackColor = SystemColors.ControlLight;
            Panel2.Controls.Add(TableLayoutPanel1);
            Panel2.Dock = DockStyle.Left;
            Panel2.Location = new System.Drawing.Point(0, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(273, 653);
            Panel2.TabIndex = 389;
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.BackColor = SystemColors.ActiveBorder;
            TableLayoutPanel1.ColumnCount = 1;
            TableLayoutPanel1.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100.0F));
            TableLayoutPanel1.Controls.Add(Panel7, 0, 0);
            TableLayoutPanel1.Controls.Add(Panel4, 0, 1);
            TableLayoutPanel1.Controls.Add(Panel11, 0, 2);
            TableLayoutPanel1.Dock = DockStyle.Fill;
            TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 3;
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 13.33333F));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 39.13044F));
            TableLayoutPanel1.RowStyles.Add(new RowStyle(SizeType.Percent, 47.53623F));
            TableLayoutPanel1.Size = new System.Drawing.Size(273, 653);
            TableLayoutPanel1.TabIndex = 393;
            // 
            // Panel4
            // 
            Panel4.Controls.Add(pvtittle);
            Panel4.Controls.Add(itemselection1);
            Panel4.Controls.Add(allbranchcheck);
            Panel4.Controls.Add(ContTitHead);
            Panel4.Controls.Add(Button1);
            Panel4.Controls.Add(Button4);
            Panel4.Controls.Add(Button2);
            Panel4.Controls.Add(ConditionCmb);
            Panel4.Controls.Add(Button9);
            Panel4.Controls.Add(Button10);
            Panel4.Controls.Add(Button3);
            Panel4.Controls.Add(Button12);
            Panel4.Controls.Add(DateTimePicker1);
            Panel4.Controls.Add(VoucherCmb);
            Panel4.Controls.Add(ComboBox4);
            Panel4.Controls.Add(DateTimePicker2);
            Panel4.Controls.Add(ComboBox1);
            Panel4.Controls.Add(MOPCmb);
            Panel4.Controls.Add(Modeofitemcmb);
            Panel4.Controls.Add(TaxClassCmb);
            Panel4.Controls.Add(ManufactCmb);
            Panel4.Controls.Add(CategoryCmb);
            Panel4.Controls.Add(SectionCmb);
            Panel4.Controls.Add(ItemCombo);
            Panel4.Controls.Add(PartyCombo);
            Panel4.Controls.Add(UserCmb);
            Panel4.Controls.Add(EmployeeCmb);
            Panel4.Controls.Add(PriceListCmb);
            Panel4.Controls.Add(StatusCmb);
            Panel4.Dock = DockStyle.Bottom;
            Panel4.Location = new System.Drawing.Point(3, 90);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(267, 249);
            Panel4.TabIndex = 0;
            // 
            // itemselection1
            // 
            itemselection1.BackColor = Color.Teal;
            itemselection1.FlatAppearance.BorderColor = Color.Black;
            itemselection1.FlatAppearance.BorderSize = 0;
            itemselection1.FlatAppearance.MouseDownBackColor = Color.Olive;
            itemselection1.FlatAppearance.MouseOverBackColor = Color.Olive;
            itemselection1.FlatStyle = FlatStyle.Flat;
            itemselection1.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            itemselection1.ForeColor = Color.White;
            itemselection1.Location = new System.Drawing.Point(84, 194);
            itemselection1.Name = "itemselection1";
            itemselection1.Size = new System.Drawing.Size(16, 21);
            itemselection1.TabIndex = 384;
            itemselection1.Text = "i";
            itemselection1.UseVisualStyleBackColor = false;
            itemselection1.Visible = false;
            // 
            // allbranchcheck
            // 
            allbranchcheck.AutoSize = true;
            allbranchcheck.BackColor = Color.FromArgb(0, 64, 64);
            allbranchcheck.FlatAppearance.BorderSize = 0;
            allbranchcheck.ForeColor = Color.White;
            allbranchcheck.Location = new System.Drawing.Point(62, 74);
            allbranchcheck.Name = "allbranchcheck";
            allbranchcheck.Size = new System.Drawing.Size(37, 17);
            allbranchcheck.TabIndex = 402;
            allbranchcheck.Text = "All";
            allbranchcheck.UseVisualStyleBackColor = false;
            // 
            // ContTitHead
            // 
            ContTitHead.BackColor = Color.FromArgb(0, 64, 64);
            ContTitHead.FlatAppearance.BorderColor = Color.Black;
            ContTitHead.FlatAppearance.BorderSize = 0;
            ContTitHead.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            ContTitHead.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            ContTitHead.FlatStyle = FlatStyle.Flat;
            ContTitHead.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            ContTitHead.ForeColor = Color.White;
            ContTitHead.Location = new System.Drawing.Point(9, 194);
            ContTitHead.Name = "ContTitHead";
            ContTitHead.Size = new System.Drawing.Size(91, 21);
            ContTitHead.TabIndex = 394;
            ContTitHead.TextAlign = ContentAlignment.MiddleLeft;
            ContTitHead.UseVisualStyleBackColor = false;
            ContTitHead.Visible = false;
            // 
            // Button3
            // 
            Button3.BackColor = Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.BorderColor = Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = Color.Olive;
            Button3.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button3.FlatStyle = FlatStyle.Flat;
            Button3.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button3.ForeColor = Color.White;
            Button3.Location = new System.Drawing.Point(9, 222);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(248, 30);
            Button3.TabIndex = 383;
            Button3.Text = "Show Report";
            Button3.UseVisualStyleBackColor = false;
            // 
            // MOPCmb
            // 
            MOPCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            MOPCmb.FormattingEnabled = true;
            MOPCmb.Items.AddRange(new object[] { "Cash", "Credit", "Bank", "Mixed" });
            MOPCmb.Location = new System.Drawing.Point(99, 194);
            MOPCmb.Name = "MOPCmb";
            MOPCmb.Size = new System.Drawing.Size(158, 21);
            MOPCmb.TabIndex = 393;
            MOPCmb.Visible = false;
            // 
            // Modeofitemcmb
            // 
            Modeofitemcmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            Modeofitemcmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            Modeofitemcmb.DropDownStyle = ComboBoxStyle.DropDownList;
            Modeofitemcmb.FormattingEnabled = true;
            Modeofitemcmb.Items.AddRange(new object[] { "GOODS", "SERVICES", "GROUP ITEMS", "FINISHED GOODS" });
            Modeofitemcmb.Location = new System.Drawing.Point(100, 194);
            Modeofitemcmb.Name = "Modeofitemcmb";
            Modeofitemcmb.Size = new System.Drawing.Size(156, 21);
            Modeofitemcmb.TabIndex = 401;
            // 
            // TaxClassCmb
            // 
            TaxClassCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            TaxClassCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            TaxClassCmb.DataSource = TaxHeadTblBindingSource;
            TaxClassCmb.DisplayMember = "TaxSpecifcID";
            TaxClassCmb.FormattingEnabled = true;
            TaxClassCmb.Location = new System.Drawing.Point(99, 194);
            TaxClassCmb.Name = "TaxClassCmb";
            TaxClassCmb.Size = new System.Drawing.Size(158, 21);
            TaxClassCmb.TabIndex = 400;
            TaxClassCmb.Visible = false;
            // 
            // TaxHeadTblBindingSource
            // 
            TaxHeadTblBindingSource.DataMember = "TaxHeadTbl";
            TaxHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ManufactCmb
            // 
            ManufactCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            ManufactCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            ManufactCmb.DataSource = ManufacturerTblBindingSource;
            ManufactCmb.DisplayMember = "ManufacturerName";
            ManufactCmb.FormattingEnabled = true;
            ManufactCmb.Location = new System.Drawing.Point(99, 194);
            ManufactCmb.Name = "ManufactCmb";
            ManufactCmb.Size = new System.Drawing.Size(157, 21);
            ManufactCmb.TabIndex = 399;
            ManufactCmb.Visible = false;
            // 
            // ManufacturerTblBindingSource
            // 
            ManufacturerTblBindingSource.DataMember = "ManufacturerTbl";
            ManufacturerTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // CategoryCmb
            // 
            CategoryCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            CategoryCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            CategoryCmb.DataSource = CategoryHeadBindingSource;
            CategoryCmb.DisplayMember = "CategoryName";
            CategoryCmb.FormattingEnabled = true;
            CategoryCmb.Location = new System.Drawing.Point(99, 194);
            CategoryCmb.Name = "CategoryCmb";
            CategoryCmb.Size = new System.Drawing.Size(157, 21);
            CategoryCmb.TabIndex = 398;
            CategoryCmb.Visible = false;
            // 
            // CategoryHeadBindingSource
            // 
            CategoryHeadBindingSource.DataMember = "CategoryHead";
            CategoryHeadBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // SectionCmb
            // 
            SectionCmb.DataSource = SectionsTBLBindingSource;
            SectionCmb.DisplayMember = "SectionName";
            SectionCmb.FormattingEnabled = true;
            SectionCmb.Location = new System.Drawing.Point(99, 194);
            SectionCmb.Name = "SectionCmb";
            SectionCmb.Size = new System.Drawing.Size(157, 21);
            SectionCmb.TabIndex = 380;
            SectionCmb.Visible = false;
            // 
            // SectionsTBLBindingSource
            // 
            SectionsTBLBindingSource.DataMember = "SectionsTBL";
            SectionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ItemCombo
            // 
            ItemCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            ItemCombo.AutoCompleteSource = AutoCompleteSource.ListItems;
            ItemCombo.DataSource = ItemHeadTblBindingSource;
            ItemCombo.DisplayMember = "ItemCode";
            ItemCombo.FormattingEnabled = true;
            ItemCombo.Location = new System.Drawing.Point(100, 194);
            ItemCombo.Name = "ItemCombo";
            ItemCombo.Size = new System.Drawing.Size(156, 21);
            ItemCombo.TabIndex = 395;
            ItemCombo.Visible = false;
            // 
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // PartyCombo
            // 
            PartyCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            PartyCombo.AutoCompleteSource = AutoCompleteSource.ListItems;
            PartyCombo.DataSource = LedgerHeadTblBindingSource;
            PartyCombo.DisplayMember = "LedName";
            PartyCombo.FormattingEnabled = true;
            PartyCombo.Location = new System.Drawing.Point(100, 194);
            PartyCombo.Name = "PartyCombo";
            PartyCombo.Size = new System.Drawing.Size(157, 21);
            PartyCombo.TabIndex = 394;
            PartyCombo.Visible = false;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // UserCmb
            // 
            UserCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            UserCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            UserCmb.DataSource = UserAcc2BindingSource;
            UserCmb.DisplayMember = "UserName";
            UserCmb.FormattingEnabled = true;
            UserCmb.Location = new System.Drawing.Point(100, 194);
            UserCmb.Name = "UserCmb";
            UserCmb.Size = new System.Drawing.Size(158, 21);
            UserCmb.TabIndex = 396;
            UserCmb.Visible = false;
            // 
            // UserAcc2BindingSource
            // 
            UserAcc2BindingSource.DataMember = "UserAcc2";
            UserAcc2BindingSource.DataSource = DordaFenDBDataSet;
            // 
            // EmployeeCmb
            // 
            EmployeeCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            EmployeeCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            EmployeeCmb.DataSource = LedgerHeadTblBindingSource;
            EmployeeCmb.DisplayMember = "LedName";
            EmployeeCmb.FormattingEnabled = true;
            EmployeeCmb.Location = new System.Drawing.Point(100, 194);
            EmployeeCmb.Name = "EmployeeCmb";
            EmployeeCmb.Size = new System.Drawing.Size(158, 21);
            EmployeeCmb.TabIndex = 395;
            EmployeeCmb.Visible = false;
            // 
            // PriceListCmb
            // 
            PriceListCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            PriceListCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            PriceListCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            PriceListCmb.FormattingEnabled = true;
            PriceListCmb.Items.AddRange(new object[] { "Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05" });
            PriceListCmb.Location = new System.Drawing.Point(100, 194);
            PriceListCmb.Name = "PriceListCmb";
            PriceListCmb.Size = new System.Drawing.Size(157, 21);
            PriceListCmb.TabIndex = 403;
            PriceListCmb.Visible = false;
            // 
            // StatusCmb
            // 
            StatusCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            StatusCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            StatusCmb.DropDownStyle = ComboBoxStyle.DropDownList;
            StatusCmb.FormattingEnabled = true;
            StatusCmb.Items.AddRange(new object[] { "Imported", "Non Imported", "Partially Imported" });
            StatusCmb.Location = new System.Drawing.Point(100, 194);
            StatusCmb.Name = "StatusCmb";
            StatusCmb.Size = new System.Drawing.Size(157, 21);
            StatusCmb.TabIndex = 397;
            // 
            // Panel11
            // 
            Panel11.Controls.Add(Secton2cmb);
            Panel11.Controls.Add(Button16);
            Panel11.Controls.Add(priselistcmb2);
            Panel11.Controls.Add(Pricelistlbl);
            Panel11.Controls.Add(itemSelection2);
            Panel11.Controls.Add(EmployeeConsoleCmb);
            Panel11.Controls.Add(Button15);
            Panel11.Controls.Add(Button111);
            Panel11.Controls.Add(TaxClass);
            Panel11.Controls.Add(TaxClassCombo);
            Panel11.Controls.Add(Button8);
            Panel11.Controls.Add(Button7);
            Panel11.Controls.Add(ComboBox2);
            Panel11.Controls.Add(CategoryCombo);
            Panel11.Controls.Add(Button6);
            Panel11.Controls.Add(Button11);
            Panel11.Controls.Add(Button13);
            Panel11.Controls.Add(Button14);
            Panel11.Controls.Add(PartyCmb);
            Panel11.Controls.Add(StatusCombo);
            Panel11.Controls.Add(ComboBox3);
            Panel11.Controls.Add(ComboBox5);
            Panel11.Dock = DockStyle.Top;
            Panel11.Location = new System.Drawing.Point(3, 345);
            Panel11.Name = "Panel11";
            Panel11.Size = new System.Drawing.Size(267, 305);
            Panel11.TabIndex = 2;
            Panel11.Visible = false;
            // 
            // Secton2cmb
            // 
            Secton2cmb.DataSource = SectionsTBLBindingSource;
            Secton2cmb.DisplayMember = "SectionName";
            Secton2cmb.FormattingEnabled = true;
            Secton2cmb.Location = new System.Drawing.Point(84, 236);
            Secton2cmb.Name = "Secton2cmb";
            Secton2cmb.Size = new System.Drawing.Size(172, 21);
            Secton2cmb.TabIndex = 406;
            // 
            // Button16
            // 
            Button16.BackColor = Color.FromArgb(0, 64, 64);
            Button16.FlatAppearance.BorderColor = Color.Black;
            Button16.FlatAppearance.BorderSize = 0;
            Button16.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button16.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button16.FlatStyle = FlatStyle.Flat;
            Button16.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button16.ForeColor = Color.White;
            Button16.Location = new System.Drawing.Point(9, 236);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(75, 21);
            Button16.TabIndex = 405;
            Button16.Text = "Section";
            Button16.TextAlign = ContentAlignment.MiddleLeft;
            Button16.UseVisualStyleBackColor = false;
            // 
            // priselistcmb2
            // 
            priselistcmb2.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            priselistcmb2.AutoCompleteSource = AutoCompleteSource.ListItems;
            priselistcmb2.FormattingEnabled = true;
            priselistcmb2.Items.AddRange(new object[] { "Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05" });
            priselistcmb2.Location = new System.Drawing.Point(84, 211);
            priselistcmb2.Name = "priselistcmb2";
            priselistcmb2.Size = new System.Drawing.Size(172, 21);
            priselistcmb2.TabIndex = 404;
            // 
            // Pricelistlbl
            // 
            Pricelistlbl.BackColor = Color.FromArgb(0, 64, 64);
            Pricelistlbl.FlatAppearance.BorderColor = Color.Black;
            Pricelistlbl.FlatAppearance.BorderSize = 0;
            Pricelistlbl.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Pricelistlbl.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Pricelistlbl.FlatStyle = FlatStyle.Flat;
            Pricelistlbl.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Pricelistlbl.ForeColor = Color.White;
            Pricelistlbl.Location = new System.Drawing.Point(9, 211);
            Pricelistlbl.Name = "Pricelistlbl";
            Pricelistlbl.Size = new System.Drawing.Size(75, 21);
            Pricelistlbl.TabIndex = 391;
            Pricelistlbl.Text = "Pricelist";
            Pricelistlbl.TextAlign = ContentAlignment.MiddleLeft;
            Pricelistlbl.UseVisualStyleBackColor = false;
            // 
            // itemSelection2
            // 
            itemSelection2.BackColor = Color.Teal;
            itemSelection2.FlatAppearance.BorderColor = Color.Black;
            itemSelection2.FlatAppearance.BorderSize = 0;
            itemSelection2.FlatAppearance.MouseDownBackColor = Color.Olive;
            itemSelection2.FlatAppearance.MouseOverBackColor = Color.Olive;
            itemSelection2.FlatStyle = FlatStyle.Flat;
            itemSelection2.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            itemSelection2.ForeColor = Color.White;
            itemSelection2.Location = new System.Drawing.Point(68, 136);
            itemSelection2.Name = "itemSelection2";
            itemSelection2.Size = new System.Drawing.Size(16, 21);
            itemSelection2.TabIndex = 390;
            itemSelection2.Text = "i";
            itemSelection2.UseVisualStyleBackColor = false;
            // 
            // EmployeeConsoleCmb
            // 
            EmployeeConsoleCmb.DataSource = LedgerHeadTblBindingSource1;
            EmployeeConsoleCmb.DisplayMember = "LedName";
            EmployeeConsoleCmb.FormattingEnabled = true;
            EmployeeConsoleCmb.Location = new System.Drawing.Point(84, 32);
            EmployeeConsoleCmb.Name = "EmployeeConsoleCmb";
            EmployeeConsoleCmb.Size = new System.Drawing.Size(172, 21);
            EmployeeConsoleCmb.TabIndex = 389;
            // 
            // LedgerHeadTblBindingSource1
            // 
            LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource1.DataSource = DordaFenDBDataSet;
            // 
            // Button15
            // 
            Button15.BackColor = Color.FromArgb(0, 64, 64);
            Button15.FlatAppearance.BorderColor = Color.Black;
            Button15.FlatAppearance.BorderSize = 0;
            Button15.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button15.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button15.FlatStyle = FlatStyle.Flat;
            Button15.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button15.ForeColor = Color.White;
            Button15.Location = new System.Drawing.Point(9, 32);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(75, 21);
            Button15.TabIndex = 388;
            Button15.Text = "Employee";
            Button15.TextAlign = ContentAlignment.MiddleLeft;
            Button15.UseVisualStyleBackColor = false;
            // 
            // Button111
            // 
            Button111.BackColor = Color.FromArgb(0, 64, 64);
            Button111.BackgroundImageLayout = ImageLayout.Stretch;
            Button111.FlatAppearance.BorderColor = Color.White;
            Button111.FlatAppearance.BorderSize = 0;
            Button111.FlatAppearance.MouseDownBackColor = Color.Olive;
            Button111.FlatAppearance.MouseOverBackColor = Color.Olive;
            Button111.FlatStyle = FlatStyle.Flat;
            Button111.Font = new Font("Microsoft Sans Serif", 8.25F);
            Button111.ForeColor = Color.White;
            Button111.Location = new System.Drawing.Point(9, 262);
            Button111.Name = "Button111";
            Button111.Size = new System.Drawing.Size(247, 32);
            Button111.TabIndex = 387;
            Button111.Text = "Show Report";
            Button111.UseVisualStyleBackColor = false;
            // 
            // TaxClass
            // 
            TaxClass.BackColor = Color.FromArgb(0, 64, 64);
            TaxClass.FlatAppearance.BorderColor = Color.Black;
            TaxClass.FlatAppearance.BorderSize = 0;
            TaxClass.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            TaxClass.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            TaxClass.FlatStyle = FlatStyle.Flat;
            TaxClass.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            TaxClass.ForeColor = Color.White;
            TaxClass.Location = new System.Drawing.Point(9, 186);
            TaxClass.Name = "TaxClass";
            TaxClass.Size = new System.Drawing.Size(75, 21);
            TaxClass.TabIndex = 386;
            TaxClass.Text = "TaxClass";
            TaxClass.TextAlign = ContentAlignment.MiddleLeft;
            TaxClass.UseVisualStyleBackColor = false;
            // 
            // TaxClassCombo
            // 
            TaxClassCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            TaxClassCombo.AutoCompleteSource = AutoCompleteSource.ListItems;
            TaxClassCombo.DataSource = TaxHeadTblBindingSource;
            TaxClassCombo.DisplayMember = "TaxSpecifcID";
            TaxClassCombo.FormattingEnabled = true;
            TaxClassCombo.Location = new System.Drawing.Point(84, 186);
            TaxClassCombo.Name = "TaxClassCombo";
            TaxClassCombo.Size = new System.Drawing.Size(172, 21);
            TaxClassCombo.TabIndex = 385;
            // 
            // Button8
            // 
            Button8.BackColor = Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.BorderColor = Color.Black;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button8.FlatStyle = FlatStyle.Flat;
            Button8.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button8.ForeColor = Color.White;
            Button8.Location = new System.Drawing.Point(9, 161);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(75, 21);
            Button8.TabIndex = 384;
            Button8.Text = "Category";
            Button8.TextAlign = ContentAlignment.MiddleLeft;
            Button8.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.BorderColor = Color.Black;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button7.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button7.FlatStyle = FlatStyle.Flat;
            Button7.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button7.ForeColor = Color.White;
            Button7.Location = new System.Drawing.Point(9, 136);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(75, 21);
            Button7.TabIndex = 383;
            Button7.Text = "Item Code";
            Button7.TextAlign = ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // ComboBox2
            // 
            ComboBox2.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            ComboBox2.AutoCompleteSource = AutoCompleteSource.ListItems;
            ComboBox2.DataSource = ItemHeadTblBindingSource;
            ComboBox2.DisplayMember = "ItemCode";
            ComboBox2.FormattingEnabled = true;
            ComboBox2.Location = new System.Drawing.Point(84, 136);
            ComboBox2.Name = "ComboBox2";
            ComboBox2.Size = new System.Drawing.Size(172, 21);
            ComboBox2.TabIndex = 382;
            // 
            // CategoryCombo
            // 
            CategoryCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            CategoryCombo.AutoCompleteSource = AutoCompleteSource.ListItems;
            CategoryCombo.DataSource = CategoryHeadBindingSource;
            CategoryCombo.DisplayMember = "CategoryName";
            CategoryCombo.FormattingEnabled = true;
            CategoryCombo.Location = new System.Drawing.Point(84, 161);
            CategoryCombo.Name = "CategoryCombo";
            CategoryCombo.Size = new System.Drawing.Size(172, 21);
            CategoryCombo.TabIndex = 381;
            // 
            // Button6
            // 
            Button6.BackColor = Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.BorderColor = Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button6.FlatStyle = FlatStyle.Flat;
            Button6.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button6.ForeColor = Color.White;
            Button6.Location = new System.Drawing.Point(9, 83);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(75, 21);
            Button6.TabIndex = 380;
            Button6.Text = "User";
            Button6.TextAlign = ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.BorderColor = Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button11.FlatStyle = FlatStyle.Flat;
            Button11.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button11.ForeColor = Color.White;
            Button11.Location = new System.Drawing.Point(9, 110);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(75, 21);
            Button11.TabIndex = 379;
            Button11.Text = "Status";
            Button11.TextAlign = ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            Button13.BackColor = Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.BorderColor = Color.Black;
            Button13.FlatAppearance.BorderSize = 0;
            Button13.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button13.FlatStyle = FlatStyle.Flat;
            Button13.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button13.ForeColor = Color.White;
            Button13.Location = new System.Drawing.Point(9, 57);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(75, 21);
            Button13.TabIndex = 378;
            Button13.Text = "MOP";
            Button13.TextAlign = ContentAlignment.MiddleLeft;
            Button13.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            Button14.BackColor = Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.BorderColor = Color.Black;
            Button14.FlatAppearance.BorderSize = 0;
            Button14.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64);
            Button14.FlatStyle = FlatStyle.Flat;
            Button14.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            Button14.ForeColor = Color.White;
            Button14.Location = new System.Drawing.Point(9, 7);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(75, 21);
            Button14.TabIndex = 377;
            Button14.Text = "Party";
            Button14.TextAlign = ContentAlignment.MiddleLeft;
            Button14.UseVisualStyleBackColor = false;
            // 
            // PartyCmb
            // 
            PartyCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            PartyCmb.AutoCompleteSource = AutoCompleteSource.ListItems;
            PartyCmb.DataSource = LedgerHeadTblBindingSource;
            PartyCmb.DisplayMember = "LedName";
            PartyCmb.FormattingEnabled = true;
            PartyCmb.Location = new System.Drawing.Point(84, 7);
            PartyCmb.Name = "PartyCmb";
            PartyCmb.Size = new System.Drawing.Size(172, 21);
            PartyCmb.TabIndex = 376;
            // 
            // StatusCombo
            // 
            StatusCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            StatusCombo.AutoCompleteSource = AutoCompleteSource.ListItems;
            StatusCombo.FormattingEnabled = true;
            StatusCombo.Items.AddRange(new object[] { "Imported", "Non Imported", "Partially Imported" });
            StatusCombo.Location = new System.Drawing.Point(84, 110);
            StatusCombo.Name = "StatusCombo";
            StatusCombo.Size = new System.Drawing.Size(172, 21);
            StatusCombo.TabIndex = 375;
            // 
            // ComboBox3
            // 
            ComboBox3.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            ComboBox3.AutoCompleteSource = AutoCompleteSource.ListItems;
            ComboBox3.DataSource = UserAcc2BindingSource;
            ComboBox3.DisplayMember = "UserName";
            ComboBox3.FormattingEnabled = true;
            ComboBox3.Location = new System.Drawing.Point(84, 83);
            ComboBox3.Name = "ComboBox3";
            ComboBox3.Size = new System.Drawing.Size(172, 21);
            ComboBox3.TabIndex = 373;
            // 
            // ComboBox5
            // 
            ComboBox5.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
            ComboBox5.AutoCompleteSource = AutoCompleteSource.ListItems;
            ComboBox5.FormattingEnabled = true;
            ComboBox5.Items.AddRange(new object[] { "Cash", "Credit", "Bank", "Mixed" });
            ComboBox5.Location = new System.Drawing.Point(84, 57);
            ComboBox5.Name = "ComboBox5";
            ComboBox5.Size = new System.Drawing.Size(172, 21);
            ComboBox5.TabIndex = 374;
            // 
            // Timer1
            // 
            Timer1.Enabled = true;
            Timer1.Interval = 500;
            // 
            // CompanyTBLTableAdapter
            // 
            CompanyTBLTableAdapter.ClearBeforeFill = true;
            // 
            // ReportTittleTableAdapter
            // 
            ReportTittleTableAdapter.ClearBeforeFill = true;
            // 
            // Panel5
            // 
            Panel5.BackColor = Color.White;
            Panel5.Controls.Add(Panel8);
            Panel5.Controls.Add(Panel6);
            Panel5.Controls.Add(Panel1);
            Panel5.Dock = DockStyle.Fill;
            Panel5.Location = new System.Drawing.Point(273, 0);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(1113, 653);
            Panel5.TabIndex = 394;
            // 
            // Panel8
            // 
            Panel8.AutoScroll = true;
            Panel8.Controls.Add(logopnl);
            Panel8.Controls.Add(ReportViewer1);
            Panel8.Controls.Add(TransactionsTBLDataGridView);
            Panel8.Dock = DockStyle.Fill;
            Panel8.Location = new System.Drawing.Point(0, 56);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(1113, 478);
            Panel8.TabIndex = 394;
            // 
            // logopnl
            // 
            logopnl.Dock = DockStyle.Fill;
            logopnl.Image = (Image)resources.GetObject("logopnl.Image");
            logopnl.Location = new System.Drawing.Point(0, 0);
            logopnl.Name = "logopnl";
            logopnl.Size = new System.Drawing.Size(1113, 478);
            logopnl.SizeMode = PictureBoxSizeMode.CenterImage;
            logopnl.TabIndex = 396;
            logopnl.TabStop = false;
            logopnl.WaitOnLoad = true;
            // 
            // Panel6
            // 
            Panel6.BackColor = Color.White;
            Panel6.Controls.Add(Panel12);
            Panel6.Controls.Add(Panel3);
            Panel6.Dock = DockStyle.Bottom;
            Panel6.Location = new System.Drawing.Point(0, 534);
            Panel6.Name = "Panel6";
            Panel6.Size = new System.Drawing.Size(1113, 119);
            Panel6.TabIndex = 393;
            Panel6.Visible = false;
            // 
            // Panel12
            // 
            Panel12.Controls.Add(Label10);
            Panel12.Controls.Add(qtytxt);
            Panel12.Controls.Add(Label12);
            Panel12.Controls.Add(totalgst);
            Panel12.Controls.Add(Label14);
            Panel12.Controls.Add(Label15);
            Panel12.Controls.Add(Label16);
            Panel12.Controls.Add(Label17);
            Panel12.Controls.Add(cesstxt);
            Panel12.Controls.Add(sgst);
            Panel12.Controls.Add(igsttxt);
            Panel12.Controls.Add(cgst);
            Panel12.Controls.Add(Label4);
            Panel12.Controls.Add(netamt);
            Panel12.Controls.Add(Label2);
            Panel12.Controls.Add(taxtxt);
            Panel12.Controls.Add(Label9);
            Panel12.Controls.Add(Label8);
            Panel12.Controls.Add(Label7);
            Panel12.Controls.Add(Label6);
            Panel12.Controls.Add(nontaxabletxt);
            Panel12.Controls.Add(grandtotaltxt);
            Panel12.Controls.Add(taxabletxt);
            Panel12.Controls.Add(discoundtxt);
            Panel12.Dock = DockStyle.Right;
            Panel12.Location = new System.Drawing.Point(139, 0);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(484, 119);
            Panel12.TabIndex = 393;
            // 
            // Label10
            // 
            Label10.BackColor = Color.Gainsboro;
            Label10.Location = new System.Drawing.Point(10, 94);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(98, 16);
            Label10.TabIndex = 38;
            Label10.Text = "Qty";
            // 
            // qtytxt
            // 
            qtytxt.BackColor = Color.Gainsboro;
            qtytxt.Location = new System.Drawing.Point(108, 94);
            qtytxt.Name = "qtytxt";
            qtytxt.Size = new System.Drawing.Size(129, 16);
            qtytxt.TabIndex = 37;
            qtytxt.Text = "0.00";
            qtytxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label12
            // 
            Label12.BackColor = Color.Gainsboro;
            Label12.Location = new System.Drawing.Point(10, 77);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(98, 16);
            Label12.TabIndex = 29;
            Label12.Text = "Total GST";
            // 
            // totalgst
            // 
            totalgst.BackColor = Color.Gainsboro;
            totalgst.Location = new System.Drawing.Point(108, 77);
            totalgst.Name = "totalgst";
            totalgst.Size = new System.Drawing.Size(129, 16);
            totalgst.TabIndex = 28;
            totalgst.Text = "0.00";
            totalgst.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label14
            // 
            Label14.BackColor = Color.Gainsboro;
            Label14.Location = new System.Drawing.Point(10, 60);
            Label14.Name = "Label14";
            Label14.Size = new System.Drawing.Size(98, 16);
            Label14.TabIndex = 27;
            Label14.Text = "CESS";
            // 
            // Label15
            // 
            Label15.BackColor = Color.Gainsboro;
            Label15.Location = new System.Drawing.Point(10, 43);
            Label15.Name = "Label15";
            Label15.Size = new System.Drawing.Size(98, 16);
            Label15.TabIndex = 26;
            Label15.Text = "IGST";
            // 
            // Label16
            // 
            Label16.BackColor = Color.Gainsboro;
            Label16.Location = new System.Drawing.Point(10, 26);
            Label16.Name = "Label16";
            Label16.Size = new System.Drawing.Size(98, 16);
            Label16.TabIndex = 25;
            Label16.Text = "CGST";
            // 
            // Label17
            // 
            Label17.BackColor = Color.Gainsboro;
            Label17.Location = new System.Drawing.Point(10, 9);
            Label17.Name = "Label17";
            Label17.Size = new System.Drawing.Size(98, 16);
            Label17.TabIndex = 24;
            Label17.Text = "SGST";
            // 
            // cesstxt
            // 
            cesstxt.BackColor = Color.Gainsboro;
            cesstxt.Location = new System.Drawing.Point(108, 60);
            cesstxt.Name = "cesstxt";
            cesstxt.Size = new System.Drawing.Size(129, 16);
            cesstxt.TabIndex = 23;
            cesstxt.Text = "0.00";
            cesstxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // sgst
            // 
            sgst.BackColor = Color.Gainsboro;
            sgst.Location = new System.Drawing.Point(108, 9);
            sgst.Name = "sgst";
            sgst.Size = new System.Drawing.Size(129, 16);
            sgst.TabIndex = 22;
            sgst.Text = "0.00";
            sgst.TextAlign = ContentAlignment.MiddleRight;
            // 
            // igsttxt
            // 
            igsttxt.BackColor = Color.Gainsboro;
            igsttxt.Location = new System.Drawing.Point(108, 43);
            igsttxt.Name = "igsttxt";
            igsttxt.Size = new System.Drawing.Size(129, 16);
            igsttxt.TabIndex = 21;
            igsttxt.Text = "0.00";
            igsttxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // cgst
            // 
            cgst.BackColor = Color.Gainsboro;
            cgst.Location = new System.Drawing.Point(108, 26);
            cgst.Name = "cgst";
            cgst.Size = new System.Drawing.Size(129, 16);
            cgst.TabIndex = 20;
            cgst.Text = "0.00";
            cgst.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label4
            // 
            Label4.BackColor = Color.Gainsboro;
            Label4.Location = new System.Drawing.Point(243, 94);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(98, 16);
            Label4.TabIndex = 19;
            Label4.Text = "Net Amount";
            // 
            // netamt
            // 
            netamt.BackColor = Color.Gainsboro;
            netamt.Location = new System.Drawing.Point(341, 94);
            netamt.Name = "netamt";
            netamt.Size = new System.Drawing.Size(129, 16);
            netamt.TabIndex = 18;
            netamt.Text = "0.00";
            netamt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label2
            // 
            Label2.BackColor = Color.Gainsboro;
            Label2.Location = new System.Drawing.Point(243, 77);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(98, 16);
            Label2.TabIndex = 17;
            Label2.Text = "TAX";
            // 
            // taxtxt
            // 
            taxtxt.BackColor = Color.Gainsboro;
            taxtxt.Location = new System.Drawing.Point(341, 77);
            taxtxt.Name = "taxtxt";
            taxtxt.Size = new System.Drawing.Size(129, 16);
            taxtxt.TabIndex = 16;
            taxtxt.Text = "0.00";
            taxtxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label9
            // 
            Label9.BackColor = Color.Gainsboro;
            Label9.Location = new System.Drawing.Point(243, 60);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(98, 16);
            Label9.TabIndex = 15;
            Label9.Text = "Non Taxable Value";
            // 
            // Label8
            // 
            Label8.BackColor = Color.Gainsboro;
            Label8.Location = new System.Drawing.Point(243, 43);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(98, 16);
            Label8.TabIndex = 14;
            Label8.Text = "Taxable Value";
            // 
            // Label7
            // 
            Label7.BackColor = Color.Gainsboro;
            Label7.Location = new System.Drawing.Point(243, 26);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(98, 16);
            Label7.TabIndex = 13;
            Label7.Text = "Discount";
            // 
            // Label6
            // 
            Label6.BackColor = Color.Gainsboro;
            Label6.Location = new System.Drawing.Point(243, 9);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(98, 16);
            Label6.TabIndex = 12;
            Label6.Text = "Grand Total";
            // 
            // nontaxabletxt
            // 
            nontaxabletxt.BackColor = Color.Gainsboro;
            nontaxabletxt.Location = new System.Drawing.Point(341, 60);
            nontaxabletxt.Name = "nontaxabletxt";
            nontaxabletxt.Size = new System.Drawing.Size(129, 16);
            nontaxabletxt.TabIndex = 11;
            nontaxabletxt.Text = "0.00";
            nontaxabletxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // grandtotaltxt
            // 
            grandtotaltxt.BackColor = Color.Gainsboro;
            grandtotaltxt.Location = new System.Drawing.Point(341, 9);
            grandtotaltxt.Name = "grandtotaltxt";
            grandtotaltxt.Size = new System.Drawing.Size(129, 16);
            grandtotaltxt.TabIndex = 10;
            grandtotaltxt.Text = "0.00";
            grandtotaltxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // taxabletxt
            // 
            taxabletxt.BackColor = Color.Gainsboro;
            taxabletxt.Location = new System.Drawing.Point(341, 43);
            taxabletxt.Name = "taxabletxt";
            taxabletxt.Size = new System.Drawing.Size(129, 16);
            taxabletxt.TabIndex = 9;
            taxabletxt.Text = "0.00";
            taxabletxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // discoundtxt
            // 
            discoundtxt.BackColor = Color.Gainsboro;
            discoundtxt.Location = new System.Drawing.Point(341, 26);
            discoundtxt.Name = "discoundtxt";
            discoundtxt.Size = new System.Drawing.Size(129, 16);
            discoundtxt.TabIndex = 8;
            discoundtxt.Text = "0.00";
            discoundtxt.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(Label1);
            Panel3.Controls.Add(pttempsettlink);
            Panel3.Controls.Add(Button53);
            Panel3.Controls.Add(pvtemplatepreviewbtn);
            Panel3.Controls.Add(pvtemplatescmb);
            Panel3.Dock = DockStyle.Right;
            Panel3.Location = new System.Drawing.Point(623, 0);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(490, 119);
            Panel3.TabIndex = 391;
            Panel3.Visible = false;
            // 
            // Label1
            // 
            Label1.BackColor = Color.Red;
            Label1.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, 0);
            Label1.ForeColor = Color.Yellow;
            Label1.Location = new System.Drawing.Point(14, 89);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(151, 21);
            Label1.TabIndex = 394;
            Label1.Text = "Select A Template  >>";
            Label1.TextAlign = ContentAlignment.MiddleCenter;
            Label1.Visible = false;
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
            // FillByMVoucherNameDateRangeToolStrip
            // 
            FillByMVoucherNameDateRangeToolStrip.Items.AddRange(new ToolStripItem[] { MVoucherNameToolStripLabel, MVoucherNameToolStripTextBox, MDateToolStripLabel1, MDateToolStripTextBox1, MDate2ToolStripLabel1, MDate2ToolStripTextBox1, FillByMVoucherNameDateRangeToolStripButton });
            FillByMVoucherNameDateRangeToolStrip.Location = new System.Drawing.Point(273, 0);
            FillByMVoucherNameDateRangeToolStrip.Name = "FillByMVoucherNameDateRangeToolStrip";
            FillByMVoucherNameDateRangeToolStrip.Size = new System.Drawing.Size(1025, 25);
            FillByMVoucherNameDateRangeToolStrip.TabIndex = 396;
            FillByMVoucherNameDateRangeToolStrip.Text = "FillByMVoucherNameDateRangeToolStrip";
            FillByMVoucherNameDateRangeToolStrip.Visible = false;
            // 
            // MVoucherNameToolStripLabel
            // 
            MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel";
            MVoucherNameToolStripLabel.Size = new System.Drawing.Size(96, 22);
            MVoucherNameToolStripLabel.Text = "MVoucherName:";
            // 
            // MVoucherNameToolStripTextBox
            // 
            MVoucherNameToolStripTextBox.Font = new Font("Segoe UI", 9.0F);
            MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox";
            MVoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MDateToolStripLabel1
            // 
            MDateToolStripLabel1.Name = "MDateToolStripLabel1";
            MDateToolStripLabel1.Size = new System.Drawing.Size(45, 22);
            MDateToolStripLabel1.Text = "MDate:";
            // 
            // MDateToolStripTextBox1
            // 
            MDateToolStripTextBox1.Font = new Font("Segoe UI", 9.0F);
            MDateToolStripTextBox1.Name = "MDateToolStripTextBox1";
            MDateToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // MDate2ToolStripLabel1
            // 
            MDate2ToolStripLabel1.Name = "MDate2ToolStripLabel1";
            MDate2ToolStripLabel1.Size = new System.Drawing.Size(51, 22);
            MDate2ToolStripLabel1.Text = "MDate2:";
            // 
            // MDate2ToolStripTextBox1
            // 
            MDate2ToolStripTextBox1.Font = new Font("Segoe UI", 9.0F);
            MDate2ToolStripTextBox1.Name = "MDate2ToolStripTextBox1";
            MDate2ToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByMVoucherNameDateRangeToolStripButton
            // 
            FillByMVoucherNameDateRangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            FillByMVoucherNameDateRangeToolStripButton.Name = "FillByMVoucherNameDateRangeToolStripButton";
            FillByMVoucherNameDateRangeToolStripButton.Size = new System.Drawing.Size(182, 22);
            FillByMVoucherNameDateRangeToolStripButton.Text = "FillByMVoucherNameDateRange";
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // UserAcc2TableAdapter
            // 
            UserAcc2TableAdapter.ClearBeforeFill = true;
            // 
            // ItemHeadTblTableAdapter
            // 
            ItemHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // CategoryHeadTableAdapter
            // 
            CategoryHeadTableAdapter.ClearBeforeFill = true;
            // 
            // ManufacturerTblTableAdapter
            // 
            ManufacturerTblTableAdapter.ClearBeforeFill = true;
            // 
            // TaxHeadTblTableAdapter
            // 
            TaxHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // Timer2
            // 
            Timer2.Interval = 1000;
            // 
            // SectionsTBLTableAdapter
            // 
            SectionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // CLTraItmRptTableAdapter
            // 
            CLTraItmRptTableAdapter.ClearBeforeFill = true;
            // 
            // SummarizeMenu
            // 
            SummarizeMenu.Items.AddRange(new ToolStripItem[] { ByDateSummarizedToolStripMenuItem, ByItemSummarizedToolStripMenuItem, ByCategoryToolStripMenuItem, ByManufacturerSummarizedToolStripMenuItem, ByEmployeeSummarizedToolStripMenuItem, ByUserSummarizedToolStripMenuItem, ByTaxClassSummarizedToolStripMenuItem, BySectionSummarizedToolStripMenuItem, ByPartySummarizedToolStripMenuItem, ByRackSummarizedToolStripMenuItem });
            SummarizeMenu.Name = "SummarizeMenu";
            SummarizeMenu.Size = new System.Drawing.Size(240, 246);
            // 
            // ByItemSummarizedToolStripMenuItem
            // 
            ByItemSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByItemSummarizedToolStripMenuItem.Image");
            ByItemSummarizedToolStripMenuItem.Name = "ByItemSummarizedToolStripMenuItem";
            ByItemSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByItemSummarizedToolStripMenuItem.Text = "By Item (Summarized)";
            // 
            // ByCategoryToolStripMenuItem
            // 
            ByCategoryToolStripMenuItem.Image = (Image)resources.GetObject("ByCategoryToolStripMenuItem.Image");
            ByCategoryToolStripMenuItem.Name = "ByCategoryToolStripMenuItem";
            ByCategoryToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByCategoryToolStripMenuItem.Text = "By Category (Summarized)";
            // 
            // ByManufacturerSummarizedToolStripMenuItem
            // 
            ByManufacturerSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByManufacturerSummarizedToolStripMenuItem.Image");
            ByManufacturerSummarizedToolStripMenuItem.Name = "ByManufacturerSummarizedToolStripMenuItem";
            ByManufacturerSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByManufacturerSummarizedToolStripMenuItem.Text = "By Manufacturer (Summarized)";
            // 
            // ByEmployeeSummarizedToolStripMenuItem
            // 
            ByEmployeeSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByEmployeeSummarizedToolStripMenuItem.Image");
            ByEmployeeSummarizedToolStripMenuItem.Name = "ByEmployeeSummarizedToolStripMenuItem";
            ByEmployeeSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByEmployeeSummarizedToolStripMenuItem.Text = "By Employee (Summarized)";
            // 
            // ByUserSummarizedToolStripMenuItem
            // 
            ByUserSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByUserSummarizedToolStripMenuItem.Image");
            ByUserSummarizedToolStripMenuItem.Name = "ByUserSummarizedToolStripMenuItem";
            ByUserSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByUserSummarizedToolStripMenuItem.Text = "By User (Summarized)";
            // 
            // ByTaxClassSummarizedToolStripMenuItem
            // 
            ByTaxClassSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByTaxClassSummarizedToolStripMenuItem.Image");
            ByTaxClassSummarizedToolStripMenuItem.Name = "ByTaxClassSummarizedToolStripMenuItem";
            ByTaxClassSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByTaxClassSummarizedToolStripMenuItem.Text = "By Tax Class (Summarized)";
            // 
            // BySectionSummarizedToolStripMenuItem
            // 
            BySectionSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("BySectionSummarizedToolStripMenuItem.Image");
            BySectionSummarizedToolStripMenuItem.Name = "BySectionSummarizedToolStripMenuItem";
            BySectionSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            BySectionSummarizedToolStripMenuItem.Text = "By Section (Summarized)";
            // 
            // ByPartySummarizedToolStripMenuItem
            // 
            ByPartySummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByPartySummarizedToolStripMenuItem.Image");
            ByPartySummarizedToolStripMenuItem.Name = "ByPartySummarizedToolStripMenuItem";
            ByPartySummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByPartySummarizedToolStripMenuItem.Text = "By Party (Summarized)";
            // 
            // ByRackSummarizedToolStripMenuItem
            // 
            ByRackSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByRackSummarizedToolStripMenuItem.Image");
            ByRackSummarizedToolStripMenuItem.Name = "ByRackSummarizedToolStripMenuItem";
            ByRackSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByRackSummarizedToolStripMenuItem.Text = "By Rack (Summarized)";
            // 
            // ByDateSummarizedToolStripMenuItem
            // 
            ByDateSummarizedToolStripMenuItem.Image = (Image)resources.GetObject("ByDateSummarizedToolStripMenuItem.Image");
            ByDateSummarizedToolStripMenuItem.Name = "ByDateSummarizedToolStripMenuItem";
            ByDateSummarizedToolStripMenuItem.Size = new System.Drawing.Size(239, 22);
            ByDateSummarizedToolStripMenuItem.Text = "By Date (Summarized)";
            // 
            // ItemWiseTransactionReport
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = Color.White;
            ClientSize = new System.Drawing.Size(1386, 653);
            Controls.Add(FillByMVoucherNameDateRangeToolStrip);
            Controls.Add(Panel5);
            Controls.Add(Panel2);
            Controls.Add(FillByDateRangeToolStrip);
            FormBorderStyle = FormBorderStyle.None;
            Icon = (Icon)resources.GetObject("$this.Icon");
            Name = "ItemWiseTransactionReport";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "ItemWiseTransactionReport";
            WindowState = FormWindowState.Maximized;
            ((ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((ISupportInitialize)ReportTittleBindingSource).EndInit();
            ((ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((ISupportInitialize)BranchHeadTblBindingSource1).EndInit();
            ((ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
            ((ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            ((ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            FillByDateRangeToolStrip.ResumeLayout(false);
            FillByDateRangeToolStrip.PerformLayout();
            Panel1.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel10.PerformLayout();
            Panel9.ResumeLayout(false);
            Panel7.ResumeLayout(false);
            Panel7.PerformLayout();
            ((ISupportInitialize)CLTraItmRptDataGridView).EndInit();
            ((ISupportInitialize)CLTraItmRptBindingSource).EndInit();
            ((ISupportInitialize)ReportTittleDataGridView).EndInit();
            ((ISupportInitialize)CompanyTBLDataGridView).EndInit();
            Panel2.ResumeLayout(false);
            TableLayoutPanel1.ResumeLayout(false);
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            ((ISupportInitialize)TaxHeadTblBindingSource).EndInit();
            ((ISupportInitialize)ManufacturerTblBindingSource).EndInit();
            ((ISupportInitialize)CategoryHeadBindingSource).EndInit();
            ((ISupportInitialize)SectionsTBLBindingSource).EndInit();
            ((ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            ((ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            ((ISupportInitialize)UserAcc2BindingSource).EndInit();
            Panel11.ResumeLayout(false);
            ((ISupportInitialize)LedgerHeadTblBindingSource1).EndInit();
            Panel5.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            ((ISupportInitialize)logopnl).EndInit();
            Panel6.ResumeLayout(false);
            Panel12.ResumeLayout(false);
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            ContextMenuStrip1.ResumeLayout(false);
            FillByMVoucherNameDateRangeToolStrip.ResumeLayout(false);
            FillByMVoucherNameDateRangeToolStrip.PerformLayout();
            SummarizeMenu.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
