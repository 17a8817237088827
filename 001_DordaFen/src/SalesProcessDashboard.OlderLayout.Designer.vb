Partial Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesProcessDashboard))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerMainTBLTableAdapter = New DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PiviewP = New System.Windows.Forms.Button()
        Me.PIPartialCount = New System.Windows.Forms.Button()
        Me.PIView = New System.Windows.Forms.Button()
        Me.PiViewAdd = New System.Windows.Forms.Button()
        Me.PICount = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.BackColor = System.Drawing.Color.DarkGreen
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.White
        Label7.Location = New System.Drawing.Point(57, 11)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(274, 19)
        Label7.TabIndex = 804
        Label7.Text = "Quotations"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Crimson
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(57, 479)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(274, 19)
        Label4.TabIndex = 799
        Label4.Text = "Outstanding Invoices"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.DarkSlateGray
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(57, 385)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(274, 19)
        Label3.TabIndex = 794
        Label3.Text = "Invoice"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.DarkRed
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(57, 291)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(274, 19)
        Label2.TabIndex = 789
        Label2.Text = "Delivery Note"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Chocolate
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(57, 105)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(274, 19)
        Label1.TabIndex = 784
        Label1.Text = "Order Taking"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.DarkSlateGray
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(57, 405)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(87, 24)
        Label6.TabIndex = 811
        Label6.Text = "Settled"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.BackColor = System.Drawing.Color.DarkSlateGray
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.White
        Label8.Location = New System.Drawing.Point(57, 430)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(87, 24)
        Label8.TabIndex = 812
        Label8.Text = "Non Settled"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.Crimson
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.White
        Label9.Location = New System.Drawing.Point(57, 499)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(87, 24)
        Label9.TabIndex = 815
        Label9.Text = "91 Days Above"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.Crimson
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.White
        Label10.Location = New System.Drawing.Point(57, 524)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(87, 24)
        Label10.TabIndex = 818
        Label10.Text = "61 to 90 Days"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.BackColor = System.Drawing.Color.Crimson
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Location = New System.Drawing.Point(57, 549)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(87, 24)
        Label11.TabIndex = 819
        Label11.Text = "31 to 60 Days"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.BackColor = System.Drawing.Color.Crimson
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.White
        Label12.Location = New System.Drawing.Point(57, 574)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(87, 24)
        Label12.TabIndex = 820
        Label12.Text = "0 to 30 Days"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.DarkGreen
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.White
        Label5.Location = New System.Drawing.Point(57, 31)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(87, 24)
        Label5.TabIndex = 833
        Label5.Text = "Pending"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Label13.BackColor = System.Drawing.Color.DarkGreen
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.White
        Label13.Location = New System.Drawing.Point(57, 56)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(87, 24)
        Label13.TabIndex = 837
        Label13.Text = "Partial Pending"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Chocolate
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.White
        Label14.Location = New System.Drawing.Point(57, 150)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(87, 24)
        Label14.TabIndex = 839
        Label14.Text = "Partial Pending"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.Chocolate
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(57, 125)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(87, 24)
        Label15.TabIndex = 838
        Label15.Text = "Pending"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.BackColor = System.Drawing.Color.DarkRed
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.White
        Label16.Location = New System.Drawing.Point(57, 336)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(87, 24)
        Label16.TabIndex = 843
        Label16.Text = "Partial Pending"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.DarkRed
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(57, 311)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(87, 24)
        Label17.TabIndex = 842
        Label17.Text = "Pending"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.settledview.Location = New System.Drawing.Point(236, 405)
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
        Me.settledcount.Location = New System.Drawing.Point(144, 405)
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
        Me.Button19.Location = New System.Drawing.Point(11, 385)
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
        Me.dnview.Location = New System.Drawing.Point(236, 311)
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
        Me.dnadd.Location = New System.Drawing.Point(284, 311)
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
        Me.dncount.Location = New System.Drawing.Point(144, 311)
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
        Me.Button16.Location = New System.Drawing.Point(11, 291)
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
        Me.salesorderview.Location = New System.Drawing.Point(236, 125)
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
        Me.salesorderadd.Location = New System.Drawing.Point(284, 125)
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
        Me.salesordercount.Location = New System.Drawing.Point(144, 125)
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
        Me.Button6.Location = New System.Drawing.Point(11, 105)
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
        Me.nonsettlecount.Location = New System.Drawing.Point(144, 430)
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
        Me.nonsettledview.Location = New System.Drawing.Point(236, 430)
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
        Me.invoiceadd.Location = New System.Drawing.Point(284, 405)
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
        Me.partialsorderbtn.Location = New System.Drawing.Point(236, 150)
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
        Me.partialso.Location = New System.Drawing.Point(144, 150)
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
        Me.partialdnbtn.Location = New System.Drawing.Point(236, 336)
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
        Me.partialdn.Location = New System.Drawing.Point(144, 336)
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.ColumnHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.MSParyt, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn23, Me.MSProcessStatus})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle3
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionsTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.ColumnHeadersVisible = False
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.MProcessStatus})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle5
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn86.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Width = 80
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MRate"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        Me.DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn89.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Width = 80
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        Me.DataGridViewTextBoxColumn106.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn106.HeaderText = "TaxTotal"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Width = 80
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle = DataGridViewCellStyle9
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle10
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn149.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "LedCr"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle12.Format = "N3"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn150.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn156.HeaderText = "Settled"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle14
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
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 83)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(319, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 859
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 177)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(319, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 860
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(11, 363)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(319, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 861
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(11, 457)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(319, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 862
        Me.PictureBox4.TabStop = False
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
        Me.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(11, 271)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(319, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 875
        Me.PictureBox5.TabStop = False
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
        Me.PiviewP.Location = New System.Drawing.Point(236, 244)
        Me.PiviewP.Name = "PiviewP"
        Me.PiviewP.Size = New System.Drawing.Size(47, 24)
        Me.PiviewP.TabIndex = 874
        Me.PiviewP.Text = "View"
        Me.PiviewP.UseVisualStyleBackColor = False
        '
        'PIPartialCount
        '
        Me.PIPartialCount.BackColor = System.Drawing.Color.Indigo
        Me.PIPartialCount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.PIPartialCount.FlatAppearance.BorderSize = 0
        Me.PIPartialCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PIPartialCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.PIPartialCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.PIPartialCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PIPartialCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIPartialCount.ForeColor = System.Drawing.Color.White
        Me.PIPartialCount.Location = New System.Drawing.Point(144, 244)
        Me.PIPartialCount.Name = "PIPartialCount"
        Me.PIPartialCount.Size = New System.Drawing.Size(91, 24)
        Me.PIPartialCount.TabIndex = 873
        Me.PIPartialCount.Text = "0"
        Me.PIPartialCount.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.Indigo
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.White
        Label18.Location = New System.Drawing.Point(57, 244)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(87, 24)
        Label18.TabIndex = 872
        Label18.Text = "Partial Pending"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Indigo
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.White
        Label19.Location = New System.Drawing.Point(57, 219)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(87, 24)
        Label19.TabIndex = 871
        Label19.Text = "Pending"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.PIView.Location = New System.Drawing.Point(236, 219)
        Me.PIView.Name = "PIView"
        Me.PIView.Size = New System.Drawing.Size(47, 24)
        Me.PIView.TabIndex = 870
        Me.PIView.Text = "View"
        Me.PIView.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.Indigo
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.White
        Label20.Location = New System.Drawing.Point(57, 199)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(274, 19)
        Label20.TabIndex = 869
        Label20.Text = "Proforma Invoice"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.PiViewAdd.Location = New System.Drawing.Point(284, 219)
        Me.PiViewAdd.Name = "PiViewAdd"
        Me.PiViewAdd.Size = New System.Drawing.Size(47, 49)
        Me.PiViewAdd.TabIndex = 868
        Me.PiViewAdd.Text = "Add"
        Me.PiViewAdd.UseVisualStyleBackColor = False
        '
        'PICount
        '
        Me.PICount.BackColor = System.Drawing.Color.Indigo
        Me.PICount.FlatAppearance.BorderColor = System.Drawing.Color.Chocolate
        Me.PICount.FlatAppearance.BorderSize = 0
        Me.PICount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PICount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.PICount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.PICount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PICount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PICount.ForeColor = System.Drawing.Color.White
        Me.PICount.Location = New System.Drawing.Point(144, 219)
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
        Me.Button3.Location = New System.Drawing.Point(11, 199)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 69)
        Me.Button3.TabIndex = 876
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'SalesProcessDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1301, 633)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PiviewP)
        Me.Controls.Add(Me.PIPartialCount)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.PIView)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Me.PiViewAdd)
        Me.Controls.Add(Me.PICount)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillByMVoucherNameMInvNoMBranchToolStrip)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.partialdnbtn)
        Me.Controls.Add(Me.partialdn)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.partialsorderbtn)
        Me.Controls.Add(Me.partialso)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.partionqotbtn)
        Me.Controls.Add(Me.qotpartial)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.invoiceadd)
        Me.Controls.Add(Me.zerobtn)
        Me.Controls.Add(Me.zerotothirty)
        Me.Controls.Add(Me.thirtyonebtn)
        Me.Controls.Add(Me.thirtyonetosixty)
        Me.Controls.Add(Me.sixtyonebtn)
        Me.Controls.Add(Me.sixtyonetoninety)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.ninetyoneview)
        Me.Controls.Add(Me.ninetyoneabove)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.nonsettledview)
        Me.Controls.Add(Me.nonsettlecount)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.qotview)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.qotadd)
        Me.Controls.Add(Me.qotcount)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.addreceipt)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.settledview)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.settledcount)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.dnview)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.dnadd)
        Me.Controls.Add(Me.dncount)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.salesorderview)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.salesorderadd)
        Me.Controls.Add(Me.salesordercount)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel1)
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
