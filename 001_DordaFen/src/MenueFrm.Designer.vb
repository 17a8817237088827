Partial Class MenueFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenueFrm))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LogoPnl = New System.Windows.Forms.Panel()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.nhraframe = New System.Windows.Forms.Panel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.alertLink = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.expiryreport = New System.Windows.Forms.Button()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ServiceMgmt = New System.Windows.Forms.Button()
        Me.DistributionBtn = New System.Windows.Forms.Button()
        Me.importationbtn = New System.Windows.Forms.Button()
        Me.nhrabtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ordermgmtbtn = New System.Windows.Forms.Button()
        Me.WipBtn = New System.Windows.Forms.Button()
        Me.inquirybtn = New System.Windows.Forms.Button()
        Me.ReminderBtn2 = New System.Windows.Forms.Button()
        Me.NotesBtn2 = New System.Windows.Forms.Button()
        Me.PurchaseBtn2 = New System.Windows.Forms.Button()
        Me.SalesBtn2 = New System.Windows.Forms.Button()
        Me.AmcBtn2 = New System.Windows.Forms.Button()
        Me.ServiceBtn2 = New System.Windows.Forms.Button()
        Me.ProjectBtn2 = New System.Windows.Forms.Button()
        Me.CohPnl = New System.Windows.Forms.Panel()
        Me.JournalAdvBtn3 = New System.Windows.Forms.Button()
        Me.PurchaseOrderBtn3 = New System.Windows.Forms.Button()
        Me.SalesOrderBtn3 = New System.Windows.Forms.Button()
        Me.JobcardBtn3 = New System.Windows.Forms.Button()
        Me.ReceiptNoteBtn3 = New System.Windows.Forms.Button()
        Me.DeliveryNoteBtn3 = New System.Windows.Forms.Button()
        Me.ProductionBtn3 = New System.Windows.Forms.Button()
        Me.PurchaseRtnBtn3 = New System.Windows.Forms.Button()
        Me.SalesRtnBtn3 = New System.Windows.Forms.Button()
        Me.QuotationBtn3 = New System.Windows.Forms.Button()
        Me.PurchaseBtn3 = New System.Windows.Forms.Button()
        Me.SalesBtn3 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CapitalBtn = New System.Windows.Forms.Button()
        Me.newledgersbtn = New System.Windows.Forms.Button()
        Me.newloanpayablebtn = New System.Windows.Forms.Button()
        Me.newloanrecevbtn = New System.Windows.Forms.Button()
        Me.newfixassetbtn = New System.Windows.Forms.Button()
        Me.newincomebtn = New System.Windows.Forms.Button()
        Me.newexpbtn = New System.Windows.Forms.Button()
        Me.newbankbtn = New System.Windows.Forms.Button()
        Me.newcashbtn = New System.Windows.Forms.Button()
        Me.newemployeebtn = New System.Windows.Forms.Button()
        Me.newcustomerbtn = New System.Windows.Forms.Button()
        Me.newsupplierbtn = New System.Windows.Forms.Button()
        Me.newtaxclassbtn = New System.Windows.Forms.Button()
        Me.newmanufactbtn = New System.Windows.Forms.Button()
        Me.neunitbtn = New System.Windows.Forms.Button()
        Me.newcategorybtn = New System.Windows.Forms.Button()
        Me.newitmbtn = New System.Windows.Forms.Button()
        Me.dashpnl = New System.Windows.Forms.Panel()
        Me.ExpiryDashBtn = New System.Windows.Forms.Button()
        Me.TransactionAllBranchesBtn = New System.Windows.Forms.Button()
        Me.OutstandingBillsBtn = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.trandash = New System.Windows.Forms.Button()
        Me.createnewbtn = New System.Windows.Forms.Button()
        Me.dashboardbtn = New System.Windows.Forms.Button()
        Me.ToolBtn2 = New System.Windows.Forms.Button()
        Me.menubtn2 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.OpenVcBtn = New System.Windows.Forms.Button()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.bellPic = New System.Windows.Forms.PictureBox()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AnalysisBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TransactionPNL = New System.Windows.Forms.Panel()
        Me.ProformaInvBtn = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.OpeningSubMenue = New System.Windows.Forms.Panel()
        Me.opBtn = New System.Windows.Forms.Button()
        Me.opAssetsbtn = New System.Windows.Forms.Button()
        Me.opCashbankbtn = New System.Windows.Forms.Button()
        Me.opReceivablebtn = New System.Windows.Forms.Button()
        Me.oppayablebtn = New System.Windows.Forms.Button()
        Me.JournalAdvancedBtn = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.PurchaseSubMenue = New System.Windows.Forms.Panel()
        Me.LocalPurchaseBtn = New System.Windows.Forms.Button()
        Me.SalesSubMenue = New System.Windows.Forms.Panel()
        Me.PosBtn = New System.Windows.Forms.Button()
        Me.ServiceBtn = New System.Windows.Forms.Button()
        Me.CashMemoBtn = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.LocationTransferBtn = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.StockTransferBtn = New System.Windows.Forms.Button()
        Me.JournalBtn = New System.Windows.Forms.Button()
        Me.JobCardBtn = New System.Windows.Forms.Button()
        Me.ContraBtn = New System.Windows.Forms.Button()
        Me.ReciptNoteBtn = New System.Windows.Forms.Button()
        Me.DeliveryNoteBtn = New System.Windows.Forms.Button()
        Me.QuotationBtn = New System.Windows.Forms.Button()
        Me.StkAdjOutBtn = New System.Windows.Forms.Button()
        Me.StkAdjInBtn = New System.Windows.Forms.Button()
        Me.PaymentBtn = New System.Windows.Forms.Button()
        Me.ReciptBtn = New System.Windows.Forms.Button()
        Me.OpeningStockBtn = New System.Windows.Forms.Button()
        Me.PurchaseOrderBtn = New System.Windows.Forms.Button()
        Me.SalesOrderBtn = New System.Windows.Forms.Button()
        Me.PurchaseRtnBtn = New System.Windows.Forms.Button()
        Me.SalesRtnBtn = New System.Windows.Forms.Button()
        Me.PurchaseBtn = New System.Windows.Forms.Button()
        Me.SalesBtn = New System.Windows.Forms.Button()
        Me.PhysicalStockBTN = New System.Windows.Forms.Button()
        Me.ReportPnl = New System.Windows.Forms.Panel()
        Me.StkTransferReport = New System.Windows.Forms.Button()
        Me.JobcardRptBtn = New System.Windows.Forms.Button()
        Me.StockRptBtn = New System.Windows.Forms.Button()
        Me.AccountHeadRptBtn = New System.Windows.Forms.Button()
        Me.ReciptNoteRpt = New System.Windows.Forms.Button()
        Me.DeliveryRpt = New System.Windows.Forms.Button()
        Me.QotRpt = New System.Windows.Forms.Button()
        Me.StockOutRpt = New System.Windows.Forms.Button()
        Me.StkInRpt = New System.Windows.Forms.Button()
        Me.OpeningRpt = New System.Windows.Forms.Button()
        Me.PurchaseOrderRpt = New System.Windows.Forms.Button()
        Me.SalesOrderRpt = New System.Windows.Forms.Button()
        Me.PurchaRetReport = New System.Windows.Forms.Button()
        Me.SalesRtnRpt = New System.Windows.Forms.Button()
        Me.PurchRptBtn = New System.Windows.Forms.Button()
        Me.SalesRptbtn = New System.Windows.Forms.Button()
        Me.HeadPnl = New System.Windows.Forms.Panel()
        Me.WalkinCustBtn = New System.Windows.Forms.Button()
        Me.areabtn = New System.Windows.Forms.Button()
        Me.BatchBtn = New System.Windows.Forms.Button()
        Me.TaxClassBtn = New System.Windows.Forms.Button()
        Me.RackBtn = New System.Windows.Forms.Button()
        Me.UnitConvBtn = New System.Windows.Forms.Button()
        Me.Manufacturerbtn = New System.Windows.Forms.Button()
        Me.LedgersBtn = New System.Windows.Forms.Button()
        Me.UnitBtn = New System.Windows.Forms.Button()
        Me.CustomerHddBtn = New System.Windows.Forms.Button()
        Me.SupplierHddBtn = New System.Windows.Forms.Button()
        Me.CategoryHedBtn = New System.Windows.Forms.Button()
        Me.ItemHedBtn = New System.Windows.Forms.Button()
        Me.VoucherHeasBtn = New System.Windows.Forms.Button()
        Me.StockLocHead = New System.Windows.Forms.Button()
        Me.BranchBtn = New System.Windows.Forms.Button()
        Me.AccgrpBtn = New System.Windows.Forms.Button()
        Me.AnalysisPnl = New System.Windows.Forms.Panel()
        Me.ZrtpBtn = New System.Windows.Forms.Button()
        Me.gstanalysbtn = New System.Windows.Forms.Button()
        Me.BugetBtn = New System.Windows.Forms.Button()
        Me.ActivityMonitorBtn = New System.Windows.Forms.Button()
        Me.PaymentVerifyBtn = New System.Windows.Forms.Button()
        Me.VatBtn = New System.Windows.Forms.Button()
        Me.NetProfitBtn = New System.Windows.Forms.Button()
        Me.ProfitAnBtn = New System.Windows.Forms.Button()
        Me.SettingPnl = New System.Windows.Forms.Panel()
        Me.StatementLockBtn = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Bmanagebtn = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.SMSSettings = New System.Windows.Forms.Button()
        Me.BkpRstrBtn = New System.Windows.Forms.Button()
        Me.PriceUpdatorBtn = New System.Windows.Forms.Button()
        Me.UserAccounts = New System.Windows.Forms.Button()
        Me.ApplicationSetBtn = New System.Windows.Forms.Button()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VoucherSettingTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.VoucherSettingTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.VCTempOpenBtn = New System.Windows.Forms.Button()
        Me.VouvhrTemp = New System.Windows.Forms.TextBox()
        Me.VCTypeTemp = New System.Windows.Forms.TextBox()
        Me.LedgerPanel = New System.Windows.Forms.Panel()
        Me.LoanPayableBtn2 = New System.Windows.Forms.Button()
        Me.LoanReceivableBtn2 = New System.Windows.Forms.Button()
        Me.FixedAssetBt2 = New System.Windows.Forms.Button()
        Me.CapitalBt2 = New System.Windows.Forms.Button()
        Me.LedgersBtn2 = New System.Windows.Forms.Button()
        Me.CustomerBtn2 = New System.Windows.Forms.Button()
        Me.SupplierBtn2 = New System.Windows.Forms.Button()
        Me.BankHedBtn = New System.Windows.Forms.Button()
        Me.CashHedBtn = New System.Windows.Forms.Button()
        Me.ExpenseHedBtn = New System.Windows.Forms.Button()
        Me.IncomeHedBtn = New System.Windows.Forms.Button()
        Me.EmployeeHedBtn = New System.Windows.Forms.Button()
        Me.belltimer = New System.Windows.Forms.Timer(Me.components)
        Me.ReceiptMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptFromCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountAllowedToCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteOffUncollectableBillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountReceivedFromSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NorranixBtn = New System.Windows.Forms.Button()
        Me.LogoPnl.SuspendLayout()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nhraframe.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CohPnl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.dashpnl.SuspendLayout()
        CType(Me.bellPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionPNL.SuspendLayout()
        Me.OpeningSubMenue.SuspendLayout()
        Me.PurchaseSubMenue.SuspendLayout()
        Me.SalesSubMenue.SuspendLayout()
        Me.ReportPnl.SuspendLayout()
        Me.HeadPnl.SuspendLayout()
        Me.AnalysisPnl.SuspendLayout()
        Me.SettingPnl.SuspendLayout()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoucherSettingTBLBindingNavigator.SuspendLayout()
        Me.LedgerPanel.SuspendLayout()
        Me.ReceiptMenu.SuspendLayout()
        Me.PaymentMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'LogoPnl
        '
        Me.LogoPnl.BackColor = System.Drawing.Color.Azure
        Me.LogoPnl.BackgroundImage = CType(resources.GetObject("LogoPnl.BackgroundImage"), System.Drawing.Image)
        Me.LogoPnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LogoPnl.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.LogoPnl.Controls.Add(Me.nhraframe)
        Me.LogoPnl.Controls.Add(Me.nhrabtn)
        Me.LogoPnl.Controls.Add(Me.Panel1)
        Me.LogoPnl.Controls.Add(Me.CohPnl)
        Me.LogoPnl.Controls.Add(Me.Panel2)
        Me.LogoPnl.Controls.Add(Me.dashpnl)
        Me.LogoPnl.Controls.Add(Me.createnewbtn)
        Me.LogoPnl.Controls.Add(Me.dashboardbtn)
        Me.LogoPnl.Controls.Add(Me.ToolBtn2)
        Me.LogoPnl.Controls.Add(Me.menubtn2)
        Me.LogoPnl.Controls.Add(Me.Button18)
        Me.LogoPnl.Controls.Add(Me.OpenVcBtn)
        Me.LogoPnl.Controls.Add(Me.SearchText2)
        Me.LogoPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPnl.Location = New System.Drawing.Point(0, 0)
        Me.LogoPnl.Name = "LogoPnl"
        Me.LogoPnl.Size = New System.Drawing.Size(998, 564)
        Me.LogoPnl.TabIndex = 0
        '
        'VoucherSettingTBLDataGridView
        '
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AllowUserToDeleteRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.BackgroundColor = System.Drawing.Color.Teal
        Me.VoucherSettingTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VoucherSettingTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingTBLDataGridView.ColumnHeadersVisible = False
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VoucherSettingTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(254, 50)
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        Me.VoucherSettingTBLDataGridView.ReadOnly = True
        Me.VoucherSettingTBLDataGridView.RowHeadersVisible = False
        Me.VoucherSettingTBLDataGridView.RowTemplate.Height = 40
        Me.VoucherSettingTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(499, 177)
        Me.VoucherSettingTBLDataGridView.TabIndex = 1
        Me.VoucherSettingTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VoucherType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher Type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 240
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 240
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'nhraframe
        '
        Me.nhraframe.Controls.Add(Me.NorranixBtn)
        Me.nhraframe.Controls.Add(Me.LinkLabel14)
        Me.nhraframe.Controls.Add(Me.Label8)
        Me.nhraframe.Controls.Add(Me.Label7)
        Me.nhraframe.Controls.Add(Me.LinkLabel11)
        Me.nhraframe.Controls.Add(Me.LinkLabel13)
        Me.nhraframe.Controls.Add(Me.Label6)
        Me.nhraframe.Controls.Add(Me.LinkLabel12)
        Me.nhraframe.Controls.Add(Me.Label5)
        Me.nhraframe.Controls.Add(Me.Label4)
        Me.nhraframe.Controls.Add(Me.LinkLabel10)
        Me.nhraframe.Controls.Add(Me.alertLink)
        Me.nhraframe.Controls.Add(Me.Button3)
        Me.nhraframe.Controls.Add(Me.LinkLabel9)
        Me.nhraframe.Controls.Add(Me.LinkLabel8)
        Me.nhraframe.Controls.Add(Me.Label3)
        Me.nhraframe.Controls.Add(Me.LinkLabel7)
        Me.nhraframe.Controls.Add(Me.LinkLabel6)
        Me.nhraframe.Controls.Add(Me.Label2)
        Me.nhraframe.Controls.Add(Me.expiryreport)
        Me.nhraframe.Controls.Add(Me.LinkLabel5)
        Me.nhraframe.Controls.Add(Me.LinkLabel4)
        Me.nhraframe.Controls.Add(Me.LinkLabel3)
        Me.nhraframe.Controls.Add(Me.LinkLabel2)
        Me.nhraframe.Controls.Add(Me.LinkLabel1)
        Me.nhraframe.Controls.Add(Me.Label1)
        Me.nhraframe.Controls.Add(Me.ServiceMgmt)
        Me.nhraframe.Controls.Add(Me.DistributionBtn)
        Me.nhraframe.Controls.Add(Me.importationbtn)
        Me.nhraframe.Location = New System.Drawing.Point(166, 129)
        Me.nhraframe.Name = "nhraframe"
        Me.nhraframe.Size = New System.Drawing.Size(746, 273)
        Me.nhraframe.TabIndex = 605
        Me.nhraframe.Visible = False
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Location = New System.Drawing.Point(419, 245)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(155, 13)
        Me.LinkLabel14.TabIndex = 748
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Create New Product / Services"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(419, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(182, 31)
        Me.Label8.TabIndex = 747
        Me.Label8.Text = "Safety notice field located in product creation module."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(403, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 13)
        Me.Label7.TabIndex = 746
        Me.Label7.Text = "Safety Notice Field"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Location = New System.Drawing.Point(146, 232)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(108, 13)
        Me.LinkLabel11.TabIndex = 745
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Service Management"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Location = New System.Drawing.Point(146, 214)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(98, 13)
        Me.LinkLabel13.TabIndex = 744
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Complaint Handling"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(130, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 743
        Me.Label6.Text = "Complaints"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Location = New System.Drawing.Point(419, 101)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(121, 13)
        Me.LinkLabel12.TabIndex = 742
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Track distribution history"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(403, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 13)
        Me.Label5.TabIndex = 741
        Me.Label5.Text = "Alert and Modifications"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(130, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 13)
        Me.Label4.TabIndex = 740
        Me.Label4.Text = "Adverse Event and Reporting"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(146, 171)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(126, 13)
        Me.LinkLabel10.TabIndex = 739
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Adverse Event Reporting"
        '
        'alertLink
        '
        Me.alertLink.AutoSize = True
        Me.alertLink.Location = New System.Drawing.Point(419, 119)
        Me.alertLink.Name = "alertLink"
        Me.alertLink.Size = New System.Drawing.Size(78, 13)
        Me.alertLink.TabIndex = 738
        Me.alertLink.TabStop = True
        Me.alertLink.Text = "Manage  Alerts"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Wheat
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Wheat
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Wheat
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(7, 9)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 143)
        Me.Button3.TabIndex = 737
        Me.Button3.Text = "NHRA Video Presentation"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(419, 174)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(89, 13)
        Me.LinkLabel9.TabIndex = 736
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Damage Register"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(419, 156)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(80, 13)
        Me.LinkLabel8.TabIndex = 735
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Expirty Register"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(403, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 13)
        Me.Label3.TabIndex = 734
        Me.Label3.Text = "Destruction Records"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(419, 58)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(83, 13)
        Me.LinkLabel7.TabIndex = 733
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Re-Call Register"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(419, 39)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(121, 13)
        Me.LinkLabel6.TabIndex = 732
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Track distribution history"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(403, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 731
        Me.Label2.Text = "Re-Call"
        '
        'expiryreport
        '
        Me.expiryreport.BackColor = System.Drawing.Color.DarkSlateGray
        Me.expiryreport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.expiryreport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.expiryreport.FlatAppearance.BorderSize = 0
        Me.expiryreport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.expiryreport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.expiryreport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.expiryreport.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.expiryreport.ForeColor = System.Drawing.Color.White
        Me.expiryreport.Image = CType(resources.GetObject("expiryreport.Image"), System.Drawing.Image)
        Me.expiryreport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.expiryreport.Location = New System.Drawing.Point(602, 193)
        Me.expiryreport.Name = "expiryreport"
        Me.expiryreport.Size = New System.Drawing.Size(128, 58)
        Me.expiryreport.TabIndex = 730
        Me.expiryreport.Text = "Expiry Report"
        Me.expiryreport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.expiryreport.UseVisualStyleBackColor = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(146, 126)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(87, 13)
        Me.LinkLabel5.TabIndex = 729
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Purchase History"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(146, 104)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel4.TabIndex = 728
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Sales History"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(146, 82)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(242, 13)
        Me.LinkLabel3.TabIndex = 727
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Serial Number / Document Number wise Tracking"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(146, 60)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(129, 13)
        Me.LinkLabel2.TabIndex = 726
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Batch / LOT wise tacking"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(146, 39)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(208, 13)
        Me.LinkLabel1.TabIndex = 725
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Product List / Product in and Out Tracking"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(130, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 724
        Me.Label1.Text = "Track Event"
        '
        'ServiceMgmt
        '
        Me.ServiceMgmt.BackColor = System.Drawing.Color.Purple
        Me.ServiceMgmt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ServiceMgmt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ServiceMgmt.FlatAppearance.BorderSize = 0
        Me.ServiceMgmt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ServiceMgmt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ServiceMgmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServiceMgmt.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ServiceMgmt.ForeColor = System.Drawing.Color.White
        Me.ServiceMgmt.Image = CType(resources.GetObject("ServiceMgmt.Image"), System.Drawing.Image)
        Me.ServiceMgmt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ServiceMgmt.Location = New System.Drawing.Point(602, 132)
        Me.ServiceMgmt.Name = "ServiceMgmt"
        Me.ServiceMgmt.Size = New System.Drawing.Size(128, 58)
        Me.ServiceMgmt.TabIndex = 723
        Me.ServiceMgmt.Text = "Manage Services"
        Me.ServiceMgmt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ServiceMgmt.UseVisualStyleBackColor = False
        '
        'DistributionBtn
        '
        Me.DistributionBtn.BackColor = System.Drawing.Color.Crimson
        Me.DistributionBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.DistributionBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DistributionBtn.FlatAppearance.BorderSize = 0
        Me.DistributionBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DistributionBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DistributionBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DistributionBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DistributionBtn.ForeColor = System.Drawing.Color.White
        Me.DistributionBtn.Image = CType(resources.GetObject("DistributionBtn.Image"), System.Drawing.Image)
        Me.DistributionBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DistributionBtn.Location = New System.Drawing.Point(602, 71)
        Me.DistributionBtn.Name = "DistributionBtn"
        Me.DistributionBtn.Size = New System.Drawing.Size(128, 58)
        Me.DistributionBtn.TabIndex = 722
        Me.DistributionBtn.Text = "Distribution"
        Me.DistributionBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DistributionBtn.UseVisualStyleBackColor = False
        '
        'importationbtn
        '
        Me.importationbtn.BackColor = System.Drawing.Color.RoyalBlue
        Me.importationbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.importationbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.importationbtn.FlatAppearance.BorderSize = 0
        Me.importationbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.importationbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.importationbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.importationbtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.importationbtn.ForeColor = System.Drawing.Color.White
        Me.importationbtn.Image = CType(resources.GetObject("importationbtn.Image"), System.Drawing.Image)
        Me.importationbtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.importationbtn.Location = New System.Drawing.Point(602, 10)
        Me.importationbtn.Name = "importationbtn"
        Me.importationbtn.Size = New System.Drawing.Size(128, 58)
        Me.importationbtn.TabIndex = 721
        Me.importationbtn.Text = "Importation"
        Me.importationbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.importationbtn.UseVisualStyleBackColor = False
        '
        'nhrabtn
        '
        Me.nhrabtn.BackColor = System.Drawing.Color.DarkGreen
        Me.nhrabtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nhrabtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nhrabtn.FlatAppearance.BorderSize = 0
        Me.nhrabtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.nhrabtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.nhrabtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.nhrabtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nhrabtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhrabtn.ForeColor = System.Drawing.Color.White
        Me.nhrabtn.Image = CType(resources.GetObject("nhrabtn.Image"), System.Drawing.Image)
        Me.nhrabtn.Location = New System.Drawing.Point(834, 51)
        Me.nhrabtn.Name = "nhrabtn"
        Me.nhrabtn.Size = New System.Drawing.Size(77, 75)
        Me.nhrabtn.TabIndex = 604
        Me.nhrabtn.Text = "NHRA"
        Me.nhrabtn.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.nhrabtn.UseVisualStyleBackColor = False
        Me.nhrabtn.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ordermgmtbtn)
        Me.Panel1.Controls.Add(Me.WipBtn)
        Me.Panel1.Controls.Add(Me.inquirybtn)
        Me.Panel1.Controls.Add(Me.ReminderBtn2)
        Me.Panel1.Controls.Add(Me.NotesBtn2)
        Me.Panel1.Controls.Add(Me.PurchaseBtn2)
        Me.Panel1.Controls.Add(Me.SalesBtn2)
        Me.Panel1.Controls.Add(Me.AmcBtn2)
        Me.Panel1.Controls.Add(Me.ServiceBtn2)
        Me.Panel1.Controls.Add(Me.ProjectBtn2)
        Me.Panel1.Location = New System.Drawing.Point(166, 129)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(666, 269)
        Me.Panel1.TabIndex = 601
        Me.Panel1.Visible = False
        '
        'ordermgmtbtn
        '
        Me.ordermgmtbtn.BackColor = System.Drawing.Color.DarkGreen
        Me.ordermgmtbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ordermgmtbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ordermgmtbtn.FlatAppearance.BorderSize = 0
        Me.ordermgmtbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ordermgmtbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ordermgmtbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ordermgmtbtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ordermgmtbtn.ForeColor = System.Drawing.Color.White
        Me.ordermgmtbtn.Image = CType(resources.GetObject("ordermgmtbtn.Image"), System.Drawing.Image)
        Me.ordermgmtbtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ordermgmtbtn.Location = New System.Drawing.Point(269, 133)
        Me.ordermgmtbtn.Name = "ordermgmtbtn"
        Me.ordermgmtbtn.Size = New System.Drawing.Size(128, 58)
        Me.ordermgmtbtn.TabIndex = 724
        Me.ordermgmtbtn.Text = "Order Management"
        Me.ordermgmtbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ordermgmtbtn.UseVisualStyleBackColor = False
        '
        'WipBtn
        '
        Me.WipBtn.BackColor = System.Drawing.Color.DarkGreen
        Me.WipBtn.FlatAppearance.BorderSize = 0
        Me.WipBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WipBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.WipBtn.ForeColor = System.Drawing.Color.White
        Me.WipBtn.Location = New System.Drawing.Point(403, 133)
        Me.WipBtn.Name = "WipBtn"
        Me.WipBtn.Size = New System.Drawing.Size(128, 58)
        Me.WipBtn.Text = "WIP Jobs"
        Me.WipBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.WipBtn.UseVisualStyleBackColor = False
        '
        'inquirybtn
        '
        Me.inquirybtn.BackColor = System.Drawing.Color.SaddleBrown
        Me.inquirybtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.inquirybtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.inquirybtn.FlatAppearance.BorderSize = 0
        Me.inquirybtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.inquirybtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.inquirybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.inquirybtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.inquirybtn.ForeColor = System.Drawing.Color.White
        Me.inquirybtn.Image = CType(resources.GetObject("inquirybtn.Image"), System.Drawing.Image)
        Me.inquirybtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.inquirybtn.Location = New System.Drawing.Point(470, 70)
        Me.inquirybtn.Name = "inquirybtn"
        Me.inquirybtn.Size = New System.Drawing.Size(128, 58)
        Me.inquirybtn.TabIndex = 723
        Me.inquirybtn.Text = "Inquiry / Follow Up"
        Me.inquirybtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.inquirybtn.UseVisualStyleBackColor = False
        '
        'ReminderBtn2
        '
        Me.ReminderBtn2.BackColor = System.Drawing.Color.Brown
        Me.ReminderBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ReminderBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ReminderBtn2.FlatAppearance.BorderSize = 0
        Me.ReminderBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ReminderBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ReminderBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReminderBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ReminderBtn2.ForeColor = System.Drawing.Color.White
        Me.ReminderBtn2.Image = CType(resources.GetObject("ReminderBtn2.Image"), System.Drawing.Image)
        Me.ReminderBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReminderBtn2.Location = New System.Drawing.Point(336, 70)
        Me.ReminderBtn2.Name = "ReminderBtn2"
        Me.ReminderBtn2.Size = New System.Drawing.Size(128, 58)
        Me.ReminderBtn2.TabIndex = 722
        Me.ReminderBtn2.Text = "Reminders"
        Me.ReminderBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReminderBtn2.UseVisualStyleBackColor = False
        '
        'NotesBtn2
        '
        Me.NotesBtn2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.NotesBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NotesBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NotesBtn2.FlatAppearance.BorderSize = 0
        Me.NotesBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NotesBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NotesBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotesBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NotesBtn2.ForeColor = System.Drawing.Color.White
        Me.NotesBtn2.Image = CType(resources.GetObject("NotesBtn2.Image"), System.Drawing.Image)
        Me.NotesBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NotesBtn2.Location = New System.Drawing.Point(202, 70)
        Me.NotesBtn2.Name = "NotesBtn2"
        Me.NotesBtn2.Size = New System.Drawing.Size(128, 58)
        Me.NotesBtn2.TabIndex = 721
        Me.NotesBtn2.Text = "Business Notes"
        Me.NotesBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NotesBtn2.UseVisualStyleBackColor = False
        '
        'PurchaseBtn2
        '
        Me.PurchaseBtn2.BackColor = System.Drawing.Color.RoyalBlue
        Me.PurchaseBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PurchaseBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PurchaseBtn2.FlatAppearance.BorderSize = 0
        Me.PurchaseBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PurchaseBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PurchaseBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.PurchaseBtn2.ForeColor = System.Drawing.Color.White
        Me.PurchaseBtn2.Image = CType(resources.GetObject("PurchaseBtn2.Image"), System.Drawing.Image)
        Me.PurchaseBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaseBtn2.Location = New System.Drawing.Point(68, 70)
        Me.PurchaseBtn2.Name = "PurchaseBtn2"
        Me.PurchaseBtn2.Size = New System.Drawing.Size(128, 58)
        Me.PurchaseBtn2.TabIndex = 720
        Me.PurchaseBtn2.Text = "Manage Purchase"
        Me.PurchaseBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseBtn2.UseVisualStyleBackColor = False
        '
        'SalesBtn2
        '
        Me.SalesBtn2.BackColor = System.Drawing.Color.Crimson
        Me.SalesBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SalesBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesBtn2.FlatAppearance.BorderSize = 0
        Me.SalesBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SalesBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SalesBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SalesBtn2.ForeColor = System.Drawing.Color.White
        Me.SalesBtn2.Image = CType(resources.GetObject("SalesBtn2.Image"), System.Drawing.Image)
        Me.SalesBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesBtn2.Location = New System.Drawing.Point(470, 6)
        Me.SalesBtn2.Name = "SalesBtn2"
        Me.SalesBtn2.Size = New System.Drawing.Size(128, 58)
        Me.SalesBtn2.TabIndex = 719
        Me.SalesBtn2.Text = "Manage Sales"
        Me.SalesBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesBtn2.UseVisualStyleBackColor = False
        '
        'AmcBtn2
        '
        Me.AmcBtn2.BackColor = System.Drawing.Color.Navy
        Me.AmcBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.AmcBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AmcBtn2.FlatAppearance.BorderSize = 0
        Me.AmcBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AmcBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AmcBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmcBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.AmcBtn2.ForeColor = System.Drawing.Color.White
        Me.AmcBtn2.Image = CType(resources.GetObject("AmcBtn2.Image"), System.Drawing.Image)
        Me.AmcBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AmcBtn2.Location = New System.Drawing.Point(336, 6)
        Me.AmcBtn2.Name = "AmcBtn2"
        Me.AmcBtn2.Size = New System.Drawing.Size(128, 58)
        Me.AmcBtn2.TabIndex = 718
        Me.AmcBtn2.Text = "Manage AMC"
        Me.AmcBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AmcBtn2.UseVisualStyleBackColor = False
        '
        'ServiceBtn2
        '
        Me.ServiceBtn2.BackColor = System.Drawing.Color.Purple
        Me.ServiceBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ServiceBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ServiceBtn2.FlatAppearance.BorderSize = 0
        Me.ServiceBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ServiceBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ServiceBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServiceBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ServiceBtn2.ForeColor = System.Drawing.Color.White
        Me.ServiceBtn2.Image = CType(resources.GetObject("ServiceBtn2.Image"), System.Drawing.Image)
        Me.ServiceBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ServiceBtn2.Location = New System.Drawing.Point(202, 6)
        Me.ServiceBtn2.Name = "ServiceBtn2"
        Me.ServiceBtn2.Size = New System.Drawing.Size(128, 58)
        Me.ServiceBtn2.TabIndex = 717
        Me.ServiceBtn2.Text = "Manage Services"
        Me.ServiceBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ServiceBtn2.UseVisualStyleBackColor = False
        '
        'ProjectBtn2
        '
        Me.ProjectBtn2.BackColor = System.Drawing.Color.DarkGreen
        Me.ProjectBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ProjectBtn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ProjectBtn2.FlatAppearance.BorderSize = 0
        Me.ProjectBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ProjectBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ProjectBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProjectBtn2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ProjectBtn2.ForeColor = System.Drawing.Color.White
        Me.ProjectBtn2.Image = CType(resources.GetObject("ProjectBtn2.Image"), System.Drawing.Image)
        Me.ProjectBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProjectBtn2.Location = New System.Drawing.Point(68, 6)
        Me.ProjectBtn2.Name = "ProjectBtn2"
        Me.ProjectBtn2.Size = New System.Drawing.Size(128, 58)
        Me.ProjectBtn2.TabIndex = 716
        Me.ProjectBtn2.Text = "Manage Projects"
        Me.ProjectBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ProjectBtn2.UseVisualStyleBackColor = False
        '
        'CohPnl
        '
        Me.CohPnl.Controls.Add(Me.JournalAdvBtn3)
        Me.CohPnl.Controls.Add(Me.PurchaseOrderBtn3)
        Me.CohPnl.Controls.Add(Me.SalesOrderBtn3)
        Me.CohPnl.Controls.Add(Me.JobcardBtn3)
        Me.CohPnl.Controls.Add(Me.ReceiptNoteBtn3)
        Me.CohPnl.Controls.Add(Me.DeliveryNoteBtn3)
        Me.CohPnl.Controls.Add(Me.ProductionBtn3)
        Me.CohPnl.Controls.Add(Me.PurchaseRtnBtn3)
        Me.CohPnl.Controls.Add(Me.SalesRtnBtn3)
        Me.CohPnl.Controls.Add(Me.QuotationBtn3)
        Me.CohPnl.Controls.Add(Me.PurchaseBtn3)
        Me.CohPnl.Controls.Add(Me.SalesBtn3)
        Me.CohPnl.Controls.Add(Me.Button13)
        Me.CohPnl.Controls.Add(Me.Button11)
        Me.CohPnl.Controls.Add(Me.Button10)
        Me.CohPnl.Controls.Add(Me.AddBtn)
        Me.CohPnl.Location = New System.Drawing.Point(166, 129)
        Me.CohPnl.Name = "CohPnl"
        Me.CohPnl.Size = New System.Drawing.Size(666, 269)
        Me.CohPnl.TabIndex = 600
        Me.CohPnl.Visible = False
        '
        'JournalAdvBtn3
        '
        Me.JournalAdvBtn3.BackColor = System.Drawing.Color.Crimson
        Me.JournalAdvBtn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.JournalAdvBtn3.FlatAppearance.BorderSize = 0
        Me.JournalAdvBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.JournalAdvBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.JournalAdvBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JournalAdvBtn3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.JournalAdvBtn3.ForeColor = System.Drawing.Color.White
        Me.JournalAdvBtn3.Image = CType(resources.GetObject("JournalAdvBtn3.Image"), System.Drawing.Image)
        Me.JournalAdvBtn3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JournalAdvBtn3.Location = New System.Drawing.Point(538, 191)
        Me.JournalAdvBtn3.Name = "JournalAdvBtn3"
        Me.JournalAdvBtn3.Size = New System.Drawing.Size(125, 58)
        Me.JournalAdvBtn3.TabIndex = 25
        Me.JournalAdvBtn3.Text = "Journal Advanced"
        Me.JournalAdvBtn3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JournalAdvBtn3.UseVisualStyleBackColor = False
        '
        'PurchaseOrderBtn3
        '
        Me.PurchaseOrderBtn3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PurchaseOrderBtn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PurchaseOrderBtn3.FlatAppearance.BorderSize = 0
        Me.PurchaseOrderBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PurchaseOrderBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PurchaseOrderBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseOrderBtn3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.PurchaseOrderBtn3.ForeColor = System.Drawing.Color.White
        Me.PurchaseOrderBtn3.Image = CType(resources.GetObject("PurchaseOrderBtn3.Image"), System.Drawing.Image)
        Me.PurchaseOrderBtn3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PurchaseOrderBtn3.Location = New System.Drawing.Point(410, 191)
        Me.PurchaseOrderBtn3.Name = "PurchaseOrderBtn3"
        Me.PurchaseOrderBtn3.Size = New System.Drawing.Size(125, 58)
        Me.PurchaseOrderBtn3.TabIndex = 24
        Me.PurchaseOrderBtn3.Text = "Purchase Order"
        Me.PurchaseOrderBtn3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PurchaseOrderBtn3.UseVisualStyleBackColor = False
        '
        'SalesOrderBtn3
        '
        Me.SalesOrderBtn3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SalesOrderBtn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesOrderBtn3.FlatAppearance.BorderSize = 0
        Me.SalesOrderBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SalesOrderBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SalesOrderBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesOrderBtn3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SalesOrderBtn3.ForeColor = System.Drawing.Color.White
        Me.SalesOrderBtn3.Image = CType(resources.GetObject("SalesOrderBtn3.Image"), System.Drawing.Image)
        Me.SalesOrderBtn3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SalesOrderBtn3.Location = New System.Drawing.Point(282, 191)
        Me.SalesOrderBtn3.Name = "SalesOrderBtn3"
        Me.SalesOrderBtn3.Size = New System.Drawing.Size(125, 58)
        Me.SalesOrderBtn3.TabIndex = 23
        Me.SalesOrderBtn3.Text = "Sales Order"
        Me.SalesOrderBtn3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SalesOrderBtn3.UseVisualStyleBackColor = False
        '
        'JobcardBtn3
        '
        Me.JobcardBtn3.BackColor = System.Drawing.Color.Firebrick
        Me.JobcardBtn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.JobcardBtn3.FlatAppearance.BorderSize = 0
        Me.JobcardBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.JobcardBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.JobcardBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobcardBtn3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.JobcardBtn3.ForeColor = System.Drawing.Color.White
        Me.JobcardBtn3.Image = CType(resources.GetObject("JobcardBtn3.Image"), System.Drawing.Image)
        Me.JobcardBtn3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JobcardBtn3.Location = New System.Drawing.Point(538, 130)
        Me.JobcardBtn3.Name = "JobcardBtn3"
        Me.JobcardBtn3.Size = New System.Drawing.Size(125, 58)
        Me.JobcardBtn3.TabIndex = 22
        Me.JobcardBtn3.Text = "Job Card"
        Me.JobcardBtn3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.JobcardBtn3.UseVisualStyleBackColor = False
        '
        'ReceiptNoteBtn3
        '
        Me.ReceiptNoteBtn3.BackColor = System.Drawing.Color.DarkGreen
        Me.ReceiptNoteBtn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ReceiptNoteBtn3.FlatAppearance.BorderSize = 0
        Me.ReceiptNoteBtn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ReceiptNoteBtn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ReceiptNoteBtn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReceiptNoteBtn3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ReceiptNoteBtn3.ForeColor = System.Drawing.Color.White
        Me.ReceiptNoteBtn3.Image = CType(resources.GetObject("ReceiptNoteBtn3.Image"), System.Drawing.Image)
        Me.ReceiptNoteBtn3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReceiptNoteBtn3.Location = New System.Drawing.Point(410, 130)
        Me.ReceiptNoteBtn3.Name = "ReceiptNoteBtn3"
        Me.ReceiptNoteBtn3.Size = New System.Drawing.Size(125, 58)
        Me.ReceiptNoteBtn3.TabIndex = 21
        Me.ReceiptNoteBtn3.Text = "Receipt Note"
        InitializeTransactionLayout()
        InitializeSubMenuLayout()
        InitializeHeadSettingsLayout()
        InitializeLedgerLayout()
    End Sub

End Class
