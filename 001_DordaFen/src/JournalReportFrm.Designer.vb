<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JournalReportFrm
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
        Dim ComBranchLabel As System.Windows.Forms.Label
        Dim RptDateFrmAndToLabel As System.Windows.Forms.Label
        Dim RptTittleLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JournalReportFrm))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.LedgerVoucherTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerVoucherTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.LedSinEmployee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PartyCmb = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.VoucherCmb = New System.Windows.Forms.ComboBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComBranchTextBox = New System.Windows.Forms.TextBox()
        Me.RptDateFrmAndToTextBox = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox = New System.Windows.Forms.TextBox()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.FillByLedSinVoucherNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinVoucherDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinVoucherDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToExcel = New System.Windows.Forms.Button()
        ComBranchLabel = New System.Windows.Forms.Label()
        RptDateFrmAndToLabel = New System.Windows.Forms.Label()
        RptTittleLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerVoucherTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FillByLedSinVoucherNameToolStrip.SuspendLayout()
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComBranchLabel
        '
        ComBranchLabel.AutoSize = True
        ComBranchLabel.Location = New System.Drawing.Point(40, 15)
        ComBranchLabel.Name = "ComBranchLabel"
        ComBranchLabel.Size = New System.Drawing.Size(68, 13)
        ComBranchLabel.TabIndex = 344
        ComBranchLabel.Text = "Com Branch:"
        '
        'RptDateFrmAndToLabel
        '
        RptDateFrmAndToLabel.AutoSize = True
        RptDateFrmAndToLabel.Location = New System.Drawing.Point(17, 65)
        RptDateFrmAndToLabel.Name = "RptDateFrmAndToLabel"
        RptDateFrmAndToLabel.Size = New System.Drawing.Size(111, 13)
        RptDateFrmAndToLabel.TabIndex = 343
        RptDateFrmAndToLabel.Text = "Rpt Date Frm And To:"
        '
        'RptTittleLabel
        '
        RptTittleLabel.AutoSize = True
        RptTittleLabel.Location = New System.Drawing.Point(59, 44)
        RptTittleLabel.Name = "RptTittleLabel"
        RptTittleLabel.Size = New System.Drawing.Size(53, 13)
        RptTittleLabel.TabIndex = 342
        RptTittleLabel.Text = "Rpt Tittle:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerVoucherTBLBindingNavigator
        '
        Me.LedgerVoucherTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerVoucherTBLBindingNavigator.BindingSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerVoucherTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerVoucherTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerVoucherTBLBindingNavigatorSaveItem})
        Me.LedgerVoucherTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerVoucherTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerVoucherTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerVoucherTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerVoucherTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerVoucherTBLBindingNavigator.Name = "LedgerVoucherTBLBindingNavigator"
        Me.LedgerVoucherTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerVoucherTBLBindingNavigator.Size = New System.Drawing.Size(1243, 25)
        Me.LedgerVoucherTBLBindingNavigator.TabIndex = 0
        Me.LedgerVoucherTBLBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerVoucherTBLBindingNavigator.Visible = False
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
        'LedgerVoucherTBLBindingNavigatorSaveItem
        '
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerVoucherTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Name = "LedgerVoucherTBLBindingNavigatorSaveItem"
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerVoucherTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerVoucherTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.[None]
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.LedSinEmployee})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerVoucherTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(81, 54)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.ReadOnly = True
        Me.LedgerVoucherTBLDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerVoucherTBLDataGridView.RowHeadersVisible = False
        Me.LedgerVoucherTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(962, 420)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vc Date"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn7.HeaderText = "PostDate"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DebitLedger"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 140
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CreditLedger"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 140
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 140
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedSinAmount"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 90
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedSinSno"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LedSinSno"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn17.HeaderText = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Ref/ChqNo"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedSingParty"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedSingParty"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedSingTaxNo"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LedSingTaxNo"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedSingGrandTotal"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LedSingGrandTotal"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedSingTaxPer"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LedSingTaxPer"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedSingTaxAmount"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LedSingTaxAmount"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'LedSinEmployee
        '
        Me.LedSinEmployee.DataPropertyName = "LedSinEmployee"
        Me.LedSinEmployee.HeaderText = "Employee"
        Me.LedSinEmployee.Name = "LedSinEmployee"
        Me.LedSinEmployee.ReadOnly = True
        Me.LedSinEmployee.Width = 80
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.PartyCmb)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ViewReport)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.VoucherCmb)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(-1, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1056, 488)
        Me.Panel1.TabIndex = 2
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(5, 452)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(65, 26)
        Me.Button7.TabIndex = 564
        Me.Button7.Text = "Selection"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(417, 260)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 214
        Me.Button4.Text = "Cr Ledger"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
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
        Me.Button3.Location = New System.Drawing.Point(417, 233)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 21)
        Me.Button3.TabIndex = 213
        Me.Button3.Text = "Dr Ledger"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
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
        Me.Button10.Location = New System.Drawing.Point(417, 207)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 20)
        Me.Button10.TabIndex = 220
        Me.Button10.Text = "To Date"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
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
        Me.Button9.Location = New System.Drawing.Point(417, 181)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 20)
        Me.Button9.TabIndex = 219
        Me.Button9.Text = "From Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PartyCmb
        '
        Me.PartyCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PartyCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PartyCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.PartyCmb.DisplayMember = "LedName"
        Me.PartyCmb.FormattingEnabled = True
        Me.PartyCmb.Location = New System.Drawing.Point(492, 233)
        Me.PartyCmb.Name = "PartyCmb"
        Me.PartyCmb.Size = New System.Drawing.Size(173, 21)
        Me.PartyCmb.TabIndex = 209
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button2.Location = New System.Drawing.Point(417, 154)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 21)
        Me.Button2.TabIndex = 212
        Me.Button2.Text = "Branch"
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
        Me.Button1.Location = New System.Drawing.Point(417, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 21)
        Me.Button1.TabIndex = 211
        Me.Button1.Text = "Voucher"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.DataSource = Me.LedgerHeadTblBindingSource1
        Me.ComboBox2.DisplayMember = "LedName"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(492, 260)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(173, 21)
        Me.ComboBox2.TabIndex = 204
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(417, 287)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(248, 28)
        Me.ViewReport.TabIndex = 208
        Me.ViewReport.Text = "Show"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(492, 207)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(173, 20)
        Me.DateTimePicker2.TabIndex = 192
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(492, 181)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(173, 20)
        Me.DateTimePicker1.TabIndex = 190
        '
        'VoucherCmb
        '
        Me.VoucherCmb.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherCmb.DisplayMember = "VoucherName"
        Me.VoucherCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VoucherCmb.FormattingEnabled = True
        Me.VoucherCmb.Location = New System.Drawing.Point(492, 126)
        Me.VoucherCmb.Name = "VoucherCmb"
        Me.VoucherCmb.Size = New System.Drawing.Size(173, 21)
        Me.VoucherCmb.TabIndex = 1
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BranchHeadTblBindingSource
        Me.ComboBox1.DisplayMember = "BranchName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(492, 154)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(173, 21)
        Me.ComboBox1.TabIndex = 195
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(ComBranchLabel)
        Me.GroupBox2.Controls.Add(Me.ComBranchTextBox)
        Me.GroupBox2.Controls.Add(RptDateFrmAndToLabel)
        Me.GroupBox2.Controls.Add(Me.RptDateFrmAndToTextBox)
        Me.GroupBox2.Controls.Add(RptTittleLabel)
        Me.GroupBox2.Controls.Add(Me.RptTittleTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(557, 186)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(74, 10)
        Me.GroupBox2.TabIndex = 351
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'ComBranchTextBox
        '
        Me.ComBranchTextBox.Location = New System.Drawing.Point(114, 12)
        Me.ComBranchTextBox.Name = "ComBranchTextBox"
        Me.ComBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComBranchTextBox.TabIndex = 345
        '
        'RptDateFrmAndToTextBox
        '
        Me.RptDateFrmAndToTextBox.Location = New System.Drawing.Point(134, 62)
        Me.RptDateFrmAndToTextBox.Name = "RptDateFrmAndToTextBox"
        Me.RptDateFrmAndToTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptDateFrmAndToTextBox.TabIndex = 344
        '
        'RptTittleTextBox
        '
        Me.RptTittleTextBox.Location = New System.Drawing.Point(134, 40)
        Me.RptTittleTextBox.Name = "RptTittleTextBox"
        Me.RptTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptTittleTextBox.TabIndex = 343
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1056, 45)
        Me.Panel2.TabIndex = 333
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(11, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 190
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(73, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Report"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(962, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(94, 45)
        Me.Button6.TabIndex = 41
        Me.Button6.Text = "X"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1177, 83)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 20)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1055, 528)
        Me.ShapeContainer1.TabIndex = 334
        Me.ShapeContainer1.TabStop = False
        '
        'FillByLedSinVoucherNameToolStrip
        '
        Me.FillByLedSinVoucherNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherNameToolStripLabel, Me.LedSinVoucherNameToolStripTextBox, Me.FillByLedSinVoucherNameToolStripButton})
        Me.FillByLedSinVoucherNameToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherNameToolStrip.Name = "FillByLedSinVoucherNameToolStrip"
        Me.FillByLedSinVoucherNameToolStrip.Size = New System.Drawing.Size(1075, 25)
        Me.FillByLedSinVoucherNameToolStrip.TabIndex = 335
        Me.FillByLedSinVoucherNameToolStrip.Text = "FillByLedSinVoucherNameToolStrip"
        Me.FillByLedSinVoucherNameToolStrip.Visible = False
        '
        'LedSinVoucherNameToolStripLabel
        '
        Me.LedSinVoucherNameToolStripLabel.Name = "LedSinVoucherNameToolStripLabel"
        Me.LedSinVoucherNameToolStripLabel.Size = New System.Drawing.Size(120, 22)
        Me.LedSinVoucherNameToolStripLabel.Text = "LedSinVoucherName:"
        '
        'LedSinVoucherNameToolStripTextBox
        '
        Me.LedSinVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinVoucherNameToolStripTextBox.Name = "LedSinVoucherNameToolStripTextBox"
        Me.LedSinVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinVoucherNameToolStripButton
        '
        Me.FillByLedSinVoucherNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinVoucherNameToolStripButton.Name = "FillByLedSinVoucherNameToolStripButton"
        Me.FillByLedSinVoucherNameToolStripButton.Size = New System.Drawing.Size(149, 22)
        Me.FillByLedSinVoucherNameToolStripButton.Text = "FillByLedSinVoucherName"
        '
        'FillByLedSinVoucherNameLedSinBranchDateToolStrip
        '
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherNameToolStripLabel1, Me.LedSinVoucherNameToolStripTextBox1, Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.LedSinVoucherDateToolStripLabel, Me.LedSinVoucherDateToolStripTextBox, Me.LedSinVoucherDate2ToolStripLabel, Me.LedSinVoucherDate2ToolStripTextBox, Me.FillByLedSinVoucherNameLedSinBranchDateToolStripButton})
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.Name = "FillByLedSinVoucherNameLedSinBranchDateToolStrip"
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.Size = New System.Drawing.Size(1075, 25)
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.TabIndex = 336
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.Text = "FillByLedSinVoucherNameLedSinBranchDateToolStrip"
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.Visible = False
        '
        'LedSinVoucherNameToolStripLabel1
        '
        Me.LedSinVoucherNameToolStripLabel1.Name = "LedSinVoucherNameToolStripLabel1"
        Me.LedSinVoucherNameToolStripLabel1.Size = New System.Drawing.Size(120, 22)
        Me.LedSinVoucherNameToolStripLabel1.Text = "LedSinVoucherName:"
        '
        'LedSinVoucherNameToolStripTextBox1
        '
        Me.LedSinVoucherNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinVoucherNameToolStripTextBox1.Name = "LedSinVoucherNameToolStripTextBox1"
        Me.LedSinVoucherNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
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
        'LedSinVoucherDateToolStripLabel
        '
        Me.LedSinVoucherDateToolStripLabel.Name = "LedSinVoucherDateToolStripLabel"
        Me.LedSinVoucherDateToolStripLabel.Size = New System.Drawing.Size(112, 22)
        Me.LedSinVoucherDateToolStripLabel.Text = "LedSinVoucherDate:"
        '
        'LedSinVoucherDateToolStripTextBox
        '
        Me.LedSinVoucherDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinVoucherDateToolStripTextBox.Name = "LedSinVoucherDateToolStripTextBox"
        Me.LedSinVoucherDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinVoucherDate2ToolStripLabel
        '
        Me.LedSinVoucherDate2ToolStripLabel.Name = "LedSinVoucherDate2ToolStripLabel"
        Me.LedSinVoucherDate2ToolStripLabel.Size = New System.Drawing.Size(118, 22)
        Me.LedSinVoucherDate2ToolStripLabel.Text = "LedSinVoucherDate2:"
        '
        'LedSinVoucherDate2ToolStripTextBox
        '
        Me.LedSinVoucherDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedSinVoucherDate2ToolStripTextBox.Name = "LedSinVoucherDate2ToolStripTextBox"
        Me.LedSinVoucherDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinVoucherNameLedSinBranchDateToolStripButton
        '
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStripButton.Name = "FillByLedSinVoucherNameLedSinBranchDateToolStripButton"
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStripButton.Size = New System.Drawing.Size(245, 19)
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStripButton.Text = "FillByLedSinVoucherNameLedSinBranchDate"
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
        Me.ToExcel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToExcel.Location = New System.Drawing.Point(933, 480)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(110, 36)
        Me.ToExcel.TabIndex = 682
        Me.ToExcel.Text = "            To Excel"
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        'JournalReportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1055, 528)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Controls.Add(Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip)
        Me.Controls.Add(Me.FillByLedSinVoucherNameToolStrip)
        Me.Controls.Add(Me.LedgerVoucherTBLBindingNavigator)
        Me.Controls.Add(Me.ToExcel)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "JournalReportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JournalReportFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerVoucherTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerVoucherTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.FillByLedSinVoucherNameToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherNameToolStrip.PerformLayout()
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherNameLedSinBranchDateToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents LedgerVoucherTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerVoucherTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerVoucherTBLBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LedgerVoucherTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerVoucherTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PartyCmb As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ViewReport As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents VoucherCmb As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComBranchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RptDateFrmAndToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RptTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VoucherSettingTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter
    Friend WithEvents VoucherSettingTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BranchHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TittleHead As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents FillByLedSinVoucherNameToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedSinVoucherNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinVoucherNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedSinVoucherNameToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByLedSinVoucherNameLedSinBranchDateToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedSinVoucherNameToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinVoucherNameToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedSinBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedSinVoucherDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinVoucherDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedSinVoucherDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedSinVoucherDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedSinVoucherNameLedSinBranchDateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedSinEmployee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToExcel As Button
End Class
