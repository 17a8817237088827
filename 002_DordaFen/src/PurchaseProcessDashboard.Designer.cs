namespace DordaFen
{
    public partial class PurchaseProcessDashboard : System.Windows.Forms.Form
    {

        // NOTE: la procédure suivante est requise par le Concepteur Windows Form
        // Elle peut être modifiée en utilisant le Concepteur Windows Form.  
        // Ne la modifiez pas en utilisant l'éditeur de code.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle146 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle10 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle11 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle12 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle13 = new System.Windows.Forms.DataGridViewCellStyle();
            System.ComponentModel.ComponentResourceManager componentResourceManager = new System.ComponentModel.ComponentResourceManager(typeof(PurchaseProcessDashboard));
            addreceipt = new System.Windows.Forms.Button();
            Button22 = new System.Windows.Forms.Button();
            settledview = new System.Windows.Forms.Button();
            settledcount = new System.Windows.Forms.Button();
            Button19 = new System.Windows.Forms.Button();
            dnview = new System.Windows.Forms.Button();
            dnadd = new System.Windows.Forms.Button();
            dncount = new System.Windows.Forms.Button();
            Button16 = new System.Windows.Forms.Button();
            salesorderview = new System.Windows.Forms.Button();
            salesorderadd = new System.Windows.Forms.Button();
            salesordercount = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            nonsettlecount = new System.Windows.Forms.Button();
            nonsettledview = new System.Windows.Forms.Button();
            ninetyoneview = new System.Windows.Forms.Button();
            ninetyoneabove = new System.Windows.Forms.Button();
            zerobtn = new System.Windows.Forms.Button();
            zerotothirty = new System.Windows.Forms.Button();
            thirtyonebtn = new System.Windows.Forms.Button();
            thirtyonetosixty = new System.Windows.Forms.Button();
            sixtyonebtn = new System.Windows.Forms.Button();
            sixtyonetoninety = new System.Windows.Forms.Button();
            invoiceadd = new System.Windows.Forms.Button();
            CalcBtn = new System.Windows.Forms.Button();
            DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
            DateTimePicker2 = new System.Windows.Forms.DateTimePicker();
            todaypic = new System.Windows.Forms.DateTimePicker();
            partialsorderbtn = new System.Windows.Forms.Button();
            partialso = new System.Windows.Forms.Button();
            partialdnbtn = new System.Windows.Forms.Button();
            partialdn = new System.Windows.Forms.Button();
            TransactionSingleTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
            BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            TransactionSingleTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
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
            TransactionSingleTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip = new System.Windows.Forms.ToolStrip();
            MSProcessStatusToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MSProcessStatusToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MSBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MSBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MSVoucherTypeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MSVoucherTypeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton = new System.Windows.Forms.ToolStripButton();
            LedgerMainTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            FillByLedStatusLedBranchLedVoucherTypeToolStrip = new System.Windows.Forms.ToolStrip();
            LedStatusToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedStatusToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedVoucherTypeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedVoucherTypeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedStatusLedBranchLedVoucherTypeToolStripButton = new System.Windows.Forms.ToolStripButton();
            TransactionSingleTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            LedgerMainTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip = new System.Windows.Forms.ToolStrip();
            LedStatusToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedStatusToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedVoucherTypeToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedVoucherTypeToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton = new System.Windows.Forms.ToolStripButton();
            TransactionSingleTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSParyt = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MSProcessStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            TransactionsTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn89 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn106 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn107 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            MProcessStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip = new System.Windows.Forms.ToolStrip();
            MVoucherNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MVoucherNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MPartyToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MPartyToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MInvNoToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MInvNoToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            MBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            MBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByMVoucherNameMPartyMInvNoMBranchToolStripButton = new System.Windows.Forms.ToolStripButton();
            LedgerMainTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn146 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn143 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn147 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn148 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn149 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn150 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn156 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn157 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            Button7 = new System.Windows.Forms.Button();
            Timer1 = new System.Windows.Forms.Timer(components);
            Panel1 = new System.Windows.Forms.Panel();
            transactionpnl = new System.Windows.Forms.Panel();
            BlankLBL = new System.Windows.Forms.Label();
            TittleLBL = new System.Windows.Forms.Label();
            TotalLBL2 = new System.Windows.Forms.Label();
            BackBtn = new System.Windows.Forms.Button();
            journalpnl = new System.Windows.Forms.Panel();
            jontittle = new System.Windows.Forms.Label();
            jontottal = new System.Windows.Forms.Label();
            Button1 = new System.Windows.Forms.Button();
            Panel2 = new System.Windows.Forms.Panel();
            PictureBox2 = new System.Windows.Forms.PictureBox();
            PictureBox3 = new System.Windows.Forms.PictureBox();
            PictureBox4 = new System.Windows.Forms.PictureBox();
            System.Windows.Forms.Label Label4;
            System.Windows.Forms.Label Label3;
            System.Windows.Forms.Label Label2;
            System.Windows.Forms.Label Label1;
            System.Windows.Forms.Label Label6;
            System.Windows.Forms.Label Label8;
            System.Windows.Forms.Label Label9;
            System.Windows.Forms.Label Label10;
            System.Windows.Forms.Label Label11;
            System.Windows.Forms.Label Label12;
            System.Windows.Forms.Label Label14;
            System.Windows.Forms.Label Label15;
            System.Windows.Forms.Label Label16;
            System.Windows.Forms.Label Label17;
            FillByMVoucherNameMInvNoMBranchToolStrip = new System.Windows.Forms.ToolStrip();
            MVoucherNameToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            MVoucherNameToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            MInvNoToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            MInvNoToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            MBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            MBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            FillByMVoucherNameMInvNoMBranchToolStripButton = new System.Windows.Forms.ToolStripButton();
            refreshBtn = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Label4 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label1 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Label9 = new System.Windows.Forms.Label();
            Label10 = new System.Windows.Forms.Label();
            Label11 = new System.Windows.Forms.Label();
            Label12 = new System.Windows.Forms.Label();
            Label14 = new System.Windows.Forms.Label();
            Label15 = new System.Windows.Forms.Label();
            Label16 = new System.Windows.Forms.Label();
            Label17 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingNavigator).BeginInit();
            TransactionSingleTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.SuspendLayout();
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            Panel1.SuspendLayout();
            transactionpnl.SuspendLayout();
            journalpnl.SuspendLayout();
            Panel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox4).BeginInit();
            FillByMVoucherNameMInvNoMBranchToolStrip.SuspendLayout();
            SuspendLayout();
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.Color.Crimson;
            Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label4.ForeColor = System.Drawing.Color.White;
            Label4.Location = new System.Drawing.Point(57, 411);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(274, 19);
            Label4.TabIndex = 799;
            Label4.Text = "Outstanding Invoices";
            Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label3
            // 
            Label3.BackColor = System.Drawing.Color.DarkSlateGray;
            Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label3.ForeColor = System.Drawing.Color.White;
            Label3.Location = new System.Drawing.Point(57, 294);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(274, 19);
            Label3.TabIndex = 794;
            Label3.Text = "Purchase";
            Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label2
            // 
            Label2.BackColor = System.Drawing.Color.DarkRed;
            Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label2.ForeColor = System.Drawing.Color.White;
            Label2.Location = new System.Drawing.Point(57, 177);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(274, 19);
            Label2.TabIndex = 789;
            Label2.Text = "Goods Received Note";
            Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label1
            // 
            Label1.BackColor = System.Drawing.Color.Chocolate;
            Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label1.ForeColor = System.Drawing.Color.White;
            Label1.Location = new System.Drawing.Point(57, 60);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(274, 19);
            Label1.TabIndex = 784;
            Label1.Text = "Purchase Order";
            Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label6
            // 
            Label6.BackColor = System.Drawing.Color.DarkSlateGray;
            Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label6.ForeColor = System.Drawing.Color.White;
            Label6.Location = new System.Drawing.Point(57, 314);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(87, 24);
            Label6.TabIndex = 811;
            Label6.Text = "Settled";
            Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label8
            // 
            Label8.BackColor = System.Drawing.Color.DarkSlateGray;
            Label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label8.ForeColor = System.Drawing.Color.White;
            Label8.Location = new System.Drawing.Point(57, 339);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(87, 24);
            Label8.TabIndex = 812;
            Label8.Text = "Non Settled";
            Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label9
            // 
            Label9.BackColor = System.Drawing.Color.Crimson;
            Label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label9.ForeColor = System.Drawing.Color.White;
            Label9.Location = new System.Drawing.Point(57, 431);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(87, 24);
            Label9.TabIndex = 815;
            Label9.Text = "91 Days Above";
            Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label10
            // 
            Label10.BackColor = System.Drawing.Color.Crimson;
            Label10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label10.ForeColor = System.Drawing.Color.White;
            Label10.Location = new System.Drawing.Point(57, 456);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(87, 24);
            Label10.TabIndex = 818;
            Label10.Text = "61 to 90 Days";
            Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label11
            // 
            Label11.BackColor = System.Drawing.Color.Crimson;
            Label11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label11.ForeColor = System.Drawing.Color.White;
            Label11.Location = new System.Drawing.Point(57, 481);
            Label11.Name = "Label11";
            Label11.Size = new System.Drawing.Size(87, 24);
            Label11.TabIndex = 819;
            Label11.Text = "31 to 60 Days";
            Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label12
            // 
            Label12.BackColor = System.Drawing.Color.Crimson;
            Label12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label12.ForeColor = System.Drawing.Color.White;
            Label12.Location = new System.Drawing.Point(57, 506);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(87, 24);
            Label12.TabIndex = 820;
            Label12.Text = "0 to 30 Days";
            Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label14
            // 
            Label14.BackColor = System.Drawing.Color.Chocolate;
            Label14.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label14.ForeColor = System.Drawing.Color.White;
            Label14.Location = new System.Drawing.Point(57, 105);
            Label14.Name = "Label14";
            Label14.Size = new System.Drawing.Size(87, 24);
            Label14.TabIndex = 839;
            Label14.Text = "Partial Pending";
            Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label15
            // 
            Label15.BackColor = System.Drawing.Color.Chocolate;
            Label15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label15.ForeColor = System.Drawing.Color.White;
            Label15.Location = new System.Drawing.Point(57, 80);
            Label15.Name = "Label15";
            Label15.Size = new System.Drawing.Size(87, 24);
            Label15.TabIndex = 838;
            Label15.Text = "Pending";
            Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label16
            // 
            Label16.BackColor = System.Drawing.Color.DarkRed;
            Label16.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label16.ForeColor = System.Drawing.Color.White;
            Label16.Location = new System.Drawing.Point(57, 222);
            Label16.Name = "Label16";
            Label16.Size = new System.Drawing.Size(87, 24);
            Label16.TabIndex = 843;
            Label16.Text = "Partial Pending";
            Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label17
            // 
            Label17.BackColor = System.Drawing.Color.DarkRed;
            Label17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label17.ForeColor = System.Drawing.Color.White;
            Label17.Location = new System.Drawing.Point(57, 197);
            Label17.Name = "Label17";
            Label17.Size = new System.Drawing.Size(87, 24);
            Label17.TabIndex = 842;
            Label17.Text = "Pending";
            Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // addreceipt
            // 
            addreceipt.BackColor = System.Drawing.Color.Crimson;
            addreceipt.FlatAppearance.BorderSize = 0;
            addreceipt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            addreceipt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            addreceipt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            addreceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            addreceipt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            addreceipt.ForeColor = System.Drawing.Color.White;
            addreceipt.Location = new System.Drawing.Point(57, 531);
            addreceipt.Name = "addreceipt";
            addreceipt.Size = new System.Drawing.Size(274, 24);
            addreceipt.TabIndex = 798;
            addreceipt.Text = "Add Payment";
            addreceipt.UseVisualStyleBackColor = false;
            // 
            // Button22
            // 
            Button22.BackColor = System.Drawing.Color.Crimson;
            Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom;
            Button22.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button22.FlatAppearance.BorderSize = 0;
            Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button22.Font = new System.Drawing.Font("Arial", 8.25F);
            Button22.ForeColor = System.Drawing.Color.White;
            Button22.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button22.Image");
            Button22.Location = new System.Drawing.Point(11, 411);
            Button22.Name = "Button22";
            Button22.Size = new System.Drawing.Size(45, 144);
            Button22.TabIndex = 796;
            Button22.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button22.UseVisualStyleBackColor = false;
            // 
            // settledview
            // 
            settledview.BackColor = System.Drawing.Color.DarkSlateGray;
            settledview.FlatAppearance.BorderSize = 0;
            settledview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            settledview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            settledview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            settledview.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            settledview.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            settledview.ForeColor = System.Drawing.Color.White;
            settledview.Location = new System.Drawing.Point(236, 314);
            settledview.Name = "settledview";
            settledview.Size = new System.Drawing.Size(47, 24);
            settledview.TabIndex = 795;
            settledview.Text = "View";
            settledview.UseVisualStyleBackColor = false;
            // 
            // settledcount
            // 
            settledcount.BackColor = System.Drawing.Color.DarkSlateGray;
            settledcount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate;
            settledcount.FlatAppearance.BorderSize = 0;
            settledcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            settledcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray;
            settledcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray;
            settledcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            settledcount.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            settledcount.ForeColor = System.Drawing.Color.White;
            settledcount.Location = new System.Drawing.Point(144, 314);
            settledcount.Name = "settledcount";
            settledcount.Size = new System.Drawing.Size(91, 24);
            settledcount.TabIndex = 792;
            settledcount.Text = "0";
            settledcount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            settledcount.UseVisualStyleBackColor = false;
            // 
            // Button19
            // 
            Button19.BackColor = System.Drawing.Color.DarkSlateGray;
            Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom;
            Button19.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button19.FlatAppearance.BorderSize = 0;
            Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray;
            Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray;
            Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button19.Font = new System.Drawing.Font("Arial", 8.25F);
            Button19.ForeColor = System.Drawing.Color.White;
            Button19.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button19.Image");
            Button19.Location = new System.Drawing.Point(11, 294);
            Button19.Name = "Button19";
            Button19.Size = new System.Drawing.Size(45, 69);
            Button19.TabIndex = 791;
            Button19.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button19.UseVisualStyleBackColor = false;
            // 
            // dnview
            // 
            dnview.BackColor = System.Drawing.Color.DarkRed;
            dnview.FlatAppearance.BorderSize = 0;
            dnview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            dnview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            dnview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            dnview.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            dnview.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dnview.ForeColor = System.Drawing.Color.White;
            dnview.Location = new System.Drawing.Point(236, 197);
            dnview.Name = "dnview";
            dnview.Size = new System.Drawing.Size(47, 24);
            dnview.TabIndex = 790;
            dnview.Text = "View";
            dnview.UseVisualStyleBackColor = false;
            // 
            // dnadd
            // 
            dnadd.BackColor = System.Drawing.Color.DarkRed;
            dnadd.FlatAppearance.BorderSize = 0;
            dnadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            dnadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            dnadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            dnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            dnadd.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dnadd.ForeColor = System.Drawing.Color.White;
            dnadd.Location = new System.Drawing.Point(284, 197);
            dnadd.Name = "dnadd";
            dnadd.Size = new System.Drawing.Size(47, 49);
            dnadd.TabIndex = 788;
            dnadd.Text = "Add";
            dnadd.UseVisualStyleBackColor = false;
            // 
            // dncount
            // 
            dncount.BackColor = System.Drawing.Color.DarkRed;
            dncount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate;
            dncount.FlatAppearance.BorderSize = 0;
            dncount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            dncount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed;
            dncount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed;
            dncount.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            dncount.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dncount.ForeColor = System.Drawing.Color.White;
            dncount.Location = new System.Drawing.Point(144, 197);
            dncount.Name = "dncount";
            dncount.Size = new System.Drawing.Size(91, 24);
            dncount.TabIndex = 787;
            dncount.Text = "0";
            dncount.UseVisualStyleBackColor = false;
            // 
            // Button16
            // 
            Button16.BackColor = System.Drawing.Color.DarkRed;
            Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom;
            Button16.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button16.FlatAppearance.BorderSize = 0;
            Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed;
            Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed;
            Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button16.Font = new System.Drawing.Font("Arial", 8.25F);
            Button16.ForeColor = System.Drawing.Color.White;
            Button16.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button16.Image");
            Button16.Location = new System.Drawing.Point(11, 177);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(45, 69);
            Button16.TabIndex = 786;
            Button16.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button16.UseVisualStyleBackColor = false;
            // 
            // salesorderview
            // 
            salesorderview.BackColor = System.Drawing.Color.Chocolate;
            salesorderview.FlatAppearance.BorderSize = 0;
            salesorderview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            salesorderview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            salesorderview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            salesorderview.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            salesorderview.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            salesorderview.ForeColor = System.Drawing.Color.White;
            salesorderview.Location = new System.Drawing.Point(236, 80);
            salesorderview.Name = "salesorderview";
            salesorderview.Size = new System.Drawing.Size(47, 24);
            salesorderview.TabIndex = 785;
            salesorderview.Text = "View";
            salesorderview.UseVisualStyleBackColor = false;
            // 
            // salesorderadd
            // 
            salesorderadd.BackColor = System.Drawing.Color.Chocolate;
            salesorderadd.FlatAppearance.BorderSize = 0;
            salesorderadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            salesorderadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            salesorderadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            salesorderadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            salesorderadd.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            salesorderadd.ForeColor = System.Drawing.Color.White;
            salesorderadd.Location = new System.Drawing.Point(284, 80);
            salesorderadd.Name = "salesorderadd";
            salesorderadd.Size = new System.Drawing.Size(47, 49);
            salesorderadd.TabIndex = 783;
            salesorderadd.Text = "Add";
            salesorderadd.UseVisualStyleBackColor = false;
            // 
            // salesordercount
            // 
            salesordercount.BackColor = System.Drawing.Color.Chocolate;
            salesordercount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate;
            salesordercount.FlatAppearance.BorderSize = 0;
            salesordercount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            salesordercount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate;
            salesordercount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate;
            salesordercount.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            salesordercount.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            salesordercount.ForeColor = System.Drawing.Color.White;
            salesordercount.Location = new System.Drawing.Point(144, 80);
            salesordercount.Name = "salesordercount";
            salesordercount.Size = new System.Drawing.Size(91, 24);
            salesordercount.TabIndex = 782;
            salesordercount.Text = "0";
            salesordercount.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.Chocolate;
            Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Arial", 8.25F);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button6.Image");
            Button6.Location = new System.Drawing.Point(11, 60);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(45, 69);
            Button6.TabIndex = 781;
            Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button6.UseVisualStyleBackColor = false;
            // 
            // nonsettlecount
            // 
            nonsettlecount.BackColor = System.Drawing.Color.DarkSlateGray;
            nonsettlecount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate;
            nonsettlecount.FlatAppearance.BorderSize = 0;
            nonsettlecount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            nonsettlecount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray;
            nonsettlecount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray;
            nonsettlecount.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            nonsettlecount.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            nonsettlecount.ForeColor = System.Drawing.Color.White;
            nonsettlecount.Location = new System.Drawing.Point(144, 339);
            nonsettlecount.Name = "nonsettlecount";
            nonsettlecount.Size = new System.Drawing.Size(91, 24);
            nonsettlecount.TabIndex = 813;
            nonsettlecount.Text = "0";
            nonsettlecount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            nonsettlecount.UseVisualStyleBackColor = false;
            // 
            // nonsettledview
            // 
            nonsettledview.BackColor = System.Drawing.Color.DarkSlateGray;
            nonsettledview.FlatAppearance.BorderSize = 0;
            nonsettledview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            nonsettledview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            nonsettledview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            nonsettledview.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            nonsettledview.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            nonsettledview.ForeColor = System.Drawing.Color.White;
            nonsettledview.Location = new System.Drawing.Point(236, 339);
            nonsettledview.Name = "nonsettledview";
            nonsettledview.Size = new System.Drawing.Size(47, 24);
            nonsettledview.TabIndex = 814;
            nonsettledview.Text = "View";
            nonsettledview.UseVisualStyleBackColor = false;
            // 
            // ninetyoneview
            // 
            ninetyoneview.BackColor = System.Drawing.Color.Crimson;
            ninetyoneview.FlatAppearance.BorderSize = 0;
            ninetyoneview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            ninetyoneview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            ninetyoneview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ninetyoneview.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ninetyoneview.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ninetyoneview.ForeColor = System.Drawing.Color.White;
            ninetyoneview.Location = new System.Drawing.Point(284, 431);
            ninetyoneview.Name = "ninetyoneview";
            ninetyoneview.Size = new System.Drawing.Size(47, 24);
            ninetyoneview.TabIndex = 817;
            ninetyoneview.Text = "View";
            ninetyoneview.UseVisualStyleBackColor = false;
            // 
            // ninetyoneabove
            // 
            ninetyoneabove.BackColor = System.Drawing.Color.Crimson;
            ninetyoneabove.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            ninetyoneabove.FlatAppearance.BorderSize = 0;
            ninetyoneabove.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson;
            ninetyoneabove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            ninetyoneabove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            ninetyoneabove.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ninetyoneabove.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ninetyoneabove.ForeColor = System.Drawing.Color.White;
            ninetyoneabove.Location = new System.Drawing.Point(144, 431);
            ninetyoneabove.Name = "ninetyoneabove";
            ninetyoneabove.Size = new System.Drawing.Size(139, 24);
            ninetyoneabove.TabIndex = 816;
            ninetyoneabove.Text = "0";
            ninetyoneabove.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            ninetyoneabove.UseVisualStyleBackColor = false;
            // 
            // zerobtn
            // 
            zerobtn.BackColor = System.Drawing.Color.Crimson;
            zerobtn.FlatAppearance.BorderSize = 0;
            zerobtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            zerobtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            zerobtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            zerobtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            zerobtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            zerobtn.ForeColor = System.Drawing.Color.White;
            zerobtn.Location = new System.Drawing.Point(284, 506);
            zerobtn.Name = "zerobtn";
            zerobtn.Size = new System.Drawing.Size(47, 24);
            zerobtn.TabIndex = 826;
            zerobtn.Text = "View";
            zerobtn.UseVisualStyleBackColor = false;
            // 
            // zerotothirty
            // 
            zerotothirty.BackColor = System.Drawing.Color.Crimson;
            zerotothirty.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            zerotothirty.FlatAppearance.BorderSize = 0;
            zerotothirty.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson;
            zerotothirty.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            zerotothirty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            zerotothirty.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            zerotothirty.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            zerotothirty.ForeColor = System.Drawing.Color.White;
            zerotothirty.Location = new System.Drawing.Point(144, 506);
            zerotothirty.Name = "zerotothirty";
            zerotothirty.Size = new System.Drawing.Size(139, 24);
            zerotothirty.TabIndex = 825;
            zerotothirty.Text = "0";
            zerotothirty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            zerotothirty.UseVisualStyleBackColor = false;
            // 
            // thirtyonebtn
            // 
            thirtyonebtn.BackColor = System.Drawing.Color.Crimson;
            thirtyonebtn.FlatAppearance.BorderSize = 0;
            thirtyonebtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            thirtyonebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            thirtyonebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            thirtyonebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            thirtyonebtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            thirtyonebtn.ForeColor = System.Drawing.Color.White;
            thirtyonebtn.Location = new System.Drawing.Point(284, 481);
            thirtyonebtn.Name = "thirtyonebtn";
            thirtyonebtn.Size = new System.Drawing.Size(47, 24);
            thirtyonebtn.TabIndex = 824;
            thirtyonebtn.Text = "View";
            thirtyonebtn.UseVisualStyleBackColor = false;
            // 
            // thirtyonetosixty
            // 
            thirtyonetosixty.BackColor = System.Drawing.Color.Crimson;
            thirtyonetosixty.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            thirtyonetosixty.FlatAppearance.BorderSize = 0;
            thirtyonetosixty.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson;
            thirtyonetosixty.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            thirtyonetosixty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            thirtyonetosixty.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            thirtyonetosixty.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            thirtyonetosixty.ForeColor = System.Drawing.Color.White;
            thirtyonetosixty.Location = new System.Drawing.Point(144, 481);
            thirtyonetosixty.Name = "thirtyonetosixty";
            thirtyonetosixty.Size = new System.Drawing.Size(139, 24);
            thirtyonetosixty.TabIndex = 823;
            thirtyonetosixty.Text = "0";
            thirtyonetosixty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            thirtyonetosixty.UseVisualStyleBackColor = false;
            // 
            // sixtyonebtn
            // 
            sixtyonebtn.BackColor = System.Drawing.Color.Crimson;
            sixtyonebtn.FlatAppearance.BorderSize = 0;
            sixtyonebtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            sixtyonebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            sixtyonebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            sixtyonebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            sixtyonebtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            sixtyonebtn.ForeColor = System.Drawing.Color.White;
            sixtyonebtn.Location = new System.Drawing.Point(284, 456);
            sixtyonebtn.Name = "sixtyonebtn";
            sixtyonebtn.Size = new System.Drawing.Size(47, 24);
            sixtyonebtn.TabIndex = 822;
            sixtyonebtn.Text = "View";
            sixtyonebtn.UseVisualStyleBackColor = false;
            // 
            // sixtyonetoninety
            // 
            sixtyonetoninety.BackColor = System.Drawing.Color.Crimson;
            sixtyonetoninety.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            sixtyonetoninety.FlatAppearance.BorderSize = 0;
            sixtyonetoninety.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson;
            sixtyonetoninety.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            sixtyonetoninety.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            sixtyonetoninety.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            sixtyonetoninety.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            sixtyonetoninety.ForeColor = System.Drawing.Color.White;
            sixtyonetoninety.Location = new System.Drawing.Point(144, 456);
            sixtyonetoninety.Name = "sixtyonetoninety";
            sixtyonetoninety.Size = new System.Drawing.Size(139, 24);
            sixtyonetoninety.TabIndex = 821;
            sixtyonetoninety.Text = "0";
            sixtyonetoninety.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            sixtyonetoninety.UseVisualStyleBackColor = false;
            // 
            // invoiceadd
            // 
            invoiceadd.BackColor = System.Drawing.Color.DarkSlateGray;
            invoiceadd.FlatAppearance.BorderSize = 0;
            invoiceadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            invoiceadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            invoiceadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            invoiceadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            invoiceadd.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            invoiceadd.ForeColor = System.Drawing.Color.White;
            invoiceadd.Location = new System.Drawing.Point(284, 314);
            invoiceadd.Name = "invoiceadd";
            invoiceadd.Size = new System.Drawing.Size(47, 49);
            invoiceadd.TabIndex = 827;
            invoiceadd.Text = "Add";
            invoiceadd.UseVisualStyleBackColor = false;
            // 
            // CalcBtn
            // 
            CalcBtn.BackColor = System.Drawing.Color.DarkSlateGray;
            CalcBtn.FlatAppearance.BorderSize = 0;
            CalcBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            CalcBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            CalcBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            CalcBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CalcBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            CalcBtn.ForeColor = System.Drawing.Color.White;
            CalcBtn.Location = new System.Drawing.Point(153, 32);
            CalcBtn.Name = "CalcBtn";
            CalcBtn.Size = new System.Drawing.Size(115, 46);
            CalcBtn.TabIndex = 828;
            CalcBtn.Text = "Add";
            CalcBtn.UseVisualStyleBackColor = false;
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker1.Location = new System.Drawing.Point(34, 58);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(83, 20);
            DateTimePicker1.TabIndex = 829;
            // 
            // DateTimePicker2
            // 
            DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker2.Location = new System.Drawing.Point(34, 84);
            DateTimePicker2.Name = "DateTimePicker2";
            DateTimePicker2.Size = new System.Drawing.Size(83, 20);
            DateTimePicker2.TabIndex = 830;
            // 
            // todaypic
            // 
            todaypic.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            todaypic.Location = new System.Drawing.Point(34, 17);
            todaypic.Name = "todaypic";
            todaypic.Size = new System.Drawing.Size(83, 20);
            todaypic.TabIndex = 831;
            // 
            // partialsorderbtn
            // 
            partialsorderbtn.BackColor = System.Drawing.Color.Chocolate;
            partialsorderbtn.FlatAppearance.BorderSize = 0;
            partialsorderbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            partialsorderbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            partialsorderbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            partialsorderbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            partialsorderbtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            partialsorderbtn.ForeColor = System.Drawing.Color.White;
            partialsorderbtn.Location = new System.Drawing.Point(236, 105);
            partialsorderbtn.Name = "partialsorderbtn";
            partialsorderbtn.Size = new System.Drawing.Size(47, 24);
            partialsorderbtn.TabIndex = 841;
            partialsorderbtn.Text = "View";
            partialsorderbtn.UseVisualStyleBackColor = false;
            // 
            // partialso
            // 
            partialso.BackColor = System.Drawing.Color.Chocolate;
            partialso.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate;
            partialso.FlatAppearance.BorderSize = 0;
            partialso.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            partialso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate;
            partialso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate;
            partialso.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            partialso.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            partialso.ForeColor = System.Drawing.Color.White;
            partialso.Location = new System.Drawing.Point(144, 105);
            partialso.Name = "partialso";
            partialso.Size = new System.Drawing.Size(91, 24);
            partialso.TabIndex = 840;
            partialso.Text = "0";
            partialso.UseVisualStyleBackColor = false;
            // 
            // partialdnbtn
            // 
            partialdnbtn.BackColor = System.Drawing.Color.DarkRed;
            partialdnbtn.FlatAppearance.BorderSize = 0;
            partialdnbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            partialdnbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            partialdnbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            partialdnbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            partialdnbtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            partialdnbtn.ForeColor = System.Drawing.Color.White;
            partialdnbtn.Location = new System.Drawing.Point(236, 222);
            partialdnbtn.Name = "partialdnbtn";
            partialdnbtn.Size = new System.Drawing.Size(47, 24);
            partialdnbtn.TabIndex = 845;
            partialdnbtn.Text = "View";
            partialdnbtn.UseVisualStyleBackColor = false;
            // 
            // partialdn
            // 
            partialdn.BackColor = System.Drawing.Color.DarkRed;
            partialdn.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate;
            partialdn.FlatAppearance.BorderSize = 0;
            partialdn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple;
            partialdn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed;
            partialdn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed;
            partialdn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            partialdn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            partialdn.ForeColor = System.Drawing.Color.White;
            partialdn.Location = new System.Drawing.Point(144, 222);
            partialdn.Name = "partialdn";
            partialdn.Size = new System.Drawing.Size(91, 24);
            partialdn.TabIndex = 844;
            partialdn.Text = "0";
            partialdn.UseVisualStyleBackColor = false;
            // 
            // TransactionSingleTBLBindingNavigator
            // 
            TransactionSingleTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            TransactionSingleTBLBindingNavigator.BindingSource = TransactionSingleTBLBindingSource;
            TransactionSingleTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            TransactionSingleTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            TransactionSingleTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, TransactionSingleTBLBindingNavigatorSaveItem });
            TransactionSingleTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            TransactionSingleTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            TransactionSingleTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            TransactionSingleTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            TransactionSingleTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator";
            TransactionSingleTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            TransactionSingleTBLBindingNavigator.Size = new System.Drawing.Size(1315, 25);
            TransactionSingleTBLBindingNavigator.TabIndex = 846;
            TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1";
            TransactionSingleTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // TransactionSingleTBLBindingSource
            // 
            TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            TransactionSingleTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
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
            BindingNavigatorDeleteItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("BindingNavigatorMovePreviousItem.Image");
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
            BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("BindingNavigatorMoveLastItem.Image");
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
            // TransactionSingleTBLBindingNavigatorSaveItem
            // 
            TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            TransactionSingleTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)componentResourceManager.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image");
            TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem";
            TransactionSingleTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip
            // 
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MSProcessStatusToolStripLabel, MSProcessStatusToolStripTextBox, MSBranchToolStripLabel, MSBranchToolStripTextBox, MSVoucherTypeToolStripLabel, MSVoucherTypeToolStripTextBox, FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton });
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Name = "FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip";
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Size = new System.Drawing.Size(1315, 25);
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.TabIndex = 847;
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Text = "FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip";
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Visible = false;
            // 
            // MSProcessStatusToolStripLabel
            // 
            MSProcessStatusToolStripLabel.Name = "MSProcessStatusToolStripLabel";
            MSProcessStatusToolStripLabel.Size = new System.Drawing.Size(99, 22);
            MSProcessStatusToolStripLabel.Text = "MSProcessStatus:";
            // 
            // MSProcessStatusToolStripTextBox
            // 
            MSProcessStatusToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MSProcessStatusToolStripTextBox.Name = "MSProcessStatusToolStripTextBox";
            MSProcessStatusToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MSBranchToolStripLabel
            // 
            MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
            MSBranchToolStripLabel.Size = new System.Drawing.Size(64, 22);
            MSBranchToolStripLabel.Text = "MSBranch:";
            // 
            // MSBranchToolStripTextBox
            // 
            MSBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
            MSBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MSVoucherTypeToolStripLabel
            // 
            MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel";
            MSVoucherTypeToolStripLabel.Size = new System.Drawing.Size(94, 22);
            MSVoucherTypeToolStripLabel.Text = "MSVoucherType:";
            // 
            // MSVoucherTypeToolStripTextBox
            // 
            MSVoucherTypeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MSVoucherTypeToolStripTextBox.Name = "MSVoucherTypeToolStripTextBox";
            MSVoucherTypeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton
            // 
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Name = "FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton";
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Size = new System.Drawing.Size(266, 22);
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Text = "FillByMSProcessStatusMSBranchMSVoucherType";
            // 
            // LedgerMainTBLBindingSource
            // 
            LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // FillByLedStatusLedBranchLedVoucherTypeToolStrip
            // 
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedStatusToolStripLabel, LedStatusToolStripTextBox, LedBranchToolStripLabel, LedBranchToolStripTextBox, LedVoucherTypeToolStripLabel, LedVoucherTypeToolStripTextBox, FillByLedStatusLedBranchLedVoucherTypeToolStripButton });
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.Name = "FillByLedStatusLedBranchLedVoucherTypeToolStrip";
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.Size = new System.Drawing.Size(1315, 25);
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.TabIndex = 848;
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.Text = "FillByLedStatusLedBranchLedVoucherTypeToolStrip";
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.Visible = false;
            // 
            // LedStatusToolStripLabel
            // 
            LedStatusToolStripLabel.Name = "LedStatusToolStripLabel";
            LedStatusToolStripLabel.Size = new System.Drawing.Size(61, 22);
            LedStatusToolStripLabel.Text = "LedStatus:";
            // 
            // LedStatusToolStripTextBox
            // 
            LedStatusToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox";
            LedStatusToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedBranchToolStripLabel
            // 
            LedBranchToolStripLabel.Name = "LedBranchToolStripLabel";
            LedBranchToolStripLabel.Size = new System.Drawing.Size(66, 22);
            LedBranchToolStripLabel.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox
            // 
            LedBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox";
            LedBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedVoucherTypeToolStripLabel
            // 
            LedVoucherTypeToolStripLabel.Name = "LedVoucherTypeToolStripLabel";
            LedVoucherTypeToolStripLabel.Size = new System.Drawing.Size(96, 22);
            LedVoucherTypeToolStripLabel.Text = "LedVoucherType:";
            // 
            // LedVoucherTypeToolStripTextBox
            // 
            LedVoucherTypeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedVoucherTypeToolStripTextBox.Name = "LedVoucherTypeToolStripTextBox";
            LedVoucherTypeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedStatusLedBranchLedVoucherTypeToolStripButton
            // 
            FillByLedStatusLedBranchLedVoucherTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Name = "FillByLedStatusLedBranchLedVoucherTypeToolStripButton";
            FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Size = new System.Drawing.Size(232, 22);
            FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Text = "FillByLedStatusLedBranchLedVoucherType";
            // 
            // TransactionSingleTBLTableAdapter
            // 
            TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.BranchHeadTblTableAdapter = null;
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
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = TransactionSingleTBLTableAdapter;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            // 
            // LedgerMainTBLTableAdapter
            // 
            LedgerMainTBLTableAdapter.ClearBeforeFill = true;
            // 
            // FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip
            // 
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedStatusToolStripLabel1, LedStatusToolStripTextBox1, LedBranchToolStripLabel1, LedBranchToolStripTextBox1, LedVoucherTypeToolStripLabel1, LedVoucherTypeToolStripTextBox1, LedDateToolStripLabel, LedDateToolStripTextBox, LedDate2ToolStripLabel, LedDate2ToolStripTextBox, FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton });
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Name = "FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip";
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Size = new System.Drawing.Size(1315, 25);
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.TabIndex = 849;
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Text = "FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip";
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Visible = false;
            // 
            // LedStatusToolStripLabel1
            // 
            LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1";
            LedStatusToolStripLabel1.Size = new System.Drawing.Size(61, 22);
            LedStatusToolStripLabel1.Text = "LedStatus:";
            // 
            // LedStatusToolStripTextBox1
            // 
            LedStatusToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1";
            LedStatusToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedBranchToolStripLabel1
            // 
            LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1";
            LedBranchToolStripLabel1.Size = new System.Drawing.Size(66, 22);
            LedBranchToolStripLabel1.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox1
            // 
            LedBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1";
            LedBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedVoucherTypeToolStripLabel1
            // 
            LedVoucherTypeToolStripLabel1.Name = "LedVoucherTypeToolStripLabel1";
            LedVoucherTypeToolStripLabel1.Size = new System.Drawing.Size(96, 22);
            LedVoucherTypeToolStripLabel1.Text = "LedVoucherType:";
            // 
            // LedVoucherTypeToolStripTextBox1
            // 
            LedVoucherTypeToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedVoucherTypeToolStripTextBox1.Name = "LedVoucherTypeToolStripTextBox1";
            LedVoucherTypeToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDateToolStripLabel
            // 
            LedDateToolStripLabel.Name = "LedDateToolStripLabel";
            LedDateToolStripLabel.Size = new System.Drawing.Size(53, 22);
            LedDateToolStripLabel.Text = "LedDate:";
            // 
            // LedDateToolStripTextBox
            // 
            LedDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedDateToolStripTextBox.Name = "LedDateToolStripTextBox";
            LedDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDate2ToolStripLabel
            // 
            LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel";
            LedDate2ToolStripLabel.Size = new System.Drawing.Size(59, 22);
            LedDate2ToolStripLabel.Text = "LedDate2:";
            // 
            // LedDate2ToolStripTextBox
            // 
            LedDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox";
            LedDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton
            // 
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Name = "FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton";
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Size = new System.Drawing.Size(275, 22);
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Text = "FillByLedStatusLedBranchLedVoucherTypeLedDate";
            // 
            // TransactionSingleTBLDataGridView
            // 
            TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
            TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
            TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.Color.Beige;
            TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige;
            DataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText;
            DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1;
            TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionSingleTBLDataGridView.ColumnHeadersVisible = false;
            TransactionSingleTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn8, MSParyt, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn23, MSProcessStatus });
            TransactionSingleTBLDataGridView.DataSource = TransactionSingleTBLBindingSource;
            DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2;
            TransactionSingleTBLDataGridView.Location = new System.Drawing.Point(0, 34);
            TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
            TransactionSingleTBLDataGridView.ReadOnly = true;
            TransactionSingleTBLDataGridView.RowHeadersVisible = false;
            TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            TransactionSingleTBLDataGridView.Size = new System.Drawing.Size(536, 542);
            TransactionSingleTBLDataGridView.TabIndex = 850;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "MSDate";
            DataGridViewTextBoxColumn8.HeaderText = "Date";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            DataGridViewTextBoxColumn8.Width = 80;
            // 
            // MSParyt
            // 
            MSParyt.DataPropertyName = "MSParyt";
            MSParyt.HeaderText = "Party";
            MSParyt.Name = "MSParyt";
            MSParyt.ReadOnly = true;
            MSParyt.Width = 80;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "MSVoucherName";
            DataGridViewTextBoxColumn2.HeaderText = "Voucher";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            DataGridViewTextBoxColumn2.Width = 60;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "MSInvNo";
            DataGridViewTextBoxColumn4.HeaderText = "VC No";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            DataGridViewTextBoxColumn4.Width = 80;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "MSReference";
            DataGridViewTextBoxColumn7.HeaderText = "Reference";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            DataGridViewTextBoxColumn7.Width = 60;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "MSNetTotal";
            DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle3.Format = "N3";
            DataGridViewCellStyle3.NullValue = "0";
            DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle3;
            DataGridViewTextBoxColumn23.HeaderText = "NetTotal";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Width = 60;
            // 
            // MSProcessStatus
            // 
            MSProcessStatus.DataPropertyName = "MSProcessStatus";
            MSProcessStatus.HeaderText = "Status";
            MSProcessStatus.Name = "MSProcessStatus";
            MSProcessStatus.ReadOnly = true;
            MSProcessStatus.Width = 80;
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
            TransactionsTBLDataGridView.AllowUserToAddRows = false;
            TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.Beige;
            TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle4.BackColor = System.Drawing.Color.Beige;
            DataGridViewCellStyle4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText;
            DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            TransactionsTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.ColumnHeadersVisible = false;
            TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn86, DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn106, DataGridViewTextBoxColumn107, MProcessStatus });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle5;
            TransactionsTBLDataGridView.Location = new System.Drawing.Point(551, 34);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.ReadOnly = true;
            TransactionsTBLDataGridView.RowHeadersVisible = false;
            TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            TransactionsTBLDataGridView.Size = new System.Drawing.Size(332, 542);
            TransactionsTBLDataGridView.TabIndex = 851;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "MItemName";
            DataGridViewTextBoxColumn1.HeaderText = "ItemName";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "MItemCode";
            DataGridViewTextBoxColumn3.HeaderText = "ItemCode";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            DataGridViewTextBoxColumn3.Width = 80;
            // 
            // DataGridViewTextBoxColumn86
            // 
            DataGridViewTextBoxColumn86.DataPropertyName = "MQty";
            DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            DataGridViewCellStyle6.Format = "N2";
            DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle6;
            DataGridViewTextBoxColumn86.HeaderText = "Qty";
            DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            DataGridViewTextBoxColumn86.ReadOnly = true;
            DataGridViewTextBoxColumn86.Width = 80;
            // 
            // DataGridViewTextBoxColumn89
            // 
            DataGridViewTextBoxColumn89.DataPropertyName = "MRate";
            DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle7.Format = "N3";
            DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle7;
            DataGridViewTextBoxColumn89.HeaderText = "Rate";
            DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            DataGridViewTextBoxColumn89.ReadOnly = true;
            DataGridViewTextBoxColumn89.Width = 80;
            // 
            // DataGridViewTextBoxColumn106
            // 
            DataGridViewTextBoxColumn106.DataPropertyName = "MTaxTotal";
            DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle8.Format = "N3";
            DataGridViewTextBoxColumn106.DefaultCellStyle = DataGridViewCellStyle8;
            DataGridViewTextBoxColumn106.HeaderText = "TaxTotal";
            DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
            DataGridViewTextBoxColumn106.ReadOnly = true;
            DataGridViewTextBoxColumn106.Width = 80;
            // 
            // DataGridViewTextBoxColumn107
            // 
            DataGridViewTextBoxColumn107.DataPropertyName = "MNetTotal";
            DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle9.Format = "N3";
            DataGridViewTextBoxColumn107.DefaultCellStyle = DataGridViewCellStyle9;
            DataGridViewTextBoxColumn107.HeaderText = "NetTotal";
            DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107";
            DataGridViewTextBoxColumn107.ReadOnly = true;
            DataGridViewTextBoxColumn107.Width = 80;
            // 
            // MProcessStatus
            // 
            MProcessStatus.DataPropertyName = "MProcessStatus";
            MProcessStatus.HeaderText = "Status";
            MProcessStatus.Name = "MProcessStatus";
            MProcessStatus.ReadOnly = true;
            MProcessStatus.Width = 80;
            // 
            // FillByMVoucherNameMPartyMInvNoMBranchToolStrip
            // 
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MVoucherNameToolStripLabel, MVoucherNameToolStripTextBox, MPartyToolStripLabel, MPartyToolStripTextBox, MInvNoToolStripLabel, MInvNoToolStripTextBox, MBranchToolStripLabel, MBranchToolStripTextBox, FillByMVoucherNameMPartyMInvNoMBranchToolStripButton });
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Name = "FillByMVoucherNameMPartyMInvNoMBranchToolStrip";
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Size = new System.Drawing.Size(1315, 25);
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.TabIndex = 852;
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Text = "FillByMVoucherNameMPartyMInvNoMBranchToolStrip";
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Visible = false;
            // 
            // MVoucherNameToolStripLabel
            // 
            MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel";
            MVoucherNameToolStripLabel.Size = new System.Drawing.Size(96, 22);
            MVoucherNameToolStripLabel.Text = "MVoucherName:";
            // 
            // MVoucherNameToolStripTextBox
            // 
            MVoucherNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox";
            MVoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MPartyToolStripLabel
            // 
            MPartyToolStripLabel.Name = "MPartyToolStripLabel";
            MPartyToolStripLabel.Size = new System.Drawing.Size(48, 22);
            MPartyToolStripLabel.Text = "MParty:";
            // 
            // MPartyToolStripTextBox
            // 
            MPartyToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MPartyToolStripTextBox.Name = "MPartyToolStripTextBox";
            MPartyToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MInvNoToolStripLabel
            // 
            MInvNoToolStripLabel.Name = "MInvNoToolStripLabel";
            MInvNoToolStripLabel.Size = new System.Drawing.Size(53, 22);
            MInvNoToolStripLabel.Text = "MInvNo:";
            // 
            // MInvNoToolStripTextBox
            // 
            MInvNoToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox";
            MInvNoToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // MBranchToolStripLabel
            // 
            MBranchToolStripLabel.Name = "MBranchToolStripLabel";
            MBranchToolStripLabel.Size = new System.Drawing.Size(58, 22);
            MBranchToolStripLabel.Text = "MBranch:";
            // 
            // MBranchToolStripTextBox
            // 
            MBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            MBranchToolStripTextBox.Name = "MBranchToolStripTextBox";
            MBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByMVoucherNameMPartyMInvNoMBranchToolStripButton
            // 
            FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Name = "FillByMVoucherNameMPartyMInvNoMBranchToolStripButton";
            FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Size = new System.Drawing.Size(254, 22);
            FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Text = "FillByMVoucherNameMPartyMInvNoMBranch";
            // 
            // LedgerMainTBLDataGridView
            // 
            LedgerMainTBLDataGridView.AllowUserToAddRows = false;
            LedgerMainTBLDataGridView.AllowUserToDeleteRows = false;
            LedgerMainTBLDataGridView.AutoGenerateColumns = false;
            LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White;
            LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            LedgerMainTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerMainTBLDataGridView.ColumnHeadersVisible = false;
            LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn146, DataGridViewTextBoxColumn143, DataGridViewTextBoxColumn147, DataGridViewTextBoxColumn148, DataGridViewTextBoxColumn149, DataGridViewTextBoxColumn150, DataGridViewTextBoxColumn156, DataGridViewTextBoxColumn157 });
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            DataGridViewCellStyle146.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle146.BackColor = System.Drawing.Color.Azure;
            DataGridViewCellStyle146.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle146.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle146.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle146.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle146.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle146;
            LedgerMainTBLDataGridView.Location = new System.Drawing.Point(3, 35);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new System.Drawing.Size(877, 540);
            LedgerMainTBLDataGridView.TabIndex = 853;
            // 
            // DataGridViewTextBoxColumn146
            // 
            DataGridViewTextBoxColumn146.DataPropertyName = "LedDate";
            DataGridViewTextBoxColumn146.HeaderText = "Date";
            DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
            DataGridViewTextBoxColumn146.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn143
            // 
            DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName";
            DataGridViewTextBoxColumn143.HeaderText = "Voucher";
            DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
            DataGridViewTextBoxColumn143.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn147
            // 
            DataGridViewTextBoxColumn147.DataPropertyName = "LedVoucherNumber";
            DataGridViewTextBoxColumn147.HeaderText = "Vc No";
            DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
            DataGridViewTextBoxColumn147.ReadOnly = true;
            DataGridViewTextBoxColumn147.Width = 80;
            // 
            // DataGridViewTextBoxColumn148
            // 
            DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn148.HeaderText = "Party";
            DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
            DataGridViewTextBoxColumn148.ReadOnly = true;
            DataGridViewTextBoxColumn148.Width = 130;
            // 
            // DataGridViewTextBoxColumn149
            // 
            DataGridViewTextBoxColumn149.DataPropertyName = "LedDr";
            DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle10.Format = "N3";
            DataGridViewCellStyle10.NullValue = null;
            DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle10;
            DataGridViewTextBoxColumn149.HeaderText = "Dr";
            DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
            DataGridViewTextBoxColumn149.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn150
            // 
            DataGridViewTextBoxColumn150.DataPropertyName = "LedCr";
            DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            DataGridViewCellStyle11.Format = "N3";
            DataGridViewCellStyle11.NullValue = null;
            DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle11;
            DataGridViewTextBoxColumn150.HeaderText = "Cr";
            DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
            DataGridViewTextBoxColumn150.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn156
            // 
            DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt";
            DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle12.Format = "N3";
            DataGridViewCellStyle12.NullValue = null;
            DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle12;
            DataGridViewTextBoxColumn156.HeaderText = "Settled";
            DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
            DataGridViewTextBoxColumn156.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn157
            // 
            DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt";
            DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle13.Format = "N3";
            DataGridViewCellStyle13.NullValue = null;
            DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle13;
            DataGridViewTextBoxColumn157.HeaderText = "Balance";
            DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
            DataGridViewTextBoxColumn157.ReadOnly = true;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.Crimson;
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button7.Image");
            Button7.Location = new System.Drawing.Point(1235, 312);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(58, 88);
            Button7.TabIndex = 854;
            Button7.Text = "CLOSE";
            Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button7.UseVisualStyleBackColor = false;
            // 
            // Timer1
            // 
            Timer1.Enabled = true;
            Timer1.Interval = 500;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(todaypic);
            Panel1.Controls.Add(DateTimePicker1);
            Panel1.Controls.Add(DateTimePicker2);
            Panel1.Controls.Add(CalcBtn);
            Panel1.Location = new System.Drawing.Point(1255, 487);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(22, 29);
            Panel1.TabIndex = 855;
            // 
            // transactionpnl
            // 
            transactionpnl.Controls.Add(BlankLBL);
            transactionpnl.Controls.Add(TittleLBL);
            transactionpnl.Controls.Add(TotalLBL2);
            transactionpnl.Controls.Add(BackBtn);
            transactionpnl.Controls.Add(TransactionSingleTBLDataGridView);
            transactionpnl.Controls.Add(TransactionsTBLDataGridView);
            transactionpnl.Location = new System.Drawing.Point(0, 0);
            transactionpnl.Name = "transactionpnl";
            transactionpnl.Size = new System.Drawing.Size(883, 87);
            transactionpnl.TabIndex = 856;
            transactionpnl.Visible = false;
            // 
            // BlankLBL
            // 
            BlankLBL.BackColor = System.Drawing.Color.DarkGreen;
            BlankLBL.ForeColor = System.Drawing.Color.White;
            BlankLBL.Location = new System.Drawing.Point(536, 579);
            BlankLBL.Name = "BlankLBL";
            BlankLBL.Size = new System.Drawing.Size(347, 33);
            BlankLBL.TabIndex = 861;
            BlankLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // TittleLBL
            // 
            TittleLBL.BackColor = System.Drawing.Color.DarkGreen;
            TittleLBL.Dock = System.Windows.Forms.DockStyle.Top;
            TittleLBL.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            TittleLBL.ForeColor = System.Drawing.Color.White;
            TittleLBL.Location = new System.Drawing.Point(0, 0);
            TittleLBL.Name = "TittleLBL";
            TittleLBL.Size = new System.Drawing.Size(883, 31);
            TittleLBL.TabIndex = 860;
            TittleLBL.Text = "0";
            TittleLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // TotalLBL2
            // 
            TotalLBL2.BackColor = System.Drawing.Color.DarkGreen;
            TotalLBL2.ForeColor = System.Drawing.Color.White;
            TotalLBL2.Location = new System.Drawing.Point(0, 579);
            TotalLBL2.Name = "TotalLBL2";
            TotalLBL2.Size = new System.Drawing.Size(536, 33);
            TotalLBL2.TabIndex = 859;
            TotalLBL2.Text = "0";
            TotalLBL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // BackBtn
            // 
            BackBtn.BackColor = System.Drawing.Color.DarkRed;
            BackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            BackBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            BackBtn.FlatAppearance.BorderSize = 0;
            BackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            BackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            BackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            BackBtn.Font = new System.Drawing.Font("Arial", 8.25F);
            BackBtn.ForeColor = System.Drawing.Color.White;
            BackBtn.Image = (System.Drawing.Image)componentResourceManager.GetObject("BackBtn.Image");
            BackBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            BackBtn.Location = new System.Drawing.Point(1234, 280);
            BackBtn.Name = "BackBtn";
            BackBtn.Size = new System.Drawing.Size(52, 55);
            BackBtn.TabIndex = 852;
            BackBtn.Text = "Back";
            BackBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            BackBtn.UseVisualStyleBackColor = false;
            // 
            // journalpnl
            // 
            journalpnl.Controls.Add(jontittle);
            journalpnl.Controls.Add(jontottal);
            journalpnl.Controls.Add(Button1);
            journalpnl.Controls.Add(LedgerMainTBLDataGridView);
            journalpnl.Location = new System.Drawing.Point(3, 398);
            journalpnl.Name = "journalpnl";
            journalpnl.Size = new System.Drawing.Size(854, 151);
            journalpnl.TabIndex = 857;
            journalpnl.Visible = false;
            // 
            // jontittle
            // 
            jontittle.BackColor = System.Drawing.Color.DarkGreen;
            jontittle.Dock = System.Windows.Forms.DockStyle.Top;
            jontittle.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            jontittle.ForeColor = System.Drawing.Color.White;
            jontittle.Location = new System.Drawing.Point(0, 0);
            jontittle.Name = "jontittle";
            jontittle.Size = new System.Drawing.Size(854, 32);
            jontittle.TabIndex = 861;
            jontittle.Text = "0";
            jontittle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // jontottal
            // 
            jontottal.BackColor = System.Drawing.Color.DarkGreen;
            jontottal.Dock = System.Windows.Forms.DockStyle.Bottom;
            jontottal.ForeColor = System.Drawing.Color.White;
            jontottal.Location = new System.Drawing.Point(0, 118);
            jontottal.Name = "jontottal";
            jontottal.Size = new System.Drawing.Size(854, 33);
            jontottal.TabIndex = 860;
            jontottal.Text = "0";
            jontottal.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.DarkRed;
            Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Arial", 8.25F);
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button1.Image");
            Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            Button1.Location = new System.Drawing.Point(1126, 287);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(52, 55);
            Button1.TabIndex = 854;
            Button1.Text = "Back";
            Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button1.UseVisualStyleBackColor = false;
            // 
            // Panel2
            // 
            Panel2.Controls.Add(transactionpnl);
            Panel2.Controls.Add(journalpnl);
            Panel2.Location = new System.Drawing.Point(346, 11);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(883, 612);
            Panel2.TabIndex = 858;
            // 
            // PictureBox2
            // 
            PictureBox2.BackColor = System.Drawing.Color.Transparent;
            PictureBox2.Image = (System.Drawing.Image)componentResourceManager.GetObject("PictureBox2.Image");
            PictureBox2.Location = new System.Drawing.Point(11, 132);
            PictureBox2.Name = "PictureBox2";
            PictureBox2.Size = new System.Drawing.Size(319, 42);
            PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            PictureBox2.TabIndex = 860;
            PictureBox2.TabStop = false;
            // 
            // PictureBox3
            // 
            PictureBox3.BackColor = System.Drawing.Color.Transparent;
            PictureBox3.Image = (System.Drawing.Image)componentResourceManager.GetObject("PictureBox3.Image");
            PictureBox3.Location = new System.Drawing.Point(11, 249);
            PictureBox3.Name = "PictureBox3";
            PictureBox3.Size = new System.Drawing.Size(319, 42);
            PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            PictureBox3.TabIndex = 861;
            PictureBox3.TabStop = false;
            // 
            // PictureBox4
            // 
            PictureBox4.BackColor = System.Drawing.Color.Transparent;
            PictureBox4.Image = (System.Drawing.Image)componentResourceManager.GetObject("PictureBox4.Image");
            PictureBox4.Location = new System.Drawing.Point(11, 366);
            PictureBox4.Name = "PictureBox4";
            PictureBox4.Size = new System.Drawing.Size(319, 42);
            PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            PictureBox4.TabIndex = 862;
            PictureBox4.TabStop = false;
            // 
            // FillByMVoucherNameMInvNoMBranchToolStrip
            // 
            FillByMVoucherNameMInvNoMBranchToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { MVoucherNameToolStripLabel1, MVoucherNameToolStripTextBox1, MInvNoToolStripLabel1, MInvNoToolStripTextBox1, MBranchToolStripLabel1, MBranchToolStripTextBox1, FillByMVoucherNameMInvNoMBranchToolStripButton });
            FillByMVoucherNameMInvNoMBranchToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByMVoucherNameMInvNoMBranchToolStrip.Name = "FillByMVoucherNameMInvNoMBranchToolStrip";
            FillByMVoucherNameMInvNoMBranchToolStrip.Size = new System.Drawing.Size(1313, 25);
            FillByMVoucherNameMInvNoMBranchToolStrip.TabIndex = 863;
            FillByMVoucherNameMInvNoMBranchToolStrip.Text = "FillByMVoucherNameMInvNoMBranchToolStrip";
            FillByMVoucherNameMInvNoMBranchToolStrip.Visible = false;
            // 
            // MVoucherNameToolStripLabel1
            // 
            MVoucherNameToolStripLabel1.Name = "MVoucherNameToolStripLabel1";
            MVoucherNameToolStripLabel1.Size = new System.Drawing.Size(96, 22);
            MVoucherNameToolStripLabel1.Text = "MVoucherName:";
            // 
            // MVoucherNameToolStripTextBox1
            // 
            MVoucherNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            MVoucherNameToolStripTextBox1.Name = "MVoucherNameToolStripTextBox1";
            MVoucherNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // MInvNoToolStripLabel1
            // 
            MInvNoToolStripLabel1.Name = "MInvNoToolStripLabel1";
            MInvNoToolStripLabel1.Size = new System.Drawing.Size(53, 22);
            MInvNoToolStripLabel1.Text = "MInvNo:";
            // 
            // MInvNoToolStripTextBox1
            // 
            MInvNoToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            MInvNoToolStripTextBox1.Name = "MInvNoToolStripTextBox1";
            MInvNoToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // MBranchToolStripLabel1
            // 
            MBranchToolStripLabel1.Name = "MBranchToolStripLabel1";
            MBranchToolStripLabel1.Size = new System.Drawing.Size(58, 22);
            MBranchToolStripLabel1.Text = "MBranch:";
            // 
            // MBranchToolStripTextBox1
            // 
            MBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9f);
            MBranchToolStripTextBox1.Name = "MBranchToolStripTextBox1";
            MBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByMVoucherNameMInvNoMBranchToolStripButton
            // 
            FillByMVoucherNameMInvNoMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByMVoucherNameMInvNoMBranchToolStripButton.Name = "FillByMVoucherNameMInvNoMBranchToolStripButton";
            FillByMVoucherNameMInvNoMBranchToolStripButton.Size = new System.Drawing.Size(216, 22);
            FillByMVoucherNameMInvNoMBranchToolStripButton.Text = "FillByMVoucherNameMInvNoMBranch";
            // 
            // refreshBtn
            // 
            refreshBtn.BackColor = System.Drawing.Color.DarkOliveGreen;
            refreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            refreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            refreshBtn.FlatAppearance.BorderSize = 0;
            refreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            refreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            refreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            refreshBtn.Font = new System.Drawing.Font("Arial", 8.25F);
            refreshBtn.ForeColor = System.Drawing.Color.White;
            refreshBtn.Image = (System.Drawing.Image)componentResourceManager.GetObject("refreshBtn.Image");
            refreshBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            refreshBtn.Location = new System.Drawing.Point(1235, 256);
            refreshBtn.Name = "refreshBtn";
            refreshBtn.Size = new System.Drawing.Size(58, 55);
            refreshBtn.TabIndex = 867;
            refreshBtn.Text = "Fresh";
            refreshBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            refreshBtn.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.DarkSlateGray;
            Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Arial", 8.25F);
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Image = (System.Drawing.Image)componentResourceManager.GetObject("Button2.Image");
            Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            Button2.Location = new System.Drawing.Point(1235, 200);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(58, 55);
            Button2.TabIndex = 866;
            Button2.Text = "Attach";
            Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button2.UseVisualStyleBackColor = false;
            // 
            // PurchaseProcessDashboard
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(1303, 636);
            Controls.Add(refreshBtn);
            Controls.Add(Button2);
            Controls.Add(FillByMVoucherNameMInvNoMBranchToolStrip);
            Controls.Add(PictureBox4);
            Controls.Add(PictureBox3);
            Controls.Add(PictureBox2);
            Controls.Add(Button7);
            Controls.Add(Panel2);
            Controls.Add(partialdnbtn);
            Controls.Add(partialdn);
            Controls.Add(Label16);
            Controls.Add(Label17);
            Controls.Add(partialsorderbtn);
            Controls.Add(partialso);
            Controls.Add(Label14);
            Controls.Add(Label15);
            Controls.Add(invoiceadd);
            Controls.Add(zerobtn);
            Controls.Add(zerotothirty);
            Controls.Add(thirtyonebtn);
            Controls.Add(thirtyonetosixty);
            Controls.Add(sixtyonebtn);
            Controls.Add(sixtyonetoninety);
            Controls.Add(Label12);
            Controls.Add(Label11);
            Controls.Add(Label10);
            Controls.Add(ninetyoneview);
            Controls.Add(ninetyoneabove);
            Controls.Add(Label9);
            Controls.Add(nonsettledview);
            Controls.Add(nonsettlecount);
            Controls.Add(Label8);
            Controls.Add(Label6);
            Controls.Add(Label4);
            Controls.Add(addreceipt);
            Controls.Add(Button22);
            Controls.Add(settledview);
            Controls.Add(Label3);
            Controls.Add(settledcount);
            Controls.Add(Button19);
            Controls.Add(dnview);
            Controls.Add(Label2);
            Controls.Add(dnadd);
            Controls.Add(dncount);
            Controls.Add(Button16);
            Controls.Add(salesorderview);
            Controls.Add(Label1);
            Controls.Add(salesorderadd);
            Controls.Add(salesordercount);
            Controls.Add(Button6);
            Controls.Add(Panel1);
            Controls.Add(FillByMVoucherNameMPartyMInvNoMBranchToolStrip);
            Controls.Add(FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip);
            Controls.Add(FillByLedStatusLedBranchLedVoucherTypeToolStrip);
            Controls.Add(FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip);
            Controls.Add(TransactionSingleTBLBindingNavigator);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Name = "PurchaseProcessDashboard";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "SalesProcessDashboard";
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingNavigator).EndInit();
            TransactionSingleTBLBindingNavigator.ResumeLayout(false);
            TransactionSingleTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.ResumeLayout(false);
            FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.ResumeLayout(false);
            FillByLedStatusLedBranchLedVoucherTypeToolStrip.PerformLayout();
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.ResumeLayout(false);
            FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionSingleTBLDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.ResumeLayout(false);
            FillByMVoucherNameMPartyMInvNoMBranchToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            Panel1.ResumeLayout(false);
            transactionpnl.ResumeLayout(false);
            journalpnl.ResumeLayout(false);
            Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)PictureBox2).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox3).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox4).EndInit();
            FillByMVoucherNameMInvNoMBranchToolStrip.ResumeLayout(false);
            FillByMVoucherNameMInvNoMBranchToolStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }

    }
}
