<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BVsettileDisplayFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BVsettileDisplayFrm))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BVSettleBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BVSettleBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BVSettleDataGridView = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SettledVCNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SettledVCNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.SettledVCNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SettledVCNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CClossBTN = New System.Windows.Forms.Button()
        Me.MovLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MasterVoucherToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MasterVoucherToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MasterVCNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MasterVCNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn304 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn325 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn326 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn327 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn328 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn329 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn330 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BVSettleBindingNavigator.SuspendLayout()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.SuspendLayout()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BVSettleBindingSource
        '
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BVSettleTableAdapter
        '
        Me.BVSettleTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BVSettleTableAdapter = Me.BVSettleTableAdapter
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
        'BVSettleBindingNavigator
        '
        Me.BVSettleBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BVSettleBindingNavigator.BindingSource = Me.BVSettleBindingSource
        Me.BVSettleBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BVSettleBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BVSettleBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BVSettleBindingNavigatorSaveItem})
        Me.BVSettleBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BVSettleBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BVSettleBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BVSettleBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BVSettleBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BVSettleBindingNavigator.Name = "BVSettleBindingNavigator"
        Me.BVSettleBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BVSettleBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.BVSettleBindingNavigator.TabIndex = 0
        Me.BVSettleBindingNavigator.Text = "BindingNavigator1"
        Me.BVSettleBindingNavigator.Visible = False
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
        'BVSettleBindingNavigatorSaveItem
        '
        Me.BVSettleBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BVSettleBindingNavigatorSaveItem.Image = CType(resources.GetObject("BVSettleBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BVSettleBindingNavigatorSaveItem.Name = "BVSettleBindingNavigatorSaveItem"
        Me.BVSettleBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BVSettleBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BVSettleDataGridView
        '
        Me.BVSettleDataGridView.AllowUserToAddRows = False
        Me.BVSettleDataGridView.AllowUserToDeleteRows = False
        Me.BVSettleDataGridView.AutoGenerateColumns = False
        Me.BVSettleDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BVSettleDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BVSettleDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.BVSettleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BVSettleDataGridView.ColumnHeadersVisible = False
        Me.BVSettleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn325, Me.DataGridViewTextBoxColumn326, Me.DataGridViewTextBoxColumn327, Me.DataGridViewTextBoxColumn328, Me.DataGridViewTextBoxColumn329, Me.DataGridViewTextBoxColumn330})
        Me.BVSettleDataGridView.DataSource = Me.BVSettleBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BVSettleDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.BVSettleDataGridView.Location = New System.Drawing.Point(12, 84)
        Me.BVSettleDataGridView.Name = "BVSettleDataGridView"
        Me.BVSettleDataGridView.ReadOnly = True
        Me.BVSettleDataGridView.RowHeadersVisible = False
        Me.BVSettleDataGridView.RowHeadersWidth = 51
        Me.BVSettleDataGridView.RowTemplate.Height = 28
        Me.BVSettleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BVSettleDataGridView.Size = New System.Drawing.Size(653, 272)
        Me.BVSettleDataGridView.TabIndex = 2
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FillBy_SettledVCName_SettledVCNo_BranchToolStrip
        '
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettledVCNameToolStripLabel, Me.SettledVCNameToolStripTextBox, Me.SettledVCNoToolStripLabel, Me.SettledVCNoToolStripTextBox, Me.BranchToolStripLabel, Me.BranchToolStripTextBox, Me.FillBy_SettledVCName_SettledVCNo_BranchToolStripButton})
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.Name = "FillBy_SettledVCName_SettledVCNo_BranchToolStrip"
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.TabIndex = 3
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.Text = "FillBy_SettledVCName_SettledVCNo_BranchToolStrip"
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.Visible = False
        '
        'SettledVCNameToolStripLabel
        '
        Me.SettledVCNameToolStripLabel.Name = "SettledVCNameToolStripLabel"
        Me.SettledVCNameToolStripLabel.Size = New System.Drawing.Size(93, 22)
        Me.SettledVCNameToolStripLabel.Text = "SettledVCName:"
        '
        'SettledVCNameToolStripTextBox
        '
        Me.SettledVCNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SettledVCNameToolStripTextBox.Name = "SettledVCNameToolStripTextBox"
        Me.SettledVCNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'SettledVCNoToolStripLabel
        '
        Me.SettledVCNoToolStripLabel.Name = "SettledVCNoToolStripLabel"
        Me.SettledVCNoToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.SettledVCNoToolStripLabel.Text = "SettledVCNo:"
        '
        'SettledVCNoToolStripTextBox
        '
        Me.SettledVCNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SettledVCNoToolStripTextBox.Name = "SettledVCNoToolStripTextBox"
        Me.SettledVCNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel
        '
        Me.BranchToolStripLabel.Name = "BranchToolStripLabel"
        Me.BranchToolStripLabel.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel.Text = "Branch:"
        '
        'BranchToolStripTextBox
        '
        Me.BranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox.Name = "BranchToolStripTextBox"
        Me.BranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy_SettledVCName_SettledVCNo_BranchToolStripButton
        '
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStripButton.Name = "FillBy_SettledVCName_SettledVCNo_BranchToolStripButton"
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStripButton.Size = New System.Drawing.Size(241, 22)
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStripButton.Text = "FillBy_SettledVCName_SettledVCNo_Branch"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(425, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Ensure all settlements are removed before making any modifications."
        '
        'CClossBTN
        '
        Me.CClossBTN.BackColor = System.Drawing.Color.Teal
        Me.CClossBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CClossBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CClossBTN.FlatAppearance.BorderSize = 0
        Me.CClossBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CClossBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CClossBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CClossBTN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CClossBTN.ForeColor = System.Drawing.Color.White
        Me.CClossBTN.Location = New System.Drawing.Point(599, 0)
        Me.CClossBTN.Name = "CClossBTN"
        Me.CClossBTN.Size = New System.Drawing.Size(80, 39)
        Me.CClossBTN.TabIndex = 22264
        Me.CClossBTN.Text = "X"
        Me.CClossBTN.UseVisualStyleBackColor = False
        '
        'MovLbl
        '
        Me.MovLbl.BackColor = System.Drawing.Color.Teal
        Me.MovLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MovLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovLbl.ForeColor = System.Drawing.Color.White
        Me.MovLbl.Location = New System.Drawing.Point(0, 0)
        Me.MovLbl.Name = "MovLbl"
        Me.MovLbl.Size = New System.Drawing.Size(677, 39)
        Me.MovLbl.TabIndex = 22265
        Me.MovLbl.Text = "   Settlement Details"
        Me.MovLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(844, 215)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(70, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(677, 376)
        Me.ShapeContainer1.TabIndex = 22266
        Me.ShapeContainer1.TabStop = False
        '
        'FillByMasterVoucherMasterVCNoBranchToolStrip
        '
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterVoucherToolStripLabel, Me.MasterVoucherToolStripTextBox, Me.MasterVCNoToolStripLabel, Me.MasterVCNoToolStripTextBox, Me.BranchToolStripLabel1, Me.BranchToolStripTextBox1, Me.FillByMasterVoucherMasterVCNoBranchToolStripButton})
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Location = New System.Drawing.Point(0, 39)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Name = "FillByMasterVoucherMasterVCNoBranchToolStrip"
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Size = New System.Drawing.Size(931, 25)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.TabIndex = 22267
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Text = "FillByMasterVoucherMasterVCNoBranchToolStrip"
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Visible = False
        '
        'MasterVoucherToolStripLabel
        '
        Me.MasterVoucherToolStripLabel.Name = "MasterVoucherToolStripLabel"
        Me.MasterVoucherToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.MasterVoucherToolStripLabel.Text = "MasterVoucher:"
        '
        'MasterVoucherToolStripTextBox
        '
        Me.MasterVoucherToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MasterVoucherToolStripTextBox.Name = "MasterVoucherToolStripTextBox"
        Me.MasterVoucherToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MasterVCNoToolStripLabel
        '
        Me.MasterVCNoToolStripLabel.Name = "MasterVCNoToolStripLabel"
        Me.MasterVCNoToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.MasterVCNoToolStripLabel.Text = "MasterVCNo:"
        '
        'MasterVCNoToolStripTextBox
        '
        Me.MasterVCNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MasterVCNoToolStripTextBox.Name = "MasterVCNoToolStripTextBox"
        Me.MasterVCNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel1
        '
        Me.BranchToolStripLabel1.Name = "BranchToolStripLabel1"
        Me.BranchToolStripLabel1.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel1.Text = "Branch:"
        '
        'BranchToolStripTextBox1
        '
        Me.BranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox1.Name = "BranchToolStripTextBox1"
        Me.BranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMasterVoucherMasterVCNoBranchToolStripButton
        '
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Name = "FillByMasterVoucherMasterVCNoBranchToolStripButton"
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Size = New System.Drawing.Size(222, 22)
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Text = "FillByMasterVoucherMasterVCNoBranch"
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "BWID"
        Me.DataGridViewTextBoxColumn304.HeaderText = "BWID"
        Me.DataGridViewTextBoxColumn304.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        Me.DataGridViewTextBoxColumn304.ReadOnly = True
        Me.DataGridViewTextBoxColumn304.Visible = False
        Me.DataGridViewTextBoxColumn304.Width = 125
        '
        'DataGridViewTextBoxColumn325
        '
        Me.DataGridViewTextBoxColumn325.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn325.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn325.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        Me.DataGridViewTextBoxColumn325.ReadOnly = True
        Me.DataGridViewTextBoxColumn325.Width = 150
        '
        'DataGridViewTextBoxColumn326
        '
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "MasterVCNo"
        Me.DataGridViewTextBoxColumn326.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn326.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        Me.DataGridViewTextBoxColumn326.ReadOnly = True
        '
        'DataGridViewTextBoxColumn327
        '
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn327.HeaderText = "Settled Vc"
        Me.DataGridViewTextBoxColumn327.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        Me.DataGridViewTextBoxColumn327.ReadOnly = True
        Me.DataGridViewTextBoxColumn327.Width = 125
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "SettledVCNo"
        Me.DataGridViewTextBoxColumn328.HeaderText = "Settled VcNo"
        Me.DataGridViewTextBoxColumn328.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        Me.DataGridViewTextBoxColumn328.ReadOnly = True
        Me.DataGridViewTextBoxColumn328.Width = 150
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "SettleAmount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn329.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn329.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn329.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        Me.DataGridViewTextBoxColumn329.ReadOnly = True
        '
        'DataGridViewTextBoxColumn330
        '
        Me.DataGridViewTextBoxColumn330.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn330.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn330.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn330.Name = "DataGridViewTextBoxColumn330"
        Me.DataGridViewTextBoxColumn330.ReadOnly = True
        Me.DataGridViewTextBoxColumn330.Visible = False
        Me.DataGridViewTextBoxColumn330.Width = 125
        '
        'BVsettileDisplayFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(677, 376)
        Me.Controls.Add(Me.FillByMasterVoucherMasterVCNoBranchToolStrip)
        Me.Controls.Add(Me.CClossBTN)
        Me.Controls.Add(Me.MovLbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BVSettleDataGridView)
        Me.Controls.Add(Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip)
        Me.Controls.Add(Me.BVSettleBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BVsettileDisplayFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BVsettileDisplayFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BVSettleBindingNavigator.ResumeLayout(False)
        Me.BVSettleBindingNavigator.PerformLayout()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.ResumeLayout(False)
        Me.FillBy_SettledVCName_SettledVCNo_BranchToolStrip.PerformLayout()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.ResumeLayout(False)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BVSettleBindingSource As BindingSource
    Friend WithEvents BVSettleTableAdapter As DordaFenDBDataSetTableAdapters.BVSettleTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BVSettleBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents BVSettleBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BVSettleDataGridView As DataGridView
    Friend WithEvents Timer1 As Timer
    Friend WithEvents FillBy_SettledVCName_SettledVCNo_BranchToolStrip As ToolStrip
    Friend WithEvents SettledVCNameToolStripLabel As ToolStripLabel
    Friend WithEvents SettledVCNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents SettledVCNoToolStripLabel As ToolStripLabel
    Friend WithEvents SettledVCNoToolStripTextBox As ToolStripTextBox
    Friend WithEvents BranchToolStripLabel As ToolStripLabel
    Friend WithEvents BranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillBy_SettledVCName_SettledVCNo_BranchToolStripButton As ToolStripButton
    Friend WithEvents Label2 As Label
    Friend WithEvents CClossBTN As Button
    Friend WithEvents MovLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents FillByMasterVoucherMasterVCNoBranchToolStrip As ToolStrip
    Friend WithEvents MasterVoucherToolStripLabel As ToolStripLabel
    Friend WithEvents MasterVoucherToolStripTextBox As ToolStripTextBox
    Friend WithEvents MasterVCNoToolStripLabel As ToolStripLabel
    Friend WithEvents MasterVCNoToolStripTextBox As ToolStripTextBox
    Friend WithEvents BranchToolStripLabel1 As ToolStripLabel
    Friend WithEvents BranchToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents FillByMasterVoucherMasterVCNoBranchToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn304 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn325 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn326 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn327 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn328 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn329 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn330 As DataGridViewTextBoxColumn
End Class
