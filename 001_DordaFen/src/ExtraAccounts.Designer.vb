<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraAccounts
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
        Dim LedLedgerTypeLabel As System.Windows.Forms.Label
        Dim LedgerUnderLabel As System.Windows.Forms.Label
        Dim LedAccountSpecificLabel As System.Windows.Forms.Label
        Dim LedLedgerTypeLabel1 As System.Windows.Forms.Label
        Dim LedgerUnderLabel1 As System.Windows.Forms.Label
        Dim LedAccountSpecificLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtraAccounts))
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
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
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.untickvalue = New System.Windows.Forms.Label()
        Me.tickvalue = New System.Windows.Forms.Label()
        Me.Extraaccclosebtn = New System.Windows.Forms.Button()
        Me.AllLedgerChk = New System.Windows.Forms.CheckBox()
        Me.CClossBTN = New System.Windows.Forms.Button()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn371 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn372 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn373 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn374 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn375 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn377 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn378 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinSno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn379 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn380 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn381 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn382 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn383 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn384 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn385 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn386 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingGroupLed2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingUnderLed2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingChqNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinExtraAccCalc = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ExtraAccLedDR = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemoveBTN = New System.Windows.Forms.Button()
        Me.ExtraAccAddBtn = New System.Windows.Forms.Button()
        Me.ExtraAccAmt = New System.Windows.Forms.TextBox()
        Me.MovLbl = New System.Windows.Forms.Label()
        Me.ExtraAccLedger = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalxVL = New System.Windows.Forms.Button()
        Me.LedLedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox = New System.Windows.Forms.TextBox()
        Me.LedAccountSpecificTextBox = New System.Windows.Forms.TextBox()
        Me.LedLedgerTypeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedAccountSpecificTextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.NarrationTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PostingDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        LedLedgerTypeLabel = New System.Windows.Forms.Label()
        LedgerUnderLabel = New System.Windows.Forms.Label()
        LedAccountSpecificLabel = New System.Windows.Forms.Label()
        LedLedgerTypeLabel1 = New System.Windows.Forms.Label()
        LedgerUnderLabel1 = New System.Windows.Forms.Label()
        LedAccountSpecificLabel1 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerVoucherTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LedLedgerTypeLabel
        '
        LedLedgerTypeLabel.AutoSize = True
        LedLedgerTypeLabel.Location = New System.Drawing.Point(947, 129)
        LedLedgerTypeLabel.Name = "LedLedgerTypeLabel"
        LedLedgerTypeLabel.Size = New System.Drawing.Size(91, 13)
        LedLedgerTypeLabel.TabIndex = 542
        LedLedgerTypeLabel.Text = "Led Ledger Type:"
        '
        'LedgerUnderLabel
        '
        LedgerUnderLabel.AutoSize = True
        LedgerUnderLabel.Location = New System.Drawing.Point(963, 155)
        LedgerUnderLabel.Name = "LedgerUnderLabel"
        LedgerUnderLabel.Size = New System.Drawing.Size(75, 13)
        LedgerUnderLabel.TabIndex = 543
        LedgerUnderLabel.Text = "Ledger Under:"
        '
        'LedAccountSpecificLabel
        '
        LedAccountSpecificLabel.AutoSize = True
        LedAccountSpecificLabel.Location = New System.Drawing.Point(926, 181)
        LedAccountSpecificLabel.Name = "LedAccountSpecificLabel"
        LedAccountSpecificLabel.Size = New System.Drawing.Size(112, 13)
        LedAccountSpecificLabel.TabIndex = 544
        LedAccountSpecificLabel.Text = "Led Account Specific:"
        '
        'LedLedgerTypeLabel1
        '
        LedLedgerTypeLabel1.AutoSize = True
        LedLedgerTypeLabel1.Location = New System.Drawing.Point(947, 231)
        LedLedgerTypeLabel1.Name = "LedLedgerTypeLabel1"
        LedLedgerTypeLabel1.Size = New System.Drawing.Size(91, 13)
        LedLedgerTypeLabel1.TabIndex = 545
        LedLedgerTypeLabel1.Text = "Led Ledger Type:"
        '
        'LedgerUnderLabel1
        '
        LedgerUnderLabel1.AutoSize = True
        LedgerUnderLabel1.Location = New System.Drawing.Point(963, 257)
        LedgerUnderLabel1.Name = "LedgerUnderLabel1"
        LedgerUnderLabel1.Size = New System.Drawing.Size(75, 13)
        LedgerUnderLabel1.TabIndex = 546
        LedgerUnderLabel1.Text = "Ledger Under:"
        '
        'LedAccountSpecificLabel1
        '
        LedAccountSpecificLabel1.AutoSize = True
        LedAccountSpecificLabel1.Location = New System.Drawing.Point(926, 283)
        LedAccountSpecificLabel1.Name = "LedAccountSpecificLabel1"
        LedAccountSpecificLabel1.Size = New System.Drawing.Size(112, 13)
        LedAccountSpecificLabel1.TabIndex = 547
        LedAccountSpecificLabel1.Text = "Led Account Specific:"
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
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.LedgerVoucherTBLBindingNavigator.Size = New System.Drawing.Size(800, 25)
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
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(375, 568)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 529
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(275, 568)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 528
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'untickvalue
        '
        Me.untickvalue.AutoSize = True
        Me.untickvalue.Enabled = False
        Me.untickvalue.Location = New System.Drawing.Point(388, 569)
        Me.untickvalue.Name = "untickvalue"
        Me.untickvalue.Size = New System.Drawing.Size(13, 13)
        Me.untickvalue.TabIndex = 527
        Me.untickvalue.Text = "0"
        '
        'tickvalue
        '
        Me.tickvalue.AutoSize = True
        Me.tickvalue.Enabled = False
        Me.tickvalue.Location = New System.Drawing.Point(289, 569)
        Me.tickvalue.Name = "tickvalue"
        Me.tickvalue.Size = New System.Drawing.Size(13, 13)
        Me.tickvalue.TabIndex = 526
        Me.tickvalue.Text = "0"
        '
        'Extraaccclosebtn
        '
        Me.Extraaccclosebtn.BackColor = System.Drawing.Color.Teal
        Me.Extraaccclosebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Extraaccclosebtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Extraaccclosebtn.FlatAppearance.BorderSize = 0
        Me.Extraaccclosebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Extraaccclosebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Extraaccclosebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Extraaccclosebtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extraaccclosebtn.ForeColor = System.Drawing.Color.White
        Me.Extraaccclosebtn.Location = New System.Drawing.Point(706, 555)
        Me.Extraaccclosebtn.Name = "Extraaccclosebtn"
        Me.Extraaccclosebtn.Size = New System.Drawing.Size(166, 27)
        Me.Extraaccclosebtn.TabIndex = 525
        Me.Extraaccclosebtn.Text = "Add >>"
        Me.Extraaccclosebtn.UseVisualStyleBackColor = False
        '
        'AllLedgerChk
        '
        Me.AllLedgerChk.AutoSize = True
        Me.AllLedgerChk.Location = New System.Drawing.Point(132, 567)
        Me.AllLedgerChk.Name = "AllLedgerChk"
        Me.AllLedgerChk.Size = New System.Drawing.Size(108, 17)
        Me.AllLedgerChk.TabIndex = 520
        Me.AllLedgerChk.Text = "Show All Ledgers"
        Me.AllLedgerChk.UseVisualStyleBackColor = True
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
        Me.CClossBTN.Location = New System.Drawing.Point(793, 0)
        Me.CClossBTN.Name = "CClossBTN"
        Me.CClossBTN.Size = New System.Drawing.Size(91, 38)
        Me.CClossBTN.TabIndex = 516
        Me.CClossBTN.Text = "X"
        Me.CClossBTN.UseVisualStyleBackColor = False
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        Me.LedgerVoucherTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerVoucherTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerVoucherTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn371, Me.DataGridViewTextBoxColumn372, Me.DataGridViewTextBoxColumn373, Me.DataGridViewTextBoxColumn374, Me.DataGridViewTextBoxColumn375, Me.DataGridViewTextBoxColumn377, Me.DataGridViewTextBoxColumn378, Me.LedSinSno, Me.DataGridViewTextBoxColumn379, Me.DataGridViewTextBoxColumn380, Me.DataGridViewTextBoxColumn381, Me.DataGridViewTextBoxColumn382, Me.DataGridViewTextBoxColumn383, Me.DataGridViewTextBoxColumn384, Me.DataGridViewTextBoxColumn385, Me.DataGridViewTextBoxColumn386, Me.LedSingGroupLed2, Me.LedSingUnderLed2, Me.LedSingChqNo, Me.LedSinExtraAccCalc})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerVoucherTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle27
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(17, 225)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.RowHeadersVisible = False
        Me.LedgerVoucherTBLDataGridView.RowHeadersWidth = 51
        Me.LedgerVoucherTBLDataGridView.RowTemplate.Height = 30
        Me.LedgerVoucherTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(855, 321)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 519
        '
        'DataGridViewTextBoxColumn371
        '
        Me.DataGridViewTextBoxColumn371.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn371.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn371.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn371.Name = "DataGridViewTextBoxColumn371"
        Me.DataGridViewTextBoxColumn371.ReadOnly = True
        Me.DataGridViewTextBoxColumn371.Visible = False
        Me.DataGridViewTextBoxColumn371.Width = 6
        '
        'DataGridViewTextBoxColumn372
        '
        Me.DataGridViewTextBoxColumn372.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn372.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn372.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn372.Name = "DataGridViewTextBoxColumn372"
        Me.DataGridViewTextBoxColumn372.Visible = False
        Me.DataGridViewTextBoxColumn372.Width = 125
        '
        'DataGridViewTextBoxColumn373
        '
        Me.DataGridViewTextBoxColumn373.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn373.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn373.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn373.Name = "DataGridViewTextBoxColumn373"
        Me.DataGridViewTextBoxColumn373.Visible = False
        Me.DataGridViewTextBoxColumn373.Width = 125
        '
        'DataGridViewTextBoxColumn374
        '
        Me.DataGridViewTextBoxColumn374.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn374.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn374.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn374.Name = "DataGridViewTextBoxColumn374"
        Me.DataGridViewTextBoxColumn374.Visible = False
        Me.DataGridViewTextBoxColumn374.Width = 125
        '
        'DataGridViewTextBoxColumn375
        '
        Me.DataGridViewTextBoxColumn375.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn375.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn375.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn375.Name = "DataGridViewTextBoxColumn375"
        Me.DataGridViewTextBoxColumn375.Visible = False
        Me.DataGridViewTextBoxColumn375.Width = 125
        '
        'DataGridViewTextBoxColumn377
        '
        Me.DataGridViewTextBoxColumn377.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn377.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn377.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn377.Name = "DataGridViewTextBoxColumn377"
        Me.DataGridViewTextBoxColumn377.Visible = False
        Me.DataGridViewTextBoxColumn377.Width = 125
        '
        'DataGridViewTextBoxColumn378
        '
        Me.DataGridViewTextBoxColumn378.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn378.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn378.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn378.Name = "DataGridViewTextBoxColumn378"
        Me.DataGridViewTextBoxColumn378.Width = 80
        '
        'LedSinSno
        '
        Me.LedSinSno.DataPropertyName = "LedSinSno"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LedSinSno.DefaultCellStyle = DataGridViewCellStyle28
        Me.LedSinSno.HeaderText = "S No."
        Me.LedSinSno.MinimumWidth = 6
        Me.LedSinSno.Name = "LedSinSno"
        Me.LedSinSno.Visible = False
        Me.LedSinSno.Width = 75
        '
        'DataGridViewTextBoxColumn379
        '
        Me.DataGridViewTextBoxColumn379.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn379.HeaderText = "Cr Ledger"
        Me.DataGridViewTextBoxColumn379.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn379.Name = "DataGridViewTextBoxColumn379"
        Me.DataGridViewTextBoxColumn379.ReadOnly = True
        Me.DataGridViewTextBoxColumn379.Width = 180
        '
        'DataGridViewTextBoxColumn380
        '
        Me.DataGridViewTextBoxColumn380.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn380.HeaderText = "Dr Ledger"
        Me.DataGridViewTextBoxColumn380.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn380.Name = "DataGridViewTextBoxColumn380"
        Me.DataGridViewTextBoxColumn380.ReadOnly = True
        Me.DataGridViewTextBoxColumn380.Width = 180
        '
        'DataGridViewTextBoxColumn381
        '
        Me.DataGridViewTextBoxColumn381.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn381.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn381.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn381.Name = "DataGridViewTextBoxColumn381"
        Me.DataGridViewTextBoxColumn381.Visible = False
        Me.DataGridViewTextBoxColumn381.Width = 125
        '
        'DataGridViewTextBoxColumn382
        '
        Me.DataGridViewTextBoxColumn382.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn382.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn382.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn382.Name = "DataGridViewTextBoxColumn382"
        Me.DataGridViewTextBoxColumn382.Visible = False
        Me.DataGridViewTextBoxColumn382.Width = 125
        '
        'DataGridViewTextBoxColumn383
        '
        Me.DataGridViewTextBoxColumn383.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn383.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn383.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn383.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn383.Name = "DataGridViewTextBoxColumn383"
        '
        'DataGridViewTextBoxColumn384
        '
        Me.DataGridViewTextBoxColumn384.DataPropertyName = "LedSinAmount"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        Me.DataGridViewTextBoxColumn384.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn384.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn384.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn384.Name = "DataGridViewTextBoxColumn384"
        Me.DataGridViewTextBoxColumn384.ReadOnly = True
        '
        'DataGridViewTextBoxColumn385
        '
        Me.DataGridViewTextBoxColumn385.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn385.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn385.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn385.Name = "DataGridViewTextBoxColumn385"
        Me.DataGridViewTextBoxColumn385.Visible = False
        Me.DataGridViewTextBoxColumn385.Width = 125
        '
        'DataGridViewTextBoxColumn386
        '
        Me.DataGridViewTextBoxColumn386.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn386.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn386.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn386.Name = "DataGridViewTextBoxColumn386"
        Me.DataGridViewTextBoxColumn386.Visible = False
        Me.DataGridViewTextBoxColumn386.Width = 125
        '
        'LedSingGroupLed2
        '
        Me.LedSingGroupLed2.DataPropertyName = "LedSingGroupLed2"
        Me.LedSingGroupLed2.HeaderText = "LedSingGroupLed2"
        Me.LedSingGroupLed2.MinimumWidth = 6
        Me.LedSingGroupLed2.Name = "LedSingGroupLed2"
        Me.LedSingGroupLed2.Visible = False
        Me.LedSingGroupLed2.Width = 125
        '
        'LedSingUnderLed2
        '
        Me.LedSingUnderLed2.DataPropertyName = "LedSingUnderLed2"
        Me.LedSingUnderLed2.HeaderText = "LedSingUnderLed2"
        Me.LedSingUnderLed2.MinimumWidth = 6
        Me.LedSingUnderLed2.Name = "LedSingUnderLed2"
        Me.LedSingUnderLed2.Visible = False
        Me.LedSingUnderLed2.Width = 125
        '
        'LedSingChqNo
        '
        Me.LedSingChqNo.DataPropertyName = "LedSingChqNo"
        Me.LedSingChqNo.HeaderText = "LedSingChqNo"
        Me.LedSingChqNo.MinimumWidth = 6
        Me.LedSingChqNo.Name = "LedSingChqNo"
        Me.LedSingChqNo.Visible = False
        Me.LedSingChqNo.Width = 125
        '
        'LedSinExtraAccCalc
        '
        Me.LedSinExtraAccCalc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.LedSinExtraAccCalc.DataPropertyName = "LedSinExtraAccCalc"
        Me.LedSinExtraAccCalc.FalseValue = "NO"
        Me.LedSinExtraAccCalc.HeaderText = "Include Landing Cost"
        Me.LedSinExtraAccCalc.Name = "LedSinExtraAccCalc"
        Me.LedSinExtraAccCalc.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedSinExtraAccCalc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LedSinExtraAccCalc.TrueValue = "YES"
        Me.LedSinExtraAccCalc.Width = 130
        '
        'ExtraAccLedDR
        '
        Me.ExtraAccLedDR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ExtraAccLedDR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ExtraAccLedDR.DataSource = Me.LedgerHeadTblBindingSource1
        Me.ExtraAccLedDR.DisplayMember = "LedName"
        Me.ExtraAccLedDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraAccLedDR.FormattingEnabled = True
        Me.ExtraAccLedDR.Location = New System.Drawing.Point(530, 55)
        Me.ExtraAccLedDR.Name = "ExtraAccLedDR"
        Me.ExtraAccLedDR.Size = New System.Drawing.Size(260, 24)
        Me.ExtraAccLedDR.TabIndex = 1
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'RemoveBTN
        '
        Me.RemoveBTN.BackColor = System.Drawing.Color.Teal
        Me.RemoveBTN.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.RemoveBTN.FlatAppearance.BorderSize = 0
        Me.RemoveBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.RemoveBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RemoveBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RemoveBTN.ForeColor = System.Drawing.Color.White
        Me.RemoveBTN.Location = New System.Drawing.Point(17, 555)
        Me.RemoveBTN.Name = "RemoveBTN"
        Me.RemoveBTN.Size = New System.Drawing.Size(102, 27)
        Me.RemoveBTN.TabIndex = 517
        Me.RemoveBTN.Text = "Remove Line"
        Me.RemoveBTN.UseVisualStyleBackColor = False
        '
        'ExtraAccAddBtn
        '
        Me.ExtraAccAddBtn.BackColor = System.Drawing.Color.Teal
        Me.ExtraAccAddBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ExtraAccAddBtn.FlatAppearance.BorderSize = 0
        Me.ExtraAccAddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ExtraAccAddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ExtraAccAddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtraAccAddBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ExtraAccAddBtn.ForeColor = System.Drawing.Color.White
        Me.ExtraAccAddBtn.Location = New System.Drawing.Point(529, 173)
        Me.ExtraAccAddBtn.Name = "ExtraAccAddBtn"
        Me.ExtraAccAddBtn.Size = New System.Drawing.Size(92, 35)
        Me.ExtraAccAddBtn.TabIndex = 4
        Me.ExtraAccAddBtn.Text = "Add To List"
        Me.ExtraAccAddBtn.UseVisualStyleBackColor = False
        '
        'ExtraAccAmt
        '
        Me.ExtraAccAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraAccAmt.Location = New System.Drawing.Point(368, 173)
        Me.ExtraAccAmt.Name = "ExtraAccAmt"
        Me.ExtraAccAmt.Size = New System.Drawing.Size(161, 35)
        Me.ExtraAccAmt.TabIndex = 2
        '
        'MovLbl
        '
        Me.MovLbl.BackColor = System.Drawing.Color.Teal
        Me.MovLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MovLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovLbl.ForeColor = System.Drawing.Color.White
        Me.MovLbl.Location = New System.Drawing.Point(0, 0)
        Me.MovLbl.Name = "MovLbl"
        Me.MovLbl.Size = New System.Drawing.Size(884, 38)
        Me.MovLbl.TabIndex = 524
        Me.MovLbl.Text = "   Extra Accounts"
        Me.MovLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExtraAccLedger
        '
        Me.ExtraAccLedger.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ExtraAccLedger.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ExtraAccLedger.DataSource = Me.LedgerHeadTblBindingSource
        Me.ExtraAccLedger.DisplayMember = "LedName"
        Me.ExtraAccLedger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraAccLedger.FormattingEnabled = True
        Me.ExtraAccLedger.Location = New System.Drawing.Point(187, 55)
        Me.ExtraAccLedger.Name = "ExtraAccLedger"
        Me.ExtraAccLedger.Size = New System.Drawing.Size(260, 24)
        Me.ExtraAccLedger.TabIndex = 0
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CalxVL
        '
        Me.CalxVL.Location = New System.Drawing.Point(946, 69)
        Me.CalxVL.Name = "CalxVL"
        Me.CalxVL.Size = New System.Drawing.Size(37, 19)
        Me.CalxVL.TabIndex = 530
        Me.CalxVL.Text = "Button14"
        Me.CalxVL.UseVisualStyleBackColor = True
        Me.CalxVL.Visible = False
        '
        'LedLedgerTypeTextBox
        '
        Me.LedLedgerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedLedgerType", True))
        Me.LedLedgerTypeTextBox.Location = New System.Drawing.Point(1044, 126)
        Me.LedLedgerTypeTextBox.Name = "LedLedgerTypeTextBox"
        Me.LedLedgerTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedLedgerTypeTextBox.TabIndex = 543
        '
        'LedgerUnderTextBox
        '
        Me.LedgerUnderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedgerUnder", True))
        Me.LedgerUnderTextBox.Location = New System.Drawing.Point(1044, 152)
        Me.LedgerUnderTextBox.Name = "LedgerUnderTextBox"
        Me.LedgerUnderTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerUnderTextBox.TabIndex = 544
        '
        'LedAccountSpecificTextBox
        '
        Me.LedAccountSpecificTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedAccountSpecific", True))
        Me.LedAccountSpecificTextBox.Location = New System.Drawing.Point(1044, 178)
        Me.LedAccountSpecificTextBox.Name = "LedAccountSpecificTextBox"
        Me.LedAccountSpecificTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedAccountSpecificTextBox.TabIndex = 545
        '
        'LedLedgerTypeTextBox1
        '
        Me.LedLedgerTypeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedLedgerType", True))
        Me.LedLedgerTypeTextBox1.Location = New System.Drawing.Point(1044, 228)
        Me.LedLedgerTypeTextBox1.Name = "LedLedgerTypeTextBox1"
        Me.LedLedgerTypeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedLedgerTypeTextBox1.TabIndex = 546
        '
        'LedgerUnderTextBox1
        '
        Me.LedgerUnderTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedgerUnder", True))
        Me.LedgerUnderTextBox1.Location = New System.Drawing.Point(1044, 254)
        Me.LedgerUnderTextBox1.Name = "LedgerUnderTextBox1"
        Me.LedgerUnderTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedgerUnderTextBox1.TabIndex = 547
        '
        'LedAccountSpecificTextBox1
        '
        Me.LedAccountSpecificTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedAccountSpecific", True))
        Me.LedAccountSpecificTextBox1.Location = New System.Drawing.Point(1044, 280)
        Me.LedAccountSpecificTextBox1.Name = "LedAccountSpecificTextBox1"
        Me.LedAccountSpecificTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedAccountSpecificTextBox1.TabIndex = 548
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1065, 335)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(884, 594)
        Me.ShapeContainer1.TabIndex = 549
        Me.ShapeContainer1.TabStop = False
        '
        'NarrationTxt
        '
        Me.NarrationTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.NarrationTxt.Location = New System.Drawing.Point(187, 92)
        Me.NarrationTxt.Name = "NarrationTxt"
        Me.NarrationTxt.Size = New System.Drawing.Size(603, 24)
        Me.NarrationTxt.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(114, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 24)
        Me.Button1.TabIndex = 552
        Me.Button1.Text = "Credit"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(457, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 24)
        Me.Button2.TabIndex = 553
        Me.Button2.Text = "Debit"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(114, 92)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 24)
        Me.Button3.TabIndex = 554
        Me.Button3.Text = "Narration"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(295, 173)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(73, 35)
        Me.Button4.TabIndex = 555
        Me.Button4.Text = "Amount"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(295, 135)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(73, 24)
        Me.Button5.TabIndex = 556
        Me.Button5.Text = "Date"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PostingDatePicker
        '
        Me.PostingDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostingDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PostingDatePicker.Location = New System.Drawing.Point(368, 135)
        Me.PostingDatePicker.Name = "PostingDatePicker"
        Me.PostingDatePicker.Size = New System.Drawing.Size(253, 24)
        Me.PostingDatePicker.TabIndex = 557
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(726, 195)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(145, 13)
        Me.LinkLabel1.TabIndex = 558
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Customs Declaration / Bayan"
        '
        'ExtraAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(884, 594)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PostingDatePicker)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NarrationTxt)
        Me.Controls.Add(LedAccountSpecificLabel1)
        Me.Controls.Add(Me.LedAccountSpecificTextBox1)
        Me.Controls.Add(LedgerUnderLabel1)
        Me.Controls.Add(Me.LedgerUnderTextBox1)
        Me.Controls.Add(LedLedgerTypeLabel1)
        Me.Controls.Add(Me.LedLedgerTypeTextBox1)
        Me.Controls.Add(LedAccountSpecificLabel)
        Me.Controls.Add(Me.LedAccountSpecificTextBox)
        Me.Controls.Add(LedgerUnderLabel)
        Me.Controls.Add(Me.LedgerUnderTextBox)
        Me.Controls.Add(LedLedgerTypeLabel)
        Me.Controls.Add(Me.LedLedgerTypeTextBox)
        Me.Controls.Add(Me.CalxVL)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.untickvalue)
        Me.Controls.Add(Me.tickvalue)
        Me.Controls.Add(Me.Extraaccclosebtn)
        Me.Controls.Add(Me.AllLedgerChk)
        Me.Controls.Add(Me.CClossBTN)
        Me.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Controls.Add(Me.ExtraAccLedDR)
        Me.Controls.Add(Me.RemoveBTN)
        Me.Controls.Add(Me.ExtraAccAddBtn)
        Me.Controls.Add(Me.ExtraAccAmt)
        Me.Controls.Add(Me.MovLbl)
        Me.Controls.Add(Me.ExtraAccLedger)
        Me.Controls.Add(Me.LedgerVoucherTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ExtraAccounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ExtraAccounts"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerVoucherTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerVoucherTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents untickvalue As Label
    Friend WithEvents tickvalue As Label
    Friend WithEvents Extraaccclosebtn As Button
    Friend WithEvents AllLedgerChk As CheckBox
    Friend WithEvents CClossBTN As Button
    Friend WithEvents LedgerVoucherTBLDataGridView As DataGridView
    Friend WithEvents ExtraAccLedDR As ComboBox
    Friend WithEvents RemoveBTN As Button
    Friend WithEvents ExtraAccAddBtn As Button
    Friend WithEvents ExtraAccAmt As TextBox
    Friend WithEvents MovLbl As Label
    Friend WithEvents ExtraAccLedger As ComboBox
    Friend WithEvents CalxVL As Button
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LedLedgerTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedgerUnderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedAccountSpecificTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedLedgerTypeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LedgerUnderTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LedAccountSpecificTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents NarrationTxt As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents DataGridViewTextBoxColumn371 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn372 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn373 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn374 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn375 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn377 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn378 As DataGridViewTextBoxColumn
    Friend WithEvents LedSinSno As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn379 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn380 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn381 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn382 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn383 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn384 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn385 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn386 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingGroupLed2 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingUnderLed2 As DataGridViewTextBoxColumn
    Friend WithEvents LedSingChqNo As DataGridViewTextBoxColumn
    Friend WithEvents LedSinExtraAccCalc As DataGridViewCheckBoxColumn
    Friend WithEvents Button5 As Button
    Friend WithEvents PostingDatePicker As DateTimePicker
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
