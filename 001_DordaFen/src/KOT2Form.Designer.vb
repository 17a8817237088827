<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KOT2Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KOT2Form))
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.SearchPnl2 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBatchStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemWarranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCountryOfOrigin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemServiceReminder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemServiceRemindDays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDueTittle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAddons = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRebatePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.KBD_Btn = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TouchPanel1 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CategoryHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn485 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        Me.SearchPnl2.SuspendLayout()
        Me.Panel27.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        Me.TouchPanel1.SuspendLayout()
        CType(Me.CategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TableAdapterManager.CategoryHeadTableAdapter = Me.CategoryHeadTableAdapter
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
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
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
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(1005, 25)
        Me.ItemHeadTblBindingNavigator.TabIndex = 0
        Me.ItemHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.ItemHeadTblBindingNavigator.Visible = False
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'ItemHeadTblBindingNavigatorSaveItem
        '
        Me.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem"
        Me.ItemHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CategoryHeadTableAdapter
        '
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.SearchPnl2)
        Me.Panel28.Controls.Add(Me.TouchPanel1)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel28.Location = New System.Drawing.Point(589, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(478, 661)
        Me.Panel28.TabIndex = 22471
        '
        'SearchPnl2
        '
        Me.SearchPnl2.Controls.Add(Me.Panel27)
        Me.SearchPnl2.Controls.Add(Me.Panel25)
        Me.SearchPnl2.Location = New System.Drawing.Point(28, 138)
        Me.SearchPnl2.Name = "SearchPnl2"
        Me.SearchPnl2.Size = New System.Drawing.Size(426, 246)
        Me.SearchPnl2.TabIndex = 22469
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(0, 49)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(426, 197)
        Me.Panel27.TabIndex = 22404
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.ItemBatchStatus, Me.ItemWarranty, Me.ItemCountryOfOrigin, Me.ItemSection, Me.ItemServiceReminder, Me.ItemServiceRemindDays, Me.ItemDueTittle, Me.PriceList01, Me.PriceList02, Me.PriceList03, Me.PriceList04, Me.PriceList05, Me.ItemAddons, Me.ItemSupplier, Me.ItemRebatePer, Me.ItemLastCost, Me.ItemAverageCost, Me.ItemLandingCost})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowHeadersWidth = 51
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 35
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(426, 197)
        Me.ItemHeadTblDataGridView.TabIndex = 22402
        Me.ItemHeadTblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn83.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn83.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Visible = False
        Me.DataGridViewTextBoxColumn83.Width = 6
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn84.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "ItemNameOthLang"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Def Language"
        Me.DataGridViewTextBoxColumn85.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Visible = False
        Me.DataGridViewTextBoxColumn85.Width = 150
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn86.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Visible = False
        Me.DataGridViewTextBoxColumn86.Width = 125
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "ItemBarcode"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn87.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        Me.DataGridViewTextBoxColumn87.Visible = False
        Me.DataGridViewTextBoxColumn87.Width = 125
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "ItemMode"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Mode"
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Visible = False
        Me.DataGridViewTextBoxColumn88.Width = 125
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn89.HeaderText = "ItemUnit"
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Visible = False
        Me.DataGridViewTextBoxColumn89.Width = 125
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn90.HeaderText = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Visible = False
        Me.DataGridViewTextBoxColumn90.Width = 125
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn91.HeaderText = "ItemCategory"
        Me.DataGridViewTextBoxColumn91.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        Me.DataGridViewTextBoxColumn91.Visible = False
        Me.DataGridViewTextBoxColumn91.Width = 125
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn92.HeaderText = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        Me.DataGridViewTextBoxColumn92.Visible = False
        Me.DataGridViewTextBoxColumn92.Width = 125
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "ItemRack"
        Me.DataGridViewTextBoxColumn93.HeaderText = "ItemRack"
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        Me.DataGridViewTextBoxColumn93.Visible = False
        Me.DataGridViewTextBoxColumn93.Width = 125
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "ItemCostRate"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "0"
        Me.DataGridViewTextBoxColumn94.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn94.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn94.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        Me.DataGridViewTextBoxColumn94.Visible = False
        Me.DataGridViewTextBoxColumn94.Width = 70
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "ItemSaleRate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn95.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn95.HeaderText = "Retail"
        Me.DataGridViewTextBoxColumn95.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        Me.DataGridViewTextBoxColumn95.Width = 70
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "ItemWholesaleRate"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        Me.DataGridViewTextBoxColumn96.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn96.HeaderText = "Wholesale"
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        Me.DataGridViewTextBoxColumn96.Visible = False
        Me.DataGridViewTextBoxColumn96.Width = 70
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "ItemMRPRate"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.DataGridViewTextBoxColumn97.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn97.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        Me.DataGridViewTextBoxColumn97.Visible = False
        Me.DataGridViewTextBoxColumn97.Width = 70
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "ItemTAXClass"
        DataGridViewCellStyle6.NullValue = "0"
        Me.DataGridViewTextBoxColumn98.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn98.HeaderText = "ItemTAXClass"
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        Me.DataGridViewTextBoxColumn98.Visible = False
        Me.DataGridViewTextBoxColumn98.Width = 125
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "ItemTotalVatPer"
        DataGridViewCellStyle7.NullValue = "0"
        Me.DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn99.HeaderText = "ItemTotalVatPer"
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Visible = False
        Me.DataGridViewTextBoxColumn99.Width = 125
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "ItemPurchaseVatPer"
        DataGridViewCellStyle8.NullValue = "0"
        Me.DataGridViewTextBoxColumn100.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn100.HeaderText = "ItemPurchaseVatPer"
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Visible = False
        Me.DataGridViewTextBoxColumn100.Width = 125
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "ItemSalesVatPer"
        DataGridViewCellStyle9.NullValue = "0"
        Me.DataGridViewTextBoxColumn101.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn101.HeaderText = "ItemSalesVatPer"
        Me.DataGridViewTextBoxColumn101.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        Me.DataGridViewTextBoxColumn101.Visible = False
        Me.DataGridViewTextBoxColumn101.Width = 125
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "ItemSGSTPer"
        DataGridViewCellStyle10.NullValue = "0"
        Me.DataGridViewTextBoxColumn102.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn102.HeaderText = "ItemSGSTPer"
        Me.DataGridViewTextBoxColumn102.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        Me.DataGridViewTextBoxColumn102.Visible = False
        Me.DataGridViewTextBoxColumn102.Width = 125
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "ItemCGSTPer"
        DataGridViewCellStyle11.NullValue = "0"
        Me.DataGridViewTextBoxColumn103.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn103.HeaderText = "ItemCGSTPer"
        Me.DataGridViewTextBoxColumn103.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        Me.DataGridViewTextBoxColumn103.Visible = False
        Me.DataGridViewTextBoxColumn103.Width = 125
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "ItemIGSTPer"
        DataGridViewCellStyle12.NullValue = "0"
        Me.DataGridViewTextBoxColumn104.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn104.HeaderText = "ItemIGSTPer"
        Me.DataGridViewTextBoxColumn104.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        Me.DataGridViewTextBoxColumn104.Visible = False
        Me.DataGridViewTextBoxColumn104.Width = 125
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "ItemCESSPer"
        DataGridViewCellStyle13.NullValue = "0"
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn105.HeaderText = "ItemCESSPer"
        Me.DataGridViewTextBoxColumn105.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        Me.DataGridViewTextBoxColumn105.Visible = False
        Me.DataGridViewTextBoxColumn105.Width = 125
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ItemImage"
        Me.DataGridViewImageColumn1.HeaderText = "ItemImage"
        Me.DataGridViewImageColumn1.MinimumWidth = 6
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Visible = False
        Me.DataGridViewImageColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "ItemDescription"
        Me.DataGridViewTextBoxColumn106.HeaderText = "ItemDescription"
        Me.DataGridViewTextBoxColumn106.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Visible = False
        Me.DataGridViewTextBoxColumn106.Width = 125
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "ItemReOrderLevel"
        DataGridViewCellStyle14.NullValue = "0"
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn107.HeaderText = "ItemReOrderLevel"
        Me.DataGridViewTextBoxColumn107.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Visible = False
        Me.DataGridViewTextBoxColumn107.Width = 125
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "ItemDeActive"
        Me.DataGridViewTextBoxColumn108.HeaderText = "ItemDeActive"
        Me.DataGridViewTextBoxColumn108.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        Me.DataGridViewTextBoxColumn108.Visible = False
        Me.DataGridViewTextBoxColumn108.Width = 125
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn109.HeaderText = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn109.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        Me.DataGridViewTextBoxColumn109.Visible = False
        Me.DataGridViewTextBoxColumn109.Width = 125
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "ItemFollowUp"
        DataGridViewCellStyle15.NullValue = "0"
        Me.DataGridViewTextBoxColumn110.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn110.HeaderText = "ItemFollowUp"
        Me.DataGridViewTextBoxColumn110.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        Me.DataGridViewTextBoxColumn110.Visible = False
        Me.DataGridViewTextBoxColumn110.Width = 125
        '
        'ItemBatchStatus
        '
        Me.ItemBatchStatus.DataPropertyName = "ItemBatchStatus"
        Me.ItemBatchStatus.HeaderText = "ItemBatchStatus"
        Me.ItemBatchStatus.MinimumWidth = 6
        Me.ItemBatchStatus.Name = "ItemBatchStatus"
        Me.ItemBatchStatus.ReadOnly = True
        Me.ItemBatchStatus.Visible = False
        Me.ItemBatchStatus.Width = 125
        '
        'ItemWarranty
        '
        Me.ItemWarranty.DataPropertyName = "ItemWarranty"
        Me.ItemWarranty.HeaderText = "ItemWarranty"
        Me.ItemWarranty.MinimumWidth = 6
        Me.ItemWarranty.Name = "ItemWarranty"
        Me.ItemWarranty.ReadOnly = True
        Me.ItemWarranty.Visible = False
        Me.ItemWarranty.Width = 125
        '
        'ItemCountryOfOrigin
        '
        Me.ItemCountryOfOrigin.DataPropertyName = "ItemCountryOfOrigin"
        Me.ItemCountryOfOrigin.HeaderText = "ItemCountryOfOrigin"
        Me.ItemCountryOfOrigin.MinimumWidth = 6
        Me.ItemCountryOfOrigin.Name = "ItemCountryOfOrigin"
        Me.ItemCountryOfOrigin.ReadOnly = True
        Me.ItemCountryOfOrigin.Visible = False
        Me.ItemCountryOfOrigin.Width = 125
        '
        'ItemSection
        '
        Me.ItemSection.DataPropertyName = "ItemSection"
        Me.ItemSection.HeaderText = "ItemSection"
        Me.ItemSection.Name = "ItemSection"
        Me.ItemSection.ReadOnly = True
        Me.ItemSection.Visible = False
        '
        'ItemServiceReminder
        '
        Me.ItemServiceReminder.DataPropertyName = "ItemServiceReminder"
        Me.ItemServiceReminder.HeaderText = "ItemServiceReminder"
        Me.ItemServiceReminder.Name = "ItemServiceReminder"
        Me.ItemServiceReminder.ReadOnly = True
        Me.ItemServiceReminder.Visible = False
        '
        'ItemServiceRemindDays
        '
        Me.ItemServiceRemindDays.DataPropertyName = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.HeaderText = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.Name = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.ReadOnly = True
        Me.ItemServiceRemindDays.Visible = False
        '
        'ItemDueTittle
        '
        Me.ItemDueTittle.DataPropertyName = "ItemDueTittle"
        Me.ItemDueTittle.HeaderText = "ItemDueTittle"
        Me.ItemDueTittle.Name = "ItemDueTittle"
        Me.ItemDueTittle.ReadOnly = True
        Me.ItemDueTittle.Visible = False
        '
        'PriceList01
        '
        Me.PriceList01.DataPropertyName = "PriceList01"
        Me.PriceList01.HeaderText = "PriceList01"
        Me.PriceList01.Name = "PriceList01"
        Me.PriceList01.ReadOnly = True
        Me.PriceList01.Visible = False
        '
        'PriceList02
        '
        Me.PriceList02.DataPropertyName = "PriceList02"
        Me.PriceList02.HeaderText = "PriceList02"
        Me.PriceList02.Name = "PriceList02"
        Me.PriceList02.ReadOnly = True
        Me.PriceList02.Visible = False
        '
        'PriceList03
        '
        Me.PriceList03.DataPropertyName = "PriceList03"
        Me.PriceList03.HeaderText = "PriceList03"
        Me.PriceList03.Name = "PriceList03"
        Me.PriceList03.ReadOnly = True
        Me.PriceList03.Visible = False
        '
        'PriceList04
        '
        Me.PriceList04.DataPropertyName = "PriceList04"
        Me.PriceList04.HeaderText = "PriceList04"
        Me.PriceList04.Name = "PriceList04"
        Me.PriceList04.ReadOnly = True
        Me.PriceList04.Visible = False
        '
        'PriceList05
        '
        Me.PriceList05.DataPropertyName = "PriceList05"
        Me.PriceList05.HeaderText = "PriceList05"
        Me.PriceList05.Name = "PriceList05"
        Me.PriceList05.ReadOnly = True
        Me.PriceList05.Visible = False
        '
        'ItemAddons
        '
        Me.ItemAddons.DataPropertyName = "ItemAddons"
        Me.ItemAddons.HeaderText = "ItemAddons"
        Me.ItemAddons.Name = "ItemAddons"
        Me.ItemAddons.ReadOnly = True
        Me.ItemAddons.Visible = False
        '
        'ItemSupplier
        '
        Me.ItemSupplier.DataPropertyName = "ItemSupplier"
        Me.ItemSupplier.HeaderText = "ItemSupplier"
        Me.ItemSupplier.Name = "ItemSupplier"
        Me.ItemSupplier.ReadOnly = True
        Me.ItemSupplier.Visible = False
        '
        'ItemRebatePer
        '
        Me.ItemRebatePer.DataPropertyName = "ItemRebatePer"
        Me.ItemRebatePer.HeaderText = "ItemRebatePer"
        Me.ItemRebatePer.Name = "ItemRebatePer"
        Me.ItemRebatePer.ReadOnly = True
        Me.ItemRebatePer.Visible = False
        '
        'ItemLastCost
        '
        Me.ItemLastCost.DataPropertyName = "ItemLastCost"
        Me.ItemLastCost.HeaderText = "ItemLastCost"
        Me.ItemLastCost.Name = "ItemLastCost"
        Me.ItemLastCost.ReadOnly = True
        Me.ItemLastCost.Visible = False
        '
        'ItemAverageCost
        '
        Me.ItemAverageCost.DataPropertyName = "ItemAverageCost"
        Me.ItemAverageCost.HeaderText = "ItemAverageCost"
        Me.ItemAverageCost.Name = "ItemAverageCost"
        Me.ItemAverageCost.ReadOnly = True
        Me.ItemAverageCost.Visible = False
        '
        'ItemLandingCost
        '
        Me.ItemLandingCost.DataPropertyName = "ItemLandingCost"
        Me.ItemLandingCost.HeaderText = "ItemLandingCost"
        Me.ItemLandingCost.Name = "ItemLandingCost"
        Me.ItemLandingCost.ReadOnly = True
        Me.ItemLandingCost.Visible = False
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.KBD_Btn)
        Me.Panel25.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Panel25.Controls.Add(Me.AddBtn)
        Me.Panel25.Controls.Add(Me.SearchText2)
        Me.Panel25.Controls.Add(Me.Button29)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(426, 49)
        Me.Panel25.TabIndex = 0
        '
        'KBD_Btn
        '
        Me.KBD_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.KBD_Btn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KBD_Btn.FlatAppearance.BorderSize = 0
        Me.KBD_Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.KBD_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.KBD_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KBD_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.KBD_Btn.ForeColor = System.Drawing.Color.White
        Me.KBD_Btn.Image = CType(resources.GetObject("KBD_Btn.Image"), System.Drawing.Image)
        Me.KBD_Btn.Location = New System.Drawing.Point(8, 7)
        Me.KBD_Btn.Name = "KBD_Btn"
        Me.KBD_Btn.Size = New System.Drawing.Size(66, 32)
        Me.KBD_Btn.TabIndex = 22375
        Me.KBD_Btn.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.White
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Anywhere Search", "Item Code Smart Search", "Item Code Search", "Barcode Scan", "Tax Class / HSN Search", "Def Language Search", "Batch Code Scan", "Description Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(252, 14)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.ItemSearchModeComboBox.TabIndex = 397
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(379, 6)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(92, 36)
        Me.AddBtn.TabIndex = 399
        Me.AddBtn.Text = "Add"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'SearchText2
        '
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 19.0!)
        Me.SearchText2.Location = New System.Drawing.Point(77, 9)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(296, 30)
        Me.SearchText2.TabIndex = 12
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Button29.FlatAppearance.BorderSize = 3
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(7, 6)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(380, 36)
        Me.Button29.TabIndex = 22374
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'TouchPanel1
        '
        Me.TouchPanel1.Controls.Add(Me.FlowLayoutPanel2)
        Me.TouchPanel1.Controls.Add(Me.CategoryHeadDataGridView)
        Me.TouchPanel1.Location = New System.Drawing.Point(50, 395)
        Me.TouchPanel1.Name = "TouchPanel1"
        Me.TouchPanel1.Size = New System.Drawing.Size(498, 137)
        Me.TouchPanel1.TabIndex = 22468
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(124, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(374, 137)
        Me.FlowLayoutPanel2.TabIndex = 13
        '
        'CategoryHeadDataGridView
        '
        Me.CategoryHeadDataGridView.AllowUserToAddRows = False
        Me.CategoryHeadDataGridView.AllowUserToDeleteRows = False
        Me.CategoryHeadDataGridView.AutoGenerateColumns = False
        Me.CategoryHeadDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.CategoryHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CategoryHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.CategoryHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CategoryHeadDataGridView.ColumnHeadersVisible = False
        Me.CategoryHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn485})
        Me.CategoryHeadDataGridView.DataSource = Me.CategoryHeadBindingSource
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CategoryHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle16
        Me.CategoryHeadDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.CategoryHeadDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CategoryHeadDataGridView.Name = "CategoryHeadDataGridView"
        Me.CategoryHeadDataGridView.ReadOnly = True
        Me.CategoryHeadDataGridView.RowHeadersVisible = False
        Me.CategoryHeadDataGridView.RowTemplate.Height = 50
        Me.CategoryHeadDataGridView.Size = New System.Drawing.Size(124, 137)
        Me.CategoryHeadDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn485
        '
        Me.DataGridViewTextBoxColumn485.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn485.DataPropertyName = "CategoryName"
        Me.DataGridViewTextBoxColumn485.HeaderText = "CategoryName"
        Me.DataGridViewTextBoxColumn485.Name = "DataGridViewTextBoxColumn485"
        Me.DataGridViewTextBoxColumn485.ReadOnly = True
        '
        'KOT2Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 661)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Name = "KOT2Form"
        Me.Text = "KOT2Form"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.SearchPnl2.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.TouchPanel1.ResumeLayout(False)
        CType(Me.CategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ItemHeadTblBindingSource As BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents ItemHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CategoryHeadTableAdapter As DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter
    Friend WithEvents CategoryHeadBindingSource As BindingSource
    Friend WithEvents Panel28 As Panel
    Friend WithEvents SearchPnl2 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents ItemHeadTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn83 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As DataGridViewTextBoxColumn
    Friend WithEvents ItemBatchStatus As DataGridViewTextBoxColumn
    Friend WithEvents ItemWarranty As DataGridViewTextBoxColumn
    Friend WithEvents ItemCountryOfOrigin As DataGridViewTextBoxColumn
    Friend WithEvents ItemSection As DataGridViewTextBoxColumn
    Friend WithEvents ItemServiceReminder As DataGridViewTextBoxColumn
    Friend WithEvents ItemServiceRemindDays As DataGridViewTextBoxColumn
    Friend WithEvents ItemDueTittle As DataGridViewTextBoxColumn
    Friend WithEvents PriceList01 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList02 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList03 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList04 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList05 As DataGridViewTextBoxColumn
    Friend WithEvents ItemAddons As DataGridViewTextBoxColumn
    Friend WithEvents ItemSupplier As DataGridViewTextBoxColumn
    Friend WithEvents ItemRebatePer As DataGridViewTextBoxColumn
    Friend WithEvents ItemLastCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemAverageCost As DataGridViewTextBoxColumn
    Friend WithEvents ItemLandingCost As DataGridViewTextBoxColumn
    Friend WithEvents Panel25 As Panel
    Friend WithEvents KBD_Btn As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents AddBtn As Button
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents TouchPanel1 As Panel
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents CategoryHeadDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn485 As DataGridViewTextBoxColumn
End Class
