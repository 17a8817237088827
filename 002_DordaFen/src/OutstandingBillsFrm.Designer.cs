namespace DordaFen {
    public partial class OutstandingBillsFrm : System.Windows.Forms.Form {
        [System.Diagnostics.DebuggerStepThrough]
        private void InitializeComponent() {
            components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(OutstandingBillsFrm));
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
            LedgerMainTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
            BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            LedgerMainTBLBindingSource = new System.Windows.Forms.BindingSource(components);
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
            LedgerMainTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            LedgerMainTBLDataGridView = new System.Windows.Forms.DataGridView();
            FillByLedBranchLedStatusDateRangeToolStrip = new System.Windows.Forms.ToolStrip();
            LedBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedStatusToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedStatusToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedBranchLedStatusDateRangeToolStripButton = new System.Windows.Forms.ToolStripButton();
            DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
            DateTimePicker2 = new System.Windows.Forms.DateTimePicker();
            DataGridView1 = new System.Windows.Forms.DataGridView();
            LedgerMainTBLBindingSource1 = new System.Windows.Forms.BindingSource(components);
            Button7 = new System.Windows.Forms.Button();
            Button5 = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            ShowBtn = new System.Windows.Forms.Button();
            todaypic = new System.Windows.Forms.DateTimePicker();
            Label3 = new System.Windows.Forms.Label();
            Label20 = new System.Windows.Forms.Label();
            Label21 = new System.Windows.Forms.Label();
            Label22 = new System.Windows.Forms.Label();
            Label23 = new System.Windows.Forms.Label();
            Timer1 = new System.Windows.Forms.Timer(components);
            AllBtn = new System.Windows.Forms.Button();
            Label2 = new System.Windows.Forms.Label();
            FillByLedBranchLedStatusLedDueDateToolStrip = new System.Windows.Forms.ToolStrip();
            LedBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedStatusToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
            LedStatusToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
            LedDueDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDueDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            LedDueDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedDueDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedBranchLedStatusLedDueDateToolStripButton = new System.Windows.Forms.ToolStripButton();
            DueBills = new System.Windows.Forms.Button();
            LedgerMainTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter();
            TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            DataGridViewTextBoxColumn142 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn144 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn145 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn146 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn143 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn147 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn148 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn149 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn150 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn151 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn152 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn153 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn154 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn155 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn156 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn157 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn158 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn159 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn160 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn161 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn162 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn163 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn164 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn165 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn166 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn167 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn168 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            SettledVoucher = new System.Windows.Forms.DataGridViewTextBoxColumn();
            SettledVoucherNo = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedDueDate = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedEmployee = new System.Windows.Forms.DataGridViewTextBoxColumn();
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
            ComboBox1 = new System.Windows.Forms.ComboBox();
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            LedgerHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            FillByLedLedgerTypeToolStrip = new System.Windows.Forms.ToolStrip();
            LedLedgerTypeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedLedgerTypeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedLedgerTypeToolStripButton = new System.Windows.Forms.ToolStripButton();
            SearchBtn = new System.Windows.Forms.Button();
            Panel1 = new System.Windows.Forms.Panel();
            CheckBox1 = new System.Windows.Forms.CheckBox();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingNavigator).BeginInit();
            LedgerMainTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).BeginInit();
            FillByLedBranchLedStatusDateRangeToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)DataGridView1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource1).BeginInit();
            FillByLedBranchLedStatusLedDueDateToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            FillByLedLedgerTypeToolStrip.SuspendLayout();
            Panel1.SuspendLayout();
            SuspendLayout();
            // 
            // LedgerMainTBLBindingNavigator
            // 
            LedgerMainTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            LedgerMainTBLBindingNavigator.BindingSource = LedgerMainTBLBindingSource;
            LedgerMainTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            LedgerMainTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            LedgerMainTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, LedgerMainTBLBindingNavigatorSaveItem });
            LedgerMainTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            LedgerMainTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            LedgerMainTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            LedgerMainTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            LedgerMainTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            LedgerMainTBLBindingNavigator.Name = "LedgerMainTBLBindingNavigator";
            LedgerMainTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            LedgerMainTBLBindingNavigator.Size = new System.Drawing.Size(1268, 25);
            LedgerMainTBLBindingNavigator.TabIndex = 0;
            LedgerMainTBLBindingNavigator.Text = "BindingNavigator1";
            LedgerMainTBLBindingNavigator.Visible = false;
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
            // LedgerMainTBLBindingSource
            // 
            LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource.DataSource = DordaFenDBDataSet;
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
            BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            // LedgerMainTBLBindingNavigatorSaveItem
            // 
            LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            LedgerMainTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("LedgerMainTBLBindingNavigatorSaveItem.Image");
            LedgerMainTBLBindingNavigatorSaveItem.Name = "LedgerMainTBLBindingNavigatorSaveItem";
            LedgerMainTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            LedgerMainTBLBindingNavigatorSaveItem.Text = "Save Data";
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
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.Teal;
            dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dataGridViewCellStyle1.ForeColor = System.Drawing.Color.White;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            LedgerMainTBLDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle1;
            LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerMainTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            DataGridViewTextBoxColumn142,
            DataGridViewTextBoxColumn144,
            DataGridViewTextBoxColumn145,
            DataGridViewTextBoxColumn146,
            DataGridViewTextBoxColumn143,
            DataGridViewTextBoxColumn147,
            DataGridViewTextBoxColumn148,
            DataGridViewTextBoxColumn149,
            DataGridViewTextBoxColumn150,
            DataGridViewTextBoxColumn151,
            DataGridViewTextBoxColumn152,
            DataGridViewTextBoxColumn153,
            DataGridViewTextBoxColumn154,
            DataGridViewTextBoxColumn155,
            DataGridViewTextBoxColumn156,
            DataGridViewTextBoxColumn157,
            DataGridViewTextBoxColumn158,
            DataGridViewTextBoxColumn159,
            DataGridViewTextBoxColumn160,
            DataGridViewTextBoxColumn161,
            DataGridViewTextBoxColumn162,
            DataGridViewTextBoxColumn163,
            DataGridViewTextBoxColumn164,
            DataGridViewTextBoxColumn165,
            DataGridViewTextBoxColumn166,
            DataGridViewTextBoxColumn167,
            DataGridViewTextBoxColumn168,
            SettledVoucher,
            SettledVoucherNo,
            LedDueDate,
            LedEmployee});
            LedgerMainTBLDataGridView.DataSource = LedgerMainTBLBindingSource;
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure;
            dataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle2;
            LedgerMainTBLDataGridView.EnableHeadersVisualStyles = false;
            LedgerMainTBLDataGridView.Location = new System.Drawing.Point(15, 100);
            LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView";
            LedgerMainTBLDataGridView.ReadOnly = true;
            LedgerMainTBLDataGridView.RowHeadersVisible = false;
            LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerMainTBLDataGridView.Size = new System.Drawing.Size(640, 435);
            LedgerMainTBLDataGridView.TabIndex = 1;
            // 
            // FillByLedBranchLedStatusDateRangeToolStrip
            // 
            FillByLedBranchLedStatusDateRangeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedBranchToolStripLabel, LedBranchToolStripTextBox, LedStatusToolStripLabel, LedStatusToolStripTextBox, LedDateToolStripLabel, LedDateToolStripTextBox, LedDate2ToolStripLabel, LedDate2ToolStripTextBox, FillByLedBranchLedStatusDateRangeToolStripButton });
            FillByLedBranchLedStatusDateRangeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedBranchLedStatusDateRangeToolStrip.Name = "FillByLedBranchLedStatusDateRangeToolStrip";
            FillByLedBranchLedStatusDateRangeToolStrip.Size = new System.Drawing.Size(1359, 25);
            FillByLedBranchLedStatusDateRangeToolStrip.TabIndex = 2;
            FillByLedBranchLedStatusDateRangeToolStrip.Text = "FillByLedBranchLedStatusDateRangeToolStrip";
            FillByLedBranchLedStatusDateRangeToolStrip.Visible = false;
            // 
            // LedBranchToolStripLabel
            // 
            LedBranchToolStripLabel.Name = "LedBranchToolStripLabel";
            LedBranchToolStripLabel.Size = new System.Drawing.Size(66, 22);
            LedBranchToolStripLabel.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox
            // 
            LedBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox";
            LedBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedStatusToolStripLabel
            // 
            LedStatusToolStripLabel.Name = "LedStatusToolStripLabel";
            LedStatusToolStripLabel.Size = new System.Drawing.Size(61, 22);
            LedStatusToolStripLabel.Text = "LedStatus:";
            // 
            // LedStatusToolStripTextBox
            // 
            LedStatusToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox";
            LedStatusToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDateToolStripLabel
            // 
            LedDateToolStripLabel.Name = "LedDateToolStripLabel";
            LedDateToolStripLabel.Size = new System.Drawing.Size(53, 22);
            LedDateToolStripLabel.Text = "LedDate:";
            // 
            // LedDateToolStripTextBox
            // 
            LedDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            LedDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox";
            LedDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedBranchLedStatusDateRangeToolStripButton
            // 
            FillByLedBranchLedStatusDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedBranchLedStatusDateRangeToolStripButton.Name = "FillByLedBranchLedStatusDateRangeToolStripButton";
            FillByLedBranchLedStatusDateRangeToolStripButton.Size = new System.Drawing.Size(203, 22);
            FillByLedBranchLedStatusDateRangeToolStripButton.Text = "FillByLedBranchLedStatusDateRange";
            // 
            // DateTimePicker1
            // 
            DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker1.Location = new System.Drawing.Point(466, 663);
            DateTimePicker1.Name = "DateTimePicker1";
            DateTimePicker1.Size = new System.Drawing.Size(120, 20);
            DateTimePicker1.TabIndex = 3;
            DateTimePicker1.Value = new System.DateTime(1800, 3, 8, 23, 36, 0, 0);
            // 
            // DateTimePicker2
            // 
            DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            DateTimePicker2.Location = new System.Drawing.Point(466, 684);
            DateTimePicker2.Name = "DateTimePicker2";
            DateTimePicker2.Size = new System.Drawing.Size(120, 20);
            DateTimePicker2.TabIndex = 4;
            // 
            // DataGridView1
            // 
            DataGridView1.AllowUserToAddRows = false;
            DataGridView1.AllowUserToDeleteRows = false;
            DataGridView1.AutoGenerateColumns = false;
            DataGridView1.BackgroundColor = System.Drawing.Color.White;
            DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = System.Drawing.Color.Teal;
            dataGridViewCellStyle3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dataGridViewCellStyle3.ForeColor = System.Drawing.Color.White;
            dataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            DataGridView1.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle3;
            DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            DataGridView1.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            DataGridViewTextBoxColumn1,
            DataGridViewTextBoxColumn2,
            DataGridViewTextBoxColumn3,
            DataGridViewTextBoxColumn4,
            DataGridViewTextBoxColumn5,
            DataGridViewTextBoxColumn6,
            DataGridViewTextBoxColumn7,
            DataGridViewTextBoxColumn8,
            DataGridViewTextBoxColumn9,
            DataGridViewTextBoxColumn10,
            DataGridViewTextBoxColumn11,
            DataGridViewTextBoxColumn12,
            DataGridViewTextBoxColumn13,
            DataGridViewTextBoxColumn14,
            DataGridViewTextBoxColumn15,
            DataGridViewTextBoxColumn16,
            DataGridViewTextBoxColumn17,
            DataGridViewTextBoxColumn18,
            DataGridViewTextBoxColumn19,
            DataGridViewTextBoxColumn20,
            DataGridViewTextBoxColumn21,
            DataGridViewTextBoxColumn22,
            DataGridViewTextBoxColumn23,
            DataGridViewTextBoxColumn24,
            DataGridViewTextBoxColumn25,
            DataGridViewTextBoxColumn26,
            DataGridViewTextBoxColumn27,
            DataGridViewTextBoxColumn28,
            DataGridViewTextBoxColumn29,
            DataGridViewTextBoxColumn30,
            DataGridViewTextBoxColumn31});
            DataGridView1.DataSource = LedgerMainTBLBindingSource1;
            dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle4.BackColor = System.Drawing.Color.Azure;
            dataGridViewCellStyle4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            dataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise;
            dataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            DataGridView1.DefaultCellStyle = dataGridViewCellStyle4;
            DataGridView1.EnableHeadersVisualStyles = false;
            DataGridView1.Location = new System.Drawing.Point(699, 100);
            DataGridView1.Name = "DataGridView1";
            DataGridView1.ReadOnly = true;
            DataGridView1.RowHeadersVisible = false;
            DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            DataGridView1.Size = new System.Drawing.Size(645, 435);
            DataGridView1.TabIndex = 5;
            // 
            // LedgerMainTBLBindingSource1
            // 
            LedgerMainTBLBindingSource1.DataMember = "LedgerMainTBL";
            LedgerMainTBLBindingSource1.DataSource = DordaFenDBDataSet;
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
            Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Image = (System.Drawing.Image)resources.GetObject("Button7.Image");
            Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight;
            Button7.Location = new System.Drawing.Point(1044, 9);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(111, 56);
            Button7.TabIndex = 592;
            Button7.Text = "CLOSE";
            Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.Sienna;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Location = new System.Drawing.Point(750, 9);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(146, 56);
            Button5.TabIndex = 630;
            Button5.Text = "0 To 30 Days";
            Button5.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.DarkSlateGray;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(603, 9);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(146, 56);
            Button4.TabIndex = 629;
            Button4.Text = "31 To 60 Days";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.DarkBlue;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(456, 9);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(146, 56);
            Button3.TabIndex = 628;
            Button3.Text = "61 To 90 Days";
            Button3.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.Purple;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(309, 9);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(146, 56);
            Button2.TabIndex = 627;
            Button2.Text = "91 Days Above";
            Button2.UseVisualStyleBackColor = false;
            // 
            // ShowBtn
            // 
            ShowBtn.BackColor = System.Drawing.Color.Teal;
            ShowBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ShowBtn.FlatAppearance.BorderSize = 0;
            ShowBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            ShowBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            ShowBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ShowBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ShowBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            ShowBtn.ForeColor = System.Drawing.Color.White;
            ShowBtn.Location = new System.Drawing.Point(622, 663);
            ShowBtn.Name = "ShowBtn";
            ShowBtn.Size = new System.Drawing.Size(71, 56);
            ShowBtn.TabIndex = 631;
            ShowBtn.Text = "Show";
            ShowBtn.UseVisualStyleBackColor = false;
            // 
            // todaypic
            // 
            todaypic.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            todaypic.Location = new System.Drawing.Point(824, 660);
            todaypic.Name = "todaypic";
            todaypic.Size = new System.Drawing.Size(120, 20);
            todaypic.TabIndex = 633;
            // 
            // Label3
            // 
            Label3.BackColor = System.Drawing.Color.Teal;
            Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label3.ForeColor = System.Drawing.Color.White;
            Label3.Location = new System.Drawing.Point(696, 79);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(651, 492);
            Label3.TabIndex = 635;
            Label3.Text = "Suppliers Outstanding Bills";
            Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label20
            // 
            Label20.BackColor = System.Drawing.Color.Teal;
            Label20.ForeColor = System.Drawing.Color.White;
            Label20.Location = new System.Drawing.Point(463, 541);
            Label20.Name = "Label20";
            Label20.Size = new System.Drawing.Size(62, 23);
            Label20.TabIndex = 652;
            Label20.Text = "Total";
            Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label21
            // 
            Label21.BackColor = System.Drawing.Color.Teal;
            Label21.ForeColor = System.Drawing.Color.White;
            Label21.Location = new System.Drawing.Point(530, 541);
            Label21.Name = "Label21";
            Label21.Size = new System.Drawing.Size(125, 23);
            Label21.TabIndex = 653;
            Label21.Text = "0";
            Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label22
            // 
            Label22.BackColor = System.Drawing.Color.Teal;
            Label22.ForeColor = System.Drawing.Color.White;
            Label22.Location = new System.Drawing.Point(1218, 542);
            Label22.Name = "Label22";
            Label22.Size = new System.Drawing.Size(125, 23);
            Label22.TabIndex = 655;
            Label22.Text = "0";
            Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label23
            // 
            Label23.BackColor = System.Drawing.Color.Teal;
            Label23.ForeColor = System.Drawing.Color.White;
            Label23.Location = new System.Drawing.Point(1151, 542);
            Label23.Name = "Label23";
            Label23.Size = new System.Drawing.Size(62, 23);
            Label23.TabIndex = 654;
            Label23.Text = "Total";
            Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Timer1
            // 
            Timer1.Enabled = true;
            Timer1.Interval = 500;
            // 
            // AllBtn
            // 
            AllBtn.BackColor = System.Drawing.Color.Maroon;
            AllBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            AllBtn.FlatAppearance.BorderSize = 0;
            AllBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            AllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            AllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            AllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            AllBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            AllBtn.ForeColor = System.Drawing.Color.White;
            AllBtn.Location = new System.Drawing.Point(162, 9);
            AllBtn.Name = "AllBtn";
            AllBtn.Size = new System.Drawing.Size(146, 56);
            AllBtn.TabIndex = 656;
            AllBtn.Text = "All";
            AllBtn.UseVisualStyleBackColor = false;
            // 
            // Label2
            // 
            Label2.BackColor = System.Drawing.Color.Teal;
            Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label2.ForeColor = System.Drawing.Color.White;
            Label2.Location = new System.Drawing.Point(12, 79);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(646, 492);
            Label2.TabIndex = 634;
            Label2.Text = "Customers Outstanding Bills";
            Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // FillByLedBranchLedStatusLedDueDateToolStrip
            // 
            FillByLedBranchLedStatusLedDueDateToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedBranchToolStripLabel1, LedBranchToolStripTextBox1, LedStatusToolStripLabel1, LedStatusToolStripTextBox1, LedDueDateToolStripLabel, LedDueDateToolStripTextBox, LedDueDate2ToolStripLabel, LedDueDate2ToolStripTextBox, FillByLedBranchLedStatusLedDueDateToolStripButton });
            FillByLedBranchLedStatusLedDueDateToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedBranchLedStatusLedDueDateToolStrip.Name = "FillByLedBranchLedStatusLedDueDateToolStrip";
            FillByLedBranchLedStatusLedDueDateToolStrip.Size = new System.Drawing.Size(1367, 25);
            FillByLedBranchLedStatusLedDueDateToolStrip.TabIndex = 657;
            FillByLedBranchLedStatusLedDueDateToolStrip.Text = "FillByLedBranchLedStatusLedDueDateToolStrip";
            FillByLedBranchLedStatusLedDueDateToolStrip.Visible = false;
            // 
            // LedBranchToolStripLabel1
            // 
            LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1";
            LedBranchToolStripLabel1.Size = new System.Drawing.Size(66, 22);
            LedBranchToolStripLabel1.Text = "LedBranch:";
            // 
            // LedBranchToolStripTextBox1
            // 
            LedBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1";
            LedBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedStatusToolStripLabel1
            // 
            LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1";
            LedStatusToolStripLabel1.Size = new System.Drawing.Size(61, 22);
            LedStatusToolStripLabel1.Text = "LedStatus:";
            // 
            // LedStatusToolStripTextBox1
            // 
            LedStatusToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1";
            LedStatusToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDueDateToolStripLabel
            // 
            LedDueDateToolStripLabel.Name = "LedDueDateToolStripLabel";
            LedDueDateToolStripLabel.Size = new System.Drawing.Size(74, 22);
            LedDueDateToolStripLabel.Text = "LedDueDate:";
            // 
            // LedDueDateToolStripTextBox
            // 
            LedDueDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedDueDateToolStripTextBox.Name = "LedDueDateToolStripTextBox";
            LedDueDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // LedDueDate2ToolStripLabel
            // 
            LedDueDate2ToolStripLabel.Name = "LedDueDate2ToolStripLabel";
            LedDueDate2ToolStripLabel.Size = new System.Drawing.Size(80, 22);
            LedDueDate2ToolStripLabel.Text = "LedDueDate2:";
            // 
            // LedDueDate2ToolStripTextBox
            // 
            LedDueDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedDueDate2ToolStripTextBox.Name = "LedDueDate2ToolStripTextBox";
            LedDueDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedBranchLedStatusLedDueDateToolStripButton
            // 
            FillByLedBranchLedStatusLedDueDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedBranchLedStatusLedDueDateToolStripButton.Name = "FillByLedBranchLedStatusLedDueDateToolStripButton";
            FillByLedBranchLedStatusLedDueDateToolStripButton.Size = new System.Drawing.Size(210, 22);
            FillByLedBranchLedStatusLedDueDateToolStripButton.Text = "FillByLedBranchLedStatusLedDueDate";
            // 
            // DueBills
            // 
            DueBills.BackColor = System.Drawing.Color.Indigo;
            DueBills.FlatAppearance.BorderColor = System.Drawing.Color.White;
            DueBills.FlatAppearance.BorderSize = 0;
            DueBills.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
            DueBills.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            DueBills.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            DueBills.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            DueBills.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DueBills.ForeColor = System.Drawing.Color.White;
            DueBills.Location = new System.Drawing.Point(897, 9);
            DueBills.Name = "DueBills";
            DueBills.Size = new System.Drawing.Size(146, 56);
            DueBills.TabIndex = 658;
            DueBills.Text = "Overdue Bills";
            DueBills.UseVisualStyleBackColor = false;
            // 
            // LedgerMainTBLTableAdapter
            // 
            LedgerMainTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.AccountGroupHeadTableAdapter = null;
            TableAdapterManager.AccountUndersTblTableAdapter = null;
            TableAdapterManager.AccTBtblTableAdapter = null;
            TableAdapterManager.ActivityMonitor2TableAdapter = null;
            TableAdapterManager.AlternativeItemsTableAdapter = null;
            TableAdapterManager.AMCTBLTableAdapter = null;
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
            TableAdapterManager.LedgerMainTBLTableAdapter = LedgerMainTBLTableAdapter;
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
            TableAdapterManager.PaymentFileTBLTableAdapter = null;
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
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.WIPCategoryHeadTableAdapter = null;
            TableAdapterManager.WIPStagesTableAdapter = null;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // DataGridViewTextBoxColumn142
            // 
            DataGridViewTextBoxColumn142.DataPropertyName = "LedID";
            DataGridViewTextBoxColumn142.HeaderText = "LedID";
            DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
            DataGridViewTextBoxColumn142.ReadOnly = true;
            DataGridViewTextBoxColumn142.Visible = false;
            DataGridViewTextBoxColumn142.Width = 5;
            // 
            // DataGridViewTextBoxColumn144
            // 
            DataGridViewTextBoxColumn144.DataPropertyName = "LedVoucherType";
            DataGridViewTextBoxColumn144.HeaderText = "LedVoucherType";
            DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
            DataGridViewTextBoxColumn144.ReadOnly = true;
            DataGridViewTextBoxColumn144.Visible = false;
            // 
            // DataGridViewTextBoxColumn145
            // 
            DataGridViewTextBoxColumn145.DataPropertyName = "LedBranch";
            DataGridViewTextBoxColumn145.HeaderText = "LedBranch";
            DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
            DataGridViewTextBoxColumn145.ReadOnly = true;
            DataGridViewTextBoxColumn145.Visible = false;
            // 
            // DataGridViewTextBoxColumn146
            // 
            DataGridViewTextBoxColumn146.DataPropertyName = "LedDate";
            DataGridViewTextBoxColumn146.HeaderText = "Date";
            DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
            DataGridViewTextBoxColumn146.ReadOnly = true;
            DataGridViewTextBoxColumn146.Width = 80;
            // 
            // DataGridViewTextBoxColumn143
            // 
            DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName";
            DataGridViewTextBoxColumn143.HeaderText = "Voucher";
            DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
            DataGridViewTextBoxColumn143.ReadOnly = true;
            DataGridViewTextBoxColumn143.Width = 80;
            // 
            // DataGridViewTextBoxColumn147
            // 
            DataGridViewTextBoxColumn147.DataPropertyName = "LedVoucherNumber";
            DataGridViewTextBoxColumn147.HeaderText = "Vc No";
            DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
            DataGridViewTextBoxColumn147.ReadOnly = true;
            DataGridViewTextBoxColumn147.Width = 60;
            // 
            // DataGridViewTextBoxColumn148
            // 
            DataGridViewTextBoxColumn148.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn148.HeaderText = "Party";
            DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
            DataGridViewTextBoxColumn148.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn149
            // 
            DataGridViewTextBoxColumn149.DataPropertyName = "LedDr";
            dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle5.Format = "N3";
            dataGridViewCellStyle5.NullValue = null;
            DataGridViewTextBoxColumn149.DefaultCellStyle = dataGridViewCellStyle5;
            DataGridViewTextBoxColumn149.HeaderText = "Dr";
            DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
            DataGridViewTextBoxColumn149.ReadOnly = true;
            DataGridViewTextBoxColumn149.Visible = false;
            DataGridViewTextBoxColumn149.Width = 70;
            // 
            // DataGridViewTextBoxColumn150
            // 
            DataGridViewTextBoxColumn150.DataPropertyName = "LedCr";
            dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            dataGridViewCellStyle6.Format = "N3";
            dataGridViewCellStyle6.NullValue = null;
            DataGridViewTextBoxColumn150.DefaultCellStyle = dataGridViewCellStyle6;
            DataGridViewTextBoxColumn150.HeaderText = "Cr";
            DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
            DataGridViewTextBoxColumn150.ReadOnly = true;
            DataGridViewTextBoxColumn150.Visible = false;
            DataGridViewTextBoxColumn150.Width = 70;
            // 
            // DataGridViewTextBoxColumn151
            // 
            DataGridViewTextBoxColumn151.DataPropertyName = "LedBalance";
            DataGridViewTextBoxColumn151.HeaderText = "LedBalance";
            DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151";
            DataGridViewTextBoxColumn151.ReadOnly = true;
            DataGridViewTextBoxColumn151.Visible = false;
            // 
            // DataGridViewTextBoxColumn152
            // 
            DataGridViewTextBoxColumn152.DataPropertyName = "LedNarration";
            DataGridViewTextBoxColumn152.HeaderText = "LedNarration";
            DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152";
            DataGridViewTextBoxColumn152.ReadOnly = true;
            DataGridViewTextBoxColumn152.Visible = false;
            // 
            // DataGridViewTextBoxColumn153
            // 
            DataGridViewTextBoxColumn153.DataPropertyName = "LedInwords";
            DataGridViewTextBoxColumn153.HeaderText = "LedInwords";
            DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153";
            DataGridViewTextBoxColumn153.ReadOnly = true;
            DataGridViewTextBoxColumn153.Visible = false;
            // 
            // DataGridViewTextBoxColumn154
            // 
            DataGridViewTextBoxColumn154.DataPropertyName = "LedGroup";
            DataGridViewTextBoxColumn154.HeaderText = "LedGroup";
            DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154";
            DataGridViewTextBoxColumn154.ReadOnly = true;
            DataGridViewTextBoxColumn154.Visible = false;
            // 
            // DataGridViewTextBoxColumn155
            // 
            DataGridViewTextBoxColumn155.DataPropertyName = "LedUnder";
            DataGridViewTextBoxColumn155.HeaderText = "LedUnder";
            DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155";
            DataGridViewTextBoxColumn155.ReadOnly = true;
            DataGridViewTextBoxColumn155.Visible = false;
            // 
            // DataGridViewTextBoxColumn156
            // 
            DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt";
            dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle7.Format = "N3";
            dataGridViewCellStyle7.NullValue = null;
            DataGridViewTextBoxColumn156.DefaultCellStyle = dataGridViewCellStyle7;
            DataGridViewTextBoxColumn156.HeaderText = "Settled";
            DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
            DataGridViewTextBoxColumn156.ReadOnly = true;
            DataGridViewTextBoxColumn156.Visible = false;
            DataGridViewTextBoxColumn156.Width = 80;
            // 
            // DataGridViewTextBoxColumn157
            // 
            DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt";
            dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle8.Format = "N3";
            dataGridViewCellStyle8.NullValue = null;
            DataGridViewTextBoxColumn157.DefaultCellStyle = dataGridViewCellStyle8;
            DataGridViewTextBoxColumn157.HeaderText = "Balance";
            DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
            DataGridViewTextBoxColumn157.ReadOnly = true;
            DataGridViewTextBoxColumn157.Width = 80;
            // 
            // DataGridViewTextBoxColumn158
            // 
            DataGridViewTextBoxColumn158.DataPropertyName = "LedStatus";
            DataGridViewTextBoxColumn158.HeaderText = "Status";
            DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158";
            DataGridViewTextBoxColumn158.ReadOnly = true;
            DataGridViewTextBoxColumn158.Visible = false;
            DataGridViewTextBoxColumn158.Width = 80;
            // 
            // DataGridViewTextBoxColumn159
            // 
            DataGridViewTextBoxColumn159.DataPropertyName = "LedUser";
            DataGridViewTextBoxColumn159.HeaderText = "LedUser";
            DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159";
            DataGridViewTextBoxColumn159.ReadOnly = true;
            DataGridViewTextBoxColumn159.Visible = false;
            // 
            // DataGridViewTextBoxColumn160
            // 
            DataGridViewTextBoxColumn160.DataPropertyName = "LedBank";
            DataGridViewTextBoxColumn160.HeaderText = "LedBank";
            DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160";
            DataGridViewTextBoxColumn160.ReadOnly = true;
            DataGridViewTextBoxColumn160.Visible = false;
            // 
            // DataGridViewTextBoxColumn161
            // 
            DataGridViewTextBoxColumn161.DataPropertyName = "LedChqNo";
            DataGridViewTextBoxColumn161.HeaderText = "LedChqNo";
            DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161";
            DataGridViewTextBoxColumn161.ReadOnly = true;
            DataGridViewTextBoxColumn161.Visible = false;
            // 
            // DataGridViewTextBoxColumn162
            // 
            DataGridViewTextBoxColumn162.DataPropertyName = "LedChqDate";
            DataGridViewTextBoxColumn162.HeaderText = "LedChqDate";
            DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162";
            DataGridViewTextBoxColumn162.ReadOnly = true;
            DataGridViewTextBoxColumn162.Visible = false;
            // 
            // DataGridViewTextBoxColumn163
            // 
            DataGridViewTextBoxColumn163.DataPropertyName = "LedReconDate";
            DataGridViewTextBoxColumn163.HeaderText = "LedReconDate";
            DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163";
            DataGridViewTextBoxColumn163.ReadOnly = true;
            DataGridViewTextBoxColumn163.Visible = false;
            // 
            // DataGridViewTextBoxColumn164
            // 
            DataGridViewTextBoxColumn164.DataPropertyName = "LedReconStatus";
            DataGridViewTextBoxColumn164.HeaderText = "LedReconStatus";
            DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164";
            DataGridViewTextBoxColumn164.ReadOnly = true;
            DataGridViewTextBoxColumn164.Visible = false;
            // 
            // DataGridViewTextBoxColumn165
            // 
            DataGridViewTextBoxColumn165.DataPropertyName = "LedReconDescription";
            DataGridViewTextBoxColumn165.HeaderText = "LedReconDescription";
            DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165";
            DataGridViewTextBoxColumn165.ReadOnly = true;
            DataGridViewTextBoxColumn165.Visible = false;
            // 
            // DataGridViewTextBoxColumn166
            // 
            DataGridViewTextBoxColumn166.DataPropertyName = "LedSNo";
            DataGridViewTextBoxColumn166.HeaderText = "LedSNo";
            DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166";
            DataGridViewTextBoxColumn166.ReadOnly = true;
            DataGridViewTextBoxColumn166.Visible = false;
            // 
            // DataGridViewTextBoxColumn167
            // 
            DataGridViewTextBoxColumn167.DataPropertyName = "LedIdendify";
            DataGridViewTextBoxColumn167.HeaderText = "LedIdendify";
            DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167";
            DataGridViewTextBoxColumn167.ReadOnly = true;
            DataGridViewTextBoxColumn167.Visible = false;
            // 
            // DataGridViewTextBoxColumn168
            // 
            DataGridViewTextBoxColumn168.DataPropertyName = "Ledger2";
            DataGridViewTextBoxColumn168.HeaderText = "Ledger2";
            DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168";
            DataGridViewTextBoxColumn168.ReadOnly = true;
            DataGridViewTextBoxColumn168.Visible = false;
            // 
            // SettledVoucher
            // 
            SettledVoucher.DataPropertyName = "SettledVoucher";
            SettledVoucher.HeaderText = "SettledVoucher";
            SettledVoucher.Name = "SettledVoucher";
            SettledVoucher.ReadOnly = true;
            SettledVoucher.Visible = false;
            // 
            // SettledVoucherNo
            // 
            SettledVoucherNo.DataPropertyName = "SettledVoucherNo";
            SettledVoucherNo.HeaderText = "SettledVoucherNo";
            SettledVoucherNo.Name = "SettledVoucherNo";
            SettledVoucherNo.ReadOnly = true;
            SettledVoucherNo.Visible = false;
            // 
            // LedDueDate
            // 
            LedDueDate.DataPropertyName = "LedDueDate";
            LedDueDate.HeaderText = "DueDate";
            LedDueDate.Name = "LedDueDate";
            LedDueDate.ReadOnly = true;
            // 
            // LedEmployee
            // 
            LedEmployee.DataPropertyName = "LedEmployee";
            LedEmployee.HeaderText = "Employee";
            LedEmployee.Name = "LedEmployee";
            LedEmployee.ReadOnly = true;
            LedEmployee.Width = 80;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "LedID";
            DataGridViewTextBoxColumn1.HeaderText = "LedID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            DataGridViewTextBoxColumn1.Visible = false;
            DataGridViewTextBoxColumn1.Width = 5;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherType";
            DataGridViewTextBoxColumn2.HeaderText = "LedVoucherType";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            DataGridViewTextBoxColumn2.Visible = false;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "LedBranch";
            DataGridViewTextBoxColumn3.HeaderText = "LedBranch";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            DataGridViewTextBoxColumn3.Visible = false;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "LedDate";
            DataGridViewTextBoxColumn4.HeaderText = "Date";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            DataGridViewTextBoxColumn4.Width = 80;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "LedVoucherName";
            DataGridViewTextBoxColumn5.HeaderText = "Voucher";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            DataGridViewTextBoxColumn5.Width = 80;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber";
            DataGridViewTextBoxColumn6.HeaderText = "Vc No";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            DataGridViewTextBoxColumn6.Width = 60;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName";
            DataGridViewTextBoxColumn7.HeaderText = "Party";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "LedDr";
            dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle9.Format = "N3";
            dataGridViewCellStyle9.NullValue = null;
            DataGridViewTextBoxColumn8.DefaultCellStyle = dataGridViewCellStyle9;
            DataGridViewTextBoxColumn8.HeaderText = "Dr";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            DataGridViewTextBoxColumn8.Visible = false;
            DataGridViewTextBoxColumn8.Width = 70;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "LedCr";
            dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            dataGridViewCellStyle10.Format = "N3";
            dataGridViewCellStyle10.NullValue = null;
            DataGridViewTextBoxColumn9.DefaultCellStyle = dataGridViewCellStyle10;
            DataGridViewTextBoxColumn9.HeaderText = "Cr";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            DataGridViewTextBoxColumn9.Visible = false;
            DataGridViewTextBoxColumn9.Width = 70;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance";
            DataGridViewTextBoxColumn10.HeaderText = "LedBalance";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            DataGridViewTextBoxColumn10.Visible = false;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration";
            DataGridViewTextBoxColumn11.HeaderText = "LedNarration";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            DataGridViewTextBoxColumn11.Visible = false;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "LedInwords";
            DataGridViewTextBoxColumn12.HeaderText = "LedInwords";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            DataGridViewTextBoxColumn12.Visible = false;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "LedGroup";
            DataGridViewTextBoxColumn13.HeaderText = "LedGroup";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            DataGridViewTextBoxColumn13.Visible = false;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.DataPropertyName = "LedUnder";
            DataGridViewTextBoxColumn14.HeaderText = "LedUnder";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            DataGridViewTextBoxColumn14.Visible = false;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "LedSettledAmt";
            dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle11.Format = "N3";
            dataGridViewCellStyle11.NullValue = null;
            DataGridViewTextBoxColumn15.DefaultCellStyle = dataGridViewCellStyle11;
            DataGridViewTextBoxColumn15.HeaderText = "Settled";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            DataGridViewTextBoxColumn15.Visible = false;
            DataGridViewTextBoxColumn15.Width = 80;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "LedBalanceAmt";
            dataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle12.Format = "N3";
            dataGridViewCellStyle12.NullValue = null;
            DataGridViewTextBoxColumn16.DefaultCellStyle = dataGridViewCellStyle12;
            DataGridViewTextBoxColumn16.HeaderText = "Balance";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            DataGridViewTextBoxColumn16.Width = 80;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "LedStatus";
            DataGridViewTextBoxColumn17.HeaderText = "Status";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            DataGridViewTextBoxColumn17.Visible = false;
            DataGridViewTextBoxColumn17.Width = 80;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "LedUser";
            DataGridViewTextBoxColumn18.HeaderText = "LedUser";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            DataGridViewTextBoxColumn18.Visible = false;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "LedBank";
            DataGridViewTextBoxColumn19.HeaderText = "LedBank";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            DataGridViewTextBoxColumn19.Visible = false;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo";
            DataGridViewTextBoxColumn20.HeaderText = "LedChqNo";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            DataGridViewTextBoxColumn20.Visible = false;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate";
            DataGridViewTextBoxColumn21.HeaderText = "LedChqDate";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            DataGridViewTextBoxColumn21.Visible = false;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate";
            DataGridViewTextBoxColumn22.HeaderText = "LedReconDate";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            DataGridViewTextBoxColumn22.Visible = false;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus";
            DataGridViewTextBoxColumn23.HeaderText = "LedReconStatus";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Visible = false;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription";
            DataGridViewTextBoxColumn24.HeaderText = "LedReconDescription";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            DataGridViewTextBoxColumn24.Visible = false;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "LedSNo";
            DataGridViewTextBoxColumn25.HeaderText = "LedSNo";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            DataGridViewTextBoxColumn25.Visible = false;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "LedIdendify";
            DataGridViewTextBoxColumn26.HeaderText = "LedIdendify";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            DataGridViewTextBoxColumn26.Visible = false;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "Ledger2";
            DataGridViewTextBoxColumn27.HeaderText = "Ledger2";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            DataGridViewTextBoxColumn27.Visible = false;
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "SettledVoucher";
            DataGridViewTextBoxColumn28.HeaderText = "SettledVoucher";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            DataGridViewTextBoxColumn28.Visible = false;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "SettledVoucherNo";
            DataGridViewTextBoxColumn29.HeaderText = "SettledVoucherNo";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            DataGridViewTextBoxColumn29.Visible = false;
            // 
            // DataGridViewTextBoxColumn30
            // 
            DataGridViewTextBoxColumn30.DataPropertyName = "LedDueDate";
            DataGridViewTextBoxColumn30.HeaderText = "DueDate";
            DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            DataGridViewTextBoxColumn31.DataPropertyName = "LedEmployee";
            DataGridViewTextBoxColumn31.HeaderText = "Employee";
            DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            DataGridViewTextBoxColumn31.ReadOnly = true;
            DataGridViewTextBoxColumn31.Width = 80;
            // 
            // ComboBox1
            // 
            ComboBox1.DataSource = LedgerHeadTblBindingSource;
            ComboBox1.DisplayMember = "LedName";
            ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Location = new System.Drawing.Point(5, 5);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new System.Drawing.Size(144, 21);
            ComboBox1.TabIndex = 659;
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
            // FillByLedLedgerTypeToolStrip
            // 
            FillByLedLedgerTypeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedLedgerTypeToolStripLabel, LedLedgerTypeToolStripTextBox, FillByLedLedgerTypeToolStripButton });
            FillByLedLedgerTypeToolStrip.Location = new System.Drawing.Point(0, 0);
            FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip";
            FillByLedLedgerTypeToolStrip.Size = new System.Drawing.Size(1367, 25);
            FillByLedLedgerTypeToolStrip.TabIndex = 660;
            FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip";
            FillByLedLedgerTypeToolStrip.Visible = false;
            // 
            // LedLedgerTypeToolStripLabel
            // 
            LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel";
            LedLedgerTypeToolStripLabel.Size = new System.Drawing.Size(90, 22);
            LedLedgerTypeToolStripLabel.Text = "LedLedgerType:";
            // 
            // LedLedgerTypeToolStripTextBox
            // 
            LedLedgerTypeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox";
            LedLedgerTypeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedLedgerTypeToolStripButton
            // 
            FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton";
            FillByLedLedgerTypeToolStripButton.Size = new System.Drawing.Size(119, 22);
            FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType";
            // 
            // SearchBtn
            // 
            SearchBtn.BackColor = System.Drawing.Color.Teal;
            SearchBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            SearchBtn.FlatAppearance.BorderSize = 0;
            SearchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            SearchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SearchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SearchBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            SearchBtn.ForeColor = System.Drawing.Color.White;
            SearchBtn.Location = new System.Drawing.Point(149, 5);
            SearchBtn.Name = "SearchBtn";
            SearchBtn.Size = new System.Drawing.Size(47, 21);
            SearchBtn.TabIndex = 662;
            SearchBtn.Text = "Search";
            SearchBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            SearchBtn.UseVisualStyleBackColor = false;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(ComboBox1);
            Panel1.Controls.Add(SearchBtn);
            Panel1.Location = new System.Drawing.Point(63, 574);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(204, 30);
            Panel1.TabIndex = 663;
            Panel1.Visible = false;
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.Location = new System.Drawing.Point(12, 574);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new System.Drawing.Size(50, 17);
            CheckBox1.TabIndex = 664;
            CheckBox1.Text = "More";
            CheckBox1.UseVisualStyleBackColor = true;
            // 
            // OutstandingBillsFrm
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(1367, 618);
            Controls.Add(CheckBox1);
            Controls.Add(Panel1);
            Controls.Add(FillByLedLedgerTypeToolStrip);
            Controls.Add(DueBills);
            Controls.Add(FillByLedBranchLedStatusLedDueDateToolStrip);
            Controls.Add(AllBtn);
            Controls.Add(Label22);
            Controls.Add(Label23);
            Controls.Add(Label21);
            Controls.Add(Label20);
            Controls.Add(DataGridView1);
            Controls.Add(LedgerMainTBLDataGridView);
            Controls.Add(Label3);
            Controls.Add(todaypic);
            Controls.Add(Button5);
            Controls.Add(Button4);
            Controls.Add(Button3);
            Controls.Add(Button2);
            Controls.Add(Button7);
            Controls.Add(DateTimePicker2);
            Controls.Add(DateTimePicker1);
            Controls.Add(ShowBtn);
            Controls.Add(LedgerMainTBLBindingNavigator);
            Controls.Add(FillByLedBranchLedStatusDateRangeToolStrip);
            Controls.Add(Label2);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "OutstandingBillsFrm";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "OutstandingBillsFrm";
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingNavigator).EndInit();
            LedgerMainTBLBindingNavigator.ResumeLayout(false);
            LedgerMainTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLDataGridView).EndInit();
            FillByLedBranchLedStatusDateRangeToolStrip.ResumeLayout(false);
            FillByLedBranchLedStatusDateRangeToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)DataGridView1).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerMainTBLBindingSource1).EndInit();
            FillByLedBranchLedStatusLedDueDateToolStrip.ResumeLayout(false);
            FillByLedBranchLedStatusLedDueDateToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            FillByLedLedgerTypeToolStrip.ResumeLayout(false);
            FillByLedLedgerTypeToolStrip.PerformLayout();
            Panel1.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
