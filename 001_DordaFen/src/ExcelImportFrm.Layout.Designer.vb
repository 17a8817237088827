Partial Class ExcelImportFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UnitNameLabel As System.Windows.Forms.Label
        Dim CategoryNameLabel As System.Windows.Forms.Label
        Dim ManufacturerNameLabel As System.Windows.Forms.Label
        Dim RackBranchLabel As System.Windows.Forms.Label
        Dim RackNameLabel As System.Windows.Forms.Label
        Dim TaxSpecifcIDLabel As System.Windows.Forms.Label
        Dim PurchaseVATPerLabel As System.Windows.Forms.Label
        Dim SalesVatPerLabel As System.Windows.Forms.Label
        Dim ItemCodeLabel As System.Windows.Forms.Label
        Dim BatchCodeLabel As System.Windows.Forms.Label
        Dim CGSTPerLabel As System.Windows.Forms.Label
        Dim SGSTPerLabel As System.Windows.Forms.Label
        Dim IGSTPerLabel As System.Windows.Forms.Label
        Dim CessPerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExcelImportFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ItemHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SalesVatPerTextBox = New System.Windows.Forms.TextBox()
        Me.TaxHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseVATPerTextBox = New System.Windows.Forms.TextBox()
        Me.TaxSpecifcIDTextBox = New System.Windows.Forms.TextBox()
        Me.RackNameTextBox = New System.Windows.Forms.TextBox()
        Me.RackHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RackBranchTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerNameTextBox = New System.Windows.Forms.TextBox()
        Me.ManufacturerTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryNameTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitNameTextBox = New System.Windows.Forms.TextBox()
        Me.UnitTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter()
        Me.CategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.ManufacturerTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter()
        Me.RackHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter()
        Me.TaxHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemReOrderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDiscountPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMinMaxStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMinRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMaxRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemServiceReminder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemServiceRemindDays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDueTittle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemContinuation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAddons = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAnywareSearch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRebatePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.BatchHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchCodeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CessPerTextBox = New System.Windows.Forms.TextBox()
        Me.IGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.SGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.CGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NextBtn = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TotCount = New System.Windows.Forms.Label()
        Me.Index = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ImportBtnNew = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Dim CategoryDefTaxClassLabel As System.Windows.Forms.Label
        Me.CategoryDefTaxClassTextBox = New System.Windows.Forms.TextBox()
        Dim CategorySortLabel As System.Windows.Forms.Label
        Me.CategorySortTextBox = New System.Windows.Forms.TextBox()
        Dim IsEnableLabel As System.Windows.Forms.Label
        Me.IsEnableTextBox = New System.Windows.Forms.TextBox()
        UnitNameLabel = New System.Windows.Forms.Label()
        CategoryNameLabel = New System.Windows.Forms.Label()
        ManufacturerNameLabel = New System.Windows.Forms.Label()
        RackBranchLabel = New System.Windows.Forms.Label()
        RackNameLabel = New System.Windows.Forms.Label()
        TaxSpecifcIDLabel = New System.Windows.Forms.Label()
        PurchaseVATPerLabel = New System.Windows.Forms.Label()
        SalesVatPerLabel = New System.Windows.Forms.Label()
        ItemCodeLabel = New System.Windows.Forms.Label()
        BatchCodeLabel = New System.Windows.Forms.Label()
        CGSTPerLabel = New System.Windows.Forms.Label()
        SGSTPerLabel = New System.Windows.Forms.Label()
        IGSTPerLabel = New System.Windows.Forms.Label()
        CessPerLabel = New System.Windows.Forms.Label()
        CategoryDefTaxClassLabel = New System.Windows.Forms.Label()
        CategorySortLabel = New System.Windows.Forms.Label()
        IsEnableLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RackHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UnitNameLabel
        '
        UnitNameLabel.AutoSize = True
        UnitNameLabel.Location = New System.Drawing.Point(55, 26)
        UnitNameLabel.Name = "UnitNameLabel"
        UnitNameLabel.Size = New System.Drawing.Size(60, 13)
        UnitNameLabel.TabIndex = 1
        UnitNameLabel.Text = "Unit Name:"
        '
        'CategoryNameLabel
        '
        CategoryNameLabel.AutoSize = True
        CategoryNameLabel.Location = New System.Drawing.Point(283, 358)
        CategoryNameLabel.Name = "CategoryNameLabel"
        CategoryNameLabel.Size = New System.Drawing.Size(83, 13)
        CategoryNameLabel.TabIndex = 2
        CategoryNameLabel.Text = "Category Name:"
        '
        'ManufacturerNameLabel
        '
        ManufacturerNameLabel.AutoSize = True
        ManufacturerNameLabel.Location = New System.Drawing.Point(11, 78)
        ManufacturerNameLabel.Name = "ManufacturerNameLabel"
        ManufacturerNameLabel.Size = New System.Drawing.Size(104, 13)
        ManufacturerNameLabel.TabIndex = 4
        ManufacturerNameLabel.Text = "Manufacturer Name:"
        '
        'RackBranchLabel
        '
        RackBranchLabel.AutoSize = True
        RackBranchLabel.Location = New System.Drawing.Point(118, 99)
        RackBranchLabel.Name = "RackBranchLabel"
        RackBranchLabel.Size = New System.Drawing.Size(73, 13)
        RackBranchLabel.TabIndex = 6
        RackBranchLabel.Text = "Rack Branch:"
        '
        'RackNameLabel
        '
        RackNameLabel.AutoSize = True
        RackNameLabel.Location = New System.Drawing.Point(261, 99)
        RackNameLabel.Name = "RackNameLabel"
        RackNameLabel.Size = New System.Drawing.Size(67, 13)
        RackNameLabel.TabIndex = 8
        RackNameLabel.Text = "Rack Name:"
        '
        'TaxSpecifcIDLabel
        '
        TaxSpecifcIDLabel.AutoSize = True
        TaxSpecifcIDLabel.Location = New System.Drawing.Point(446, 55)
        TaxSpecifcIDLabel.Name = "TaxSpecifcIDLabel"
        TaxSpecifcIDLabel.Size = New System.Drawing.Size(81, 13)
        TaxSpecifcIDLabel.TabIndex = 10
        TaxSpecifcIDLabel.Text = "Tax Specifc ID:"
        '
        'PurchaseVATPerLabel
        '
        PurchaseVATPerLabel.AutoSize = True
        PurchaseVATPerLabel.Location = New System.Drawing.Point(432, 79)
        PurchaseVATPerLabel.Name = "PurchaseVATPerLabel"
        PurchaseVATPerLabel.Size = New System.Drawing.Size(95, 13)
        PurchaseVATPerLabel.TabIndex = 12
        PurchaseVATPerLabel.Text = "Purchase VATPer:"
        '
        'SalesVatPerLabel
        '
        SalesVatPerLabel.AutoSize = True
        SalesVatPerLabel.Location = New System.Drawing.Point(453, 105)
        SalesVatPerLabel.Name = "SalesVatPerLabel"
        SalesVatPerLabel.Size = New System.Drawing.Size(74, 13)
        SalesVatPerLabel.TabIndex = 14
        SalesVatPerLabel.Text = "Sales Vat Per:"
        '
        'ItemCodeLabel
        '
        ItemCodeLabel.AutoSize = True
        ItemCodeLabel.Location = New System.Drawing.Point(251, 221)
        ItemCodeLabel.Name = "ItemCodeLabel"
        ItemCodeLabel.Size = New System.Drawing.Size(58, 13)
        ItemCodeLabel.TabIndex = 26
        ItemCodeLabel.Text = "Item Code:"
        '
        'BatchCodeLabel
        '
        BatchCodeLabel.AutoSize = True
        BatchCodeLabel.Location = New System.Drawing.Point(38, 221)
        BatchCodeLabel.Name = "BatchCodeLabel"
        BatchCodeLabel.Size = New System.Drawing.Size(66, 13)
        BatchCodeLabel.TabIndex = 27
        BatchCodeLabel.Text = "Batch Code:"
        '
        'CGSTPerLabel
        '
        CGSTPerLabel.AutoSize = True
        CGSTPerLabel.Location = New System.Drawing.Point(472, 160)
        CGSTPerLabel.Name = "CGSTPerLabel"
        CGSTPerLabel.Size = New System.Drawing.Size(55, 13)
        CGSTPerLabel.TabIndex = 28
        CGSTPerLabel.Text = "CGSTPer:"
        '
        'SGSTPerLabel
        '
        SGSTPerLabel.AutoSize = True
        SGSTPerLabel.Location = New System.Drawing.Point(472, 134)
        SGSTPerLabel.Name = "SGSTPerLabel"
        SGSTPerLabel.Size = New System.Drawing.Size(55, 13)
        SGSTPerLabel.TabIndex = 29
        SGSTPerLabel.Text = "SGSTPer:"
        '
        'IGSTPerLabel
        '
        IGSTPerLabel.AutoSize = True
        IGSTPerLabel.Location = New System.Drawing.Point(476, 186)
        IGSTPerLabel.Name = "IGSTPerLabel"
        IGSTPerLabel.Size = New System.Drawing.Size(51, 13)
        IGSTPerLabel.TabIndex = 30
        IGSTPerLabel.Text = "IGSTPer:"
        '
        'CessPerLabel
        '
        CessPerLabel.AutoSize = True
        CessPerLabel.Location = New System.Drawing.Point(475, 212)
        CessPerLabel.Name = "CessPerLabel"
        CessPerLabel.Size = New System.Drawing.Size(52, 13)
        CessPerLabel.TabIndex = 31
        CessPerLabel.Text = "Cess Per:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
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
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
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
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'ItemHeadTblBindingNavigator
        '
        Me.ItemHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemHeadTblBindingNavigator.BindingSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemHeadTblBindingNavigatorSaveItem})
        Me.ItemHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator"
        Me.ItemHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(1296, 25)
        Me.ItemHeadTblBindingNavigator.TabIndex = 0
        Me.ItemHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.ItemHeadTblBindingNavigator.Visible = False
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
        'ItemHeadTblBindingNavigatorSaveItem
        '
        Me.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem"
        Me.ItemHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SalesVatPerTextBox
        '
        Me.SalesVatPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SalesVatPer", True))
        Me.SalesVatPerTextBox.Location = New System.Drawing.Point(533, 102)
        Me.SalesVatPerTextBox.Name = "SalesVatPerTextBox"
        Me.SalesVatPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SalesVatPerTextBox.TabIndex = 15
        '
        'TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PurchaseVATPerTextBox
        '
        Me.PurchaseVATPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "PurchaseVATPer", True))
        Me.PurchaseVATPerTextBox.Location = New System.Drawing.Point(533, 76)
        Me.PurchaseVATPerTextBox.Name = "PurchaseVATPerTextBox"
        Me.PurchaseVATPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PurchaseVATPerTextBox.TabIndex = 13
        '
        'TaxSpecifcIDTextBox
        '
        Me.TaxSpecifcIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "TaxSpecifcID", True))
        Me.TaxSpecifcIDTextBox.Location = New System.Drawing.Point(533, 52)
        Me.TaxSpecifcIDTextBox.Name = "TaxSpecifcIDTextBox"
        Me.TaxSpecifcIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxSpecifcIDTextBox.TabIndex = 11
        '
        'RackNameTextBox
        '
        Me.RackNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RackHeadTblBindingSource, "RackName", True))
        Me.RackNameTextBox.Location = New System.Drawing.Point(264, 115)
        Me.RackNameTextBox.Name = "RackNameTextBox"
        Me.RackNameTextBox.Size = New System.Drawing.Size(127, 20)
        Me.RackNameTextBox.TabIndex = 9
        '
        'RackHeadTblBindingSource
        '
        Me.RackHeadTblBindingSource.DataMember = "RackHeadTbl"
        Me.RackHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'RackBranchTextBox
        '
        Me.RackBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RackHeadTblBindingSource, "RackBranch", True))
        Me.RackBranchTextBox.Location = New System.Drawing.Point(121, 115)
        Me.RackBranchTextBox.Name = "RackBranchTextBox"
        Me.RackBranchTextBox.Size = New System.Drawing.Size(142, 20)
        Me.RackBranchTextBox.TabIndex = 7
        '
        'ManufacturerNameTextBox
        '
        Me.ManufacturerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ManufacturerTblBindingSource, "ManufacturerName", True))
        Me.ManufacturerNameTextBox.Location = New System.Drawing.Point(121, 75)
        Me.ManufacturerNameTextBox.Name = "ManufacturerNameTextBox"
        Me.ManufacturerNameTextBox.Size = New System.Drawing.Size(270, 20)
        Me.ManufacturerNameTextBox.TabIndex = 5
        '
        'ManufacturerTblBindingSource
        '
        Me.ManufacturerTblBindingSource.DataMember = "ManufacturerTbl"
        Me.ManufacturerTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CategoryNameTextBox
        '
        Me.CategoryNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryHeadBindingSource, "CategoryName", True))
        Me.CategoryNameTextBox.Location = New System.Drawing.Point(372, 355)
        Me.CategoryNameTextBox.Name = "CategoryNameTextBox"
        Me.CategoryNameTextBox.Size = New System.Drawing.Size(270, 20)
        Me.CategoryNameTextBox.TabIndex = 3
        '
        'CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UnitNameTextBox
        '
        Me.UnitNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitTblBindingSource, "UnitName", True))
        Me.UnitNameTextBox.Location = New System.Drawing.Point(121, 23)
        Me.UnitNameTextBox.Name = "UnitNameTextBox"
        Me.UnitNameTextBox.Size = New System.Drawing.Size(270, 20)
        Me.UnitNameTextBox.TabIndex = 2
        '
        'UnitTblBindingSource
        '
        Me.UnitTblBindingSource.DataMember = "UnitTbl"
        Me.UnitTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UnitTblTableAdapter
        '
        Me.UnitTblTableAdapter.ClearBeforeFill = True
        '
        'CategoryHeadTableAdapter
        '
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'ManufacturerTblTableAdapter
        '
        Me.ManufacturerTblTableAdapter.ClearBeforeFill = True
        '
        'RackHeadTblTableAdapter
        '
        Me.RackHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TaxHeadTblTableAdapter
        '
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(315, 218)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeTextBox.TabIndex = 27
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn8, Me.ItemReOrderLevel, Me.ItemDiscountPer, Me.ItemMinMaxStatus, Me.ItemMinRate, Me.ItemMaxRate, Me.StockIN, Me.StockOUT, Me.ItemSection, Me.ItemServiceReminder, Me.ItemServiceRemindDays, Me.ItemDueTittle, Me.ItemContinuation, Me.ItemAddons, Me.ItemAnywareSearch, Me.ItemSupplier, Me.ItemRebatePer, Me.ItemLastCost, Me.ItemAverageCost, Me.ItemLandingCost})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(253, 244)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(225, 87)
        Me.ItemHeadTblDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ItemNameOthLang"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ItemNameOthLang"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ItemBarcode"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ItemBarcode"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ItemMode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ItemMode"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ItemUnit"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ItemCategory"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ItemRack"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ItemRack"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ItemCostRate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ItemCostRate"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ItemSaleRate"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ItemSaleRate"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ItemWholesaleRate"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ItemWholesaleRate"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ItemMRPRate"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ItemMRPRate"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ItemTAXClass"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ItemTAXClass"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ItemPurchaseVatPer"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ItemPurchaseVatPer"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ItemSalesVatPer"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ItemSalesVatPer"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ItemSGSTPer"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ItemSGSTPer"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ItemCGSTPer"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ItemCGSTPer"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ItemIGSTPer"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ItemIGSTPer"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ItemCESSPer"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ItemCESSPer"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ItemBatchStatus"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ItemBatchStatus"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'ItemReOrderLevel
        '
        Me.ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel"
        Me.ItemReOrderLevel.HeaderText = "ItemReOrderLevel"
        Me.ItemReOrderLevel.Name = "ItemReOrderLevel"
        Me.ItemReOrderLevel.ReadOnly = True
        '
        'ItemDiscountPer
        '
        Me.ItemDiscountPer.DataPropertyName = "ItemDiscountPer"
        Me.ItemDiscountPer.HeaderText = "ItemDiscountPer"
        Me.ItemDiscountPer.Name = "ItemDiscountPer"
        Me.ItemDiscountPer.ReadOnly = True
        '
        'ItemMinMaxStatus
        '
        Me.ItemMinMaxStatus.DataPropertyName = "ItemMinMaxStatus"
        Me.ItemMinMaxStatus.HeaderText = "ItemMinMaxStatus"
        Me.ItemMinMaxStatus.Name = "ItemMinMaxStatus"
        Me.ItemMinMaxStatus.ReadOnly = True
        '
        'ItemMinRate
        '
        Me.ItemMinRate.DataPropertyName = "ItemMinRate"
        Me.ItemMinRate.HeaderText = "ItemMinRate"
        Me.ItemMinRate.Name = "ItemMinRate"
        Me.ItemMinRate.ReadOnly = True
        '
        'ItemMaxRate
        '
        Me.ItemMaxRate.DataPropertyName = "ItemMaxRate"
        Me.ItemMaxRate.HeaderText = "ItemMaxRate"
        Me.ItemMaxRate.Name = "ItemMaxRate"
        Me.ItemMaxRate.ReadOnly = True
        '
        'StockIN
        '
        Me.StockIN.DataPropertyName = "StockIN"
        Me.StockIN.HeaderText = "StockIN"
        Me.StockIN.Name = "StockIN"
        Me.StockIN.ReadOnly = True
        '
        'StockOUT
        '
        Me.StockOUT.DataPropertyName = "StockOUT"
        Me.StockOUT.HeaderText = "StockOUT"
        Me.StockOUT.Name = "StockOUT"
        Me.StockOUT.ReadOnly = True
        '
        'ItemSection
        '
        Me.ItemSection.DataPropertyName = "ItemSection"
        Me.ItemSection.HeaderText = "ItemSection"
        Me.ItemSection.Name = "ItemSection"
        Me.ItemSection.ReadOnly = True
        '
        'ItemServiceReminder
        '
        Me.ItemServiceReminder.DataPropertyName = "ItemServiceReminder"
        Me.ItemServiceReminder.HeaderText = "ItemServiceReminder"
        Me.ItemServiceReminder.Name = "ItemServiceReminder"
        Me.ItemServiceReminder.ReadOnly = True
        '
        'ItemServiceRemindDays
        '
        Me.ItemServiceRemindDays.DataPropertyName = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.HeaderText = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.Name = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.ReadOnly = True
        '
        'ItemDueTittle
        '
        Me.ItemDueTittle.DataPropertyName = "ItemDueTittle"
        Me.ItemDueTittle.HeaderText = "ItemDueTittle"
        Me.ItemDueTittle.Name = "ItemDueTittle"
        Me.ItemDueTittle.ReadOnly = True
        '
        'ItemContinuation
        '
        Me.ItemContinuation.DataPropertyName = "ItemContinuation"
        Me.ItemContinuation.HeaderText = "ItemContinuation"
        Me.ItemContinuation.Name = "ItemContinuation"
        Me.ItemContinuation.ReadOnly = True
        '
        'ItemAddons
        '
        Me.ItemAddons.DataPropertyName = "ItemAddons"
        Me.ItemAddons.HeaderText = "ItemAddons"
        Me.ItemAddons.Name = "ItemAddons"
        Me.ItemAddons.ReadOnly = True
        '
        'ItemAnywareSearch
        '
        Me.ItemAnywareSearch.DataPropertyName = "ItemAnywareSearch"
        Me.ItemAnywareSearch.HeaderText = "ItemAnywareSearch"
        Me.ItemAnywareSearch.Name = "ItemAnywareSearch"
        Me.ItemAnywareSearch.ReadOnly = True
        '
        'ItemSupplier
        '
        Me.ItemSupplier.DataPropertyName = "ItemSupplier"
        Me.ItemSupplier.HeaderText = "ItemSupplier"
        Me.ItemSupplier.Name = "ItemSupplier"
        Me.ItemSupplier.ReadOnly = True
        '
        'ItemRebatePer
        '
        Me.ItemRebatePer.DataPropertyName = "ItemRebatePer"
        Me.ItemRebatePer.HeaderText = "ItemRebatePer"
        Me.ItemRebatePer.Name = "ItemRebatePer"
        Me.ItemRebatePer.ReadOnly = True
        '
        'ItemLastCost
        '
        Me.ItemLastCost.DataPropertyName = "ItemLastCost"
        Me.ItemLastCost.HeaderText = "ItemLastCost"
        Me.ItemLastCost.Name = "ItemLastCost"
        Me.ItemLastCost.ReadOnly = True
        '
        'ItemAverageCost
        '
        Me.ItemAverageCost.DataPropertyName = "ItemAverageCost"
        Me.ItemAverageCost.HeaderText = "ItemAverageCost"
        Me.ItemAverageCost.Name = "ItemAverageCost"
        Me.ItemAverageCost.ReadOnly = True
        '
        'ItemLandingCost
        '
        Me.ItemLandingCost.DataPropertyName = "ItemLandingCost"
        Me.ItemLandingCost.HeaderText = "ItemLandingCost"
        Me.ItemLandingCost.Name = "ItemLandingCost"
        Me.ItemLandingCost.ReadOnly = True
        '
        'BatchHeadBindingSource
        '
        Me.BatchHeadBindingSource.DataMember = "BatchHead"
        Me.BatchHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BatchHeadTableAdapter
        '
        Me.BatchHeadTableAdapter.ClearBeforeFill = True
        '
        'BatchHeadDataGridView
        '
        Me.BatchHeadDataGridView.AllowUserToAddRows = False
        Me.BatchHeadDataGridView.AllowUserToDeleteRows = False
        Me.BatchHeadDataGridView.AutoGenerateColumns = False
        Me.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.BatchHeadDataGridView.DataSource = Me.BatchHeadBindingSource
        Me.BatchHeadDataGridView.Location = New System.Drawing.Point(24, 244)
        Me.BatchHeadDataGridView.Name = "BatchHeadDataGridView"
        Me.BatchHeadDataGridView.ReadOnly = True
        Me.BatchHeadDataGridView.Size = New System.Drawing.Size(207, 94)
        Me.BatchHeadDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn32.HeaderText = "BatchCode"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn33.HeaderText = "BatchExpiry"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "BatchItemName"
        Me.DataGridViewTextBoxColumn34.HeaderText = "BatchItemName"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "BatchItemNameOlang"
        Me.DataGridViewTextBoxColumn35.HeaderText = "BatchItemNameOlang"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "BatchItemCode"
        Me.DataGridViewTextBoxColumn36.HeaderText = "BatchItemCode"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "BatchItemBarcode"
        Me.DataGridViewTextBoxColumn37.HeaderText = "BatchItemBarcode"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn38.HeaderText = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "BatchMRP"
        Me.DataGridViewTextBoxColumn39.HeaderText = "BatchMRP"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'BatchCodeTextBox
        '
        Me.BatchCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchCode", True))
        Me.BatchCodeTextBox.Location = New System.Drawing.Point(110, 218)
        Me.BatchCodeTextBox.Name = "BatchCodeTextBox"
        Me.BatchCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BatchCodeTextBox.TabIndex = 28
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(IsEnableLabel)
        Me.GroupBox1.Controls.Add(Me.IsEnableTextBox)
        Me.GroupBox1.Controls.Add(CategorySortLabel)
        Me.GroupBox1.Controls.Add(Me.CategorySortTextBox)
        Me.GroupBox1.Controls.Add(CategoryDefTaxClassLabel)
        Me.GroupBox1.Controls.Add(Me.CategoryDefTaxClassTextBox)
        Me.GroupBox1.Controls.Add(CessPerLabel)
        Me.GroupBox1.Controls.Add(Me.CessPerTextBox)
        Me.GroupBox1.Controls.Add(IGSTPerLabel)
        Me.GroupBox1.Controls.Add(Me.IGSTPerTextBox)
        Me.GroupBox1.Controls.Add(SGSTPerLabel)
        Me.GroupBox1.Controls.Add(Me.SGSTPerTextBox)
        Me.GroupBox1.Controls.Add(CGSTPerLabel)
        Me.GroupBox1.Controls.Add(Me.CGSTPerTextBox)
        Me.GroupBox1.Controls.Add(BatchCodeLabel)
        Me.GroupBox1.Controls.Add(Me.BatchCodeTextBox)
        Me.GroupBox1.Controls.Add(Me.BatchHeadDataGridView)
        Me.GroupBox1.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.GroupBox1.Controls.Add(ItemCodeLabel)
        Me.GroupBox1.Controls.Add(Me.ItemCodeTextBox)
        Me.GroupBox1.Controls.Add(SalesVatPerLabel)
        Me.GroupBox1.Controls.Add(Me.SalesVatPerTextBox)
        Me.GroupBox1.Controls.Add(PurchaseVATPerLabel)
        Me.GroupBox1.Controls.Add(Me.PurchaseVATPerTextBox)
        Me.GroupBox1.Controls.Add(TaxSpecifcIDLabel)
        Me.GroupBox1.Controls.Add(Me.TaxSpecifcIDTextBox)
        Me.GroupBox1.Controls.Add(RackNameLabel)
        Me.GroupBox1.Controls.Add(Me.RackNameTextBox)
        Me.GroupBox1.Controls.Add(Me.UnitNameTextBox)
        Me.GroupBox1.Controls.Add(RackBranchLabel)
        Me.GroupBox1.Controls.Add(UnitNameLabel)
        Me.GroupBox1.Controls.Add(Me.RackBranchTextBox)
        Me.GroupBox1.Controls.Add(Me.CategoryNameTextBox)
        Me.GroupBox1.Controls.Add(ManufacturerNameLabel)
        Me.GroupBox1.Controls.Add(CategoryNameLabel)
        Me.GroupBox1.Controls.Add(Me.ManufacturerNameTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(1206, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(353, 473)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'CessPerTextBox
        '
        Me.CessPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CessPer", True))
        Me.CessPerTextBox.Location = New System.Drawing.Point(533, 209)
        Me.CessPerTextBox.Name = "CessPerTextBox"
        Me.CessPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CessPerTextBox.TabIndex = 32
        '
        'IGSTPerTextBox
        '
        Me.IGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "IGSTPer", True))
        Me.IGSTPerTextBox.Location = New System.Drawing.Point(533, 183)
        Me.IGSTPerTextBox.Name = "IGSTPerTextBox"
        Me.IGSTPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IGSTPerTextBox.TabIndex = 31
        '
        'SGSTPerTextBox
        '
        Me.SGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SGSTPer", True))
        Me.SGSTPerTextBox.Location = New System.Drawing.Point(533, 131)
        Me.SGSTPerTextBox.Name = "SGSTPerTextBox"
        Me.SGSTPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SGSTPerTextBox.TabIndex = 30
        '
        'CGSTPerTextBox
        '
        Me.CGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CGSTPer", True))
        Me.CGSTPerTextBox.Location = New System.Drawing.Point(533, 157)
        Me.CGSTPerTextBox.Name = "CGSTPerTextBox"
        Me.CGSTPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CGSTPerTextBox.TabIndex = 29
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
        Me.Button4.Location = New System.Drawing.Point(941, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1265, 180)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 151)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1033, 512)
        Me.ShapeContainer1.TabIndex = 334
        Me.ShapeContainer1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(627, 474)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(229, 30)
        Me.Button2.TabIndex = 335
        Me.Button2.Text = "Open Excel File"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1317, 446)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(229, 30)
        Me.Button1.TabIndex = 336
        Me.Button1.Text = "Download Sample Fom Store"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'NextBtn
        '
        Me.NextBtn.BackColor = System.Drawing.Color.Teal
        Me.NextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NextBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NextBtn.FlatAppearance.BorderSize = 0
        Me.NextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextBtn.ForeColor = System.Drawing.Color.White
        Me.NextBtn.Location = New System.Drawing.Point(1353, 358)
        Me.NextBtn.Name = "NextBtn"
        Me.NextBtn.Size = New System.Drawing.Size(72, 30)
        Me.NextBtn.TabIndex = 340
        Me.NextBtn.Text = ">"
        Me.NextBtn.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Enabled = False
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1326, 404)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 30)
        Me.Button3.TabIndex = 341
        Me.Button3.Text = "IMPORT"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'TotCount
        '
        Me.TotCount.AutoSize = True
        Me.TotCount.Location = New System.Drawing.Point(1390, 168)
        Me.TotCount.Name = "TotCount"
        Me.TotCount.Size = New System.Drawing.Size(13, 13)
        Me.TotCount.TabIndex = 342
        Me.TotCount.Text = "0"
        '
        'Index
        '
        Me.Index.AutoSize = True
        Me.Index.Location = New System.Drawing.Point(1390, 183)
        Me.Index.Name = "Index"
        Me.Index.Size = New System.Drawing.Size(13, 13)
        Me.Index.TabIndex = 343
        Me.Index.Text = "0"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Manual", "Auto"})
        Me.ComboBox1.Location = New System.Drawing.Point(1353, 304)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(109, 28)
        Me.ComboBox1.TabIndex = 344
        '
        'ImportBtnNew
        '
        Me.ImportBtnNew.BackColor = System.Drawing.Color.Teal
        Me.ImportBtnNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImportBtnNew.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ImportBtnNew.FlatAppearance.BorderSize = 0
        Me.ImportBtnNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ImportBtnNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ImportBtnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportBtnNew.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportBtnNew.ForeColor = System.Drawing.Color.White
        Me.ImportBtnNew.Location = New System.Drawing.Point(862, 474)
        Me.ImportBtnNew.Name = "ImportBtnNew"
        Me.ImportBtnNew.Size = New System.Drawing.Size(165, 30)
        Me.ImportBtnNew.TabIndex = 345
        Me.ImportBtnNew.Text = "IMPORT"
        Me.ImportBtnNew.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 47)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1015, 416)
        Me.DataGridView1.TabIndex = 2
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1033, 33)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "  Excel Import"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'newpermission
        '
        Me.newpermission.Location = New System.Drawing.Point(811, 543)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 445
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 491)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(141, 13)
        Me.LinkLabel1.TabIndex = 446
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Download Sample Excel File"
        '
        'CategoryDefTaxClassLabel
        '
        CategoryDefTaxClassLabel.AutoSize = True
        CategoryDefTaxClassLabel.Location = New System.Drawing.Point(245, 384)
        CategoryDefTaxClassLabel.Name = "CategoryDefTaxClassLabel"
        CategoryDefTaxClassLabel.Size = New System.Drawing.Size(121, 13)
        CategoryDefTaxClassLabel.TabIndex = 32
        CategoryDefTaxClassLabel.Text = "Category Def Tax Class:"
        '
        'CategoryDefTaxClassTextBox
        '
        Me.CategoryDefTaxClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryHeadBindingSource, "CategoryDefTaxClass", True))
        Me.CategoryDefTaxClassTextBox.Location = New System.Drawing.Point(372, 381)
        Me.CategoryDefTaxClassTextBox.Name = "CategoryDefTaxClassTextBox"
        Me.CategoryDefTaxClassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CategoryDefTaxClassTextBox.TabIndex = 33
        '
        'CategorySortLabel
        '
        CategorySortLabel.AutoSize = True
        CategorySortLabel.Location = New System.Drawing.Point(292, 410)
        CategorySortLabel.Name = "CategorySortLabel"
        CategorySortLabel.Size = New System.Drawing.Size(74, 13)
        CategorySortLabel.TabIndex = 33
        CategorySortLabel.Text = "Category Sort:"
        '
        'CategorySortTextBox
        '
        Me.CategorySortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryHeadBindingSource, "CategorySort", True))
        Me.CategorySortTextBox.Location = New System.Drawing.Point(372, 407)
        Me.CategorySortTextBox.Name = "CategorySortTextBox"
        Me.CategorySortTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CategorySortTextBox.TabIndex = 34
        '
        'IsEnableLabel
        '
        IsEnableLabel.AutoSize = True
        IsEnableLabel.Location = New System.Drawing.Point(312, 436)
        IsEnableLabel.Name = "IsEnableLabel"
        IsEnableLabel.Size = New System.Drawing.Size(54, 13)
        IsEnableLabel.TabIndex = 34
        IsEnableLabel.Text = "Is Enable:"
        '
        'IsEnableTextBox
        '
        Me.IsEnableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryHeadBindingSource, "IsEnable", True))
        Me.IsEnableTextBox.Location = New System.Drawing.Point(372, 433)
        Me.IsEnableTextBox.Name = "IsEnableTextBox"
        Me.IsEnableTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IsEnableTextBox.TabIndex = 35
        '
        'ExcelImportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1033, 512)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ImportBtnNew)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Index)
        Me.Controls.Add(Me.TotCount)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.NextBtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "ExcelImportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ExcelImportFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RackHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
