namespace DordaFen
{
    public partial class BillWisePrintForm : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new global::System.ComponentModel.Container();
            global::System.Windows.Forms.Label RptBranchLabel;
            global::System.Windows.Forms.Label RptTittleLabel;
            global::System.Windows.Forms.Label LedNameLabel;
            global::System.ComponentModel.ComponentResourceManager resources = new global::System.ComponentModel.ComponentResourceManager(typeof(BillWisePrintForm));
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource1 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource2 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource3 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource4 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource5 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource6 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource7 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::Microsoft.Reporting.WinForms.ReportDataSource reportDataSource8 = new global::Microsoft.Reporting.WinForms.ReportDataSource();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle6 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle8 = new global::System.Windows.Forms.DataGridViewCellStyle();
            this.Label2 = new global::System.Windows.Forms.Label();
            this.Label8 = new global::System.Windows.Forms.Label();
            this.CompanyTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.DordaFenDBDataSet = new global::DordaFen.DordaFenDBDataSet();
            this.ReportTittleBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.LedgerMainTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.LedgerMainTBLBindingSource1 = new global::System.Windows.Forms.BindingSource(this.components);
            this.LedgerMainTBLBindingSource2 = new global::System.Windows.Forms.BindingSource(this.components);
            this.LedgerMainTBLBindingSource3 = new global::System.Windows.Forms.BindingSource(this.components);
            this.LedgerMainTBLBindingSource4 = new global::System.Windows.Forms.BindingSource(this.components);
            this.LedgerHeadTblBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.TransactionSingleTBLBindingNavigator = new global::System.Windows.Forms.BindingNavigator(this.components);
            this.BindingNavigatorAddNewItem = new global::System.Windows.Forms.ToolStripButton();
            this.TransactionSingleTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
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
            this.TransactionSingleTBLBindingNavigatorSaveItem = new global::System.Windows.Forms.ToolStripButton();
            this.CompanyTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn48 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn49 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn50 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn51 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn52 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn53 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewImageColumn1 = new global::System.Windows.Forms.DataGridViewImageColumn();
            this.DataGridViewTextBoxColumn54 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn55 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn56 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn57 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn58 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn59 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn60 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn61 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ComboBox2 = new global::System.Windows.Forms.ComboBox();
            this.Button3 = new global::System.Windows.Forms.Button();
            this.MoreTemplate = new global::System.Windows.Forms.LinkLabel();
            this.ReportViewer1 = new global::Microsoft.Reporting.WinForms.ReportViewer();
            RptBranchLabel = new global::System.Windows.Forms.Label();
            RptTittleLabel = new global::System.Windows.Forms.Label();
            this.RptBranchTextBox = new global::System.Windows.Forms.TextBox();
            this.RptTittleTextBox = new global::System.Windows.Forms.TextBox();
            this.Panel165 = new global::System.Windows.Forms.Panel();
            LedNameLabel = new global::System.Windows.Forms.Label();
            this.Panel3 = new global::System.Windows.Forms.Panel();
            this.Button8 = new global::System.Windows.Forms.Button();
            this.Button9 = new global::System.Windows.Forms.Button();
            this.Button10 = new global::System.Windows.Forms.Button();
            this.NinetyOneAbowGrid = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn32 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ThirtyOnetToSixtyStart = new global::System.Windows.Forms.DateTimePicker();
            this.SixtyoneToNinentyGrid = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn31 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ThirtyOnetToSixtyEnd = new global::System.Windows.Forms.DateTimePicker();
            this.ThirtyOneToSixtyGrid = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn30 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.Button1 = new global::System.Windows.Forms.Button();
            this.SixtyOneToNinetyStart = new global::System.Windows.Forms.DateTimePicker();
            this.ZeroToThirtyStart = new global::System.Windows.Forms.DateTimePicker();
            this.zeroToThirtyGrid = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn34 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ZeroToThirtyEnd = new global::System.Windows.Forms.DateTimePicker();
            this.SixtyOneToNinetyEnd = new global::System.Windows.Forms.DateTimePicker();
            this.NinetyOneAbowEnd = new global::System.Windows.Forms.DateTimePicker();
            this.NinetyOneAbowStart = new global::System.Windows.Forms.DateTimePicker();
            this.LedNameTextBox = new global::System.Windows.Forms.TextBox();
            this.PartyGroupTxt = new global::System.Windows.Forms.TextBox();
            this.CheckBox1 = new global::System.Windows.Forms.CheckBox();
            this.AllCheck = new global::System.Windows.Forms.CheckBox();
            this.BranchCombo = new global::System.Windows.Forms.ComboBox();
            this.BranchHeadTblBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.Button11 = new global::System.Windows.Forms.Button();
            this.Button7 = new global::System.Windows.Forms.Button();
            this.Button2 = new global::System.Windows.Forms.Button();
            this.StartDate = new global::System.Windows.Forms.DateTimePicker();
            this.EndDate = new global::System.Windows.Forms.DateTimePicker();
            this.Button6 = new global::System.Windows.Forms.Button();
            this.Panel2 = new global::System.Windows.Forms.Panel();
            this.Panel5 = new global::System.Windows.Forms.Panel();
            this.ToExcel = new global::System.Windows.Forms.Button();
            this.Button5 = new global::System.Windows.Forms.Button();
            this.Button13 = new global::System.Windows.Forms.Button();
            this.PrintBtn = new global::System.Windows.Forms.Button();
            this.Button14 = new global::System.Windows.Forms.Button();
            this.Panel12 = new global::System.Windows.Forms.Panel();
            this.Panel10 = new global::System.Windows.Forms.Panel();
            this.Button4 = new global::System.Windows.Forms.Button();
            this.CloseBtn = new global::System.Windows.Forms.Button();
            this.MoveLbl = new global::System.Windows.Forms.Label();
            this.RectangleShape2 = new global::Microsoft.VisualBasic.PowerPacks.RectangleShape();
            this.ShapeContainer1 = new global::Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.LedLedgerNameToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.LedLedgerNameToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.LedBranchToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.LedBranchToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.LedStatusToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.LedStatusToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByLedLedgerNameLedBranchLedStatusToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.TransactionSingleTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            this.TableAdapterManager = new global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.CompanyTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            this.LedgerMainTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            this.ReportTittleTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter();
            this.FillByLedLedgerNameLedBranchToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.LedLedgerNameToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
            this.LedLedgerNameToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            this.LedBranchToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
            this.LedBranchToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByLedLedgerNameLedBranchToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.FillByLedLedgerNameLedStatusToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.LedLedgerNameToolStripLabel2 = new global::System.Windows.Forms.ToolStripLabel();
            this.LedLedgerNameToolStripTextBox2 = new global::System.Windows.Forms.ToolStripTextBox();
            this.LedStatusToolStripLabel1 = new global::System.Windows.Forms.ToolStripLabel();
            this.LedStatusToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByLedLedgerNameLedStatusToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.ContextMenuStrip1 = new global::System.Windows.Forms.ContextMenuStrip(this.components);
            this.ReDesignTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ImportNewTemplatesFromStoreToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.ImportTemplatesFromFileToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.CopyTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.DeleteTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.RefreshTemplateToolStripMenuItem = new global::System.Windows.Forms.ToolStripMenuItem();
            this.BranchHeadTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            this.ComboBox1 = new global::System.Windows.Forms.ComboBox();
            this.TableLayoutPanel1 = new global::System.Windows.Forms.TableLayoutPanel();
            this.Panel4 = new global::System.Windows.Forms.Panel();
            this.Panel14 = new global::System.Windows.Forms.Panel();
            this.BVSettleDataGridView = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn169 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn170 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn171 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn172 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn173 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn174 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn175 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BVSettleBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.Panel1 = new global::System.Windows.Forms.Panel();
            this.Panel9 = new global::System.Windows.Forms.Panel();
            this.Label10 = new global::System.Windows.Forms.Label();
            this.TotBillAmt = new global::System.Windows.Forms.Label();
            this.TotBalAmt = new global::System.Windows.Forms.Label();
            this.TotSettAmt = new global::System.Windows.Forms.Label();
            this.Panel11 = new global::System.Windows.Forms.Panel();
            this.SentWhatsAppLink = new global::System.Windows.Forms.LinkLabel();
            this.pvtemplagridbtn = new global::System.Windows.Forms.Button();
            this.LedgerMainTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn142 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn143 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn144 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn145 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn146 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn147 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn148 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn149 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn150 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn151 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn152 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn153 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn154 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn155 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn156 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn157 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn158 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn159 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn160 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn161 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn162 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn163 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn164 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn165 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn166 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn167 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn168 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.SettledVoucher = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.SettledVoucherNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.LedOverdueDays = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BVSettleTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter();
            this.Panel7 = new global::System.Windows.Forms.Panel();
            this.PartyTXT = new global::System.Windows.Forms.Label();
            this.logopnl = new global::System.Windows.Forms.PictureBox();
            this.Panel6 = new global::System.Windows.Forms.Panel();
            this.Timer2 = new global::System.Windows.Forms.Timer(this.components);
            this.showtimer = new global::System.Windows.Forms.Timer(this.components);
            this.LedgerHeadTblTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            this.FillByEqlLedNameToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.LedNameToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.LedNameToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByEqlLedNameToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.ToolTip1 = new global::System.Windows.Forms.ToolTip(this.components);
            this.BlinkTimer = new global::System.Windows.Forms.Timer(this.components);
            ((global::System.ComponentModel.ISupportInitialize)(this.CompanyTBLBindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.ReportTittleBindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource1)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource2)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource3)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource4)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerHeadTblBindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingNavigator)).BeginInit();
            this.TransactionSingleTBLBindingNavigator.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.CompanyTBLDataGridView)).BeginInit();
            this.Panel165.SuspendLayout();
            this.Panel3.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.NinetyOneAbowGrid)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.SixtyoneToNinentyGrid)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.ThirtyOneToSixtyGrid)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.zeroToThirtyGrid)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).BeginInit();
            this.Panel2.SuspendLayout();
            this.Panel5.SuspendLayout();
            this.Panel10.SuspendLayout();
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.SuspendLayout();
            this.FillByLedLedgerNameLedBranchToolStrip.SuspendLayout();
            this.FillByLedLedgerNameLedStatusToolStrip.SuspendLayout();
            this.ContextMenuStrip1.SuspendLayout();
            this.TableLayoutPanel1.SuspendLayout();
            this.Panel4.SuspendLayout();
            this.Panel14.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.BVSettleDataGridView)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.BVSettleBindingSource)).BeginInit();
            this.Panel1.SuspendLayout();
            this.Panel9.SuspendLayout();
            this.Panel11.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLDataGridView)).BeginInit();
            this.Panel7.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.logopnl)).BeginInit();
            this.Panel6.SuspendLayout();
            this.FillByEqlLedNameToolStrip.SuspendLayout();
            this.SuspendLayout();
            //
            // RptBranchLabel
            //
            RptBranchLabel.AutoSize = true;
            RptBranchLabel.Location = new global::System.Drawing.Point(35, 18);
            RptBranchLabel.Name = "RptBranchLabel";
            RptBranchLabel.Size = new global::System.Drawing.Size(64, 13);
            RptBranchLabel.TabIndex = 350;
            RptBranchLabel.Text = "Rpt Branch:";
            //
            // RptTittleLabel
            //
            RptTittleLabel.AutoSize = true;
            RptTittleLabel.Location = new global::System.Drawing.Point(46, 43);
            RptTittleLabel.Name = "RptTittleLabel";
            RptTittleLabel.Size = new global::System.Drawing.Size(53, 13);
            RptTittleLabel.TabIndex = 351;
            RptTittleLabel.Text = "Rpt Tittle:";
            //
            // LedNameLabel
            //
            LedNameLabel.AutoSize = true;
            LedNameLabel.Location = new global::System.Drawing.Point(29, 127);
            LedNameLabel.Name = "LedNameLabel";
            LedNameLabel.Size = new global::System.Drawing.Size(59, 13);
            LedNameLabel.TabIndex = 569;
            LedNameLabel.Text = "Led Name:";
            //
            // CompanyTBLBindingSource
            //
            this.CompanyTBLBindingSource.DataMember = "CompanyTBL";
            this.CompanyTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // DordaFenDBDataSet
            //
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            //
            // ReportTittleBindingSource
            //
            this.ReportTittleBindingSource.DataMember = "ReportTittle";
            this.ReportTittleBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerMainTBLBindingSource
            //
            this.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            this.LedgerMainTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerMainTBLBindingSource1
            //
            this.LedgerMainTBLBindingSource1.DataMember = "LedgerMainTBL";
            this.LedgerMainTBLBindingSource1.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerMainTBLBindingSource2
            //
            this.LedgerMainTBLBindingSource2.DataMember = "LedgerMainTBL";
            this.LedgerMainTBLBindingSource2.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerMainTBLBindingSource3
            //
            this.LedgerMainTBLBindingSource3.DataMember = "LedgerMainTBL";
            this.LedgerMainTBLBindingSource3.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerMainTBLBindingSource4
            //
            this.LedgerMainTBLBindingSource4.DataMember = "LedgerMainTBL";
            this.LedgerMainTBLBindingSource4.DataSource = this.DordaFenDBDataSet;
            //
            // LedgerHeadTblBindingSource
            //
            this.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            this.LedgerHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // TransactionSingleTBLBindingNavigator
            //
            this.TransactionSingleTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.TransactionSingleTBLBindingNavigator.BindingSource = this.TransactionSingleTBLBindingSource;
            this.TransactionSingleTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.TransactionSingleTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.TransactionSingleTBLBindingNavigator.ImageScalingSize = new global::System.Drawing.Size(20, 20);
            this.TransactionSingleTBLBindingNavigator.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.BindingNavigatorMoveFirstItem, this.BindingNavigatorMovePreviousItem, this.BindingNavigatorSeparator, this.BindingNavigatorPositionItem, this.BindingNavigatorCountItem, this.BindingNavigatorSeparator1, this.BindingNavigatorMoveNextItem, this.BindingNavigatorMoveLastItem, this.BindingNavigatorSeparator2, this.BindingNavigatorAddNewItem, this.BindingNavigatorDeleteItem, this.TransactionSingleTBLBindingNavigatorSaveItem });
            this.TransactionSingleTBLBindingNavigator.Location = new global::System.Drawing.Point(0, 0);
            this.TransactionSingleTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.TransactionSingleTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.TransactionSingleTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.TransactionSingleTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator";
            this.TransactionSingleTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.TransactionSingleTBLBindingNavigator.Size = new global::System.Drawing.Size(801, 25);
            this.TransactionSingleTBLBindingNavigator.TabIndex = 0;
            this.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1";
            this.TransactionSingleTBLBindingNavigator.Visible = false;
            //
            // BindingNavigatorAddNewItem
            //
            this.BindingNavigatorAddNewItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new global::System.Drawing.Size(24, 22);
            this.BindingNavigatorAddNewItem.Text = "Add new";
            //
            // TransactionSingleTBLBindingSource
            //
            this.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            this.TransactionSingleTBLBindingSource.DataSource = this.DordaFenDBDataSet;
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
            this.BindingNavigatorDeleteItem.Size = new global::System.Drawing.Size(24, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            //
            // BindingNavigatorMoveFirstItem
            //
            this.BindingNavigatorMoveFirstItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new global::System.Drawing.Size(24, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            //
            // BindingNavigatorMovePreviousItem
            //
            this.BindingNavigatorMovePreviousItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMovePreviousItem.Size = new global::System.Drawing.Size(24, 22);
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
            this.BindingNavigatorMoveNextItem.Size = new global::System.Drawing.Size(24, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            //
            // BindingNavigatorMoveLastItem
            //
            this.BindingNavigatorMoveLastItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new global::System.Drawing.Size(24, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            //
            // BindingNavigatorSeparator2
            //
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            this.BindingNavigatorSeparator2.Size = new global::System.Drawing.Size(6, 25);
            //
            // TransactionSingleTBLBindingNavigatorSaveItem
            //
            this.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.TransactionSingleTBLBindingNavigatorSaveItem.Image = (global::System.Drawing.Image)resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image");
            this.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem";
            this.TransactionSingleTBLBindingNavigatorSaveItem.Size = new global::System.Drawing.Size(24, 22);
            this.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data";
            //
            // CompanyTBLDataGridView
            //
            this.CompanyTBLDataGridView.AutoGenerateColumns = false;
            this.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.CompanyTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn48, this.DataGridViewTextBoxColumn49, this.DataGridViewTextBoxColumn50, this.DataGridViewTextBoxColumn51, this.DataGridViewTextBoxColumn52, this.DataGridViewTextBoxColumn53, this.DataGridViewImageColumn1, this.DataGridViewTextBoxColumn54, this.DataGridViewTextBoxColumn55, this.DataGridViewTextBoxColumn56, this.DataGridViewTextBoxColumn57, this.DataGridViewTextBoxColumn58, this.DataGridViewTextBoxColumn59, this.DataGridViewTextBoxColumn60, this.DataGridViewTextBoxColumn61 });
            this.CompanyTBLDataGridView.DataSource = this.CompanyTBLBindingSource;
            this.CompanyTBLDataGridView.Location = new global::System.Drawing.Point(225, 18);
            this.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            this.CompanyTBLDataGridView.RowHeadersWidth = 51;
            this.CompanyTBLDataGridView.Size = new global::System.Drawing.Size(135, 50);
            this.CompanyTBLDataGridView.TabIndex = 2;
            //
            // DataGridViewTextBoxColumn48
            //
            this.DataGridViewTextBoxColumn48.DataPropertyName = "ComID";
            this.DataGridViewTextBoxColumn48.HeaderText = "ComID";
            this.DataGridViewTextBoxColumn48.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            this.DataGridViewTextBoxColumn48.ReadOnly = true;
            this.DataGridViewTextBoxColumn48.Width = 125;
            //
            // DataGridViewTextBoxColumn49
            //
            this.DataGridViewTextBoxColumn49.DataPropertyName = "ComName";
            this.DataGridViewTextBoxColumn49.HeaderText = "ComName";
            this.DataGridViewTextBoxColumn49.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            this.DataGridViewTextBoxColumn49.Width = 125;
            //
            // DataGridViewTextBoxColumn50
            //
            this.DataGridViewTextBoxColumn50.DataPropertyName = "ComTaxNo";
            this.DataGridViewTextBoxColumn50.HeaderText = "ComTaxNo";
            this.DataGridViewTextBoxColumn50.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            this.DataGridViewTextBoxColumn50.Width = 125;
            //
            // DataGridViewTextBoxColumn51
            //
            this.DataGridViewTextBoxColumn51.DataPropertyName = "ComCountry";
            this.DataGridViewTextBoxColumn51.HeaderText = "ComCountry";
            this.DataGridViewTextBoxColumn51.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            this.DataGridViewTextBoxColumn51.Width = 125;
            //
            // DataGridViewTextBoxColumn52
            //
            this.DataGridViewTextBoxColumn52.DataPropertyName = "ComState";
            this.DataGridViewTextBoxColumn52.HeaderText = "ComState";
            this.DataGridViewTextBoxColumn52.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            this.DataGridViewTextBoxColumn52.Width = 125;
            //
            // DataGridViewTextBoxColumn53
            //
            this.DataGridViewTextBoxColumn53.DataPropertyName = "ComAddress";
            this.DataGridViewTextBoxColumn53.HeaderText = "ComAddress";
            this.DataGridViewTextBoxColumn53.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            this.DataGridViewTextBoxColumn53.Width = 125;
            //
            // DataGridViewImageColumn1
            //
            this.DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            this.DataGridViewImageColumn1.HeaderText = "ComLogo";
            this.DataGridViewImageColumn1.MinimumWidth = 6;
            this.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            this.DataGridViewImageColumn1.Width = 125;
            //
            // DataGridViewTextBoxColumn54
            //
            this.DataGridViewTextBoxColumn54.DataPropertyName = "ComCurrencyMode";
            this.DataGridViewTextBoxColumn54.HeaderText = "ComCurrencyMode";
            this.DataGridViewTextBoxColumn54.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            this.DataGridViewTextBoxColumn54.Width = 125;
            //
            // DataGridViewTextBoxColumn55
            //
            this.DataGridViewTextBoxColumn55.DataPropertyName = "ComMajorCur";
            this.DataGridViewTextBoxColumn55.HeaderText = "ComMajorCur";
            this.DataGridViewTextBoxColumn55.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            this.DataGridViewTextBoxColumn55.Width = 125;
            //
            // DataGridViewTextBoxColumn56
            //
            this.DataGridViewTextBoxColumn56.DataPropertyName = "ComMinorCur";
            this.DataGridViewTextBoxColumn56.HeaderText = "ComMinorCur";
            this.DataGridViewTextBoxColumn56.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            this.DataGridViewTextBoxColumn56.Width = 125;
            //
            // DataGridViewTextBoxColumn57
            //
            this.DataGridViewTextBoxColumn57.DataPropertyName = "ComSymbol";
            this.DataGridViewTextBoxColumn57.HeaderText = "ComSymbol";
            this.DataGridViewTextBoxColumn57.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            this.DataGridViewTextBoxColumn57.Width = 125;
            //
            // DataGridViewTextBoxColumn58
            //
            this.DataGridViewTextBoxColumn58.DataPropertyName = "ComFinancialYearStart";
            this.DataGridViewTextBoxColumn58.HeaderText = "ComFinancialYearStart";
            this.DataGridViewTextBoxColumn58.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            this.DataGridViewTextBoxColumn58.Width = 125;
            //
            // DataGridViewTextBoxColumn59
            //
            this.DataGridViewTextBoxColumn59.DataPropertyName = "ComFinancialYearEnd";
            this.DataGridViewTextBoxColumn59.HeaderText = "ComFinancialYearEnd";
            this.DataGridViewTextBoxColumn59.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            this.DataGridViewTextBoxColumn59.Width = 125;
            //
            // DataGridViewTextBoxColumn60
            //
            this.DataGridViewTextBoxColumn60.DataPropertyName = "ComDesimalPls";
            this.DataGridViewTextBoxColumn60.HeaderText = "ComDesimalPls";
            this.DataGridViewTextBoxColumn60.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            this.DataGridViewTextBoxColumn60.Width = 125;
            //
            // DataGridViewTextBoxColumn61
            //
            this.DataGridViewTextBoxColumn61.DataPropertyName = "ComBranch";
            this.DataGridViewTextBoxColumn61.HeaderText = "ComBranch";
            this.DataGridViewTextBoxColumn61.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            this.DataGridViewTextBoxColumn61.Width = 125;
            //
            // ComboBox2
            //
            this.ComboBox2.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ComboBox2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.ComboBox2.FormattingEnabled = true;
            this.ComboBox2.Location = new global::System.Drawing.Point(86, 30);
            this.ComboBox2.Name = "ComboBox2";
            this.ComboBox2.Size = new global::System.Drawing.Size(207, 21);
            this.ComboBox2.TabIndex = 347;
            //
            // Button3
            //
            this.Button3.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button3.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button3.FlatAppearance.BorderColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button3.FlatAppearance.BorderSize = 0;
            this.Button3.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.Button3.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.Button3.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button3.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button3.ForeColor = global::System.Drawing.Color.White;
            this.Button3.Location = new global::System.Drawing.Point(11, 191);
            this.Button3.Name = "Button3";
            this.Button3.Size = new global::System.Drawing.Size(244, 30);
            this.Button3.TabIndex = 349;
            this.Button3.Text = "Show Report";
            this.Button3.UseVisualStyleBackColor = false;
            //
            // MoreTemplate
            //
            this.MoreTemplate.AutoSize = true;
            this.MoreTemplate.BackColor = global::System.Drawing.SystemColors.ControlLight;
            this.MoreTemplate.ForeColor = global::System.Drawing.Color.White;
            this.MoreTemplate.LinkColor = global::System.Drawing.Color.Blue;
            this.MoreTemplate.Location = new global::System.Drawing.Point(229, 34);
            this.MoreTemplate.Name = "MoreTemplate";
            this.MoreTemplate.Size = new global::System.Drawing.Size(45, 13);
            this.MoreTemplate.TabIndex = 346;
            this.MoreTemplate.TabStop = true;
            this.MoreTemplate.Text = "Settings";
            //
            // ReportViewer1
            //
            this.ReportViewer1.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            this.ReportViewer1.DocumentMapWidth = 24;
            reportDataSource1.Name = "CompanyHead";
            reportDataSource1.Value = this.CompanyTBLBindingSource;
            reportDataSource2.Name = "ReportTittle";
            reportDataSource2.Value = this.ReportTittleBindingSource;
            reportDataSource3.Name = "Bills";
            reportDataSource3.Value = this.LedgerMainTBLBindingSource;
            reportDataSource4.Name = "ZeroToThirty";
            reportDataSource4.Value = this.LedgerMainTBLBindingSource1;
            reportDataSource5.Name = "ThirtyoneToSixty";
            reportDataSource5.Value = this.LedgerMainTBLBindingSource2;
            reportDataSource6.Name = "SixtyoneToNinenty";
            reportDataSource6.Value = this.LedgerMainTBLBindingSource3;
            reportDataSource7.Name = "NinetyoneAbow";
            reportDataSource7.Value = this.LedgerMainTBLBindingSource4;
            reportDataSource8.Name = "Party";
            reportDataSource8.Value = this.LedgerHeadTblBindingSource;
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource2);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource3);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource4);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource5);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource6);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource7);
            this.ReportViewer1.LocalReport.DataSources.Add(reportDataSource8);
            this.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.BillWise.rdlc";
            this.ReportViewer1.Location = new global::System.Drawing.Point(31, 148);
            this.ReportViewer1.Name = "ReportViewer1";
            this.ReportViewer1.ServerReport.BearerToken = null;
            this.ReportViewer1.Size = new global::System.Drawing.Size(372, 258);
            this.ReportViewer1.TabIndex = 350;
            //
            // RptBranchTextBox
            //
            this.RptBranchTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "RptBranch", true));
            this.RptBranchTextBox.Location = new global::System.Drawing.Point(105, 15);
            this.RptBranchTextBox.Name = "RptBranchTextBox";
            this.RptBranchTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.RptBranchTextBox.TabIndex = 351;
            //
            // RptTittleTextBox
            //
            this.RptTittleTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.ReportTittleBindingSource, "RptTittle", true));
            this.RptTittleTextBox.Location = new global::System.Drawing.Point(105, 40);
            this.RptTittleTextBox.Name = "RptTittleTextBox";
            this.RptTittleTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.RptTittleTextBox.TabIndex = 352;
            //
            // Panel165
            //
            this.Panel165.Controls.Add(LedNameLabel);
            this.Panel165.Controls.Add(this.Panel3);
            this.Panel165.Controls.Add(this.LedNameTextBox);
            this.Panel165.Controls.Add(this.PartyGroupTxt);
            this.Panel165.Controls.Add(this.RptBranchTextBox);
            this.Panel165.Controls.Add(RptTittleLabel);
            this.Panel165.Controls.Add(RptBranchLabel);
            this.Panel165.Controls.Add(this.RptTittleTextBox);
            this.Panel165.Controls.Add(this.CompanyTBLDataGridView);
            this.Panel165.Location = new global::System.Drawing.Point(3, 3);
            this.Panel165.Name = "Panel165";
            this.Panel165.Size = new global::System.Drawing.Size(20, 18);
            this.Panel165.TabIndex = 353;
            //
            // Panel3
            //
            this.Panel3.Controls.Add(this.Button8);
            this.Panel3.Controls.Add(this.Button9);
            this.Panel3.Controls.Add(this.Button10);
            this.Panel3.Controls.Add(this.NinetyOneAbowGrid);
            this.Panel3.Controls.Add(this.ThirtyOnetToSixtyStart);
            this.Panel3.Controls.Add(this.SixtyoneToNinentyGrid);
            this.Panel3.Controls.Add(this.ThirtyOnetToSixtyEnd);
            this.Panel3.Controls.Add(this.ThirtyOneToSixtyGrid);
            this.Panel3.Controls.Add(this.Button1);
            this.Panel3.Controls.Add(this.SixtyOneToNinetyStart);
            this.Panel3.Controls.Add(this.ZeroToThirtyStart);
            this.Panel3.Controls.Add(this.zeroToThirtyGrid);
            this.Panel3.Controls.Add(this.ZeroToThirtyEnd);
            this.Panel3.Controls.Add(this.SixtyOneToNinetyEnd);
            this.Panel3.Controls.Add(this.NinetyOneAbowEnd);
            this.Panel3.Controls.Add(this.NinetyOneAbowStart);
            this.Panel3.Location = new global::System.Drawing.Point(29, 78);
            this.Panel3.Name = "Panel3";
            this.Panel3.Size = new global::System.Drawing.Size(56, 17);
            this.Panel3.TabIndex = 363;
            //
            // Button8
            //
            this.Button8.BackColor = global::System.Drawing.Color.CadetBlue;
            this.Button8.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button8.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button8.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button8.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button8.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button8.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button8.ForeColor = global::System.Drawing.Color.White;
            this.Button8.Location = new global::System.Drawing.Point(517, 137);
            this.Button8.Name = "Button8";
            this.Button8.Size = new global::System.Drawing.Size(59, 46);
            this.Button8.TabIndex = 576;
            this.Button8.Text = "31 to 60";
            this.Button8.UseVisualStyleBackColor = false;
            //
            // Button9
            //
            this.Button9.BackColor = global::System.Drawing.Color.CadetBlue;
            this.Button9.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button9.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button9.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button9.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button9.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button9.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button9.ForeColor = global::System.Drawing.Color.White;
            this.Button9.Location = new global::System.Drawing.Point(256, 200);
            this.Button9.Name = "Button9";
            this.Button9.Size = new global::System.Drawing.Size(59, 46);
            this.Button9.TabIndex = 577;
            this.Button9.Text = "61 to 90";
            this.Button9.UseVisualStyleBackColor = false;
            //
            // Button10
            //
            this.Button10.BackColor = global::System.Drawing.Color.CadetBlue;
            this.Button10.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button10.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button10.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button10.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button10.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button10.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button10.ForeColor = global::System.Drawing.Color.White;
            this.Button10.Location = new global::System.Drawing.Point(179, 119);
            this.Button10.Name = "Button10";
            this.Button10.Size = new global::System.Drawing.Size(59, 46);
            this.Button10.TabIndex = 578;
            this.Button10.Text = "90 abow";
            this.Button10.UseVisualStyleBackColor = false;
            //
            // NinetyOneAbowGrid
            //
            this.NinetyOneAbowGrid.AutoGenerateColumns = false;
            this.NinetyOneAbowGrid.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.NinetyOneAbowGrid.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn32 });
            this.NinetyOneAbowGrid.DataSource = this.LedgerMainTBLBindingSource4;
            this.NinetyOneAbowGrid.Location = new global::System.Drawing.Point(590, 329);
            this.NinetyOneAbowGrid.Name = "NinetyOneAbowGrid";
            this.NinetyOneAbowGrid.Size = new global::System.Drawing.Size(181, 74);
            this.NinetyOneAbowGrid.TabIndex = 362;
            //
            // DataGridViewTextBoxColumn32
            //
            this.DataGridViewTextBoxColumn32.DataPropertyName = "LedDate";
            this.DataGridViewTextBoxColumn32.HeaderText = "LedDate";
            this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            //
            // ThirtyOnetToSixtyStart
            //
            this.ThirtyOnetToSixtyStart.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.ThirtyOnetToSixtyStart.Location = new global::System.Drawing.Point(403, 137);
            this.ThirtyOnetToSixtyStart.Name = "ThirtyOnetToSixtyStart";
            this.ThirtyOnetToSixtyStart.Size = new global::System.Drawing.Size(109, 20);
            this.ThirtyOnetToSixtyStart.TabIndex = 359;
            //
            // SixtyoneToNinentyGrid
            //
            this.SixtyoneToNinentyGrid.AutoGenerateColumns = false;
            this.SixtyoneToNinentyGrid.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.SixtyoneToNinentyGrid.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn31 });
            this.SixtyoneToNinentyGrid.DataSource = this.LedgerMainTBLBindingSource3;
            this.SixtyoneToNinentyGrid.Location = new global::System.Drawing.Point(403, 329);
            this.SixtyoneToNinentyGrid.Name = "SixtyoneToNinentyGrid";
            this.SixtyoneToNinentyGrid.Size = new global::System.Drawing.Size(181, 74);
            this.SixtyoneToNinentyGrid.TabIndex = 361;
            //
            // DataGridViewTextBoxColumn31
            //
            this.DataGridViewTextBoxColumn31.DataPropertyName = "LedDate";
            this.DataGridViewTextBoxColumn31.HeaderText = "LedDate";
            this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            //
            // ThirtyOnetToSixtyEnd
            //
            this.ThirtyOnetToSixtyEnd.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.ThirtyOnetToSixtyEnd.Location = new global::System.Drawing.Point(403, 163);
            this.ThirtyOnetToSixtyEnd.Name = "ThirtyOnetToSixtyEnd";
            this.ThirtyOnetToSixtyEnd.Size = new global::System.Drawing.Size(109, 20);
            this.ThirtyOnetToSixtyEnd.TabIndex = 360;
            //
            // ThirtyOneToSixtyGrid
            //
            this.ThirtyOneToSixtyGrid.AutoGenerateColumns = false;
            this.ThirtyOneToSixtyGrid.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.ThirtyOneToSixtyGrid.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn30 });
            this.ThirtyOneToSixtyGrid.DataSource = this.LedgerMainTBLBindingSource2;
            this.ThirtyOneToSixtyGrid.Location = new global::System.Drawing.Point(216, 329);
            this.ThirtyOneToSixtyGrid.Name = "ThirtyOneToSixtyGrid";
            this.ThirtyOneToSixtyGrid.Size = new global::System.Drawing.Size(181, 74);
            this.ThirtyOneToSixtyGrid.TabIndex = 360;
            //
            // DataGridViewTextBoxColumn30
            //
            this.DataGridViewTextBoxColumn30.DataPropertyName = "LedDate";
            this.DataGridViewTextBoxColumn30.HeaderText = "LedDate";
            this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            //
            // Button1
            //
            this.Button1.BackColor = global::System.Drawing.Color.CadetBlue;
            this.Button1.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button1.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button1.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button1.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.DarkGoldenrod;
            this.Button1.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button1.ForeColor = global::System.Drawing.Color.White;
            this.Button1.Location = new global::System.Drawing.Point(518, 200);
            this.Button1.Name = "Button1";
            this.Button1.Size = new global::System.Drawing.Size(59, 46);
            this.Button1.TabIndex = 358;
            this.Button1.Text = "0 to 30";
            this.Button1.UseVisualStyleBackColor = false;
            //
            // SixtyOneToNinetyStart
            //
            this.SixtyOneToNinetyStart.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.SixtyOneToNinetyStart.Location = new global::System.Drawing.Point(142, 200);
            this.SixtyOneToNinetyStart.Name = "SixtyOneToNinetyStart";
            this.SixtyOneToNinetyStart.Size = new global::System.Drawing.Size(109, 20);
            this.SixtyOneToNinetyStart.TabIndex = 361;
            //
            // ZeroToThirtyStart
            //
            this.ZeroToThirtyStart.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.ZeroToThirtyStart.Location = new global::System.Drawing.Point(403, 200);
            this.ZeroToThirtyStart.Name = "ZeroToThirtyStart";
            this.ZeroToThirtyStart.Size = new global::System.Drawing.Size(109, 20);
            this.ZeroToThirtyStart.TabIndex = 356;
            //
            // zeroToThirtyGrid
            //
            this.zeroToThirtyGrid.AutoGenerateColumns = false;
            this.zeroToThirtyGrid.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.zeroToThirtyGrid.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn34 });
            this.zeroToThirtyGrid.DataSource = this.LedgerMainTBLBindingSource1;
            this.zeroToThirtyGrid.Location = new global::System.Drawing.Point(29, 329);
            this.zeroToThirtyGrid.Name = "zeroToThirtyGrid";
            this.zeroToThirtyGrid.Size = new global::System.Drawing.Size(181, 74);
            this.zeroToThirtyGrid.TabIndex = 0;
            //
            // DataGridViewTextBoxColumn34
            //
            this.DataGridViewTextBoxColumn34.DataPropertyName = "LedDate";
            this.DataGridViewTextBoxColumn34.HeaderText = "LedDate";
            this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            //
            // ZeroToThirtyEnd
            //
            this.ZeroToThirtyEnd.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.ZeroToThirtyEnd.Location = new global::System.Drawing.Point(403, 226);
            this.ZeroToThirtyEnd.Name = "ZeroToThirtyEnd";
            this.ZeroToThirtyEnd.Size = new global::System.Drawing.Size(109, 20);
            this.ZeroToThirtyEnd.TabIndex = 357;
            //
            // SixtyOneToNinetyEnd
            //
            this.SixtyOneToNinetyEnd.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.SixtyOneToNinetyEnd.Location = new global::System.Drawing.Point(142, 226);
            this.SixtyOneToNinetyEnd.Name = "SixtyOneToNinetyEnd";
            this.SixtyOneToNinetyEnd.Size = new global::System.Drawing.Size(109, 20);
            this.SixtyOneToNinetyEnd.TabIndex = 362;
            //
            // NinetyOneAbowEnd
            //
            this.NinetyOneAbowEnd.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.NinetyOneAbowEnd.Location = new global::System.Drawing.Point(65, 145);
            this.NinetyOneAbowEnd.Name = "NinetyOneAbowEnd";
            this.NinetyOneAbowEnd.Size = new global::System.Drawing.Size(109, 20);
            this.NinetyOneAbowEnd.TabIndex = 364;
            //
            // NinetyOneAbowStart
            //
            this.NinetyOneAbowStart.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.NinetyOneAbowStart.Location = new global::System.Drawing.Point(65, 119);
            this.NinetyOneAbowStart.Name = "NinetyOneAbowStart";
            this.NinetyOneAbowStart.Size = new global::System.Drawing.Size(109, 20);
            this.NinetyOneAbowStart.TabIndex = 363;
            //
            // LedNameTextBox
            //
            this.LedNameTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.LedgerHeadTblBindingSource, "LedName", true));
            this.LedNameTextBox.Location = new global::System.Drawing.Point(94, 124);
            this.LedNameTextBox.Name = "LedNameTextBox";
            this.LedNameTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.LedNameTextBox.TabIndex = 570;
            //
            // PartyGroupTxt
            //
            this.PartyGroupTxt.Location = new global::System.Drawing.Point(29, 160);
            this.PartyGroupTxt.Name = "PartyGroupTxt";
            this.PartyGroupTxt.Size = new global::System.Drawing.Size(154, 20);
            this.PartyGroupTxt.TabIndex = 580;
            //
            // CheckBox1
            //
            this.CheckBox1.AutoSize = true;
            this.CheckBox1.Location = new global::System.Drawing.Point(11, 44);
            this.CheckBox1.Name = "CheckBox1";
            this.CheckBox1.Size = new global::System.Drawing.Size(138, 17);
            this.CheckBox1.TabIndex = 588;
            this.CheckBox1.Text = "Show Journal Vouchers";
            this.CheckBox1.UseVisualStyleBackColor = true;
            //
            // AllCheck
            //
            this.AllCheck.AutoSize = true;
            this.AllCheck.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.AllCheck.ForeColor = global::System.Drawing.Color.White;
            this.AllCheck.Location = new global::System.Drawing.Point(77, 66);
            this.AllCheck.Name = "AllCheck";
            this.AllCheck.Size = new global::System.Drawing.Size(37, 17);
            this.AllCheck.TabIndex = 577;
            this.AllCheck.Text = "All";
            this.AllCheck.UseVisualStyleBackColor = false;
            //
            // BranchCombo
            //
            this.BranchCombo.AutoCompleteMode = global::System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            this.BranchCombo.AutoCompleteSource = global::System.Windows.Forms.AutoCompleteSource.ListItems;
            this.BranchCombo.BackColor = global::System.Drawing.Color.White;
            this.BranchCombo.DataSource = this.BranchHeadTblBindingSource;
            this.BranchCombo.DisplayMember = "BranchName";
            this.BranchCombo.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.BranchCombo.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 11.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.BranchCombo.ForeColor = global::System.Drawing.Color.Black;
            this.BranchCombo.FormattingEnabled = true;
            this.BranchCombo.Location = new global::System.Drawing.Point(119, 61);
            this.BranchCombo.Name = "BranchCombo";
            this.BranchCombo.Size = new global::System.Drawing.Size(136, 26);
            this.BranchCombo.TabIndex = 576;
            //
            // BranchHeadTblBindingSource
            //
            this.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            this.BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // Button11
            //
            this.Button11.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button11.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.Button11.FlatAppearance.BorderSize = 0;
            this.Button11.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button11.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button11.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button11.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button11.ForeColor = global::System.Drawing.Color.White;
            this.Button11.Location = new global::System.Drawing.Point(11, 61);
            this.Button11.Name = "Button11";
            this.Button11.Size = new global::System.Drawing.Size(108, 26);
            this.Button11.TabIndex = 578;
            this.Button11.Text = "Branch";
            this.Button11.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button11.UseVisualStyleBackColor = false;
            //
            // Button7
            //
            this.Button7.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button7.FlatAppearance.BorderColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button7.FlatAppearance.BorderSize = 0;
            this.Button7.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button7.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button7.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button7.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button7.ForeColor = global::System.Drawing.Color.White;
            this.Button7.Location = new global::System.Drawing.Point(11, 159);
            this.Button7.Name = "Button7";
            this.Button7.Size = new global::System.Drawing.Size(74, 26);
            this.Button7.TabIndex = 575;
            this.Button7.Text = "End Date";
            this.Button7.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button7.UseVisualStyleBackColor = false;
            //
            // Button2
            //
            this.Button2.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button2.FlatAppearance.BorderColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button2.FlatAppearance.BorderSize = 0;
            this.Button2.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button2.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button2.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button2.ForeColor = global::System.Drawing.Color.White;
            this.Button2.Location = new global::System.Drawing.Point(13, 30);
            this.Button2.Name = "Button2";
            this.Button2.Size = new global::System.Drawing.Size(74, 21);
            this.Button2.TabIndex = 574;
            this.Button2.Text = "Template";
            this.Button2.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button2.UseVisualStyleBackColor = false;
            //
            // StartDate
            //
            this.StartDate.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.StartDate.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.StartDate.Location = new global::System.Drawing.Point(84, 127);
            this.StartDate.Name = "StartDate";
            this.StartDate.Size = new global::System.Drawing.Size(171, 26);
            this.StartDate.TabIndex = 354;
            //
            // EndDate
            //
            this.EndDate.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.EndDate.Format = global::System.Windows.Forms.DateTimePickerFormat.Short;
            this.EndDate.Location = new global::System.Drawing.Point(84, 159);
            this.EndDate.Name = "EndDate";
            this.EndDate.Size = new global::System.Drawing.Size(171, 26);
            this.EndDate.TabIndex = 355;
            //
            // Button6
            //
            this.Button6.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button6.FlatAppearance.BorderColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button6.FlatAppearance.BorderSize = 0;
            this.Button6.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button6.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button6.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button6.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button6.ForeColor = global::System.Drawing.Color.White;
            this.Button6.Location = new global::System.Drawing.Point(11, 127);
            this.Button6.Name = "Button6";
            this.Button6.Size = new global::System.Drawing.Size(74, 26);
            this.Button6.TabIndex = 573;
            this.Button6.Text = "Start Date";
            this.Button6.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button6.UseVisualStyleBackColor = false;
            //
            // Panel2
            //
            this.Panel2.BackColor = global::System.Drawing.Color.White;
            this.Panel2.Controls.Add(this.Panel5);
            this.Panel2.Controls.Add(this.Panel10);
            this.Panel2.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Panel2.Location = new global::System.Drawing.Point(273, 0);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new global::System.Drawing.Size(1034, 55);
            this.Panel2.TabIndex = 355;
            //
            // Panel5
            //
            this.Panel5.Controls.Add(this.ToExcel);
            this.Panel5.Controls.Add(this.Button5);
            this.Panel5.Controls.Add(this.Button13);
            this.Panel5.Controls.Add(this.PrintBtn);
            this.Panel5.Controls.Add(this.Button14);
            this.Panel5.Controls.Add(this.Panel12);
            this.Panel5.Dock = global::System.Windows.Forms.DockStyle.Left;
            this.Panel5.Location = new global::System.Drawing.Point(0, 0);
            this.Panel5.Name = "Panel5";
            this.Panel5.Size = new global::System.Drawing.Size(430, 55);
            this.Panel5.TabIndex = 396;
            //
            // ToExcel
            //
            this.ToExcel.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.ToExcel.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.ToExcel.FlatAppearance.BorderSize = 0;
            this.ToExcel.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.ToExcel.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.ToExcel.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.ToExcel.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ToExcel.ForeColor = global::System.Drawing.Color.White;
            this.ToExcel.Image = (global::System.Drawing.Image)resources.GetObject("ToExcel.Image");
            this.ToExcel.Location = new global::System.Drawing.Point(58, 6);
            this.ToExcel.Name = "ToExcel";
            this.ToExcel.Size = new global::System.Drawing.Size(45, 45);
            this.ToExcel.TabIndex = 22262;
            this.ToExcel.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.ToExcel.UseVisualStyleBackColor = false;
            //
            // Button5
            //
            this.Button5.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button5.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button5.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button5.FlatAppearance.BorderSize = 0;
            this.Button5.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.Button5.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.Button5.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button5.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button5.ForeColor = global::System.Drawing.Color.White;
            this.Button5.Image = (global::System.Drawing.Image)resources.GetObject("Button5.Image");
            this.Button5.Location = new global::System.Drawing.Point(152, 6);
            this.Button5.Name = "Button5";
            this.Button5.Size = new global::System.Drawing.Size(45, 45);
            this.Button5.TabIndex = 455;
            this.Button5.TextAlign = global::System.Drawing.ContentAlignment.BottomCenter;
            this.ToolTip1.SetToolTip(this.Button5, "Open Selected Voucher");
            this.Button5.UseVisualStyleBackColor = false;
            //
            // Button13
            //
            this.Button13.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button13.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button13.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button13.FlatAppearance.BorderSize = 0;
            this.Button13.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.Button13.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.Button13.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button13.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button13.ForeColor = global::System.Drawing.Color.White;
            this.Button13.Image = (global::System.Drawing.Image)resources.GetObject("Button13.Image");
            this.Button13.Location = new global::System.Drawing.Point(199, 6);
            this.Button13.Name = "Button13";
            this.Button13.Size = new global::System.Drawing.Size(45, 45);
            this.Button13.TabIndex = 454;
            this.Button13.TextAlign = global::System.Drawing.ContentAlignment.BottomCenter;
            this.ToolTip1.SetToolTip(this.Button13, "Statement Lock");
            this.Button13.UseVisualStyleBackColor = false;
            //
            // PrintBtn
            //
            this.PrintBtn.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.PrintBtn.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.PrintBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.PrintBtn.FlatAppearance.BorderSize = 0;
            this.PrintBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.PrintBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.PrintBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.PrintBtn.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.PrintBtn.ForeColor = global::System.Drawing.Color.White;
            this.PrintBtn.Image = (global::System.Drawing.Image)resources.GetObject("PrintBtn.Image");
            this.PrintBtn.Location = new global::System.Drawing.Point(11, 6);
            this.PrintBtn.Name = "PrintBtn";
            this.PrintBtn.Size = new global::System.Drawing.Size(45, 45);
            this.PrintBtn.TabIndex = 452;
            this.PrintBtn.TextAlign = global::System.Drawing.ContentAlignment.BottomCenter;
            this.ToolTip1.SetToolTip(this.PrintBtn, "Print Statement");
            this.PrintBtn.UseVisualStyleBackColor = false;
            //
            // Button14
            //
            this.Button14.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.Button14.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button14.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            this.Button14.FlatAppearance.BorderSize = 0;
            this.Button14.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.Button14.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.Button14.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button14.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Button14.ForeColor = global::System.Drawing.Color.White;
            this.Button14.Image = (global::System.Drawing.Image)resources.GetObject("Button14.Image");
            this.Button14.Location = new global::System.Drawing.Point(105, 6);
            this.Button14.Name = "Button14";
            this.Button14.Size = new global::System.Drawing.Size(45, 45);
            this.Button14.TabIndex = 453;
            this.Button14.TextAlign = global::System.Drawing.ContentAlignment.BottomCenter;
            this.ToolTip1.SetToolTip(this.Button14, "Select Ledger");
            this.Button14.UseVisualStyleBackColor = false;
            //
            // Panel12
            //
            this.Panel12.Dock = global::System.Windows.Forms.DockStyle.Left;
            this.Panel12.Location = new global::System.Drawing.Point(0, 0);
            this.Panel12.Name = "Panel12";
            this.Panel12.Size = new global::System.Drawing.Size(10, 55);
            this.Panel12.TabIndex = 448;
            //
            // Panel10
            //
            this.Panel10.Controls.Add(this.Button4);
            this.Panel10.Controls.Add(this.CloseBtn);
            this.Panel10.Dock = global::System.Windows.Forms.DockStyle.Right;
            this.Panel10.Location = new global::System.Drawing.Point(611, 0);
            this.Panel10.Name = "Panel10";
            this.Panel10.Size = new global::System.Drawing.Size(423, 55);
            this.Panel10.TabIndex = 395;
            //
            // Button4
            //
            this.Button4.BackColor = global::System.Drawing.Color.White;
            this.Button4.Dock = global::System.Windows.Forms.DockStyle.Right;
            this.Button4.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.Button4.FlatAppearance.BorderSize = 0;
            this.Button4.FlatAppearance.MouseDownBackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.Button4.FlatAppearance.MouseOverBackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.Button4.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button4.Font = new global::System.Drawing.Font("Impact", 12F, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button4.ForeColor = global::System.Drawing.Color.Black;
            this.Button4.Location = new global::System.Drawing.Point(297, 0);
            this.Button4.Name = "Button4";
            this.Button4.Size = new global::System.Drawing.Size(42, 55);
            this.Button4.TabIndex = 393;
            this.Button4.Text = "_";
            this.Button4.UseVisualStyleBackColor = false;
            //
            // CloseBtn
            //
            this.CloseBtn.BackColor = global::System.Drawing.Color.White;
            this.CloseBtn.Dock = global::System.Windows.Forms.DockStyle.Right;
            this.CloseBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.CloseBtn.FlatAppearance.BorderSize = 0;
            this.CloseBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.CloseBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.CloseBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.CloseBtn.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.CloseBtn.ForeColor = global::System.Drawing.Color.Black;
            this.CloseBtn.Location = new global::System.Drawing.Point(339, 0);
            this.CloseBtn.Name = "CloseBtn";
            this.CloseBtn.Size = new global::System.Drawing.Size(84, 55);
            this.CloseBtn.TabIndex = 392;
            this.CloseBtn.Text = "X";
            this.CloseBtn.UseVisualStyleBackColor = false;
            //
            // MoveLbl
            //
            this.MoveLbl.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.MoveLbl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.MoveLbl.Font = new global::System.Drawing.Font("Arial", 15.75F, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.MoveLbl.ForeColor = global::System.Drawing.Color.Black;
            this.MoveLbl.Location = new global::System.Drawing.Point(0, 0);
            this.MoveLbl.Name = "MoveLbl";
            this.MoveLbl.Size = new global::System.Drawing.Size(267, 26);
            this.MoveLbl.TabIndex = 443;
            this.MoveLbl.Text = "Statement Of Accounts";
            this.MoveLbl.TextAlign = global::System.Drawing.ContentAlignment.TopCenter;
            //
            // RectangleShape2
            //
            this.RectangleShape2.BackColor = global::System.Drawing.Color.Transparent;
            this.RectangleShape2.BorderColor = global::System.Drawing.Color.CadetBlue;
            this.RectangleShape2.BorderWidth = 6;
            this.RectangleShape2.Location = new global::System.Drawing.Point(1318, 210);
            this.RectangleShape2.Name = "RectangleShape2";
            this.RectangleShape2.Size = new global::System.Drawing.Size(57, 18);
            //
            // ShapeContainer1
            //
            this.ShapeContainer1.Location = new global::System.Drawing.Point(0, 0);
            this.ShapeContainer1.Margin = new global::System.Windows.Forms.Padding(0);
            this.ShapeContainer1.Name = "ShapeContainer1";
            this.ShapeContainer1.Shapes.AddRange(new global::Microsoft.VisualBasic.PowerPacks.Shape[] { this.RectangleShape2 });
            this.ShapeContainer1.Size = new global::System.Drawing.Size(1307, 726);
            this.ShapeContainer1.TabIndex = 356;
            this.ShapeContainer1.TabStop = false;
            //
            // FillByLedLedgerNameLedBranchLedStatusToolStrip
            //
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.LedLedgerNameToolStripLabel, this.LedLedgerNameToolStripTextBox, this.LedBranchToolStripLabel, this.LedBranchToolStripTextBox, this.LedStatusToolStripLabel, this.LedStatusToolStripTextBox, this.FillByLedLedgerNameLedBranchLedStatusToolStripButton });
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.Name = "FillByLedLedgerNameLedBranchLedStatusToolStrip";
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.Size = new global::System.Drawing.Size(1309, 25);
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.TabIndex = 357;
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.Text = "FillByLedLedgerNameLedBranchLedStatusToolStrip";
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.Visible = false;
            //
            // LedLedgerNameToolStripLabel
            //
            this.LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel";
            this.LedLedgerNameToolStripLabel.Size = new global::System.Drawing.Size(97, 22);
            this.LedLedgerNameToolStripLabel.Text = "LedLedgerName:";
            //
            // LedLedgerNameToolStripTextBox
            //
            this.LedLedgerNameToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox";
            this.LedLedgerNameToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            //
            // LedBranchToolStripLabel
            //
            this.LedBranchToolStripLabel.Name = "LedBranchToolStripLabel";
            this.LedBranchToolStripLabel.Size = new global::System.Drawing.Size(66, 22);
            this.LedBranchToolStripLabel.Text = "LedBranch:";
            //
            // LedBranchToolStripTextBox
            //
            this.LedBranchToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox";
            this.LedBranchToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            //
            // LedStatusToolStripLabel
            //
            this.LedStatusToolStripLabel.Name = "LedStatusToolStripLabel";
            this.LedStatusToolStripLabel.Size = new global::System.Drawing.Size(61, 22);
            this.LedStatusToolStripLabel.Text = "LedStatus:";
            //
            // LedStatusToolStripTextBox
            //
            this.LedStatusToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox";
            this.LedStatusToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            //
            // FillByLedLedgerNameLedBranchLedStatusToolStripButton
            //
            this.FillByLedLedgerNameLedBranchLedStatusToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Name = "FillByLedLedgerNameLedBranchLedStatusToolStripButton";
            this.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Size = new global::System.Drawing.Size(233, 22);
            this.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Text = "FillByLedLedgerNameLedBranchLedStatus";
            //
            // TransactionSingleTBLTableAdapter
            //
            this.TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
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
            this.TableAdapterManager.ChartOfAccountsTableAdapter = null;
            this.TableAdapterManager.CLTraItmRptTableAdapter = null;
            this.TableAdapterManager.CLTraSingleRptTableAdapter = null;
            this.TableAdapterManager.CompanyTBLTableAdapter = this.CompanyTBLTableAdapter;
            this.TableAdapterManager.CounterClossingTableAdapter = null;
            this.TableAdapterManager.CounterTrSummaryTableAdapter = null;
            this.TableAdapterManager.CounterUserLoginTableAdapter = null;
            this.TableAdapterManager.CountryListTBLTableAdapter = null;
            this.TableAdapterManager.CurrencyHeadTableAdapter = null;
            this.TableAdapterManager.CusTAndCTableAdapter = null;
            this.TableAdapterManager.DataEntryUpdTableAdapter = null;
            this.TableAdapterManager.DaySummaryCategoryTableAdapter = null;
            this.TableAdapterManager.DaySummaryItemTableAdapter = null;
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
            this.TableAdapterManager.LedgerMainTBLTableAdapter = this.LedgerMainTBLTableAdapter;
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
            this.TableAdapterManager.ReportTittleTableAdapter = this.ReportTittleTableAdapter;
            this.TableAdapterManager.SectionsTBLTableAdapter = null;
            this.TableAdapterManager.SerialsLedTBLTableAdapter = null;
            this.TableAdapterManager.SerialsTBLTableAdapter = null;
            this.TableAdapterManager.ShiftsTableAdapter = null;
            this.TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            this.TableAdapterManager.SMSStoreTBLTableAdapter = null;
            this.TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            this.TableAdapterManager.StateListTBLTableAdapter = null;
            this.TableAdapterManager.StkRptWidthRpTableAdapter = null;
            this.TableAdapterManager.StockLocationHeadTableAdapter = null;
            this.TableAdapterManager.StockOrderRequestTableAdapter = null;
            this.TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
            this.TableAdapterManager.SummariseSingleRptTableAdapter = null;
            this.TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            this.TableAdapterManager.TaxHeadTblTableAdapter = null;
            this.TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            this.TableAdapterManager.TradingAccountTableAdapter = null;
            this.TableAdapterManager.TransactionSingleTBLTableAdapter = this.TransactionSingleTBLTableAdapter;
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
            // CompanyTBLTableAdapter
            //
            this.CompanyTBLTableAdapter.ClearBeforeFill = true;
            //
            // LedgerMainTBLTableAdapter
            //
            this.LedgerMainTBLTableAdapter.ClearBeforeFill = true;
            //
            // ReportTittleTableAdapter
            //
            this.ReportTittleTableAdapter.ClearBeforeFill = true;
            //
            // FillByLedLedgerNameLedBranchToolStrip
            //
            this.FillByLedLedgerNameLedBranchToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.LedLedgerNameToolStripLabel1, this.LedLedgerNameToolStripTextBox1, this.LedBranchToolStripLabel1, this.LedBranchToolStripTextBox1, this.FillByLedLedgerNameLedBranchToolStripButton });
            this.FillByLedLedgerNameLedBranchToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByLedLedgerNameLedBranchToolStrip.Name = "FillByLedLedgerNameLedBranchToolStrip";
            this.FillByLedLedgerNameLedBranchToolStrip.Size = new global::System.Drawing.Size(1309, 25);
            this.FillByLedLedgerNameLedBranchToolStrip.TabIndex = 358;
            this.FillByLedLedgerNameLedBranchToolStrip.Text = "FillByLedLedgerNameLedBranchToolStrip";
            this.FillByLedLedgerNameLedBranchToolStrip.Visible = false;
            //
            // LedLedgerNameToolStripLabel1
            //
            this.LedLedgerNameToolStripLabel1.Name = "LedLedgerNameToolStripLabel1";
            this.LedLedgerNameToolStripLabel1.Size = new global::System.Drawing.Size(97, 22);
            this.LedLedgerNameToolStripLabel1.Text = "LedLedgerName:";
            //
            // LedLedgerNameToolStripTextBox1
            //
            this.LedLedgerNameToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1";
            this.LedLedgerNameToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
            //
            // LedBranchToolStripLabel1
            //
            this.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1";
            this.LedBranchToolStripLabel1.Size = new global::System.Drawing.Size(66, 22);
            this.LedBranchToolStripLabel1.Text = "LedBranch:";
            //
            // LedBranchToolStripTextBox1
            //
            this.LedBranchToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1";
            this.LedBranchToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
            //
            // FillByLedLedgerNameLedBranchToolStripButton
            //
            this.FillByLedLedgerNameLedBranchToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByLedLedgerNameLedBranchToolStripButton.Name = "FillByLedLedgerNameLedBranchToolStripButton";
            this.FillByLedLedgerNameLedBranchToolStripButton.Size = new global::System.Drawing.Size(182, 22);
            this.FillByLedLedgerNameLedBranchToolStripButton.Text = "FillByLedLedgerNameLedBranch";
            //
            // FillByLedLedgerNameLedStatusToolStrip
            //
            this.FillByLedLedgerNameLedStatusToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.LedLedgerNameToolStripLabel2, this.LedLedgerNameToolStripTextBox2, this.LedStatusToolStripLabel1, this.LedStatusToolStripTextBox1, this.FillByLedLedgerNameLedStatusToolStripButton });
            this.FillByLedLedgerNameLedStatusToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByLedLedgerNameLedStatusToolStrip.Name = "FillByLedLedgerNameLedStatusToolStrip";
            this.FillByLedLedgerNameLedStatusToolStrip.Size = new global::System.Drawing.Size(1309, 25);
            this.FillByLedLedgerNameLedStatusToolStrip.TabIndex = 359;
            this.FillByLedLedgerNameLedStatusToolStrip.Text = "FillByLedLedgerNameLedStatusToolStrip";
            this.FillByLedLedgerNameLedStatusToolStrip.Visible = false;
            //
            // LedLedgerNameToolStripLabel2
            //
            this.LedLedgerNameToolStripLabel2.Name = "LedLedgerNameToolStripLabel2";
            this.LedLedgerNameToolStripLabel2.Size = new global::System.Drawing.Size(97, 22);
            this.LedLedgerNameToolStripLabel2.Text = "LedLedgerName:";
            //
            // LedLedgerNameToolStripTextBox2
            //
            this.LedLedgerNameToolStripTextBox2.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedLedgerNameToolStripTextBox2.Name = "LedLedgerNameToolStripTextBox2";
            this.LedLedgerNameToolStripTextBox2.Size = new global::System.Drawing.Size(100, 25);
            //
            // LedStatusToolStripLabel1
            //
            this.LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1";
            this.LedStatusToolStripLabel1.Size = new global::System.Drawing.Size(61, 22);
            this.LedStatusToolStripLabel1.Text = "LedStatus:";
            //
            // LedStatusToolStripTextBox1
            //
            this.LedStatusToolStripTextBox1.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1";
            this.LedStatusToolStripTextBox1.Size = new global::System.Drawing.Size(100, 25);
            //
            // FillByLedLedgerNameLedStatusToolStripButton
            //
            this.FillByLedLedgerNameLedStatusToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByLedLedgerNameLedStatusToolStripButton.Name = "FillByLedLedgerNameLedStatusToolStripButton";
            this.FillByLedLedgerNameLedStatusToolStripButton.Size = new global::System.Drawing.Size(177, 22);
            this.FillByLedLedgerNameLedStatusToolStripButton.Text = "FillByLedLedgerNameLedStatus";
            //
            // ContextMenuStrip1
            //
            this.ContextMenuStrip1.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.ReDesignTemplateToolStripMenuItem, this.ImportNewTemplatesFromStoreToolStripMenuItem, this.ImportTemplatesFromFileToolStripMenuItem, this.CopyTemplateToolStripMenuItem, this.DeleteTemplateToolStripMenuItem, this.RefreshTemplateToolStripMenuItem });
            this.ContextMenuStrip1.Name = "ContextMenuStrip1";
            this.ContextMenuStrip1.Size = new global::System.Drawing.Size(255, 136);
            //
            // ReDesignTemplateToolStripMenuItem
            //
            this.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem";
            this.ReDesignTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(254, 22);
            this.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template";
            //
            // ImportNewTemplatesFromStoreToolStripMenuItem
            //
            this.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem";
            this.ImportNewTemplatesFromStoreToolStripMenuItem.Size = new global::System.Drawing.Size(254, 22);
            this.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store";
            //
            // ImportTemplatesFromFileToolStripMenuItem
            //
            this.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem";
            this.ImportTemplatesFromFileToolStripMenuItem.Size = new global::System.Drawing.Size(254, 22);
            this.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File";
            //
            // CopyTemplateToolStripMenuItem
            //
            this.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem";
            this.CopyTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(254, 22);
            this.CopyTemplateToolStripMenuItem.Text = "Copy Template";
            //
            // DeleteTemplateToolStripMenuItem
            //
            this.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem";
            this.DeleteTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(254, 22);
            this.DeleteTemplateToolStripMenuItem.Text = "Delete Template";
            //
            // RefreshTemplateToolStripMenuItem
            //
            this.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem";
            this.RefreshTemplateToolStripMenuItem.Size = new global::System.Drawing.Size(254, 22);
            this.RefreshTemplateToolStripMenuItem.Text = "Refresh Template";
            //
            // BranchHeadTblTableAdapter
            //
            this.BranchHeadTblTableAdapter.ClearBeforeFill = true;
            //
            // ComboBox1
            //
            this.ComboBox1.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ComboBox1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ComboBox1.FormattingEnabled = true;
            this.ComboBox1.Items.AddRange(new object[] { "Non Settled Vouchers", "Settled Vouchers", "All Vouchers" });
            this.ComboBox1.Location = new global::System.Drawing.Point(11, 93);
            this.ComboBox1.Name = "ComboBox1";
            this.ComboBox1.Size = new global::System.Drawing.Size(244, 28);
            this.ComboBox1.TabIndex = 581;
            //
            // TableLayoutPanel1
            //
            this.TableLayoutPanel1.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.TableLayoutPanel1.ColumnCount = 1;
            this.TableLayoutPanel1.ColumnStyles.Add(new global::System.Windows.Forms.ColumnStyle(global::System.Windows.Forms.SizeType.Percent, 100F));
            this.TableLayoutPanel1.Controls.Add(this.Panel4, 0, 1);
            this.TableLayoutPanel1.Controls.Add(this.Panel14, 0, 2);
            this.TableLayoutPanel1.Controls.Add(this.Panel165, 0, 0);
            this.TableLayoutPanel1.Dock = global::System.Windows.Forms.DockStyle.Left;
            this.TableLayoutPanel1.Location = new global::System.Drawing.Point(0, 0);
            this.TableLayoutPanel1.Name = "TableLayoutPanel1";
            this.TableLayoutPanel1.RowCount = 3;
            this.TableLayoutPanel1.RowStyles.Add(new global::System.Windows.Forms.RowStyle(global::System.Windows.Forms.SizeType.Percent, 30F));
            this.TableLayoutPanel1.RowStyles.Add(new global::System.Windows.Forms.RowStyle(global::System.Windows.Forms.SizeType.Percent, 40F));
            this.TableLayoutPanel1.RowStyles.Add(new global::System.Windows.Forms.RowStyle(global::System.Windows.Forms.SizeType.Percent, 30F));
            this.TableLayoutPanel1.Size = new global::System.Drawing.Size(273, 726);
            this.TableLayoutPanel1.TabIndex = 447;
            //
            // Panel4
            //
            this.Panel4.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.Panel4.Controls.Add(this.MoveLbl);
            this.Panel4.Controls.Add(this.Button7);
            this.Panel4.Controls.Add(this.ComboBox1);
            this.Panel4.Controls.Add(this.Button3);
            this.Panel4.Controls.Add(this.StartDate);
            this.Panel4.Controls.Add(this.EndDate);
            this.Panel4.Controls.Add(this.AllCheck);
            this.Panel4.Controls.Add(this.Button6);
            this.Panel4.Controls.Add(this.Button11);
            this.Panel4.Controls.Add(this.BranchCombo);
            this.Panel4.Controls.Add(this.CheckBox1);
            this.Panel4.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.Panel4.Location = new global::System.Drawing.Point(3, 220);
            this.Panel4.Name = "Panel4";
            this.Panel4.Size = new global::System.Drawing.Size(267, 284);
            this.Panel4.TabIndex = 390;
            //
            // Panel14
            //
            this.Panel14.Controls.Add(this.BVSettleDataGridView);
            this.Panel14.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.Panel14.Location = new global::System.Drawing.Point(3, 510);
            this.Panel14.Name = "Panel14";
            this.Panel14.Size = new global::System.Drawing.Size(267, 213);
            this.Panel14.TabIndex = 567;
            //
            // BVSettleDataGridView
            //
            this.BVSettleDataGridView.AllowUserToAddRows = false;
            this.BVSettleDataGridView.AllowUserToDeleteRows = false;
            this.BVSettleDataGridView.AutoGenerateColumns = false;
            this.BVSettleDataGridView.BackgroundColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.BVSettleDataGridView.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            this.BVSettleDataGridView.CellBorderStyle = global::System.Windows.Forms.DataGridViewCellBorderStyle.None;
            this.BVSettleDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.BVSettleDataGridView.ColumnHeadersVisible = false;
            this.BVSettleDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn169, this.DataGridViewTextBoxColumn170, this.DataGridViewTextBoxColumn171, this.DataGridViewTextBoxColumn172, this.DataGridViewTextBoxColumn173, this.DataGridViewTextBoxColumn174, this.DataGridViewTextBoxColumn175 });
            this.BVSettleDataGridView.DataSource = this.BVSettleBindingSource;
            dataGridViewCellStyle1.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            dataGridViewCellStyle1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle1.ForeColor = global::System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle1.SelectionBackColor = global::System.Drawing.SystemColors.ActiveBorder;
            dataGridViewCellStyle1.SelectionForeColor = global::System.Drawing.Color.Black;
            dataGridViewCellStyle1.WrapMode = global::System.Windows.Forms.DataGridViewTriState.False;
            this.BVSettleDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
            this.BVSettleDataGridView.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.BVSettleDataGridView.Location = new global::System.Drawing.Point(0, 0);
            this.BVSettleDataGridView.Name = "BVSettleDataGridView";
            this.BVSettleDataGridView.ReadOnly = true;
            this.BVSettleDataGridView.RowHeadersVisible = false;
            this.BVSettleDataGridView.RowTemplate.Height = 26;
            this.BVSettleDataGridView.SelectionMode = global::System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.BVSettleDataGridView.Size = new global::System.Drawing.Size(267, 213);
            this.BVSettleDataGridView.TabIndex = 549;
            this.BVSettleDataGridView.Visible = false;
            //
            // DataGridViewTextBoxColumn169
            //
            this.DataGridViewTextBoxColumn169.DataPropertyName = "BWID";
            this.DataGridViewTextBoxColumn169.HeaderText = "BWID";
            this.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169";
            this.DataGridViewTextBoxColumn169.ReadOnly = true;
            this.DataGridViewTextBoxColumn169.Visible = false;
            //
            // DataGridViewTextBoxColumn170
            //
            this.DataGridViewTextBoxColumn170.DataPropertyName = "MasterVoucher";
            this.DataGridViewTextBoxColumn170.HeaderText = "Voucher";
            this.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170";
            this.DataGridViewTextBoxColumn170.ReadOnly = true;
            this.DataGridViewTextBoxColumn170.Width = 80;
            //
            // DataGridViewTextBoxColumn171
            //
            this.DataGridViewTextBoxColumn171.DataPropertyName = "MasterVCNo";
            this.DataGridViewTextBoxColumn171.HeaderText = "VC No";
            this.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171";
            this.DataGridViewTextBoxColumn171.ReadOnly = true;
            this.DataGridViewTextBoxColumn171.Width = 80;
            //
            // DataGridViewTextBoxColumn172
            //
            this.DataGridViewTextBoxColumn172.DataPropertyName = "SettledVCType";
            this.DataGridViewTextBoxColumn172.HeaderText = "Settled Vc";
            this.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172";
            this.DataGridViewTextBoxColumn172.ReadOnly = true;
            this.DataGridViewTextBoxColumn172.Visible = false;
            this.DataGridViewTextBoxColumn172.Width = 80;
            //
            // DataGridViewTextBoxColumn173
            //
            this.DataGridViewTextBoxColumn173.DataPropertyName = "SettledVCNo";
            this.DataGridViewTextBoxColumn173.HeaderText = "Settled VcNo";
            this.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173";
            this.DataGridViewTextBoxColumn173.ReadOnly = true;
            this.DataGridViewTextBoxColumn173.Visible = false;
            this.DataGridViewTextBoxColumn173.Width = 80;
            //
            // DataGridViewTextBoxColumn174
            //
            this.DataGridViewTextBoxColumn174.DataPropertyName = "SettleAmount";
            dataGridViewCellStyle2.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle2.Format = "N3";
            dataGridViewCellStyle2.NullValue = null;
            this.DataGridViewTextBoxColumn174.DefaultCellStyle = dataGridViewCellStyle2;
            this.DataGridViewTextBoxColumn174.HeaderText = "Amount";
            this.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174";
            this.DataGridViewTextBoxColumn174.ReadOnly = true;
            this.DataGridViewTextBoxColumn174.Width = 80;
            //
            // DataGridViewTextBoxColumn175
            //
            this.DataGridViewTextBoxColumn175.DataPropertyName = "Branch";
            this.DataGridViewTextBoxColumn175.HeaderText = "Branch";
            this.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175";
            this.DataGridViewTextBoxColumn175.ReadOnly = true;
            this.DataGridViewTextBoxColumn175.Visible = false;
            this.DataGridViewTextBoxColumn175.Width = 80;
            //
            // BVSettleBindingSource
            //
            this.BVSettleBindingSource.DataMember = "BVSettle";
            this.BVSettleBindingSource.DataSource = this.DordaFenDBDataSet;
            //
            // Panel1
            //
            this.Panel1.BackColor = global::System.Drawing.Color.White;
            this.Panel1.Controls.Add(this.Panel9);
            this.Panel1.Controls.Add(this.Panel11);
            this.Panel1.Dock = global::System.Windows.Forms.DockStyle.Bottom;
            this.Panel1.Location = new global::System.Drawing.Point(273, 665);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new global::System.Drawing.Size(1034, 61);
            this.Panel1.TabIndex = 448;
            //
            // Panel9
            //
            this.Panel9.Controls.Add(this.Label2);
            this.Panel9.Controls.Add(this.Label10);
            this.Panel9.Controls.Add(this.TotBillAmt);
            this.Panel9.Controls.Add(this.TotBalAmt);
            this.Panel9.Controls.Add(this.TotSettAmt);
            this.Panel9.Controls.Add(this.Label8);
            this.Panel9.Dock = global::System.Windows.Forms.DockStyle.Right;
            this.Panel9.Location = new global::System.Drawing.Point(428, 0);
            this.Panel9.Name = "Panel9";
            this.Panel9.Size = new global::System.Drawing.Size(232, 61);
            this.Panel9.TabIndex = 578;
            this.Panel9.Visible = false;
            //
            // Label2
            //
            this.Label2.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.Label2.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Label2.ForeColor = global::System.Drawing.Color.Black;
            this.Label2.Location = new global::System.Drawing.Point(8, 4);
            this.Label2.Name = "Label2";
            this.Label2.Size = new global::System.Drawing.Size(107, 15);
            this.Label2.TabIndex = 560;
            this.Label2.Text = "Total Bill Amount ";
            this.Label2.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            //
            // Label10
            //
            this.Label10.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.Label10.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Label10.ForeColor = global::System.Drawing.Color.Black;
            this.Label10.Location = new global::System.Drawing.Point(8, 36);
            this.Label10.Name = "Label10";
            this.Label10.Size = new global::System.Drawing.Size(107, 15);
            this.Label10.TabIndex = 564;
            this.Label10.Text = "Total Balance Amt";
            this.Label10.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            //
            // TotBillAmt
            //
            this.TotBillAmt.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.TotBillAmt.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.TotBillAmt.ForeColor = global::System.Drawing.Color.Black;
            this.TotBillAmt.Location = new global::System.Drawing.Point(115, 4);
            this.TotBillAmt.Name = "TotBillAmt";
            this.TotBillAmt.Size = new global::System.Drawing.Size(107, 15);
            this.TotBillAmt.TabIndex = 561;
            this.TotBillAmt.Text = "0";
            this.TotBillAmt.TextAlign = global::System.Drawing.ContentAlignment.MiddleRight;
            //
            // TotBalAmt
            //
            this.TotBalAmt.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.TotBalAmt.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.TotBalAmt.ForeColor = global::System.Drawing.Color.Black;
            this.TotBalAmt.Location = new global::System.Drawing.Point(115, 36);
            this.TotBalAmt.Name = "TotBalAmt";
            this.TotBalAmt.Size = new global::System.Drawing.Size(107, 15);
            this.TotBalAmt.TabIndex = 565;
            this.TotBalAmt.Text = "0";
            this.TotBalAmt.TextAlign = global::System.Drawing.ContentAlignment.MiddleRight;
            //
            // TotSettAmt
            //
            this.TotSettAmt.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.TotSettAmt.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.TotSettAmt.ForeColor = global::System.Drawing.Color.Black;
            this.TotSettAmt.Location = new global::System.Drawing.Point(115, 20);
            this.TotSettAmt.Name = "TotSettAmt";
            this.TotSettAmt.Size = new global::System.Drawing.Size(107, 15);
            this.TotSettAmt.TabIndex = 563;
            this.TotSettAmt.Text = "0";
            this.TotSettAmt.TextAlign = global::System.Drawing.ContentAlignment.MiddleRight;
            //
            // Label8
            //
            this.Label8.BackColor = global::System.Drawing.SystemColors.ActiveBorder;
            this.Label8.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Label8.ForeColor = global::System.Drawing.Color.Black;
            this.Label8.Location = new global::System.Drawing.Point(8, 20);
            this.Label8.Name = "Label8";
            this.Label8.Size = new global::System.Drawing.Size(107, 15);
            this.Label8.TabIndex = 562;
            this.Label8.Text = "Total Settled Amt";
            this.Label8.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            //
            // Panel11
            //
            this.Panel11.Controls.Add(this.SentWhatsAppLink);
            this.Panel11.Controls.Add(this.pvtemplagridbtn);
            this.Panel11.Controls.Add(this.Button2);
            this.Panel11.Controls.Add(this.MoreTemplate);
            this.Panel11.Controls.Add(this.ComboBox2);
            this.Panel11.Dock = global::System.Windows.Forms.DockStyle.Right;
            this.Panel11.Location = new global::System.Drawing.Point(660, 0);
            this.Panel11.Name = "Panel11";
            this.Panel11.Size = new global::System.Drawing.Size(374, 61);
            this.Panel11.TabIndex = 579;
            this.Panel11.Visible = false;
            //
            // SentWhatsAppLink
            //
            this.SentWhatsAppLink.AutoSize = true;
            this.SentWhatsAppLink.BackColor = global::System.Drawing.Color.White;
            this.SentWhatsAppLink.ForeColor = global::System.Drawing.Color.White;
            this.SentWhatsAppLink.LinkColor = global::System.Drawing.Color.Blue;
            this.SentWhatsAppLink.Location = new global::System.Drawing.Point(277, 6);
            this.SentWhatsAppLink.Name = "SentWhatsAppLink";
            this.SentWhatsAppLink.Size = new global::System.Drawing.Size(85, 13);
            this.SentWhatsAppLink.TabIndex = 22264;
            this.SentWhatsAppLink.TabStop = true;
            this.SentWhatsAppLink.Text = "Send WhatsApp";
            //
            // pvtemplagridbtn
            //
            this.pvtemplagridbtn.BackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            this.pvtemplagridbtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            this.pvtemplagridbtn.FlatAppearance.BorderSize = 0;
            this.pvtemplagridbtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            this.pvtemplagridbtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            this.pvtemplagridbtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.pvtemplagridbtn.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.pvtemplagridbtn.ForeColor = global::System.Drawing.Color.White;
            this.pvtemplagridbtn.Location = new global::System.Drawing.Point(293, 30);
            this.pvtemplagridbtn.Name = "pvtemplagridbtn";
            this.pvtemplagridbtn.Size = new global::System.Drawing.Size(69, 21);
            this.pvtemplagridbtn.TabIndex = 576;
            this.pvtemplagridbtn.Text = "Preview";
            this.pvtemplagridbtn.UseVisualStyleBackColor = false;
            //
            // LedgerMainTBLDataGridView
            //
            this.LedgerMainTBLDataGridView.AllowUserToAddRows = false;
            this.LedgerMainTBLDataGridView.AllowUserToDeleteRows = false;
            this.LedgerMainTBLDataGridView.AutoGenerateColumns = false;
            this.LedgerMainTBLDataGridView.BackgroundColor = global::System.Drawing.Color.White;
            this.LedgerMainTBLDataGridView.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            this.LedgerMainTBLDataGridView.CellBorderStyle = global::System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            this.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.LedgerMainTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn142, this.DataGridViewTextBoxColumn143, this.DataGridViewTextBoxColumn144, this.DataGridViewTextBoxColumn145, this.DataGridViewTextBoxColumn146, this.DataGridViewTextBoxColumn147, this.DataGridViewTextBoxColumn148, this.DataGridViewTextBoxColumn149, this.DataGridViewTextBoxColumn150, this.DataGridViewTextBoxColumn151, this.DataGridViewTextBoxColumn152, this.DataGridViewTextBoxColumn153, this.DataGridViewTextBoxColumn154, this.DataGridViewTextBoxColumn155, this.DataGridViewTextBoxColumn156, this.DataGridViewTextBoxColumn157, this.DataGridViewTextBoxColumn158, this.DataGridViewTextBoxColumn159, this.DataGridViewTextBoxColumn160, this.DataGridViewTextBoxColumn161, this.DataGridViewTextBoxColumn162, this.DataGridViewTextBoxColumn163, this.DataGridViewTextBoxColumn164, this.DataGridViewTextBoxColumn165, this.DataGridViewTextBoxColumn166, this.DataGridViewTextBoxColumn167, this.DataGridViewTextBoxColumn168, this.SettledVoucher, this.SettledVoucherNo, this.LedOverdueDays });
            this.LedgerMainTBLDataGridView.DataSource = this.LedgerMainTBLBindingSource;
            dataGridViewCellStyle3.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = global::System.Drawing.Color.White;
            dataGridViewCellStyle3.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle3.ForeColor = global::System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle3.SelectionBackColor = global::System.Drawing.Color.Turquoise;
            dataGridViewCellStyle3.SelectionForeColor = global::System.Drawing.Color.Black;
            dataGridViewCellStyle3.WrapMode = global::System.Windows.Forms.DataGridViewTriState.False;
            this.LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle3;
            this.LedgerMainTBLDataGridView.Location = new global::System.Drawing.Point(92, 26);
            this.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            this.LedgerMainTBLDataGridView.ReadOnly = true;
            this.LedgerMainTBLDataGridView.RowHeadersVisible = false;
            this.LedgerMainTBLDataGridView.RowTemplate.Height = 26;
            this.LedgerMainTBLDataGridView.SelectionMode = global::System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.LedgerMainTBLDataGridView.Size = new global::System.Drawing.Size(733, 53);
            this.LedgerMainTBLDataGridView.TabIndex = 449;
            //
            // DataGridViewTextBoxColumn142
            //
            this.DataGridViewTextBoxColumn142.DataPropertyName = "LedID";
            this.DataGridViewTextBoxColumn142.HeaderText = "LedID";
            this.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
            this.DataGridViewTextBoxColumn142.ReadOnly = true;
            this.DataGridViewTextBoxColumn142.Visible = false;
            this.DataGridViewTextBoxColumn142.Width = 5;
            //
            // DataGridViewTextBoxColumn143
            //
            this.DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName";
            this.DataGridViewTextBoxColumn143.HeaderText = "Voucher";
            this.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
            this.DataGridViewTextBoxColumn143.ReadOnly = true;
            this.DataGridViewTextBoxColumn143.Width = 80;
            //
            // DataGridViewTextBoxColumn144
            //
            this.DataGridViewTextBoxColumn144.DataPropertyName = "LedVoucherType";
            this.DataGridViewTextBoxColumn144.HeaderText = "LedVoucherType";
            this.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
            this.DataGridViewTextBoxColumn144.ReadOnly = true;
            this.DataGridViewTextBoxColumn144.Visible = false;
            //
            // DataGridViewTextBoxColumn145
            //
            this.DataGridViewTextBoxColumn145.DataPropertyName = "LedBranch";
            this.DataGridViewTextBoxColumn145.HeaderText = "LedBranch";
            this.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
            this.DataGridViewTextBoxColumn145.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn146
            //
            this.DataGridViewTextBoxColumn146.DataPropertyName = "LedDate";
            this.DataGridViewTextBoxColumn146.HeaderText = "Date";
            this.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
            this.DataGridViewTextBoxColumn146.ReadOnly = true;
            this.DataGridViewTextBoxColumn146.Width = 80;
            //
            // DataGridViewTextBoxColumn147
            //
            this.DataGridViewTextBoxColumn147.DataPropertyName = "LedVoucherNumber";
            this.DataGridViewTextBoxColumn147.HeaderText = "Vc No";
            this.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
            this.DataGridViewTextBoxColumn147.ReadOnly = true;
            this.DataGridViewTextBoxColumn147.Width = 60;
            //
            // DataGridViewTextBoxColumn148
            //
            this.DataGridViewTextBoxColumn148.AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName";
            this.DataGridViewTextBoxColumn148.HeaderText = "LedLedgerName";
            this.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
            this.DataGridViewTextBoxColumn148.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn149
            //
            this.DataGridViewTextBoxColumn149.DataPropertyName = "LedDr";
            dataGridViewCellStyle4.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle4.Format = "N3";
            dataGridViewCellStyle4.NullValue = null;
            this.DataGridViewTextBoxColumn149.DefaultCellStyle = dataGridViewCellStyle4;
            this.DataGridViewTextBoxColumn149.HeaderText = "Dr";
            this.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
            this.DataGridViewTextBoxColumn149.ReadOnly = true;
            this.DataGridViewTextBoxColumn149.Width = 70;
            //
            // DataGridViewTextBoxColumn150
            //
            this.DataGridViewTextBoxColumn150.DataPropertyName = "LedCr";
            dataGridViewCellStyle5.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            dataGridViewCellStyle5.Format = "N3";
            dataGridViewCellStyle5.NullValue = null;
            this.DataGridViewTextBoxColumn150.DefaultCellStyle = dataGridViewCellStyle5;
            this.DataGridViewTextBoxColumn150.HeaderText = "Cr";
            this.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
            this.DataGridViewTextBoxColumn150.ReadOnly = true;
            this.DataGridViewTextBoxColumn150.Width = 70;
            //
            // DataGridViewTextBoxColumn151
            //
            this.DataGridViewTextBoxColumn151.DataPropertyName = "LedBalance";
            this.DataGridViewTextBoxColumn151.HeaderText = "LedBalance";
            this.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151";
            this.DataGridViewTextBoxColumn151.ReadOnly = true;
            this.DataGridViewTextBoxColumn151.Visible = false;
            //
            // DataGridViewTextBoxColumn152
            //
            this.DataGridViewTextBoxColumn152.DataPropertyName = "LedNarration";
            this.DataGridViewTextBoxColumn152.HeaderText = "LedNarration";
            this.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152";
            this.DataGridViewTextBoxColumn152.ReadOnly = true;
            this.DataGridViewTextBoxColumn152.Visible = false;
            //
            // DataGridViewTextBoxColumn153
            //
            this.DataGridViewTextBoxColumn153.DataPropertyName = "LedInwords";
            this.DataGridViewTextBoxColumn153.HeaderText = "LedInwords";
            this.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153";
            this.DataGridViewTextBoxColumn153.ReadOnly = true;
            this.DataGridViewTextBoxColumn153.Visible = false;
            //
            // DataGridViewTextBoxColumn154
            //
            this.DataGridViewTextBoxColumn154.DataPropertyName = "LedGroup";
            this.DataGridViewTextBoxColumn154.HeaderText = "LedGroup";
            this.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154";
            this.DataGridViewTextBoxColumn154.ReadOnly = true;
            this.DataGridViewTextBoxColumn154.Visible = false;
            //
            // DataGridViewTextBoxColumn155
            //
            this.DataGridViewTextBoxColumn155.DataPropertyName = "LedUnder";
            this.DataGridViewTextBoxColumn155.HeaderText = "LedUnder";
            this.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155";
            this.DataGridViewTextBoxColumn155.ReadOnly = true;
            this.DataGridViewTextBoxColumn155.Visible = false;
            //
            // DataGridViewTextBoxColumn156
            //
            this.DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt";
            dataGridViewCellStyle6.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle6.Format = "N3";
            dataGridViewCellStyle6.NullValue = null;
            this.DataGridViewTextBoxColumn156.DefaultCellStyle = dataGridViewCellStyle6;
            this.DataGridViewTextBoxColumn156.HeaderText = "Settled Amt";
            this.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
            this.DataGridViewTextBoxColumn156.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn157
            //
            this.DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt";
            dataGridViewCellStyle7.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle7.Format = "N3";
            dataGridViewCellStyle7.NullValue = null;
            this.DataGridViewTextBoxColumn157.DefaultCellStyle = dataGridViewCellStyle7;
            this.DataGridViewTextBoxColumn157.HeaderText = "Balance Amt";
            this.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
            this.DataGridViewTextBoxColumn157.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn158
            //
            this.DataGridViewTextBoxColumn158.DataPropertyName = "LedStatus";
            this.DataGridViewTextBoxColumn158.HeaderText = "Status";
            this.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158";
            this.DataGridViewTextBoxColumn158.ReadOnly = true;
            this.DataGridViewTextBoxColumn158.Width = 80;
            //
            // DataGridViewTextBoxColumn159
            //
            this.DataGridViewTextBoxColumn159.DataPropertyName = "LedUser";
            this.DataGridViewTextBoxColumn159.HeaderText = "LedUser";
            this.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159";
            this.DataGridViewTextBoxColumn159.ReadOnly = true;
            this.DataGridViewTextBoxColumn159.Visible = false;
            //
            // DataGridViewTextBoxColumn160
            //
            this.DataGridViewTextBoxColumn160.DataPropertyName = "LedBank";
            this.DataGridViewTextBoxColumn160.HeaderText = "LedBank";
            this.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160";
            this.DataGridViewTextBoxColumn160.ReadOnly = true;
            this.DataGridViewTextBoxColumn160.Visible = false;
            //
            // DataGridViewTextBoxColumn161
            //
            this.DataGridViewTextBoxColumn161.DataPropertyName = "LedChqNo";
            this.DataGridViewTextBoxColumn161.HeaderText = "Referance";
            this.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161";
            this.DataGridViewTextBoxColumn161.ReadOnly = true;
            //
            // DataGridViewTextBoxColumn162
            //
            this.DataGridViewTextBoxColumn162.DataPropertyName = "LedChqDate";
            this.DataGridViewTextBoxColumn162.HeaderText = "LedChqDate";
            this.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162";
            this.DataGridViewTextBoxColumn162.ReadOnly = true;
            this.DataGridViewTextBoxColumn162.Visible = false;
            //
            // DataGridViewTextBoxColumn163
            //
            this.DataGridViewTextBoxColumn163.DataPropertyName = "LedReconDate";
            this.DataGridViewTextBoxColumn163.HeaderText = "LedReconDate";
            this.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163";
            this.DataGridViewTextBoxColumn163.ReadOnly = true;
            this.DataGridViewTextBoxColumn163.Visible = false;
            //
            // DataGridViewTextBoxColumn164
            //
            this.DataGridViewTextBoxColumn164.DataPropertyName = "LedReconStatus";
            this.DataGridViewTextBoxColumn164.HeaderText = "LedReconStatus";
            this.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164";
            this.DataGridViewTextBoxColumn164.ReadOnly = true;
            this.DataGridViewTextBoxColumn164.Visible = false;
            //
            // DataGridViewTextBoxColumn165
            //
            this.DataGridViewTextBoxColumn165.DataPropertyName = "LedReconDescription";
            this.DataGridViewTextBoxColumn165.HeaderText = "LedReconDescription";
            this.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165";
            this.DataGridViewTextBoxColumn165.ReadOnly = true;
            this.DataGridViewTextBoxColumn165.Visible = false;
            //
            // DataGridViewTextBoxColumn166
            //
            this.DataGridViewTextBoxColumn166.DataPropertyName = "LedSNo";
            this.DataGridViewTextBoxColumn166.HeaderText = "LedSNo";
            this.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166";
            this.DataGridViewTextBoxColumn166.ReadOnly = true;
            this.DataGridViewTextBoxColumn166.Visible = false;
            //
            // DataGridViewTextBoxColumn167
            //
            this.DataGridViewTextBoxColumn167.DataPropertyName = "LedIdendify";
            this.DataGridViewTextBoxColumn167.HeaderText = "LedIdendify";
            this.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167";
            this.DataGridViewTextBoxColumn167.ReadOnly = true;
            this.DataGridViewTextBoxColumn167.Visible = false;
            //
            // DataGridViewTextBoxColumn168
            //
            this.DataGridViewTextBoxColumn168.DataPropertyName = "Ledger2";
            this.DataGridViewTextBoxColumn168.HeaderText = "Ledger2";
            this.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168";
            this.DataGridViewTextBoxColumn168.ReadOnly = true;
            this.DataGridViewTextBoxColumn168.Visible = false;
            //
            // SettledVoucher
            //
            this.SettledVoucher.DataPropertyName = "SettledVoucher";
            this.SettledVoucher.HeaderText = "SettledVoucher";
            this.SettledVoucher.Name = "SettledVoucher";
            this.SettledVoucher.ReadOnly = true;
            this.SettledVoucher.Visible = false;
            //
            // SettledVoucherNo
            //
            this.SettledVoucherNo.DataPropertyName = "SettledVoucherNo";
            this.SettledVoucherNo.HeaderText = "SettledVoucherNo";
            this.SettledVoucherNo.Name = "SettledVoucherNo";
            this.SettledVoucherNo.ReadOnly = true;
            this.SettledVoucherNo.Visible = false;
            //
            // LedOverdueDays
            //
            this.LedOverdueDays.DataPropertyName = "LedOverdueDays";
            dataGridViewCellStyle8.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.LedOverdueDays.DefaultCellStyle = dataGridViewCellStyle8;
            this.LedOverdueDays.HeaderText = "Days";
            this.LedOverdueDays.Name = "LedOverdueDays";
            this.LedOverdueDays.ReadOnly = true;
            //
            // BVSettleTableAdapter
            //
            this.BVSettleTableAdapter.ClearBeforeFill = true;
            //
            // Panel7
            //
            this.Panel7.Controls.Add(this.PartyTXT);
            this.Panel7.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.Panel7.Location = new global::System.Drawing.Point(273, 55);
            this.Panel7.Name = "Panel7";
            this.Panel7.Size = new global::System.Drawing.Size(1034, 21);
            this.Panel7.TabIndex = 567;
            //
            // PartyTXT
            //
            this.PartyTXT.Font = new global::System.Drawing.Font("Arial", 9.75F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.PartyTXT.Location = new global::System.Drawing.Point(11, 0);
            this.PartyTXT.Name = "PartyTXT";
            this.PartyTXT.Size = new global::System.Drawing.Size(740, 21);
            this.PartyTXT.TabIndex = 446;
            this.PartyTXT.Text = "Ledger";
            this.PartyTXT.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            //
            // logopnl
            //
            this.logopnl.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.logopnl.Image = (global::System.Drawing.Image)resources.GetObject("logopnl.Image");
            this.logopnl.Location = new global::System.Drawing.Point(0, 0);
            this.logopnl.Name = "logopnl";
            this.logopnl.Size = new global::System.Drawing.Size(1034, 589);
            this.logopnl.SizeMode = global::System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            this.logopnl.TabIndex = 569;
            this.logopnl.TabStop = false;
            //
            // Panel6
            //
            this.Panel6.Controls.Add(this.logopnl);
            this.Panel6.Controls.Add(this.LedgerMainTBLDataGridView);
            this.Panel6.Controls.Add(this.ReportViewer1);
            this.Panel6.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.Panel6.Location = new global::System.Drawing.Point(273, 76);
            this.Panel6.Name = "Panel6";
            this.Panel6.Size = new global::System.Drawing.Size(1034, 589);
            this.Panel6.TabIndex = 570;
            //
            // Timer2
            //
            this.Timer2.Enabled = true;
            this.Timer2.Interval = 1000;
            //
            // showtimer
            //
            this.showtimer.Interval = 2000;
            //
            // LedgerHeadTblTableAdapter
            //
            this.LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            //
            // FillByEqlLedNameToolStrip
            //
            this.FillByEqlLedNameToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.LedNameToolStripLabel, this.LedNameToolStripTextBox, this.FillByEqlLedNameToolStripButton });
            this.FillByEqlLedNameToolStrip.Location = new global::System.Drawing.Point(273, 78);
            this.FillByEqlLedNameToolStrip.Name = "FillByEqlLedNameToolStrip";
            this.FillByEqlLedNameToolStrip.Size = new global::System.Drawing.Size(1034, 25);
            this.FillByEqlLedNameToolStrip.TabIndex = 571;
            this.FillByEqlLedNameToolStrip.Text = "FillByEqlLedNameToolStrip";
            this.FillByEqlLedNameToolStrip.Visible = false;
            //
            // LedNameToolStripLabel
            //
            this.LedNameToolStripLabel.Name = "LedNameToolStripLabel";
            this.LedNameToolStripLabel.Size = new global::System.Drawing.Size(61, 22);
            this.LedNameToolStripLabel.Text = "LedName:";
            //
            // LedNameToolStripTextBox
            //
            this.LedNameToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.LedNameToolStripTextBox.Name = "LedNameToolStripTextBox";
            this.LedNameToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            //
            // FillByEqlLedNameToolStripButton
            //
            this.FillByEqlLedNameToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByEqlLedNameToolStripButton.Name = "FillByEqlLedNameToolStripButton";
            this.FillByEqlLedNameToolStripButton.Size = new global::System.Drawing.Size(106, 22);
            this.FillByEqlLedNameToolStripButton.Text = "FillByEqlLedName";
            //
            // ToolTip1
            //
            this.ToolTip1.IsBalloon = true;
            //
            // BlinkTimer
            //
            this.BlinkTimer.Interval = 500;
            //
            // BillWisePrintForm
            //
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = global::System.Drawing.Color.White;
            this.ClientSize = new global::System.Drawing.Size(1307, 726);
            this.Controls.Add(this.FillByEqlLedNameToolStrip);
            this.Controls.Add(this.Panel6);
            this.Controls.Add(this.Panel7);
            this.Controls.Add(this.Panel2);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.TableLayoutPanel1);
            this.Controls.Add(this.FillByLedLedgerNameLedStatusToolStrip);
            this.Controls.Add(this.FillByLedLedgerNameLedBranchToolStrip);
            this.Controls.Add(this.FillByLedLedgerNameLedBranchLedStatusToolStrip);
            this.Controls.Add(this.TransactionSingleTBLBindingNavigator);
            this.Controls.Add(this.ShapeContainer1);
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.Name = "BillWisePrintForm";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "BillWisePrintForm";
            this.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
            ((global::System.ComponentModel.ISupportInitialize)(this.CompanyTBLBindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.ReportTittleBindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource1)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource2)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource3)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLBindingSource4)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerHeadTblBindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingNavigator)).EndInit();
            this.TransactionSingleTBLBindingNavigator.ResumeLayout(false);
            this.TransactionSingleTBLBindingNavigator.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.CompanyTBLDataGridView)).EndInit();
            this.Panel165.ResumeLayout(false);
            this.Panel165.PerformLayout();
            this.Panel3.ResumeLayout(false);
            ((global::System.ComponentModel.ISupportInitialize)(this.NinetyOneAbowGrid)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.SixtyoneToNinentyGrid)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.ThirtyOneToSixtyGrid)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.zeroToThirtyGrid)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).EndInit();
            this.Panel2.ResumeLayout(false);
            this.Panel5.ResumeLayout(false);
            this.Panel10.ResumeLayout(false);
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.ResumeLayout(false);
            this.FillByLedLedgerNameLedBranchLedStatusToolStrip.PerformLayout();
            this.FillByLedLedgerNameLedBranchToolStrip.ResumeLayout(false);
            this.FillByLedLedgerNameLedBranchToolStrip.PerformLayout();
            this.FillByLedLedgerNameLedStatusToolStrip.ResumeLayout(false);
            this.FillByLedLedgerNameLedStatusToolStrip.PerformLayout();
            this.ContextMenuStrip1.ResumeLayout(false);
            this.TableLayoutPanel1.ResumeLayout(false);
            this.Panel4.ResumeLayout(false);
            this.Panel4.PerformLayout();
            this.Panel14.ResumeLayout(false);
            ((global::System.ComponentModel.ISupportInitialize)(this.BVSettleDataGridView)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.BVSettleBindingSource)).EndInit();
            this.Panel1.ResumeLayout(false);
            this.Panel9.ResumeLayout(false);
            this.Panel11.ResumeLayout(false);
            this.Panel11.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.LedgerMainTBLDataGridView)).EndInit();
            this.Panel7.ResumeLayout(false);
            ((global::System.ComponentModel.ISupportInitialize)(this.logopnl)).EndInit();
            this.Panel6.ResumeLayout(false);
            this.FillByEqlLedNameToolStrip.ResumeLayout(false);
            this.FillByEqlLedNameToolStrip.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
