Namespace Global.DordaFen
Partial Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ComNameLabel As System.Windows.Forms.Label
        Dim ComAddressLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AgingAnalysisFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDefaultSalesMan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days0to30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days31to60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days61to90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days91to120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Over120Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalsPanel = New System.Windows.Forms.Panel()
        Me.TotalsDataGridView = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.EmployeeCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GenerateBtn = New System.Windows.Forms.Button()
        Me.AsOfDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PartyCombo = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ComLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VeryOldDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ComNameTextBox = New System.Windows.Forms.TextBox()
        Me.ComAddressTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TrackBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.ToExcel = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TrackingGrid = New System.Windows.Forms.DataGridView()
        Me.TrackingHeading = New System.Windows.Forms.Label()
        Me.TrackingTotal = New System.Windows.Forms.Label()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        ComNameLabel = New System.Windows.Forms.Label()
        ComAddressLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TotalsPanel.SuspendLayout()
        CType(Me.TotalsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.TrackingGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComNameLabel
        '
        ComNameLabel.AutoSize = True
        ComNameLabel.Location = New System.Drawing.Point(26, 62)
        ComNameLabel.Name = "ComNameLabel"
        ComNameLabel.Size = New System.Drawing.Size(62, 13)
        ComNameLabel.TabIndex = 0
        ComNameLabel.Text = "Com Name:"
        '
        'ComAddressLabel
        '
        ComAddressLabel.AutoSize = True
        ComAddressLabel.Location = New System.Drawing.Point(16, 88)
        ComAddressLabel.Name = "ComAddressLabel"
        ComAddressLabel.Size = New System.Drawing.Size(72, 13)
        ComAddressLabel.TabIndex = 2
        ComAddressLabel.Text = "Com Address:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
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
        'LedgerHeadTblBindingNavigator
        '
        Me.LedgerHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerHeadTblBindingNavigator.BindingSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerHeadTblBindingNavigatorSaveItem})
        Me.LedgerHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerHeadTblBindingNavigator.Name = "LedgerHeadTblBindingNavigator"
        Me.LedgerHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(1060, 25)
        Me.LedgerHeadTblBindingNavigator.TabIndex = 0
        Me.LedgerHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerHeadTblBindingNavigator.Visible = False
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
        'LedgerHeadTblBindingNavigatorSaveItem
        '
        Me.LedgerHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerHeadTblBindingNavigatorSaveItem.Name = "LedgerHeadTblBindingNavigatorSaveItem"
        Me.LedgerHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.LedDefaultSalesMan, Me.DataGridViewTextBoxColumn19, Me.Days0to30, Me.Days31to60, Me.Days61to90, Me.Days91to120, Me.Over120Days})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowTemplate.Height = 26
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(773, 441)
        Me.LedgerHeadTblDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 160
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'LedDefaultSalesMan
        '
        Me.LedDefaultSalesMan.DataPropertyName = "LedDefaultSalesMan"
        Me.LedDefaultSalesMan.HeaderText = "Employee"
        Me.LedDefaultSalesMan.Name = "LedDefaultSalesMan"
        Me.LedDefaultSalesMan.ReadOnly = True
        Me.LedDefaultSalesMan.Width = 120
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedStatementBalance"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn19.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 110
        '
        'Days0to30
        '
        Me.Days0to30.DataPropertyName = "Days0to30"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Days0to30.DefaultCellStyle = DataGridViewCellStyle9
        Me.Days0to30.HeaderText = "0 to 30 Days"
        Me.Days0to30.Name = "Days0to30"
        Me.Days0to30.ReadOnly = True
        Me.Days0to30.Width = 90
        '
        'Days31to60
        '
        Me.Days31to60.DataPropertyName = "Days31to60"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Days31to60.DefaultCellStyle = DataGridViewCellStyle3
        Me.Days31to60.HeaderText = "31 to 60 Days"
        Me.Days31to60.Name = "Days31to60"
        Me.Days31to60.ReadOnly = True
        Me.Days31to60.Width = 90
        '
        'Days61to90
        '
        Me.Days61to90.DataPropertyName = "Days61to90"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Days61to90.DefaultCellStyle = DataGridViewCellStyle4
        Me.Days61to90.HeaderText = "61 to 90 Days"
        Me.Days61to90.Name = "Days61to90"
        Me.Days61to90.ReadOnly = True
        Me.Days61to90.Width = 90
        '
        'Days91to120
        '
        Me.Days91to120.DataPropertyName = "Days91to120"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Days91to120.DefaultCellStyle = DataGridViewCellStyle5
        Me.Days91to120.HeaderText = "91 to 120 Days"
        Me.Days91to120.Name = "Days91to120"
        Me.Days91to120.ReadOnly = True
        Me.Days91to120.Width = 90
        '
        'Over120Days
        '
        Me.Over120Days.DataPropertyName = "Over120Days"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Over120Days.DefaultCellStyle = DataGridViewCellStyle6
        Me.Over120Days.HeaderText = "Over 120 Days"
        Me.Over120Days.Name = "Over120Days"
        Me.Over120Days.ReadOnly = True
        Me.Over120Days.Width = 90
        '
        'TotalsPanel
        '
        Me.TotalsPanel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TotalsPanel.Controls.Add(Me.TotalsDataGridView)
        Me.TotalsPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TotalsPanel.Location = New System.Drawing.Point(3, 444)
        Me.TotalsPanel.Name = "TotalsPanel"
        Me.TotalsPanel.Size = New System.Drawing.Size(773, 30)
        Me.TotalsPanel.TabIndex = 2
        '
        'TotalsDataGridView
        '
        Me.TotalsDataGridView.AllowUserToAddRows = False
        Me.TotalsDataGridView.AllowUserToDeleteRows = False
        Me.TotalsDataGridView.AllowUserToResizeColumns = False
        Me.TotalsDataGridView.AllowUserToResizeRows = False
        Me.TotalsDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.TotalsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TotalsDataGridView.ColumnHeadersVisible = False
        Me.TotalsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TotalsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TotalsDataGridView.MultiSelect = False
        Me.TotalsDataGridView.Name = "TotalsDataGridView"
        Me.TotalsDataGridView.ReadOnly = True
        Me.TotalsDataGridView.RowHeadersVisible = False
        Me.TotalsDataGridView.RowTemplate.Height = 28
        Me.TotalsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TotalsDataGridView.Size = New System.Drawing.Size(773, 30)
        Me.TotalsDataGridView.TabIndex = 0
        Me.TotalsDataGridView.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 562)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.MoveLbl)
        Me.Panel1.Controls.Add(Me.EmployeeCombo)
        Me.Panel1.Controls.Add(Me.BranchCombo)
        Me.Panel1.Controls.Add(Me.GenerateBtn)
        Me.Panel1.Controls.Add(Me.AsOfDateTimePicker)
        Me.Panel1.Controls.Add(Me.PartyCombo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 159)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(267, 244)
        Me.Panel1.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(8, 146)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 26)
        Me.Button3.TabIndex = 582
        Me.Button3.Text = "As Date Of"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(8, 82)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 26)
        Me.Button2.TabIndex = 581
        Me.Button2.Text = "Party"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(8, 114)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 26)
        Me.Button1.TabIndex = 580
        Me.Button1.Text = "Employee"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(8, 50)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(86, 26)
        Me.Button11.TabIndex = 579
        Me.Button11.Text = "Branch"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(267, 26)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "Aging Analysis"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EmployeeCombo
        '
        Me.EmployeeCombo.DataSource = Me.LedgerHeadTblBindingSource1
        Me.EmployeeCombo.DisplayMember = "LedName"
        Me.EmployeeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployeeCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeCombo.FormattingEnabled = True
        Me.EmployeeCombo.Location = New System.Drawing.Point(94, 114)
        Me.EmployeeCombo.Name = "EmployeeCombo"
        Me.EmployeeCombo.Size = New System.Drawing.Size(165, 26)
        Me.EmployeeCombo.TabIndex = 4
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'BranchCombo
        '
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(94, 50)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(165, 26)
        Me.BranchCombo.TabIndex = 3
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'GenerateBtn
        '
        Me.GenerateBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GenerateBtn.FlatAppearance.BorderSize = 0
        Me.GenerateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.GenerateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.GenerateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GenerateBtn.ForeColor = System.Drawing.Color.White
        Me.GenerateBtn.Location = New System.Drawing.Point(9, 187)
        Me.GenerateBtn.Name = "GenerateBtn"
        Me.GenerateBtn.Size = New System.Drawing.Size(250, 34)
        Me.GenerateBtn.TabIndex = 2
        Me.GenerateBtn.Text = "Generate Report"
        Me.GenerateBtn.UseVisualStyleBackColor = False
        '
        'AsOfDateTimePicker
        '
        Me.AsOfDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsOfDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AsOfDateTimePicker.Location = New System.Drawing.Point(94, 146)
        Me.AsOfDateTimePicker.Name = "AsOfDateTimePicker"
        Me.AsOfDateTimePicker.Size = New System.Drawing.Size(165, 26)
        Me.AsOfDateTimePicker.TabIndex = 1
        '
        'PartyCombo
        '
        Me.PartyCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PartyCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyCombo.FormattingEnabled = True
        Me.PartyCombo.Items.AddRange(New Object() {"Customers", "Suppliers"})
        Me.PartyCombo.Location = New System.Drawing.Point(94, 82)
        Me.PartyCombo.Name = "PartyCombo"
        Me.PartyCombo.Size = New System.Drawing.Size(165, 26)
        Me.PartyCombo.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ComLogoPictureBox)
        Me.Panel3.Controls.Add(Me.VeryOldDatePicker)
        Me.Panel3.Controls.Add(Me.ComNameTextBox)
        Me.Panel3.Controls.Add(ComAddressLabel)
        Me.Panel3.Controls.Add(ComNameLabel)
        Me.Panel3.Controls.Add(Me.ComAddressTextBox)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(33, 20)
        Me.Panel3.TabIndex = 1
        '
        'ComLogoPictureBox
        '
        Me.ComLogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTBLBindingSource, "ComLogo", True))
        Me.ComLogoPictureBox.Location = New System.Drawing.Point(189, 52)
        Me.ComLogoPictureBox.Name = "ComLogoPictureBox"
        Me.ComLogoPictureBox.Size = New System.Drawing.Size(100, 95)
        Me.ComLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ComLogoPictureBox.TabIndex = 5
        Me.ComLogoPictureBox.TabStop = False
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'VeryOldDatePicker
        '
        Me.VeryOldDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VeryOldDatePicker.Location = New System.Drawing.Point(9, 33)
        Me.VeryOldDatePicker.Name = "VeryOldDatePicker"
        Me.VeryOldDatePicker.Size = New System.Drawing.Size(198, 20)
        Me.VeryOldDatePicker.TabIndex = 3
        Me.VeryOldDatePicker.Value = New Date(1800, 11, 2, 5, 53, 0, 0)
        '
        'ComNameTextBox
        '
        Me.ComNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComName", True))
        Me.ComNameTextBox.Location = New System.Drawing.Point(94, 59)
        Me.ComNameTextBox.Name = "ComNameTextBox"
        Me.ComNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComNameTextBox.TabIndex = 1
        '
        'ComAddressTextBox
        '
        Me.ComAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComAddress", True))
        Me.ComAddressTextBox.Location = New System.Drawing.Point(94, 85)
        Me.ComAddressTextBox.Multiline = True
        Me.ComAddressTextBox.Name = "ComAddressTextBox"
        Me.ComAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComAddressTextBox.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(273, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(787, 56)
        Me.Panel2.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TrackBtn)
        Me.Panel5.Controls.Add(Me.HomeBtn)
        Me.Panel5.Controls.Add(Me.ToExcel)
        Me.Panel5.Controls.Add(Me.PrintBtn)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(430, 56)
        Me.Panel5.TabIndex = 397
        '
        'TrackBtn
        '
        Me.TrackBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TrackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TrackBtn.Enabled = False
        Me.TrackBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TrackBtn.FlatAppearance.BorderSize = 0
        Me.TrackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TrackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TrackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TrackBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TrackBtn.ForeColor = System.Drawing.Color.White
        Me.TrackBtn.Image = CType(resources.GetObject("TrackBtn.Image"), System.Drawing.Image)
        Me.TrackBtn.Location = New System.Drawing.Point(233, 6)
        Me.TrackBtn.Name = "TrackBtn"
        Me.TrackBtn.Size = New System.Drawing.Size(45, 45)
        Me.TrackBtn.TabIndex = 22264
        Me.TrackBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TrackBtn.UseVisualStyleBackColor = False
        '
        'HomeBtn
        '
        Me.HomeBtn.AccessibleName = "Home"
        Me.HomeBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.HomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatAppearance.BorderSize = 0
        Me.HomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeBtn.ForeColor = System.Drawing.Color.White
        Me.HomeBtn.Image = CType(resources.GetObject("HomeBtn.Image"), System.Drawing.Image)
        Me.HomeBtn.Location = New System.Drawing.Point(13, 6)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(124, 45)
        Me.HomeBtn.TabIndex = 22263
        Me.HomeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.UseVisualStyleBackColor = False
        '
        'ToExcel
        '
        Me.ToExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToExcel.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ToExcel.FlatAppearance.BorderSize = 0
        Me.ToExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ToExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToExcel.ForeColor = System.Drawing.Color.White
        Me.ToExcel.Image = CType(resources.GetObject("ToExcel.Image"), System.Drawing.Image)
        Me.ToExcel.Location = New System.Drawing.Point(186, 6)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22262
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PrintBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PrintBtn.FlatAppearance.BorderSize = 0
        Me.PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), System.Drawing.Image)
        Me.PrintBtn.Location = New System.Drawing.Point(139, 6)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 452
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(10, 56)
        Me.Panel12.TabIndex = 448
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(590, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(197, 56)
        Me.Panel10.TabIndex = 396
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(71, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 56)
        Me.Button4.TabIndex = 393
        Me.Button4.Text = "_"
        Me.Button4.UseVisualStyleBackColor = False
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
        Me.CloseBtn.Location = New System.Drawing.Point(113, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 56)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(273, 56)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(787, 506)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.TabPage1.Controls.Add(Me.TotalsPanel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(779, 477)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(779, 477)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(773, 471)
        Me.ReportViewer1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TrackingGrid)
        Me.TabPage3.Controls.Add(Me.TrackingHeading)
        Me.TabPage3.Controls.Add(Me.TrackingTotal)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(779, 477)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TrackingGrid
        '
        Me.TrackingGrid.AllowUserToAddRows = False
        Me.TrackingGrid.AllowUserToDeleteRows = False
        Me.TrackingGrid.BackgroundColor = System.Drawing.Color.White
        Me.TrackingGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TrackingGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TrackingGrid.DefaultCellStyle = DataGridViewCellStyle8
        Me.TrackingGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackingGrid.Location = New System.Drawing.Point(3, 61)
        Me.TrackingGrid.MultiSelect = False
        Me.TrackingGrid.Name = "TrackingGrid"
        Me.TrackingGrid.ReadOnly = True
        Me.TrackingGrid.RowHeadersVisible = False
        Me.TrackingGrid.RowTemplate.Height = 26
        Me.TrackingGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TrackingGrid.Size = New System.Drawing.Size(773, 383)
        Me.TrackingGrid.TabIndex = 0
        '
        'TrackingHeading
        '
        Me.TrackingHeading.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TrackingHeading.Dock = System.Windows.Forms.DockStyle.Top
        Me.TrackingHeading.ForeColor = System.Drawing.Color.White
        Me.TrackingHeading.Location = New System.Drawing.Point(3, 3)
        Me.TrackingHeading.Name = "TrackingHeading"
        Me.TrackingHeading.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TrackingHeading.Size = New System.Drawing.Size(773, 58)
        Me.TrackingHeading.TabIndex = 1
        Me.TrackingHeading.Text = "Statement of Account"
        Me.TrackingHeading.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackingTotal
        '
        Me.TrackingTotal.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TrackingTotal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TrackingTotal.Location = New System.Drawing.Point(3, 444)
        Me.TrackingTotal.Name = "TrackingTotal"
        Me.TrackingTotal.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TrackingTotal.Size = New System.Drawing.Size(773, 30)
        Me.TrackingTotal.TabIndex = 2
        Me.TrackingTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(251, 51)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(809, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 5
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        '
        'LedLedgerTypeToolStripLabel
        '
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.LedLedgerTypeToolStripLabel.Text = "LedLedgerType:"
        '
        'LedLedgerTypeToolStripTextBox
        '
        Me.LedLedgerTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox"
        Me.LedLedgerTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerTypeToolStripButton
        '
        Me.FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton"
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(119, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ReportViewer2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(779, 477)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(773, 471)
        Me.ReportViewer2.TabIndex = 1
        '
        'AgingAnalysisFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 562)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AgingAnalysisFrm"
        Me.Text = "AgingAnalysisFrm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TotalsPanel.ResumeLayout(False)
        CType(Me.TotalsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.TrackingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
