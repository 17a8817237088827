Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectWIP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectWIP))
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProjectHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ProjectHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ProjectHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ProjectHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectCustomerMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByStatusNotEqualBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProjectStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjectStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProjBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByStatusNotEqualBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ProjectHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.SelectBtn = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.NoWipBtn = New System.Windows.Forms.Button()
        CType(Me.ProjectHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectHeadBindingNavigator.SuspendLayout()
        CType(Me.ProjectHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByStatusNotEqualBranchToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProjectHeadBindingNavigator
        '
        Me.ProjectHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProjectHeadBindingNavigator.BindingSource = Me.ProjectHeadBindingSource
        Me.ProjectHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProjectHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProjectHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProjectHeadBindingNavigatorSaveItem})
        Me.ProjectHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProjectHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProjectHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProjectHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProjectHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProjectHeadBindingNavigator.Name = "ProjectHeadBindingNavigator"
        Me.ProjectHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProjectHeadBindingNavigator.Size = New System.Drawing.Size(786, 25)
        Me.ProjectHeadBindingNavigator.TabIndex = 0
        Me.ProjectHeadBindingNavigator.Text = "BindingNavigator1"
        Me.ProjectHeadBindingNavigator.Visible = False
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
        'ProjectHeadBindingSource
        '
        Me.ProjectHeadBindingSource.DataMember = "ProjectHead"
        Me.ProjectHeadBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'ProjectHeadBindingNavigatorSaveItem
        '
        Me.ProjectHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProjectHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("ProjectHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ProjectHeadBindingNavigatorSaveItem.Name = "ProjectHeadBindingNavigatorSaveItem"
        Me.ProjectHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ProjectHeadBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ProjectHeadDataGridView
        '
        Me.ProjectHeadDataGridView.AllowUserToAddRows = False
        Me.ProjectHeadDataGridView.AllowUserToDeleteRows = False
        Me.ProjectHeadDataGridView.AutoGenerateColumns = False
        Me.ProjectHeadDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProjectHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ProjectHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ProjectHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProjectHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn1, Me.ProjectDescription, Me.ProjectCustomer, Me.ProjectCustomerMobile, Me.ProjectStatus})
        Me.ProjectHeadDataGridView.DataSource = Me.ProjectHeadBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProjectHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle19
        Me.ProjectHeadDataGridView.Location = New System.Drawing.Point(12, 90)
        Me.ProjectHeadDataGridView.Name = "ProjectHeadDataGridView"
        Me.ProjectHeadDataGridView.ReadOnly = True
        Me.ProjectHeadDataGridView.RowHeadersVisible = False
        Me.ProjectHeadDataGridView.RowTemplate.Height = 30
        Me.ProjectHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProjectHeadDataGridView.Size = New System.Drawing.Size(762, 359)
        Me.ProjectHeadDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ProjVcNo"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn26.HeaderText = "WIP No."
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ProjectRefNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Job Ref"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'ProjectDescription
        '
        Me.ProjectDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProjectDescription.DataPropertyName = "ProjectDescription"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectDescription.DefaultCellStyle = DataGridViewCellStyle21
        Me.ProjectDescription.HeaderText = "Description"
        Me.ProjectDescription.Name = "ProjectDescription"
        Me.ProjectDescription.ReadOnly = True
        '
        'ProjectCustomer
        '
        Me.ProjectCustomer.DataPropertyName = "ProjectCustomer"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectCustomer.DefaultCellStyle = DataGridViewCellStyle22
        Me.ProjectCustomer.HeaderText = "Customer"
        Me.ProjectCustomer.Name = "ProjectCustomer"
        Me.ProjectCustomer.ReadOnly = True
        Me.ProjectCustomer.Width = 150
        '
        'ProjectCustomerMobile
        '
        Me.ProjectCustomerMobile.DataPropertyName = "ProjectCustomerMobile"
        Me.ProjectCustomerMobile.HeaderText = "Mob"
        Me.ProjectCustomerMobile.Name = "ProjectCustomerMobile"
        Me.ProjectCustomerMobile.ReadOnly = True
        '
        'ProjectStatus
        '
        Me.ProjectStatus.DataPropertyName = "ProjectStatus"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ProjectStatus.DefaultCellStyle = DataGridViewCellStyle23
        Me.ProjectStatus.HeaderText = "Status"
        Me.ProjectStatus.Name = "ProjectStatus"
        Me.ProjectStatus.ReadOnly = True
        '
        'FillByStatusNotEqualBranchToolStrip
        '
        Me.FillByStatusNotEqualBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectStatusToolStripLabel, Me.ProjectStatusToolStripTextBox, Me.ProjBranchToolStripLabel, Me.ProjBranchToolStripTextBox, Me.FillByStatusNotEqualBranchToolStripButton})
        Me.FillByStatusNotEqualBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByStatusNotEqualBranchToolStrip.Name = "FillByStatusNotEqualBranchToolStrip"
        Me.FillByStatusNotEqualBranchToolStrip.Size = New System.Drawing.Size(794, 25)
        Me.FillByStatusNotEqualBranchToolStrip.TabIndex = 3
        Me.FillByStatusNotEqualBranchToolStrip.Text = "FillByStatusNotEqualBranchToolStrip"
        Me.FillByStatusNotEqualBranchToolStrip.Visible = False
        '
        'ProjectStatusToolStripLabel
        '
        Me.ProjectStatusToolStripLabel.Name = "ProjectStatusToolStripLabel"
        Me.ProjectStatusToolStripLabel.Size = New System.Drawing.Size(79, 22)
        Me.ProjectStatusToolStripLabel.Text = "ProjectStatus:"
        '
        'ProjectStatusToolStripTextBox
        '
        Me.ProjectStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjectStatusToolStripTextBox.Name = "ProjectStatusToolStripTextBox"
        Me.ProjectStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ProjBranchToolStripLabel
        '
        Me.ProjBranchToolStripLabel.Name = "ProjBranchToolStripLabel"
        Me.ProjBranchToolStripLabel.Size = New System.Drawing.Size(68, 22)
        Me.ProjBranchToolStripLabel.Text = "ProjBranch:"
        '
        'ProjBranchToolStripTextBox
        '
        Me.ProjBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ProjBranchToolStripTextBox.Name = "ProjBranchToolStripTextBox"
        Me.ProjBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByStatusNotEqualBranchToolStripButton
        '
        Me.FillByStatusNotEqualBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByStatusNotEqualBranchToolStripButton.Name = "FillByStatusNotEqualBranchToolStripButton"
        Me.FillByStatusNotEqualBranchToolStripButton.Size = New System.Drawing.Size(157, 22)
        Me.FillByStatusNotEqualBranchToolStripButton.Text = "FillByStatusNotEqualBranch"
        '
        'ProjectHeadTableAdapter
        '
        Me.ProjectHeadTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.PRAttendanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.PREmployeeTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Me.ProjectHeadTableAdapter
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
        Me.Button4.Location = New System.Drawing.Point(709, 0)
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
        Me.MoveLbl.Size = New System.Drawing.Size(788, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  WIP"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(900, 170)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(168, 27)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(788, 495)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'SelectBtn
        '
        Me.SelectBtn.BackColor = System.Drawing.Color.Teal
        Me.SelectBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SelectBtn.FlatAppearance.BorderSize = 0
        Me.SelectBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SelectBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SelectBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectBtn.ForeColor = System.Drawing.Color.White
        Me.SelectBtn.Location = New System.Drawing.Point(646, 457)
        Me.SelectBtn.Name = "SelectBtn"
        Me.SelectBtn.Size = New System.Drawing.Size(128, 28)
        Me.SelectBtn.TabIndex = 416
        Me.SelectBtn.Text = "Select WIP"
        Me.SelectBtn.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.White
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Party Name", "Party Mob", "Job Ref", "WIP Number"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(287, 51)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.ItemSearchModeComboBox.TabIndex = 22376
        '
        'SearchText2
        '
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 19.0!)
        Me.SearchText2.Location = New System.Drawing.Point(55, 47)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(218, 30)
        Me.SearchText2.TabIndex = 22375
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.BorderSize = 3
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(11, 44)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(406, 36)
        Me.Button29.TabIndex = 22378
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.Teal
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(416, 44)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(44, 36)
        Me.AddBtn.TabIndex = 22377
        Me.AddBtn.Text = "Add"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(18, 465)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel1.TabIndex = 22379
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Create New"
        '
        'NoWipBtn
        '
        Me.NoWipBtn.BackColor = System.Drawing.Color.Teal
        Me.NoWipBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NoWipBtn.FlatAppearance.BorderSize = 0
        Me.NoWipBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NoWipBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NoWipBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoWipBtn.ForeColor = System.Drawing.Color.White
        Me.NoWipBtn.Location = New System.Drawing.Point(512, 457)
        Me.NoWipBtn.Name = "NoWipBtn"
        Me.NoWipBtn.Size = New System.Drawing.Size(128, 28)
        Me.NoWipBtn.TabIndex = 22380
        Me.NoWipBtn.Text = "No WIP"
        Me.NoWipBtn.UseVisualStyleBackColor = False
        '
        'SelectWIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(788, 495)
        Me.Controls.Add(Me.NoWipBtn)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.SelectBtn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ProjectHeadDataGridView)
        Me.Controls.Add(Me.ProjectHeadBindingNavigator)
        Me.Controls.Add(Me.FillByStatusNotEqualBranchToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SelectWIP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelectWIP"
        CType(Me.ProjectHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectHeadBindingNavigator.ResumeLayout(False)
        Me.ProjectHeadBindingNavigator.PerformLayout()
        CType(Me.ProjectHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByStatusNotEqualBranchToolStrip.ResumeLayout(False)
        Me.FillByStatusNotEqualBranchToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ProjectHeadBindingSource As BindingSource
    Friend WithEvents ProjectHeadTableAdapter As DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProjectHeadBindingNavigator As BindingNavigator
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
    Friend WithEvents ProjectHeadBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ProjectHeadDataGridView As DataGridView
    Friend WithEvents FillByStatusNotEqualBranchToolStrip As ToolStrip
    Friend WithEvents ProjectStatusToolStripLabel As ToolStripLabel
    Friend WithEvents ProjectStatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents ProjBranchToolStripLabel As ToolStripLabel
    Friend WithEvents ProjBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByStatusNotEqualBranchToolStripButton As ToolStripButton
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents SelectBtn As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents AddBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ProjectDescription As DataGridViewTextBoxColumn
    Friend WithEvents ProjectCustomer As DataGridViewTextBoxColumn
    Friend WithEvents ProjectCustomerMobile As DataGridViewTextBoxColumn
    Friend WithEvents ProjectStatus As DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents NoWipBtn As Button
End Class
End Namespace
