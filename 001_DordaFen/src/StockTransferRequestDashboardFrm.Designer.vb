Partial Class StockTransferRequestDashboardFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StockTransferRequestDashboardFrm))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.StockOrderRequestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockOrderRequestTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockOrderRequestTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.StockOrderRequestBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.StockOrderRequestBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.StockOrderRequestDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORToBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORToLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORToSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORAvailableQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORTransferredQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORNotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByinreqbranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ORToBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ORToBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ORStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ORStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByinreqbranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByinreqlocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ORToLocationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ORToLocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ORStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ORStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByinreqlocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RequestSelectionCmb = New System.Windows.Forms.ComboBox()
        Me.FillByoutreqbranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ORBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ORBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ORStatusToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ORStatusToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByoutreqbranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByoutreqlocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ORLocationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ORLocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ORStatusToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ORStatusToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByoutreqlocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GenerateBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.LocationCmb = New System.Windows.Forms.ComboBox()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ORNotesTextBox = New System.Windows.Forms.TextBox()
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.StatusCmb = New System.Windows.Forms.ComboBox()
        Me.FillByoutsupplierToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ORToSupplierToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ORToSupplierToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ORStatusToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ORStatusToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByoutsupplierToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByOutBranchSupplierToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ORBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ORBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ORToSupplierToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ORToSupplierToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ORStatusToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ORStatusToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByOutBranchSupplierToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.importBtn = New System.Windows.Forms.Button()
        Me.RTimeLBL = New System.Windows.Forms.Label()
        Me.RDate = New System.Windows.Forms.DateTimePicker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.updatePnl = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseUpdateBtn = New System.Windows.Forms.Button()
        Me.UpdateBtn = New System.Windows.Forms.Button()
        Me.UpdateNote = New System.Windows.Forms.TextBox()
        Me.UpdateCmb = New System.Windows.Forms.ComboBox()
        Me.SearchBtn = New System.Windows.Forms.Button()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockOrderRequestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockOrderRequestBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StockOrderRequestBindingNavigator.SuspendLayout()
        CType(Me.StockOrderRequestDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByinreqbranchToolStrip.SuspendLayout()
        Me.FillByinreqlocationToolStrip.SuspendLayout()
        Me.FillByoutreqbranchToolStrip.SuspendLayout()
        Me.FillByoutreqlocationToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByoutsupplierToolStrip.SuspendLayout()
        Me.FillByOutBranchSupplierToolStrip.SuspendLayout()
        Me.updatePnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StockOrderRequestBindingSource
        '
        Me.StockOrderRequestBindingSource.DataMember = "StockOrderRequest"
        Me.StockOrderRequestBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StockOrderRequestTableAdapter
        '
        Me.StockOrderRequestTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Me.StockOrderRequestTableAdapter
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
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'StockOrderRequestBindingNavigator
        '
        Me.StockOrderRequestBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StockOrderRequestBindingNavigator.BindingSource = Me.StockOrderRequestBindingSource
        Me.StockOrderRequestBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StockOrderRequestBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StockOrderRequestBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StockOrderRequestBindingNavigatorSaveItem})
        Me.StockOrderRequestBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StockOrderRequestBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StockOrderRequestBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StockOrderRequestBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StockOrderRequestBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StockOrderRequestBindingNavigator.Name = "StockOrderRequestBindingNavigator"
        Me.StockOrderRequestBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StockOrderRequestBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.StockOrderRequestBindingNavigator.TabIndex = 0
        Me.StockOrderRequestBindingNavigator.Text = "BindingNavigator1"
        Me.StockOrderRequestBindingNavigator.Visible = False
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
        'StockOrderRequestBindingNavigatorSaveItem
        '
        Me.StockOrderRequestBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StockOrderRequestBindingNavigatorSaveItem.Image = CType(resources.GetObject("StockOrderRequestBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StockOrderRequestBindingNavigatorSaveItem.Name = "StockOrderRequestBindingNavigatorSaveItem"
        Me.StockOrderRequestBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StockOrderRequestBindingNavigatorSaveItem.Text = "Save Data"
        '
        'StockOrderRequestDataGridView
        '
        Me.StockOrderRequestDataGridView.AllowUserToAddRows = False
        Me.StockOrderRequestDataGridView.AllowUserToDeleteRows = False
        Me.StockOrderRequestDataGridView.AutoGenerateColumns = False
        Me.StockOrderRequestDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.StockOrderRequestDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StockOrderRequestDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.StockOrderRequestDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StockOrderRequestDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.ORBranch, Me.ORLocation, Me.ORToBranch, Me.ORToLocation, Me.ORToSupplier, Me.DataGridViewTextBoxColumn11, Me.ORItemCode, Me.ORBarcode, Me.DataGridViewTextBoxColumn14, Me.ORAvailableQty, Me.ORTransferredQty, Me.ORID, Me.ORStatus, Me.ORNotes})
        Me.StockOrderRequestDataGridView.DataSource = Me.StockOrderRequestBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockOrderRequestDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.StockOrderRequestDataGridView.Location = New System.Drawing.Point(253, 79)
        Me.StockOrderRequestDataGridView.Name = "StockOrderRequestDataGridView"
        Me.StockOrderRequestDataGridView.RowHeadersVisible = False
        Me.StockOrderRequestDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockOrderRequestDataGridView.Size = New System.Drawing.Size(835, 264)
        Me.StockOrderRequestDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ORDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ORTime"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'ORBranch
        '
        Me.ORBranch.DataPropertyName = "ORBranch"
        Me.ORBranch.HeaderText = "InBranch"
        Me.ORBranch.Name = "ORBranch"
        Me.ORBranch.ReadOnly = True
        '
        'ORLocation
        '
        Me.ORLocation.DataPropertyName = "ORLocation"
        Me.ORLocation.HeaderText = "InLocation"
        Me.ORLocation.Name = "ORLocation"
        Me.ORLocation.ReadOnly = True
        '
        'ORToBranch
        '
        Me.ORToBranch.DataPropertyName = "ORToBranch"
        Me.ORToBranch.HeaderText = "OutBranch"
        Me.ORToBranch.Name = "ORToBranch"
        Me.ORToBranch.ReadOnly = True
        '
        'ORToLocation
        '
        Me.ORToLocation.DataPropertyName = "ORToLocation"
        Me.ORToLocation.HeaderText = "OutLocation"
        Me.ORToLocation.Name = "ORToLocation"
        Me.ORToLocation.ReadOnly = True
        '
        'ORToSupplier
        '
        Me.ORToSupplier.DataPropertyName = "ORToSupplier"
        Me.ORToSupplier.HeaderText = "Supplier"
        Me.ORToSupplier.Name = "ORToSupplier"
        Me.ORToSupplier.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OrItmName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Itm Name"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'ORItemCode
        '
        Me.ORItemCode.DataPropertyName = "ORItemCode"
        Me.ORItemCode.HeaderText = "Code"
        Me.ORItemCode.Name = "ORItemCode"
        Me.ORItemCode.ReadOnly = True
        Me.ORItemCode.Width = 80
        '
        'ORBarcode
        '
        Me.ORBarcode.DataPropertyName = "ORBarcode"
        Me.ORBarcode.HeaderText = "Barcode"
        Me.ORBarcode.Name = "ORBarcode"
        Me.ORBarcode.ReadOnly = True
        Me.ORBarcode.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ORReqQty"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn14.HeaderText = "Order Qty"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'ORAvailableQty
        '
        Me.ORAvailableQty.DataPropertyName = "ORAvailableQty"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.ORAvailableQty.DefaultCellStyle = DataGridViewCellStyle7
        Me.ORAvailableQty.HeaderText = "Available Stock"
        Me.ORAvailableQty.Name = "ORAvailableQty"
        Me.ORAvailableQty.ReadOnly = True
        Me.ORAvailableQty.Width = 60
        '
        'ORTransferredQty
        '
        Me.ORTransferredQty.DataPropertyName = "ORTransferredQty"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N2"
        Me.ORTransferredQty.DefaultCellStyle = DataGridViewCellStyle8
        Me.ORTransferredQty.HeaderText = "Transfer Qty"
        Me.ORTransferredQty.Name = "ORTransferredQty"
        Me.ORTransferredQty.Visible = False
        Me.ORTransferredQty.Width = 60
        '
        'ORID
        '
        Me.ORID.DataPropertyName = "ORID"
        Me.ORID.HeaderText = "ORID"
        Me.ORID.Name = "ORID"
        Me.ORID.ReadOnly = True
        Me.ORID.Visible = False
        '
        'ORStatus
        '
        Me.ORStatus.DataPropertyName = "ORStatus"
        Me.ORStatus.HeaderText = "ORStatus"
        Me.ORStatus.Name = "ORStatus"
        Me.ORStatus.Visible = False
        '
        'ORNotes
        '
        Me.ORNotes.DataPropertyName = "ORNotes"
        Me.ORNotes.HeaderText = "ORNotes"
        Me.ORNotes.Name = "ORNotes"
        Me.ORNotes.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(13, 230)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Branch"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(85, 230)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Location"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(13, 289)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(214, 21)
        Me.BranchCmb.TabIndex = 4
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByinreqbranchToolStrip
        '
        Me.FillByinreqbranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ORToBranchToolStripLabel, Me.ORToBranchToolStripTextBox, Me.ORStatusToolStripLabel, Me.ORStatusToolStripTextBox, Me.FillByinreqbranchToolStripButton})
        Me.FillByinreqbranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByinreqbranchToolStrip.Name = "FillByinreqbranchToolStrip"
        Me.FillByinreqbranchToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByinreqbranchToolStrip.TabIndex = 5
        Me.FillByinreqbranchToolStrip.Text = "FillByinreqbranchToolStrip"
        Me.FillByinreqbranchToolStrip.Visible = False
        '
        'ORToBranchToolStripLabel
        '
        Me.ORToBranchToolStripLabel.Name = "ORToBranchToolStripLabel"
        Me.ORToBranchToolStripLabel.Size = New System.Drawing.Size(74, 22)
        Me.ORToBranchToolStripLabel.Text = "ORToBranch:"
        '
        'ORToBranchToolStripTextBox
        '
        Me.ORToBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORToBranchToolStripTextBox.Name = "ORToBranchToolStripTextBox"
        Me.ORToBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ORStatusToolStripLabel
        '
        Me.ORStatusToolStripLabel.Name = "ORStatusToolStripLabel"
        Me.ORStatusToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.ORStatusToolStripLabel.Text = "ORStatus:"
        '
        'ORStatusToolStripTextBox
        '
        Me.ORStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORStatusToolStripTextBox.Name = "ORStatusToolStripTextBox"
        Me.ORStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByinreqbranchToolStripButton
        '
        Me.FillByinreqbranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByinreqbranchToolStripButton.Name = "FillByinreqbranchToolStripButton"
        Me.FillByinreqbranchToolStripButton.Size = New System.Drawing.Size(103, 22)
        Me.FillByinreqbranchToolStripButton.Text = "FillByinreqbranch"
        '
        'FillByinreqlocationToolStrip
        '
        Me.FillByinreqlocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ORToLocationToolStripLabel, Me.ORToLocationToolStripTextBox, Me.ORStatusToolStripLabel1, Me.ORStatusToolStripTextBox1, Me.FillByinreqlocationToolStripButton})
        Me.FillByinreqlocationToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByinreqlocationToolStrip.Name = "FillByinreqlocationToolStrip"
        Me.FillByinreqlocationToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByinreqlocationToolStrip.TabIndex = 6
        Me.FillByinreqlocationToolStrip.Text = "FillByinreqlocationToolStrip"
        Me.FillByinreqlocationToolStrip.Visible = False
        '
        'ORToLocationToolStripLabel
        '
        Me.ORToLocationToolStripLabel.Name = "ORToLocationToolStripLabel"
        Me.ORToLocationToolStripLabel.Size = New System.Drawing.Size(83, 22)
        Me.ORToLocationToolStripLabel.Text = "ORToLocation:"
        '
        'ORToLocationToolStripTextBox
        '
        Me.ORToLocationToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORToLocationToolStripTextBox.Name = "ORToLocationToolStripTextBox"
        Me.ORToLocationToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ORStatusToolStripLabel1
        '
        Me.ORStatusToolStripLabel1.Name = "ORStatusToolStripLabel1"
        Me.ORStatusToolStripLabel1.Size = New System.Drawing.Size(58, 22)
        Me.ORStatusToolStripLabel1.Text = "ORStatus:"
        '
        'ORStatusToolStripTextBox1
        '
        Me.ORStatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORStatusToolStripTextBox1.Name = "ORStatusToolStripTextBox1"
        Me.ORStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByinreqlocationToolStripButton
        '
        Me.FillByinreqlocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByinreqlocationToolStripButton.Name = "FillByinreqlocationToolStripButton"
        Me.FillByinreqlocationToolStripButton.Size = New System.Drawing.Size(109, 22)
        Me.FillByinreqlocationToolStripButton.Text = "FillByinreqlocation"
        '
        'RequestSelectionCmb
        '
        Me.RequestSelectionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RequestSelectionCmb.FormattingEnabled = True
        Me.RequestSelectionCmb.Items.AddRange(New Object() {"Incomig Requests", "Outgoing Requests"})
        Me.RequestSelectionCmb.Location = New System.Drawing.Point(13, 256)
        Me.RequestSelectionCmb.Name = "RequestSelectionCmb"
        Me.RequestSelectionCmb.Size = New System.Drawing.Size(214, 21)
        Me.RequestSelectionCmb.TabIndex = 12
        '
        'FillByoutreqbranchToolStrip
        '
        Me.FillByoutreqbranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ORBranchToolStripLabel, Me.ORBranchToolStripTextBox, Me.ORStatusToolStripLabel2, Me.ORStatusToolStripTextBox2, Me.FillByoutreqbranchToolStripButton})
        Me.FillByoutreqbranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByoutreqbranchToolStrip.Name = "FillByoutreqbranchToolStrip"
        Me.FillByoutreqbranchToolStrip.Size = New System.Drawing.Size(1097, 25)
        Me.FillByoutreqbranchToolStrip.TabIndex = 14
        Me.FillByoutreqbranchToolStrip.Text = "FillByoutreqbranchToolStrip"
        Me.FillByoutreqbranchToolStrip.Visible = False
        '
        'ORBranchToolStripLabel
        '
        Me.ORBranchToolStripLabel.Name = "ORBranchToolStripLabel"
        Me.ORBranchToolStripLabel.Size = New System.Drawing.Size(63, 22)
        Me.ORBranchToolStripLabel.Text = "ORBranch:"
        '
        'ORBranchToolStripTextBox
        '
        Me.ORBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORBranchToolStripTextBox.Name = "ORBranchToolStripTextBox"
        Me.ORBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ORStatusToolStripLabel2
        '
        Me.ORStatusToolStripLabel2.Name = "ORStatusToolStripLabel2"
        Me.ORStatusToolStripLabel2.Size = New System.Drawing.Size(58, 22)
        Me.ORStatusToolStripLabel2.Text = "ORStatus:"
        '
        'ORStatusToolStripTextBox2
        '
        Me.ORStatusToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORStatusToolStripTextBox2.Name = "ORStatusToolStripTextBox2"
        Me.ORStatusToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'FillByoutreqbranchToolStripButton
        '
        Me.FillByoutreqbranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByoutreqbranchToolStripButton.Name = "FillByoutreqbranchToolStripButton"
        Me.FillByoutreqbranchToolStripButton.Size = New System.Drawing.Size(111, 22)
        Me.FillByoutreqbranchToolStripButton.Text = "FillByoutreqbranch"
        '
        'FillByoutreqlocationToolStrip
        '
        Me.FillByoutreqlocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ORLocationToolStripLabel, Me.ORLocationToolStripTextBox, Me.ORStatusToolStripLabel3, Me.ORStatusToolStripTextBox3, Me.FillByoutreqlocationToolStripButton})
        Me.FillByoutreqlocationToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByoutreqlocationToolStrip.Name = "FillByoutreqlocationToolStrip"
        Me.FillByoutreqlocationToolStrip.Size = New System.Drawing.Size(1089, 25)
        Me.FillByoutreqlocationToolStrip.TabIndex = 15
        Me.FillByoutreqlocationToolStrip.Text = "FillByoutreqlocationToolStrip"
        Me.FillByoutreqlocationToolStrip.Visible = False
        '
        'ORLocationToolStripLabel
        '
        Me.ORLocationToolStripLabel.Name = "ORLocationToolStripLabel"
        Me.ORLocationToolStripLabel.Size = New System.Drawing.Size(72, 22)
        Me.ORLocationToolStripLabel.Text = "ORLocation:"
        '
        'ORLocationToolStripTextBox
        '
        Me.ORLocationToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORLocationToolStripTextBox.Name = "ORLocationToolStripTextBox"
        Me.ORLocationToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ORStatusToolStripLabel3
        '
        Me.ORStatusToolStripLabel3.Name = "ORStatusToolStripLabel3"
        Me.ORStatusToolStripLabel3.Size = New System.Drawing.Size(58, 22)
        Me.ORStatusToolStripLabel3.Text = "ORStatus:"
        '
        'ORStatusToolStripTextBox3
        '
        Me.ORStatusToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORStatusToolStripTextBox3.Name = "ORStatusToolStripTextBox3"
        Me.ORStatusToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'FillByoutreqlocationToolStripButton
        '
        Me.FillByoutreqlocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByoutreqlocationToolStripButton.Name = "FillByoutreqlocationToolStripButton"
        Me.FillByoutreqlocationToolStripButton.Size = New System.Drawing.Size(117, 22)
        Me.FillByoutreqlocationToolStripButton.Text = "FillByoutreqlocation"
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
        Me.Button4.Location = New System.Drawing.Point(1003, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 33)
        Me.Button4.TabIndex = 413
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
        Me.MoveLbl.Size = New System.Drawing.Size(1100, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Stock Order Request"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1120, 407)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 30)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1100, 674)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'GenerateBtn
        '
        Me.GenerateBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GenerateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.GenerateBtn.FlatAppearance.BorderSize = 0
        Me.GenerateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.GenerateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.GenerateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GenerateBtn.ForeColor = System.Drawing.Color.White
        Me.GenerateBtn.Location = New System.Drawing.Point(13, 321)
        Me.GenerateBtn.Name = "GenerateBtn"
        Me.GenerateBtn.Size = New System.Drawing.Size(214, 33)
        Me.GenerateBtn.TabIndex = 416
        Me.GenerateBtn.Text = "Generate"
        Me.GenerateBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.LocationCmb)
        Me.Panel1.Controls.Add(Me.RequestSelectionCmb)
        Me.Panel1.Controls.Add(Me.GenerateBtn)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.BranchCmb)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(242, 641)
        Me.Panel1.TabIndex = 417
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(164, 230)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton3.TabIndex = 418
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Supplier"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'LocationCmb
        '
        Me.LocationCmb.DataSource = Me.StockLocationHeadBindingSource
        Me.LocationCmb.DisplayMember = "StockLocationName"
        Me.LocationCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LocationCmb.FormattingEnabled = True
        Me.LocationCmb.Location = New System.Drawing.Point(13, 289)
        Me.LocationCmb.Name = "LocationCmb"
        Me.LocationCmb.Size = New System.Drawing.Size(214, 21)
        Me.LocationCmb.TabIndex = 417
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ORNotesTextBox
        '
        Me.ORNotesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ORNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockOrderRequestBindingSource, "ORNotes", True))
        Me.ORNotesTextBox.Location = New System.Drawing.Point(253, 366)
        Me.ORNotesTextBox.Multiline = True
        Me.ORNotesTextBox.Name = "ORNotesTextBox"
        Me.ORNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ORNotesTextBox.Size = New System.Drawing.Size(835, 236)
        Me.ORNotesTextBox.TabIndex = 1
        '
        'StockLocationHeadTableAdapter
        '
        Me.StockLocationHeadTableAdapter.ClearBeforeFill = True
        '
        'StatusCmb
        '
        Me.StatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusCmb.FormattingEnabled = True
        Me.StatusCmb.Items.AddRange(New Object() {"Requested", "Rejected", "Transferred", "Hold"})
        Me.StatusCmb.Location = New System.Drawing.Point(253, 45)
        Me.StatusCmb.Name = "StatusCmb"
        Me.StatusCmb.Size = New System.Drawing.Size(192, 28)
        Me.StatusCmb.TabIndex = 418
        '
        'FillByoutsupplierToolStrip
        '
        Me.FillByoutsupplierToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ORToSupplierToolStripLabel, Me.ORToSupplierToolStripTextBox, Me.ORStatusToolStripLabel4, Me.ORStatusToolStripTextBox4, Me.FillByoutsupplierToolStripButton})
        Me.FillByoutsupplierToolStrip.Location = New System.Drawing.Point(192, 33)
        Me.FillByoutsupplierToolStrip.Name = "FillByoutsupplierToolStrip"
        Me.FillByoutsupplierToolStrip.Size = New System.Drawing.Size(905, 25)
        Me.FillByoutsupplierToolStrip.TabIndex = 419
        Me.FillByoutsupplierToolStrip.Text = "FillByoutsupplierToolStrip"
        Me.FillByoutsupplierToolStrip.Visible = False
        '
        'ORToSupplierToolStripLabel
        '
        Me.ORToSupplierToolStripLabel.Name = "ORToSupplierToolStripLabel"
        Me.ORToSupplierToolStripLabel.Size = New System.Drawing.Size(80, 22)
        Me.ORToSupplierToolStripLabel.Text = "ORToSupplier:"
        '
        'ORToSupplierToolStripTextBox
        '
        Me.ORToSupplierToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORToSupplierToolStripTextBox.Name = "ORToSupplierToolStripTextBox"
        Me.ORToSupplierToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ORStatusToolStripLabel4
        '
        Me.ORStatusToolStripLabel4.Name = "ORStatusToolStripLabel4"
        Me.ORStatusToolStripLabel4.Size = New System.Drawing.Size(58, 22)
        Me.ORStatusToolStripLabel4.Text = "ORStatus:"
        '
        'ORStatusToolStripTextBox4
        '
        Me.ORStatusToolStripTextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORStatusToolStripTextBox4.Name = "ORStatusToolStripTextBox4"
        Me.ORStatusToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        '
        'FillByoutsupplierToolStripButton
        '
        Me.FillByoutsupplierToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByoutsupplierToolStripButton.Name = "FillByoutsupplierToolStripButton"
        Me.FillByoutsupplierToolStripButton.Size = New System.Drawing.Size(99, 22)
        Me.FillByoutsupplierToolStripButton.Text = "FillByoutsupplier"
        '
        'FillByOutBranchSupplierToolStrip
        '
        Me.FillByOutBranchSupplierToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ORBranchToolStripLabel1, Me.ORBranchToolStripTextBox1, Me.ORToSupplierToolStripLabel1, Me.ORToSupplierToolStripTextBox1, Me.ORStatusToolStripLabel5, Me.ORStatusToolStripTextBox5, Me.FillByOutBranchSupplierToolStripButton})
        Me.FillByOutBranchSupplierToolStrip.Location = New System.Drawing.Point(192, 33)
        Me.FillByOutBranchSupplierToolStrip.Name = "FillByOutBranchSupplierToolStrip"
        Me.FillByOutBranchSupplierToolStrip.Size = New System.Drawing.Size(908, 25)
        Me.FillByOutBranchSupplierToolStrip.TabIndex = 420
        Me.FillByOutBranchSupplierToolStrip.Text = "FillByOutBranchSupplierToolStrip"
        Me.FillByOutBranchSupplierToolStrip.Visible = False
        '
        'ORBranchToolStripLabel1
        '
        Me.ORBranchToolStripLabel1.Name = "ORBranchToolStripLabel1"
        Me.ORBranchToolStripLabel1.Size = New System.Drawing.Size(63, 22)
        Me.ORBranchToolStripLabel1.Text = "ORBranch:"
        '
        'ORBranchToolStripTextBox1
        '
        Me.ORBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORBranchToolStripTextBox1.Name = "ORBranchToolStripTextBox1"
        Me.ORBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ORToSupplierToolStripLabel1
        '
        Me.ORToSupplierToolStripLabel1.Name = "ORToSupplierToolStripLabel1"
        Me.ORToSupplierToolStripLabel1.Size = New System.Drawing.Size(80, 22)
        Me.ORToSupplierToolStripLabel1.Text = "ORToSupplier:"
        '
        'ORToSupplierToolStripTextBox1
        '
        Me.ORToSupplierToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORToSupplierToolStripTextBox1.Name = "ORToSupplierToolStripTextBox1"
        Me.ORToSupplierToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ORStatusToolStripLabel5
        '
        Me.ORStatusToolStripLabel5.Name = "ORStatusToolStripLabel5"
        Me.ORStatusToolStripLabel5.Size = New System.Drawing.Size(58, 22)
        Me.ORStatusToolStripLabel5.Text = "ORStatus:"
        '
        'ORStatusToolStripTextBox5
        '
        Me.ORStatusToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ORStatusToolStripTextBox5.Name = "ORStatusToolStripTextBox5"
        Me.ORStatusToolStripTextBox5.Size = New System.Drawing.Size(100, 25)
        '
        'FillByOutBranchSupplierToolStripButton
        '
        Me.FillByOutBranchSupplierToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByOutBranchSupplierToolStripButton.Name = "FillByOutBranchSupplierToolStripButton"
        Me.FillByOutBranchSupplierToolStripButton.Size = New System.Drawing.Size(139, 22)
        Me.FillByOutBranchSupplierToolStripButton.Text = "FillByOutBranchSupplier"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(253, 627)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 33)
        Me.Button1.TabIndex = 421
        Me.Button1.Text = "Send Request"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'importBtn
        '
        Me.importBtn.BackColor = System.Drawing.Color.Teal
        Me.importBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.importBtn.FlatAppearance.BorderSize = 0
        Me.importBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.importBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.importBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.importBtn.ForeColor = System.Drawing.Color.White
        Me.importBtn.Location = New System.Drawing.Point(941, 627)
        Me.importBtn.Name = "importBtn"
        Me.importBtn.Size = New System.Drawing.Size(147, 33)
        Me.importBtn.TabIndex = 422
        Me.importBtn.Text = "Import"
        Me.importBtn.UseVisualStyleBackColor = False
        '
        'RTimeLBL
        '
        Me.RTimeLBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTimeLBL.Location = New System.Drawing.Point(655, 715)
        Me.RTimeLBL.Name = "RTimeLBL"
        Me.RTimeLBL.Size = New System.Drawing.Size(180, 23)
        Me.RTimeLBL.TabIndex = 424
        Me.RTimeLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RDate
        '
        Me.RDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RDate.Location = New System.Drawing.Point(501, 711)
        Me.RDate.Name = "RDate"
        Me.RDate.Size = New System.Drawing.Size(135, 24)
        Me.RDate.TabIndex = 423
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(1013, 45)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(75, 13)
        Me.LinkLabel1.TabIndex = 425
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Update Status"
        '
        'updatePnl
        '
        Me.updatePnl.Controls.Add(Me.Label2)
        Me.updatePnl.Controls.Add(Me.Label1)
        Me.updatePnl.Controls.Add(Me.CloseUpdateBtn)
        Me.updatePnl.Controls.Add(Me.UpdateBtn)
        Me.updatePnl.Controls.Add(Me.UpdateNote)
        Me.updatePnl.Controls.Add(Me.UpdateCmb)
        Me.updatePnl.Location = New System.Drawing.Point(248, 39)
        Me.updatePnl.Name = "updatePnl"
        Me.updatePnl.Size = New System.Drawing.Size(840, 623)
        Me.updatePnl.TabIndex = 426
        Me.updatePnl.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(147, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 426
        Me.Label2.Text = "Status"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(147, 226)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = "Notes"
        '
        'CloseUpdateBtn
        '
        Me.CloseUpdateBtn.BackColor = System.Drawing.Color.Crimson
        Me.CloseUpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseUpdateBtn.FlatAppearance.BorderSize = 0
        Me.CloseUpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CloseUpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CloseUpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseUpdateBtn.ForeColor = System.Drawing.Color.White
        Me.CloseUpdateBtn.Location = New System.Drawing.Point(642, 430)
        Me.CloseUpdateBtn.Name = "CloseUpdateBtn"
        Me.CloseUpdateBtn.Size = New System.Drawing.Size(43, 33)
        Me.CloseUpdateBtn.TabIndex = 424
        Me.CloseUpdateBtn.Text = "X"
        Me.CloseUpdateBtn.UseVisualStyleBackColor = False
        '
        'UpdateBtn
        '
        Me.UpdateBtn.BackColor = System.Drawing.Color.Teal
        Me.UpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UpdateBtn.FlatAppearance.BorderSize = 0
        Me.UpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.UpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.UpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateBtn.ForeColor = System.Drawing.Color.White
        Me.UpdateBtn.Location = New System.Drawing.Point(493, 430)
        Me.UpdateBtn.Name = "UpdateBtn"
        Me.UpdateBtn.Size = New System.Drawing.Size(147, 33)
        Me.UpdateBtn.TabIndex = 423
        Me.UpdateBtn.Text = "Update"
        Me.UpdateBtn.UseVisualStyleBackColor = False
        '
        'UpdateNote
        '
        Me.UpdateNote.Location = New System.Drawing.Point(150, 242)
        Me.UpdateNote.Multiline = True
        Me.UpdateNote.Name = "UpdateNote"
        Me.UpdateNote.Size = New System.Drawing.Size(536, 179)
        Me.UpdateNote.TabIndex = 420
        '
        'UpdateCmb
        '
        Me.UpdateCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UpdateCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateCmb.FormattingEnabled = True
        Me.UpdateCmb.Items.AddRange(New Object() {"Requested", "Rejected", "Transferred", "Hold"})
        Me.UpdateCmb.Location = New System.Drawing.Point(150, 188)
        Me.UpdateCmb.Name = "UpdateCmb"
        Me.UpdateCmb.Size = New System.Drawing.Size(535, 28)
        Me.UpdateCmb.TabIndex = 419
        '
        'SearchBtn
        '
        Me.SearchBtn.BackColor = System.Drawing.Color.Teal
        Me.SearchBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SearchBtn.FlatAppearance.BorderSize = 0
        Me.SearchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SearchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SearchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBtn.ForeColor = System.Drawing.Color.White
        Me.SearchBtn.Location = New System.Drawing.Point(444, 45)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(86, 28)
        Me.SearchBtn.TabIndex = 427
        Me.SearchBtn.Text = "Search"
        Me.SearchBtn.UseVisualStyleBackColor = False
        '
        'StockTransferRequestDashboardFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1100, 674)
        Me.Controls.Add(Me.updatePnl)
        Me.Controls.Add(Me.SearchBtn)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.RTimeLBL)
        Me.Controls.Add(Me.RDate)
        Me.Controls.Add(Me.importBtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusCmb)
        Me.Controls.Add(Me.ORNotesTextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.StockOrderRequestDataGridView)
        Me.Controls.Add(Me.StockOrderRequestBindingNavigator)
        Me.Controls.Add(Me.FillByinreqbranchToolStrip)
        Me.Controls.Add(Me.FillByinreqlocationToolStrip)
        Me.Controls.Add(Me.FillByoutreqbranchToolStrip)
        Me.Controls.Add(Me.FillByoutreqlocationToolStrip)
        Me.Controls.Add(Me.FillByoutsupplierToolStrip)
        Me.Controls.Add(Me.FillByOutBranchSupplierToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StockTransferRequestDashboardFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "StockTransferRequestDashboardFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockOrderRequestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockOrderRequestBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StockOrderRequestBindingNavigator.ResumeLayout(False)
        Me.StockOrderRequestBindingNavigator.PerformLayout()
        CType(Me.StockOrderRequestDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByinreqbranchToolStrip.ResumeLayout(False)
        Me.FillByinreqbranchToolStrip.PerformLayout()
        Me.FillByinreqlocationToolStrip.ResumeLayout(False)
        Me.FillByinreqlocationToolStrip.PerformLayout()
        Me.FillByoutreqbranchToolStrip.ResumeLayout(False)
        Me.FillByoutreqbranchToolStrip.PerformLayout()
        Me.FillByoutreqlocationToolStrip.ResumeLayout(False)
        Me.FillByoutreqlocationToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByoutsupplierToolStrip.ResumeLayout(False)
        Me.FillByoutsupplierToolStrip.PerformLayout()
        Me.FillByOutBranchSupplierToolStrip.ResumeLayout(False)
        Me.FillByOutBranchSupplierToolStrip.PerformLayout()
        Me.updatePnl.ResumeLayout(False)
        Me.updatePnl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
