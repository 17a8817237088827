Namespace Global.DordaFen
Partial Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label22 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WIP_Dashboard))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.WIPStagesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.WIPStagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.WIPStagesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.WIPStagesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByStatusBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByStatusBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AddStageButton = New System.Windows.Forms.Button()
        Me.EditStageBtn = New System.Windows.Forms.Button()
        Me.StageReOrderCheck = New System.Windows.Forms.CheckBox()
        Me.SaveSortOrder = New System.Windows.Forms.Button()
        Me.DeletStageBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.WIPCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StagePanel = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.UpdateStagesChk = New System.Windows.Forms.CheckBox()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.MSDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParyt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinDebitLedger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinCreditLedger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByMSBranchMSWIPRefToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSWIPRefToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSWIPRefToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSBranchMSWIPRefToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByPBToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSingProjectRefToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSingProjectRefToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByPBToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ProjectHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectRefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustomerMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectSupervaisor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectAssignedPersons = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectStatus = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ProjectCustomerAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectEndDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectDetails = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectEstimatedAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustom1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustom2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustom3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustom4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustom5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateModified = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectWIPCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.VoucherSummaryGrid = New System.Windows.Forms.DataGridView()
        Me.SMVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaryGrid = New System.Windows.Forms.DataGridView()
        Me.VcDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Voucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Party = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TransactionsBtn = New System.Windows.Forms.Button()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.WIPNotesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WIPNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ledger2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedVoucherType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FillByLedgerBranchWIPRefToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjectOrWIPRefToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectOrWIPRefToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedgerBranchWIPRefToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocalPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ByReceiveReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptFromCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountAllowedToCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteOffUncollectableBillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToPayPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountReceivedFromSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountAdjustmentJournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FundTransferContraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalesOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProformaInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocationTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpeningStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhysicalStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WIPLabel = New System.Windows.Forms.Label()
        Me.CutomerLBL = New System.Windows.Forms.Label()
        Me.DescriptionLBL = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WIPStagesTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ProjectHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.WIPCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter()
        Me.FillByStatusBranchWIPCategoryToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ProjBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjectWIPCategoryToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectWIPCategoryToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByStatusBranchWIPCategoryToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FillByProjectCustomerToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectCustomerToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectCustomerToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectCustomerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectCustomerMobileToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectCustomerMobileToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectCustomerMobileToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectCustomerMobileToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByProjectRefNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectRefNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectRefNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProjectRefNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByVBToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjVcNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjVcNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ProjBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByVBToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.WIPNotesTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPNotesTableAdapter()
        Me.FillByWIPNoBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.WIPNoteNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.WIPNoteNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.WIPNoteBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.WIPNoteBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByWIPNoBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Label22 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        CType(Me.WIPStagesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WIPStagesBindingNavigator.SuspendLayout()
        CType(Me.WIPStagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WIPStagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByStatusBranchToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.WIPCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StagePanel.SuspendLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSBranchMSWIPRefToolStrip.SuspendLayout()
        Me.FillByPBToolStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ProjectHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.VoucherSummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.WIPNotesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WIPNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.FillByLedgerBranchWIPRefToolStrip.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.FillByStatusBranchWIPCategoryToolStrip.SuspendLayout()
        Me.FillByProjectCustomerToolStrip.SuspendLayout()
        Me.FillByProjectCustomerMobileToolStrip.SuspendLayout()
        Me.FillByProjectRefNoToolStrip.SuspendLayout()
        Me.FillByVBToolStrip.SuspendLayout()
        Me.FillByWIPNoBranchToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(5, 32)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(63, 13)
        Label22.TabIndex = 4
        Label22.Text = "Description:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(5, 17)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(57, 13)
        Label24.TabIndex = 2
        Label24.Text = "Customer :"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(5, 2)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(51, 13)
        Label26.TabIndex = 0
        Label26.Text = "WIP No.:"
        '
        'WIPStagesBindingNavigator
        '
        Me.WIPStagesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.WIPStagesBindingNavigator.BindingSource = Me.WIPStagesBindingSource
        Me.WIPStagesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.WIPStagesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.WIPStagesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.WIPStagesBindingNavigatorSaveItem})
        Me.WIPStagesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.WIPStagesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.WIPStagesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.WIPStagesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.WIPStagesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.WIPStagesBindingNavigator.Name = "WIPStagesBindingNavigator"
        Me.WIPStagesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.WIPStagesBindingNavigator.Size = New System.Drawing.Size(1075, 25)
        Me.WIPStagesBindingNavigator.TabIndex = 0
        Me.WIPStagesBindingNavigator.Text = "BindingNavigator1"
        Me.WIPStagesBindingNavigator.Visible = False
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
        'WIPStagesBindingSource
        '
        Me.WIPStagesBindingSource.DataMember = "WIPStages"
        Me.WIPStagesBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'WIPStagesBindingNavigatorSaveItem
        '
        Me.WIPStagesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WIPStagesBindingNavigatorSaveItem.Image = CType(resources.GetObject("WIPStagesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.WIPStagesBindingNavigatorSaveItem.Name = "WIPStagesBindingNavigatorSaveItem"
        Me.WIPStagesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.WIPStagesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'WIPStagesDataGridView
        '
        Me.WIPStagesDataGridView.AllowUserToAddRows = False
        Me.WIPStagesDataGridView.AllowUserToDeleteRows = False
        Me.WIPStagesDataGridView.AutoGenerateColumns = False
        Me.WIPStagesDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.WIPStagesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WIPStagesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.WIPStagesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WIPStagesDataGridView.ColumnHeadersVisible = False
        Me.WIPStagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.WIPStagesDataGridView.DataSource = Me.WIPStagesBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WIPStagesDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.WIPStagesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WIPStagesDataGridView.Location = New System.Drawing.Point(0, 51)
        Me.WIPStagesDataGridView.Name = "WIPStagesDataGridView"
        Me.WIPStagesDataGridView.RowHeadersVisible = False
        Me.WIPStagesDataGridView.RowTemplate.Height = 40
        Me.WIPStagesDataGridView.Size = New System.Drawing.Size(258, 449)
        Me.WIPStagesDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "WIPStage"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Stage"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SortOrder"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Order"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'FillByStatusBranchToolStrip
        '
        Me.FillByStatusBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectStatusToolStripLabel, Me.ProjectStatusToolStripTextBox, Me.ProjBranchToolStripLabel, Me.ProjBranchToolStripTextBox, Me.FillByStatusBranchToolStripButton})
        Me.FillByStatusBranchToolStrip.Location = New System.Drawing.Point(274, 0)
        Me.FillByStatusBranchToolStrip.Name = "FillByStatusBranchToolStrip"
        Me.FillByStatusBranchToolStrip.Size = New System.Drawing.Size(809, 25)
        Me.FillByStatusBranchToolStrip.TabIndex = 3
        Me.FillByStatusBranchToolStrip.Text = "FillByStatusBranchToolStrip"
        Me.FillByStatusBranchToolStrip.Visible = False
        '
        'ProjectStatusToolStripLabel
        '
        Me.ProjectStatusToolStripLabel.Name = "ProjectStatusToolStripLabel"
        Me.ProjectStatusToolStripLabel.Size = New System.Drawing.Size(79, 22)
        Me.ProjectStatusToolStripLabel.Text = "ProjectStatus:"
        '
        'ProjectStatusToolStripTextBox
        '
        Me.ProjectStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectStatusToolStripTextBox.Name = "ProjectStatusToolStripTextBox"
        Me.ProjectStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ProjBranchToolStripLabel
        '
        Me.ProjBranchToolStripLabel.Name = "ProjBranchToolStripLabel"
        Me.ProjBranchToolStripLabel.Size = New System.Drawing.Size(68, 22)
        Me.ProjBranchToolStripLabel.Text = "ProjBranch:"
        '
        'ProjBranchToolStripTextBox
        '
        Me.ProjBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjBranchToolStripTextBox.Name = "ProjBranchToolStripTextBox"
        Me.ProjBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByStatusBranchToolStripButton
        '
        Me.FillByStatusBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByStatusBranchToolStripButton.Name = "FillByStatusBranchToolStripButton"
        Me.FillByStatusBranchToolStripButton.Size = New System.Drawing.Size(108, 22)
        Me.FillByStatusBranchToolStripButton.Text = "FillByStatusBranch"
        '
        'AddStageButton
        '
        Me.AddStageButton.BackColor = System.Drawing.Color.Teal
        Me.AddStageButton.FlatAppearance.BorderSize = 0
        Me.AddStageButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddStageButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddStageButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddStageButton.ForeColor = System.Drawing.Color.White
        Me.AddStageButton.Location = New System.Drawing.Point(5, 8)
        Me.AddStageButton.Name = "AddStageButton"
        Me.AddStageButton.Size = New System.Drawing.Size(38, 23)
        Me.AddStageButton.TabIndex = 4
        Me.AddStageButton.Text = "New"
        Me.AddStageButton.UseVisualStyleBackColor = False
        '
        'EditStageBtn
        '
        Me.EditStageBtn.BackColor = System.Drawing.Color.Teal
        Me.EditStageBtn.FlatAppearance.BorderSize = 0
        Me.EditStageBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.EditStageBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditStageBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditStageBtn.ForeColor = System.Drawing.Color.White
        Me.EditStageBtn.Location = New System.Drawing.Point(44, 8)
        Me.EditStageBtn.Name = "EditStageBtn"
        Me.EditStageBtn.Size = New System.Drawing.Size(38, 23)
        Me.EditStageBtn.TabIndex = 5
        Me.EditStageBtn.Text = "Edit"
        Me.EditStageBtn.UseVisualStyleBackColor = False
        '
        'StageReOrderCheck
        '
        Me.StageReOrderCheck.AutoSize = True
        Me.StageReOrderCheck.BackColor = System.Drawing.Color.Gainsboro
        Me.StageReOrderCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StageReOrderCheck.ForeColor = System.Drawing.Color.Black
        Me.StageReOrderCheck.Location = New System.Drawing.Point(188, 18)
        Me.StageReOrderCheck.Name = "StageReOrderCheck"
        Me.StageReOrderCheck.Size = New System.Drawing.Size(73, 17)
        Me.StageReOrderCheck.TabIndex = 6
        Me.StageReOrderCheck.Text = "Sort Stage"
        Me.StageReOrderCheck.UseVisualStyleBackColor = False
        '
        'SaveSortOrder
        '
        Me.SaveSortOrder.BackColor = System.Drawing.Color.Teal
        Me.SaveSortOrder.FlatAppearance.BorderSize = 0
        Me.SaveSortOrder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveSortOrder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveSortOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveSortOrder.ForeColor = System.Drawing.Color.White
        Me.SaveSortOrder.Location = New System.Drawing.Point(122, 8)
        Me.SaveSortOrder.Name = "SaveSortOrder"
        Me.SaveSortOrder.Size = New System.Drawing.Size(62, 23)
        Me.SaveSortOrder.TabIndex = 7
        Me.SaveSortOrder.Text = "Save"
        Me.SaveSortOrder.UseVisualStyleBackColor = False
        Me.SaveSortOrder.Visible = False
        '
        'DeletStageBtn
        '
        Me.DeletStageBtn.BackColor = System.Drawing.Color.Teal
        Me.DeletStageBtn.FlatAppearance.BorderSize = 0
        Me.DeletStageBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DeletStageBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeletStageBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeletStageBtn.ForeColor = System.Drawing.Color.White
        Me.DeletStageBtn.Location = New System.Drawing.Point(83, 8)
        Me.DeletStageBtn.Name = "DeletStageBtn"
        Me.DeletStageBtn.Size = New System.Drawing.Size(38, 23)
        Me.DeletStageBtn.TabIndex = 8
        Me.DeletStageBtn.Text = "Del"
        Me.DeletStageBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.DarkRed
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.Enabled = False
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteBtn.Location = New System.Drawing.Point(794, 3)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(52, 55)
        Me.DeleteBtn.TabIndex = 793
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.DarkGreen
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewBtn.Location = New System.Drawing.Point(632, 3)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(52, 55)
        Me.NewBtn.TabIndex = 791
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Indigo
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.Location = New System.Drawing.Point(686, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(52, 55)
        Me.Button7.TabIndex = 795
        Me.Button7.Text = "Attach"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1051, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(93, 33)
        Me.Button4.TabIndex = 796
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1141, 33)
        Me.MoveLbl.TabIndex = 797
        Me.MoveLbl.Text = "  Work In Progress"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(881, 676)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(105, 68)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1141, 616)
        Me.ShapeContainer1.TabIndex = 798
        Me.ShapeContainer1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.WIPStagesDataGridView)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.StagePanel)
        Me.Panel1.Location = New System.Drawing.Point(9, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(258, 567)
        Me.Panel1.TabIndex = 799
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.LinkLabel2)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 500)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(258, 29)
        Me.Panel9.TabIndex = 11
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(5, 7)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(90, 13)
        Me.LinkLabel2.TabIndex = 0
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Show All Satages"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.ComboBox1)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(258, 51)
        Me.Panel8.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(5, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(248, 24)
        Me.ComboBox1.TabIndex = 0
        '
        'WIPCategoryHeadBindingSource
        '
        Me.WIPCategoryHeadBindingSource.DataMember = "WIPCategoryHead"
        Me.WIPCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "WIP Category"
        '
        'StagePanel
        '
        Me.StagePanel.Controls.Add(Me.AddStageButton)
        Me.StagePanel.Controls.Add(Me.SaveSortOrder)
        Me.StagePanel.Controls.Add(Me.LinkLabel1)
        Me.StagePanel.Controls.Add(Me.DeletStageBtn)
        Me.StagePanel.Controls.Add(Me.EditStageBtn)
        Me.StagePanel.Controls.Add(Me.StageReOrderCheck)
        Me.StagePanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StagePanel.Location = New System.Drawing.Point(0, 529)
        Me.StagePanel.Name = "StagePanel"
        Me.StagePanel.Size = New System.Drawing.Size(258, 38)
        Me.StagePanel.TabIndex = 9
        Me.StagePanel.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(185, 5)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(71, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Wip Category"
        '
        'UpdateStagesChk
        '
        Me.UpdateStagesChk.AutoSize = True
        Me.UpdateStagesChk.Location = New System.Drawing.Point(1033, 47)
        Me.UpdateStagesChk.Name = "UpdateStagesChk"
        Me.UpdateStagesChk.Size = New System.Drawing.Size(97, 17)
        Me.UpdateStagesChk.TabIndex = 800
        Me.UpdateStagesChk.Text = "Update Stages"
        Me.UpdateStagesChk.UseVisualStyleBackColor = True
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSDate, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.MSParyt, Me.MSReference, Me.DataGridViewTextBoxColumn27})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(1166, 162)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(210, 117)
        Me.TransactionSingleTBLDataGridView.TabIndex = 0
        '
        'MSDate
        '
        Me.MSDate.DataPropertyName = "MSDate"
        Me.MSDate.HeaderText = "MSDate"
        Me.MSDate.Name = "MSDate"
        Me.MSDate.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MSVoucherName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MSParyt
        '
        Me.MSParyt.DataPropertyName = "MSParyt"
        Me.MSParyt.HeaderText = "MSParyt"
        Me.MSParyt.Name = "MSParyt"
        Me.MSParyt.ReadOnly = True
        '
        'MSReference
        '
        Me.MSReference.DataPropertyName = "MSReference"
        Me.MSReference.HeaderText = "MSReference"
        Me.MSReference.Name = "MSReference"
        Me.MSReference.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn27.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn109, Me.LedSinDebitLedger, Me.LedSinCreditLedger, Me.DataGridViewTextBoxColumn118})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(1166, 300)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(210, 147)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn110.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn106.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn109.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'LedSinDebitLedger
        '
        Me.LedSinDebitLedger.DataPropertyName = "LedSinDebitLedger"
        Me.LedSinDebitLedger.HeaderText = "LedSinDebitLedger"
        Me.LedSinDebitLedger.Name = "LedSinDebitLedger"
        '
        'LedSinCreditLedger
        '
        Me.LedSinCreditLedger.DataPropertyName = "LedSinCreditLedger"
        Me.LedSinCreditLedger.HeaderText = "LedSinCreditLedger"
        Me.LedSinCreditLedger.Name = "LedSinCreditLedger"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "LedSinAmount"
        Me.DataGridViewTextBoxColumn118.HeaderText = "LedSinAmount"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByMSBranchMSWIPRefToolStrip
        '
        Me.FillByMSBranchMSWIPRefToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSWIPRefToolStripLabel, Me.MSWIPRefToolStripTextBox, Me.FillByMSBranchMSWIPRefToolStripButton})
        Me.FillByMSBranchMSWIPRefToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByMSBranchMSWIPRefToolStrip.Name = "FillByMSBranchMSWIPRefToolStrip"
        Me.FillByMSBranchMSWIPRefToolStrip.Size = New System.Drawing.Size(1269, 25)
        Me.FillByMSBranchMSWIPRefToolStrip.TabIndex = 802
        Me.FillByMSBranchMSWIPRefToolStrip.Text = "FillByMSBranchMSWIPRefToolStrip"
        Me.FillByMSBranchMSWIPRefToolStrip.Visible = False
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
        'MSWIPRefToolStripLabel
        '
        Me.MSWIPRefToolStripLabel.Name = "MSWIPRefToolStripLabel"
        Me.MSWIPRefToolStripLabel.Size = New System.Drawing.Size(65, 22)
        Me.MSWIPRefToolStripLabel.Text = "MSWIPRef:"
        '
        'MSWIPRefToolStripTextBox
        '
        Me.MSWIPRefToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSWIPRefToolStripTextBox.Name = "MSWIPRefToolStripTextBox"
        Me.MSWIPRefToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSBranchMSWIPRefToolStripButton
        '
        Me.FillByMSBranchMSWIPRefToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSBranchMSWIPRefToolStripButton.Name = "FillByMSBranchMSWIPRefToolStripButton"
        Me.FillByMSBranchMSWIPRefToolStripButton.Size = New System.Drawing.Size(148, 22)
        Me.FillByMSBranchMSWIPRefToolStripButton.Text = "FillByMSBranchMSWIPRef"
        '
        'FillByPBToolStrip
        '
        Me.FillByPBToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSingProjectRefToolStripLabel, Me.LedSingProjectRefToolStripTextBox, Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.FillByPBToolStripButton})
        Me.FillByPBToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByPBToolStrip.Name = "FillByPBToolStrip"
        Me.FillByPBToolStrip.Size = New System.Drawing.Size(1269, 25)
        Me.FillByPBToolStrip.TabIndex = 803
        Me.FillByPBToolStrip.Text = "FillByPBToolStrip"
        Me.FillByPBToolStrip.Visible = False
        '
        'LedSingProjectRefToolStripLabel
        '
        Me.LedSingProjectRefToolStripLabel.Name = "LedSingProjectRefToolStripLabel"
        Me.LedSingProjectRefToolStripLabel.Size = New System.Drawing.Size(106, 22)
        Me.LedSingProjectRefToolStripLabel.Text = "LedSingProjectRef:"
        '
        'LedSingProjectRefToolStripTextBox
        '
        Me.LedSingProjectRefToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSingProjectRefToolStripTextBox.Name = "LedSingProjectRefToolStripTextBox"
        Me.LedSingProjectRefToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinBranchToolStripLabel
        '
        Me.LedSinBranchToolStripLabel.Name = "LedSinBranchToolStripLabel"
        Me.LedSinBranchToolStripLabel.Size = New System.Drawing.Size(82, 22)
        Me.LedSinBranchToolStripLabel.Text = "LedSinBranch:"
        '
        'LedSinBranchToolStripTextBox
        '
        Me.LedSinBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinBranchToolStripTextBox.Name = "LedSinBranchToolStripTextBox"
        Me.LedSinBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByPBToolStripButton
        '
        Me.FillByPBToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByPBToolStripButton.Name = "FillByPBToolStripButton"
        Me.FillByPBToolStripButton.Size = New System.Drawing.Size(53, 22)
        Me.FillByPBToolStripButton.Text = "FillByPB"
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.LightGray
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"WIP Number", "Job Ref", "Customer", "Mob Number"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(341, 13)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(123, 21)
        Me.ItemSearchModeComboBox.TabIndex = 806
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(49, 10)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(417, 28)
        Me.SearchText2.TabIndex = 0
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(6, 8)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(462, 32)
        Me.Button29.TabIndex = 807
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(273, 44)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(863, 564)
        Me.TabControl1.TabIndex = 808
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ProjectHeadDataGridView)
        Me.TabPage1.Controls.Add(Me.ItemSearchModeComboBox)
        Me.TabPage1.Controls.Add(Me.SearchText2)
        Me.TabPage1.Controls.Add(Me.Button29)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(855, 535)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "---    WIP    ---"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ProjectHeadDataGridView
        '
        Me.ProjectHeadDataGridView.AllowUserToAddRows = False
        Me.ProjectHeadDataGridView.AllowUserToDeleteRows = False
        Me.ProjectHeadDataGridView.AutoGenerateColumns = False
        Me.ProjectHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ProjectHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ProjectHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ProjectHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProjectHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.ProjectRefNo, Me.ProjectDescription, Me.ProjectCustomer, Me.ProjectCustomerMobile, Me.ProjectReference, Me.ProjectSupervaisor, Me.ProjectAssignedPersons, Me.ProjectStatus, Me.ProjectCustomerAddress, Me.ProjectLocation, Me.ProjectStartDate, Me.ProjectEndDate, Me.DataGridViewTextBoxColumn1, Me.ProjectDetails, Me.ProjectEstimatedAmount, Me.ProjectCustom1, Me.ProjectCustom2, Me.ProjectCustom3, Me.ProjectCustom4, Me.ProjectCustom5, Me.DateModified, Me.ProjectWIPCategory})
        Me.ProjectHeadDataGridView.DataSource = Me.ProjectHeadBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProjectHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.ProjectHeadDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProjectHeadDataGridView.Location = New System.Drawing.Point(3, 46)
        Me.ProjectHeadDataGridView.Name = "ProjectHeadDataGridView"
        Me.ProjectHeadDataGridView.ReadOnly = True
        Me.ProjectHeadDataGridView.RowHeadersVisible = False
        Me.ProjectHeadDataGridView.RowTemplate.Height = 30
        Me.ProjectHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProjectHeadDataGridView.Size = New System.Drawing.Size(849, 426)
        Me.ProjectHeadDataGridView.TabIndex = 808
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ProjVcNo"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn26.HeaderText = "WIP No."
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'ProjectRefNo
        '
        Me.ProjectRefNo.DataPropertyName = "ProjectRefNo"
        Me.ProjectRefNo.HeaderText = "Job Ref"
        Me.ProjectRefNo.Name = "ProjectRefNo"
        Me.ProjectRefNo.ReadOnly = True
        Me.ProjectRefNo.Width = 80
        '
        'ProjectDescription
        '
        Me.ProjectDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProjectDescription.DataPropertyName = "ProjectDescription"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectDescription.DefaultCellStyle = DataGridViewCellStyle3
        Me.ProjectDescription.HeaderText = "Description"
        Me.ProjectDescription.Name = "ProjectDescription"
        Me.ProjectDescription.ReadOnly = True
        '
        'ProjectCustomer
        '
        Me.ProjectCustomer.DataPropertyName = "ProjectCustomer"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectCustomer.DefaultCellStyle = DataGridViewCellStyle18
        Me.ProjectCustomer.HeaderText = "Customer"
        Me.ProjectCustomer.Name = "ProjectCustomer"
        Me.ProjectCustomer.ReadOnly = True
        Me.ProjectCustomer.Width = 200
        '
        'ProjectCustomerMobile
        '
        Me.ProjectCustomerMobile.DataPropertyName = "ProjectCustomerMobile"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectCustomerMobile.DefaultCellStyle = DataGridViewCellStyle19
        Me.ProjectCustomerMobile.HeaderText = "Mobile No"
        Me.ProjectCustomerMobile.Name = "ProjectCustomerMobile"
        Me.ProjectCustomerMobile.ReadOnly = True
        Me.ProjectCustomerMobile.Width = 80
        '
        'ProjectReference
        '
        Me.ProjectReference.DataPropertyName = "ProjectReference"
        Me.ProjectReference.HeaderText = "ProjectReference"
        Me.ProjectReference.Name = "ProjectReference"
        Me.ProjectReference.ReadOnly = True
        Me.ProjectReference.Visible = False
        Me.ProjectReference.Width = 120
        '
        'ProjectSupervaisor
        '
        Me.ProjectSupervaisor.DataPropertyName = "ProjectSupervaisor"
        Me.ProjectSupervaisor.HeaderText = "Supervisor"
        Me.ProjectSupervaisor.Name = "ProjectSupervaisor"
        Me.ProjectSupervaisor.ReadOnly = True
        Me.ProjectSupervaisor.Visible = False
        Me.ProjectSupervaisor.Width = 120
        '
        'ProjectAssignedPersons
        '
        Me.ProjectAssignedPersons.DataPropertyName = "ProjectAssignedPersons"
        Me.ProjectAssignedPersons.HeaderText = "Assigned Persons"
        Me.ProjectAssignedPersons.Name = "ProjectAssignedPersons"
        Me.ProjectAssignedPersons.ReadOnly = True
        Me.ProjectAssignedPersons.Visible = False
        Me.ProjectAssignedPersons.Width = 130
        '
        'ProjectStatus
        '
        Me.ProjectStatus.DataPropertyName = "ProjectStatus"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectStatus.DefaultCellStyle = DataGridViewCellStyle5
        Me.ProjectStatus.HeaderText = "Status"
        Me.ProjectStatus.Name = "ProjectStatus"
        Me.ProjectStatus.ReadOnly = True
        Me.ProjectStatus.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProjectStatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ProjectCustomerAddress
        '
        Me.ProjectCustomerAddress.DataPropertyName = "ProjectCustomerAddress"
        Me.ProjectCustomerAddress.HeaderText = "ProjectCustomerAddress"
        Me.ProjectCustomerAddress.Name = "ProjectCustomerAddress"
        Me.ProjectCustomerAddress.ReadOnly = True
        Me.ProjectCustomerAddress.Visible = False
        '
        'ProjectLocation
        '
        Me.ProjectLocation.DataPropertyName = "ProjectLocation"
        Me.ProjectLocation.HeaderText = "ProjectLocation"
        Me.ProjectLocation.Name = "ProjectLocation"
        Me.ProjectLocation.ReadOnly = True
        Me.ProjectLocation.Visible = False
        '
        'ProjectStartDate
        '
        Me.ProjectStartDate.DataPropertyName = "ProjectStartDate"
        Me.ProjectStartDate.HeaderText = "ProjectStartDate"
        Me.ProjectStartDate.Name = "ProjectStartDate"
        Me.ProjectStartDate.ReadOnly = True
        Me.ProjectStartDate.Visible = False
        '
        'ProjectEndDate
        '
        Me.ProjectEndDate.DataPropertyName = "ProjectEndDate"
        Me.ProjectEndDate.HeaderText = "ProjectEndDate"
        Me.ProjectEndDate.Name = "ProjectEndDate"
        Me.ProjectEndDate.ReadOnly = True
        Me.ProjectEndDate.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ProjectReference"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ProjectReference"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'ProjectDetails
        '
        Me.ProjectDetails.DataPropertyName = "ProjectDetails"
        Me.ProjectDetails.HeaderText = "ProjectDetails"
        Me.ProjectDetails.Name = "ProjectDetails"
        Me.ProjectDetails.ReadOnly = True
        Me.ProjectDetails.Visible = False
        '
        'ProjectEstimatedAmount
        '
        Me.ProjectEstimatedAmount.DataPropertyName = "ProjectEstimatedAmount"
        Me.ProjectEstimatedAmount.HeaderText = "ProjectEstimatedAmount"
        Me.ProjectEstimatedAmount.Name = "ProjectEstimatedAmount"
        Me.ProjectEstimatedAmount.ReadOnly = True
        Me.ProjectEstimatedAmount.Visible = False
        '
        'ProjectCustom1
        '
        Me.ProjectCustom1.DataPropertyName = "ProjectCustom1"
        Me.ProjectCustom1.HeaderText = "ProjectCustom1"
        Me.ProjectCustom1.Name = "ProjectCustom1"
        Me.ProjectCustom1.ReadOnly = True
        Me.ProjectCustom1.Visible = False
        '
        'ProjectCustom2
        '
        Me.ProjectCustom2.DataPropertyName = "ProjectCustom2"
        Me.ProjectCustom2.HeaderText = "ProjectCustom2"
        Me.ProjectCustom2.Name = "ProjectCustom2"
        Me.ProjectCustom2.ReadOnly = True
        Me.ProjectCustom2.Visible = False
        '
        'ProjectCustom3
        '
        Me.ProjectCustom3.DataPropertyName = "ProjectCustom3"
        Me.ProjectCustom3.HeaderText = "ProjectCustom3"
        Me.ProjectCustom3.Name = "ProjectCustom3"
        Me.ProjectCustom3.ReadOnly = True
        Me.ProjectCustom3.Visible = False
        '
        'ProjectCustom4
        '
        Me.ProjectCustom4.DataPropertyName = "ProjectCustom4"
        Me.ProjectCustom4.HeaderText = "ProjectCustom4"
        Me.ProjectCustom4.Name = "ProjectCustom4"
        Me.ProjectCustom4.ReadOnly = True
        Me.ProjectCustom4.Visible = False
        '
        'ProjectCustom5
        '
        Me.ProjectCustom5.DataPropertyName = "ProjectCustom5"
        Me.ProjectCustom5.HeaderText = "ProjectCustom5"
        Me.ProjectCustom5.Name = "ProjectCustom5"
        Me.ProjectCustom5.ReadOnly = True
        Me.ProjectCustom5.Visible = False
        '
        'DateModified
        '
        Me.DateModified.DataPropertyName = "DateModified"
        Me.DateModified.HeaderText = "Date Modified"
        Me.DateModified.Name = "DateModified"
        Me.DateModified.ReadOnly = True
        Me.DateModified.Width = 150
        '
        'ProjectWIPCategory
        '
        Me.ProjectWIPCategory.DataPropertyName = "ProjectWIPCategory"
        Me.ProjectWIPCategory.HeaderText = "ProjectWIPCategory"
        Me.ProjectWIPCategory.Name = "ProjectWIPCategory"
        Me.ProjectWIPCategory.ReadOnly = True
        Me.ProjectWIPCategory.Visible = False
        '
        'ProjectHeadBindingSource
        '
        Me.ProjectHeadBindingSource.DataMember = "ProjectHead"
        Me.ProjectHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.EditBtn)
        Me.Panel6.Controls.Add(Me.NewBtn)
        Me.Panel6.Controls.Add(Me.DeleteBtn)
        Me.Panel6.Controls.Add(Me.Button7)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(3, 472)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(849, 60)
        Me.Panel6.TabIndex = 809
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Navy
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(740, 3)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(52, 55)
        Me.EditBtn.TabIndex = 796
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.VoucherSummaryGrid)
        Me.TabPage2.Controls.Add(Me.SummaryGrid)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(855, 535)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "---   TRANSACTIONS   ---"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'VoucherSummaryGrid
        '
        Me.VoucherSummaryGrid.AllowUserToAddRows = False
        Me.VoucherSummaryGrid.AllowUserToDeleteRows = False
        Me.VoucherSummaryGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.VoucherSummaryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VoucherSummaryGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.VoucherSummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSummaryGrid.ColumnHeadersVisible = False
        Me.VoucherSummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMVoucher, Me.SMTotal})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VoucherSummaryGrid.DefaultCellStyle = DataGridViewCellStyle16
        Me.VoucherSummaryGrid.Location = New System.Drawing.Point(16, 320)
        Me.VoucherSummaryGrid.Name = "VoucherSummaryGrid"
        Me.VoucherSummaryGrid.ReadOnly = True
        Me.VoucherSummaryGrid.RowHeadersVisible = False
        Me.VoucherSummaryGrid.Size = New System.Drawing.Size(315, 146)
        Me.VoucherSummaryGrid.TabIndex = 808
        '
        'SMVoucher
        '
        Me.SMVoucher.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SMVoucher.HeaderText = "Voucher"
        Me.SMVoucher.Name = "SMVoucher"
        Me.SMVoucher.ReadOnly = True
        '
        'SMTotal
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        Me.SMTotal.DefaultCellStyle = DataGridViewCellStyle6
        Me.SMTotal.HeaderText = "Total"
        Me.SMTotal.Name = "SMTotal"
        Me.SMTotal.ReadOnly = True
        '
        'SummaryGrid
        '
        Me.SummaryGrid.AllowUserToAddRows = False
        Me.SummaryGrid.AllowUserToDeleteRows = False
        Me.SummaryGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SummaryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SummaryGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.SummaryGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VcDate, Me.Voucher, Me.Number, Me.Party, Me.Ref, Me.Amount})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SummaryGrid.DefaultCellStyle = DataGridViewCellStyle12
        Me.SummaryGrid.Location = New System.Drawing.Point(3, 3)
        Me.SummaryGrid.Name = "SummaryGrid"
        Me.SummaryGrid.ReadOnly = True
        Me.SummaryGrid.RowHeadersVisible = False
        Me.SummaryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SummaryGrid.Size = New System.Drawing.Size(849, 311)
        Me.SummaryGrid.TabIndex = 806
        '
        'VcDate
        '
        DataGridViewCellStyle13.Format = "d"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.VcDate.DefaultCellStyle = DataGridViewCellStyle13
        Me.VcDate.HeaderText = "Date"
        Me.VcDate.Name = "VcDate"
        Me.VcDate.ReadOnly = True
        Me.VcDate.Width = 90
        '
        'Voucher
        '
        Me.Voucher.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Voucher.HeaderText = "Voucher"
        Me.Voucher.Name = "Voucher"
        Me.Voucher.ReadOnly = True
        '
        'Number
        '
        Me.Number.HeaderText = "Number"
        Me.Number.Name = "Number"
        Me.Number.ReadOnly = True
        '
        'Party
        '
        Me.Party.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Party.HeaderText = "Party"
        Me.Party.Name = "Party"
        Me.Party.ReadOnly = True
        '
        'Ref
        '
        Me.Ref.HeaderText = "Ref"
        Me.Ref.Name = "Ref"
        Me.Ref.ReadOnly = True
        Me.Ref.Width = 200
        '
        'Amount
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle14
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TransactionsBtn)
        Me.Panel2.Controls.Add(Me.RefreshBtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 472)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(849, 60)
        Me.Panel2.TabIndex = 807
        '
        'TransactionsBtn
        '
        Me.TransactionsBtn.BackColor = System.Drawing.Color.Teal
        Me.TransactionsBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.TransactionsBtn.FlatAppearance.BorderSize = 0
        Me.TransactionsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TransactionsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TransactionsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransactionsBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransactionsBtn.ForeColor = System.Drawing.Color.White
        Me.TransactionsBtn.Image = CType(resources.GetObject("TransactionsBtn.Image"), System.Drawing.Image)
        Me.TransactionsBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TransactionsBtn.Location = New System.Drawing.Point(649, 2)
        Me.TransactionsBtn.Name = "TransactionsBtn"
        Me.TransactionsBtn.Size = New System.Drawing.Size(141, 55)
        Me.TransactionsBtn.TabIndex = 22376
        Me.TransactionsBtn.Text = "Transactions"
        Me.TransactionsBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TransactionsBtn.UseVisualStyleBackColor = False
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.RefreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RefreshBtn.FlatAppearance.BorderSize = 0
        Me.RefreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.RefreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Image = CType(resources.GetObject("RefreshBtn.Image"), System.Drawing.Image)
        Me.RefreshBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RefreshBtn.Location = New System.Drawing.Point(791, 2)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(55, 55)
        Me.RefreshBtn.TabIndex = 22377
        Me.RefreshBtn.Text = "Refresh"
        Me.RefreshBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.WIPNotesDataGridView)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(855, 535)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "---   NOTES   ---"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'WIPNotesDataGridView
        '
        Me.WIPNotesDataGridView.AllowUserToAddRows = False
        Me.WIPNotesDataGridView.AllowUserToDeleteRows = False
        Me.WIPNotesDataGridView.AutoGenerateColumns = False
        Me.WIPNotesDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.WIPNotesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WIPNotesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.WIPNotesDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.WIPNotesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WIPNotesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn28})
        Me.WIPNotesDataGridView.DataSource = Me.WIPNotesBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WIPNotesDataGridView.DefaultCellStyle = DataGridViewCellStyle15
        Me.WIPNotesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WIPNotesDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.WIPNotesDataGridView.Name = "WIPNotesDataGridView"
        Me.WIPNotesDataGridView.ReadOnly = True
        Me.WIPNotesDataGridView.RowHeadersVisible = False
        Me.WIPNotesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WIPNotesDataGridView.Size = New System.Drawing.Size(849, 469)
        Me.WIPNotesDataGridView.TabIndex = 808
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "WIPNoteNo"
        Me.DataGridViewTextBoxColumn16.HeaderText = "WIP No."
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "WIPNoteDatetime"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 175
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "WIPNoteUser"
        Me.DataGridViewTextBoxColumn19.HeaderText = "User"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "WIPNoteAction"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "WIPNoteDetails"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'WIPNotesBindingSource
        '
        Me.WIPNotesBindingSource.DataMember = "WIPNotes"
        Me.WIPNotesBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 472)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(849, 60)
        Me.Panel3.TabIndex = 808
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(791, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 55)
        Me.Button3.TabIndex = 22379
        Me.Button3.Text = "Refresh"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(855, 535)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "---   STATEMENT   ---"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Ledger2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.LedVoucherType, Me.LedID})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.LedgerMainTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.RowTemplate.Height = 26
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(849, 469)
        Me.LedgerMainTBLDataGridView.TabIndex = 809
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedDate"
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn22.HeaderText = "StatementDt"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ChqueDate"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Chq No."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Vc No."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 75
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'Ledger2
        '
        Me.Ledger2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Ledger2.DataPropertyName = "Ledger2"
        Me.Ledger2.HeaderText = "Ledger"
        Me.Ledger2.MinimumWidth = 100
        Me.Ledger2.Name = "Ledger2"
        Me.Ledger2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn11.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedDr"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn12.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedCr"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn13.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedBalance"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn14.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'LedVoucherType
        '
        Me.LedVoucherType.DataPropertyName = "LedVoucherType"
        Me.LedVoucherType.HeaderText = "LedVoucherType"
        Me.LedVoucherType.Name = "LedVoucherType"
        Me.LedVoucherType.ReadOnly = True
        Me.LedVoucherType.Visible = False
        '
        'LedID
        '
        Me.LedID.DataPropertyName = "LedID"
        Me.LedID.HeaderText = "LedID"
        Me.LedID.Name = "LedID"
        Me.LedID.ReadOnly = True
        Me.LedID.Visible = False
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(3, 472)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(849, 60)
        Me.Panel4.TabIndex = 808
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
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
        Me.Button1.Location = New System.Drawing.Point(791, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 55)
        Me.Button1.TabIndex = 22378
        Me.Button1.Text = "Refresh"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(855, 535)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "---   PROFIT ANALYSIS   ---"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(351, 205)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 25)
        Me.Label1.TabIndex = 809
        Me.Label1.Text = "Coming Soon.."
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(3, 472)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(849, 60)
        Me.Panel5.TabIndex = 808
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
        Me.Button2.Location = New System.Drawing.Point(791, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 55)
        Me.Button2.TabIndex = 22379
        Me.Button2.Text = "Refresh"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'FillByLedgerBranchWIPRefToolStrip
        '
        Me.FillByLedgerBranchWIPRefToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel, Me.LedLedgerNameToolStripTextBox, Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.ProjectOrWIPRefToolStripLabel, Me.ProjectOrWIPRefToolStripTextBox, Me.FillByLedgerBranchWIPRefToolStripButton})
        Me.FillByLedgerBranchWIPRefToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByLedgerBranchWIPRefToolStrip.Name = "FillByLedgerBranchWIPRefToolStrip"
        Me.FillByLedgerBranchWIPRefToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByLedgerBranchWIPRefToolStrip.TabIndex = 809
        Me.FillByLedgerBranchWIPRefToolStrip.Text = "FillByLedgerBranchWIPRefToolStrip"
        Me.FillByLedgerBranchWIPRefToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel
        '
        Me.LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel"
        Me.LedLedgerNameToolStripLabel.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox
        '
        Me.LedLedgerNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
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
        'ProjectOrWIPRefToolStripLabel
        '
        Me.ProjectOrWIPRefToolStripLabel.Name = "ProjectOrWIPRefToolStripLabel"
        Me.ProjectOrWIPRefToolStripLabel.Size = New System.Drawing.Size(98, 22)
        Me.ProjectOrWIPRefToolStripLabel.Text = "ProjectOrWIPRef:"
        '
        'ProjectOrWIPRefToolStripTextBox
        '
        Me.ProjectOrWIPRefToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectOrWIPRefToolStripTextBox.Name = "ProjectOrWIPRefToolStripTextBox"
        Me.ProjectOrWIPRefToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedgerBranchWIPRefToolStripButton
        '
        Me.FillByLedgerBranchWIPRefToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedgerBranchWIPRefToolStripButton.Name = "FillByLedgerBranchWIPRefToolStripButton"
        Me.FillByLedgerBranchWIPRefToolStripButton.Size = New System.Drawing.Size(150, 22)
        Me.FillByLedgerBranchWIPRefToolStripButton.Text = "FillByLedgerBranchWIPRef"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesToolStripMenuItem, Me.CashMemoToolStripMenuItem, Me.ServiceRegisterToolStripMenuItem, Me.POSToolStripMenuItem, Me.SalesReturnToolStripMenuItem, Me.ToolStripSeparator1, Me.PurchaseToolStripMenuItem, Me.LocalPurchaseToolStripMenuItem, Me.PurchaseReturnToolStripMenuItem, Me.ToolStripSeparator2, Me.ByReceiveReceiptToolStripMenuItem, Me.ToPayPaymentToolStripMenuItem, Me.AccountAdjustmentJournalToolStripMenuItem, Me.FundTransferContraToolStripMenuItem, Me.ToolStripSeparator4, Me.SalesOrderToolStripMenuItem, Me.QuotationToolStripMenuItem, Me.PurchaseOrderToolStripMenuItem, Me.ReceiptNoteToolStripMenuItem, Me.DeliveryNoteToolStripMenuItem, Me.ProformaInvoiceToolStripMenuItem, Me.ProductionToolStripMenuItem, Me.JobCardToolStripMenuItem, Me.StockTransferToolStripMenuItem, Me.LocationTransferToolStripMenuItem, Me.ToolStripSeparator3, Me.OpeningStockToolStripMenuItem, Me.StockAdjustmentINToolStripMenuItem, Me.StockAdjustmentOUTToolStripMenuItem, Me.PhysicalStockToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(196, 600)
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SalesToolStripMenuItem.Text = "Sales"
        '
        'CashMemoToolStripMenuItem
        '
        Me.CashMemoToolStripMenuItem.Name = "CashMemoToolStripMenuItem"
        Me.CashMemoToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CashMemoToolStripMenuItem.Text = ">>> Cash Memo"
        '
        'ServiceRegisterToolStripMenuItem
        '
        Me.ServiceRegisterToolStripMenuItem.Name = "ServiceRegisterToolStripMenuItem"
        Me.ServiceRegisterToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ServiceRegisterToolStripMenuItem.Text = ">>> Service Register"
        '
        'POSToolStripMenuItem
        '
        Me.POSToolStripMenuItem.Name = "POSToolStripMenuItem"
        Me.POSToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.POSToolStripMenuItem.Text = ">>> POS"
        '
        'SalesReturnToolStripMenuItem
        '
        Me.SalesReturnToolStripMenuItem.Name = "SalesReturnToolStripMenuItem"
        Me.SalesReturnToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SalesReturnToolStripMenuItem.Text = "Sales Return"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(192, 6)
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'LocalPurchaseToolStripMenuItem
        '
        Me.LocalPurchaseToolStripMenuItem.Name = "LocalPurchaseToolStripMenuItem"
        Me.LocalPurchaseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.LocalPurchaseToolStripMenuItem.Text = ">>> Local Purchase"
        '
        'PurchaseReturnToolStripMenuItem
        '
        Me.PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem"
        Me.PurchaseReturnToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PurchaseReturnToolStripMenuItem.Text = "Purchase Return"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(192, 6)
        '
        'ByReceiveReceiptToolStripMenuItem
        '
        Me.ByReceiveReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem, Me.ReceiptFromCustomersToolStripMenuItem, Me.DiscountAllowedToCustomersToolStripMenuItem, Me.WriteOffUncollectableBillsToolStripMenuItem})
        Me.ByReceiveReceiptToolStripMenuItem.Name = "ByReceiveReceiptToolStripMenuItem"
        Me.ByReceiveReceiptToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ByReceiveReceiptToolStripMenuItem.Text = "By Receive - Receipt"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'ReceiptFromCustomersToolStripMenuItem
        '
        Me.ReceiptFromCustomersToolStripMenuItem.Name = "ReceiptFromCustomersToolStripMenuItem"
        Me.ReceiptFromCustomersToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ReceiptFromCustomersToolStripMenuItem.Text = "Receipt From Customers"
        '
        'DiscountAllowedToCustomersToolStripMenuItem
        '
        Me.DiscountAllowedToCustomersToolStripMenuItem.Name = "DiscountAllowedToCustomersToolStripMenuItem"
        Me.DiscountAllowedToCustomersToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.DiscountAllowedToCustomersToolStripMenuItem.Text = "Discount Allowed To Customers"
        '
        'WriteOffUncollectableBillsToolStripMenuItem
        '
        Me.WriteOffUncollectableBillsToolStripMenuItem.Name = "WriteOffUncollectableBillsToolStripMenuItem"
        Me.WriteOffUncollectableBillsToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.WriteOffUncollectableBillsToolStripMenuItem.Text = "Write Off Uncollectable Bills"
        '
        'ToPayPaymentToolStripMenuItem
        '
        Me.ToPayPaymentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentToolStripMenuItem, Me.PaymentToSuppliersToolStripMenuItem, Me.DiscountReceivedFromSuppliersToolStripMenuItem})
        Me.ToPayPaymentToolStripMenuItem.Name = "ToPayPaymentToolStripMenuItem"
        Me.ToPayPaymentToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ToPayPaymentToolStripMenuItem.Text = "To Pay - Payment"
        '
        'PaymentToolStripMenuItem
        '
        Me.PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem"
        Me.PaymentToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.PaymentToolStripMenuItem.Text = "Payment"
        '
        'PaymentToSuppliersToolStripMenuItem
        '
        Me.PaymentToSuppliersToolStripMenuItem.Name = "PaymentToSuppliersToolStripMenuItem"
        Me.PaymentToSuppliersToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.PaymentToSuppliersToolStripMenuItem.Text = "Payment To Suppliers"
        '
        'DiscountReceivedFromSuppliersToolStripMenuItem
        '
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Name = "DiscountReceivedFromSuppliersToolStripMenuItem"
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Text = "Discount Received From Suppliers"
        '
        'AccountAdjustmentJournalToolStripMenuItem
        '
        Me.AccountAdjustmentJournalToolStripMenuItem.Name = "AccountAdjustmentJournalToolStripMenuItem"
        Me.AccountAdjustmentJournalToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AccountAdjustmentJournalToolStripMenuItem.Text = "Journal"
        '
        'FundTransferContraToolStripMenuItem
        '
        Me.FundTransferContraToolStripMenuItem.Name = "FundTransferContraToolStripMenuItem"
        Me.FundTransferContraToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.FundTransferContraToolStripMenuItem.Text = "Fund Transfer - Contra"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(192, 6)
        '
        'SalesOrderToolStripMenuItem
        '
        Me.SalesOrderToolStripMenuItem.Name = "SalesOrderToolStripMenuItem"
        Me.SalesOrderToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SalesOrderToolStripMenuItem.Text = "Sales Order"
        '
        'QuotationToolStripMenuItem
        '
        Me.QuotationToolStripMenuItem.Name = "QuotationToolStripMenuItem"
        Me.QuotationToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.QuotationToolStripMenuItem.Text = "Quotation"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Order"
        '
        'ReceiptNoteToolStripMenuItem
        '
        Me.ReceiptNoteToolStripMenuItem.Name = "ReceiptNoteToolStripMenuItem"
        Me.ReceiptNoteToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ReceiptNoteToolStripMenuItem.Text = "Receipt Note"
        '
        'DeliveryNoteToolStripMenuItem
        '
        Me.DeliveryNoteToolStripMenuItem.Name = "DeliveryNoteToolStripMenuItem"
        Me.DeliveryNoteToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.DeliveryNoteToolStripMenuItem.Text = "Delivery Note"
        '
        'ProformaInvoiceToolStripMenuItem
        '
        Me.ProformaInvoiceToolStripMenuItem.Name = "ProformaInvoiceToolStripMenuItem"
        Me.ProformaInvoiceToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ProformaInvoiceToolStripMenuItem.Text = "Proforma Invoice"
        '
        'ProductionToolStripMenuItem
        '
        Me.ProductionToolStripMenuItem.Name = "ProductionToolStripMenuItem"
        Me.ProductionToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ProductionToolStripMenuItem.Text = "Production"
        '
        'JobCardToolStripMenuItem
        '
        Me.JobCardToolStripMenuItem.Name = "JobCardToolStripMenuItem"
        Me.JobCardToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.JobCardToolStripMenuItem.Text = "Job Card"
        '
        'StockTransferToolStripMenuItem
        '
        Me.StockTransferToolStripMenuItem.Name = "StockTransferToolStripMenuItem"
        Me.StockTransferToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.StockTransferToolStripMenuItem.Text = "Stock Transfer"
        '
        'LocationTransferToolStripMenuItem
        '
        Me.LocationTransferToolStripMenuItem.Name = "LocationTransferToolStripMenuItem"
        Me.LocationTransferToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.LocationTransferToolStripMenuItem.Text = "Location Transfer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(192, 6)
        '
        'OpeningStockToolStripMenuItem
        '
        Me.OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem"
        Me.OpeningStockToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        '
        'StockAdjustmentINToolStripMenuItem
        '
        Me.StockAdjustmentINToolStripMenuItem.Name = "StockAdjustmentINToolStripMenuItem"
        Me.StockAdjustmentINToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.StockAdjustmentINToolStripMenuItem.Text = "Stock Adjustment IN"
        '
        'StockAdjustmentOUTToolStripMenuItem
        '
        Me.StockAdjustmentOUTToolStripMenuItem.Name = "StockAdjustmentOUTToolStripMenuItem"
        Me.StockAdjustmentOUTToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.StockAdjustmentOUTToolStripMenuItem.Text = "Stock Adjustment OUT"
        '
        'PhysicalStockToolStripMenuItem
        '
        Me.PhysicalStockToolStripMenuItem.Name = "PhysicalStockToolStripMenuItem"
        Me.PhysicalStockToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PhysicalStockToolStripMenuItem.Text = "Physical Stock"
        '
        'WIPLabel
        '
        Me.WIPLabel.Location = New System.Drawing.Point(70, 2)
        Me.WIPLabel.Name = "WIPLabel"
        Me.WIPLabel.Size = New System.Drawing.Size(542, 13)
        Me.WIPLabel.TabIndex = 810
        '
        'CutomerLBL
        '
        Me.CutomerLBL.Location = New System.Drawing.Point(70, 17)
        Me.CutomerLBL.Name = "CutomerLBL"
        Me.CutomerLBL.Size = New System.Drawing.Size(542, 13)
        Me.CutomerLBL.TabIndex = 811
        '
        'DescriptionLBL
        '
        Me.DescriptionLBL.Location = New System.Drawing.Point(70, 32)
        Me.DescriptionLBL.Name = "DescriptionLBL"
        Me.DescriptionLBL.Size = New System.Drawing.Size(542, 13)
        Me.DescriptionLBL.TabIndex = 812
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Label22)
        Me.Panel7.Controls.Add(Label24)
        Me.Panel7.Controls.Add(Label26)
        Me.Panel7.Controls.Add(Me.DescriptionLBL)
        Me.Panel7.Controls.Add(Me.CutomerLBL)
        Me.Panel7.Controls.Add(Me.WIPLabel)
        Me.Panel7.Location = New System.Drawing.Point(286, 546)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(620, 51)
        Me.Panel7.TabIndex = 813
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'WIPStagesTableAdapter
        '
        Me.WIPStagesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.ChartOfAccountsTableAdapter = Nothing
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
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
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
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PandLVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.PRAttendanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.PREmployeeTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Me.ProjectHeadTableAdapter
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SectionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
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
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Me.WIPStagesTableAdapter
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'ProjectHeadTableAdapter
        '
        Me.ProjectHeadTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'WIPCategoryHeadTableAdapter
        '
        Me.WIPCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'FillByStatusBranchWIPCategoryToolStrip
        '
        Me.FillByStatusBranchWIPCategoryToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectStatusToolStripLabel1, Me.ProjectStatusToolStripTextBox1, Me.ProjBranchToolStripLabel1, Me.ProjBranchToolStripTextBox1, Me.ProjectWIPCategoryToolStripLabel, Me.ProjectWIPCategoryToolStripTextBox, Me.FillByStatusBranchWIPCategoryToolStripButton})
        Me.FillByStatusBranchWIPCategoryToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByStatusBranchWIPCategoryToolStrip.Name = "FillByStatusBranchWIPCategoryToolStrip"
        Me.FillByStatusBranchWIPCategoryToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByStatusBranchWIPCategoryToolStrip.TabIndex = 814
        Me.FillByStatusBranchWIPCategoryToolStrip.Text = "FillByStatusBranchWIPCategoryToolStrip"
        Me.FillByStatusBranchWIPCategoryToolStrip.Visible = False
        '
        'ProjectStatusToolStripLabel1
        '
        Me.ProjectStatusToolStripLabel1.Name = "ProjectStatusToolStripLabel1"
        Me.ProjectStatusToolStripLabel1.Size = New System.Drawing.Size(79, 22)
        Me.ProjectStatusToolStripLabel1.Text = "ProjectStatus:"
        '
        'ProjectStatusToolStripTextBox1
        '
        Me.ProjectStatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectStatusToolStripTextBox1.Name = "ProjectStatusToolStripTextBox1"
        Me.ProjectStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ProjBranchToolStripLabel1
        '
        Me.ProjBranchToolStripLabel1.Name = "ProjBranchToolStripLabel1"
        Me.ProjBranchToolStripLabel1.Size = New System.Drawing.Size(68, 22)
        Me.ProjBranchToolStripLabel1.Text = "ProjBranch:"
        '
        'ProjBranchToolStripTextBox1
        '
        Me.ProjBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjBranchToolStripTextBox1.Name = "ProjBranchToolStripTextBox1"
        Me.ProjBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ProjectWIPCategoryToolStripLabel
        '
        Me.ProjectWIPCategoryToolStripLabel.Name = "ProjectWIPCategoryToolStripLabel"
        Me.ProjectWIPCategoryToolStripLabel.Size = New System.Drawing.Size(116, 22)
        Me.ProjectWIPCategoryToolStripLabel.Text = "ProjectWIPCategory:"
        '
        'ProjectWIPCategoryToolStripTextBox
        '
        Me.ProjectWIPCategoryToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectWIPCategoryToolStripTextBox.Name = "ProjectWIPCategoryToolStripTextBox"
        Me.ProjectWIPCategoryToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByStatusBranchWIPCategoryToolStripButton
        '
        Me.FillByStatusBranchWIPCategoryToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByStatusBranchWIPCategoryToolStripButton.Name = "FillByStatusBranchWIPCategoryToolStripButton"
        Me.FillByStatusBranchWIPCategoryToolStripButton.Size = New System.Drawing.Size(177, 22)
        Me.FillByStatusBranchWIPCategoryToolStripButton.Text = "FillByStatusBranchWIPCategory"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'FillByProjectCustomerToolStrip
        '
        Me.FillByProjectCustomerToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectCustomerToolStripLabel, Me.ProjectCustomerToolStripTextBox, Me.FillByProjectCustomerToolStripButton})
        Me.FillByProjectCustomerToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByProjectCustomerToolStrip.Name = "FillByProjectCustomerToolStrip"
        Me.FillByProjectCustomerToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByProjectCustomerToolStrip.TabIndex = 815
        Me.FillByProjectCustomerToolStrip.Text = "FillByProjectCustomerToolStrip"
        Me.FillByProjectCustomerToolStrip.Visible = False
        '
        'ProjectCustomerToolStripLabel
        '
        Me.ProjectCustomerToolStripLabel.Name = "ProjectCustomerToolStripLabel"
        Me.ProjectCustomerToolStripLabel.Size = New System.Drawing.Size(99, 22)
        Me.ProjectCustomerToolStripLabel.Text = "ProjectCustomer:"
        '
        'ProjectCustomerToolStripTextBox
        '
        Me.ProjectCustomerToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectCustomerToolStripTextBox.Name = "ProjectCustomerToolStripTextBox"
        Me.ProjectCustomerToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByProjectCustomerToolStripButton
        '
        Me.FillByProjectCustomerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByProjectCustomerToolStripButton.Name = "FillByProjectCustomerToolStripButton"
        Me.FillByProjectCustomerToolStripButton.Size = New System.Drawing.Size(128, 22)
        Me.FillByProjectCustomerToolStripButton.Text = "FillByProjectCustomer"
        '
        'FillByProjectCustomerMobileToolStrip
        '
        Me.FillByProjectCustomerMobileToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectCustomerMobileToolStripLabel, Me.ProjectCustomerMobileToolStripTextBox, Me.FillByProjectCustomerMobileToolStripButton})
        Me.FillByProjectCustomerMobileToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByProjectCustomerMobileToolStrip.Name = "FillByProjectCustomerMobileToolStrip"
        Me.FillByProjectCustomerMobileToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByProjectCustomerMobileToolStrip.TabIndex = 816
        Me.FillByProjectCustomerMobileToolStrip.Text = "FillByProjectCustomerMobileToolStrip"
        Me.FillByProjectCustomerMobileToolStrip.Visible = False
        '
        'ProjectCustomerMobileToolStripLabel
        '
        Me.ProjectCustomerMobileToolStripLabel.Name = "ProjectCustomerMobileToolStripLabel"
        Me.ProjectCustomerMobileToolStripLabel.Size = New System.Drawing.Size(136, 22)
        Me.ProjectCustomerMobileToolStripLabel.Text = "ProjectCustomerMobile:"
        '
        'ProjectCustomerMobileToolStripTextBox
        '
        Me.ProjectCustomerMobileToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectCustomerMobileToolStripTextBox.Name = "ProjectCustomerMobileToolStripTextBox"
        Me.ProjectCustomerMobileToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByProjectCustomerMobileToolStripButton
        '
        Me.FillByProjectCustomerMobileToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByProjectCustomerMobileToolStripButton.Name = "FillByProjectCustomerMobileToolStripButton"
        Me.FillByProjectCustomerMobileToolStripButton.Size = New System.Drawing.Size(165, 22)
        Me.FillByProjectCustomerMobileToolStripButton.Text = "FillByProjectCustomerMobile"
        '
        'FillByProjectRefNoToolStrip
        '
        Me.FillByProjectRefNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectRefNoToolStripLabel, Me.ProjectRefNoToolStripTextBox, Me.FillByProjectRefNoToolStripButton})
        Me.FillByProjectRefNoToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByProjectRefNoToolStrip.Name = "FillByProjectRefNoToolStrip"
        Me.FillByProjectRefNoToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByProjectRefNoToolStrip.TabIndex = 817
        Me.FillByProjectRefNoToolStrip.Text = "FillByProjectRefNoToolStrip"
        Me.FillByProjectRefNoToolStrip.Visible = False
        '
        'ProjectRefNoToolStripLabel
        '
        Me.ProjectRefNoToolStripLabel.Name = "ProjectRefNoToolStripLabel"
        Me.ProjectRefNoToolStripLabel.Size = New System.Drawing.Size(80, 22)
        Me.ProjectRefNoToolStripLabel.Text = "ProjectRefNo:"
        '
        'ProjectRefNoToolStripTextBox
        '
        Me.ProjectRefNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectRefNoToolStripTextBox.Name = "ProjectRefNoToolStripTextBox"
        Me.ProjectRefNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByProjectRefNoToolStripButton
        '
        Me.FillByProjectRefNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByProjectRefNoToolStripButton.Name = "FillByProjectRefNoToolStripButton"
        Me.FillByProjectRefNoToolStripButton.Size = New System.Drawing.Size(109, 22)
        Me.FillByProjectRefNoToolStripButton.Text = "FillByProjectRefNo"
        '
        'FillByVBToolStrip
        '
        Me.FillByVBToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjVcNoToolStripLabel, Me.ProjVcNoToolStripTextBox, Me.ProjBranchToolStripLabel2, Me.ProjBranchToolStripTextBox2, Me.FillByVBToolStripButton})
        Me.FillByVBToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByVBToolStrip.Name = "FillByVBToolStrip"
        Me.FillByVBToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByVBToolStrip.TabIndex = 818
        Me.FillByVBToolStrip.Text = "FillByVBToolStrip"
        Me.FillByVBToolStrip.Visible = False
        '
        'ProjVcNoToolStripLabel
        '
        Me.ProjVcNoToolStripLabel.Name = "ProjVcNoToolStripLabel"
        Me.ProjVcNoToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.ProjVcNoToolStripLabel.Text = "ProjVcNo:"
        '
        'ProjVcNoToolStripTextBox
        '
        Me.ProjVcNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjVcNoToolStripTextBox.Name = "ProjVcNoToolStripTextBox"
        Me.ProjVcNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ProjBranchToolStripLabel2
        '
        Me.ProjBranchToolStripLabel2.Name = "ProjBranchToolStripLabel2"
        Me.ProjBranchToolStripLabel2.Size = New System.Drawing.Size(68, 22)
        Me.ProjBranchToolStripLabel2.Text = "ProjBranch:"
        '
        'ProjBranchToolStripTextBox2
        '
        Me.ProjBranchToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjBranchToolStripTextBox2.Name = "ProjBranchToolStripTextBox2"
        Me.ProjBranchToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'FillByVBToolStripButton
        '
        Me.FillByVBToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByVBToolStripButton.Name = "FillByVBToolStripButton"
        Me.FillByVBToolStripButton.Size = New System.Drawing.Size(53, 22)
        Me.FillByVBToolStripButton.Text = "FillByVB"
        '
        'WIPNotesTableAdapter
        '
        Me.WIPNotesTableAdapter.ClearBeforeFill = True
        '
        'FillByWIPNoBranchToolStrip
        '
        Me.FillByWIPNoBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WIPNoteNoToolStripLabel, Me.WIPNoteNoToolStripTextBox, Me.WIPNoteBranchToolStripLabel, Me.WIPNoteBranchToolStripTextBox, Me.FillByWIPNoBranchToolStripButton})
        Me.FillByWIPNoBranchToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByWIPNoBranchToolStrip.Name = "FillByWIPNoBranchToolStrip"
        Me.FillByWIPNoBranchToolStrip.Size = New System.Drawing.Size(1396, 25)
        Me.FillByWIPNoBranchToolStrip.TabIndex = 819
        Me.FillByWIPNoBranchToolStrip.Text = "FillByWIPNoBranchToolStrip"
        Me.FillByWIPNoBranchToolStrip.Visible = False
        '
        'WIPNoteNoToolStripLabel
        '
        Me.WIPNoteNoToolStripLabel.Name = "WIPNoteNoToolStripLabel"
        Me.WIPNoteNoToolStripLabel.Size = New System.Drawing.Size(73, 22)
        Me.WIPNoteNoToolStripLabel.Text = "WIPNoteNo:"
        '
        'WIPNoteNoToolStripTextBox
        '
        Me.WIPNoteNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.WIPNoteNoToolStripTextBox.Name = "WIPNoteNoToolStripTextBox"
        Me.WIPNoteNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'WIPNoteBranchToolStripLabel
        '
        Me.WIPNoteBranchToolStripLabel.Name = "WIPNoteBranchToolStripLabel"
        Me.WIPNoteBranchToolStripLabel.Size = New System.Drawing.Size(94, 22)
        Me.WIPNoteBranchToolStripLabel.Text = "WIPNoteBranch:"
        '
        'WIPNoteBranchToolStripTextBox
        '
        Me.WIPNoteBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.WIPNoteBranchToolStripTextBox.Name = "WIPNoteBranchToolStripTextBox"
        Me.WIPNoteBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByWIPNoBranchToolStripButton
        '
        Me.FillByWIPNoBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByWIPNoBranchToolStripButton.Name = "FillByWIPNoBranchToolStripButton"
        Me.FillByWIPNoBranchToolStripButton.Size = New System.Drawing.Size(113, 22)
        Me.FillByWIPNoBranchToolStripButton.Text = "FillByWIPNoBranch"
        '
        'WIP_Dashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1141, 616)
        Me.Controls.Add(Me.FillByWIPNoBranchToolStrip)
        Me.Controls.Add(Me.FillByStatusBranchWIPCategoryToolStrip)
        Me.Controls.Add(Me.FillByProjectCustomerToolStrip)
        Me.Controls.Add(Me.FillByProjectCustomerMobileToolStrip)
        Me.Controls.Add(Me.FillByProjectRefNoToolStrip)
        Me.Controls.Add(Me.FillByVBToolStrip)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.UpdateStagesChk)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.WIPStagesBindingNavigator)
        Me.Controls.Add(Me.FillByStatusBranchToolStrip)
        Me.Controls.Add(Me.FillByMSBranchMSWIPRefToolStrip)
        Me.Controls.Add(Me.FillByPBToolStrip)
        Me.Controls.Add(Me.FillByLedgerBranchWIPRefToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WIP_Dashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WIP_Dashboard"
        CType(Me.WIPStagesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WIPStagesBindingNavigator.ResumeLayout(False)
        Me.WIPStagesBindingNavigator.PerformLayout()
        CType(Me.WIPStagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WIPStagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByStatusBranchToolStrip.ResumeLayout(False)
        Me.FillByStatusBranchToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.WIPCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StagePanel.ResumeLayout(False)
        Me.StagePanel.PerformLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSBranchMSWIPRefToolStrip.ResumeLayout(False)
        Me.FillByMSBranchMSWIPRefToolStrip.PerformLayout()
        Me.FillByPBToolStrip.ResumeLayout(False)
        Me.FillByPBToolStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ProjectHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.VoucherSummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.WIPNotesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WIPNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.FillByLedgerBranchWIPRefToolStrip.ResumeLayout(False)
        Me.FillByLedgerBranchWIPRefToolStrip.PerformLayout()
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.FillByStatusBranchWIPCategoryToolStrip.ResumeLayout(False)
        Me.FillByStatusBranchWIPCategoryToolStrip.PerformLayout()
        Me.FillByProjectCustomerToolStrip.ResumeLayout(False)
        Me.FillByProjectCustomerToolStrip.PerformLayout()
        Me.FillByProjectCustomerMobileToolStrip.ResumeLayout(False)
        Me.FillByProjectCustomerMobileToolStrip.PerformLayout()
        Me.FillByProjectRefNoToolStrip.ResumeLayout(False)
        Me.FillByProjectRefNoToolStrip.PerformLayout()
        Me.FillByVBToolStrip.ResumeLayout(False)
        Me.FillByVBToolStrip.PerformLayout()
        Me.FillByWIPNoBranchToolStrip.ResumeLayout(False)
        Me.FillByWIPNoBranchToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
