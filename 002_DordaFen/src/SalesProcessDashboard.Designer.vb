Namespace Global.DordaFen
Partial Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesProcessDashboard))
        Dim DataGridViewCellStyle170 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle171 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle172 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle173 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle174 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle175 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle176 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle177 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle178 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle179 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle180 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle181 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle182 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle183 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label171 As System.Windows.Forms.Label
        Dim Label172 As System.Windows.Forms.Label
        Dim Label173 As System.Windows.Forms.Label
        Dim Label174 As System.Windows.Forms.Label
        Dim Label175 As System.Windows.Forms.Label
        Dim Label176 As System.Windows.Forms.Label
        Dim Label177 As System.Windows.Forms.Label
        Dim Label178 As System.Windows.Forms.Label
        Dim Label179 As System.Windows.Forms.Label
        Dim Label180 As System.Windows.Forms.Label
        Dim Label181 As System.Windows.Forms.Label
        Dim Label182 As System.Windows.Forms.Label
        Dim Label183 As System.Windows.Forms.Label
        Dim Label184 As System.Windows.Forms.Label
        Dim Label185 As System.Windows.Forms.Label
        Dim Label186 As System.Windows.Forms.Label
        Dim Label187 As System.Windows.Forms.Label
        Dim Label188 As System.Windows.Forms.Label
        Dim Label189 As System.Windows.Forms.Label
        Dim Label190 As System.Windows.Forms.Label
        Dim Label191 As System.Windows.Forms.Label
        Dim Label192 As System.Windows.Forms.Label
        Dim Label193 As System.Windows.Forms.Label
        Me.qotview = New System.Windows.Forms.Button()
        Me.qotadd = New System.Windows.Forms.Button()
        Me.qotcount = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.addreceipt = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.settledview = New System.Windows.Forms.Button()
        Me.settledcount = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.dnview = New System.Windows.Forms.Button()
        Me.dnadd = New System.Windows.Forms.Button()
        Me.dncount = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.salesorderview = New System.Windows.Forms.Button()
        Me.salesorderadd = New System.Windows.Forms.Button()
        Me.salesordercount = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.nonsettlecount = New System.Windows.Forms.Button()
        Me.nonsettledview = New System.Windows.Forms.Button()
        Me.ninetyoneview = New System.Windows.Forms.Button()
        Me.ninetyoneabove = New System.Windows.Forms.Button()
        Me.zerobtn = New System.Windows.Forms.Button()
        Me.zerotothirty = New System.Windows.Forms.Button()
        Me.thirtyonebtn = New System.Windows.Forms.Button()
        Me.thirtyonetosixty = New System.Windows.Forms.Button()
        Me.sixtyonebtn = New System.Windows.Forms.Button()
        Me.sixtyonetoninety = New System.Windows.Forms.Button()
        Me.invoiceadd = New System.Windows.Forms.Button()
        Me.CalcBtn = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.todaypic = New System.Windows.Forms.DateTimePicker()
        Me.partionqotbtn = New System.Windows.Forms.Button()
        Me.qotpartial = New System.Windows.Forms.Button()
        Me.partialsorderbtn = New System.Windows.Forms.Button()
        Me.partialso = New System.Windows.Forms.Button()
        Me.partialdnbtn = New System.Windows.Forms.Button()
        Me.partialdn = New System.Windows.Forms.Button()
        Me.TransactionSingleTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransactionSingleTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSProcessStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSProcessStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParyt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MPartyToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MPartyToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.transactionpnl = New System.Windows.Forms.Panel()
        Me.BlankLBL = New System.Windows.Forms.Label()
        Me.TittleLBL = New System.Windows.Forms.Label()
        Me.TotalLBL2 = New System.Windows.Forms.Label()
        Me.BackBtn = New System.Windows.Forms.Button()
        Me.journalpnl = New System.Windows.Forms.Panel()
        Me.jontittle = New System.Windows.Forms.Label()
        Me.jontottal = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PiviewP = New System.Windows.Forms.Button()
        Me.PIPartialCount = New System.Windows.Forms.Button()
        Me.PIView = New System.Windows.Forms.Button()
        Me.PiViewAdd = New System.Windows.Forms.Button()
        Me.PICount = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.JobcardPartView = New System.Windows.Forms.Button()
        Me.JobCardCountPartialPending = New System.Windows.Forms.Button()
        Me.Jobcardpview = New System.Windows.Forms.Button()
        Me.JobCardAddBtn = New System.Windows.Forms.Button()
        Me.JobCardCountPending = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Label171 = New System.Windows.Forms.Label()
        Label172 = New System.Windows.Forms.Label()
        Label173 = New System.Windows.Forms.Label()
        Label174 = New System.Windows.Forms.Label()
        Label175 = New System.Windows.Forms.Label()
        Label176 = New System.Windows.Forms.Label()
        Label177 = New System.Windows.Forms.Label()
        Label178 = New System.Windows.Forms.Label()
        Label179 = New System.Windows.Forms.Label()
        Label180 = New System.Windows.Forms.Label()
        Label181 = New System.Windows.Forms.Label()
        Label182 = New System.Windows.Forms.Label()
        Label183 = New System.Windows.Forms.Label()
        Label184 = New System.Windows.Forms.Label()
        Label185 = New System.Windows.Forms.Label()
        Label186 = New System.Windows.Forms.Label()
        Label187 = New System.Windows.Forms.Label()
        Label188 = New System.Windows.Forms.Label()
        Label189 = New System.Windows.Forms.Label()
        Label190 = New System.Windows.Forms.Label()
        Label191 = New System.Windows.Forms.Label()
        Label192 = New System.Windows.Forms.Label()
        Label193 = New System.Windows.Forms.Label()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.SuspendLayout()
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.SuspendLayout()
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.SuspendLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.transactionpnl.SuspendLayout()
        Me.journalpnl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label171
        '
        Label171.BackColor = System.Drawing.Color.DarkGreen
        Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label171.ForeColor = System.Drawing.Color.White
        Label171.Location = New System.Drawing.Point(57, 11)
        Label171.Name = "Label7"
        Label171.Size = New System.Drawing.Size(274, 19)
        Label171.TabIndex = 804
        Label171.Text = "Quotations"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Label172.BackColor = System.Drawing.Color.Crimson
        Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label172.ForeColor = System.Drawing.Color.White
        Label172.Location = New System.Drawing.Point(57, 479)
        Label172.Name = "Label4"
        Label172.Size = New System.Drawing.Size(274, 19)
        Label172.TabIndex = 799
        Label172.Text = "Outstanding Invoices"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Label173.BackColor = System.Drawing.Color.DarkSlateGray
        Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label173.ForeColor = System.Drawing.Color.White
        Label173.Location = New System.Drawing.Point(57, 401)
        Label173.Name = "Label3"
        Label173.Size = New System.Drawing.Size(274, 19)
        Label173.TabIndex = 794
        Label173.Text = "Invoice"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Label174.BackColor = System.Drawing.Color.DarkRed
        Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label174.ForeColor = System.Drawing.Color.White
        Label174.Location = New System.Drawing.Point(57, 324)
        Label174.Name = "Label2"
        Label174.Size = New System.Drawing.Size(274, 19)
        Label174.TabIndex = 789
        Label174.Text = "Delivery Note"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Label175.BackColor = System.Drawing.Color.Chocolate
        Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.ForeColor = System.Drawing.Color.White
        Label175.Location = New System.Drawing.Point(57, 89)
        Label175.Name = "Label1"
        Label175.Size = New System.Drawing.Size(274, 19)
        Label175.TabIndex = 784
        Label175.Text = "Order Taking"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Label176.BackColor = System.Drawing.Color.DarkSlateGray
        Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label176.ForeColor = System.Drawing.Color.White
        Label176.Location = New System.Drawing.Point(57, 421)
        Label176.Name = "Label6"
        Label176.Size = New System.Drawing.Size(87, 24)
        Label176.TabIndex = 811
        Label176.Text = "Settled"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Label177.BackColor = System.Drawing.Color.DarkSlateGray
        Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label177.ForeColor = System.Drawing.Color.White
        Label177.Location = New System.Drawing.Point(57, 446)
        Label177.Name = "Label8"
        Label177.Size = New System.Drawing.Size(87, 24)
        Label177.TabIndex = 812
        Label177.Text = "Non Settled"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Label178.BackColor = System.Drawing.Color.Crimson
        Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label178.ForeColor = System.Drawing.Color.White
        Label178.Location = New System.Drawing.Point(57, 499)
        Label178.Name = "Label9"
        Label178.Size = New System.Drawing.Size(87, 24)
        Label178.TabIndex = 815
        Label178.Text = "91 Days Above"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Label179.BackColor = System.Drawing.Color.Crimson
        Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.ForeColor = System.Drawing.Color.White
        Label179.Location = New System.Drawing.Point(57, 524)
        Label179.Name = "Label10"
        Label179.Size = New System.Drawing.Size(87, 24)
        Label179.TabIndex = 818
        Label179.Text = "61 to 90 Days"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Label180.BackColor = System.Drawing.Color.Crimson
        Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label180.ForeColor = System.Drawing.Color.White
        Label180.Location = New System.Drawing.Point(57, 549)
        Label180.Name = "Label11"
        Label180.Size = New System.Drawing.Size(87, 24)
        Label180.TabIndex = 819
        Label180.Text = "31 to 60 Days"
        Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Label181.BackColor = System.Drawing.Color.Crimson
        Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.ForeColor = System.Drawing.Color.White
        Label181.Location = New System.Drawing.Point(57, 574)
        Label181.Name = "Label12"
        Label181.Size = New System.Drawing.Size(87, 24)
        Label181.TabIndex = 820
        Label181.Text = "0 to 30 Days"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Label182.BackColor = System.Drawing.Color.DarkGreen
        Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label182.ForeColor = System.Drawing.Color.White
        Label182.Location = New System.Drawing.Point(57, 31)
        Label182.Name = "Label5"
        Label182.Size = New System.Drawing.Size(87, 24)
        Label182.TabIndex = 833
        Label182.Text = "Pending"
        Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Label183.BackColor = System.Drawing.Color.DarkGreen
        Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label183.ForeColor = System.Drawing.Color.White
        Label183.Location = New System.Drawing.Point(57, 56)
        Label183.Name = "Label13"
        Label183.Size = New System.Drawing.Size(87, 24)
        Label183.TabIndex = 837
        Label183.Text = "Partial Pending"
        Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Label184.BackColor = System.Drawing.Color.Chocolate
        Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label184.ForeColor = System.Drawing.Color.White
        Label184.Location = New System.Drawing.Point(57, 134)
        Label184.Name = "Label14"
        Label184.Size = New System.Drawing.Size(87, 24)
        Label184.TabIndex = 839
        Label184.Text = "Partial Pending"
        Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Label185.BackColor = System.Drawing.Color.Chocolate
        Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label185.ForeColor = System.Drawing.Color.White
        Label185.Location = New System.Drawing.Point(57, 109)
        Label185.Name = "Label15"
        Label185.Size = New System.Drawing.Size(87, 24)
        Label185.TabIndex = 838
        Label185.Text = "Pending"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Label186.BackColor = System.Drawing.Color.DarkRed
        Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label186.ForeColor = System.Drawing.Color.White
        Label186.Location = New System.Drawing.Point(57, 369)
        Label186.Name = "Label16"
        Label186.Size = New System.Drawing.Size(87, 24)
        Label186.TabIndex = 843
        Label186.Text = "Partial Pending"
        Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Label187.BackColor = System.Drawing.Color.DarkRed
        Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label187.ForeColor = System.Drawing.Color.White
        Label187.Location = New System.Drawing.Point(57, 344)
        Label187.Name = "Label17"
        Label187.Size = New System.Drawing.Size(87, 24)
        Label187.TabIndex = 842
        Label187.Text = "Pending"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Label188.BackColor = System.Drawing.Color.Indigo
        Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label188.ForeColor = System.Drawing.Color.White
        Label188.Location = New System.Drawing.Point(57, 291)
        Label188.Name = "Label18"
        Label188.Size = New System.Drawing.Size(87, 24)
        Label188.TabIndex = 872
        Label188.Text = "Partial Pending"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Label189.BackColor = System.Drawing.Color.Indigo
        Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label189.ForeColor = System.Drawing.Color.White
        Label189.Location = New System.Drawing.Point(57, 266)
        Label189.Name = "Label19"
        Label189.Size = New System.Drawing.Size(87, 24)
        Label189.TabIndex = 871
        Label189.Text = "Pending"
        Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Label190.BackColor = System.Drawing.Color.Indigo
        Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label190.ForeColor = System.Drawing.Color.White
        Label190.Location = New System.Drawing.Point(57, 246)
        Label190.Name = "Label20"
        Label190.Size = New System.Drawing.Size(274, 19)
        Label190.TabIndex = 869
        Label190.Text = "Proforma Invoice"
        Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Label191.BackColor = System.Drawing.Color.Purple
        Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label191.ForeColor = System.Drawing.Color.White
        Label191.Location = New System.Drawing.Point(57, 213)
        Label191.Name = "Label21"
        Label191.Size = New System.Drawing.Size(87, 24)
        Label191.TabIndex = 883
        Label191.Text = "Partial Pending"
        Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Label192.BackColor = System.Drawing.Color.Purple
        Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label192.ForeColor = System.Drawing.Color.White
        Label192.Location = New System.Drawing.Point(57, 188)
        Label192.Name = "Label22"
        Label192.Size = New System.Drawing.Size(87, 24)
        Label192.TabIndex = 882
        Label192.Text = "Pending"
        Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Label193.BackColor = System.Drawing.Color.Purple
        Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label193.ForeColor = System.Drawing.Color.White
        Label193.Location = New System.Drawing.Point(57, 168)
        Label193.Name = "Label23"
        Label193.Size = New System.Drawing.Size(274, 19)
        Label193.TabIndex = 880
        Label193.Text = "Job Card"
        Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qotview
        '
        Me.qotview.BackColor = System.Drawing.Color.DarkGreen
        Me.qotview.FlatAppearance.BorderSize = 0
        Me.qotview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.qotview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.qotview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.qotview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotview.ForeColor = System.Drawing.Color.White
        Me.qotview.Location = New System.Drawing.Point(236, 31)
        Me.qotview.Name = "qotview"
        Me.qotview.Size = New System.Drawing.Size(47, 24)
        Me.qotview.TabIndex = 805
        Me.qotview.Text = "View"
        Me.qotview.UseVisualStyleBackColor = False
        '
        'qotadd
        '
        Me.qotadd.BackColor = System.Drawing.Color.DarkGreen
        Me.qotadd.FlatAppearance.BorderSize = 0
        Me.qotadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.qotadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.qotadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.qotadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotadd.ForeColor = System.Drawing.Color.White
        Me.qotadd.Location = New System.Drawing.Point(284, 31)
        Me.qotadd.Name = "qotadd"
        Me.qotadd.Size = New System.Drawing.Size(47, 49)
        Me.qotadd.TabIndex = 803
        Me.qotadd.Text = "Add"
        Me.qotadd.UseVisualStyleBackColor = False
        '
        'qotcount
        '
        Me.qotcount.BackColor = System.Drawing.Color.DarkGreen
        Me.qotcount.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.qotcount.FlatAppearance.BorderSize = 0
        Me.qotcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.qotcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.qotcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.qotcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotcount.ForeColor = System.Drawing.Color.White
        Me.qotcount.Location = New System.Drawing.Point(144, 31)
        Me.qotcount.Name = "qotcount"
        Me.qotcount.Size = New System.Drawing.Size(91, 24)
        Me.qotcount.TabIndex = 802
        Me.qotcount.Text = "0"
        Me.qotcount.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DarkGreen
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(11, 11)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(45, 69)
        Me.Button11.TabIndex = 801
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button11.UseVisualStyleBackColor = False
        '
        'addreceipt
        '
        Me.addreceipt.BackColor = System.Drawing.Color.Crimson
        Me.addreceipt.FlatAppearance.BorderSize = 0
        Me.addreceipt.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.addreceipt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.addreceipt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.addreceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addreceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addreceipt.ForeColor = System.Drawing.Color.White
        Me.addreceipt.Location = New System.Drawing.Point(57, 599)
        Me.addreceipt.Name = "addreceipt"
        Me.addreceipt.Size = New System.Drawing.Size(274, 24)
        Me.addreceipt.TabIndex = 798
        Me.addreceipt.Text = "Add Receipt"
        Me.addreceipt.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Crimson
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.Location = New System.Drawing.Point(11, 479)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(45, 144)
        Me.Button22.TabIndex = 796
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button22.UseVisualStyleBackColor = False
        '
        'settledview
        '
        Me.settledview.BackColor = System.Drawing.Color.DarkSlateGray
        Me.settledview.FlatAppearance.BorderSize = 0
        Me.settledview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.settledview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.settledview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.settledview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.settledview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settledview.ForeColor = System.Drawing.Color.White
        Me.settledview.Location = New System.Drawing.Point(236, 421)
        Me.settledview.Name = "settledview"
        Me.settledview.Size = New System.Drawing.Size(47, 24)
        Me.settledview.TabIndex = 795
        Me.settledview.Text = "View"
        Me.settledview.UseVisualStyleBackColor = False
        '
        'settledcount
        '
        Me.settledcount.BackColor = System.Drawing.Color.DarkSlateGray
        Me.settledcount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.settledcount.FlatAppearance.BorderSize = 0
        Me.settledcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.settledcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.settledcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.settledcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.settledcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settledcount.ForeColor = System.Drawing.Color.White
        Me.settledcount.Location = New System.Drawing.Point(144, 421)
        Me.settledcount.Name = "settledcount"
        Me.settledcount.Size = New System.Drawing.Size(91, 24)
        Me.settledcount.TabIndex = 792
        Me.settledcount.Text = "0"
        Me.settledcount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.settledcount.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.Location = New System.Drawing.Point(11, 401)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(45, 69)
        Me.Button19.TabIndex = 791
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button19.UseVisualStyleBackColor = False
        '
        'dnview
        '
        Me.dnview.BackColor = System.Drawing.Color.DarkRed
        Me.dnview.FlatAppearance.BorderSize = 0
        Me.dnview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.dnview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.dnview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.dnview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dnview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dnview.ForeColor = System.Drawing.Color.White
        Me.dnview.Location = New System.Drawing.Point(236, 344)
        Me.dnview.Name = "dnview"
        Me.dnview.Size = New System.Drawing.Size(47, 24)
        Me.dnview.TabIndex = 790
        Me.dnview.Text = "View"
        Me.dnview.UseVisualStyleBackColor = False
        '
        'dnadd
        '
        Me.dnadd.BackColor = System.Drawing.Color.DarkRed
        Me.dnadd.FlatAppearance.BorderSize = 0
        Me.dnadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.dnadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.dnadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.dnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dnadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dnadd.ForeColor = System.Drawing.Color.White
        Me.dnadd.Location = New System.Drawing.Point(284, 344)
        Me.dnadd.Name = "dnadd"
        Me.dnadd.Size = New System.Drawing.Size(47, 49)
        Me.dnadd.TabIndex = 788
        Me.dnadd.Text = "Add"
        Me.dnadd.UseVisualStyleBackColor = False
        '
        'dncount
        '
        Me.dncount.BackColor = System.Drawing.Color.DarkRed
        Me.dncount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.dncount.FlatAppearance.BorderSize = 0
        Me.dncount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.dncount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.dncount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.dncount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dncount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dncount.ForeColor = System.Drawing.Color.White
        Me.dncount.Location = New System.Drawing.Point(144, 344)
        Me.dncount.Name = "dncount"
        Me.dncount.Size = New System.Drawing.Size(91, 24)
        Me.dncount.TabIndex = 787
        Me.dncount.Text = "0"
        Me.dncount.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.DarkRed
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(11, 324)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(45, 69)
        Me.Button16.TabIndex = 786
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button16.UseVisualStyleBackColor = False
        '
        'salesorderview
        '
        Me.salesorderview.BackColor = System.Drawing.Color.Chocolate
        Me.salesorderview.FlatAppearance.BorderSize = 0
        Me.salesorderview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.salesorderview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.salesorderview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.salesorderview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salesorderview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesorderview.ForeColor = System.Drawing.Color.White
        Me.salesorderview.Location = New System.Drawing.Point(236, 109)
        Me.salesorderview.Name = "salesorderview"
        Me.salesorderview.Size = New System.Drawing.Size(47, 24)
        Me.salesorderview.TabIndex = 785
        Me.salesorderview.Text = "View"
        Me.salesorderview.UseVisualStyleBackColor = False
        '
        'salesorderadd
        '
        Me.salesorderadd.BackColor = System.Drawing.Color.Chocolate
        Me.salesorderadd.FlatAppearance.BorderSize = 0
        Me.salesorderadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.salesorderadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.salesorderadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.salesorderadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salesorderadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesorderadd.ForeColor = System.Drawing.Color.White
        Me.salesorderadd.Location = New System.Drawing.Point(284, 109)
        Me.salesorderadd.Name = "salesorderadd"
        Me.salesorderadd.Size = New System.Drawing.Size(47, 49)
        Me.salesorderadd.TabIndex = 783
        Me.salesorderadd.Text = "Add"
        Me.salesorderadd.UseVisualStyleBackColor = False
        '
        'salesordercount
        '
        Me.salesordercount.BackColor = System.Drawing.Color.Chocolate
        Me.salesordercount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.salesordercount.FlatAppearance.BorderSize = 0
        Me.salesordercount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.salesordercount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate
        Me.salesordercount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate
        Me.salesordercount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salesordercount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesordercount.ForeColor = System.Drawing.Color.White
        Me.salesordercount.Location = New System.Drawing.Point(144, 109)
        Me.salesordercount.Name = "salesordercount"
        Me.salesordercount.Size = New System.Drawing.Size(91, 24)
        Me.salesordercount.TabIndex = 782
        Me.salesordercount.Text = "0"
        Me.salesordercount.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Chocolate
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(11, 89)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 69)
        Me.Button6.TabIndex = 781
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = False
        '
        'nonsettlecount
        '
        Me.nonsettlecount.BackColor = System.Drawing.Color.DarkSlateGray
        Me.nonsettlecount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.nonsettlecount.FlatAppearance.BorderSize = 0
        Me.nonsettlecount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.nonsettlecount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.nonsettlecount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.nonsettlecount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nonsettlecount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nonsettlecount.ForeColor = System.Drawing.Color.White
        Me.nonsettlecount.Location = New System.Drawing.Point(144, 446)
        Me.nonsettlecount.Name = "nonsettlecount"
        Me.nonsettlecount.Size = New System.Drawing.Size(91, 24)
        Me.nonsettlecount.TabIndex = 813
        Me.nonsettlecount.Text = "0"
        Me.nonsettlecount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nonsettlecount.UseVisualStyleBackColor = False
        '
        'nonsettledview
        '
        Me.nonsettledview.BackColor = System.Drawing.Color.DarkSlateGray
        Me.nonsettledview.FlatAppearance.BorderSize = 0
        Me.nonsettledview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.nonsettledview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.nonsettledview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.nonsettledview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nonsettledview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nonsettledview.ForeColor = System.Drawing.Color.White
        Me.nonsettledview.Location = New System.Drawing.Point(236, 446)
        Me.nonsettledview.Name = "nonsettledview"
        Me.nonsettledview.Size = New System.Drawing.Size(47, 24)
        Me.nonsettledview.TabIndex = 814
        Me.nonsettledview.Text = "View"
        Me.nonsettledview.UseVisualStyleBackColor = False
        '
        'ninetyoneview
        '
        Me.ninetyoneview.BackColor = System.Drawing.Color.Crimson
        Me.ninetyoneview.FlatAppearance.BorderSize = 0
        Me.ninetyoneview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.ninetyoneview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ninetyoneview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ninetyoneview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ninetyoneview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ninetyoneview.ForeColor = System.Drawing.Color.White
        Me.ninetyoneview.Location = New System.Drawing.Point(284, 499)
        Me.ninetyoneview.Name = "ninetyoneview"
        Me.ninetyoneview.Size = New System.Drawing.Size(47, 24)
        Me.ninetyoneview.TabIndex = 817
        Me.ninetyoneview.Text = "View"
        Me.ninetyoneview.UseVisualStyleBackColor = False
        '
        'ninetyoneabove
        '
        Me.ninetyoneabove.BackColor = System.Drawing.Color.Crimson
        Me.ninetyoneabove.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.ninetyoneabove.FlatAppearance.BorderSize = 0
        Me.ninetyoneabove.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson
        Me.ninetyoneabove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.ninetyoneabove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.ninetyoneabove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ninetyoneabove.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ninetyoneabove.ForeColor = System.Drawing.Color.White
        Me.ninetyoneabove.Location = New System.Drawing.Point(144, 499)
        Me.ninetyoneabove.Name = "ninetyoneabove"
        Me.ninetyoneabove.Size = New System.Drawing.Size(139, 24)
        Me.ninetyoneabove.TabIndex = 816
        Me.ninetyoneabove.Text = "0"
        Me.ninetyoneabove.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ninetyoneabove.UseVisualStyleBackColor = False
        '
        'zerobtn
        '
        Me.zerobtn.BackColor = System.Drawing.Color.Crimson
        Me.zerobtn.FlatAppearance.BorderSize = 0
        Me.zerobtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.zerobtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.zerobtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.zerobtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zerobtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zerobtn.ForeColor = System.Drawing.Color.White
        Me.zerobtn.Location = New System.Drawing.Point(284, 574)
        Me.zerobtn.Name = "zerobtn"
        Me.zerobtn.Size = New System.Drawing.Size(47, 24)
        Me.zerobtn.TabIndex = 826
        Me.zerobtn.Text = "View"
        Me.zerobtn.UseVisualStyleBackColor = False
        '
        'zerotothirty
        '
        Me.zerotothirty.BackColor = System.Drawing.Color.Crimson
        Me.zerotothirty.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.zerotothirty.FlatAppearance.BorderSize = 0
        Me.zerotothirty.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson
        Me.zerotothirty.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.zerotothirty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.zerotothirty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zerotothirty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zerotothirty.ForeColor = System.Drawing.Color.White
        Me.zerotothirty.Location = New System.Drawing.Point(144, 574)
        Me.zerotothirty.Name = "zerotothirty"
        Me.zerotothirty.Size = New System.Drawing.Size(139, 24)
        Me.zerotothirty.TabIndex = 825
        Me.zerotothirty.Text = "0"
        Me.zerotothirty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.zerotothirty.UseVisualStyleBackColor = False
        '
        'thirtyonebtn
        '
        Me.thirtyonebtn.BackColor = System.Drawing.Color.Crimson
        Me.thirtyonebtn.FlatAppearance.BorderSize = 0
        Me.thirtyonebtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.thirtyonebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.thirtyonebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.thirtyonebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.thirtyonebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thirtyonebtn.ForeColor = System.Drawing.Color.White
        Me.thirtyonebtn.Location = New System.Drawing.Point(284, 549)
        Me.thirtyonebtn.Name = "thirtyonebtn"
        Me.thirtyonebtn.Size = New System.Drawing.Size(47, 24)
        Me.thirtyonebtn.TabIndex = 824
        Me.thirtyonebtn.Text = "View"
        Me.thirtyonebtn.UseVisualStyleBackColor = False
        '
        'thirtyonetosixty
        '
        Me.thirtyonetosixty.BackColor = System.Drawing.Color.Crimson
        Me.thirtyonetosixty.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.thirtyonetosixty.FlatAppearance.BorderSize = 0
        Me.thirtyonetosixty.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson
        Me.thirtyonetosixty.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.thirtyonetosixty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.thirtyonetosixty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.thirtyonetosixty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thirtyonetosixty.ForeColor = System.Drawing.Color.White
        Me.thirtyonetosixty.Location = New System.Drawing.Point(144, 549)
        Me.thirtyonetosixty.Name = "thirtyonetosixty"
        Me.thirtyonetosixty.Size = New System.Drawing.Size(139, 24)
        Me.thirtyonetosixty.TabIndex = 823
        Me.thirtyonetosixty.Text = "0"
        Me.thirtyonetosixty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.thirtyonetosixty.UseVisualStyleBackColor = False
        '
        'sixtyonebtn
        '
        Me.sixtyonebtn.BackColor = System.Drawing.Color.Crimson
        Me.sixtyonebtn.FlatAppearance.BorderSize = 0
        Me.sixtyonebtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.sixtyonebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.sixtyonebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.sixtyonebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sixtyonebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sixtyonebtn.ForeColor = System.Drawing.Color.White
        Me.sixtyonebtn.Location = New System.Drawing.Point(284, 524)
        Me.sixtyonebtn.Name = "sixtyonebtn"
        Me.sixtyonebtn.Size = New System.Drawing.Size(47, 24)
        Me.sixtyonebtn.TabIndex = 822
        Me.sixtyonebtn.Text = "View"
        Me.sixtyonebtn.UseVisualStyleBackColor = False
        '
        'sixtyonetoninety
        '
        Me.sixtyonetoninety.BackColor = System.Drawing.Color.Crimson
        Me.sixtyonetoninety.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.sixtyonetoninety.FlatAppearance.BorderSize = 0
        Me.sixtyonetoninety.FlatAppearance.CheckedBackColor = System.Drawing.Color.Crimson
        Me.sixtyonetoninety.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.sixtyonetoninety.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.sixtyonetoninety.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sixtyonetoninety.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sixtyonetoninety.ForeColor = System.Drawing.Color.White
        Me.sixtyonetoninety.Location = New System.Drawing.Point(144, 524)
        Me.sixtyonetoninety.Name = "sixtyonetoninety"
        Me.sixtyonetoninety.Size = New System.Drawing.Size(139, 24)
        Me.sixtyonetoninety.TabIndex = 821
        Me.sixtyonetoninety.Text = "0"
        Me.sixtyonetoninety.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sixtyonetoninety.UseVisualStyleBackColor = False
        '
        'invoiceadd
        '
        Me.invoiceadd.BackColor = System.Drawing.Color.DarkSlateGray
        Me.invoiceadd.FlatAppearance.BorderSize = 0
        Me.invoiceadd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.invoiceadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.invoiceadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.invoiceadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.invoiceadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoiceadd.ForeColor = System.Drawing.Color.White
        Me.invoiceadd.Location = New System.Drawing.Point(284, 421)
        Me.invoiceadd.Name = "invoiceadd"
        Me.invoiceadd.Size = New System.Drawing.Size(47, 49)
        Me.invoiceadd.TabIndex = 827
        Me.invoiceadd.Text = "Add"
        Me.invoiceadd.UseVisualStyleBackColor = False
        '
        'CalcBtn
        '
        Me.CalcBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CalcBtn.FlatAppearance.BorderSize = 0
        Me.CalcBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.CalcBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CalcBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CalcBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalcBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcBtn.ForeColor = System.Drawing.Color.White
        Me.CalcBtn.Location = New System.Drawing.Point(153, 32)
        Me.CalcBtn.Name = "CalcBtn"
        Me.CalcBtn.Size = New System.Drawing.Size(115, 46)
        Me.CalcBtn.TabIndex = 828
        Me.CalcBtn.Text = "Add"
        Me.CalcBtn.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(34, 58)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePicker1.TabIndex = 829
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(34, 84)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePicker2.TabIndex = 830
        '
        'todaypic
        '
        Me.todaypic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.todaypic.Location = New System.Drawing.Point(34, 17)
        Me.todaypic.Name = "todaypic"
        Me.todaypic.Size = New System.Drawing.Size(83, 20)
        Me.todaypic.TabIndex = 831
        '
        'partionqotbtn
        '
        Me.partionqotbtn.BackColor = System.Drawing.Color.DarkGreen
        Me.partionqotbtn.FlatAppearance.BorderSize = 0
        Me.partionqotbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.partionqotbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.partionqotbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.partionqotbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partionqotbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partionqotbtn.ForeColor = System.Drawing.Color.White
        Me.partionqotbtn.Location = New System.Drawing.Point(236, 56)
        Me.partionqotbtn.Name = "partionqotbtn"
        Me.partionqotbtn.Size = New System.Drawing.Size(47, 24)
        Me.partionqotbtn.TabIndex = 836
        Me.partionqotbtn.Text = "View"
        Me.partionqotbtn.UseVisualStyleBackColor = False
        '
        'qotpartial
        '
        Me.qotpartial.BackColor = System.Drawing.Color.DarkGreen
        Me.qotpartial.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.qotpartial.FlatAppearance.BorderSize = 0
        Me.qotpartial.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.qotpartial.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.qotpartial.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.qotpartial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qotpartial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qotpartial.ForeColor = System.Drawing.Color.White
        Me.qotpartial.Location = New System.Drawing.Point(144, 56)
        Me.qotpartial.Name = "qotpartial"
        Me.qotpartial.Size = New System.Drawing.Size(91, 24)
        Me.qotpartial.TabIndex = 834
        Me.qotpartial.Text = "0"
        Me.qotpartial.UseVisualStyleBackColor = False
        '
        'partialsorderbtn
        '
        Me.partialsorderbtn.BackColor = System.Drawing.Color.Chocolate
        Me.partialsorderbtn.FlatAppearance.BorderSize = 0
        Me.partialsorderbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.partialsorderbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.partialsorderbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.partialsorderbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partialsorderbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partialsorderbtn.ForeColor = System.Drawing.Color.White
        Me.partialsorderbtn.Location = New System.Drawing.Point(236, 134)
        Me.partialsorderbtn.Name = "partialsorderbtn"
        Me.partialsorderbtn.Size = New System.Drawing.Size(47, 24)
        Me.partialsorderbtn.TabIndex = 841
        Me.partialsorderbtn.Text = "View"
        Me.partialsorderbtn.UseVisualStyleBackColor = False
        '
        'partialso
        '
        Me.partialso.BackColor = System.Drawing.Color.Chocolate
        Me.partialso.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.partialso.FlatAppearance.BorderSize = 0
        Me.partialso.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.partialso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate
        Me.partialso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate
        Me.partialso.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partialso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partialso.ForeColor = System.Drawing.Color.White
        Me.partialso.Location = New System.Drawing.Point(144, 134)
        Me.partialso.Name = "partialso"
        Me.partialso.Size = New System.Drawing.Size(91, 24)
        Me.partialso.TabIndex = 840
        Me.partialso.Text = "0"
        Me.partialso.UseVisualStyleBackColor = False
        '
        'partialdnbtn
        '
        Me.partialdnbtn.BackColor = System.Drawing.Color.DarkRed
        Me.partialdnbtn.FlatAppearance.BorderSize = 0
        Me.partialdnbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.partialdnbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.partialdnbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.partialdnbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partialdnbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partialdnbtn.ForeColor = System.Drawing.Color.White
        Me.partialdnbtn.Location = New System.Drawing.Point(236, 369)
        Me.partialdnbtn.Name = "partialdnbtn"
        Me.partialdnbtn.Size = New System.Drawing.Size(47, 24)
        Me.partialdnbtn.TabIndex = 845
        Me.partialdnbtn.Text = "View"
        Me.partialdnbtn.UseVisualStyleBackColor = False
        '
        'partialdn
        '
        Me.partialdn.BackColor = System.Drawing.Color.DarkRed
        Me.partialdn.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.partialdn.FlatAppearance.BorderSize = 0
        Me.partialdn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.partialdn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.partialdn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.partialdn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partialdn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partialdn.ForeColor = System.Drawing.Color.White
        Me.partialdn.Location = New System.Drawing.Point(144, 369)
        Me.partialdn.Name = "partialdn"
        Me.partialdn.Size = New System.Drawing.Size(91, 24)
        Me.partialdn.TabIndex = 844
        Me.partialdn.Text = "0"
        Me.partialdn.UseVisualStyleBackColor = False
        '
        'TransactionSingleTBLBindingNavigator
        '
        Me.TransactionSingleTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionSingleTBLBindingNavigator.BindingSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionSingleTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionSingleTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionSingleTBLBindingNavigatorSaveItem})
        Me.TransactionSingleTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionSingleTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionSingleTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionSingleTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionSingleTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator"
        Me.TransactionSingleTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(1298, 25)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 846
        Me.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionSingleTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TransactionSingleTBLBindingNavigatorSaveItem
        '
        Me.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip
        '
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSProcessStatusToolStripLabel, Me.MSProcessStatusToolStripTextBox, Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSVoucherTypeToolStripLabel, Me.MSVoucherTypeToolStripTextBox, Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton})
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Name = "FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip"
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Size = New System.Drawing.Size(1315, 25)
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.TabIndex = 847
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Text = "FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip"
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.Visible = False
        '
        'MSProcessStatusToolStripLabel
        '
        Me.MSProcessStatusToolStripLabel.Name = "MSProcessStatusToolStripLabel"
        Me.MSProcessStatusToolStripLabel.Size = New System.Drawing.Size(99, 22)
        Me.MSProcessStatusToolStripLabel.Text = "MSProcessStatus:"
        '
        'MSProcessStatusToolStripTextBox
        '
        Me.MSProcessStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSProcessStatusToolStripTextBox.Name = "MSProcessStatusToolStripTextBox"
        Me.MSProcessStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSBranchToolStripLabel
        '
        Me.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel"
        Me.MSBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox
        '
        Me.MSBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSVoucherTypeToolStripLabel
        '
        Me.MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel"
        Me.MSVoucherTypeToolStripLabel.Size = New System.Drawing.Size(94, 22)
        Me.MSVoucherTypeToolStripLabel.Text = "MSVoucherType:"
        '
        'MSVoucherTypeToolStripTextBox
        '
        Me.MSVoucherTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherTypeToolStripTextBox.Name = "MSVoucherTypeToolStripTextBox"
        Me.MSVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton
        '
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Name = "FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton"
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Size = New System.Drawing.Size(266, 22)
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStripButton.Text = "FillByMSProcessStatusMSBranchMSVoucherType"
        '
        'FillByLedStatusLedBranchLedVoucherTypeToolStrip
        '
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedStatusToolStripLabel, Me.LedStatusToolStripTextBox, Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.LedVoucherTypeToolStripLabel, Me.LedVoucherTypeToolStripTextBox, Me.FillByLedStatusLedBranchLedVoucherTypeToolStripButton})
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.Name = "FillByLedStatusLedBranchLedVoucherTypeToolStrip"
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.Size = New System.Drawing.Size(1298, 25)
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.TabIndex = 848
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.Text = "FillByLedStatusLedBranchLedVoucherTypeToolStrip"
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.Visible = False
        '
        'LedStatusToolStripLabel
        '
        Me.LedStatusToolStripLabel.Name = "LedStatusToolStripLabel"
        Me.LedStatusToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox
        '
        Me.LedStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox"
        Me.LedStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel
        '
        Me.LedBranchToolStripLabel.Name = "LedBranchToolStripLabel"
        Me.LedBranchToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox
        '
        Me.LedBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherTypeToolStripLabel
        '
        Me.LedVoucherTypeToolStripLabel.Name = "LedVoucherTypeToolStripLabel"
        Me.LedVoucherTypeToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.LedVoucherTypeToolStripLabel.Text = "LedVoucherType:"
        '
        'LedVoucherTypeToolStripTextBox
        '
        Me.LedVoucherTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedVoucherTypeToolStripTextBox.Name = "LedVoucherTypeToolStripTextBox"
        Me.LedVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedStatusLedBranchLedVoucherTypeToolStripButton
        '
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Name = "FillByLedStatusLedBranchLedVoucherTypeToolStripButton"
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Size = New System.Drawing.Size(232, 22)
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStripButton.Text = "FillByLedStatusLedBranchLedVoucherType"
        '
        'FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip
        '
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedStatusToolStripLabel1, Me.LedStatusToolStripTextBox1, Me.LedBranchToolStripLabel1, Me.LedBranchToolStripTextBox1, Me.LedVoucherTypeToolStripLabel1, Me.LedVoucherTypeToolStripTextBox1, Me.LedDateToolStripLabel, Me.LedDateToolStripTextBox, Me.LedDate2ToolStripLabel, Me.LedDate2ToolStripTextBox, Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton})
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Name = "FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip"
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Size = New System.Drawing.Size(1315, 25)
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.TabIndex = 849
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Text = "FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip"
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.Visible = False
        '
        'LedStatusToolStripLabel1
        '
        Me.LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1"
        Me.LedStatusToolStripLabel1.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel1.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox1
        '
        Me.LedStatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1"
        Me.LedStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel1
        '
        Me.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripLabel1.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel1.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox1
        '
        Me.LedBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1"
        Me.LedBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherTypeToolStripLabel1
        '
        Me.LedVoucherTypeToolStripLabel1.Name = "LedVoucherTypeToolStripLabel1"
        Me.LedVoucherTypeToolStripLabel1.Size = New System.Drawing.Size(96, 22)
        Me.LedVoucherTypeToolStripLabel1.Text = "LedVoucherType:"
        '
        'LedVoucherTypeToolStripTextBox1
        '
        Me.LedVoucherTypeToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedVoucherTypeToolStripTextBox1.Name = "LedVoucherTypeToolStripTextBox1"
        Me.LedVoucherTypeToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedDateToolStripLabel
        '
        Me.LedDateToolStripLabel.Name = "LedDateToolStripLabel"
        Me.LedDateToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.LedDateToolStripLabel.Text = "LedDate:"
        '
        'LedDateToolStripTextBox
        '
        Me.LedDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDateToolStripTextBox.Name = "LedDateToolStripTextBox"
        Me.LedDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedDate2ToolStripLabel
        '
        Me.LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel"
        Me.LedDate2ToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.LedDate2ToolStripLabel.Text = "LedDate2:"
        '
        'LedDate2ToolStripTextBox
        '
        Me.LedDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox"
        Me.LedDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton
        '
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Name = "FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton"
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Size = New System.Drawing.Size(275, 22)
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton.Text = "FillByLedStatusLedBranchLedVoucherTypeLedDate"
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.Color.Beige
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle170.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle170.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle170.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle170.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle170.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle170.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle170
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.ColumnHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.MSParyt, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn23, Me.MSProcessStatus})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle171.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle171.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle171.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle171.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle171.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle171.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle171
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(0, 34)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(536, 542)
        Me.TransactionSingleTBLDataGridView.TabIndex = 850
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'MSParyt
        '
        Me.MSParyt.DataPropertyName = "MSParyt"
        Me.MSParyt.HeaderText = "Party"
        Me.MSParyt.Name = "MSParyt"
        Me.MSParyt.ReadOnly = True
        Me.MSParyt.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle172.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle172.Format = "N3"
        DataGridViewCellStyle172.NullValue = "0"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle172
        Me.DataGridViewTextBoxColumn23.HeaderText = "NetTotal"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 60
        '
        'MSProcessStatus
        '
        Me.MSProcessStatus.DataPropertyName = "MSProcessStatus"
        Me.MSProcessStatus.HeaderText = "Status"
        Me.MSProcessStatus.Name = "MSProcessStatus"
        Me.MSProcessStatus.ReadOnly = True
        Me.MSProcessStatus.Width = 80
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.Beige
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle173.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle173.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle173.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle173.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle173.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle173.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionsTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle173
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.ColumnHeadersVisible = False
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.MProcessStatus})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle174.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle174.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle174.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle174.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle174.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle174.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle174
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(551, 34)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(332, 542)
        Me.TransactionsTBLDataGridView.TabIndex = 851
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "MQty"
        DataGridViewCellStyle175.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle175.Format = "N2"
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle175
        Me.DataGridViewTextBoxColumn86.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Width = 80
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MRate"
        DataGridViewCellStyle176.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle176.Format = "N3"
        Me.DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle176
        Me.DataGridViewTextBoxColumn89.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Width = 80
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle177.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle177.Format = "N3"
        Me.DataGridViewTextBoxColumn106.DefaultCellStyle = DataGridViewCellStyle177
        Me.DataGridViewTextBoxColumn106.HeaderText = "TaxTotal"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Width = 80
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle178.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle178.Format = "N3"
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle = DataGridViewCellStyle178
        Me.DataGridViewTextBoxColumn107.HeaderText = "NetTotal"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Width = 80
        '
        'MProcessStatus
        '
        Me.MProcessStatus.DataPropertyName = "MProcessStatus"
        Me.MProcessStatus.HeaderText = "Status"
        Me.MProcessStatus.Name = "MProcessStatus"
        Me.MProcessStatus.ReadOnly = True
        Me.MProcessStatus.Width = 80
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByMVoucherNameMPartyMInvNoMBranchToolStrip
        '
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MPartyToolStripLabel, Me.MPartyToolStripTextBox, Me.MInvNoToolStripLabel, Me.MInvNoToolStripTextBox, Me.MBranchToolStripLabel, Me.MBranchToolStripTextBox, Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton})
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Name = "FillByMVoucherNameMPartyMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Size = New System.Drawing.Size(1298, 25)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.TabIndex = 852
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Text = "FillByMVoucherNameMPartyMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel
        '
        Me.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel"
        Me.MVoucherNameToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox
        '
        Me.MVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox"
        Me.MVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MPartyToolStripLabel
        '
        Me.MPartyToolStripLabel.Name = "MPartyToolStripLabel"
        Me.MPartyToolStripLabel.Size = New System.Drawing.Size(48, 22)
        Me.MPartyToolStripLabel.Text = "MParty:"
        '
        'MPartyToolStripTextBox
        '
        Me.MPartyToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MPartyToolStripTextBox.Name = "MPartyToolStripTextBox"
        Me.MPartyToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MInvNoToolStripLabel
        '
        Me.MInvNoToolStripLabel.Name = "MInvNoToolStripLabel"
        Me.MInvNoToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.MInvNoToolStripLabel.Text = "MInvNo:"
        '
        'MInvNoToolStripTextBox
        '
        Me.MInvNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox"
        Me.MInvNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel
        '
        Me.MBranchToolStripLabel.Name = "MBranchToolStripLabel"
        Me.MBranchToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel.Text = "MBranch:"
        '
        'MBranchToolStripTextBox
        '
        Me.MBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox.Name = "MBranchToolStripTextBox"
        Me.MBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMVoucherNameMPartyMInvNoMBranchToolStripButton
        '
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Name = "FillByMVoucherNameMPartyMInvNoMBranchToolStripButton"
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Size = New System.Drawing.Size(254, 22)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Text = "FillByMVoucherNameMPartyMInvNoMBranch"
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.ColumnHeadersVisible = False
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle179.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle179.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle179.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle179.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle179.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle179.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle179
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(3, 35)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(877, 540)
        Me.LedgerMainTBLDataGridView.TabIndex = 853
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn143.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn147.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.ReadOnly = True
        Me.DataGridViewTextBoxColumn147.Width = 80
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn148.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.ReadOnly = True
        Me.DataGridViewTextBoxColumn148.Width = 130
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "LedDr"
        DataGridViewCellStyle180.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle180.Format = "N3"
        DataGridViewCellStyle180.NullValue = Nothing
        Me.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle180
        Me.DataGridViewTextBoxColumn149.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "LedCr"
        DataGridViewCellStyle181.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle181.Format = "N3"
        DataGridViewCellStyle181.NullValue = Nothing
        Me.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle181
        Me.DataGridViewTextBoxColumn150.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt"
        DataGridViewCellStyle182.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle182.Format = "N3"
        DataGridViewCellStyle182.NullValue = Nothing
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle182
        Me.DataGridViewTextBoxColumn156.HeaderText = "Settled"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt"
        DataGridViewCellStyle183.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle183.Format = "N3"
        DataGridViewCellStyle183.NullValue = Nothing
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle183
        Me.DataGridViewTextBoxColumn157.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.ReadOnly = True
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Crimson
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(1235, 313)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(58, 88)
        Me.Button7.TabIndex = 854
        Me.Button7.Text = "CLOSE"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.todaypic)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.CalcBtn)
        Me.Panel1.Location = New System.Drawing.Point(1267, 590)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(22, 29)
        Me.Panel1.TabIndex = 855
        '
        'transactionpnl
        '
        Me.transactionpnl.Controls.Add(Me.BlankLBL)
        Me.transactionpnl.Controls.Add(Me.TittleLBL)
        Me.transactionpnl.Controls.Add(Me.TotalLBL2)
        Me.transactionpnl.Controls.Add(Me.BackBtn)
        Me.transactionpnl.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.transactionpnl.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.transactionpnl.Location = New System.Drawing.Point(0, 0)
        Me.transactionpnl.Name = "transactionpnl"
        Me.transactionpnl.Size = New System.Drawing.Size(883, 87)
        Me.transactionpnl.TabIndex = 856
        Me.transactionpnl.Visible = False
        '
        'BlankLBL
        '
        Me.BlankLBL.BackColor = System.Drawing.Color.DarkGreen
        Me.BlankLBL.ForeColor = System.Drawing.Color.White
        Me.BlankLBL.Location = New System.Drawing.Point(536, 579)
        Me.BlankLBL.Name = "BlankLBL"
        Me.BlankLBL.Size = New System.Drawing.Size(347, 33)
        Me.BlankLBL.TabIndex = 861
        Me.BlankLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TittleLBL
        '
        Me.TittleLBL.BackColor = System.Drawing.Color.DarkGreen
        Me.TittleLBL.Dock = System.Windows.Forms.DockStyle.Top
        Me.TittleLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleLBL.ForeColor = System.Drawing.Color.White
        Me.TittleLBL.Location = New System.Drawing.Point(0, 0)
        Me.TittleLBL.Name = "TittleLBL"
        Me.TittleLBL.Size = New System.Drawing.Size(883, 31)
        Me.TittleLBL.TabIndex = 860
        Me.TittleLBL.Text = "0"
        Me.TittleLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLBL2
        '
        Me.TotalLBL2.BackColor = System.Drawing.Color.DarkGreen
        Me.TotalLBL2.ForeColor = System.Drawing.Color.White
        Me.TotalLBL2.Location = New System.Drawing.Point(0, 579)
        Me.TotalLBL2.Name = "TotalLBL2"
        Me.TotalLBL2.Size = New System.Drawing.Size(536, 33)
        Me.TotalLBL2.TabIndex = 859
        Me.TotalLBL2.Text = "0"
        Me.TotalLBL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BackBtn
        '
        Me.BackBtn.BackColor = System.Drawing.Color.DarkRed
        Me.BackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BackBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BackBtn.FlatAppearance.BorderSize = 0
        Me.BackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.BackBtn.ForeColor = System.Drawing.Color.White
        Me.BackBtn.Image = CType(resources.GetObject("BackBtn.Image"), System.Drawing.Image)
        Me.BackBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackBtn.Location = New System.Drawing.Point(1234, 280)
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.Size = New System.Drawing.Size(52, 55)
        Me.BackBtn.TabIndex = 852
        Me.BackBtn.Text = "Back"
        Me.BackBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BackBtn.UseVisualStyleBackColor = False
        '
        'journalpnl
        '
        Me.journalpnl.Controls.Add(Me.jontittle)
        Me.journalpnl.Controls.Add(Me.jontottal)
        Me.journalpnl.Controls.Add(Me.Button1)
        Me.journalpnl.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.journalpnl.Location = New System.Drawing.Point(3, 398)
        Me.journalpnl.Name = "journalpnl"
        Me.journalpnl.Size = New System.Drawing.Size(854, 151)
        Me.journalpnl.TabIndex = 857
        Me.journalpnl.Visible = False
        '
        'jontittle
        '
        Me.jontittle.BackColor = System.Drawing.Color.DarkGreen
        Me.jontittle.Dock = System.Windows.Forms.DockStyle.Top
        Me.jontittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jontittle.ForeColor = System.Drawing.Color.White
        Me.jontittle.Location = New System.Drawing.Point(0, 0)
        Me.jontittle.Name = "jontittle"
        Me.jontittle.Size = New System.Drawing.Size(854, 32)
        Me.jontittle.TabIndex = 861
        Me.jontittle.Text = "0"
        Me.jontittle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jontottal
        '
        Me.jontottal.BackColor = System.Drawing.Color.DarkGreen
        Me.jontottal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.jontottal.ForeColor = System.Drawing.Color.White
        Me.jontottal.Location = New System.Drawing.Point(0, 118)
        Me.jontottal.Name = "jontottal"
        Me.jontottal.Size = New System.Drawing.Size(854, 33)
        Me.jontottal.TabIndex = 860
        Me.jontottal.Text = "0"
        Me.jontottal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkRed
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(1126, 287)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 55)
        Me.Button1.TabIndex = 854
        Me.Button1.Text = "Back"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.transactionpnl)
        Me.Panel2.Controls.Add(Me.journalpnl)
        Me.Panel2.Location = New System.Drawing.Point(346, 11)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(883, 612)
        Me.Panel2.TabIndex = 858
        '
        'FillByMVoucherNameMInvNoMBranchToolStrip
        '
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel1, Me.MVoucherNameToolStripTextBox1, Me.MInvNoToolStripLabel1, Me.MInvNoToolStripTextBox1, Me.MBranchToolStripLabel1, Me.MBranchToolStripTextBox1, Me.FillByMVoucherNameMInvNoMBranchToolStripButton})
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Name = "FillByMVoucherNameMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Size = New System.Drawing.Size(1313, 25)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.TabIndex = 863
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Text = "FillByMVoucherNameMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel1
        '
        Me.MVoucherNameToolStripLabel1.Name = "MVoucherNameToolStripLabel1"
        Me.MVoucherNameToolStripLabel1.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel1.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox1
        '
        Me.MVoucherNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox1.Name = "MVoucherNameToolStripTextBox1"
        Me.MVoucherNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MInvNoToolStripLabel1
        '
        Me.MInvNoToolStripLabel1.Name = "MInvNoToolStripLabel1"
        Me.MInvNoToolStripLabel1.Size = New System.Drawing.Size(53, 22)
        Me.MInvNoToolStripLabel1.Text = "MInvNo:"
        '
        'MInvNoToolStripTextBox1
        '
        Me.MInvNoToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MInvNoToolStripTextBox1.Name = "MInvNoToolStripTextBox1"
        Me.MInvNoToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel1
        '
        Me.MBranchToolStripLabel1.Name = "MBranchToolStripLabel1"
        Me.MBranchToolStripLabel1.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel1.Text = "MBranch:"
        '
        'MBranchToolStripTextBox1
        '
        Me.MBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox1.Name = "MBranchToolStripTextBox1"
        Me.MBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMVoucherNameMInvNoMBranchToolStripButton
        '
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.Name = "FillByMVoucherNameMInvNoMBranchToolStripButton"
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.Size = New System.Drawing.Size(216, 22)
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.Text = "FillByMVoucherNameMInvNoMBranch"
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.CLTraSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryCategoryTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryItemTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.MOPBankSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPCreditSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPEmployeeSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPUserSummaryTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.OrderMgmtTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.PRAttendanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.PREmployeeTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SectionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'refreshBtn
        '
        Me.refreshBtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.refreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.refreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.refreshBtn.FlatAppearance.BorderSize = 0
        Me.refreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.refreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.refreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refreshBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.refreshBtn.ForeColor = System.Drawing.Color.White
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.refreshBtn.Location = New System.Drawing.Point(1235, 257)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(58, 55)
        Me.refreshBtn.TabIndex = 865
        Me.refreshBtn.Text = "Fresh"
        Me.refreshBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.refreshBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(1235, 201)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 55)
        Me.Button2.TabIndex = 864
        Me.Button2.Text = "Attach"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PiviewP
        '
        Me.PiviewP.BackColor = System.Drawing.Color.Indigo
        Me.PiviewP.FlatAppearance.BorderSize = 0
        Me.PiviewP.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PiviewP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PiviewP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PiviewP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PiviewP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiviewP.ForeColor = System.Drawing.Color.White
        Me.PiviewP.Location = New System.Drawing.Point(236, 291)
        Me.PiviewP.Name = "PiviewP"
        Me.PiviewP.Size = New System.Drawing.Size(47, 24)
        Me.PiviewP.TabIndex = 874
        Me.PiviewP.Text = "View"
        Me.PiviewP.UseVisualStyleBackColor = False
        '
        'PIPartialCount
        '
        Me.PIPartialCount.BackColor = System.Drawing.Color.Indigo
        Me.PIPartialCount.FlatAppearance.BorderColor = System.Drawing.Color.Indigo
        Me.PIPartialCount.FlatAppearance.BorderSize = 0
        Me.PIPartialCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Indigo
        Me.PIPartialCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Indigo
        Me.PIPartialCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.PIPartialCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PIPartialCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIPartialCount.ForeColor = System.Drawing.Color.White
        Me.PIPartialCount.Location = New System.Drawing.Point(144, 291)
        Me.PIPartialCount.Name = "PIPartialCount"
        Me.PIPartialCount.Size = New System.Drawing.Size(91, 24)
        Me.PIPartialCount.TabIndex = 873
        Me.PIPartialCount.Text = "0"
        Me.PIPartialCount.UseVisualStyleBackColor = False
        '
        'PIView
        '
        Me.PIView.BackColor = System.Drawing.Color.Indigo
        Me.PIView.FlatAppearance.BorderSize = 0
        Me.PIView.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PIView.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PIView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PIView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PIView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIView.ForeColor = System.Drawing.Color.White
        Me.PIView.Location = New System.Drawing.Point(236, 266)
        Me.PIView.Name = "PIView"
        Me.PIView.Size = New System.Drawing.Size(47, 24)
        Me.PIView.TabIndex = 870
        Me.PIView.Text = "View"
        Me.PIView.UseVisualStyleBackColor = False
        '
        'PiViewAdd
        '
        Me.PiViewAdd.BackColor = System.Drawing.Color.Indigo
        Me.PiViewAdd.FlatAppearance.BorderSize = 0
        Me.PiViewAdd.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PiViewAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PiViewAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PiViewAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PiViewAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiViewAdd.ForeColor = System.Drawing.Color.White
        Me.PiViewAdd.Location = New System.Drawing.Point(284, 266)
        Me.PiViewAdd.Name = "PiViewAdd"
        Me.PiViewAdd.Size = New System.Drawing.Size(47, 49)
        Me.PiViewAdd.TabIndex = 868
        Me.PiViewAdd.Text = "Add"
        Me.PiViewAdd.UseVisualStyleBackColor = False
        '
        'PICount
        '
        Me.PICount.BackColor = System.Drawing.Color.Indigo
        Me.PICount.FlatAppearance.BorderColor = System.Drawing.Color.Indigo
        Me.PICount.FlatAppearance.BorderSize = 0
        Me.PICount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Indigo
        Me.PICount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Indigo
        Me.PICount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.PICount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PICount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PICount.ForeColor = System.Drawing.Color.White
        Me.PICount.Location = New System.Drawing.Point(144, 266)
        Me.PICount.Name = "PICount"
        Me.PICount.Size = New System.Drawing.Size(91, 24)
        Me.PICount.TabIndex = 867
        Me.PICount.Text = "0"
        Me.PICount.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Indigo
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Indigo
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(11, 246)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 69)
        Me.Button3.TabIndex = 876
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'JobcardPartView
        '
        Me.JobcardPartView.BackColor = System.Drawing.Color.Purple
        Me.JobcardPartView.FlatAppearance.BorderSize = 0
        Me.JobcardPartView.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.JobcardPartView.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.JobcardPartView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.JobcardPartView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobcardPartView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobcardPartView.ForeColor = System.Drawing.Color.White
        Me.JobcardPartView.Location = New System.Drawing.Point(236, 213)
        Me.JobcardPartView.Name = "JobcardPartView"
        Me.JobcardPartView.Size = New System.Drawing.Size(47, 24)
        Me.JobcardPartView.TabIndex = 885
        Me.JobcardPartView.Text = "View"
        Me.JobcardPartView.UseVisualStyleBackColor = False
        '
        'JobCardCountPartialPending
        '
        Me.JobCardCountPartialPending.BackColor = System.Drawing.Color.Purple
        Me.JobCardCountPartialPending.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.JobCardCountPartialPending.FlatAppearance.BorderSize = 0
        Me.JobCardCountPartialPending.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.JobCardCountPartialPending.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.JobCardCountPartialPending.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.JobCardCountPartialPending.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobCardCountPartialPending.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobCardCountPartialPending.ForeColor = System.Drawing.Color.White
        Me.JobCardCountPartialPending.Location = New System.Drawing.Point(144, 213)
        Me.JobCardCountPartialPending.Name = "JobCardCountPartialPending"
        Me.JobCardCountPartialPending.Size = New System.Drawing.Size(91, 24)
        Me.JobCardCountPartialPending.TabIndex = 884
        Me.JobCardCountPartialPending.Text = "0"
        Me.JobCardCountPartialPending.UseVisualStyleBackColor = False
        '
        'Jobcardpview
        '
        Me.Jobcardpview.BackColor = System.Drawing.Color.Purple
        Me.Jobcardpview.FlatAppearance.BorderSize = 0
        Me.Jobcardpview.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Jobcardpview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Jobcardpview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Jobcardpview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Jobcardpview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jobcardpview.ForeColor = System.Drawing.Color.White
        Me.Jobcardpview.Location = New System.Drawing.Point(236, 188)
        Me.Jobcardpview.Name = "Jobcardpview"
        Me.Jobcardpview.Size = New System.Drawing.Size(47, 24)
        Me.Jobcardpview.TabIndex = 881
        Me.Jobcardpview.Text = "View"
        Me.Jobcardpview.UseVisualStyleBackColor = False
        '
        'JobCardAddBtn
        '
        Me.JobCardAddBtn.BackColor = System.Drawing.Color.Purple
        Me.JobCardAddBtn.FlatAppearance.BorderSize = 0
        Me.JobCardAddBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.JobCardAddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.JobCardAddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.JobCardAddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobCardAddBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobCardAddBtn.ForeColor = System.Drawing.Color.White
        Me.JobCardAddBtn.Location = New System.Drawing.Point(284, 188)
        Me.JobCardAddBtn.Name = "JobCardAddBtn"
        Me.JobCardAddBtn.Size = New System.Drawing.Size(47, 49)
        Me.JobCardAddBtn.TabIndex = 879
        Me.JobCardAddBtn.Text = "Add"
        Me.JobCardAddBtn.UseVisualStyleBackColor = False
        '
        'JobCardCountPending
        '
        Me.JobCardCountPending.BackColor = System.Drawing.Color.Purple
        Me.JobCardCountPending.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.JobCardCountPending.FlatAppearance.BorderSize = 0
        Me.JobCardCountPending.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.JobCardCountPending.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.JobCardCountPending.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.JobCardCountPending.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobCardCountPending.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobCardCountPending.ForeColor = System.Drawing.Color.White
        Me.JobCardCountPending.Location = New System.Drawing.Point(144, 188)
        Me.JobCardCountPending.Name = "JobCardCountPending"
        Me.JobCardCountPending.Size = New System.Drawing.Size(91, 24)
        Me.JobCardCountPending.TabIndex = 878
        Me.JobCardCountPending.Text = "0"
        Me.JobCardCountPending.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Purple
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Chocolate
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(11, 168)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(45, 69)
        Me.Button12.TabIndex = 877
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button12.UseVisualStyleBackColor = False
        '
        'SalesProcessDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1301, 633)
        Me.Controls.Add(Me.JobcardPartView)
        Me.Controls.Add(Me.JobCardCountPartialPending)
        Me.Controls.Add(Label191)
        Me.Controls.Add(Label192)
        Me.Controls.Add(Me.Jobcardpview)
        Me.Controls.Add(Label193)
        Me.Controls.Add(Me.JobCardAddBtn)
        Me.Controls.Add(Me.JobCardCountPending)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PiviewP)
        Me.Controls.Add(Me.PIPartialCount)
        Me.Controls.Add(Label188)
        Me.Controls.Add(Label189)
        Me.Controls.Add(Me.PIView)
        Me.Controls.Add(Label190)
        Me.Controls.Add(Me.PiViewAdd)
        Me.Controls.Add(Me.PICount)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.partialdnbtn)
        Me.Controls.Add(Me.partialdn)
        Me.Controls.Add(Label186)
        Me.Controls.Add(Label187)
        Me.Controls.Add(Me.partialsorderbtn)
        Me.Controls.Add(Me.partialso)
        Me.Controls.Add(Label184)
        Me.Controls.Add(Label185)
        Me.Controls.Add(Label183)
        Me.Controls.Add(Me.partionqotbtn)
        Me.Controls.Add(Me.qotpartial)
        Me.Controls.Add(Label182)
        Me.Controls.Add(Me.invoiceadd)
        Me.Controls.Add(Me.zerobtn)
        Me.Controls.Add(Me.zerotothirty)
        Me.Controls.Add(Me.thirtyonebtn)
        Me.Controls.Add(Me.thirtyonetosixty)
        Me.Controls.Add(Me.sixtyonebtn)
        Me.Controls.Add(Me.sixtyonetoninety)
        Me.Controls.Add(Label181)
        Me.Controls.Add(Label180)
        Me.Controls.Add(Label179)
        Me.Controls.Add(Me.ninetyoneview)
        Me.Controls.Add(Me.ninetyoneabove)
        Me.Controls.Add(Label178)
        Me.Controls.Add(Me.nonsettledview)
        Me.Controls.Add(Me.nonsettlecount)
        Me.Controls.Add(Label177)
        Me.Controls.Add(Label176)
        Me.Controls.Add(Me.qotview)
        Me.Controls.Add(Label171)
        Me.Controls.Add(Me.qotadd)
        Me.Controls.Add(Me.qotcount)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Label172)
        Me.Controls.Add(Me.addreceipt)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.settledview)
        Me.Controls.Add(Label173)
        Me.Controls.Add(Me.settledcount)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.dnview)
        Me.Controls.Add(Label174)
        Me.Controls.Add(Me.dnadd)
        Me.Controls.Add(Me.dncount)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.salesorderview)
        Me.Controls.Add(Label175)
        Me.Controls.Add(Me.salesorderadd)
        Me.Controls.Add(Me.salesordercount)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FillByMVoucherNameMInvNoMBranchToolStrip)
        Me.Controls.Add(Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip)
        Me.Controls.Add(Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip)
        Me.Controls.Add(Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip)
        Me.Controls.Add(Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SalesProcessDashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SalesProcessDashboard"
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.ResumeLayout(False)
        Me.FillByMSProcessStatusMSBranchMSVoucherTypeToolStrip.PerformLayout()
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.ResumeLayout(False)
        Me.FillByLedStatusLedBranchLedVoucherTypeToolStrip.PerformLayout()
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.ResumeLayout(False)
        Me.FillByLedStatusLedBranchLedVoucherTypeLedDateToolStrip.PerformLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.transactionpnl.ResumeLayout(False)
        Me.journalpnl.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
