<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinanceReportFrm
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FinanceReportFrm))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AccountLBL = New System.Windows.Forms.Label()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedStatementBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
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
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ShowBttnn = New System.Windows.Forms.Button()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.OldDate = New System.Windows.Forms.DateTimePicker()
        Me.FillByLedgerUnderToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedgerUnderToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedgerUnderToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedgerUnderToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.InventoryLegerDate = New System.Windows.Forms.DateTimePicker()
        Me.AccountGroupHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountGroupHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter()
        Me.AccTBtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccTBtblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter()
        Me.AccTBtblDataGridView = New System.Windows.Forms.DataGridView()
        Me.TBId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccLedgerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountGroupHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndireceInvomeBTN = New System.Windows.Forms.Button()
        Me.DirectIncomeBTN = New System.Windows.Forms.Button()
        Me.InDirectExpensesBTN = New System.Windows.Forms.Button()
        Me.DirectExpensesBTN = New System.Windows.Forms.Button()
        Me.LiabilitiesBTN = New System.Windows.Forms.Button()
        Me.AssetsBTN = New System.Windows.Forms.Button()
        Me.CapitalBTN = New System.Windows.Forms.Button()
        Me.totbn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NetTotalBTN = New System.Windows.Forms.Button()
        Me.OpeningBtn = New System.Windows.Forms.Button()
        Me.diffbaltxt = New System.Windows.Forms.TextBox()
        Me.TotalBtn = New System.Windows.Forms.Button()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedgerUnderToolStrip.SuspendLayout()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccTBtblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccTBtblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AccountLBL
        '
        Me.AccountLBL.AutoSize = True
        Me.AccountLBL.Location = New System.Drawing.Point(222, 31)
        Me.AccountLBL.Name = "AccountLBL"
        Me.AccountLBL.Size = New System.Drawing.Size(39, 13)
        Me.AccountLBL.TabIndex = 468
        Me.AccountLBL.Text = "Label1"
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.LedLedgerType, Me.LedStatementBalance, Me.LedgerUnder, Me.TotalDebit, Me.TotalCredit, Me.LedAct})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(225, 46)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(289, 174)
        Me.LedgerHeadTblDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'LedLedgerType
        '
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "LedLedgerType"
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedLedgerType.ReadOnly = True
        Me.LedLedgerType.Width = 80
        '
        'LedStatementBalance
        '
        Me.LedStatementBalance.DataPropertyName = "LedStatementBalance"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        Me.LedStatementBalance.DefaultCellStyle = DataGridViewCellStyle4
        Me.LedStatementBalance.HeaderText = "LedStatementBalance"
        Me.LedStatementBalance.Name = "LedStatementBalance"
        Me.LedStatementBalance.ReadOnly = True
        Me.LedStatementBalance.Width = 80
        '
        'LedgerUnder
        '
        Me.LedgerUnder.DataPropertyName = "LedgerUnder"
        Me.LedgerUnder.HeaderText = "LedgerUnder"
        Me.LedgerUnder.Name = "LedgerUnder"
        Me.LedgerUnder.ReadOnly = True
        '
        'TotalDebit
        '
        Me.TotalDebit.DataPropertyName = "TotalDebit"
        Me.TotalDebit.HeaderText = "TotalDebit"
        Me.TotalDebit.Name = "TotalDebit"
        Me.TotalDebit.ReadOnly = True
        Me.TotalDebit.Visible = False
        '
        'TotalCredit
        '
        Me.TotalCredit.DataPropertyName = "TotalCredit"
        Me.TotalCredit.HeaderText = "TotalCredit"
        Me.TotalCredit.Name = "TotalCredit"
        Me.TotalCredit.ReadOnly = True
        Me.TotalCredit.Visible = False
        '
        'LedAct
        '
        Me.LedAct.DataPropertyName = "LedAct"
        Me.LedAct.HeaderText = "LedAct"
        Me.LedAct.Name = "LedAct"
        Me.LedAct.ReadOnly = True
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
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
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(1277, 25)
        Me.LedgerHeadTblBindingNavigator.TabIndex = 465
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
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'EndDate
        '
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(123, 298)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(147, 20)
        Me.EndDate.TabIndex = 457
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(24, 298)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 20)
        Me.Button8.TabIndex = 459
        Me.Button8.Text = "End Date"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'StartDate
        '
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(123, 272)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(147, 20)
        Me.StartDate.TabIndex = 456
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
        Me.Button9.Location = New System.Drawing.Point(24, 272)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 20)
        Me.Button9.TabIndex = 458
        Me.Button9.Text = "Start Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ShowBttnn
        '
        Me.ShowBttnn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowBttnn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowBttnn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowBttnn.FlatAppearance.BorderSize = 0
        Me.ShowBttnn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShowBttnn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowBttnn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBttnn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ShowBttnn.ForeColor = System.Drawing.Color.White
        Me.ShowBttnn.Location = New System.Drawing.Point(24, 325)
        Me.ShowBttnn.Name = "ShowBttnn"
        Me.ShowBttnn.Size = New System.Drawing.Size(247, 31)
        Me.ShowBttnn.TabIndex = 463
        Me.ShowBttnn.Text = "Show Report"
        Me.ShowBttnn.UseVisualStyleBackColor = False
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
        Me.BranchCombo.Location = New System.Drawing.Point(123, 240)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(147, 26)
        Me.BranchCombo.TabIndex = 460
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
        Me.Button2.Location = New System.Drawing.Point(24, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.TabIndex = 462
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(87, 245)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 461
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'OldDate
        '
        Me.OldDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldDate.Location = New System.Drawing.Point(19, 14)
        Me.OldDate.Name = "OldDate"
        Me.OldDate.Size = New System.Drawing.Size(147, 20)
        Me.OldDate.TabIndex = 467
        Me.OldDate.Value = New Date(1800, 5, 28, 10, 51, 0, 0)
        '
        'FillByLedgerUnderToolStrip
        '
        Me.FillByLedgerUnderToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerUnderToolStripLabel, Me.LedgerUnderToolStripTextBox, Me.FillByLedgerUnderToolStripButton})
        Me.FillByLedgerUnderToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByLedgerUnderToolStrip.Name = "FillByLedgerUnderToolStrip"
        Me.FillByLedgerUnderToolStrip.Size = New System.Drawing.Size(1277, 25)
        Me.FillByLedgerUnderToolStrip.TabIndex = 468
        Me.FillByLedgerUnderToolStrip.Text = "FillByLedgerUnderToolStrip"
        Me.FillByLedgerUnderToolStrip.Visible = False
        '
        'LedgerUnderToolStripLabel
        '
        Me.LedgerUnderToolStripLabel.Name = "LedgerUnderToolStripLabel"
        Me.LedgerUnderToolStripLabel.Size = New System.Drawing.Size(78, 22)
        Me.LedgerUnderToolStripLabel.Text = "LedgerUnder:"
        '
        'LedgerUnderToolStripTextBox
        '
        Me.LedgerUnderToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedgerUnderToolStripTextBox.Name = "LedgerUnderToolStripTextBox"
        Me.LedgerUnderToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedgerUnderToolStripButton
        '
        Me.FillByLedgerUnderToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedgerUnderToolStripButton.Name = "FillByLedgerUnderToolStripButton"
        Me.FillByLedgerUnderToolStripButton.Size = New System.Drawing.Size(107, 22)
        Me.FillByLedgerUnderToolStripButton.Text = "FillByLedgerUnder"
        '
        'InventoryLegerDate
        '
        Me.InventoryLegerDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.InventoryLegerDate.Location = New System.Drawing.Point(19, 40)
        Me.InventoryLegerDate.Name = "InventoryLegerDate"
        Me.InventoryLegerDate.Size = New System.Drawing.Size(147, 20)
        Me.InventoryLegerDate.TabIndex = 469
        '
        'AccountGroupHeadBindingSource
        '
        Me.AccountGroupHeadBindingSource.DataMember = "AccountGroupHead"
        Me.AccountGroupHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'AccountGroupHeadTableAdapter
        '
        Me.AccountGroupHeadTableAdapter.ClearBeforeFill = True
        '
        'AccTBtblBindingSource
        '
        Me.AccTBtblBindingSource.DataMember = "AccTBtbl"
        Me.AccTBtblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'AccTBtblTableAdapter
        '
        Me.AccTBtblTableAdapter.ClearBeforeFill = True
        '
        'AccTBtblDataGridView
        '
        Me.AccTBtblDataGridView.AllowUserToAddRows = False
        Me.AccTBtblDataGridView.AllowUserToDeleteRows = False
        Me.AccTBtblDataGridView.AutoGenerateColumns = False
        Me.AccTBtblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.AccTBtblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AccTBtblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.AccTBtblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AccTBtblDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.AccTBtblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccTBtblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBId, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn13, Me.LedGroup, Me.PreviousPeriod, Me.CurrentPeriod, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.AccLedgerName})
        Me.AccTBtblDataGridView.DataSource = Me.AccTBtblBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AccTBtblDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.AccTBtblDataGridView.Location = New System.Drawing.Point(312, 17)
        Me.AccTBtblDataGridView.Name = "AccTBtblDataGridView"
        Me.AccTBtblDataGridView.ReadOnly = True
        Me.AccTBtblDataGridView.RowHeadersVisible = False
        Me.AccTBtblDataGridView.RowHeadersWidth = 51
        Me.AccTBtblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AccTBtblDataGridView.Size = New System.Drawing.Size(749, 550)
        Me.AccTBtblDataGridView.TabIndex = 486
        '
        'TBId
        '
        Me.TBId.DataPropertyName = "TBId"
        Me.TBId.HeaderText = "TBId"
        Me.TBId.MinimumWidth = 6
        Me.TBId.Name = "TBId"
        Me.TBId.ReadOnly = True
        Me.TBId.Visible = False
        Me.TBId.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TBDate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "TBDate"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TBParticulars"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'LedGroup
        '
        Me.LedGroup.DataPropertyName = "LedGroup"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedGroup.DefaultCellStyle = DataGridViewCellStyle7
        Me.LedGroup.HeaderText = "A/C Group"
        Me.LedGroup.MinimumWidth = 6
        Me.LedGroup.Name = "LedGroup"
        Me.LedGroup.ReadOnly = True
        Me.LedGroup.Visible = False
        Me.LedGroup.Width = 125
        '
        'PreviousPeriod
        '
        Me.PreviousPeriod.DataPropertyName = "PreviousPeriod"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N3"
        Me.PreviousPeriod.DefaultCellStyle = DataGridViewCellStyle8
        Me.PreviousPeriod.HeaderText = "Previous Period"
        Me.PreviousPeriod.MinimumWidth = 6
        Me.PreviousPeriod.Name = "PreviousPeriod"
        Me.PreviousPeriod.ReadOnly = True
        Me.PreviousPeriod.Visible = False
        Me.PreviousPeriod.Width = 150
        '
        'CurrentPeriod
        '
        Me.CurrentPeriod.DataPropertyName = "CurrentPeriod"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N3"
        Me.CurrentPeriod.DefaultCellStyle = DataGridViewCellStyle9
        Me.CurrentPeriod.HeaderText = "Current Period"
        Me.CurrentPeriod.MinimumWidth = 6
        Me.CurrentPeriod.Name = "CurrentPeriod"
        Me.CurrentPeriod.ReadOnly = True
        Me.CurrentPeriod.Visible = False
        Me.CurrentPeriod.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "TBDr"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn14.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 150
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TBCr"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn15.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 150
        '
        'AccLedgerName
        '
        Me.AccLedgerName.DataPropertyName = "AccLedgerName"
        Me.AccLedgerName.HeaderText = "AccLedgerName"
        Me.AccLedgerName.MinimumWidth = 6
        Me.AccLedgerName.Name = "AccLedgerName"
        Me.AccLedgerName.ReadOnly = True
        Me.AccLedgerName.Visible = False
        Me.AccLedgerName.Width = 125
        '
        'AccountGroupHeadDataGridView
        '
        Me.AccountGroupHeadDataGridView.AllowUserToAddRows = False
        Me.AccountGroupHeadDataGridView.AllowUserToDeleteRows = False
        Me.AccountGroupHeadDataGridView.AutoGenerateColumns = False
        Me.AccountGroupHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountGroupHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.AccountGroupHeadDataGridView.DataSource = Me.AccountGroupHeadBindingSource
        Me.AccountGroupHeadDataGridView.Location = New System.Drawing.Point(225, 246)
        Me.AccountGroupHeadDataGridView.Name = "AccountGroupHeadDataGridView"
        Me.AccountGroupHeadDataGridView.ReadOnly = True
        Me.AccountGroupHeadDataGridView.RowHeadersWidth = 51
        Me.AccountGroupHeadDataGridView.Size = New System.Drawing.Size(289, 95)
        Me.AccountGroupHeadDataGridView.TabIndex = 485
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GroupName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "GroupName"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "GrupUnder"
        Me.DataGridViewTextBoxColumn6.HeaderText = "GrupUnder"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GroupAct"
        Me.DataGridViewTextBoxColumn7.HeaderText = "GroupAct"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'IndireceInvomeBTN
        '
        Me.IndireceInvomeBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IndireceInvomeBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IndireceInvomeBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.IndireceInvomeBTN.FlatAppearance.BorderSize = 0
        Me.IndireceInvomeBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.IndireceInvomeBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.IndireceInvomeBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndireceInvomeBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.IndireceInvomeBTN.ForeColor = System.Drawing.Color.White
        Me.IndireceInvomeBTN.Location = New System.Drawing.Point(19, 337)
        Me.IndireceInvomeBTN.Name = "IndireceInvomeBTN"
        Me.IndireceInvomeBTN.Size = New System.Drawing.Size(162, 24)
        Me.IndireceInvomeBTN.TabIndex = 484
        Me.IndireceInvomeBTN.Text = "Indirect Income"
        Me.IndireceInvomeBTN.UseVisualStyleBackColor = False
        '
        'DirectIncomeBTN
        '
        Me.DirectIncomeBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DirectIncomeBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DirectIncomeBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DirectIncomeBTN.FlatAppearance.BorderSize = 0
        Me.DirectIncomeBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DirectIncomeBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DirectIncomeBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DirectIncomeBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DirectIncomeBTN.ForeColor = System.Drawing.Color.White
        Me.DirectIncomeBTN.Location = New System.Drawing.Point(19, 300)
        Me.DirectIncomeBTN.Name = "DirectIncomeBTN"
        Me.DirectIncomeBTN.Size = New System.Drawing.Size(162, 24)
        Me.DirectIncomeBTN.TabIndex = 483
        Me.DirectIncomeBTN.Text = "Direct Income"
        Me.DirectIncomeBTN.UseVisualStyleBackColor = False
        '
        'InDirectExpensesBTN
        '
        Me.InDirectExpensesBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InDirectExpensesBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InDirectExpensesBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.InDirectExpensesBTN.FlatAppearance.BorderSize = 0
        Me.InDirectExpensesBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.InDirectExpensesBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.InDirectExpensesBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InDirectExpensesBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.InDirectExpensesBTN.ForeColor = System.Drawing.Color.White
        Me.InDirectExpensesBTN.Location = New System.Drawing.Point(19, 263)
        Me.InDirectExpensesBTN.Name = "InDirectExpensesBTN"
        Me.InDirectExpensesBTN.Size = New System.Drawing.Size(162, 24)
        Me.InDirectExpensesBTN.TabIndex = 482
        Me.InDirectExpensesBTN.Text = "Indirect Expenses"
        Me.InDirectExpensesBTN.UseVisualStyleBackColor = False
        '
        'DirectExpensesBTN
        '
        Me.DirectExpensesBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DirectExpensesBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DirectExpensesBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DirectExpensesBTN.FlatAppearance.BorderSize = 0
        Me.DirectExpensesBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DirectExpensesBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DirectExpensesBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DirectExpensesBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DirectExpensesBTN.ForeColor = System.Drawing.Color.White
        Me.DirectExpensesBTN.Location = New System.Drawing.Point(19, 226)
        Me.DirectExpensesBTN.Name = "DirectExpensesBTN"
        Me.DirectExpensesBTN.Size = New System.Drawing.Size(162, 24)
        Me.DirectExpensesBTN.TabIndex = 481
        Me.DirectExpensesBTN.Text = "Direct Expenses"
        Me.DirectExpensesBTN.UseVisualStyleBackColor = False
        '
        'LiabilitiesBTN
        '
        Me.LiabilitiesBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LiabilitiesBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LiabilitiesBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LiabilitiesBTN.FlatAppearance.BorderSize = 0
        Me.LiabilitiesBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.LiabilitiesBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LiabilitiesBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LiabilitiesBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LiabilitiesBTN.ForeColor = System.Drawing.Color.White
        Me.LiabilitiesBTN.Location = New System.Drawing.Point(19, 175)
        Me.LiabilitiesBTN.Name = "LiabilitiesBTN"
        Me.LiabilitiesBTN.Size = New System.Drawing.Size(162, 24)
        Me.LiabilitiesBTN.TabIndex = 480
        Me.LiabilitiesBTN.Text = "Liabilities"
        Me.LiabilitiesBTN.UseVisualStyleBackColor = False
        '
        'AssetsBTN
        '
        Me.AssetsBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AssetsBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AssetsBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AssetsBTN.FlatAppearance.BorderSize = 0
        Me.AssetsBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AssetsBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AssetsBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssetsBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.AssetsBTN.ForeColor = System.Drawing.Color.White
        Me.AssetsBTN.Location = New System.Drawing.Point(19, 138)
        Me.AssetsBTN.Name = "AssetsBTN"
        Me.AssetsBTN.Size = New System.Drawing.Size(162, 24)
        Me.AssetsBTN.TabIndex = 479
        Me.AssetsBTN.Text = "Assets"
        Me.AssetsBTN.UseVisualStyleBackColor = False
        '
        'CapitalBTN
        '
        Me.CapitalBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CapitalBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CapitalBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CapitalBTN.FlatAppearance.BorderSize = 0
        Me.CapitalBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CapitalBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CapitalBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CapitalBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CapitalBTN.ForeColor = System.Drawing.Color.White
        Me.CapitalBTN.Location = New System.Drawing.Point(19, 101)
        Me.CapitalBTN.Name = "CapitalBTN"
        Me.CapitalBTN.Size = New System.Drawing.Size(162, 24)
        Me.CapitalBTN.TabIndex = 478
        Me.CapitalBTN.Text = "Capital"
        Me.CapitalBTN.UseVisualStyleBackColor = False
        '
        'totbn
        '
        Me.totbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totbn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.totbn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.totbn.FlatAppearance.BorderSize = 0
        Me.totbn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totbn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totbn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.totbn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.totbn.ForeColor = System.Drawing.Color.White
        Me.totbn.Location = New System.Drawing.Point(225, 373)
        Me.totbn.Name = "totbn"
        Me.totbn.Size = New System.Drawing.Size(228, 45)
        Me.totbn.TabIndex = 477
        Me.totbn.Text = "0"
        Me.totbn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totbn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NetTotalBTN)
        Me.Panel1.Controls.Add(Me.InventoryLegerDate)
        Me.Panel1.Controls.Add(Me.OpeningBtn)
        Me.Panel1.Controls.Add(Me.diffbaltxt)
        Me.Panel1.Controls.Add(Me.TotalBtn)
        Me.Panel1.Controls.Add(Me.OldDate)
        Me.Panel1.Controls.Add(Me.totbn)
        Me.Panel1.Controls.Add(Me.AccountGroupHeadDataGridView)
        Me.Panel1.Controls.Add(Me.AccountLBL)
        Me.Panel1.Controls.Add(Me.IndireceInvomeBTN)
        Me.Panel1.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Panel1.Controls.Add(Me.DirectIncomeBTN)
        Me.Panel1.Controls.Add(Me.CapitalBTN)
        Me.Panel1.Controls.Add(Me.LiabilitiesBTN)
        Me.Panel1.Controls.Add(Me.AssetsBTN)
        Me.Panel1.Controls.Add(Me.DirectExpensesBTN)
        Me.Panel1.Controls.Add(Me.InDirectExpensesBTN)
        Me.Panel1.Location = New System.Drawing.Point(24, 160)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(25, 10)
        Me.Panel1.TabIndex = 487
        '
        'NetTotalBTN
        '
        Me.NetTotalBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NetTotalBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NetTotalBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NetTotalBTN.FlatAppearance.BorderSize = 0
        Me.NetTotalBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NetTotalBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NetTotalBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NetTotalBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NetTotalBTN.ForeColor = System.Drawing.Color.White
        Me.NetTotalBTN.Location = New System.Drawing.Point(19, 437)
        Me.NetTotalBTN.Name = "NetTotalBTN"
        Me.NetTotalBTN.Size = New System.Drawing.Size(162, 24)
        Me.NetTotalBTN.TabIndex = 491
        Me.NetTotalBTN.Text = "NetTotal"
        Me.NetTotalBTN.UseVisualStyleBackColor = False
        '
        'OpeningBtn
        '
        Me.OpeningBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OpeningBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpeningBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OpeningBtn.FlatAppearance.BorderSize = 0
        Me.OpeningBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OpeningBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OpeningBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpeningBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.OpeningBtn.ForeColor = System.Drawing.Color.White
        Me.OpeningBtn.Location = New System.Drawing.Point(19, 377)
        Me.OpeningBtn.Name = "OpeningBtn"
        Me.OpeningBtn.Size = New System.Drawing.Size(162, 24)
        Me.OpeningBtn.TabIndex = 489
        Me.OpeningBtn.Text = "Opening"
        Me.OpeningBtn.UseVisualStyleBackColor = False
        '
        'diffbaltxt
        '
        Me.diffbaltxt.Location = New System.Drawing.Point(243, 347)
        Me.diffbaltxt.Name = "diffbaltxt"
        Me.diffbaltxt.Size = New System.Drawing.Size(100, 20)
        Me.diffbaltxt.TabIndex = 490
        '
        'TotalBtn
        '
        Me.TotalBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TotalBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TotalBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TotalBtn.FlatAppearance.BorderSize = 0
        Me.TotalBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotalBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TotalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TotalBtn.ForeColor = System.Drawing.Color.White
        Me.TotalBtn.Location = New System.Drawing.Point(19, 407)
        Me.TotalBtn.Name = "TotalBtn"
        Me.TotalBtn.Size = New System.Drawing.Size(162, 24)
        Me.TotalBtn.TabIndex = 488
        Me.TotalBtn.Text = "Total"
        Me.TotalBtn.UseVisualStyleBackColor = False
        '
        'FinanceReportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1073, 591)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AccTBtblDataGridView)
        Me.Controls.Add(Me.FillByLedgerUnderToolStrip)
        Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.Controls.Add(Me.AllCheck)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.BranchCombo)
        Me.Controls.Add(Me.ShowBttnn)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.EndDate)
        Me.Name = "FinanceReportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FinanceReportFrm"
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedgerUnderToolStrip.ResumeLayout(False)
        Me.FillByLedgerUnderToolStrip.PerformLayout()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccTBtblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccTBtblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LedgerHeadTblBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents BranchHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ShowBttnn As System.Windows.Forms.Button
    Friend WithEvents BranchCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OldDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FillByLedgerUnderToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedgerUnderToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedgerUnderToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedgerUnderToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AccountLBL As System.Windows.Forms.Label
    Friend WithEvents InventoryLegerDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents AccountGroupHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountGroupHeadTableAdapter As DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter
    Friend WithEvents AccTBtblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccTBtblTableAdapter As DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedStatementBalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerUnder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalCredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedAct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccTBtblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TBId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreviousPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccLedgerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountGroupHeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndireceInvomeBTN As System.Windows.Forms.Button
    Friend WithEvents DirectIncomeBTN As System.Windows.Forms.Button
    Friend WithEvents InDirectExpensesBTN As System.Windows.Forms.Button
    Friend WithEvents DirectExpensesBTN As System.Windows.Forms.Button
    Friend WithEvents LiabilitiesBTN As System.Windows.Forms.Button
    Friend WithEvents AssetsBTN As System.Windows.Forms.Button
    Friend WithEvents CapitalBTN As System.Windows.Forms.Button
    Friend WithEvents totbn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TotalBtn As System.Windows.Forms.Button
    Friend WithEvents OpeningBtn As System.Windows.Forms.Button
    Friend WithEvents diffbaltxt As System.Windows.Forms.TextBox
    Friend WithEvents NetTotalBTN As System.Windows.Forms.Button
End Class
