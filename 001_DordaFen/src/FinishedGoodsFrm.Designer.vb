<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinishedGoodsFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FinishedGoodsFrm))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ItemCode = New System.Windows.Forms.Label()
        Me.SearchSelection = New System.Windows.Forms.Label()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemGroupTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemGroupTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemGroupTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ItemGroupTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ItemGroupTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FillByBPMainItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BPMainItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BPMainItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBPMainItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupQtyText = New System.Windows.Forms.TextBox()
        Me.AddGroup = New System.Windows.Forms.Button()
        Me.ItemGroupTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn341 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn342 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn343 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn344 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn345 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn346 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn347 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn348 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CClossBTN = New System.Windows.Forms.Button()
        Me.MovLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGroupTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGroupTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemGroupTblBindingNavigator.SuspendLayout()
        Me.FillByBPMainItemCodeToolStrip.SuspendLayout()
        CType(Me.ItemGroupTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ItemCode
        '
        Me.ItemCode.AutoSize = True
        Me.ItemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCode.Location = New System.Drawing.Point(19, 49)
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.Size = New System.Drawing.Size(19, 20)
        Me.ItemCode.TabIndex = 0
        Me.ItemCode.Text = ".."
        '
        'SearchSelection
        '
        Me.SearchSelection.AutoSize = True
        Me.SearchSelection.Location = New System.Drawing.Point(857, 135)
        Me.SearchSelection.Name = "SearchSelection"
        Me.SearchSelection.Size = New System.Drawing.Size(39, 13)
        Me.SearchSelection.TabIndex = 1
        Me.SearchSelection.Text = "Label2"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemGroupTblBindingSource
        '
        Me.ItemGroupTblBindingSource.DataMember = "ItemGroupTbl"
        Me.ItemGroupTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemGroupTblTableAdapter
        '
        Me.ItemGroupTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Me.ItemGroupTblTableAdapter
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
        'ItemGroupTblBindingNavigator
        '
        Me.ItemGroupTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemGroupTblBindingNavigator.BindingSource = Me.ItemGroupTblBindingSource
        Me.ItemGroupTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemGroupTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemGroupTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemGroupTblBindingNavigatorSaveItem})
        Me.ItemGroupTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemGroupTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemGroupTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemGroupTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemGroupTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemGroupTblBindingNavigator.Name = "ItemGroupTblBindingNavigator"
        Me.ItemGroupTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemGroupTblBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.ItemGroupTblBindingNavigator.TabIndex = 2
        Me.ItemGroupTblBindingNavigator.Text = "BindingNavigator1"
        Me.ItemGroupTblBindingNavigator.Visible = False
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
        'ItemGroupTblBindingNavigatorSaveItem
        '
        Me.ItemGroupTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemGroupTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemGroupTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemGroupTblBindingNavigatorSaveItem.Name = "ItemGroupTblBindingNavigatorSaveItem"
        Me.ItemGroupTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemGroupTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FillByBPMainItemCodeToolStrip
        '
        Me.FillByBPMainItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BPMainItemCodeToolStripLabel, Me.BPMainItemCodeToolStripTextBox, Me.FillByBPMainItemCodeToolStripButton})
        Me.FillByBPMainItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBPMainItemCodeToolStrip.Name = "FillByBPMainItemCodeToolStrip"
        Me.FillByBPMainItemCodeToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByBPMainItemCodeToolStrip.TabIndex = 4
        Me.FillByBPMainItemCodeToolStrip.Text = "FillByBPMainItemCodeToolStrip"
        Me.FillByBPMainItemCodeToolStrip.Visible = False
        '
        'BPMainItemCodeToolStripLabel
        '
        Me.BPMainItemCodeToolStripLabel.Name = "BPMainItemCodeToolStripLabel"
        Me.BPMainItemCodeToolStripLabel.Size = New System.Drawing.Size(103, 22)
        Me.BPMainItemCodeToolStripLabel.Text = "BPMainItemCode:"
        '
        'BPMainItemCodeToolStripTextBox
        '
        Me.BPMainItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BPMainItemCodeToolStripTextBox.Name = "BPMainItemCodeToolStripTextBox"
        Me.BPMainItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBPMainItemCodeToolStripButton
        '
        Me.FillByBPMainItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBPMainItemCodeToolStripButton.Name = "FillByBPMainItemCodeToolStripButton"
        Me.FillByBPMainItemCodeToolStripButton.Size = New System.Drawing.Size(132, 22)
        Me.FillByBPMainItemCodeToolStripButton.Text = "FillByBPMainItemCode"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(248, 494)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 20)
        Me.Button3.TabIndex = 22261
        Me.Button3.Text = "Qty"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupQtyText
        '
        Me.GroupQtyText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupQtyText.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupQtyText.Location = New System.Drawing.Point(248, 514)
        Me.GroupQtyText.Name = "GroupQtyText"
        Me.GroupQtyText.Size = New System.Drawing.Size(170, 35)
        Me.GroupQtyText.TabIndex = 22260
        Me.GroupQtyText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddGroup
        '
        Me.AddGroup.BackColor = System.Drawing.Color.Teal
        Me.AddGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddGroup.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddGroup.FlatAppearance.BorderSize = 0
        Me.AddGroup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AddGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddGroup.ForeColor = System.Drawing.Color.White
        Me.AddGroup.Location = New System.Drawing.Point(183, 564)
        Me.AddGroup.Name = "AddGroup"
        Me.AddGroup.Size = New System.Drawing.Size(301, 35)
        Me.AddGroup.TabIndex = 22259
        Me.AddGroup.Text = "Add"
        Me.AddGroup.UseVisualStyleBackColor = False
        '
        'ItemGroupTblDataGridView
        '
        Me.ItemGroupTblDataGridView.AllowUserToAddRows = False
        Me.ItemGroupTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemGroupTblDataGridView.AutoGenerateColumns = False
        Me.ItemGroupTblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemGroupTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemGroupTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemGroupTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.ItemGroupTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemGroupTblDataGridView.ColumnHeadersVisible = False
        Me.ItemGroupTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn341, Me.DataGridViewTextBoxColumn342, Me.DataGridViewTextBoxColumn343, Me.DataGridViewTextBoxColumn344, Me.DataGridViewTextBoxColumn345, Me.DataGridViewTextBoxColumn346, Me.DataGridViewTextBoxColumn347, Me.DataGridViewTextBoxColumn348})
        Me.ItemGroupTblDataGridView.DataSource = Me.ItemGroupTblBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemGroupTblDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.ItemGroupTblDataGridView.Location = New System.Drawing.Point(19, 80)
        Me.ItemGroupTblDataGridView.Name = "ItemGroupTblDataGridView"
        Me.ItemGroupTblDataGridView.ReadOnly = True
        Me.ItemGroupTblDataGridView.RowHeadersVisible = False
        Me.ItemGroupTblDataGridView.RowHeadersWidth = 51
        Me.ItemGroupTblDataGridView.RowTemplate.Height = 30
        Me.ItemGroupTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemGroupTblDataGridView.Size = New System.Drawing.Size(628, 396)
        Me.ItemGroupTblDataGridView.TabIndex = 22262
        '
        'DataGridViewTextBoxColumn341
        '
        Me.DataGridViewTextBoxColumn341.DataPropertyName = "GRPID"
        Me.DataGridViewTextBoxColumn341.HeaderText = "GRPID"
        Me.DataGridViewTextBoxColumn341.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn341.Name = "DataGridViewTextBoxColumn341"
        Me.DataGridViewTextBoxColumn341.ReadOnly = True
        Me.DataGridViewTextBoxColumn341.Visible = False
        Me.DataGridViewTextBoxColumn341.Width = 125
        '
        'DataGridViewTextBoxColumn342
        '
        Me.DataGridViewTextBoxColumn342.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn342.DataPropertyName = "GPItemName"
        Me.DataGridViewTextBoxColumn342.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn342.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn342.Name = "DataGridViewTextBoxColumn342"
        Me.DataGridViewTextBoxColumn342.ReadOnly = True
        '
        'DataGridViewTextBoxColumn343
        '
        Me.DataGridViewTextBoxColumn343.DataPropertyName = "GPItemCode"
        Me.DataGridViewTextBoxColumn343.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn343.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343"
        Me.DataGridViewTextBoxColumn343.ReadOnly = True
        Me.DataGridViewTextBoxColumn343.Width = 200
        '
        'DataGridViewTextBoxColumn344
        '
        Me.DataGridViewTextBoxColumn344.DataPropertyName = "GPQty"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n2"
        Me.DataGridViewTextBoxColumn344.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn344.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn344.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344"
        Me.DataGridViewTextBoxColumn344.ReadOnly = True
        Me.DataGridViewTextBoxColumn344.Width = 60
        '
        'DataGridViewTextBoxColumn345
        '
        Me.DataGridViewTextBoxColumn345.DataPropertyName = "GPUnit"
        Me.DataGridViewTextBoxColumn345.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn345.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345"
        Me.DataGridViewTextBoxColumn345.ReadOnly = True
        Me.DataGridViewTextBoxColumn345.Visible = False
        Me.DataGridViewTextBoxColumn345.Width = 65
        '
        'DataGridViewTextBoxColumn346
        '
        Me.DataGridViewTextBoxColumn346.DataPropertyName = "GPRate"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn346.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn346.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn346.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346"
        Me.DataGridViewTextBoxColumn346.ReadOnly = True
        Me.DataGridViewTextBoxColumn346.Visible = False
        Me.DataGridViewTextBoxColumn346.Width = 65
        '
        'DataGridViewTextBoxColumn347
        '
        Me.DataGridViewTextBoxColumn347.DataPropertyName = "BPMainItemCode"
        Me.DataGridViewTextBoxColumn347.HeaderText = "BPMainItemCode"
        Me.DataGridViewTextBoxColumn347.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347"
        Me.DataGridViewTextBoxColumn347.ReadOnly = True
        Me.DataGridViewTextBoxColumn347.Visible = False
        Me.DataGridViewTextBoxColumn347.Width = 125
        '
        'DataGridViewTextBoxColumn348
        '
        Me.DataGridViewTextBoxColumn348.DataPropertyName = "TotalRate"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn348.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn348.HeaderText = "TotalRate"
        Me.DataGridViewTextBoxColumn348.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348"
        Me.DataGridViewTextBoxColumn348.ReadOnly = True
        Me.DataGridViewTextBoxColumn348.Visible = False
        Me.DataGridViewTextBoxColumn348.Width = 80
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
        Me.CClossBTN.Location = New System.Drawing.Point(585, 0)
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
        Me.MovLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovLbl.ForeColor = System.Drawing.Color.White
        Me.MovLbl.Location = New System.Drawing.Point(0, 0)
        Me.MovLbl.Name = "MovLbl"
        Me.MovLbl.Size = New System.Drawing.Size(664, 39)
        Me.MovLbl.TabIndex = 22265
        Me.MovLbl.Text = "   Production"
        Me.MovLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(901, 275)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(58, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(664, 620)
        Me.ShapeContainer1.TabIndex = 22266
        Me.ShapeContainer1.TabStop = False
        '
        'FinishedGoodsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 620)
        Me.Controls.Add(Me.CClossBTN)
        Me.Controls.Add(Me.MovLbl)
        Me.Controls.Add(Me.ItemGroupTblDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupQtyText)
        Me.Controls.Add(Me.AddGroup)
        Me.Controls.Add(Me.SearchSelection)
        Me.Controls.Add(Me.ItemCode)
        Me.Controls.Add(Me.FillByBPMainItemCodeToolStrip)
        Me.Controls.Add(Me.ItemGroupTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FinishedGoodsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FinishedGoodsFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemGroupTblBindingNavigator.ResumeLayout(False)
        Me.ItemGroupTblBindingNavigator.PerformLayout()
        Me.FillByBPMainItemCodeToolStrip.ResumeLayout(False)
        Me.FillByBPMainItemCodeToolStrip.PerformLayout()
        CType(Me.ItemGroupTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ItemCode As Label
    Friend WithEvents SearchSelection As Label
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ItemGroupTblBindingSource As BindingSource
    Friend WithEvents ItemGroupTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemGroupTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemGroupTblBindingNavigator As BindingNavigator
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
    Friend WithEvents ItemGroupTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents FillByBPMainItemCodeToolStrip As ToolStrip
    Friend WithEvents BPMainItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents BPMainItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByBPMainItemCodeToolStripButton As ToolStripButton
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupQtyText As TextBox
    Friend WithEvents AddGroup As Button
    Friend WithEvents ItemGroupTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn341 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn342 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn343 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn344 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn345 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn346 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn347 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn348 As DataGridViewTextBoxColumn
    Friend WithEvents CClossBTN As Button
    Friend WithEvents MovLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
End Class
