<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchSelectionFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BatchSelectionFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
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
        Me.ItemCodeLbl = New System.Windows.Forms.Label()
        Me.FillByBatchItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BatchItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BatchItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBatchItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshStock = New System.Windows.Forms.Button()
        Me.OKBtn = New System.Windows.Forms.Button()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.DataGridViewTextBoxColumn331 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn332 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn333 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn334 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn335 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn336 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn337 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn338 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn339 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn340 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchRetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchWholsale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatchHeadBindingNavigator.SuspendLayout()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByBatchItemCodeToolStrip.SuspendLayout()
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
        Me.BatchHeadBindingNavigator.Size = New System.Drawing.Size(800, 25)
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
        Me.BatchHeadDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BatchHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BatchHeadDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn331, Me.DataGridViewTextBoxColumn332, Me.DataGridViewTextBoxColumn333, Me.DataGridViewTextBoxColumn334, Me.DataGridViewTextBoxColumn335, Me.DataGridViewTextBoxColumn336, Me.DataGridViewTextBoxColumn337, Me.DataGridViewTextBoxColumn338, Me.DataGridViewTextBoxColumn339, Me.DataGridViewTextBoxColumn340, Me.BatchCost, Me.BatchRetail, Me.BatchWholsale, Me.BatchMRP, Me.BatchLastCost, Me.BatchLandingCost})
        Me.BatchHeadDataGridView.DataSource = Me.BatchHeadBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatchHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.BatchHeadDataGridView.Location = New System.Drawing.Point(16, 65)
        Me.BatchHeadDataGridView.Name = "BatchHeadDataGridView"
        Me.BatchHeadDataGridView.ReadOnly = True
        Me.BatchHeadDataGridView.RowHeadersVisible = False
        Me.BatchHeadDataGridView.RowHeadersWidth = 51
        Me.BatchHeadDataGridView.RowTemplate.Height = 30
        Me.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchHeadDataGridView.Size = New System.Drawing.Size(699, 330)
        Me.BatchHeadDataGridView.TabIndex = 409
        '
        'ItemCodeLbl
        '
        Me.ItemCodeLbl.AutoSize = True
        Me.ItemCodeLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCodeLbl.Location = New System.Drawing.Point(12, 38)
        Me.ItemCodeLbl.Name = "ItemCodeLbl"
        Me.ItemCodeLbl.Size = New System.Drawing.Size(25, 24)
        Me.ItemCodeLbl.TabIndex = 410
        Me.ItemCodeLbl.Text = "..."
        '
        'FillByBatchItemCodeToolStrip
        '
        Me.FillByBatchItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchItemCodeToolStripLabel, Me.BatchItemCodeToolStripTextBox, Me.FillByBatchItemCodeToolStripButton})
        Me.FillByBatchItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBatchItemCodeToolStrip.Name = "FillByBatchItemCodeToolStrip"
        Me.FillByBatchItemCodeToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByBatchItemCodeToolStrip.TabIndex = 411
        Me.FillByBatchItemCodeToolStrip.Text = "FillByBatchItemCodeToolStrip"
        Me.FillByBatchItemCodeToolStrip.Visible = False
        '
        'BatchItemCodeToolStripLabel
        '
        Me.BatchItemCodeToolStripLabel.Name = "BatchItemCodeToolStripLabel"
        Me.BatchItemCodeToolStripLabel.Size = New System.Drawing.Size(92, 22)
        Me.BatchItemCodeToolStripLabel.Text = "BatchItemCode:"
        '
        'BatchItemCodeToolStripTextBox
        '
        Me.BatchItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BatchItemCodeToolStripTextBox.Name = "BatchItemCodeToolStripTextBox"
        Me.BatchItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBatchItemCodeToolStripButton
        '
        Me.FillByBatchItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBatchItemCodeToolStripButton.Name = "FillByBatchItemCodeToolStripButton"
        Me.FillByBatchItemCodeToolStripButton.Size = New System.Drawing.Size(121, 22)
        Me.FillByBatchItemCodeToolStripButton.Text = "FillByBatchItemCode"
        '
        'RefreshStock
        '
        Me.RefreshStock.Location = New System.Drawing.Point(847, 204)
        Me.RefreshStock.Name = "RefreshStock"
        Me.RefreshStock.Size = New System.Drawing.Size(75, 23)
        Me.RefreshStock.TabIndex = 412
        Me.RefreshStock.Text = "Button1"
        Me.RefreshStock.UseVisualStyleBackColor = True
        '
        'OKBtn
        '
        Me.OKBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.OKBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.OKBtn.FlatAppearance.BorderSize = 0
        Me.OKBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OKBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OKBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBtn.ForeColor = System.Drawing.Color.White
        Me.OKBtn.Location = New System.Drawing.Point(542, 401)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(173, 31)
        Me.OKBtn.TabIndex = 413
        Me.OKBtn.Text = "Select  >>"
        Me.OKBtn.UseVisualStyleBackColor = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(12, 419)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(94, 13)
        Me.LinkLabel3.TabIndex = 414
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Create New Batch"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(641, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 415
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(727, 33)
        Me.MoveLbl.TabIndex = 416
        Me.MoveLbl.Text = "  Batch / LOT"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(840, 261)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(48, 79)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(727, 445)
        Me.ShapeContainer1.TabIndex = 417
        Me.ShapeContainer1.TabStop = False
        '
        'DataGridViewTextBoxColumn331
        '
        Me.DataGridViewTextBoxColumn331.DataPropertyName = "BatchID"
        Me.DataGridViewTextBoxColumn331.HeaderText = "BatchID"
        Me.DataGridViewTextBoxColumn331.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn331.Name = "DataGridViewTextBoxColumn331"
        Me.DataGridViewTextBoxColumn331.ReadOnly = True
        Me.DataGridViewTextBoxColumn331.Visible = False
        Me.DataGridViewTextBoxColumn331.Width = 125
        '
        'DataGridViewTextBoxColumn332
        '
        Me.DataGridViewTextBoxColumn332.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn332.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn332.HeaderText = "BatchCode"
        Me.DataGridViewTextBoxColumn332.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn332.Name = "DataGridViewTextBoxColumn332"
        Me.DataGridViewTextBoxColumn332.ReadOnly = True
        '
        'DataGridViewTextBoxColumn333
        '
        Me.DataGridViewTextBoxColumn333.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn333.HeaderText = "ExpiryDT"
        Me.DataGridViewTextBoxColumn333.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn333.Name = "DataGridViewTextBoxColumn333"
        Me.DataGridViewTextBoxColumn333.ReadOnly = True
        '
        'DataGridViewTextBoxColumn334
        '
        Me.DataGridViewTextBoxColumn334.DataPropertyName = "BatchItemName"
        Me.DataGridViewTextBoxColumn334.HeaderText = "BatchItemName"
        Me.DataGridViewTextBoxColumn334.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        Me.DataGridViewTextBoxColumn334.ReadOnly = True
        Me.DataGridViewTextBoxColumn334.Visible = False
        Me.DataGridViewTextBoxColumn334.Width = 125
        '
        'DataGridViewTextBoxColumn335
        '
        Me.DataGridViewTextBoxColumn335.DataPropertyName = "BatchItemCode"
        Me.DataGridViewTextBoxColumn335.HeaderText = "BatchItemCode"
        Me.DataGridViewTextBoxColumn335.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        Me.DataGridViewTextBoxColumn335.ReadOnly = True
        Me.DataGridViewTextBoxColumn335.Visible = False
        Me.DataGridViewTextBoxColumn335.Width = 125
        '
        'DataGridViewTextBoxColumn336
        '
        Me.DataGridViewTextBoxColumn336.DataPropertyName = "BatchItemBarcode"
        Me.DataGridViewTextBoxColumn336.HeaderText = "BatchItemBarcode"
        Me.DataGridViewTextBoxColumn336.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        Me.DataGridViewTextBoxColumn336.ReadOnly = True
        Me.DataGridViewTextBoxColumn336.Visible = False
        Me.DataGridViewTextBoxColumn336.Width = 125
        '
        'DataGridViewTextBoxColumn337
        '
        Me.DataGridViewTextBoxColumn337.DataPropertyName = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn337.HeaderText = "ProductionDT"
        Me.DataGridViewTextBoxColumn337.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn337.Name = "DataGridViewTextBoxColumn337"
        Me.DataGridViewTextBoxColumn337.ReadOnly = True
        '
        'DataGridViewTextBoxColumn338
        '
        Me.DataGridViewTextBoxColumn338.DataPropertyName = "BatchMRP"
        Me.DataGridViewTextBoxColumn338.HeaderText = "BatchMRP"
        Me.DataGridViewTextBoxColumn338.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn338.Name = "DataGridViewTextBoxColumn338"
        Me.DataGridViewTextBoxColumn338.ReadOnly = True
        Me.DataGridViewTextBoxColumn338.Visible = False
        Me.DataGridViewTextBoxColumn338.Width = 125
        '
        'DataGridViewTextBoxColumn339
        '
        Me.DataGridViewTextBoxColumn339.DataPropertyName = "BatchAvailableQty"
        Me.DataGridViewTextBoxColumn339.HeaderText = "Stock"
        Me.DataGridViewTextBoxColumn339.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn339.Name = "DataGridViewTextBoxColumn339"
        Me.DataGridViewTextBoxColumn339.ReadOnly = True
        Me.DataGridViewTextBoxColumn339.Width = 70
        '
        'DataGridViewTextBoxColumn340
        '
        Me.DataGridViewTextBoxColumn340.DataPropertyName = "BatchItemNameOlang"
        Me.DataGridViewTextBoxColumn340.HeaderText = "BatchItemNameOlang"
        Me.DataGridViewTextBoxColumn340.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn340.Name = "DataGridViewTextBoxColumn340"
        Me.DataGridViewTextBoxColumn340.ReadOnly = True
        Me.DataGridViewTextBoxColumn340.Visible = False
        Me.DataGridViewTextBoxColumn340.Width = 125
        '
        'BatchCost
        '
        Me.BatchCost.DataPropertyName = "BatchCost"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BatchCost.DefaultCellStyle = DataGridViewCellStyle3
        Me.BatchCost.HeaderText = "Cost"
        Me.BatchCost.Name = "BatchCost"
        Me.BatchCost.ReadOnly = True
        Me.BatchCost.Width = 80
        '
        'BatchRetail
        '
        Me.BatchRetail.DataPropertyName = "BatchRetail"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BatchRetail.DefaultCellStyle = DataGridViewCellStyle4
        Me.BatchRetail.HeaderText = "Retail"
        Me.BatchRetail.Name = "BatchRetail"
        Me.BatchRetail.ReadOnly = True
        Me.BatchRetail.Width = 80
        '
        'BatchWholsale
        '
        Me.BatchWholsale.DataPropertyName = "BatchWholsale"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BatchWholsale.DefaultCellStyle = DataGridViewCellStyle5
        Me.BatchWholsale.HeaderText = "Wholesale"
        Me.BatchWholsale.Name = "BatchWholsale"
        Me.BatchWholsale.ReadOnly = True
        Me.BatchWholsale.Width = 80
        '
        'BatchMRP
        '
        Me.BatchMRP.DataPropertyName = "BatchMRP"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BatchMRP.DefaultCellStyle = DataGridViewCellStyle6
        Me.BatchMRP.HeaderText = "MRP"
        Me.BatchMRP.Name = "BatchMRP"
        Me.BatchMRP.ReadOnly = True
        Me.BatchMRP.Width = 80
        '
        'BatchLastCost
        '
        Me.BatchLastCost.DataPropertyName = "BatchLastCost"
        Me.BatchLastCost.HeaderText = "BatchLastCost"
        Me.BatchLastCost.Name = "BatchLastCost"
        Me.BatchLastCost.ReadOnly = True
        Me.BatchLastCost.Visible = False
        '
        'BatchLandingCost
        '
        Me.BatchLandingCost.DataPropertyName = "BatchLandingCost"
        Me.BatchLandingCost.HeaderText = "BatchLandingCost"
        Me.BatchLandingCost.Name = "BatchLandingCost"
        Me.BatchLandingCost.ReadOnly = True
        Me.BatchLandingCost.Visible = False
        '
        'BatchSelectionFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(727, 445)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.OKBtn)
        Me.Controls.Add(Me.RefreshStock)
        Me.Controls.Add(Me.ItemCodeLbl)
        Me.Controls.Add(Me.BatchHeadDataGridView)
        Me.Controls.Add(Me.FillByBatchItemCodeToolStrip)
        Me.Controls.Add(Me.BatchHeadBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BatchSelectionFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BatchSelectionFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatchHeadBindingNavigator.ResumeLayout(False)
        Me.BatchHeadBindingNavigator.PerformLayout()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByBatchItemCodeToolStrip.ResumeLayout(False)
        Me.FillByBatchItemCodeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BatchHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BatchHeadTableAdapter As DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BatchHeadBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents BatchHeadBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BatchHeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ItemCodeLbl As System.Windows.Forms.Label
    Friend WithEvents FillByBatchItemCodeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BatchItemCodeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BatchItemCodeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByBatchItemCodeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RefreshStock As System.Windows.Forms.Button
    Friend WithEvents OKBtn As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents DataGridViewTextBoxColumn331 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn332 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn333 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn334 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn335 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn336 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn337 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn338 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn339 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn340 As DataGridViewTextBoxColumn
    Friend WithEvents BatchCost As DataGridViewTextBoxColumn
    Friend WithEvents BatchRetail As DataGridViewTextBoxColumn
    Friend WithEvents BatchWholsale As DataGridViewTextBoxColumn
    Friend WithEvents BatchMRP As DataGridViewTextBoxColumn
    Friend WithEvents BatchLastCost As DataGridViewTextBoxColumn
    Friend WithEvents BatchLandingCost As DataGridViewTextBoxColumn
End Class
