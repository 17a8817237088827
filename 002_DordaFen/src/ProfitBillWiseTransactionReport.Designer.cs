#pragma warning disable CS1591

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public partial class ProfitBillWiseTransactionReport : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(ProfitBillWiseTransactionReport));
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
            Microsoft.Reporting.WinForms.ReportDataSource reportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource reportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
            Microsoft.Reporting.WinForms.ReportDataSource reportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
            CompanyTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            ReportTittleBindingSource = new System.Windows.Forms.BindingSource(components);
            TransactionSingleTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            ConditionCmb = new System.Windows.Forms.ComboBox();
            Button10 = new System.Windows.Forms.Button();
            Button9 = new System.Windows.Forms.Button();
            DateTimePicker2 = new System.Windows.Forms.DateTimePicker();
            DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
            ComboBox4 = new System.Windows.Forms.ComboBox();
            BranchHeadTblBindingSource1 = new System.Windows.Forms.BindingSource(components);
            Button12 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            VoucherCmb = new System.Windows.Forms.ComboBox();
            VoucherSettingTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            ComboBox1 = new System.Windows.Forms.ComboBox();
            BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            VoucherSettingTBLTableAdapter = new DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            BranchHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            FillByDateRangeToolStrip = new System.Windows.Forms.ToolStrip();
            MDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByDateRangeToolStripButton = new System.Windows.Forms.ToolStripButton();
            pvrptgenat = new System.Windows.Forms.Label();
            pvdatebetween = new System.Windows.Forms.Label();
            pvtittle = new System.Windows.Forms.Label();
            pttempsettlink = new System.Windows.Forms.LinkLabel();
            pvtemplatepreviewbtn = new System.Windows.Forms.Button();
            Button53 = new System.Windows.Forms.Button();
            pvtemplatescmb = new System.Windows.Forms.ComboBox();
            Panel1 = new System.Windows.Forms.Panel();
            Panel10 = new System.Windows.Forms.Panel();
            Button5 = new System.Windows.Forms.Button();
            CloseBtn = new System.Windows.Forms.Button();
            Panel9 = new System.Windows.Forms.Panel();
            ToExcel = new System.Windows.Forms.Button();
            ColumnBtn = new System.Windows.Forms.Button();
            Button8 = new System.Windows.Forms.Button();
            PrintBtn = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Panel7 = new System.Windows.Forms.Panel();
            ColumnsBtn = new System.Windows.Forms.Button();
            CLTraSingleRptDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn53 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn54 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn55 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn56 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn57 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn59 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn60 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn61 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn62 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn63 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn64 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn65 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn66 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn67 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn68 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn69 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn70 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn71 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn72 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn75 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn76 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn77 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn78 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn79 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn80 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn87 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn88 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn89 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn90 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn91 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn92 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn93 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn94 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn95 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn96 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            iSProfitPer = new System.Windows.Forms.DataGridViewTextBoxColumn();
            iSFreeQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
            iSFreeAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            CLTraSingleRptBindingSource = new System.Windows.Forms.BindingSource(components);
            ViewTxt = new System.Windows.Forms.TextBox();
            reportgeneratedtime = new System.Windows.Forms.DateTimePicker();
            generatedatpicker = new System.Windows.Forms.DateTimePicker();
            ReportTittleDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            CompanyTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new System.Windows.Forms.DataGridViewImageColumn();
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
            ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            Panel2 = new System.Windows.Forms.Panel();
            TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            Panel4 = new System.Windows.Forms.Panel();
            allbranchcheck = new System.Windows.Forms.CheckBox();
            ContTitHead = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            MOPCmb = new System.Windows.Forms.ComboBox();
            StatusCmb = new System.Windows.Forms.ComboBox();
            UserCmb = new System.Windows.Forms.ComboBox();
            UserAcc2BindingSource = new System.Windows.Forms.BindingSource(components);
            EmployeeCmb = new System.Windows.Forms.ComboBox();
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            PartyCombo = new System.Windows.Forms.ComboBox();
            Panel11 = new System.Windows.Forms.Panel();
            EmployeeConsoleCmb = new System.Windows.Forms.ComboBox();
            LedgerHeadTblBindingSource1 = new System.Windows.Forms.BindingSource(components);
            Button15 = new System.Windows.Forms.Button();
            Button111 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            Button11 = new System.Windows.Forms.Button();
            Button13 = new System.Windows.Forms.Button();
            Button14 = new System.Windows.Forms.Button();
            PartyCmb = new System.Windows.Forms.ComboBox();
            StatusCombo = new System.Windows.Forms.ComboBox();
            ComboBox3 = new System.Windows.Forms.ComboBox();
            ComboBox5 = new System.Windows.Forms.ComboBox();
            Timer1 = new System.Windows.Forms.Timer(components);
            CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            ReportTittleTableAdapter = new DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            Panel5 = new System.Windows.Forms.Panel();
            Panel8 = new System.Windows.Forms.Panel();
            logopnl = new System.Windows.Forms.PictureBox();
            TransactionSingleTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn85 = new System.Windows.Forms.DataGridViewTextBoxColumn();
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
            MSNonTaxableValue = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn52 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn58 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn73 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn74 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn81 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn82 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn84 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn83 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSSgstTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSCgstTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSIgstTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSCessTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSPartyState = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSPartyStateCode = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSGSTTransactonType = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSGSTBusinessType = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSProfitPer = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSFreeQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSFreeAmt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ReportViewer1 = new Microsoft.Reporting.WinForms.ReportViewer();
            Panel6 = new System.Windows.Forms.Panel();
            Panel12 = new System.Windows.Forms.Panel();
            Label3 = new System.Windows.Forms.Label();
            ProfitLBL = new System.Windows.Forms.Label();
            Label10 = new System.Windows.Forms.Label();
            extraaccamt = new System.Windows.Forms.Label();
            Label23 = new System.Windows.Forms.Label();
            Label24 = new System.Windows.Forms.Label();
            Label25 = new System.Windows.Forms.Label();
            cashamt = new System.Windows.Forms.Label();
            creditamt = new System.Windows.Forms.Label();
            bankamt = new System.Windows.Forms.Label();
            Label12 = new System.Windows.Forms.Label();
            totalgst = new System.Windows.Forms.Label();
            Label14 = new System.Windows.Forms.Label();
            Label15 = new System.Windows.Forms.Label();
            Label16 = new System.Windows.Forms.Label();
            Label17 = new System.Windows.Forms.Label();
            cesstxt = new System.Windows.Forms.Label();
            sgst = new System.Windows.Forms.Label();
            igsttxt = new System.Windows.Forms.Label();
            cgst = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            netamt = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            taxtxt = new System.Windows.Forms.Label();
            Label9 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Label7 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            nontaxabletxt = new System.Windows.Forms.Label();
            grandtotaltxt = new System.Windows.Forms.Label();
            taxabletxt = new System.Windows.Forms.Label();
            discoundtxt = new System.Windows.Forms.Label();
            Panel3 = new System.Windows.Forms.Panel();
            Label1 = new System.Windows.Forms.Label();
            ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(components);
            ReDesignTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportNewTemplatesFromStoreToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ImportTemplatesFromFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            CopyTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            DeleteTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            RefreshTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            LedgerHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            UserAcc2TableAdapter = new DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter();
            ItemHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            TransactionSingleTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            FillByMSVoucherNameDateRangeToolStrip = new System.Windows.Forms.ToolStrip();
            MSVoucherNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MSVoucherNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MSDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MSDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MSDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MSDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByMSVoucherNameDateRangeToolStripButton = new System.Windows.Forms.ToolStripButton();
            Timer2 = new System.Windows.Forms.Timer(components);
            CLTraSingleRptTableAdapter = new DordaFenDBDataSetTableAdapters.CLTraSingleRptTableAdapter();
            ToolTip1 = new System.Windows.Forms.ToolTip(components);
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            FillByDateRangeToolStrip.SuspendLayout();
            Panel1.SuspendLayout();
            Panel10.SuspendLayout();
            Panel9.SuspendLayout();
            Panel7.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            Panel2.SuspendLayout();
            TableLayoutPanel1.SuspendLayout();
            Panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)UserAcc2BindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            Panel11.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource1).BeginInit();
            Panel5.SuspendLayout();
            Panel8.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)logopnl).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).BeginInit();
            Panel6.SuspendLayout();
            Panel12.SuspendLayout();
            Panel3.SuspendLayout();
            ContextMenuStrip1.SuspendLayout();
            FillByMSVoucherNameDateRangeToolStrip.SuspendLayout();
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
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // ReportTittleBindingSource
            // 
            ReportTittleBindingSource.DataMember = "ReportTittle";
            ReportTittleBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TransactionSingleTBLBindingSource
            // 
            TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            TransactionSingleTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ConditionCmb
            // 
            ConditionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ConditionCmb.FormattingEnabled = true;
            ConditionCmb.Items.AddRange(new object[] { "Default Report", "By Mode Of Payment", "By Party", "By Employee", "By User", "By Voucher Status", "Consolidated Filters" });
            ConditionCmb.Location = new System.Drawing.Point(100, 158);
            ConditionCmb.Name = "ConditionCmb";
            ConditionCmb.Size = new System.Drawing.Size(157, 21);
            ConditionCmb.TabIndex = 368;
            // 
            // Button10
            // 
            Button10.BackColor = System.Drawing.Color.FromArgb((int)(0), (int)(64), (int)(64));
            Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.Location = new System.Drawing.Point(9, 134);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(91, 20);
            Button10.TabIndex = 379;
            Button10.Text = "To Date";
            Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(9, 110);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(91, 20);
            Button9.TabIndex = 378;
            Button9.Text = "From Date";
            Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // DateTimePicker2
            // 
            DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker2.Location = new System.Drawing.Point(99, 134);
            DateTimePicker2.Name = "DateTimePicker2";
            DateTimePicker2.Size = new System.Drawing.Size(158, 20);
            DateTimePicker2.TabIndex = 377;
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker1.Location = new System.Drawing.Point(99, 110);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(158, 20);
            DateTimePicker1.TabIndex = 376;
            // 
            // ComboBox4
            // 
            ComboBox4.BackColor = System.Drawing.Color.White;
            ComboBox4.DataSource = BranchHeadTblBindingSource1;
            ComboBox4.DisplayMember = "BranchName";
            ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox4.FormattingEnabled = true;
            ComboBox4.Location = new System.Drawing.Point(100, 85);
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
            Button12.BackColor = System.Drawing.Color.Purple;
            Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button12.ForeColor = System.Drawing.Color.White;
            Button12.Location = new System.Drawing.Point(9, 85);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(91, 21);
            Button12.TabIndex = 223;
            Button12.Text = "Dest Branch";
            Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button12.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(9, 60);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(91, 21);
            Button2.TabIndex = 212;
            Button2.Text = "Branch";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(9, 35);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(91, 21);
            Button1.TabIndex = 211;
            Button1.Text = "Voucher";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // VoucherCmb
            // 
            VoucherCmb.DataSource = VoucherSettingTBLBindingSource;
            VoucherCmb.DisplayMember = "VoucherName";
            VoucherCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            VoucherCmb.FormattingEnabled = true;
            VoucherCmb.Location = new System.Drawing.Point(100, 35);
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
            ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Location = new System.Drawing.Point(100, 60);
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
            TableAdapterManager.VoucherSettingTBLTableAdapter = VoucherSettingTBLTableAdapter;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // FillByDateRangeToolStrip
            // 
            FillByDateRangeToolStrip.ImageScalingSize = new System.Drawing.Size(20, 20);
            FillByDateRangeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MDateToolStripLabel, MDateToolStripTextBox, MDate2ToolStripLabel, MDate2ToolStripTextBox, FillByDateRangeToolStripButton });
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
            MDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            MDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox";
            MDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByDateRangeToolStripButton
            // 
            FillByDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton";
            FillByDateRangeToolStripButton.Size = new System.Drawing.Size(96, 22);
            FillByDateRangeToolStripButton.Text = "FillByDateRange";
            // 
            // pvrptgenat
            // 
            pvrptgenat.AutoSize = true;
            pvrptgenat.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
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
            pvdatebetween.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            pvdatebetween.Location = new System.Drawing.Point(6, 4);
            pvdatebetween.Name = "pvdatebetween";
            pvdatebetween.Size = new System.Drawing.Size(75, 13);
            pvdatebetween.TabIndex = 389;
            pvdatebetween.Text = "Date Between";
            pvdatebetween.Visible = false;
            // 
            // pvtittle
            // 
            pvtittle.Dock = System.Windows.Forms.DockStyle.Top;
            pvtittle.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            pvtittle.Location = new System.Drawing.Point(0, 0);
            pvtittle.Name = "pvtittle";
            pvtittle.Size = new System.Drawing.Size(267, 30);
            pvtittle.TabIndex = 388;
            pvtittle.Text = "Tittle";
            pvtittle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            pvtittle.Visible = false;
            // 
            // pttempsettlink
            // 
            pttempsettlink.AutoSize = true;
            pttempsettlink.BackColor = System.Drawing.SystemColors.ControlLight;
            pttempsettlink.Location = new System.Drawing.Point(361, 86);
            pttempsettlink.Name = "pttempsettlink";
            pttempsettlink.Size = new System.Drawing.Size(34, 13);
            pttempsettlink.TabIndex = 387;
            pttempsettlink.TabStop = true;
            pttempsettlink.Text = "Menu";
            // 
            // pvtemplatepreviewbtn
            // 
            pvtemplatepreviewbtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            pvtemplatepreviewbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            pvtemplatepreviewbtn.FlatAppearance.BorderSize = 0;
            pvtemplatepreviewbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            pvtemplatepreviewbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            pvtemplatepreviewbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            pvtemplatepreviewbtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            pvtemplatepreviewbtn.ForeColor = System.Drawing.Color.White;
            pvtemplatepreviewbtn.Location = new System.Drawing.Point(414, 82);
            pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn";
            pvtemplatepreviewbtn.Size = new System.Drawing.Size(69, 21);
            pvtemplatepreviewbtn.TabIndex = 386;
            pvtemplatepreviewbtn.Text = "Preview";
            pvtemplatepreviewbtn.UseVisualStyleBackColor = false;
            // 
            // Button53
            // 
            Button53.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button53.FlatAppearance.BorderSize = 0;
            Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button53.ForeColor = System.Drawing.Color.White;
            Button53.Location = new System.Drawing.Point(103, 82);
            Button53.Name = "Button53";
            Button53.Size = new System.Drawing.Size(67, 21);
            Button53.TabIndex = 384;
            Button53.Text = "Template";
            Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button53.UseVisualStyleBackColor = false;
            // 
            // pvtemplatescmb
            // 
            pvtemplatescmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            pvtemplatescmb.FormattingEnabled = true;
            pvtemplatescmb.Location = new System.Drawing.Point(170, 82);
            pvtemplatescmb.Name = "pvtemplatescmb";
            pvtemplatescmb.Size = new System.Drawing.Size(245, 21);
            pvtemplatescmb.TabIndex = 383;
            // 
            // Panel1
            // 
            Panel1.BackColor = System.Drawing.Color.White;
            Panel1.Controls.Add(Panel10);
            Panel1.Controls.Add(Panel9);
            Panel1.Dock = System.Windows.Forms.DockStyle.Top;
            Panel1.Location = new System.Drawing.Point(0, 0);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(1257, 59);
            Panel1.TabIndex = 392;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(Button5);
            Panel10.Controls.Add(pvrptgenat);
            Panel10.Controls.Add(CloseBtn);
            Panel10.Controls.Add(pvdatebetween);
            Panel10.Dock = System.Windows.Forms.DockStyle.Right;
            Panel10.Location = new System.Drawing.Point(834, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(423, 59);
            Panel10.TabIndex = 393;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.White;
            Button5.Dock = System.Windows.Forms.DockStyle.Right;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Impact", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Button5.ForeColor = System.Drawing.Color.Black;
            Button5.Location = new System.Drawing.Point(297, 0);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(42, 59);
            Button5.TabIndex = 393;
            Button5.Text = "_";
            Button5.UseVisualStyleBackColor = false;
            // 
            // CloseBtn
            // 
            CloseBtn.BackColor = System.Drawing.Color.White;
            CloseBtn.Dock = System.Windows.Forms.DockStyle.Right;
            CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            CloseBtn.FlatAppearance.BorderSize = 0;
            CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CloseBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            CloseBtn.ForeColor = System.Drawing.Color.Black;
            CloseBtn.Location = new System.Drawing.Point(339, 0);
            CloseBtn.Name = "CloseBtn";
            CloseBtn.Size = new System.Drawing.Size(84, 59);
            CloseBtn.TabIndex = 392;
            CloseBtn.Text = "X";
            CloseBtn.UseVisualStyleBackColor = false;
            // 
            // Panel9
            // 
            Panel9.Controls.Add(ToExcel);
            Panel9.Controls.Add(ColumnBtn);
            Panel9.Controls.Add(Button8);
            Panel9.Controls.Add(PrintBtn);
            Panel9.Dock = System.Windows.Forms.DockStyle.Left;
            Panel9.Location = new System.Drawing.Point(0, 0);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(370, 59);
            Panel9.TabIndex = 391;
            Panel9.Visible = false;
            // 
            // ToExcel
            // 
            ToExcel.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ToExcel.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            ToExcel.FlatAppearance.BorderSize = 0;
            ToExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ToExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ToExcel.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ToExcel.ForeColor = System.Drawing.Color.White;
            ToExcel.Image = (System.Drawing.Image)resources.GetObject("ToExcel.Image");
            ToExcel.Location = new System.Drawing.Point(53, 7);
            ToExcel.Name = "ToExcel";
            ToExcel.Size = new System.Drawing.Size(45, 45);
            ToExcel.TabIndex = 22264;
            ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ToExcel, "Excel - Export");
            ToExcel.UseVisualStyleBackColor = false;
            // 
            // ColumnBtn
            // 
            ColumnBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ColumnBtn.BackgroundImage = (System.Drawing.Image)resources.GetObject("ColumnBtn.BackgroundImage");
            ColumnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            ColumnBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive;
            ColumnBtn.FlatAppearance.BorderSize = 0;
            ColumnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ColumnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ColumnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ColumnBtn.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ColumnBtn.ForeColor = System.Drawing.Color.White;
            ColumnBtn.Location = new System.Drawing.Point(147, 7);
            ColumnBtn.Name = "ColumnBtn";
            ColumnBtn.Size = new System.Drawing.Size(45, 45);
            ColumnBtn.TabIndex = 22261;
            ColumnBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            ToolTip1.SetToolTip(ColumnBtn, "Enable / Disable Columns");
            ColumnBtn.UseVisualStyleBackColor = false;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Image = (System.Drawing.Image)resources.GetObject("Button8.Image");
            Button8.Location = new System.Drawing.Point(100, 7);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(45, 45);
            Button8.TabIndex = 22260;
            Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(Button8, "Open Voucher");
            Button8.UseVisualStyleBackColor = false;
            // 
            // PrintBtn
            // 
            PrintBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            PrintBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            PrintBtn.FlatAppearance.BorderSize = 0;
            PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            PrintBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            PrintBtn.ForeColor = System.Drawing.Color.White;
            PrintBtn.Image = (System.Drawing.Image)resources.GetObject("PrintBtn.Image");
            PrintBtn.Location = new System.Drawing.Point(6, 7);
            PrintBtn.Name = "PrintBtn";
            PrintBtn.Size = new System.Drawing.Size(45, 45);
            PrintBtn.TabIndex = 22259;
            PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            ToolTip1.SetToolTip(PrintBtn, "Print");
            PrintBtn.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(9, 158);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(91, 21);
            Button4.TabIndex = 392;
            Button4.Text = "Condition";
            Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button4.UseVisualStyleBackColor = false;
            // 
            // Panel7
            // 
            Panel7.Controls.Add(ColumnsBtn);
            Panel7.Controls.Add(CLTraSingleRptDataGridView);
            Panel7.Controls.Add(ViewTxt);
            Panel7.Controls.Add(reportgeneratedtime);
            Panel7.Controls.Add(generatedatpicker);
            Panel7.Controls.Add(ReportTittleDataGridView);
            Panel7.Controls.Add(CompanyTBLDataGridView);
            Panel7.Location = new System.Drawing.Point(3, 3);
            Panel7.Name = "Panel7";
            Panel7.Size = new System.Drawing.Size(10, 30);
            Panel7.TabIndex = 1;
            // 
            // ColumnsBtn
            // 
            ColumnsBtn.Location = new System.Drawing.Point(167, 168);
            ColumnsBtn.Name = "ColumnsBtn";
            ColumnsBtn.Size = new System.Drawing.Size(55, 28);
            ColumnsBtn.TabIndex = 399;
            ColumnsBtn.Text = "Columns";
            ColumnsBtn.UseVisualStyleBackColor = true;
            // 
            // CLTraSingleRptDataGridView
            // 
            CLTraSingleRptDataGridView.AllowUserToAddRows = false;
            CLTraSingleRptDataGridView.AllowUserToDeleteRows = false;
            CLTraSingleRptDataGridView.AutoGenerateColumns = false;
            CLTraSingleRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CLTraSingleRptDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn51, DataGridViewTextBoxColumn53, DataGridViewTextBoxColumn54, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn56, DataGridViewTextBoxColumn57, DataGridViewTextBoxColumn59, DataGridViewTextBoxColumn60, DataGridViewTextBoxColumn61, DataGridViewTextBoxColumn62, DataGridViewTextBoxColumn63, DataGridViewTextBoxColumn64, DataGridViewTextBoxColumn65, DataGridViewTextBoxColumn66, DataGridViewTextBoxColumn67, DataGridViewTextBoxColumn68, DataGridViewTextBoxColumn69, DataGridViewTextBoxColumn70, DataGridViewTextBoxColumn71, DataGridViewTextBoxColumn72, DataGridViewTextBoxColumn75, DataGridViewTextBoxColumn76, DataGridViewTextBoxColumn77, DataGridViewTextBoxColumn78, DataGridViewTextBoxColumn79, DataGridViewTextBoxColumn80, DataGridViewTextBoxColumn87, DataGridViewTextBoxColumn88, DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn90, DataGridViewTextBoxColumn91, DataGridViewTextBoxColumn92, DataGridViewTextBoxColumn93, DataGridViewTextBoxColumn94, DataGridViewTextBoxColumn95, DataGridViewTextBoxColumn96, iSProfitPer, iSFreeQty, iSFreeAmt });
            CLTraSingleRptDataGridView.DataSource = CLTraSingleRptBindingSource;
            CLTraSingleRptDataGridView.Location = new System.Drawing.Point(207, 75);
            CLTraSingleRptDataGridView.Name = "CLTraSingleRptDataGridView";
            CLTraSingleRptDataGridView.ReadOnly = true;
            CLTraSingleRptDataGridView.Size = new System.Drawing.Size(216, 62);
            CLTraSingleRptDataGridView.TabIndex = 398;
            // 
            // DataGridViewTextBoxColumn46
            // 
            DataGridViewTextBoxColumn46.DataPropertyName = "SDate";
            DataGridViewTextBoxColumn46.HeaderText = "SDate";
            DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            DataGridViewTextBoxColumn47.DataPropertyName = "SVoucher";
            DataGridViewTextBoxColumn47.HeaderText = "SVoucher";
            DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            DataGridViewTextBoxColumn48.DataPropertyName = "SVoucherType";
            DataGridViewTextBoxColumn48.HeaderText = "SVoucherType";
            DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            DataGridViewTextBoxColumn49.DataPropertyName = "SBranch";
            DataGridViewTextBoxColumn49.HeaderText = "SBranch";
            DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            DataGridViewTextBoxColumn50.DataPropertyName = "SDestBranch";
            DataGridViewTextBoxColumn50.HeaderText = "SDestBranch";
            DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            DataGridViewTextBoxColumn51.DataPropertyName = "SInvNo";
            DataGridViewTextBoxColumn51.HeaderText = "SInvNo";
            DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            DataGridViewTextBoxColumn53.DataPropertyName = "SParty";
            DataGridViewTextBoxColumn53.HeaderText = "SParty";
            DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            DataGridViewTextBoxColumn54.DataPropertyName = "STaxNo";
            DataGridViewTextBoxColumn54.HeaderText = "STaxNo";
            DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn55
            // 
            DataGridViewTextBoxColumn55.DataPropertyName = "SReference";
            DataGridViewTextBoxColumn55.HeaderText = "SReference";
            DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            DataGridViewTextBoxColumn55.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn56
            // 
            DataGridViewTextBoxColumn56.DataPropertyName = "SPriceList";
            DataGridViewTextBoxColumn56.HeaderText = "SPriceList";
            DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            DataGridViewTextBoxColumn56.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn57
            // 
            DataGridViewTextBoxColumn57.DataPropertyName = "SEmployee";
            DataGridViewTextBoxColumn57.HeaderText = "SEmployee";
            DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            DataGridViewTextBoxColumn57.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn59
            // 
            DataGridViewTextBoxColumn59.DataPropertyName = "SUser";
            DataGridViewTextBoxColumn59.HeaderText = "SUser";
            DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            DataGridViewTextBoxColumn59.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn60
            // 
            DataGridViewTextBoxColumn60.DataPropertyName = "STotalQty";
            DataGridViewTextBoxColumn60.HeaderText = "STotalQty";
            DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            DataGridViewTextBoxColumn60.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn61
            // 
            DataGridViewTextBoxColumn61.DataPropertyName = "SGrandTotal";
            DataGridViewTextBoxColumn61.HeaderText = "SGrandTotal";
            DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            DataGridViewTextBoxColumn61.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn62
            // 
            DataGridViewTextBoxColumn62.DataPropertyName = "SDiscount";
            DataGridViewTextBoxColumn62.HeaderText = "SDiscount";
            DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            DataGridViewTextBoxColumn62.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn63
            // 
            DataGridViewTextBoxColumn63.DataPropertyName = "STaxableAmt";
            DataGridViewTextBoxColumn63.HeaderText = "STaxableAmt";
            DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            DataGridViewTextBoxColumn63.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn64
            // 
            DataGridViewTextBoxColumn64.DataPropertyName = "SNonTaxableAmt";
            DataGridViewTextBoxColumn64.HeaderText = "SNonTaxableAmt";
            DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            DataGridViewTextBoxColumn64.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn65
            // 
            DataGridViewTextBoxColumn65.DataPropertyName = "STax";
            DataGridViewTextBoxColumn65.HeaderText = "STax";
            DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            DataGridViewTextBoxColumn65.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            DataGridViewTextBoxColumn66.DataPropertyName = "SNetAmount";
            DataGridViewTextBoxColumn66.HeaderText = "SNetAmount";
            DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn67
            // 
            DataGridViewTextBoxColumn67.DataPropertyName = "SMOP";
            DataGridViewTextBoxColumn67.HeaderText = "SMOP";
            DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            DataGridViewTextBoxColumn67.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn68
            // 
            DataGridViewTextBoxColumn68.DataPropertyName = "SMOPCashAC";
            DataGridViewTextBoxColumn68.HeaderText = "SMOPCashAC";
            DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            DataGridViewTextBoxColumn68.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn69
            // 
            DataGridViewTextBoxColumn69.DataPropertyName = "SMOPCashAmt";
            DataGridViewTextBoxColumn69.HeaderText = "SMOPCashAmt";
            DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            DataGridViewTextBoxColumn69.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn70
            // 
            DataGridViewTextBoxColumn70.DataPropertyName = "SMOPBankAC";
            DataGridViewTextBoxColumn70.HeaderText = "SMOPBankAC";
            DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            DataGridViewTextBoxColumn70.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn71
            // 
            DataGridViewTextBoxColumn71.DataPropertyName = "SMOPBankAmt";
            DataGridViewTextBoxColumn71.HeaderText = "SMOPBankAmt";
            DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            DataGridViewTextBoxColumn71.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn72
            // 
            DataGridViewTextBoxColumn72.DataPropertyName = "SMOPCreditAC";
            DataGridViewTextBoxColumn72.HeaderText = "SMOPCreditAC";
            DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            DataGridViewTextBoxColumn72.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn75
            // 
            DataGridViewTextBoxColumn75.DataPropertyName = "SMOPCreditAmt";
            DataGridViewTextBoxColumn75.HeaderText = "SMOPCreditAmt";
            DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            DataGridViewTextBoxColumn75.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn76
            // 
            DataGridViewTextBoxColumn76.DataPropertyName = "SExtraAccount";
            DataGridViewTextBoxColumn76.HeaderText = "SExtraAccount";
            DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            DataGridViewTextBoxColumn76.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn77
            // 
            DataGridViewTextBoxColumn77.DataPropertyName = "SExtraACDetails";
            DataGridViewTextBoxColumn77.HeaderText = "SExtraACDetails";
            DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            DataGridViewTextBoxColumn77.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn78
            // 
            DataGridViewTextBoxColumn78.DataPropertyName = "SExtraAccAmt";
            DataGridViewTextBoxColumn78.HeaderText = "SExtraAccAmt";
            DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            DataGridViewTextBoxColumn78.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn79
            // 
            DataGridViewTextBoxColumn79.DataPropertyName = "SNetMinExtraAcc";
            DataGridViewTextBoxColumn79.HeaderText = "SNetMinExtraAcc";
            DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            DataGridViewTextBoxColumn79.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn80
            // 
            DataGridViewTextBoxColumn80.DataPropertyName = "SNarration";
            DataGridViewTextBoxColumn80.HeaderText = "SNarration";
            DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            DataGridViewTextBoxColumn80.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn87
            // 
            DataGridViewTextBoxColumn87.DataPropertyName = "SImportingStatus";
            DataGridViewTextBoxColumn87.HeaderText = "SImportingStatus";
            DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
            DataGridViewTextBoxColumn87.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn88
            // 
            DataGridViewTextBoxColumn88.DataPropertyName = "SSGST";
            DataGridViewTextBoxColumn88.HeaderText = "SSGST";
            DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
            DataGridViewTextBoxColumn88.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn89
            // 
            DataGridViewTextBoxColumn89.DataPropertyName = "SCGST";
            DataGridViewTextBoxColumn89.HeaderText = "SCGST";
            DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            DataGridViewTextBoxColumn89.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn90
            // 
            DataGridViewTextBoxColumn90.DataPropertyName = "SIGST";
            DataGridViewTextBoxColumn90.HeaderText = "SIGST";
            DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            DataGridViewTextBoxColumn90.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn91
            // 
            DataGridViewTextBoxColumn91.DataPropertyName = "SCess";
            DataGridViewTextBoxColumn91.HeaderText = "SCess";
            DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            DataGridViewTextBoxColumn91.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn92
            // 
            DataGridViewTextBoxColumn92.DataPropertyName = "SPartyState";
            DataGridViewTextBoxColumn92.HeaderText = "SPartyState";
            DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            DataGridViewTextBoxColumn92.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn93
            // 
            DataGridViewTextBoxColumn93.DataPropertyName = "SStateCode";
            DataGridViewTextBoxColumn93.HeaderText = "SStateCode";
            DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            DataGridViewTextBoxColumn93.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn94
            // 
            DataGridViewTextBoxColumn94.DataPropertyName = "STransactionType";
            DataGridViewTextBoxColumn94.HeaderText = "STransactionType";
            DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
            DataGridViewTextBoxColumn94.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn95
            // 
            DataGridViewTextBoxColumn95.DataPropertyName = "SBusinessType";
            DataGridViewTextBoxColumn95.HeaderText = "SBusinessType";
            DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            DataGridViewTextBoxColumn95.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn96
            // 
            DataGridViewTextBoxColumn96.DataPropertyName = "SPrifit";
            DataGridViewTextBoxColumn96.HeaderText = "SPrifit";
            DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
            DataGridViewTextBoxColumn96.ReadOnly = true;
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
            // CLTraSingleRptBindingSource
            // 
            CLTraSingleRptBindingSource.DataMember = "CLTraSingleRpt";
            CLTraSingleRptBindingSource.DataSource = DordaFenDBDataSet;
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
            reportgeneratedtime.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            reportgeneratedtime.Location = new System.Drawing.Point(19, 152);
            reportgeneratedtime.Name = "reportgeneratedtime";
            reportgeneratedtime.Size = new System.Drawing.Size(112, 20);
            reportgeneratedtime.TabIndex = 378;
            // 
            // generatedatpicker
            // 
            generatedatpicker.Format = System.Windows.Forms.DateTimePickerFormat.Short;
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
            ReportTittleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ReportTittleDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22 });
            ReportTittleDataGridView.DataSource = ReportTittleBindingSource;
            ReportTittleDataGridView.Location = new System.Drawing.Point(35, 14);
            ReportTittleDataGridView.Name = "ReportTittleDataGridView";
            ReportTittleDataGridView.ReadOnly = true;
            ReportTittleDataGridView.Size = new System.Drawing.Size(558, 55);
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
            CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            CompanyTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewImageColumn1, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16 });
            CompanyTBLDataGridView.DataSource = CompanyTBLBindingSource;
            CompanyTBLDataGridView.Location = new System.Drawing.Point(52, 233);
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
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Panel2
            // 
            Panel2.BackColor = System.Drawing.SystemColors.ControlLight;
            Panel2.Controls.Add(TableLayoutPanel1);
            Panel2.Dock = System.Windows.Forms.DockStyle.Left;
            Panel2.Location = new System.Drawing.Point(0, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(273, 690);
            Panel2.TabIndex = 389;
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder;
            TableLayoutPanel1.ColumnCount = 1;
            TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100F));
            TableLayoutPanel1.Controls.Add(Panel7, 0, 0);
            TableLayoutPanel1.Controls.Add(Panel4, 0, 1);
            TableLayoutPanel1.Controls.Add(Panel11, 0, 2);
            TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill;
            TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 3;
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 36.66667F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 38.26087F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25F));
            TableLayoutPanel1.Size = new System.Drawing.Size(273, 690);
            TableLayoutPanel1.TabIndex = 393;
            // 
            // Panel4
            // 
            Panel4.Controls.Add(pvtittle);
            Panel4.Controls.Add(allbranchcheck);
            Panel4.Controls.Add(ContTitHead);
            Panel4.Controls.Add(Button1);
            Panel4.Controls.Add(Button4);
            Panel4.Controls.Add(Button2);
            Panel4.Controls.Add(Button9);
            Panel4.Controls.Add(Button10);
            Panel4.Controls.Add(Button3);
            Panel4.Controls.Add(Button12);
            Panel4.Controls.Add(DateTimePicker1);
            Panel4.Controls.Add(VoucherCmb);
            Panel4.Controls.Add(ComboBox4);
            Panel4.Controls.Add(DateTimePicker2);
            Panel4.Controls.Add(ComboBox1);
            Panel4.Controls.Add(ConditionCmb);
            Panel4.Controls.Add(MOPCmb);
            Panel4.Controls.Add(StatusCmb);
            Panel4.Controls.Add(UserCmb);
            Panel4.Controls.Add(EmployeeCmb);
            Panel4.Controls.Add(PartyCombo);
            Panel4.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel4.Location = new System.Drawing.Point(3, 256);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(267, 258);
            Panel4.TabIndex = 0;
            // 
            // allbranchcheck
            // 
            allbranchcheck.AutoSize = true;
            allbranchcheck.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            allbranchcheck.FlatAppearance.BorderSize = 0;
            allbranchcheck.ForeColor = System.Drawing.Color.White;
            allbranchcheck.Location = new System.Drawing.Point(62, 63);
            allbranchcheck.Name = "allbranchcheck";
            allbranchcheck.Size = new System.Drawing.Size(37, 17);
            allbranchcheck.TabIndex = 402;
            allbranchcheck.Text = "All";
            allbranchcheck.UseVisualStyleBackColor = false;
            // 
            // ContTitHead
            // 
            ContTitHead.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ContTitHead.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            ContTitHead.FlatAppearance.BorderSize = 0;
            ContTitHead.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ContTitHead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ContTitHead.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ContTitHead.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ContTitHead.ForeColor = System.Drawing.Color.White;
            ContTitHead.Location = new System.Drawing.Point(9, 183);
            ContTitHead.Name = "ContTitHead";
            ContTitHead.Size = new System.Drawing.Size(91, 21);
            ContTitHead.TabIndex = 394;
            ContTitHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            ContTitHead.UseVisualStyleBackColor = false;
            ContTitHead.Visible = false;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(9, 211);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(248, 30);
            Button3.TabIndex = 383;
            Button3.Text = "Show Report";
            Button3.UseVisualStyleBackColor = false;
            // 
            // MOPCmb
            // 
            MOPCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            MOPCmb.FormattingEnabled = true;
            MOPCmb.Items.AddRange(new object[] { "Cash", "Credit", "Bank", "Mixed" });
            MOPCmb.Location = new System.Drawing.Point(100, 183);
            MOPCmb.Name = "MOPCmb";
            MOPCmb.Size = new System.Drawing.Size(158, 21);
            MOPCmb.TabIndex = 393;
            MOPCmb.Visible = false;
            // 
            // StatusCmb
            // 
            StatusCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            StatusCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            StatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            StatusCmb.FormattingEnabled = true;
            StatusCmb.Items.AddRange(new object[] { "Imported", "Non Imported", "Partially Imported" });
            StatusCmb.Location = new System.Drawing.Point(100, 183);
            StatusCmb.Name = "StatusCmb";
            StatusCmb.Size = new System.Drawing.Size(157, 21);
            StatusCmb.TabIndex = 397;
            // 
            // UserCmb
            // 
            UserCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            UserCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            UserCmb.DataSource = UserAcc2BindingSource;
            UserCmb.DisplayMember = "UserName";
            UserCmb.FormattingEnabled = true;
            UserCmb.Location = new System.Drawing.Point(100, 183);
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
            EmployeeCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            EmployeeCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            EmployeeCmb.DataSource = LedgerHeadTblBindingSource;
            EmployeeCmb.DisplayMember = "LedName";
            EmployeeCmb.FormattingEnabled = true;
            EmployeeCmb.Location = new System.Drawing.Point(99, 183);
            EmployeeCmb.Name = "EmployeeCmb";
            EmployeeCmb.Size = new System.Drawing.Size(158, 21);
            EmployeeCmb.TabIndex = 395;
            EmployeeCmb.Visible = false;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // PartyCombo
            // 
            PartyCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            PartyCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            PartyCombo.DataSource = LedgerHeadTblBindingSource;
            PartyCombo.DisplayMember = "LedName";
            PartyCombo.FormattingEnabled = true;
            PartyCombo.Location = new System.Drawing.Point(99, 183);
            PartyCombo.Name = "PartyCombo";
            PartyCombo.Size = new System.Drawing.Size(158, 21);
            PartyCombo.TabIndex = 394;
            PartyCombo.Visible = false;
            // 
            // Panel11
            // 
            Panel11.Controls.Add(EmployeeConsoleCmb);
            Panel11.Controls.Add(Button15);
            Panel11.Controls.Add(Button111);
            Panel11.Controls.Add(Button6);
            Panel11.Controls.Add(Button11);
            Panel11.Controls.Add(Button13);
            Panel11.Controls.Add(Button14);
            Panel11.Controls.Add(PartyCmb);
            Panel11.Controls.Add(StatusCombo);
            Panel11.Controls.Add(ComboBox3);
            Panel11.Controls.Add(ComboBox5);
            Panel11.Dock = System.Windows.Forms.DockStyle.Top;
            Panel11.Location = new System.Drawing.Point(3, 520);
            Panel11.Name = "Panel11";
            Panel11.Size = new System.Drawing.Size(267, 167);
            Panel11.TabIndex = 2;
            Panel11.Visible = false;
            // 
            // EmployeeConsoleCmb
            // 
            EmployeeConsoleCmb.DataSource = LedgerHeadTblBindingSource1;
            EmployeeConsoleCmb.DisplayMember = "LedName";
            EmployeeConsoleCmb.FormattingEnabled = true;
            EmployeeConsoleCmb.Location = new System.Drawing.Point(84, 34);
            EmployeeConsoleCmb.Name = "EmployeeConsoleCmb";
            EmployeeConsoleCmb.Size = new System.Drawing.Size(172, 21);
            EmployeeConsoleCmb.TabIndex = 393;
            // 
            // LedgerHeadTblBindingSource1
            // 
            LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource1.DataSource = DordaFenDBDataSet;
            // 
            // Button15
            // 
            Button15.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button15.FlatAppearance.BorderSize = 0;
            Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button15.ForeColor = System.Drawing.Color.White;
            Button15.Location = new System.Drawing.Point(9, 34);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(75, 21);
            Button15.TabIndex = 392;
            Button15.Text = "Employee";
            Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button15.UseVisualStyleBackColor = false;
            // 
            // Button111
            // 
            Button111.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button111.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button111.FlatAppearance.BorderSize = 0;
            Button111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button111.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button111.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            Button111.ForeColor = System.Drawing.Color.White;
            Button111.Location = new System.Drawing.Point(9, 141);
            Button111.Name = "Button111";
            Button111.Size = new System.Drawing.Size(247, 32);
            Button111.TabIndex = 387;
            Button111.Text = "Show Report";
            Button111.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Location = new System.Drawing.Point(9, 87);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(75, 21);
            Button6.TabIndex = 380;
            Button6.Text = "User";
            Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button11.ForeColor = System.Drawing.Color.White;
            Button11.Location = new System.Drawing.Point(9, 114);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(75, 21);
            Button11.TabIndex = 379;
            Button11.Text = "Status";
            Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            Button13.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button13.FlatAppearance.BorderSize = 0;
            Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button13.ForeColor = System.Drawing.Color.White;
            Button13.Location = new System.Drawing.Point(9, 61);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(75, 21);
            Button13.TabIndex = 378;
            Button13.Text = "MOP";
            Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button13.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            Button14.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button14.FlatAppearance.BorderSize = 0;
            Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button14.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button14.ForeColor = System.Drawing.Color.White;
            Button14.Location = new System.Drawing.Point(9, 7);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(75, 21);
            Button14.TabIndex = 377;
            Button14.Text = "Party";
            Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button14.UseVisualStyleBackColor = false;
            // 
            // PartyCmb
            // 
            PartyCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            PartyCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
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
            StatusCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            StatusCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            StatusCombo.FormattingEnabled = true;
            StatusCombo.Items.AddRange(new object[] { "Imported", "Non Imported", "Partially Imported" });
            StatusCombo.Location = new System.Drawing.Point(84, 114);
            StatusCombo.Name = "StatusCombo";
            StatusCombo.Size = new System.Drawing.Size(172, 21);
            StatusCombo.TabIndex = 375;
            // 
            // ComboBox3
            // 
            ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ComboBox3.DataSource = UserAcc2BindingSource;
            ComboBox3.DisplayMember = "UserName";
            ComboBox3.FormattingEnabled = true;
            ComboBox3.Location = new System.Drawing.Point(84, 87);
            ComboBox3.Name = "ComboBox3";
            ComboBox3.Size = new System.Drawing.Size(172, 21);
            ComboBox3.TabIndex = 373;
            // 
            // ComboBox5
            // 
            ComboBox5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            ComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ComboBox5.FormattingEnabled = true;
            ComboBox5.Items.AddRange(new object[] { "Cash", "Credit", "Bank", "Mixed" });
            ComboBox5.Location = new System.Drawing.Point(84, 61);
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
            Panel5.BackColor = System.Drawing.Color.White;
            Panel5.Controls.Add(Panel8);
            Panel5.Controls.Add(Panel6);
            Panel5.Controls.Add(Panel1);
            Panel5.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel5.Location = new System.Drawing.Point(273, 0);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(1257, 690);
            Panel5.TabIndex = 394;
            // 
            // Panel8
            // 
            Panel8.AutoScroll = true;
            Panel8.Controls.Add(logopnl);
            Panel8.Controls.Add(TransactionSingleTBLDataGridView);
            Panel8.Controls.Add(ReportViewer1);
            Panel8.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel8.Location = new System.Drawing.Point(0, 59);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(1257, 516);
            Panel8.TabIndex = 394;
            // 
            // logopnl
            // 
            logopnl.Dock = System.Windows.Forms.DockStyle.Fill;
            logopnl.Image = (System.Drawing.Image)resources.GetObject("logopnl.Image");
            logopnl.Location = new System.Drawing.Point(0, 0);
            logopnl.Name = "logopnl";
            logopnl.Size = new System.Drawing.Size(1257, 516);
            logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            logopnl.TabIndex = 396;
            logopnl.TabStop = false;
            logopnl.WaitOnLoad = true;
            // 
            // TransactionSingleTBLDataGridView
            // 
            TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
            TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
            TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.Color.White;
            TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionSingleTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn85, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37, MSNonTaxableValue, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn52, DataGridViewTextBoxColumn58, DataGridViewTextBoxColumn73, DataGridViewTextBoxColumn74, DataGridViewTextBoxColumn81, DataGridViewTextBoxColumn82, DataGridViewTextBoxColumn84, DataGridViewTextBoxColumn83, DataGridViewTextBoxColumn86, MSSgstTotal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSPartyState, MSPartyStateCode, MSGSTTransactonType, MSGSTBusinessType, DataGridViewTextBoxColumn40, MSProfitPer, MSFreeQty, MSFreeAmt });
            TransactionSingleTBLDataGridView.DataSource = TransactionSingleTBLBindingSource;
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.White;
            dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            TransactionSingleTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
            TransactionSingleTBLDataGridView.Location = new System.Drawing.Point(25, 30);
            TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
            TransactionSingleTBLDataGridView.ReadOnly = true;
            TransactionSingleTBLDataGridView.RowHeadersVisible = false;
            TransactionSingleTBLDataGridView.RowTemplate.Height = 26;
            TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            TransactionSingleTBLDataGridView.Size = new System.Drawing.Size(519, 176);
            TransactionSingleTBLDataGridView.TabIndex = 398;
            TransactionSingleTBLDataGridView.Visible = false;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "MSDate";
            DataGridViewTextBoxColumn23.HeaderText = "Date";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "MSVoucherName";
            DataGridViewTextBoxColumn24.HeaderText = "Voucher";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "MSVoucherType";
            DataGridViewTextBoxColumn25.HeaderText = "Voucher Type";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "MSBranch";
            DataGridViewTextBoxColumn26.HeaderText = "Branch";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn85
            // 
            DataGridViewTextBoxColumn85.DataPropertyName = "MSDestinationBranch";
            DataGridViewTextBoxColumn85.HeaderText = "Dest Branch";
            DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            DataGridViewTextBoxColumn85.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "MSInvNo";
            DataGridViewTextBoxColumn27.HeaderText = "Inv No.";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "MSParyt";
            DataGridViewTextBoxColumn28.HeaderText = "Party";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "MSTaxNo";
            DataGridViewTextBoxColumn29.HeaderText = "Tax No";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "MSReference";
            DataGridViewTextBoxColumn30.HeaderText = "Reference";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "MSPriceList";
            DataGridViewTextBoxColumn31.HeaderText = "PriceList";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            DataGridViewTextBoxColumn32.DataPropertyName = "MSEmployee";
            DataGridViewTextBoxColumn32.HeaderText = "Employee";
            DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            DataGridViewTextBoxColumn33.DataPropertyName = "MSUser";
            DataGridViewTextBoxColumn33.HeaderText = "User";
            DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            DataGridViewTextBoxColumn34.DataPropertyName = "MSTotalQty";
            DataGridViewTextBoxColumn34.HeaderText = "Total Qty";
            DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            DataGridViewTextBoxColumn35.DataPropertyName = "MSGrandTotal";
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle2.Format = "N2";
            DataGridViewTextBoxColumn35.DefaultCellStyle = dataGridViewCellStyle2;
            DataGridViewTextBoxColumn35.HeaderText = "Grand Total";
            DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            DataGridViewTextBoxColumn36.DataPropertyName = "MSDiscountTotal";
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle3.Format = "N2";
            DataGridViewTextBoxColumn36.DefaultCellStyle = dataGridViewCellStyle3;
            DataGridViewTextBoxColumn36.HeaderText = "Discount";
            DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            DataGridViewTextBoxColumn37.DataPropertyName = "MSTaxableAmtTotal";
            dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle4.Format = "N2";
            DataGridViewTextBoxColumn37.DefaultCellStyle = dataGridViewCellStyle4;
            DataGridViewTextBoxColumn37.HeaderText = "Taxable Amt";
            DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // MSNonTaxableValue
            // 
            MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue";
            dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle5.Format = "N2";
            MSNonTaxableValue.DefaultCellStyle = dataGridViewCellStyle5;
            MSNonTaxableValue.HeaderText = "Non Taxable Amt";
            MSNonTaxableValue.Name = "MSNonTaxableValue";
            MSNonTaxableValue.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            DataGridViewTextBoxColumn38.DataPropertyName = "MSTaxTotal";
            dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle6.Format = "N2";
            DataGridViewTextBoxColumn38.DefaultCellStyle = dataGridViewCellStyle6;
            DataGridViewTextBoxColumn38.HeaderText = "Tax";
            DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            DataGridViewTextBoxColumn39.DataPropertyName = "MSNetTotal";
            dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle7.Format = "N2";
            dataGridViewCellStyle7.NullValue = null;
            DataGridViewTextBoxColumn39.DefaultCellStyle = dataGridViewCellStyle7;
            DataGridViewTextBoxColumn39.HeaderText = "Net Amount";
            DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            DataGridViewTextBoxColumn41.DataPropertyName = "MSModeOfPayment";
            DataGridViewTextBoxColumn41.HeaderText = "MOP";
            DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            DataGridViewTextBoxColumn42.DataPropertyName = "MSMOPCashAccount";
            DataGridViewTextBoxColumn42.HeaderText = "MOP Cash AC";
            DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            DataGridViewTextBoxColumn43.DataPropertyName = "MSMOPCashAmt";
            dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle8.Format = "N2";
            DataGridViewTextBoxColumn43.DefaultCellStyle = dataGridViewCellStyle8;
            DataGridViewTextBoxColumn43.HeaderText = "MOP Cash Amt";
            DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            DataGridViewTextBoxColumn44.DataPropertyName = "MSMOPBankAccount";
            DataGridViewTextBoxColumn44.HeaderText = "MOP Bank AC";
            DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            DataGridViewTextBoxColumn52.DataPropertyName = "MSMOPBankAmt";
            dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle9.Format = "N2";
            DataGridViewTextBoxColumn52.DefaultCellStyle = dataGridViewCellStyle9;
            DataGridViewTextBoxColumn52.HeaderText = "MOP Bank Amt";
            DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn58
            // 
            DataGridViewTextBoxColumn58.DataPropertyName = "MSMOPCreditAccount";
            DataGridViewTextBoxColumn58.HeaderText = "MOP Credit AC";
            DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            DataGridViewTextBoxColumn58.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn73
            // 
            DataGridViewTextBoxColumn73.DataPropertyName = "MSMOPCreditAmt";
            dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle10.Format = "N2";
            DataGridViewTextBoxColumn73.DefaultCellStyle = dataGridViewCellStyle10;
            DataGridViewTextBoxColumn73.HeaderText = "MOP Credit Amt";
            DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            DataGridViewTextBoxColumn73.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn74
            // 
            DataGridViewTextBoxColumn74.DataPropertyName = "MSExtraAccounts";
            DataGridViewTextBoxColumn74.HeaderText = "Extra Account";
            DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            DataGridViewTextBoxColumn74.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn81
            // 
            DataGridViewTextBoxColumn81.DataPropertyName = "MSExtraAccDetails";
            DataGridViewTextBoxColumn81.HeaderText = "Extra AC Details";
            DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            DataGridViewTextBoxColumn81.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn82
            // 
            DataGridViewTextBoxColumn82.DataPropertyName = "MSExtraAccAmt";
            dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle11.Format = "N2";
            DataGridViewTextBoxColumn82.DefaultCellStyle = dataGridViewCellStyle11;
            DataGridViewTextBoxColumn82.HeaderText = "Extra Acc Amt";
            DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            DataGridViewTextBoxColumn82.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn84
            // 
            DataGridViewTextBoxColumn84.DataPropertyName = "MSNetMinExtraAcc";
            dataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle12.Format = "N2";
            DataGridViewTextBoxColumn84.DefaultCellStyle = dataGridViewCellStyle12;
            DataGridViewTextBoxColumn84.HeaderText = "Net Min Extra Acc";
            DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            DataGridViewTextBoxColumn84.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn83
            // 
            DataGridViewTextBoxColumn83.DataPropertyName = "MSNarration";
            DataGridViewTextBoxColumn83.HeaderText = "Narration";
            DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            DataGridViewTextBoxColumn83.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn86
            // 
            DataGridViewTextBoxColumn86.DataPropertyName = "MSProcessStatus";
            DataGridViewTextBoxColumn86.HeaderText = "Importing Status";
            DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            DataGridViewTextBoxColumn86.ReadOnly = true;
            // 
            // MSSgstTotal
            // 
            MSSgstTotal.DataPropertyName = "MSSgstTotal";
            dataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle13.Format = "N2";
            MSSgstTotal.DefaultCellStyle = dataGridViewCellStyle13;
            MSSgstTotal.HeaderText = "S GST";
            MSSgstTotal.Name = "MSSgstTotal";
            MSSgstTotal.ReadOnly = true;
            // 
            // MSCgstTotal
            // 
            MSCgstTotal.DataPropertyName = "MSCgstTotal";
            dataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle14.Format = "N2";
            MSCgstTotal.DefaultCellStyle = dataGridViewCellStyle14;
            MSCgstTotal.HeaderText = "C GST";
            MSCgstTotal.Name = "MSCgstTotal";
            MSCgstTotal.ReadOnly = true;
            // 
            // MSIgstTotal
            // 
            MSIgstTotal.DataPropertyName = "MSIgstTotal";
            dataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle15.Format = "N2";
            MSIgstTotal.DefaultCellStyle = dataGridViewCellStyle15;
            MSIgstTotal.HeaderText = "I GST";
            MSIgstTotal.Name = "MSIgstTotal";
            MSIgstTotal.ReadOnly = true;
            // 
            // MSCessTotal
            // 
            MSCessTotal.DataPropertyName = "MSCessTotal";
            dataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle16.Format = "N2";
            MSCessTotal.DefaultCellStyle = dataGridViewCellStyle16;
            MSCessTotal.HeaderText = "Cess";
            MSCessTotal.Name = "MSCessTotal";
            MSCessTotal.ReadOnly = true;
            // 
            // MSPartyState
            // 
            MSPartyState.DataPropertyName = "MSPartyState";
            MSPartyState.HeaderText = "Party State";
            MSPartyState.Name = "MSPartyState";
            MSPartyState.ReadOnly = true;
            // 
            // MSPartyStateCode
            // 
            MSPartyStateCode.DataPropertyName = "MSPartyStateCode";
            MSPartyStateCode.HeaderText = "State Code";
            MSPartyStateCode.Name = "MSPartyStateCode";
            MSPartyStateCode.ReadOnly = true;
            // 
            // MSGSTTransactonType
            // 
            MSGSTTransactonType.DataPropertyName = "MSGSTTransactonType";
            MSGSTTransactonType.HeaderText = "Transaction Type";
            MSGSTTransactonType.Name = "MSGSTTransactonType";
            MSGSTTransactonType.ReadOnly = true;
            // 
            // MSGSTBusinessType
            // 
            MSGSTBusinessType.DataPropertyName = "MSGSTBusinessType";
            MSGSTBusinessType.HeaderText = "Business Type";
            MSGSTBusinessType.Name = "MSGSTBusinessType";
            MSGSTBusinessType.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            DataGridViewTextBoxColumn40.DataPropertyName = "MSProfitTotal";
            dataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle17.Format = "N2";
            DataGridViewTextBoxColumn40.DefaultCellStyle = dataGridViewCellStyle17;
            DataGridViewTextBoxColumn40.HeaderText = "Profit";
            DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // MSProfitPer
            // 
            MSProfitPer.DataPropertyName = "MSProfitPer";
            dataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle18.Format = "n2";
            MSProfitPer.DefaultCellStyle = dataGridViewCellStyle18;
            MSProfitPer.HeaderText = "Profit %";
            MSProfitPer.Name = "MSProfitPer";
            MSProfitPer.ReadOnly = true;
            // 
            // MSFreeQty
            // 
            MSFreeQty.DataPropertyName = "MSFreeQty";
            dataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle19.Format = "n2";
            MSFreeQty.DefaultCellStyle = dataGridViewCellStyle19;
            MSFreeQty.HeaderText = "Free Qty";
            MSFreeQty.Name = "MSFreeQty";
            MSFreeQty.ReadOnly = true;
            // 
            // MSFreeAmt
            // 
            MSFreeAmt.DataPropertyName = "MSFreeAmt";
            dataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle20.NullValue = "n2";
            MSFreeAmt.DefaultCellStyle = dataGridViewCellStyle20;
            MSFreeAmt.HeaderText = "Free Amt";
            MSFreeAmt.Name = "MSFreeAmt";
            MSFreeAmt.ReadOnly = true;
            // 
            // ReportViewer1
            // 
            ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            reportDataSource1.Name = "CompanyHead";
            reportDataSource1.Value = CompanyTBLBindingSource;
            reportDataSource2.Name = "ReportTittle";
            reportDataSource2.Value = ReportTittleBindingSource;
            reportDataSource3.Name = "TransactionSingle";
            reportDataSource3.Value = TransactionSingleTBLBindingSource;
            ReportViewer1.LocalReport.DataSources.Add(reportDataSource1);
            ReportViewer1.LocalReport.DataSources.Add(reportDataSource2);
            ReportViewer1.LocalReport.DataSources.Add(reportDataSource3);
            ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.BillWiseTransactions.rdlc";
            ReportViewer1.Location = new System.Drawing.Point(586, 54);
            ReportViewer1.Name = "ReportViewer1";
            ReportViewer1.ServerReport.BearerToken = null;
            ReportViewer1.Size = new System.Drawing.Size(588, 182);
            ReportViewer1.TabIndex = 392;
            ReportViewer1.Visible = false;
            // 
            // Panel6
            // 
            Panel6.BackColor = System.Drawing.Color.White;
            Panel6.Controls.Add(Panel12);
            Panel6.Controls.Add(Panel3);
            Panel6.Dock = System.Windows.Forms.DockStyle.Bottom;
            Panel6.Location = new System.Drawing.Point(0, 575);
            Panel6.Name = "Panel6";
            Panel6.Size = new System.Drawing.Size(1257, 115);
            Panel6.TabIndex = 393;
            Panel6.Visible = false;
            // 
            // Panel12
            // 
            Panel12.Controls.Add(Label3);
            Panel12.Controls.Add(ProfitLBL);
            Panel12.Controls.Add(Label10);
            Panel12.Controls.Add(extraaccamt);
            Panel12.Controls.Add(Label23);
            Panel12.Controls.Add(Label24);
            Panel12.Controls.Add(Label25);
            Panel12.Controls.Add(cashamt);
            Panel12.Controls.Add(creditamt);
            Panel12.Controls.Add(bankamt);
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
            Panel12.Dock = System.Windows.Forms.DockStyle.Right;
            Panel12.Location = new System.Drawing.Point(25, 0);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(734, 115);
            Panel12.TabIndex = 393;
            Panel12.Visible = false;
            // 
            // Label3
            // 
            Label3.BackColor = System.Drawing.Color.Gainsboro;
            Label3.Location = new System.Drawing.Point(9, 91);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(98, 16);
            Label3.TabIndex = 40;
            Label3.Text = "Profit";
            // 
            // ProfitLBL
            // 
            ProfitLBL.BackColor = System.Drawing.Color.Gainsboro;
            ProfitLBL.Location = new System.Drawing.Point(107, 91);
            ProfitLBL.Name = "ProfitLBL";
            ProfitLBL.Size = new System.Drawing.Size(129, 16);
            ProfitLBL.TabIndex = 39;
            ProfitLBL.Text = "0.00";
            ProfitLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label10
            // 
            Label10.BackColor = System.Drawing.Color.Gainsboro;
            Label10.Location = new System.Drawing.Point(9, 74);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(98, 16);
            Label10.TabIndex = 38;
            Label10.Text = "Extra Accounts";
            // 
            // extraaccamt
            // 
            extraaccamt.BackColor = System.Drawing.Color.Gainsboro;
            extraaccamt.Location = new System.Drawing.Point(107, 74);
            extraaccamt.Name = "extraaccamt";
            extraaccamt.Size = new System.Drawing.Size(129, 16);
            extraaccamt.TabIndex = 37;
            extraaccamt.Text = "0.00";
            extraaccamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label23
            // 
            Label23.BackColor = System.Drawing.Color.Gainsboro;
            Label23.Location = new System.Drawing.Point(9, 49);
            Label23.Name = "Label23";
            Label23.Size = new System.Drawing.Size(98, 16);
            Label23.TabIndex = 36;
            Label23.Text = "Credit";
            // 
            // Label24
            // 
            Label24.BackColor = System.Drawing.Color.Gainsboro;
            Label24.Location = new System.Drawing.Point(9, 32);
            Label24.Name = "Label24";
            Label24.Size = new System.Drawing.Size(98, 16);
            Label24.TabIndex = 35;
            Label24.Text = "Card/Online/Bank";
            // 
            // Label25
            // 
            Label25.BackColor = System.Drawing.Color.Gainsboro;
            Label25.Location = new System.Drawing.Point(9, 15);
            Label25.Name = "Label25";
            Label25.Size = new System.Drawing.Size(98, 16);
            Label25.TabIndex = 34;
            Label25.Text = "Cash";
            // 
            // cashamt
            // 
            cashamt.BackColor = System.Drawing.Color.Gainsboro;
            cashamt.Location = new System.Drawing.Point(107, 15);
            cashamt.Name = "cashamt";
            cashamt.Size = new System.Drawing.Size(129, 16);
            cashamt.TabIndex = 32;
            cashamt.Text = "0.00";
            cashamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // creditamt
            // 
            creditamt.BackColor = System.Drawing.Color.Gainsboro;
            creditamt.Location = new System.Drawing.Point(107, 49);
            creditamt.Name = "creditamt";
            creditamt.Size = new System.Drawing.Size(129, 16);
            creditamt.TabIndex = 31;
            creditamt.Text = "0.00";
            creditamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // bankamt
            // 
            bankamt.BackColor = System.Drawing.Color.Gainsboro;
            bankamt.Location = new System.Drawing.Point(107, 32);
            bankamt.Name = "bankamt";
            bankamt.Size = new System.Drawing.Size(129, 16);
            bankamt.TabIndex = 30;
            bankamt.Text = "0.00";
            bankamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label12
            // 
            Label12.BackColor = System.Drawing.Color.Gainsboro;
            Label12.Location = new System.Drawing.Point(254, 91);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(98, 16);
            Label12.TabIndex = 29;
            Label12.Text = "Total GST";
            // 
            // totalgst
            // 
            totalgst.BackColor = System.Drawing.Color.Gainsboro;
            totalgst.Location = new System.Drawing.Point(352, 91);
            totalgst.Name = "totalgst";
            totalgst.Size = new System.Drawing.Size(129, 16);
            totalgst.TabIndex = 28;
            totalgst.Text = "0.00";
            totalgst.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label14
            // 
            Label14.BackColor = System.Drawing.Color.Gainsboro;
            Label14.Location = new System.Drawing.Point(254, 74);
            Label14.Name = "Label14";
            Label14.Size = new System.Drawing.Size(98, 16);
            Label14.TabIndex = 27;
            Label14.Text = "CESS";
            // 
            // Label15
            // 
            Label15.BackColor = System.Drawing.Color.Gainsboro;
            Label15.Location = new System.Drawing.Point(254, 57);
            Label15.Name = "Label15";
            Label15.Size = new System.Drawing.Size(98, 16);
            Label15.TabIndex = 26;
            Label15.Text = "IGST";
            // 
            // Label16
            // 
            Label16.BackColor = System.Drawing.Color.Gainsboro;
            Label16.Location = new System.Drawing.Point(254, 40);
            Label16.Name = "Label16";
            Label16.Size = new System.Drawing.Size(98, 16);
            Label16.TabIndex = 25;
            Label16.Text = "CGST";
            // 
            // Label17
            // 
            Label17.BackColor = System.Drawing.Color.Gainsboro;
            Label17.Location = new System.Drawing.Point(254, 23);
            Label17.Name = "Label17";
            Label17.Size = new System.Drawing.Size(98, 16);
            Label17.TabIndex = 24;
            Label17.Text = "SGST";
            // 
            // cesstxt
            // 
            cesstxt.BackColor = System.Drawing.Color.Gainsboro;
            cesstxt.Location = new System.Drawing.Point(352, 74);
            cesstxt.Name = "cesstxt";
            cesstxt.Size = new System.Drawing.Size(129, 16);
            cesstxt.TabIndex = 23;
            cesstxt.Text = "0.00";
            cesstxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // sgst
            // 
            sgst.BackColor = System.Drawing.Color.Gainsboro;
            sgst.Location = new System.Drawing.Point(352, 23);
            sgst.Name = "sgst";
            sgst.Size = new System.Drawing.Size(129, 16);
            sgst.TabIndex = 22;
            sgst.Text = "0.00";
            sgst.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // igsttxt
            // 
            igsttxt.BackColor = System.Drawing.Color.Gainsboro;
            igsttxt.Location = new System.Drawing.Point(352, 57);
            igsttxt.Name = "igsttxt";
            igsttxt.Size = new System.Drawing.Size(129, 16);
            igsttxt.TabIndex = 21;
            igsttxt.Text = "0.00";
            igsttxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // cgst
            // 
            cgst.BackColor = System.Drawing.Color.Gainsboro;
            cgst.Location = new System.Drawing.Point(352, 40);
            cgst.Name = "cgst";
            cgst.Size = new System.Drawing.Size(129, 16);
            cgst.TabIndex = 20;
            cgst.Text = "0.00";
            cgst.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.Color.Gainsboro;
            Label4.Location = new System.Drawing.Point(495, 91);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(98, 16);
            Label4.TabIndex = 19;
            Label4.Text = "Net Amount";
            // 
            // netamt
            // 
            netamt.BackColor = System.Drawing.Color.Gainsboro;
            netamt.Location = new System.Drawing.Point(593, 91);
            netamt.Name = "netamt";
            netamt.Size = new System.Drawing.Size(129, 16);
            netamt.TabIndex = 18;
            netamt.Text = "0.00";
            netamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label2
            // 
            Label2.BackColor = System.Drawing.Color.Gainsboro;
            Label2.Location = new System.Drawing.Point(495, 74);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(98, 16);
            Label2.TabIndex = 17;
            Label2.Text = "TAX";
            // 
            // taxtxt
            // 
            taxtxt.BackColor = System.Drawing.Color.Gainsboro;
            taxtxt.Location = new System.Drawing.Point(593, 74);
            taxtxt.Name = "taxtxt";
            taxtxt.Size = new System.Drawing.Size(129, 16);
            taxtxt.TabIndex = 16;
            taxtxt.Text = "0.00";
            taxtxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label9
            // 
            Label9.BackColor = System.Drawing.Color.Gainsboro;
            Label9.Location = new System.Drawing.Point(495, 57);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(98, 16);
            Label9.TabIndex = 15;
            Label9.Text = "Non Taxable Value";
            // 
            // Label8
            // 
            Label8.BackColor = System.Drawing.Color.Gainsboro;
            Label8.Location = new System.Drawing.Point(495, 40);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(98, 16);
            Label8.TabIndex = 14;
            Label8.Text = "Taxable Value";
            // 
            // Label7
            // 
            Label7.BackColor = System.Drawing.Color.Gainsboro;
            Label7.Location = new System.Drawing.Point(495, 23);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(98, 16);
            Label7.TabIndex = 13;
            Label7.Text = "Discount";
            // 
            // Label6
            // 
            Label6.BackColor = System.Drawing.Color.Gainsboro;
            Label6.Location = new System.Drawing.Point(495, 6);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(98, 16);
            Label6.TabIndex = 12;
            Label6.Text = "Grand Total";
            // 
            // nontaxabletxt
            // 
            nontaxabletxt.BackColor = System.Drawing.Color.Gainsboro;
            nontaxabletxt.Location = new System.Drawing.Point(593, 57);
            nontaxabletxt.Name = "nontaxabletxt";
            nontaxabletxt.Size = new System.Drawing.Size(129, 16);
            nontaxabletxt.TabIndex = 11;
            nontaxabletxt.Text = "0.00";
            nontaxabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // grandtotaltxt
            // 
            grandtotaltxt.BackColor = System.Drawing.Color.Gainsboro;
            grandtotaltxt.Location = new System.Drawing.Point(593, 6);
            grandtotaltxt.Name = "grandtotaltxt";
            grandtotaltxt.Size = new System.Drawing.Size(129, 16);
            grandtotaltxt.TabIndex = 10;
            grandtotaltxt.Text = "0.00";
            grandtotaltxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // taxabletxt
            // 
            taxabletxt.BackColor = System.Drawing.Color.Gainsboro;
            taxabletxt.Location = new System.Drawing.Point(593, 40);
            taxabletxt.Name = "taxabletxt";
            taxabletxt.Size = new System.Drawing.Size(129, 16);
            taxabletxt.TabIndex = 9;
            taxabletxt.Text = "0.00";
            taxabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // discoundtxt
            // 
            discoundtxt.BackColor = System.Drawing.Color.Gainsboro;
            discoundtxt.Location = new System.Drawing.Point(593, 23);
            discoundtxt.Name = "discoundtxt";
            discoundtxt.Size = new System.Drawing.Size(129, 16);
            discoundtxt.TabIndex = 8;
            discoundtxt.Text = "0.00";
            discoundtxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(Label1);
            Panel3.Controls.Add(pttempsettlink);
            Panel3.Controls.Add(Button53);
            Panel3.Controls.Add(pvtemplatepreviewbtn);
            Panel3.Controls.Add(pvtemplatescmb);
            Panel3.Dock = System.Windows.Forms.DockStyle.Right;
            Panel3.Location = new System.Drawing.Point(759, 0);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(498, 115);
            Panel3.TabIndex = 391;
            Panel3.Visible = false;
            // 
            // Label1
            // 
            Label1.BackColor = System.Drawing.Color.Red;
            Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label1.ForeColor = System.Drawing.Color.Yellow;
            Label1.Location = new System.Drawing.Point(20, 82);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(151, 21);
            Label1.TabIndex = 394;
            Label1.Text = "Select A Template  >>";
            Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            Label1.Visible = false;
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
            // TransactionSingleTBLTableAdapter
            // 
            TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
            // 
            // FillByMSVoucherNameDateRangeToolStrip
            // 
            FillByMSVoucherNameDateRangeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MSVoucherNameToolStripLabel, MSVoucherNameToolStripTextBox, MSDateToolStripLabel, MSDateToolStripTextBox, MSDate2ToolStripLabel, MSDate2ToolStripTextBox, FillByMSVoucherNameDateRangeToolStripButton });
            FillByMSVoucherNameDateRangeToolStrip.Location = new System.Drawing.Point(273, 0);
            FillByMSVoucherNameDateRangeToolStrip.Name = "FillByMSVoucherNameDateRangeToolStrip";
            FillByMSVoucherNameDateRangeToolStrip.Size = new System.Drawing.Size(1025, 25);
            FillByMSVoucherNameDateRangeToolStrip.TabIndex = 397;
            FillByMSVoucherNameDateRangeToolStrip.Text = "FillByMSVoucherNameDateRangeToolStrip";
            FillByMSVoucherNameDateRangeToolStrip.Visible = false;
            // 
            // MSVoucherNameToolStripLabel
            // 
            MSVoucherNameToolStripLabel.Name = "MSVoucherNameToolStripLabel";
            MSVoucherNameToolStripLabel.Size = new System.Drawing.Size(102, 22);
            MSVoucherNameToolStripLabel.Text = "MSVoucherName:";
            // 
            // MSVoucherNameToolStripTextBox
            // 
            MSVoucherNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            MSVoucherNameToolStripTextBox.Name = "MSVoucherNameToolStripTextBox";
            MSVoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MSDateToolStripLabel
            // 
            MSDateToolStripLabel.Name = "MSDateToolStripLabel";
            MSDateToolStripLabel.Size = new System.Drawing.Size(51, 22);
            MSDateToolStripLabel.Text = "MSDate:";
            // 
            // MSDateToolStripTextBox
            // 
            MSDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            MSDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox";
            MSDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByMSVoucherNameDateRangeToolStripButton
            // 
            FillByMSVoucherNameDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByMSVoucherNameDateRangeToolStripButton.Name = "FillByMSVoucherNameDateRangeToolStripButton";
            FillByMSVoucherNameDateRangeToolStripButton.Size = new System.Drawing.Size(188, 22);
            FillByMSVoucherNameDateRangeToolStripButton.Text = "FillByMSVoucherNameDateRange";
            // 
            // Timer2
            // 
            Timer2.Interval = 1000;
            // 
            // CLTraSingleRptTableAdapter
            // 
            CLTraSingleRptTableAdapter.ClearBeforeFill = true;
            // 
            // ProfitBillWiseTransactionReport
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(1530, 690);
            Controls.Add(FillByMSVoucherNameDateRangeToolStrip);
            Controls.Add(Panel5);
            Controls.Add(Panel2);
            Controls.Add(FillByDateRangeToolStrip);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "ProfitBillWiseTransactionReport";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "ItemWiseTransactionReport";
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)CompanyTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource1).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            FillByDateRangeToolStrip.ResumeLayout(false);
            FillByDateRangeToolStrip.PerformLayout();
            Panel1.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel10.PerformLayout();
            Panel9.ResumeLayout(false);
            Panel7.ResumeLayout(false);
            Panel7.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)CLTraSingleRptBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)ReportTittleDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)CompanyTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            Panel2.ResumeLayout(false);
            TableLayoutPanel1.ResumeLayout(false);
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)UserAcc2BindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            Panel11.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource1).EndInit();
            Panel5.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)logopnl).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).EndInit();
            Panel6.ResumeLayout(false);
            Panel12.ResumeLayout(false);
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            ContextMenuStrip1.ResumeLayout(false);
            FillByMSVoucherNameDateRangeToolStrip.ResumeLayout(false);
            FillByMSVoucherNameDateRangeToolStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }

        internal System.Windows.Forms.BindingSource CompanyTBLBindingSource;
        internal DordaFenDBDataSet DordaFenDBDataSet;
        internal System.Windows.Forms.BindingSource ReportTittleBindingSource;
        internal System.Windows.Forms.BindingSource TransactionSingleTBLBindingSource;
        internal System.Windows.Forms.ComboBox ConditionCmb;
        internal System.Windows.Forms.Button Button10;
        internal System.Windows.Forms.Button Button9;
        internal System.Windows.Forms.DateTimePicker DateTimePicker2;
        internal System.Windows.Forms.DateTimePicker DateTimePicker1;
        internal System.Windows.Forms.ComboBox ComboBox4;
        internal System.Windows.Forms.Button Button12;
        internal System.Windows.Forms.Button Button2;
        internal System.Windows.Forms.Button Button1;
        internal System.Windows.Forms.ComboBox VoucherCmb;
        internal System.Windows.Forms.ComboBox ComboBox1;
        internal System.Windows.Forms.BindingSource VoucherSettingTBLBindingSource;
        internal DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter;
        internal System.Windows.Forms.BindingSource BranchHeadTblBindingSource;
        internal DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter BranchHeadTblTableAdapter;
        internal DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager;
        internal System.Windows.Forms.ToolStrip FillByDateRangeToolStrip;
        internal System.Windows.Forms.ToolStripLabel MDateToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MDateToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel MDate2ToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MDate2ToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByDateRangeToolStripButton;
        internal System.Windows.Forms.BindingSource BranchHeadTblBindingSource1;
        internal System.Windows.Forms.Button Button4;
        internal System.Windows.Forms.Label pvrptgenat;
        internal System.Windows.Forms.Label pvdatebetween;
        internal System.Windows.Forms.Label pvtittle;
        internal System.Windows.Forms.LinkLabel pttempsettlink;
        internal System.Windows.Forms.Button pvtemplatepreviewbtn;
        internal System.Windows.Forms.Button Button53;
        internal System.Windows.Forms.ComboBox pvtemplatescmb;
        internal System.Windows.Forms.Panel Panel1;
        internal System.Windows.Forms.Panel Panel10;
        internal System.Windows.Forms.Button Button5;
        internal System.Windows.Forms.Button CloseBtn;
        internal System.Windows.Forms.Panel Panel9;
        internal System.Windows.Forms.Button ToExcel;
        internal System.Windows.Forms.Button ColumnBtn;
        internal System.Windows.Forms.Button Button8;
        internal System.Windows.Forms.Button PrintBtn;
        internal System.Windows.Forms.Panel Panel7;
        internal System.Windows.Forms.Button ColumnsBtn;
        internal System.Windows.Forms.DataGridView CLTraSingleRptDataGridView;
        internal System.Windows.Forms.TextBox ViewTxt;
        internal System.Windows.Forms.DateTimePicker reportgeneratedtime;
        internal System.Windows.Forms.DateTimePicker generatedatpicker;
        internal System.Windows.Forms.DataGridView ReportTittleDataGridView;
        internal System.Windows.Forms.DataGridView CompanyTBLDataGridView;
        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.TableLayoutPanel TableLayoutPanel1;
        internal System.Windows.Forms.Panel Panel4;
        internal System.Windows.Forms.CheckBox allbranchcheck;
        internal System.Windows.Forms.Button ContTitHead;
        internal System.Windows.Forms.Button Button3;
        internal System.Windows.Forms.ComboBox MOPCmb;
        internal System.Windows.Forms.ComboBox StatusCmb;
        internal System.Windows.Forms.ComboBox UserCmb;
        internal System.Windows.Forms.ComboBox EmployeeCmb;
        internal System.Windows.Forms.ComboBox PartyCombo;
        internal System.Windows.Forms.Panel Panel11;
        internal System.Windows.Forms.ComboBox EmployeeConsoleCmb;
        internal System.Windows.Forms.Button Button15;
        internal System.Windows.Forms.Button Button111;
        internal System.Windows.Forms.Button Button6;
        internal System.Windows.Forms.Button Button11;
        internal System.Windows.Forms.Button Button13;
        internal System.Windows.Forms.Button Button14;
        internal System.Windows.Forms.ComboBox PartyCmb;
        internal System.Windows.Forms.ComboBox StatusCombo;
        internal System.Windows.Forms.ComboBox ComboBox3;
        internal System.Windows.Forms.ComboBox ComboBox5;
        internal System.Windows.Forms.Timer Timer1;
        internal DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter CompanyTBLTableAdapter;
        internal DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter ReportTittleTableAdapter;
        internal System.Windows.Forms.Panel Panel5;
        internal System.Windows.Forms.Panel Panel8;
        internal System.Windows.Forms.PictureBox logopnl;
        internal System.Windows.Forms.DataGridView TransactionSingleTBLDataGridView;
        internal Microsoft.Reporting.WinForms.ReportViewer ReportViewer1;
        internal System.Windows.Forms.Panel Panel6;
        internal System.Windows.Forms.Panel Panel12;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label ProfitLBL;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.Label extraaccamt;
        internal System.Windows.Forms.Label Label23;
        internal System.Windows.Forms.Label Label24;
        internal System.Windows.Forms.Label Label25;
        internal System.Windows.Forms.Label cashamt;
        internal System.Windows.Forms.Label creditamt;
        internal System.Windows.Forms.Label bankamt;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.Label totalgst;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.Label Label15;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label17;
        internal System.Windows.Forms.Label cesstxt;
        internal System.Windows.Forms.Label sgst;
        internal System.Windows.Forms.Label igsttxt;
        internal System.Windows.Forms.Label cgst;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.Label netamt;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Label taxtxt;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label nontaxabletxt;
        internal System.Windows.Forms.Label grandtotaltxt;
        internal System.Windows.Forms.Label taxabletxt;
        internal System.Windows.Forms.Label discoundtxt;
        internal System.Windows.Forms.Panel Panel3;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.ContextMenuStrip ContextMenuStrip1;
        internal System.Windows.Forms.ToolStripMenuItem ReDesignTemplateToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ImportNewTemplatesFromStoreToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ImportTemplatesFromFileToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem CopyTemplateToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem DeleteTemplateToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem RefreshTemplateToolStripMenuItem;
        internal DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter;
        internal System.Windows.Forms.BindingSource LedgerHeadTblBindingSource;
        internal System.Windows.Forms.BindingSource UserAcc2BindingSource;
        internal DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter;
        internal DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter;
        internal System.Windows.Forms.BindingSource ItemHeadTblBindingSource;
        internal System.Windows.Forms.BindingSource LedgerHeadTblBindingSource1;
        internal DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter;
        internal System.Windows.Forms.ToolStrip FillByMSVoucherNameDateRangeToolStrip;
        internal System.Windows.Forms.ToolStripLabel MSVoucherNameToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MSVoucherNameToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel MSDateToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MSDateToolStripTextBox;
        internal System.Windows.Forms.ToolStripLabel MSDate2ToolStripLabel;
        internal System.Windows.Forms.ToolStripTextBox MSDate2ToolStripTextBox;
        internal System.Windows.Forms.ToolStripButton FillByMSVoucherNameDateRangeToolStripButton;
        internal System.Windows.Forms.Timer Timer2;
        internal DordaFenDBDataSetTableAdapters.CLTraSingleRptTableAdapter CLTraSingleRptTableAdapter;
        internal System.Windows.Forms.BindingSource CLTraSingleRptBindingSource;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn46;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn47;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn48;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn49;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn50;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn51;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn53;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn54;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn55;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn56;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn57;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn59;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn60;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn61;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn62;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn63;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn64;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn65;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn66;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn67;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn68;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn69;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn70;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn71;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn72;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn75;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn76;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn77;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn78;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn79;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn80;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn88;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn89;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn90;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn91;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn92;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn93;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn94;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn95;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn96;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn17;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn18;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn19;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn20;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn21;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn22;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn1;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn2;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn3;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn4;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn5;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn6;
        internal System.Windows.Forms.DataGridViewImageColumn DataGridViewImageColumn1;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn7;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn8;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn9;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn10;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn11;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn12;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn13;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn14;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn15;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn16;

        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn23;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn85;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn34;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn35;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSNonTaxableValue;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn73;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn74;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn81;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn82;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn84;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn83;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn86;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSSgstTotal;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSCgstTotal;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSIgstTotal;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSCessTotal;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSPartyState;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSPartyStateCode;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSGSTTransactonType;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSGSTBusinessType;
        internal System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSProfitPer;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSFreeQty;
        internal System.Windows.Forms.DataGridViewTextBoxColumn MSFreeAmt;
        internal System.Windows.Forms.DataGridViewTextBoxColumn iSProfitPer;
        internal System.Windows.Forms.DataGridViewTextBoxColumn iSFreeQty;
        internal System.Windows.Forms.DataGridViewTextBoxColumn iSFreeAmt;
        internal System.Windows.Forms.ToolTip ToolTip1;
    }
}

#pragma warning restore CS1591
