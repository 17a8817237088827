Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DayBookFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DayBookFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TransactionSingleTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TransactionSingleTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinDebitLedger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinCreditLedger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.MSDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParyt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSVoucherType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSModeOfPayment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCashAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCashAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPBankAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPBankAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCreditAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCreditAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherSummaryGrid = New System.Windows.Forms.DataGridView()
        Me.SMVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaryGrid = New System.Windows.Forms.DataGridView()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.FillByMSBranchDaterangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSBranchDaterangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByBranchPostingDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinPosingDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinPosingDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinPosingDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinPosingDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBranchPostingDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FillByMSDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSDateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByPostingDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinPosingDateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinPosingDateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinPosingDate2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinPosingDate2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByPostingDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.logopnl = New System.Windows.Forms.PictureBox()
        Me.VcDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Voucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Party = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cash = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSBranchDaterangeToolStrip.SuspendLayout()
        Me.FillByBranchPostingDateRangeToolStrip.SuspendLayout()
        Me.FillByMSDateRangeToolStrip.SuspendLayout()
        Me.FillByPostingDateRangeToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Me.LedgerVoucherTBLTableAdapter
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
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
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(948, 25)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 0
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
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn109, Me.LedSinDebitLedger, Me.LedSinCreditLedger, Me.DataGridViewTextBoxColumn118})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(22, 97)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.ReadOnly = True
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(141, 72)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn110.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn106.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn109.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        '
        'LedSinDebitLedger
        '
        Me.LedSinDebitLedger.DataPropertyName = "LedSinDebitLedger"
        Me.LedSinDebitLedger.HeaderText = "LedSinDebitLedger"
        Me.LedSinDebitLedger.Name = "LedSinDebitLedger"
        Me.LedSinDebitLedger.ReadOnly = True
        '
        'LedSinCreditLedger
        '
        Me.LedSinCreditLedger.DataPropertyName = "LedSinCreditLedger"
        Me.LedSinCreditLedger.HeaderText = "LedSinCreditLedger"
        Me.LedSinCreditLedger.Name = "LedSinCreditLedger"
        Me.LedSinCreditLedger.ReadOnly = True
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "LedSinAmount"
        Me.DataGridViewTextBoxColumn118.HeaderText = "LedSinAmount"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSDate, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.MSParyt, Me.MSReference, Me.DataGridViewTextBoxColumn27, Me.MSVoucherType, Me.MSModeOfPayment, Me.MSMOPCashAccount, Me.MSMOPCashAmt, Me.MSMOPBankAccount, Me.MSMOPBankAmt, Me.MSMOPCreditAccount, Me.MSMOPCreditAmt})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(22, 25)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(141, 66)
        Me.TransactionSingleTBLDataGridView.TabIndex = 2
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
        'MSVoucherType
        '
        Me.MSVoucherType.DataPropertyName = "MSVoucherType"
        Me.MSVoucherType.HeaderText = "MSVoucherType"
        Me.MSVoucherType.Name = "MSVoucherType"
        Me.MSVoucherType.ReadOnly = True
        '
        'MSModeOfPayment
        '
        Me.MSModeOfPayment.DataPropertyName = "MSModeOfPayment"
        Me.MSModeOfPayment.HeaderText = "MSModeOfPayment"
        Me.MSModeOfPayment.Name = "MSModeOfPayment"
        Me.MSModeOfPayment.ReadOnly = True
        '
        'MSMOPCashAccount
        '
        Me.MSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        Me.MSMOPCashAccount.HeaderText = "MSMOPCashAccount"
        Me.MSMOPCashAccount.Name = "MSMOPCashAccount"
        Me.MSMOPCashAccount.ReadOnly = True
        '
        'MSMOPCashAmt
        '
        Me.MSMOPCashAmt.DataPropertyName = "MSMOPCashAmt"
        Me.MSMOPCashAmt.HeaderText = "MSMOPCashAmt"
        Me.MSMOPCashAmt.Name = "MSMOPCashAmt"
        Me.MSMOPCashAmt.ReadOnly = True
        '
        'MSMOPBankAccount
        '
        Me.MSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        Me.MSMOPBankAccount.HeaderText = "MSMOPBankAccount"
        Me.MSMOPBankAccount.Name = "MSMOPBankAccount"
        Me.MSMOPBankAccount.ReadOnly = True
        '
        'MSMOPBankAmt
        '
        Me.MSMOPBankAmt.DataPropertyName = "MSMOPBankAmt"
        Me.MSMOPBankAmt.HeaderText = "MSMOPBankAmt"
        Me.MSMOPBankAmt.Name = "MSMOPBankAmt"
        Me.MSMOPBankAmt.ReadOnly = True
        '
        'MSMOPCreditAccount
        '
        Me.MSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.HeaderText = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.Name = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.ReadOnly = True
        '
        'MSMOPCreditAmt
        '
        Me.MSMOPCreditAmt.DataPropertyName = "MSMOPCreditAmt"
        Me.MSMOPCreditAmt.HeaderText = "MSMOPCreditAmt"
        Me.MSMOPCreditAmt.Name = "MSMOPCreditAmt"
        Me.MSMOPCreditAmt.ReadOnly = True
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VoucherSummaryGrid.DefaultCellStyle = DataGridViewCellStyle1
        Me.VoucherSummaryGrid.Location = New System.Drawing.Point(15, 18)
        Me.VoucherSummaryGrid.Name = "VoucherSummaryGrid"
        Me.VoucherSummaryGrid.ReadOnly = True
        Me.VoucherSummaryGrid.RowHeadersVisible = False
        Me.VoucherSummaryGrid.Size = New System.Drawing.Size(358, 209)
        Me.VoucherSummaryGrid.TabIndex = 810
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N3"
        Me.SMTotal.DefaultCellStyle = DataGridViewCellStyle2
        Me.SMTotal.HeaderText = "Total"
        Me.SMTotal.Name = "SMTotal"
        Me.SMTotal.ReadOnly = True
        '
        'SummaryGrid
        '
        Me.SummaryGrid.AllowUserToAddRows = False
        Me.SummaryGrid.AllowUserToDeleteRows = False
        Me.SummaryGrid.BackgroundColor = System.Drawing.Color.White
        Me.SummaryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SummaryGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.SummaryGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VcDate, Me.Voucher, Me.Number, Me.Party, Me.Ref, Me.Amount, Me.VCType, Me.MOP, Me.Cash, Me.CashAmt, Me.Bank, Me.BankAmt, Me.Credit, Me.CreditAmt})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SummaryGrid.DefaultCellStyle = DataGridViewCellStyle3
        Me.SummaryGrid.Location = New System.Drawing.Point(377, 115)
        Me.SummaryGrid.Name = "SummaryGrid"
        Me.SummaryGrid.ReadOnly = True
        Me.SummaryGrid.RowHeadersVisible = False
        Me.SummaryGrid.RowTemplate.Height = 32
        Me.SummaryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SummaryGrid.Size = New System.Drawing.Size(179, 142)
        Me.SummaryGrid.TabIndex = 809
        Me.SummaryGrid.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(9, 58)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 26)
        Me.Button9.TabIndex = 817
        Me.Button9.Text = "From Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(9, 90)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(91, 26)
        Me.Button10.TabIndex = 818
        Me.Button10.Text = "To Date"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(59, 32)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 815
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'BranchCombo
        '
        Me.BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BranchCombo.BackColor = System.Drawing.Color.White
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCombo.ForeColor = System.Drawing.Color.Black
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(100, 26)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(153, 26)
        Me.BranchCombo.TabIndex = 814
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 145)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(244, 30)
        Me.Button4.TabIndex = 813
        Me.Button4.Text = "Show Statement"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'StartDate
        '
        Me.StartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(100, 58)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(153, 26)
        Me.StartDate.TabIndex = 811
        '
        'EndDate
        '
        Me.EndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(100, 90)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(153, 26)
        Me.EndDate.TabIndex = 812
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
        Me.Button2.Location = New System.Drawing.Point(9, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 26)
        Me.Button2.TabIndex = 816
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByMSBranchDaterangeToolStrip
        '
        Me.FillByMSBranchDaterangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSDateToolStripLabel, Me.MSDateToolStripTextBox, Me.MSDate2ToolStripLabel, Me.MSDate2ToolStripTextBox, Me.FillByMSBranchDaterangeToolStripButton})
        Me.FillByMSBranchDaterangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSBranchDaterangeToolStrip.Name = "FillByMSBranchDaterangeToolStrip"
        Me.FillByMSBranchDaterangeToolStrip.Size = New System.Drawing.Size(1190, 25)
        Me.FillByMSBranchDaterangeToolStrip.TabIndex = 819
        Me.FillByMSBranchDaterangeToolStrip.Text = "FillByMSBranchDaterangeToolStrip"
        Me.FillByMSBranchDaterangeToolStrip.Visible = False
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
        'MSDateToolStripLabel
        '
        Me.MSDateToolStripLabel.Name = "MSDateToolStripLabel"
        Me.MSDateToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MSDateToolStripLabel.Text = "MSDate:"
        '
        'MSDateToolStripTextBox
        '
        Me.MSDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDateToolStripTextBox.Name = "MSDateToolStripTextBox"
        Me.MSDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSDate2ToolStripLabel
        '
        Me.MSDate2ToolStripLabel.Name = "MSDate2ToolStripLabel"
        Me.MSDate2ToolStripLabel.Size = New System.Drawing.Size(57, 22)
        Me.MSDate2ToolStripLabel.Text = "MSDate2:"
        '
        'MSDate2ToolStripTextBox
        '
        Me.MSDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox"
        Me.MSDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSBranchDaterangeToolStripButton
        '
        Me.FillByMSBranchDaterangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSBranchDaterangeToolStripButton.Name = "FillByMSBranchDaterangeToolStripButton"
        Me.FillByMSBranchDaterangeToolStripButton.Size = New System.Drawing.Size(147, 22)
        Me.FillByMSBranchDaterangeToolStripButton.Text = "FillByMSBranchDaterange"
        '
        'FillByBranchPostingDateRangeToolStrip
        '
        Me.FillByBranchPostingDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.LedSinPosingDateToolStripLabel, Me.LedSinPosingDateToolStripTextBox, Me.LedSinPosingDate2ToolStripLabel, Me.LedSinPosingDate2ToolStripTextBox, Me.FillByBranchPostingDateRangeToolStripButton})
        Me.FillByBranchPostingDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBranchPostingDateRangeToolStrip.Name = "FillByBranchPostingDateRangeToolStrip"
        Me.FillByBranchPostingDateRangeToolStrip.Size = New System.Drawing.Size(1190, 25)
        Me.FillByBranchPostingDateRangeToolStrip.TabIndex = 820
        Me.FillByBranchPostingDateRangeToolStrip.Text = "FillByBranchPostingDateRangeToolStrip"
        Me.FillByBranchPostingDateRangeToolStrip.Visible = False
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
        'LedSinPosingDateToolStripLabel
        '
        Me.LedSinPosingDateToolStripLabel.Name = "LedSinPosingDateToolStripLabel"
        Me.LedSinPosingDateToolStripLabel.Size = New System.Drawing.Size(105, 22)
        Me.LedSinPosingDateToolStripLabel.Text = "LedSinPosingDate:"
        '
        'LedSinPosingDateToolStripTextBox
        '
        Me.LedSinPosingDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinPosingDateToolStripTextBox.Name = "LedSinPosingDateToolStripTextBox"
        Me.LedSinPosingDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinPosingDate2ToolStripLabel
        '
        Me.LedSinPosingDate2ToolStripLabel.Name = "LedSinPosingDate2ToolStripLabel"
        Me.LedSinPosingDate2ToolStripLabel.Size = New System.Drawing.Size(111, 22)
        Me.LedSinPosingDate2ToolStripLabel.Text = "LedSinPosingDate2:"
        '
        'LedSinPosingDate2ToolStripTextBox
        '
        Me.LedSinPosingDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinPosingDate2ToolStripTextBox.Name = "LedSinPosingDate2ToolStripTextBox"
        Me.LedSinPosingDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBranchPostingDateRangeToolStripButton
        '
        Me.FillByBranchPostingDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBranchPostingDateRangeToolStripButton.Name = "FillByBranchPostingDateRangeToolStripButton"
        Me.FillByBranchPostingDateRangeToolStripButton.Size = New System.Drawing.Size(173, 22)
        Me.FillByBranchPostingDateRangeToolStripButton.Text = "FillByBranchPostingDateRange"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(9, 122)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox1.TabIndex = 821
        Me.CheckBox1.Text = "All Vouchers"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'FillByMSDateRangeToolStrip
        '
        Me.FillByMSDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSDateToolStripLabel1, Me.MSDateToolStripTextBox1, Me.MSDate2ToolStripLabel1, Me.MSDate2ToolStripTextBox1, Me.FillByMSDateRangeToolStripButton})
        Me.FillByMSDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSDateRangeToolStrip.Name = "FillByMSDateRangeToolStrip"
        Me.FillByMSDateRangeToolStrip.Size = New System.Drawing.Size(1190, 25)
        Me.FillByMSDateRangeToolStrip.TabIndex = 822
        Me.FillByMSDateRangeToolStrip.Text = "FillByMSDateRangeToolStrip"
        Me.FillByMSDateRangeToolStrip.Visible = False
        '
        'MSDateToolStripLabel1
        '
        Me.MSDateToolStripLabel1.Name = "MSDateToolStripLabel1"
        Me.MSDateToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.MSDateToolStripLabel1.Text = "MSDate:"
        '
        'MSDateToolStripTextBox1
        '
        Me.MSDateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDateToolStripTextBox1.Name = "MSDateToolStripTextBox1"
        Me.MSDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MSDate2ToolStripLabel1
        '
        Me.MSDate2ToolStripLabel1.Name = "MSDate2ToolStripLabel1"
        Me.MSDate2ToolStripLabel1.Size = New System.Drawing.Size(57, 22)
        Me.MSDate2ToolStripLabel1.Text = "MSDate2:"
        '
        'MSDate2ToolStripTextBox1
        '
        Me.MSDate2ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDate2ToolStripTextBox1.Name = "MSDate2ToolStripTextBox1"
        Me.MSDate2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSDateRangeToolStripButton
        '
        Me.FillByMSDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSDateRangeToolStripButton.Name = "FillByMSDateRangeToolStripButton"
        Me.FillByMSDateRangeToolStripButton.Size = New System.Drawing.Size(113, 22)
        Me.FillByMSDateRangeToolStripButton.Text = "FillByMSDateRange"
        '
        'FillByPostingDateRangeToolStrip
        '
        Me.FillByPostingDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinPosingDateToolStripLabel1, Me.LedSinPosingDateToolStripTextBox1, Me.LedSinPosingDate2ToolStripLabel1, Me.LedSinPosingDate2ToolStripTextBox1, Me.FillByPostingDateRangeToolStripButton})
        Me.FillByPostingDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByPostingDateRangeToolStrip.Name = "FillByPostingDateRangeToolStrip"
        Me.FillByPostingDateRangeToolStrip.Size = New System.Drawing.Size(1190, 25)
        Me.FillByPostingDateRangeToolStrip.TabIndex = 823
        Me.FillByPostingDateRangeToolStrip.Text = "FillByPostingDateRangeToolStrip"
        Me.FillByPostingDateRangeToolStrip.Visible = False
        '
        'LedSinPosingDateToolStripLabel1
        '
        Me.LedSinPosingDateToolStripLabel1.Name = "LedSinPosingDateToolStripLabel1"
        Me.LedSinPosingDateToolStripLabel1.Size = New System.Drawing.Size(105, 22)
        Me.LedSinPosingDateToolStripLabel1.Text = "LedSinPosingDate:"
        '
        'LedSinPosingDateToolStripTextBox1
        '
        Me.LedSinPosingDateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinPosingDateToolStripTextBox1.Name = "LedSinPosingDateToolStripTextBox1"
        Me.LedSinPosingDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinPosingDate2ToolStripLabel1
        '
        Me.LedSinPosingDate2ToolStripLabel1.Name = "LedSinPosingDate2ToolStripLabel1"
        Me.LedSinPosingDate2ToolStripLabel1.Size = New System.Drawing.Size(111, 22)
        Me.LedSinPosingDate2ToolStripLabel1.Text = "LedSinPosingDate2:"
        '
        'LedSinPosingDate2ToolStripTextBox1
        '
        Me.LedSinPosingDate2ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinPosingDate2ToolStripTextBox1.Name = "LedSinPosingDate2ToolStripTextBox1"
        Me.LedSinPosingDate2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByPostingDateRangeToolStripButton
        '
        Me.FillByPostingDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByPostingDateRangeToolStripButton.Name = "FillByPostingDateRangeToolStripButton"
        Me.FillByPostingDateRangeToolStripButton.Size = New System.Drawing.Size(136, 22)
        Me.FillByPostingDateRangeToolStripButton.Text = "FillByPostingDateRange"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(267, 610)
        Me.Panel1.TabIndex = 824
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(267, 610)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.EndDate)
        Me.Panel2.Controls.Add(Me.StartDate)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.AllCheck)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.BranchCombo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 208)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(261, 194)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Panel3.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(18, 22)
        Me.Panel3.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.CloseBtn)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(267, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(923, 50)
        Me.Panel4.TabIndex = 825
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(797, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 50)
        Me.Button1.TabIndex = 395
        Me.Button1.Text = "_"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(839, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 50)
        Me.CloseBtn.TabIndex = 394
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.VoucherSummaryGrid)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(267, 367)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(923, 243)
        Me.Panel5.TabIndex = 826
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 50)
        Me.Label1.TabIndex = 396
        Me.Label1.Text = "   Day Book"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'logopnl
        '
        Me.logopnl.BackColor = System.Drawing.SystemColors.Control
        Me.logopnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), System.Drawing.Image)
        Me.logopnl.Location = New System.Drawing.Point(267, 50)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(923, 317)
        Me.logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.logopnl.TabIndex = 827
        Me.logopnl.TabStop = False
        Me.logopnl.WaitOnLoad = True
        '
        'VcDate
        '
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.VcDate.DefaultCellStyle = DataGridViewCellStyle4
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
        Me.Number.Width = 80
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
        '
        'Amount
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle5
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'VCType
        '
        Me.VCType.HeaderText = "VCType"
        Me.VCType.Name = "VCType"
        Me.VCType.ReadOnly = True
        Me.VCType.Visible = False
        '
        'MOP
        '
        Me.MOP.HeaderText = "MOP"
        Me.MOP.Name = "MOP"
        Me.MOP.ReadOnly = True
        Me.MOP.Width = 80
        '
        'Cash
        '
        Me.Cash.HeaderText = "Cash A/C"
        Me.Cash.Name = "Cash"
        Me.Cash.ReadOnly = True
        Me.Cash.Width = 80
        '
        'CashAmt
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        Me.CashAmt.DefaultCellStyle = DataGridViewCellStyle6
        Me.CashAmt.HeaderText = "Cash Amt"
        Me.CashAmt.Name = "CashAmt"
        Me.CashAmt.ReadOnly = True
        Me.CashAmt.Width = 80
        '
        'Bank
        '
        Me.Bank.HeaderText = "Bank A/C"
        Me.Bank.Name = "Bank"
        Me.Bank.ReadOnly = True
        Me.Bank.Width = 80
        '
        'BankAmt
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        Me.BankAmt.DefaultCellStyle = DataGridViewCellStyle7
        Me.BankAmt.HeaderText = "Bank Amt"
        Me.BankAmt.Name = "BankAmt"
        Me.BankAmt.ReadOnly = True
        Me.BankAmt.Width = 80
        '
        'Credit
        '
        Me.Credit.HeaderText = "Credit A/C"
        Me.Credit.Name = "Credit"
        Me.Credit.ReadOnly = True
        Me.Credit.Width = 80
        '
        'CreditAmt
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        Me.CreditAmt.DefaultCellStyle = DataGridViewCellStyle8
        Me.CreditAmt.HeaderText = "Credit Amt"
        Me.CreditAmt.Name = "CreditAmt"
        Me.CreditAmt.ReadOnly = True
        Me.CreditAmt.Width = 80
        '
        'DayBookFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1190, 610)
        Me.Controls.Add(Me.logopnl)
        Me.Controls.Add(Me.SummaryGrid)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FillByPostingDateRangeToolStrip)
        Me.Controls.Add(Me.FillByMSBranchDaterangeToolStrip)
        Me.Controls.Add(Me.FillByBranchPostingDateRangeToolStrip)
        Me.Controls.Add(Me.FillByMSDateRangeToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DayBookFrm"
        Me.Text = "DayBookFrm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSBranchDaterangeToolStrip.ResumeLayout(False)
        Me.FillByMSBranchDaterangeToolStrip.PerformLayout()
        Me.FillByBranchPostingDateRangeToolStrip.ResumeLayout(False)
        Me.FillByBranchPostingDateRangeToolStrip.PerformLayout()
        Me.FillByMSDateRangeToolStrip.ResumeLayout(False)
        Me.FillByMSDateRangeToolStrip.PerformLayout()
        Me.FillByPostingDateRangeToolStrip.ResumeLayout(False)
        Me.FillByPostingDateRangeToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents TransactionSingleTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionSingleTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionSingleTBLBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransactionSingleTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerVoucherTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents LedgerVoucherTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerVoucherTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSinDebitLedger As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSinCreditLedger As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransactionSingleTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VoucherSummaryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SMVoucher As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents AllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BranchCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BranchHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents FillByMSBranchDaterangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MSBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MSDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MSDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMSBranchDaterangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByBranchPostingDateRangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedSinBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedSinPosingDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinPosingDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedSinPosingDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinPosingDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByBranchPostingDateRangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MSDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSParyt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSReference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSVoucherType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSModeOfPayment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSMOPCashAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSMOPCashAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSMOPBankAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSMOPBankAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSMOPCreditAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MSMOPCreditAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillByMSDateRangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MSDateToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSDateToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MSDate2ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSDate2ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMSDateRangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByPostingDateRangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedSinPosingDateToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinPosingDateToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedSinPosingDate2ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinPosingDate2ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByPostingDateRangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents logopnl As System.Windows.Forms.PictureBox
    Friend WithEvents VcDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Voucher As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Party As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cash As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditAmt As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
