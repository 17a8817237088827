<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExpiryDashboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExpiryDashboard))
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.BatchHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BatchHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BatchHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Btng90D = New System.Windows.Forms.Button()
        Me.TodayBtn = New System.Windows.Forms.Button()
        Me.Btn90D = New System.Windows.Forms.Button()
        Me.Btn30D = New System.Windows.Forms.Button()
        Me.Btn15D = New System.Windows.Forms.Button()
        Me.Btn7D = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.FillByExpiryToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BatchExpiryToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BatchExpiryToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BatchExpiry2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BatchExpiry2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByExpiryToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TodayPicker = New System.Windows.Forms.DateTimePicker()
        Me.ExpiredBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Generate2Btn = New System.Windows.Forms.Button()
        Me.ccllBtn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.AllBatchBtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatchHeadBindingNavigator.SuspendLayout()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByExpiryToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.BatchHeadTableAdapter = Me.BatchHeadTableAdapter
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
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BatchHeadBindingNavigator
        '
        Me.BatchHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BatchHeadBindingNavigator.BindingSource = Me.BatchHeadBindingSource
        Me.BatchHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BatchHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BatchHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BatchHeadBindingNavigatorSaveItem})
        Me.BatchHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BatchHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BatchHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BatchHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BatchHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BatchHeadBindingNavigator.Name = "BatchHeadBindingNavigator"
        Me.BatchHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BatchHeadBindingNavigator.Size = New System.Drawing.Size(1155, 25)
        Me.BatchHeadBindingNavigator.TabIndex = 0
        Me.BatchHeadBindingNavigator.Text = "BindingNavigator1"
        Me.BatchHeadBindingNavigator.Visible = False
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
        'BatchHeadBindingNavigatorSaveItem
        '
        Me.BatchHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BatchHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("BatchHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BatchHeadBindingNavigatorSaveItem.Name = "BatchHeadBindingNavigatorSaveItem"
        Me.BatchHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BatchHeadBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BatchHeadDataGridView
        '
        Me.BatchHeadDataGridView.AllowUserToAddRows = False
        Me.BatchHeadDataGridView.AllowUserToDeleteRows = False
        Me.BatchHeadDataGridView.AutoGenerateColumns = False
        Me.BatchHeadDataGridView.BackgroundColor = System.Drawing.Color.Azure
        Me.BatchHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchHeadDataGridView.ColumnHeadersVisible = False
        Me.BatchHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn13})
        Me.BatchHeadDataGridView.DataSource = Me.BatchHeadBindingSource
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatchHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle30
        Me.BatchHeadDataGridView.Location = New System.Drawing.Point(156, 14)
        Me.BatchHeadDataGridView.Name = "BatchHeadDataGridView"
        Me.BatchHeadDataGridView.ReadOnly = True
        Me.BatchHeadDataGridView.RowHeadersVisible = False
        Me.BatchHeadDataGridView.RowTemplate.Height = 40
        Me.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchHeadDataGridView.Size = New System.Drawing.Size(874, 555)
        Me.BatchHeadDataGridView.TabIndex = 1
        Me.BatchHeadDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BatchItemName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Product Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Batch Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Expiry Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "BatchStkIN"
        Me.DataGridViewTextBoxColumn14.HeaderText = "BatchStkIN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "BatchStkOUT"
        Me.DataGridViewTextBoxColumn15.HeaderText = "BatchStkOUT"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BatchAvailableQty"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "n2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn13.HeaderText = "Stock in Hand"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Btng90D
        '
        Me.Btng90D.BackColor = System.Drawing.Color.Indigo
        Me.Btng90D.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btng90D.FlatAppearance.BorderSize = 0
        Me.Btng90D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btng90D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btng90D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btng90D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btng90D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btng90D.ForeColor = System.Drawing.Color.White
        Me.Btng90D.Location = New System.Drawing.Point(12, 372)
        Me.Btng90D.Name = "Btng90D"
        Me.Btng90D.Size = New System.Drawing.Size(130, 36)
        Me.Btng90D.TabIndex = 665
        Me.Btng90D.Text = "> 90 Days"
        Me.Btng90D.UseVisualStyleBackColor = False
        '
        'TodayBtn
        '
        Me.TodayBtn.BackColor = System.Drawing.Color.MediumVioletRed
        Me.TodayBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TodayBtn.FlatAppearance.BorderSize = 0
        Me.TodayBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.TodayBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TodayBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TodayBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TodayBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayBtn.ForeColor = System.Drawing.Color.White
        Me.TodayBtn.Location = New System.Drawing.Point(12, 155)
        Me.TodayBtn.Name = "TodayBtn"
        Me.TodayBtn.Size = New System.Drawing.Size(130, 36)
        Me.TodayBtn.TabIndex = 664
        Me.TodayBtn.Text = "Today"
        Me.TodayBtn.UseVisualStyleBackColor = False
        '
        'Btn90D
        '
        Me.Btn90D.BackColor = System.Drawing.Color.Sienna
        Me.Btn90D.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn90D.FlatAppearance.BorderSize = 0
        Me.Btn90D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btn90D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btn90D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btn90D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn90D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn90D.ForeColor = System.Drawing.Color.White
        Me.Btn90D.Location = New System.Drawing.Point(12, 328)
        Me.Btn90D.Name = "Btn90D"
        Me.Btn90D.Size = New System.Drawing.Size(130, 36)
        Me.Btn90D.TabIndex = 663
        Me.Btn90D.Text = "Within 90 Days"
        Me.Btn90D.UseVisualStyleBackColor = False
        '
        'Btn30D
        '
        Me.Btn30D.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btn30D.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn30D.FlatAppearance.BorderSize = 0
        Me.Btn30D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btn30D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btn30D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btn30D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn30D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn30D.ForeColor = System.Drawing.Color.White
        Me.Btn30D.Location = New System.Drawing.Point(12, 285)
        Me.Btn30D.Name = "Btn30D"
        Me.Btn30D.Size = New System.Drawing.Size(130, 36)
        Me.Btn30D.TabIndex = 662
        Me.Btn30D.Text = "Within 30 Days"
        Me.Btn30D.UseVisualStyleBackColor = False
        '
        'Btn15D
        '
        Me.Btn15D.BackColor = System.Drawing.Color.DarkBlue
        Me.Btn15D.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn15D.FlatAppearance.BorderSize = 0
        Me.Btn15D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btn15D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btn15D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btn15D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn15D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn15D.ForeColor = System.Drawing.Color.White
        Me.Btn15D.Location = New System.Drawing.Point(12, 242)
        Me.Btn15D.Name = "Btn15D"
        Me.Btn15D.Size = New System.Drawing.Size(130, 36)
        Me.Btn15D.TabIndex = 661
        Me.Btn15D.Text = "Within 15 Days"
        Me.Btn15D.UseVisualStyleBackColor = False
        '
        'Btn7D
        '
        Me.Btn7D.BackColor = System.Drawing.Color.Purple
        Me.Btn7D.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn7D.FlatAppearance.BorderSize = 0
        Me.Btn7D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btn7D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btn7D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btn7D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn7D.ForeColor = System.Drawing.Color.White
        Me.Btn7D.Location = New System.Drawing.Point(12, 199)
        Me.Btn7D.Name = "Btn7D"
        Me.Btn7D.Size = New System.Drawing.Size(130, 36)
        Me.Btn7D.TabIndex = 660
        Me.Btn7D.Text = "Within 7 Days"
        Me.Btn7D.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.Crimson
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.White
        Me.CloseBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseBtn.Location = New System.Drawing.Point(12, 458)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(130, 34)
        Me.CloseBtn.TabIndex = 659
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(36, 38)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(135, 20)
        Me.DateTimePicker1.TabIndex = 666
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(36, 64)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(135, 20)
        Me.DateTimePicker2.TabIndex = 667
        '
        'FillByExpiryToolStrip
        '
        Me.FillByExpiryToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchExpiryToolStripLabel, Me.BatchExpiryToolStripTextBox, Me.BatchExpiry2ToolStripLabel, Me.BatchExpiry2ToolStripTextBox, Me.FillByExpiryToolStripButton})
        Me.FillByExpiryToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByExpiryToolStrip.Name = "FillByExpiryToolStrip"
        Me.FillByExpiryToolStrip.Size = New System.Drawing.Size(1155, 25)
        Me.FillByExpiryToolStrip.TabIndex = 668
        Me.FillByExpiryToolStrip.Text = "FillByExpiryToolStrip"
        Me.FillByExpiryToolStrip.Visible = False
        '
        'BatchExpiryToolStripLabel
        '
        Me.BatchExpiryToolStripLabel.Name = "BatchExpiryToolStripLabel"
        Me.BatchExpiryToolStripLabel.Size = New System.Drawing.Size(72, 22)
        Me.BatchExpiryToolStripLabel.Text = "BatchExpiry:"
        '
        'BatchExpiryToolStripTextBox
        '
        Me.BatchExpiryToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BatchExpiryToolStripTextBox.Name = "BatchExpiryToolStripTextBox"
        Me.BatchExpiryToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BatchExpiry2ToolStripLabel
        '
        Me.BatchExpiry2ToolStripLabel.Name = "BatchExpiry2ToolStripLabel"
        Me.BatchExpiry2ToolStripLabel.Size = New System.Drawing.Size(78, 22)
        Me.BatchExpiry2ToolStripLabel.Text = "BatchExpiry2:"
        '
        'BatchExpiry2ToolStripTextBox
        '
        Me.BatchExpiry2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BatchExpiry2ToolStripTextBox.Name = "BatchExpiry2ToolStripTextBox"
        Me.BatchExpiry2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByExpiryToolStripButton
        '
        Me.FillByExpiryToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByExpiryToolStripButton.Name = "FillByExpiryToolStripButton"
        Me.FillByExpiryToolStripButton.Size = New System.Drawing.Size(71, 22)
        Me.FillByExpiryToolStripButton.Text = "FillByExpiry"
        '
        'TodayPicker
        '
        Me.TodayPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TodayPicker.Location = New System.Drawing.Point(36, 12)
        Me.TodayPicker.Name = "TodayPicker"
        Me.TodayPicker.Size = New System.Drawing.Size(135, 20)
        Me.TodayPicker.TabIndex = 670
        '
        'ExpiredBtn
        '
        Me.ExpiredBtn.BackColor = System.Drawing.Color.Crimson
        Me.ExpiredBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ExpiredBtn.FlatAppearance.BorderSize = 0
        Me.ExpiredBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.ExpiredBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ExpiredBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ExpiredBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpiredBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiredBtn.ForeColor = System.Drawing.Color.White
        Me.ExpiredBtn.Location = New System.Drawing.Point(12, 111)
        Me.ExpiredBtn.Name = "ExpiredBtn"
        Me.ExpiredBtn.Size = New System.Drawing.Size(130, 36)
        Me.ExpiredBtn.TabIndex = 671
        Me.ExpiredBtn.Text = "Expired"
        Me.ExpiredBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TodayPicker)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Location = New System.Drawing.Point(21, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(18, 21)
        Me.Panel1.TabIndex = 673
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(15, 21)
        Me.Panel2.TabIndex = 681
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.Controls.Add(Me.Generate2Btn)
        Me.Panel3.Controls.Add(Me.ccllBtn)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.BranchCmb)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(354, 201)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(323, 150)
        Me.Panel3.TabIndex = 677
        '
        'Generate2Btn
        '
        Me.Generate2Btn.BackColor = System.Drawing.Color.Teal
        Me.Generate2Btn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Generate2Btn.FlatAppearance.BorderSize = 0
        Me.Generate2Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Generate2Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Generate2Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Generate2Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Generate2Btn.ForeColor = System.Drawing.Color.White
        Me.Generate2Btn.Location = New System.Drawing.Point(231, 105)
        Me.Generate2Btn.Name = "Generate2Btn"
        Me.Generate2Btn.Size = New System.Drawing.Size(80, 23)
        Me.Generate2Btn.TabIndex = 680
        Me.Generate2Btn.Text = "Generate"
        Me.Generate2Btn.UseVisualStyleBackColor = False
        '
        'ccllBtn
        '
        Me.ccllBtn.BackColor = System.Drawing.Color.Teal
        Me.ccllBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ccllBtn.FlatAppearance.BorderSize = 0
        Me.ccllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ccllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ccllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ccllBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccllBtn.ForeColor = System.Drawing.Color.White
        Me.ccllBtn.Location = New System.Drawing.Point(265, 0)
        Me.ccllBtn.Name = "ccllBtn"
        Me.ccllBtn.Size = New System.Drawing.Size(58, 33)
        Me.ccllBtn.TabIndex = 679
        Me.ccllBtn.Text = "X"
        Me.ccllBtn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(323, 33)
        Me.Label2.TabIndex = 678
        Me.Label2.Text = "  Select Branch"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(15, 66)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(296, 23)
        Me.BranchCmb.TabIndex = 673
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 676
        Me.Label1.Text = "Select Branch"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 93)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel1.TabIndex = 682
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select Branch"
        '
        'AllBatchBtn
        '
        Me.AllBatchBtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.AllBatchBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AllBatchBtn.FlatAppearance.BorderSize = 0
        Me.AllBatchBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.AllBatchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AllBatchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AllBatchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllBatchBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBatchBtn.ForeColor = System.Drawing.Color.White
        Me.AllBatchBtn.Location = New System.Drawing.Point(12, 416)
        Me.AllBatchBtn.Name = "AllBatchBtn"
        Me.AllBatchBtn.Size = New System.Drawing.Size(130, 36)
        Me.AllBatchBtn.TabIndex = 683
        Me.AllBatchBtn.Text = "All Batches"
        Me.AllBatchBtn.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox1.Location = New System.Drawing.Point(12, 111)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox1.TabIndex = 685
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox2.Location = New System.Drawing.Point(12, 155)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox2.TabIndex = 686
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox3.Location = New System.Drawing.Point(12, 199)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox3.TabIndex = 687
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox4.Location = New System.Drawing.Point(12, 242)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox4.TabIndex = 688
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox5.Location = New System.Drawing.Point(12, 285)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox5.TabIndex = 689
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox6.Location = New System.Drawing.Point(12, 328)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox6.TabIndex = 690
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox7.Location = New System.Drawing.Point(12, 372)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox7.TabIndex = 691
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox8.Location = New System.Drawing.Point(12, 416)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 36)
        Me.PictureBox8.TabIndex = 692
        '
        'ExpiryDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1042, 581)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.AllBatchBtn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ExpiredBtn)
        Me.Controls.Add(Me.Btng90D)
        Me.Controls.Add(Me.TodayBtn)
        Me.Controls.Add(Me.Btn90D)
        Me.Controls.Add(Me.Btn30D)
        Me.Controls.Add(Me.Btn15D)
        Me.Controls.Add(Me.Btn7D)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.BatchHeadDataGridView)
        Me.Controls.Add(Me.FillByExpiryToolStrip)
        Me.Controls.Add(Me.BatchHeadBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ExpiryDashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dfdfsdf"
        Me.TopMost = True
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatchHeadBindingNavigator.ResumeLayout(False)
        Me.BatchHeadBindingNavigator.PerformLayout()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByExpiryToolStrip.ResumeLayout(False)
        Me.FillByExpiryToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BatchHeadBindingSource As BindingSource
    Friend WithEvents BatchHeadTableAdapter As DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BatchHeadBindingNavigator As BindingNavigator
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
    Friend WithEvents BatchHeadBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BatchHeadDataGridView As DataGridView
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents Btng90D As Button
    Friend WithEvents TodayBtn As Button
    Friend WithEvents Btn90D As Button
    Friend WithEvents Btn30D As Button
    Friend WithEvents Btn15D As Button
    Friend WithEvents Btn7D As Button
    Friend WithEvents CloseBtn As Button
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents FillByExpiryToolStrip As ToolStrip
    Friend WithEvents BatchExpiryToolStripLabel As ToolStripLabel
    Friend WithEvents BatchExpiryToolStripTextBox As ToolStripTextBox
    Friend WithEvents BatchExpiry2ToolStripLabel As ToolStripLabel
    Friend WithEvents BatchExpiry2ToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByExpiryToolStripButton As ToolStripButton
    Friend WithEvents TodayPicker As DateTimePicker
    Friend WithEvents ExpiredBtn As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BranchCmb As ComboBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ccllBtn As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Generate2Btn As Button
    Friend WithEvents AllBatchBtn As Button
    Friend WithEvents PictureBox1 As Label
    Friend WithEvents PictureBox2 As Label
    Friend WithEvents PictureBox3 As Label
    Friend WithEvents PictureBox4 As Label
    Friend WithEvents PictureBox5 As Label
    Friend WithEvents PictureBox6 As Label
    Friend WithEvents PictureBox7 As Label
    Friend WithEvents PictureBox8 As Label
End Class
