Namespace Global.DordaFen
Partial Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inventory_Reconciliation))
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
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerMainTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerMainTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.BranchLabel = New System.Windows.Forms.Label()
        Me.FromDateLabel = New System.Windows.Forms.Label()
        Me.ToDateLabel = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridsSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.LedgerTotalsPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.LedgerVoucherCountCaptionLabel = New System.Windows.Forms.Label()
        Me.LedgerVoucherCountValueLabel = New System.Windows.Forms.Label()
        Me.TotalDebitCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalDebitValueLabel = New System.Windows.Forms.Label()
        Me.TotalCreditCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalCreditValueLabel = New System.Windows.Forms.Label()
        Me.LedgerNetCaptionLabel = New System.Windows.Forms.Label()
        Me.LedgerNetValueLabel = New System.Windows.Forms.Label()
        Me.LedgerSectionLabel = New System.Windows.Forms.Label()
        Me.TransactionTotalsPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TransactionVoucherCountCaptionLabel = New System.Windows.Forms.Label()
        Me.TransactionVoucherCountValueLabel = New System.Windows.Forms.Label()
        Me.TotalValueInCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalValueInLabel = New System.Windows.Forms.Label()
        Me.TotalValueOutCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalValueOutLabel = New System.Windows.Forms.Label()
        Me.TransactionNetCaptionLabel = New System.Windows.Forms.Label()
        Me.TransactionNetValueLabel = New System.Windows.Forms.Label()
        Me.TransactionSectionLabel = New System.Windows.Forms.Label()
        Me.DifferenceLabel = New System.Windows.Forms.Label()
        Me.VoucherComparisonLabel = New System.Windows.Forms.Label()
        Me.VoucherCountDifferenceLabel = New System.Windows.Forms.Label()
        Me.VoucherViewLabel = New System.Windows.Forms.Label()
        Me.VoucherViewCmb = New System.Windows.Forms.ComboBox()
        Me.ReconciliationNoticeLabel = New System.Windows.Forms.Label()
        Me.totalsToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ResultsLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMainTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridsSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridsSplitContainer.Panel1.SuspendLayout()
        Me.GridsSplitContainer.Panel2.SuspendLayout()
        Me.GridsSplitContainer.SuspendLayout()
        Me.LedgerTotalsPanel.SuspendLayout()
        Me.TransactionTotalsPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ResultsLayout.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Me.LedgerMainTBLTableAdapter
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
        'LedgerMainTBLBindingNavigator
        '
        Me.LedgerMainTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerMainTBLBindingNavigator.BindingSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerMainTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerMainTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerMainTBLBindingNavigatorSaveItem})
        Me.LedgerMainTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerMainTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerMainTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerMainTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerMainTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerMainTBLBindingNavigator.Name = "LedgerMainTBLBindingNavigator"
        Me.LedgerMainTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerMainTBLBindingNavigator.Size = New System.Drawing.Size(1154, 25)
        Me.LedgerMainTBLBindingNavigator.TabIndex = 0
        Me.LedgerMainTBLBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerMainTBLBindingNavigator.Visible = False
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
        'LedgerMainTBLBindingNavigatorSaveItem
        '
        Me.LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerMainTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerMainTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Name = "LedgerMainTBLBindingNavigatorSaveItem"
        Me.LedgerMainTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.LedgerMainTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedgerMainTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeight = 40
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.LedgerMainTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerMainTBLDataGridView.EnableHeadersVisualStyles = False
        Me.LedgerMainTBLDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(0, 30)
        Me.LedgerMainTBLDataGridView.MultiSelect = False
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.RowTemplate.Height = 32
        Me.LedgerMainTBLDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(1077, 140)
        Me.LedgerMainTBLDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedDate"
        DataGridViewCellStyle4.Format = "dd MMM yyyy"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 110
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn2.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher Type"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn6.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Voucher No."
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 110
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn4.FillWeight = 180.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedDr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn9.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedCr"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn10.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'FillByLedLedgerNameLedBranchLedDateToolStrip
        '
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel, Me.LedLedgerNameToolStripTextBox, Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.LedDateToolStripLabel, Me.LedDateToolStripTextBox, Me.LedDate2ToolStripLabel, Me.LedDate2ToolStripTextBox, Me.FillByLedLedgerNameLedBranchLedDateToolStripButton})
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Name = "FillByLedLedgerNameLedBranchLedDateToolStrip"
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Size = New System.Drawing.Size(1154, 25)
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.TabIndex = 2
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Text = "FillByLedLedgerNameLedBranchLedDateToolStrip"
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.Visible = False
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
        'FillByLedLedgerNameLedBranchLedDateToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.Name = "FillByLedLedgerNameLedBranchLedDateToolStripButton"
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.Size = New System.Drawing.Size(225, 22)
        Me.FillByLedLedgerNameLedBranchLedDateToolStripButton.Text = "FillByLedLedgerNameLedBranchLedDate"
        '
        'BranchCmb
        '
        Me.BranchCmb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(9, 172)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(216, 23)
        Me.BranchCmb.TabIndex = 2
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'StartDate
        '
        Me.StartDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartDate.CustomFormat = "dd MMM yyyy"
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartDate.Location = New System.Drawing.Point(9, 73)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(216, 23)
        Me.StartDate.TabIndex = 0
        '
        'EndDate
        '
        Me.EndDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndDate.CustomFormat = "dd MMM yyyy"
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndDate.Location = New System.Drawing.Point(9, 123)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(216, 23)
        Me.EndDate.TabIndex = 1
        '
        'BranchLabel
        '
        Me.BranchLabel.AutoSize = True
        Me.BranchLabel.Location = New System.Drawing.Point(6, 158)
        Me.BranchLabel.Name = "BranchLabel"
        Me.BranchLabel.Size = New System.Drawing.Size(44, 15)
        Me.BranchLabel.TabIndex = 0
        Me.BranchLabel.Text = "Branch"
        '
        'FromDateLabel
        '
        Me.FromDateLabel.AutoSize = True
        Me.FromDateLabel.Location = New System.Drawing.Point(8, 58)
        Me.FromDateLabel.Name = "FromDateLabel"
        Me.FromDateLabel.Size = New System.Drawing.Size(61, 15)
        Me.FromDateLabel.TabIndex = 1
        Me.FromDateLabel.Text = "From date"
        '
        'ToDateLabel
        '
        Me.ToDateLabel.AutoSize = True
        Me.ToDateLabel.Location = New System.Drawing.Point(7, 109)
        Me.ToDateLabel.Name = "ToDateLabel"
        Me.ToDateLabel.Size = New System.Drawing.Size(46, 15)
        Me.ToDateLabel.TabIndex = 2
        Me.ToDateLabel.Text = "To date"
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.RefreshButton.FlatAppearance.BorderSize = 0
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshButton.ForeColor = System.Drawing.Color.White
        Me.RefreshButton.Location = New System.Drawing.Point(9, 247)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(216, 36)
        Me.RefreshButton.TabIndex = 4
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.UseVisualStyleBackColor = False
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoEllipsis = True
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.StatusLabel.Location = New System.Drawing.Point(0, 686)
        Me.StatusLabel.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(1077, 22)
        Me.StatusLabel.TabIndex = 4
        Me.StatusLabel.Text = "Select a branch and date range to view inventory transactions."
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TransactionsTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionsTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.TransactionsTBLDataGridView.ColumnHeadersHeight = 40
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn88, Me.InValue, Me.OutValue})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionsTBLDataGridView.EnableHeadersVisualStyles = False
        Me.TransactionsTBLDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(0, 30)
        Me.TransactionsTBLDataGridView.MultiSelect = False
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowTemplate.Height = 32
        Me.TransactionsTBLDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(1077, 194)
        Me.TransactionsTBLDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn8.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Voucher No."
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn20.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn20.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn22.FillWeight = 220.0!
        Me.DataGridViewTextBoxColumn22.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn24.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn24.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn25.FillWeight = 140.0!
        Me.DataGridViewTextBoxColumn25.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MQtyIN"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn37.FillWeight = 85.0!
        Me.DataGridViewTextBoxColumn37.HeaderText = "Qty In"
        Me.DataGridViewTextBoxColumn37.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MQtyOUT"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn38.FillWeight = 85.0!
        Me.DataGridViewTextBoxColumn38.HeaderText = "Qty Out"
        Me.DataGridViewTextBoxColumn38.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "MTotalCost"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        Me.DataGridViewTextBoxColumn88.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn88.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn88.HeaderText = "Total Cost"
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Visible = False
        '
        'InValue
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        Me.InValue.DefaultCellStyle = DataGridViewCellStyle13
        Me.InValue.FillWeight = 130.0!
        Me.InValue.HeaderText = "Value In"
        Me.InValue.MinimumWidth = 90
        Me.InValue.Name = "InValue"
        Me.InValue.ReadOnly = True
        '
        'OutValue
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.OutValue.DefaultCellStyle = DataGridViewCellStyle14
        Me.OutValue.FillWeight = 130.0!
        Me.OutValue.HeaderText = "Value Out"
        Me.OutValue.MinimumWidth = 90
        Me.OutValue.Name = "OutValue"
        Me.OutValue.ReadOnly = True
        '
        'GridsSplitContainer
        '
        Me.GridsSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridsSplitContainer.Location = New System.Drawing.Point(0, 44)
        Me.GridsSplitContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.GridsSplitContainer.Name = "GridsSplitContainer"
        Me.GridsSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'GridsSplitContainer.Panel1
        '
        Me.GridsSplitContainer.Panel1.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.GridsSplitContainer.Panel1.Controls.Add(Me.LedgerTotalsPanel)
        Me.GridsSplitContainer.Panel1.Controls.Add(Me.LedgerSectionLabel)
        Me.GridsSplitContainer.Panel1MinSize = 198
        '
        'GridsSplitContainer.Panel2
        '
        Me.GridsSplitContainer.Panel2.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.GridsSplitContainer.Panel2.Controls.Add(Me.TransactionTotalsPanel)
        Me.GridsSplitContainer.Panel2.Controls.Add(Me.TransactionSectionLabel)
        Me.GridsSplitContainer.Panel2MinSize = 198
        Me.GridsSplitContainer.Size = New System.Drawing.Size(1077, 520)
        Me.GridsSplitContainer.SplitterDistance = 230
        Me.GridsSplitContainer.SplitterWidth = 6
        Me.GridsSplitContainer.TabIndex = 4
        Me.GridsSplitContainer.TabStop = False
        '
        'LedgerTotalsPanel
        '
        Me.LedgerTotalsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.LedgerTotalsPanel.ColumnCount = 4
        Me.LedgerTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LedgerTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LedgerTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LedgerTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.LedgerTotalsPanel.Controls.Add(Me.LedgerVoucherCountCaptionLabel, 0, 0)
        Me.LedgerTotalsPanel.Controls.Add(Me.LedgerVoucherCountValueLabel, 0, 1)
        Me.LedgerTotalsPanel.Controls.Add(Me.TotalDebitCaptionLabel, 1, 0)
        Me.LedgerTotalsPanel.Controls.Add(Me.TotalDebitValueLabel, 1, 1)
        Me.LedgerTotalsPanel.Controls.Add(Me.TotalCreditCaptionLabel, 2, 0)
        Me.LedgerTotalsPanel.Controls.Add(Me.TotalCreditValueLabel, 2, 1)
        Me.LedgerTotalsPanel.Controls.Add(Me.LedgerNetCaptionLabel, 3, 0)
        Me.LedgerTotalsPanel.Controls.Add(Me.LedgerNetValueLabel, 3, 1)
        Me.LedgerTotalsPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LedgerTotalsPanel.Location = New System.Drawing.Point(0, 170)
        Me.LedgerTotalsPanel.Name = "LedgerTotalsPanel"
        Me.LedgerTotalsPanel.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.LedgerTotalsPanel.RowCount = 2
        Me.LedgerTotalsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.LedgerTotalsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.LedgerTotalsPanel.Size = New System.Drawing.Size(1077, 60)
        Me.LedgerTotalsPanel.TabIndex = 1
        '
        'LedgerVoucherCountCaptionLabel
        '
        Me.LedgerVoucherCountCaptionLabel.AccessibleName = "Unique vouchers"
        Me.LedgerVoucherCountCaptionLabel.AutoEllipsis = True
        Me.LedgerVoucherCountCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerVoucherCountCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.LedgerVoucherCountCaptionLabel.Location = New System.Drawing.Point(0, 4)
        Me.LedgerVoucherCountCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LedgerVoucherCountCaptionLabel.Name = "LedgerVoucherCountCaptionLabel"
        Me.LedgerVoucherCountCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.LedgerVoucherCountCaptionLabel.Size = New System.Drawing.Size(269, 26)
        Me.LedgerVoucherCountCaptionLabel.TabIndex = 0
        Me.LedgerVoucherCountCaptionLabel.Text = "Unique vouchers"
        Me.LedgerVoucherCountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedgerVoucherCountValueLabel
        '
        Me.LedgerVoucherCountValueLabel.AccessibleName = "Unique vouchers"
        Me.LedgerVoucherCountValueLabel.AutoEllipsis = True
        Me.LedgerVoucherCountValueLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LedgerVoucherCountValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerVoucherCountValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LedgerVoucherCountValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LedgerVoucherCountValueLabel.Location = New System.Drawing.Point(0, 30)
        Me.LedgerVoucherCountValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LedgerVoucherCountValueLabel.Name = "LedgerVoucherCountValueLabel"
        Me.LedgerVoucherCountValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.LedgerVoucherCountValueLabel.Size = New System.Drawing.Size(269, 30)
        Me.LedgerVoucherCountValueLabel.TabIndex = 1
        Me.LedgerVoucherCountValueLabel.Text = "0"
        Me.LedgerVoucherCountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalDebitCaptionLabel
        '
        Me.TotalDebitCaptionLabel.AccessibleName = "Total Debit"
        Me.TotalDebitCaptionLabel.AutoEllipsis = True
        Me.TotalDebitCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalDebitCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalDebitCaptionLabel.Location = New System.Drawing.Point(269, 4)
        Me.TotalDebitCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalDebitCaptionLabel.Name = "TotalDebitCaptionLabel"
        Me.TotalDebitCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TotalDebitCaptionLabel.Size = New System.Drawing.Size(269, 26)
        Me.TotalDebitCaptionLabel.TabIndex = 2
        Me.TotalDebitCaptionLabel.Text = "Total Debit"
        Me.TotalDebitCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalDebitValueLabel
        '
        Me.TotalDebitValueLabel.AccessibleName = "Total Debit"
        Me.TotalDebitValueLabel.AutoEllipsis = True
        Me.TotalDebitValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalDebitValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalDebitValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalDebitValueLabel.Location = New System.Drawing.Point(269, 30)
        Me.TotalDebitValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalDebitValueLabel.Name = "TotalDebitValueLabel"
        Me.TotalDebitValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TotalDebitValueLabel.Size = New System.Drawing.Size(269, 30)
        Me.TotalDebitValueLabel.TabIndex = 3
        Me.TotalDebitValueLabel.Text = "0.000"
        Me.TotalDebitValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalCreditCaptionLabel
        '
        Me.TotalCreditCaptionLabel.AccessibleName = "Total Credit"
        Me.TotalCreditCaptionLabel.AutoEllipsis = True
        Me.TotalCreditCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalCreditCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalCreditCaptionLabel.Location = New System.Drawing.Point(538, 4)
        Me.TotalCreditCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalCreditCaptionLabel.Name = "TotalCreditCaptionLabel"
        Me.TotalCreditCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TotalCreditCaptionLabel.Size = New System.Drawing.Size(269, 26)
        Me.TotalCreditCaptionLabel.TabIndex = 4
        Me.TotalCreditCaptionLabel.Text = "Total Credit"
        Me.TotalCreditCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalCreditValueLabel
        '
        Me.TotalCreditValueLabel.AccessibleName = "Total Credit"
        Me.TotalCreditValueLabel.AutoEllipsis = True
        Me.TotalCreditValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalCreditValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalCreditValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalCreditValueLabel.Location = New System.Drawing.Point(538, 30)
        Me.TotalCreditValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalCreditValueLabel.Name = "TotalCreditValueLabel"
        Me.TotalCreditValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TotalCreditValueLabel.Size = New System.Drawing.Size(269, 30)
        Me.TotalCreditValueLabel.TabIndex = 5
        Me.TotalCreditValueLabel.Text = "0.000"
        Me.TotalCreditValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedgerNetCaptionLabel
        '
        Me.LedgerNetCaptionLabel.AccessibleName = "Net (Dr - Cr)"
        Me.LedgerNetCaptionLabel.AutoEllipsis = True
        Me.LedgerNetCaptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.LedgerNetCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerNetCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.LedgerNetCaptionLabel.Location = New System.Drawing.Point(807, 4)
        Me.LedgerNetCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LedgerNetCaptionLabel.Name = "LedgerNetCaptionLabel"
        Me.LedgerNetCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.LedgerNetCaptionLabel.Size = New System.Drawing.Size(270, 26)
        Me.LedgerNetCaptionLabel.TabIndex = 6
        Me.LedgerNetCaptionLabel.Text = "Net (Dr - Cr)"
        Me.LedgerNetCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedgerNetValueLabel
        '
        Me.LedgerNetValueLabel.AccessibleName = "Net (Dr - Cr)"
        Me.LedgerNetValueLabel.AutoEllipsis = True
        Me.LedgerNetValueLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.LedgerNetValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerNetValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LedgerNetValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.LedgerNetValueLabel.Location = New System.Drawing.Point(807, 30)
        Me.LedgerNetValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LedgerNetValueLabel.Name = "LedgerNetValueLabel"
        Me.LedgerNetValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.LedgerNetValueLabel.Size = New System.Drawing.Size(270, 30)
        Me.LedgerNetValueLabel.TabIndex = 7
        Me.LedgerNetValueLabel.Text = "0.000"
        Me.LedgerNetValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedgerSectionLabel
        '
        Me.LedgerSectionLabel.BackColor = System.Drawing.Color.White
        Me.LedgerSectionLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.LedgerSectionLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LedgerSectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.LedgerSectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.LedgerSectionLabel.Name = "LedgerSectionLabel"
        Me.LedgerSectionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.LedgerSectionLabel.Size = New System.Drawing.Size(1077, 30)
        Me.LedgerSectionLabel.TabIndex = 5
        Me.LedgerSectionLabel.Text = "Inventory ledger"
        Me.LedgerSectionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransactionTotalsPanel
        '
        Me.TransactionTotalsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TransactionTotalsPanel.ColumnCount = 4
        Me.TransactionTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TransactionTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TransactionTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TransactionTotalsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TransactionTotalsPanel.Controls.Add(Me.TransactionVoucherCountCaptionLabel, 0, 0)
        Me.TransactionTotalsPanel.Controls.Add(Me.TransactionVoucherCountValueLabel, 0, 1)
        Me.TransactionTotalsPanel.Controls.Add(Me.TotalValueInCaptionLabel, 1, 0)
        Me.TransactionTotalsPanel.Controls.Add(Me.TotalValueInLabel, 1, 1)
        Me.TransactionTotalsPanel.Controls.Add(Me.TotalValueOutCaptionLabel, 2, 0)
        Me.TransactionTotalsPanel.Controls.Add(Me.TotalValueOutLabel, 2, 1)
        Me.TransactionTotalsPanel.Controls.Add(Me.TransactionNetCaptionLabel, 3, 0)
        Me.TransactionTotalsPanel.Controls.Add(Me.TransactionNetValueLabel, 3, 1)
        Me.TransactionTotalsPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TransactionTotalsPanel.Location = New System.Drawing.Point(0, 224)
        Me.TransactionTotalsPanel.Name = "TransactionTotalsPanel"
        Me.TransactionTotalsPanel.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.TransactionTotalsPanel.RowCount = 2
        Me.TransactionTotalsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TransactionTotalsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TransactionTotalsPanel.Size = New System.Drawing.Size(1077, 60)
        Me.TransactionTotalsPanel.TabIndex = 1
        '
        'TransactionVoucherCountCaptionLabel
        '
        Me.TransactionVoucherCountCaptionLabel.AccessibleName = "Unique vouchers"
        Me.TransactionVoucherCountCaptionLabel.AutoEllipsis = True
        Me.TransactionVoucherCountCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionVoucherCountCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TransactionVoucherCountCaptionLabel.Location = New System.Drawing.Point(0, 4)
        Me.TransactionVoucherCountCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TransactionVoucherCountCaptionLabel.Name = "TransactionVoucherCountCaptionLabel"
        Me.TransactionVoucherCountCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TransactionVoucherCountCaptionLabel.Size = New System.Drawing.Size(269, 26)
        Me.TransactionVoucherCountCaptionLabel.TabIndex = 0
        Me.TransactionVoucherCountCaptionLabel.Text = "Unique vouchers"
        Me.TransactionVoucherCountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransactionVoucherCountValueLabel
        '
        Me.TransactionVoucherCountValueLabel.AccessibleName = "Unique vouchers"
        Me.TransactionVoucherCountValueLabel.AutoEllipsis = True
        Me.TransactionVoucherCountValueLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TransactionVoucherCountValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionVoucherCountValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TransactionVoucherCountValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TransactionVoucherCountValueLabel.Location = New System.Drawing.Point(0, 30)
        Me.TransactionVoucherCountValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TransactionVoucherCountValueLabel.Name = "TransactionVoucherCountValueLabel"
        Me.TransactionVoucherCountValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TransactionVoucherCountValueLabel.Size = New System.Drawing.Size(269, 30)
        Me.TransactionVoucherCountValueLabel.TabIndex = 1
        Me.TransactionVoucherCountValueLabel.Text = "0"
        Me.TransactionVoucherCountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalValueInCaptionLabel
        '
        Me.TotalValueInCaptionLabel.AccessibleName = "Total Value In"
        Me.TotalValueInCaptionLabel.AutoEllipsis = True
        Me.TotalValueInCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalValueInCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalValueInCaptionLabel.Location = New System.Drawing.Point(269, 4)
        Me.TotalValueInCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalValueInCaptionLabel.Name = "TotalValueInCaptionLabel"
        Me.TotalValueInCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TotalValueInCaptionLabel.Size = New System.Drawing.Size(269, 26)
        Me.TotalValueInCaptionLabel.TabIndex = 2
        Me.TotalValueInCaptionLabel.Text = "Total Value In"
        Me.TotalValueInCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalValueInLabel
        '
        Me.TotalValueInLabel.AccessibleName = "Total Value In"
        Me.TotalValueInLabel.AutoEllipsis = True
        Me.TotalValueInLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalValueInLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalValueInLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalValueInLabel.Location = New System.Drawing.Point(269, 30)
        Me.TotalValueInLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalValueInLabel.Name = "TotalValueInLabel"
        Me.TotalValueInLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TotalValueInLabel.Size = New System.Drawing.Size(269, 30)
        Me.TotalValueInLabel.TabIndex = 3
        Me.TotalValueInLabel.Text = "0.000"
        Me.TotalValueInLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalValueOutCaptionLabel
        '
        Me.TotalValueOutCaptionLabel.AccessibleName = "Total Value Out"
        Me.TotalValueOutCaptionLabel.AutoEllipsis = True
        Me.TotalValueOutCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalValueOutCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalValueOutCaptionLabel.Location = New System.Drawing.Point(538, 4)
        Me.TotalValueOutCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalValueOutCaptionLabel.Name = "TotalValueOutCaptionLabel"
        Me.TotalValueOutCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TotalValueOutCaptionLabel.Size = New System.Drawing.Size(269, 26)
        Me.TotalValueOutCaptionLabel.TabIndex = 4
        Me.TotalValueOutCaptionLabel.Text = "Total Value Out"
        Me.TotalValueOutCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalValueOutLabel
        '
        Me.TotalValueOutLabel.AccessibleName = "Total Value Out"
        Me.TotalValueOutLabel.AutoEllipsis = True
        Me.TotalValueOutLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalValueOutLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TotalValueOutLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TotalValueOutLabel.Location = New System.Drawing.Point(538, 30)
        Me.TotalValueOutLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalValueOutLabel.Name = "TotalValueOutLabel"
        Me.TotalValueOutLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TotalValueOutLabel.Size = New System.Drawing.Size(269, 30)
        Me.TotalValueOutLabel.TabIndex = 5
        Me.TotalValueOutLabel.Text = "0.000"
        Me.TotalValueOutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TransactionNetCaptionLabel
        '
        Me.TransactionNetCaptionLabel.AccessibleName = "Net (In - Out)"
        Me.TransactionNetCaptionLabel.AutoEllipsis = True
        Me.TransactionNetCaptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TransactionNetCaptionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionNetCaptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TransactionNetCaptionLabel.Location = New System.Drawing.Point(807, 4)
        Me.TransactionNetCaptionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TransactionNetCaptionLabel.Name = "TransactionNetCaptionLabel"
        Me.TransactionNetCaptionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TransactionNetCaptionLabel.Size = New System.Drawing.Size(270, 26)
        Me.TransactionNetCaptionLabel.TabIndex = 6
        Me.TransactionNetCaptionLabel.Text = "Net (In - Out)"
        Me.TransactionNetCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransactionNetValueLabel
        '
        Me.TransactionNetValueLabel.AccessibleName = "Net (In - Out)"
        Me.TransactionNetValueLabel.AutoEllipsis = True
        Me.TransactionNetValueLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TransactionNetValueLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionNetValueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TransactionNetValueLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TransactionNetValueLabel.Location = New System.Drawing.Point(807, 30)
        Me.TransactionNetValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TransactionNetValueLabel.Name = "TransactionNetValueLabel"
        Me.TransactionNetValueLabel.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TransactionNetValueLabel.Size = New System.Drawing.Size(270, 30)
        Me.TransactionNetValueLabel.TabIndex = 7
        Me.TransactionNetValueLabel.Text = "0.000"
        Me.TransactionNetValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TransactionSectionLabel
        '
        Me.TransactionSectionLabel.BackColor = System.Drawing.Color.White
        Me.TransactionSectionLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TransactionSectionLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TransactionSectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TransactionSectionLabel.Location = New System.Drawing.Point(0, 0)
        Me.TransactionSectionLabel.Name = "TransactionSectionLabel"
        Me.TransactionSectionLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.TransactionSectionLabel.Size = New System.Drawing.Size(1077, 30)
        Me.TransactionSectionLabel.TabIndex = 12
        Me.TransactionSectionLabel.Text = "Inventory transactions"
        Me.TransactionSectionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DifferenceLabel
        '
        Me.DifferenceLabel.AutoEllipsis = True
        Me.DifferenceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DifferenceLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DifferenceLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DifferenceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.DifferenceLabel.Location = New System.Drawing.Point(0, 652)
        Me.DifferenceLabel.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.DifferenceLabel.Name = "DifferenceLabel"
        Me.DifferenceLabel.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DifferenceLabel.Size = New System.Drawing.Size(1077, 30)
        Me.DifferenceLabel.TabIndex = 5
        Me.DifferenceLabel.Text = "Difference (ledger net - transaction net): 0.000"
        Me.DifferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VoucherComparisonLabel
        '
        Me.VoucherComparisonLabel.AutoEllipsis = True
        Me.VoucherComparisonLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VoucherComparisonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.VoucherComparisonLabel.Location = New System.Drawing.Point(0, 601)
        Me.VoucherComparisonLabel.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.VoucherComparisonLabel.Name = "VoucherComparisonLabel"
        Me.VoucherComparisonLabel.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.VoucherComparisonLabel.Size = New System.Drawing.Size(1077, 44)
        Me.VoucherComparisonLabel.TabIndex = 6
        Me.VoucherComparisonLabel.Text = "Voucher checks: 0 matched | 0 different | 0 missing | 0 incomplete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amber: amount differ" &
    "ence | Red: missing voucher | Purple: incomplete data. Hover for details."
        Me.VoucherComparisonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VoucherCountDifferenceLabel
        '
        Me.VoucherCountDifferenceLabel.AutoEllipsis = True
        Me.VoucherCountDifferenceLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.VoucherCountDifferenceLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VoucherCountDifferenceLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VoucherCountDifferenceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.VoucherCountDifferenceLabel.Location = New System.Drawing.Point(0, 570)
        Me.VoucherCountDifferenceLabel.Margin = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.VoucherCountDifferenceLabel.Name = "VoucherCountDifferenceLabel"
        Me.VoucherCountDifferenceLabel.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.VoucherCountDifferenceLabel.Size = New System.Drawing.Size(1077, 28)
        Me.VoucherCountDifferenceLabel.TabIndex = 7
        Me.VoucherCountDifferenceLabel.Text = "Voucher count difference (ledger - transactions): 0 | Branch differences: 0"
        Me.VoucherCountDifferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VoucherViewLabel
        '
        Me.VoucherViewLabel.AutoSize = True
        Me.VoucherViewLabel.Location = New System.Drawing.Point(8, 203)
        Me.VoucherViewLabel.Name = "VoucherViewLabel"
        Me.VoucherViewLabel.Size = New System.Drawing.Size(36, 15)
        Me.VoucherViewLabel.TabIndex = 8
        Me.VoucherViewLabel.Text = "Show"
        '
        'VoucherViewCmb
        '
        Me.VoucherViewCmb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VoucherViewCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VoucherViewCmb.DropDownWidth = 208
        Me.VoucherViewCmb.Items.AddRange(New Object() {"All vouchers", "Issues only"})
        Me.VoucherViewCmb.Location = New System.Drawing.Point(9, 218)
        Me.VoucherViewCmb.Name = "VoucherViewCmb"
        Me.VoucherViewCmb.Size = New System.Drawing.Size(216, 23)
        Me.VoucherViewCmb.TabIndex = 3
        Me.totalsToolTip.SetToolTip(Me.VoucherViewCmb, "Issues only shows mismatched, missing and incomplete vouchers in both grids. All " &
        "item lines for each issue remain visible. Choose All vouchers to restore the full" &
        " date/branch selection.")
        '
        'ReconciliationNoticeLabel
        '
        Me.ReconciliationNoticeLabel.AutoEllipsis = True
        Me.ReconciliationNoticeLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ReconciliationNoticeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReconciliationNoticeLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReconciliationNoticeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.ReconciliationNoticeLabel.Location = New System.Drawing.Point(0, 0)
        Me.ReconciliationNoticeLabel.Margin = New System.Windows.Forms.Padding(0, 0, 0, 12)
        Me.ReconciliationNoticeLabel.Name = "ReconciliationNoticeLabel"
        Me.ReconciliationNoticeLabel.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ReconciliationNoticeLabel.Size = New System.Drawing.Size(1077, 32)
        Me.ReconciliationNoticeLabel.TabIndex = 9
        Me.ReconciliationNoticeLabel.Text = "Select a branch and date range."
        Me.ReconciliationNoticeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(240, 795)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 795)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(240, 795)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RefreshButton)
        Me.Panel4.Controls.Add(Me.StartDate)
        Me.Panel4.Controls.Add(Me.VoucherViewCmb)
        Me.Panel4.Controls.Add(Me.EndDate)
        Me.Panel4.Controls.Add(Me.BranchCmb)
        Me.Panel4.Controls.Add(Me.VoucherViewLabel)
        Me.Panel4.Controls.Add(Me.BranchLabel)
        Me.Panel4.Controls.Add(Me.ToDateLabel)
        Me.Panel4.Controls.Add(Me.FromDateLabel)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 250)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(234, 294)
        Me.Panel4.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ResultsLayout)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(240, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(16)
        Me.Panel2.Size = New System.Drawing.Size(1109, 740)
        Me.Panel2.TabIndex = 1
        '
        'ResultsLayout
        '
        Me.ResultsLayout.ColumnCount = 1
        Me.ResultsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ResultsLayout.Controls.Add(Me.ReconciliationNoticeLabel, 0, 0)
        Me.ResultsLayout.Controls.Add(Me.GridsSplitContainer, 0, 1)
        Me.ResultsLayout.Controls.Add(Me.VoucherCountDifferenceLabel, 0, 2)
        Me.ResultsLayout.Controls.Add(Me.VoucherComparisonLabel, 0, 3)
        Me.ResultsLayout.Controls.Add(Me.DifferenceLabel, 0, 4)
        Me.ResultsLayout.Controls.Add(Me.StatusLabel, 0, 5)
        Me.ResultsLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsLayout.Location = New System.Drawing.Point(16, 16)
        Me.ResultsLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultsLayout.Name = "ResultsLayout"
        Me.ResultsLayout.RowCount = 6
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.ResultsLayout.Size = New System.Drawing.Size(1077, 708)
        Me.ResultsLayout.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.MoveLbl)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(240, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1109, 55)
        Me.Panel3.TabIndex = 448
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button1)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(928, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(181, 55)
        Me.Panel10.TabIndex = 394
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(55, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 55)
        Me.Button1.TabIndex = 393
        Me.Button1.Text = "_"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.White
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(97, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 55)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.MoveLbl.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(328, 55)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "Inventory Reconciliation"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Inventory_Reconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1349, 795)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedDateToolStrip)
        Me.Controls.Add(Me.LedgerMainTBLBindingNavigator)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1100, 700)
        Me.Name = "Inventory_Reconciliation"
        Me.Text = "Inventory Reconciliation"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMainTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerMainTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchLedDateToolStrip.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridsSplitContainer.Panel1.ResumeLayout(False)
        Me.GridsSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.GridsSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridsSplitContainer.ResumeLayout(False)
        Me.LedgerTotalsPanel.ResumeLayout(False)
        Me.TransactionTotalsPanel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResultsLayout.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
