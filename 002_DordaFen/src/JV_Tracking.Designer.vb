Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JV_Tracking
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JV_Tracking))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.VoucherLBL = New System.Windows.Forms.Label()
        Me.VoucherNoLBL = New System.Windows.Forms.Label()
        Me.LedgerMainTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.LedgerMainTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherNumberToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherNumberToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.bal = New System.Windows.Forms.Label()
        Me.totalcr = New System.Windows.Forms.Label()
        Me.totaldr = New System.Windows.Forms.Label()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ledger2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMainTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VoucherLBL
        '
        Me.VoucherLBL.AutoSize = True
        Me.VoucherLBL.Location = New System.Drawing.Point(890, 174)
        Me.VoucherLBL.Name = "VoucherLBL"
        Me.VoucherLBL.Size = New System.Drawing.Size(39, 13)
        Me.VoucherLBL.TabIndex = 2
        Me.VoucherLBL.Text = "Label1"
        '
        'VoucherNoLBL
        '
        Me.VoucherNoLBL.AutoSize = True
        Me.VoucherNoLBL.Location = New System.Drawing.Point(890, 190)
        Me.VoucherNoLBL.Name = "VoucherNoLBL"
        Me.VoucherNoLBL.Size = New System.Drawing.Size(39, 13)
        Me.VoucherNoLBL.TabIndex = 3
        Me.VoucherNoLBL.Text = "Label2"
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
        Me.LedgerMainTBLBindingNavigator.Size = New System.Drawing.Size(962, 25)
        Me.LedgerMainTBLBindingNavigator.TabIndex = 4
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
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'LedgerMainTBLBindingNavigatorSaveItem
        '
        Me.LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerMainTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerMainTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Name = "LedgerMainTBLBindingNavigatorSaveItem"
        Me.LedgerMainTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillBy_Branch_Vouchr_VoucherNumberToolStrip
        '
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.LedVoucherNameToolStripLabel, Me.LedVoucherNameToolStripTextBox, Me.LedVoucherNumberToolStripLabel, Me.LedVoucherNumberToolStripTextBox, Me.FillBy_Branch_Vouchr_VoucherNumberToolStripButton})
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.Name = "FillBy_Branch_Vouchr_VoucherNumberToolStrip"
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.Size = New System.Drawing.Size(962, 25)
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.TabIndex = 5
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.Text = "FillBy_Branch_Vouchr_VoucherNumberToolStrip"
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.Visible = False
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
        'LedVoucherNameToolStripLabel
        '
        Me.LedVoucherNameToolStripLabel.Name = "LedVoucherNameToolStripLabel"
        Me.LedVoucherNameToolStripLabel.Size = New System.Drawing.Size(104, 22)
        Me.LedVoucherNameToolStripLabel.Text = "LedVoucherName:"
        '
        'LedVoucherNameToolStripTextBox
        '
        Me.LedVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedVoucherNameToolStripTextBox.Name = "LedVoucherNameToolStripTextBox"
        Me.LedVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherNumberToolStripLabel
        '
        Me.LedVoucherNumberToolStripLabel.Name = "LedVoucherNumberToolStripLabel"
        Me.LedVoucherNumberToolStripLabel.Size = New System.Drawing.Size(116, 22)
        Me.LedVoucherNumberToolStripLabel.Text = "LedVoucherNumber:"
        '
        'LedVoucherNumberToolStripTextBox
        '
        Me.LedVoucherNumberToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedVoucherNumberToolStripTextBox.Name = "LedVoucherNumberToolStripTextBox"
        Me.LedVoucherNumberToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy_Branch_Vouchr_VoucherNumberToolStripButton
        '
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStripButton.Name = "FillBy_Branch_Vouchr_VoucherNumberToolStripButton"
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStripButton.Size = New System.Drawing.Size(215, 22)
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStripButton.Text = "FillBy_Branch_Vouchr_VoucherNumber"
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
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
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
        Me.Button4.Location = New System.Drawing.Point(723, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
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
        Me.MoveLbl.Size = New System.Drawing.Size(800, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Journal Entries"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1038, 312)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(263, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(800, 445)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(596, 418)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 16)
        Me.Label9.TabIndex = 421
        Me.Label9.Text = "Balance"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(596, 401)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 16)
        Me.Label8.TabIndex = 420
        Me.Label8.Text = "Cr"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(596, 384)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 16)
        Me.Label7.TabIndex = 419
        Me.Label7.Text = "Dr"
        '
        'bal
        '
        Me.bal.BackColor = System.Drawing.Color.Gainsboro
        Me.bal.Location = New System.Drawing.Point(658, 418)
        Me.bal.Name = "bal"
        Me.bal.Size = New System.Drawing.Size(129, 16)
        Me.bal.TabIndex = 418
        Me.bal.Text = "0.00"
        Me.bal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'totalcr
        '
        Me.totalcr.BackColor = System.Drawing.Color.Gainsboro
        Me.totalcr.Location = New System.Drawing.Point(658, 401)
        Me.totalcr.Name = "totalcr"
        Me.totalcr.Size = New System.Drawing.Size(129, 16)
        Me.totalcr.TabIndex = 417
        Me.totalcr.Text = "0.00"
        Me.totalcr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'totaldr
        '
        Me.totaldr.BackColor = System.Drawing.Color.Gainsboro
        Me.totaldr.Location = New System.Drawing.Point(658, 384)
        Me.totaldr.Name = "totaldr"
        Me.totaldr.Size = New System.Drawing.Size(129, 16)
        Me.totaldr.TabIndex = 416
        Me.totaldr.Text = "0.00"
        Me.totaldr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.Ledger2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(12, 47)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.RowTemplate.Height = 26
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(775, 330)
        Me.LedgerMainTBLDataGridView.TabIndex = 422
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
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
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn11.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedDr"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedCr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'JV_Tracking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 445)
        Me.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.bal)
        Me.Controls.Add(Me.totalcr)
        Me.Controls.Add(Me.totaldr)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.VoucherNoLBL)
        Me.Controls.Add(Me.VoucherLBL)
        Me.Controls.Add(Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip)
        Me.Controls.Add(Me.LedgerMainTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "JV_Tracking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JV_Tracking"
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMainTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerMainTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.ResumeLayout(False)
        Me.FillBy_Branch_Vouchr_VoucherNumberToolStrip.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VoucherLBL As Label
    Friend WithEvents VoucherNoLBL As Label
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerMainTBLBindingSource As BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMainTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents LedgerMainTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents FillBy_Branch_Vouchr_VoucherNumberToolStrip As ToolStrip
    Friend WithEvents LedBranchToolStripLabel As ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherNameToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherNumberToolStripLabel As ToolStripLabel
    Friend WithEvents LedVoucherNumberToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillBy_Branch_Vouchr_VoucherNumberToolStripButton As ToolStripButton
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents bal As Label
    Friend WithEvents totalcr As Label
    Friend WithEvents totaldr As Label
    Friend WithEvents LedgerMainTBLDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents Ledger2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
End Class
End Namespace
