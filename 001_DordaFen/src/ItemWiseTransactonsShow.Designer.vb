Partial Class ItemWiseTransactonsShow
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemWiseTransactonsShow))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.CLTraItmRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CLTraItmRptTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CLTraItmRptBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CLTraItmRptBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CLTraItmRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iNonTaxableAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iStockInHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StockinHandChk = New System.Windows.Forms.CheckBox()
        Me.NonTaxableCmb = New System.Windows.Forms.CheckBox()
        Me.FreeAmtChk = New System.Windows.Forms.CheckBox()
        Me.FreeQtyChk = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraItmRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraItmRptBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CLTraItmRptBindingNavigator.SuspendLayout()
        CType(Me.CLTraItmRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CLTraItmRptBindingSource
        '
        Me.CLTraItmRptBindingSource.DataMember = "CLTraItmRpt"
        Me.CLTraItmRptBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CLTraItmRptTableAdapter
        '
        Me.CLTraItmRptTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Me.CLTraItmRptTableAdapter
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
        'CLTraItmRptBindingNavigator
        '
        Me.CLTraItmRptBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CLTraItmRptBindingNavigator.BindingSource = Me.CLTraItmRptBindingSource
        Me.CLTraItmRptBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CLTraItmRptBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CLTraItmRptBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CLTraItmRptBindingNavigatorSaveItem})
        Me.CLTraItmRptBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CLTraItmRptBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CLTraItmRptBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CLTraItmRptBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CLTraItmRptBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CLTraItmRptBindingNavigator.Name = "CLTraItmRptBindingNavigator"
        Me.CLTraItmRptBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CLTraItmRptBindingNavigator.Size = New System.Drawing.Size(1055, 25)
        Me.CLTraItmRptBindingNavigator.TabIndex = 0
        Me.CLTraItmRptBindingNavigator.Text = "BindingNavigator1"
        Me.CLTraItmRptBindingNavigator.Visible = False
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
        'CLTraItmRptBindingNavigatorSaveItem
        '
        Me.CLTraItmRptBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CLTraItmRptBindingNavigatorSaveItem.Image = CType(resources.GetObject("CLTraItmRptBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CLTraItmRptBindingNavigatorSaveItem.Name = "CLTraItmRptBindingNavigatorSaveItem"
        Me.CLTraItmRptBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CLTraItmRptBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CLTraItmRptDataGridView
        '
        Me.CLTraItmRptDataGridView.AllowUserToAddRows = False
        Me.CLTraItmRptDataGridView.AllowUserToDeleteRows = False
        Me.CLTraItmRptDataGridView.AutoGenerateColumns = False
        Me.CLTraItmRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLTraItmRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.iProfitPer, Me.iNonTaxableAmt, Me.iFreeQty, Me.iFreeAmt, Me.iStockInHand})
        Me.CLTraItmRptDataGridView.DataSource = Me.CLTraItmRptBindingSource
        Me.CLTraItmRptDataGridView.Location = New System.Drawing.Point(269, 244)
        Me.CLTraItmRptDataGridView.Name = "CLTraItmRptDataGridView"
        Me.CLTraItmRptDataGridView.ReadOnly = True
        Me.CLTraItmRptDataGridView.Size = New System.Drawing.Size(335, 100)
        Me.CLTraItmRptDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "iDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "iDate"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "iBranch"
        Me.DataGridViewTextBoxColumn3.HeaderText = "iBranch"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "iVoucher"
        Me.DataGridViewTextBoxColumn4.HeaderText = "iVoucher"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "iVoucherType"
        Me.DataGridViewTextBoxColumn5.HeaderText = "iVoucherType"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "iInvNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "iInvNo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "iParty"
        Me.DataGridViewTextBoxColumn7.HeaderText = "iParty"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "iTaxNo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "iTaxNo"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "iReference"
        Me.DataGridViewTextBoxColumn9.HeaderText = "iReference"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "iPriceList"
        Me.DataGridViewTextBoxColumn10.HeaderText = "iPriceList"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "iEmployee"
        Me.DataGridViewTextBoxColumn11.HeaderText = "iEmployee"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "iMOP"
        Me.DataGridViewTextBoxColumn12.HeaderText = "iMOP"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "iUser"
        Me.DataGridViewTextBoxColumn13.HeaderText = "iUser"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "iItemName"
        Me.DataGridViewTextBoxColumn14.HeaderText = "iItemName"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "iItemOthLang"
        Me.DataGridViewTextBoxColumn15.HeaderText = "iItemOthLang"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "iItemCode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "iItemCode"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "iBarcode"
        Me.DataGridViewTextBoxColumn17.HeaderText = "iBarcode"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "iModeOfItem"
        Me.DataGridViewTextBoxColumn18.HeaderText = "iModeOfItem"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "iUnit"
        Me.DataGridViewTextBoxColumn19.HeaderText = "iUnit"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "iCategory"
        Me.DataGridViewTextBoxColumn20.HeaderText = "iCategory"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "iManufacturer"
        Me.DataGridViewTextBoxColumn21.HeaderText = "iManufacturer"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "iRack"
        Me.DataGridViewTextBoxColumn22.HeaderText = "iRack"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "iSection"
        Me.DataGridViewTextBoxColumn23.HeaderText = "iSection"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "iCountryOfOrigin"
        Me.DataGridViewTextBoxColumn24.HeaderText = "iCountryOfOrigin"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "iBatchCode"
        Me.DataGridViewTextBoxColumn25.HeaderText = "iBatchCode"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "iExpiryDate"
        Me.DataGridViewTextBoxColumn26.HeaderText = "iExpiryDate"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "iTaxClass"
        Me.DataGridViewTextBoxColumn27.HeaderText = "iTaxClass"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "iTaxPer"
        Me.DataGridViewTextBoxColumn28.HeaderText = "iTaxPer"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "iQty"
        Me.DataGridViewTextBoxColumn29.HeaderText = "iQty"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "iRate"
        Me.DataGridViewTextBoxColumn30.HeaderText = "iRate"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "iDiscountPerPerItem"
        Me.DataGridViewTextBoxColumn31.HeaderText = "iDiscountPerPerItem"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "iDiscountAmtPerItem"
        Me.DataGridViewTextBoxColumn32.HeaderText = "iDiscountAmtPerItem"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "iTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn33.HeaderText = "iTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "iTaxRatePerItem"
        Me.DataGridViewTextBoxColumn34.HeaderText = "iTaxRatePerItem"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "iTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn35.HeaderText = "iTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "iSGSTPer"
        Me.DataGridViewTextBoxColumn36.HeaderText = "iSGSTPer"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "iSGSTAmt"
        Me.DataGridViewTextBoxColumn37.HeaderText = "iSGSTAmt"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "iCGSTPer"
        Me.DataGridViewTextBoxColumn38.HeaderText = "iCGSTPer"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "iCGSTAmt"
        Me.DataGridViewTextBoxColumn39.HeaderText = "iCGSTAmt"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "iIGSTPer"
        Me.DataGridViewTextBoxColumn40.HeaderText = "iIGSTPer"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "iIGSTAmt"
        Me.DataGridViewTextBoxColumn41.HeaderText = "iIGSTAmt"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "iCessPer"
        Me.DataGridViewTextBoxColumn42.HeaderText = "iCessPer"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "iCessAmt"
        Me.DataGridViewTextBoxColumn43.HeaderText = "iCessAmt"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "iGrandTotal"
        Me.DataGridViewTextBoxColumn44.HeaderText = "iGrandTotal"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "iDiscountTotal"
        Me.DataGridViewTextBoxColumn45.HeaderText = "iDiscountTotal"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "iTaxableTotal"
        Me.DataGridViewTextBoxColumn46.HeaderText = "iTaxableTotal"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "iTaxTotal"
        Me.DataGridViewTextBoxColumn47.HeaderText = "iTaxTotal"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "iNetTotal"
        Me.DataGridViewTextBoxColumn48.HeaderText = "iNetTotal"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "iLineDescription"
        Me.DataGridViewTextBoxColumn49.HeaderText = "iLineDescription"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "iImportingStatus"
        Me.DataGridViewTextBoxColumn50.HeaderText = "iImportingStatus"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "iCostRate"
        Me.DataGridViewTextBoxColumn51.HeaderText = "iCostRate"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "iProfitPerqty"
        Me.DataGridViewTextBoxColumn52.HeaderText = "iProfitPerqty"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "iProfitTotal"
        Me.DataGridViewTextBoxColumn53.HeaderText = "iProfitTotal"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'iProfitPer
        '
        Me.iProfitPer.DataPropertyName = "iProfitPer"
        Me.iProfitPer.HeaderText = "iProfitPer"
        Me.iProfitPer.Name = "iProfitPer"
        Me.iProfitPer.ReadOnly = True
        '
        'iNonTaxableAmt
        '
        Me.iNonTaxableAmt.DataPropertyName = "iNonTaxableAmt"
        Me.iNonTaxableAmt.HeaderText = "iNonTaxableAmt"
        Me.iNonTaxableAmt.Name = "iNonTaxableAmt"
        Me.iNonTaxableAmt.ReadOnly = True
        '
        'iFreeQty
        '
        Me.iFreeQty.DataPropertyName = "iFreeQty"
        Me.iFreeQty.HeaderText = "iFreeQty"
        Me.iFreeQty.Name = "iFreeQty"
        Me.iFreeQty.ReadOnly = True
        '
        'iFreeAmt
        '
        Me.iFreeAmt.DataPropertyName = "iFreeAmt"
        Me.iFreeAmt.HeaderText = "iFreeAmt"
        Me.iFreeAmt.Name = "iFreeAmt"
        Me.iFreeAmt.ReadOnly = True
        '
        'iStockInHand
        '
        Me.iStockInHand.DataPropertyName = "iStockInHand"
        Me.iStockInHand.HeaderText = "iStockInHand"
        Me.iStockInHand.Name = "iStockInHand"
        Me.iStockInHand.ReadOnly = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(16, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(49, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Date"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(16, 36)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "Branch"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(16, 59)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "Voucher"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(16, 82)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "Voucher Type"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(16, 105)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox5.TabIndex = 6
        Me.CheckBox5.Text = "Voucher No"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(16, 128)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = "Party"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(16, 151)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox7.TabIndex = 8
        Me.CheckBox7.Text = "TAX No"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(16, 174)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox8.TabIndex = 9
        Me.CheckBox8.Text = "Reference"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(16, 197)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox9.TabIndex = 10
        Me.CheckBox9.Text = "Pricelist"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(16, 220)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox10.TabIndex = 11
        Me.CheckBox10.Text = "Employee"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(16, 243)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox11.TabIndex = 12
        Me.CheckBox11.Text = "MOP"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(16, 266)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox12.TabIndex = 13
        Me.CheckBox12.Text = "User"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(16, 289)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox13.TabIndex = 14
        Me.CheckBox13.Text = "Item Name"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(16, 312)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox14.TabIndex = 15
        Me.CheckBox14.Text = "Item Other Language"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(16, 335)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox15.TabIndex = 16
        Me.CheckBox15.Text = "Item Code"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(16, 358)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox16.TabIndex = 17
        Me.CheckBox16.Text = "Barcode"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(16, 381)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(88, 17)
        Me.CheckBox17.TabIndex = 18
        Me.CheckBox17.Text = "Mode of Item"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(16, 404)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox18.TabIndex = 19
        Me.CheckBox18.Text = "Unit"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(16, 427)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox19.TabIndex = 20
        Me.CheckBox19.Text = "Catogery"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(16, 450)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox20.TabIndex = 21
        Me.CheckBox20.Text = "Manufacturer"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(16, 473)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(52, 17)
        Me.CheckBox21.TabIndex = 22
        Me.CheckBox21.Text = "Rack"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(16, 496)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox22.TabIndex = 23
        Me.CheckBox22.Text = "Section"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(16, 519)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox23.TabIndex = 24
        Me.CheckBox23.Text = "Country of Origin"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(16, 542)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox24.TabIndex = 25
        Me.CheckBox24.Text = "Batch Code"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(16, 565)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox25.TabIndex = 26
        Me.CheckBox25.Text = "Expiry Date"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(16, 588)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox26.TabIndex = 27
        Me.CheckBox26.Text = "TAX Class"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(16, 611)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox27.TabIndex = 28
        Me.CheckBox27.Text = "TAX %"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(16, 634)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox28.TabIndex = 29
        Me.CheckBox28.Text = "Qty"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(16, 657)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(49, 17)
        Me.CheckBox29.TabIndex = 30
        Me.CheckBox29.Text = "Rate"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(16, 680)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox30.TabIndex = 31
        Me.CheckBox30.Text = "Discount %"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(16, 703)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox31.TabIndex = 32
        Me.CheckBox31.Text = "Discount Amt"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(16, 726)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox32.TabIndex = 33
        Me.CheckBox32.Text = "Taxable Rate"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(16, 749)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox33.TabIndex = 34
        Me.CheckBox33.Text = "TAX Rate"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(16, 772)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox34.TabIndex = 35
        Me.CheckBox34.Text = "Taxable + TAX"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(16, 795)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox35.TabIndex = 36
        Me.CheckBox35.Text = "SGST %"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(16, 818)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox36.TabIndex = 37
        Me.CheckBox36.Text = "SGST Amt"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(16, 841)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox37.TabIndex = 38
        Me.CheckBox37.Text = "CGST %"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(16, 864)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox38.TabIndex = 39
        Me.CheckBox38.Text = "CGST Amt"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(16, 887)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox39.TabIndex = 40
        Me.CheckBox39.Text = "IGST %"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(16, 910)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox40.TabIndex = 41
        Me.CheckBox40.Text = "IGST Amt"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(16, 933)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox41.TabIndex = 42
        Me.CheckBox41.Text = "Cess %"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(16, 956)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox42.TabIndex = 43
        Me.CheckBox42.Text = "Cess Amt"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(16, 979)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox43.TabIndex = 44
        Me.CheckBox43.Text = "Grand Total"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(16, 1002)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox44.TabIndex = 45
        Me.CheckBox44.Text = "Discount Total"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(16, 1025)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox45.TabIndex = 46
        Me.CheckBox45.Text = "Taxable Total"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(16, 1068)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox46.TabIndex = 47
        Me.CheckBox46.Text = "TAX Total"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(16, 1091)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox47.TabIndex = 48
        Me.CheckBox47.Text = "Net Total"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(16, 1114)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox48.TabIndex = 49
        Me.CheckBox48.Text = "Line Description"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(16, 1137)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox49.TabIndex = 50
        Me.CheckBox49.Text = "Importing Status"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(16, 1223)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox50.TabIndex = 51
        Me.CheckBox50.Text = "Cost Rate"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(16, 1246)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox51.TabIndex = 52
        Me.CheckBox51.Text = "Unit Profit"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(16, 1269)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox52.TabIndex = 53
        Me.CheckBox52.Text = "Profit Total"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.StockinHandChk)
        Me.Panel1.Controls.Add(Me.NonTaxableCmb)
        Me.Panel1.Controls.Add(Me.FreeAmtChk)
        Me.Panel1.Controls.Add(Me.FreeQtyChk)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.CheckBox53)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CheckBox52)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox51)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox50)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox49)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox48)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox47)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox46)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox45)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.CheckBox44)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.CheckBox43)
        Me.Panel1.Controls.Add(Me.CheckBox11)
        Me.Panel1.Controls.Add(Me.CheckBox42)
        Me.Panel1.Controls.Add(Me.CheckBox12)
        Me.Panel1.Controls.Add(Me.CheckBox41)
        Me.Panel1.Controls.Add(Me.CheckBox13)
        Me.Panel1.Controls.Add(Me.CheckBox40)
        Me.Panel1.Controls.Add(Me.CheckBox14)
        Me.Panel1.Controls.Add(Me.CheckBox39)
        Me.Panel1.Controls.Add(Me.CheckBox15)
        Me.Panel1.Controls.Add(Me.CheckBox38)
        Me.Panel1.Controls.Add(Me.CheckBox16)
        Me.Panel1.Controls.Add(Me.CheckBox37)
        Me.Panel1.Controls.Add(Me.CheckBox17)
        Me.Panel1.Controls.Add(Me.CheckBox36)
        Me.Panel1.Controls.Add(Me.CheckBox18)
        Me.Panel1.Controls.Add(Me.CheckBox35)
        Me.Panel1.Controls.Add(Me.CheckBox19)
        Me.Panel1.Controls.Add(Me.CheckBox34)
        Me.Panel1.Controls.Add(Me.CheckBox20)
        Me.Panel1.Controls.Add(Me.CheckBox33)
        Me.Panel1.Controls.Add(Me.CheckBox21)
        Me.Panel1.Controls.Add(Me.CheckBox32)
        Me.Panel1.Controls.Add(Me.CheckBox22)
        Me.Panel1.Controls.Add(Me.CheckBox31)
        Me.Panel1.Controls.Add(Me.CheckBox23)
        Me.Panel1.Controls.Add(Me.CheckBox30)
        Me.Panel1.Controls.Add(Me.CheckBox24)
        Me.Panel1.Controls.Add(Me.CheckBox29)
        Me.Panel1.Controls.Add(Me.CheckBox25)
        Me.Panel1.Controls.Add(Me.CheckBox28)
        Me.Panel1.Controls.Add(Me.CheckBox26)
        Me.Panel1.Controls.Add(Me.CheckBox27)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(267, 568)
        Me.Panel1.TabIndex = 54
        '
        'StockinHandChk
        '
        Me.StockinHandChk.AutoSize = True
        Me.StockinHandChk.Location = New System.Drawing.Point(16, 1202)
        Me.StockinHandChk.Name = "StockinHandChk"
        Me.StockinHandChk.Size = New System.Drawing.Size(95, 17)
        Me.StockinHandChk.TabIndex = 59
        Me.StockinHandChk.Text = "Stock In Hand"
        Me.StockinHandChk.UseVisualStyleBackColor = True
        '
        'NonTaxableCmb
        '
        Me.NonTaxableCmb.AutoSize = True
        Me.NonTaxableCmb.Location = New System.Drawing.Point(16, 1046)
        Me.NonTaxableCmb.Name = "NonTaxableCmb"
        Me.NonTaxableCmb.Size = New System.Drawing.Size(87, 17)
        Me.NonTaxableCmb.TabIndex = 58
        Me.NonTaxableCmb.Text = "Non Taxable"
        Me.NonTaxableCmb.UseVisualStyleBackColor = True
        '
        'FreeAmtChk
        '
        Me.FreeAmtChk.AutoSize = True
        Me.FreeAmtChk.Location = New System.Drawing.Point(16, 1181)
        Me.FreeAmtChk.Name = "FreeAmtChk"
        Me.FreeAmtChk.Size = New System.Drawing.Size(68, 17)
        Me.FreeAmtChk.TabIndex = 57
        Me.FreeAmtChk.Text = "Free Amt"
        Me.FreeAmtChk.UseVisualStyleBackColor = True
        '
        'FreeQtyChk
        '
        Me.FreeQtyChk.AutoSize = True
        Me.FreeQtyChk.Location = New System.Drawing.Point(16, 1160)
        Me.FreeQtyChk.Name = "FreeQtyChk"
        Me.FreeQtyChk.Size = New System.Drawing.Size(66, 17)
        Me.FreeQtyChk.TabIndex = 56
        Me.FreeQtyChk.Text = "Free Qty"
        Me.FreeQtyChk.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 1347)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "_____"
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(16, 1291)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox53.TabIndex = 54
        Me.CheckBox53.Text = "Profit %"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(267, 36)
        Me.Panel2.TabIndex = 55
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 20)
        Me.Label1.TabIndex = 440
        Me.Label1.Text = "Enable Columns"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Crimson
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(227, 0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 36)
        Me.Button35.TabIndex = 439
        Me.Button35.Text = "X"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'ItemWiseTransactonsShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(267, 604)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CLTraItmRptDataGridView)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CLTraItmRptBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ItemWiseTransactonsShow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ItemWiseTransactonsShow"
        Me.TopMost = True
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraItmRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraItmRptBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CLTraItmRptBindingNavigator.ResumeLayout(False)
        Me.CLTraItmRptBindingNavigator.PerformLayout()
        CType(Me.CLTraItmRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
