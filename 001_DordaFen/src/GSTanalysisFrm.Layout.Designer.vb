' Layout of GSTanalysisFrm, written in Visual Basic from the designer code of the C# copy (GSTanalysisFrm.Layout.Designer.cs).
Partial Class GSTanalysisFrm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GSTanalysisFrm))
        Dim TaxSummaryTBLDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TSQtyDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn11DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn12DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn13DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TSTaxRateDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn16DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn17DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn18DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn19DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn20DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn21DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn22DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn23DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewTextBoxColumn26DataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.TaxSummaryTBLBindingSource = New BindingSource(Me.components)
        Me.TaxSummaryTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TaxSummaryTBLTableAdapter()
        Me.TableAdapterManager = New DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.VoucherSettingTBLTableAdapter = New DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TaxSummaryTBLBindingNavigator = New BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New ToolStripButton()
        Me.BindingNavigatorCountItem = New ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New ToolStripButton()
        Me.BindingNavigatorSeparator = New ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New ToolStripButton()
        Me.BindingNavigatorSeparator2 = New ToolStripSeparator()
        Me.TaxSummaryTBLBindingNavigatorSaveItem = New ToolStripButton()
        Me.TaxSummaryTBLDataGridView = New DataGridView()
        Me.DataGridViewTextBoxColumn29 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        Me.TSQty = New DataGridViewTextBoxColumn()
        Me.TSUnit = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        Me.TSTaxRate = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New DataGridViewTextBoxColumn()
        Me.TSBranch = New DataGridViewTextBoxColumn()
        Me.Panel16 = New Panel()
        Me.Button1 = New Button()
        Me.Button34 = New Button()
        Me.Button32 = New Button()
        Me.Button77 = New Button()
        Me.SalesRtnCombo = New ComboBox()
        Me.VoucherSettingTBLBindingSource1 = New BindingSource(Me.components)
        Me.PurchaseCombo = New ComboBox()
        Me.VoucherSettingTBLBindingSource2 = New BindingSource(Me.components)
        Me.PurchaseRtnCmb = New ComboBox()
        Me.VoucherSettingTBLBindingSource3 = New BindingSource(Me.components)
        Me.SalesCmbo = New ComboBox()
        Me.VoucherSettingTBLBindingSource = New BindingSource(Me.components)
        Me.DateTimePicker1 = New DateTimePicker()
        Me.BranchCmb = New ComboBox()
        Me.BranchHeadTblBindingSource = New BindingSource(Me.components)
        Me.DateTimePicker2 = New DateTimePicker()
        Me.Button19 = New Button()
        Me.Button26 = New Button()
        Me.Button30 = New Button()
        Me.ViewReport = New Button()
        Me.CheckBox6 = New CheckBox()
        Me.sgstgenbtn = New Button()
        Me.sgstsales = New Button()
        Me.Button23 = New Button()
        Me.MoveLbl = New Label()
        Me.Panel1 = New Panel()
        Me.logopnl = New PictureBox()
        Me.ExcelImportBtn = New Button()
        Me.ShortKeyTxt = New TextBox()
        Me.tittlenote = New Button()
        Me.Button42 = New Button()
        Me.totalpurchasertngstbtn = New Button()
        Me.totalpurchasegstbtn = New Button()
        Me.totalstrngstbtn = New Button()
        Me.allsalesbtn2 = New Button()
        Me.Button35 = New Button()
        Me.prtncessbtn = New Button()
        Me.purchasecessbtn = New Button()
        Me.srtncessbtn = New Button()
        Me.salescessbtn = New Button()
        Me.Button22 = New Button()
        Me.igstprtnbtn = New Button()
        Me.igstpurbtn = New Button()
        Me.igstsrtnbtn = New Button()
        Me.igstsalesbtn = New Button()
        Me.Button14 = New Button()
        Me.cgstpurrtnbtn = New Button()
        Me.cgstpurchasebtn = New Button()
        Me.cgstsrtnbtn = New Button()
        Me.cgstsalesbtn = New Button()
        Me.Button13 = New Button()
        Me.sgstprtnbtn = New Button()
        Me.sgstpurbtn = New Button()
        Me.sgstsrtnbtn2 = New Button()
        Me.totalgstpnl = New Panel()
        Me.Button8 = New Button()
        Me.grosstotal = New Button()
        Me.Button86 = New Button()
        Me.taxabletotal = New Button()
        Me.Button88 = New Button()
        Me.disccounttotal = New Button()
        Me.Button94 = New Button()
        Me.sgst2 = New Button()
        Me.Button92 = New Button()
        Me.igst2 = New Button()
        Me.Button90 = New Button()
        Me.cgst2 = New Button()
        Me.Button96 = New Button()
        Me.cess2 = New Button()
        Me.Button98 = New Button()
        Me.totalgst2 = New Button()
        Me.sgstsalesbtn = New Button()
        Me.sgstpurchase = New Button()
        Me.Button45 = New Button()
        Me.Button4 = New Button()
        Me.igstrtn = New Button()
        Me.igstprtn = New Button()
        Me.Button3 = New Button()
        Me.igstpay = New Button()
        Me.Button43 = New Button()
        Me.Button5 = New Button()
        Me.Button48 = New Button()
        Me.Button73 = New Button()
        Me.sgstpayable = New Button()
        Me.Button49 = New Button()
        Me.totalprtn = New Button()
        Me.sgstsrtn = New Button()
        Me.Button50 = New Button()
        Me.Button75 = New Button()
        Me.Button37 = New Button()
        Me.igstpurchase = New Button()
        Me.totalsrtn = New Button()
        Me.sgstpurrtn = New Button()
        Me.igstgenbtn = New Button()
        Me.totalpay = New Button()
        Me.cesssales = New Button()
        Me.Button39 = New Button()
        Me.igstsales = New Button()
        Me.Button79 = New Button()
        Me.cessgenbtn = New Button()
        Me.Button80 = New Button()
        Me.cesspurchase = New Button()
        Me.Button81 = New Button()
        Me.Button65 = New Button()
        Me.totalpurchase = New Button()
        Me.Button64 = New Button()
        Me.totalgenbtn = New Button()
        Me.Button63 = New Button()
        Me.cgstsales = New Button()
        Me.Button18 = New Button()
        Me.totalgst = New Button()
        Me.cesspay = New Button()
        Me.cgstgenbtn = New Button()
        Me.cgstprtn = New Button()
        Me.cessrtn = New Button()
        Me.cgstpurchase = New Button()
        Me.Button21 = New Button()
        Me.Button60 = New Button()
        Me.Button28 = New Button()
        Me.cgstrtn = New Button()
        Me.cessptrn = New Button()
        Me.Button27 = New Button()
        Me.cgstpay = New Button()
        Me.Button58 = New Button()
        Me.Button25 = New Button()
        Me.FillByDateRngToolStrip = New ToolStrip()
        Me.TSDateToolStripLabel = New ToolStripLabel()
        Me.TSDateToolStripTextBox = New ToolStripTextBox()
        Me.TSDate2ToolStripLabel = New ToolStripLabel()
        Me.TSDate2ToolStripTextBox = New ToolStripTextBox()
        Me.FillByDateRngToolStripButton = New ToolStripButton()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSummaryTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSummaryTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaxSummaryTBLBindingNavigator.SuspendLayout()
        CType(Me.TaxSummaryTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.VoucherSettingTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.totalgstpnl.SuspendLayout()
        Me.FillByDateRngToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        ' DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        ' TaxSummaryTBLBindingSource
        '
        Me.TaxSummaryTBLBindingSource.DataMember = "TaxSummaryTBL"
        Me.TaxSummaryTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' TaxSummaryTBLTableAdapter
        '
        Me.TaxSummaryTBLTableAdapter.ClearBeforeFill = True
        '
        ' TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Me.TaxSummaryTBLTableAdapter
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        '
        ' BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        ' VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        ' TaxSummaryTBLBindingNavigator
        '
        Me.TaxSummaryTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TaxSummaryTBLBindingNavigator.BindingSource = Me.TaxSummaryTBLBindingSource
        Me.TaxSummaryTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TaxSummaryTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TaxSummaryTBLBindingNavigator.Items.AddRange(New ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TaxSummaryTBLBindingNavigatorSaveItem})
        Me.TaxSummaryTBLBindingNavigator.Location = New Point(0, 0)
        Me.TaxSummaryTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TaxSummaryTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TaxSummaryTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TaxSummaryTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TaxSummaryTBLBindingNavigator.Name = "TaxSummaryTBLBindingNavigator"
        Me.TaxSummaryTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TaxSummaryTBLBindingNavigator.Size = New Size(1212, 25)
        Me.TaxSummaryTBLBindingNavigator.TabIndex = 0
        Me.TaxSummaryTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TaxSummaryTBLBindingNavigator.Visible = False
        '
        ' BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        ' BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        ' BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        ' BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        ' BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        ' BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New Size(6, 25)
        '
        ' BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        ' BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New Size(6, 25)
        '
        ' BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        ' BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        ' BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New Size(6, 25)
        '
        ' TaxSummaryTBLBindingNavigatorSaveItem
        '
        Me.TaxSummaryTBLBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.TaxSummaryTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TaxSummaryTBLBindingNavigatorSaveItem.Image"), Image)
        Me.TaxSummaryTBLBindingNavigatorSaveItem.Name = "TaxSummaryTBLBindingNavigatorSaveItem"
        Me.TaxSummaryTBLBindingNavigatorSaveItem.Size = New Size(23, 22)
        Me.TaxSummaryTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        ' TaxSummaryTBLDataGridView
        '
        Me.TaxSummaryTBLDataGridView.AllowUserToAddRows = False
        Me.TaxSummaryTBLDataGridView.AllowUserToDeleteRows = False
        Me.TaxSummaryTBLDataGridView.AutoGenerateColumns = False
        Me.TaxSummaryTBLDataGridView.BackgroundColor = SystemColors.InactiveCaption
        Me.TaxSummaryTBLDataGridView.BorderStyle = BorderStyle.None
        Me.TaxSummaryTBLDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        Me.TaxSummaryTBLDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        Me.TaxSummaryTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxSummaryTBLDataGridView.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.TSQty, Me.TSUnit, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.TSTaxRate, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn26, Me.TSBranch})
        Me.TaxSummaryTBLDataGridView.DataSource = Me.TaxSummaryTBLBindingSource
        TaxSummaryTBLDataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        TaxSummaryTBLDataGridViewCellStyle.BackColor = SystemColors.InactiveCaption
        TaxSummaryTBLDataGridViewCellStyle.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TaxSummaryTBLDataGridViewCellStyle.ForeColor = SystemColors.ControlText
        TaxSummaryTBLDataGridViewCellStyle.SelectionBackColor = Color.Turquoise
        TaxSummaryTBLDataGridViewCellStyle.SelectionForeColor = Color.Black
        TaxSummaryTBLDataGridViewCellStyle.WrapMode = DataGridViewTriState.[False]
        Me.TaxSummaryTBLDataGridView.DefaultCellStyle = TaxSummaryTBLDataGridViewCellStyle
        Me.TaxSummaryTBLDataGridView.Location = New Point(290, 51)
        Me.TaxSummaryTBLDataGridView.Name = "TaxSummaryTBLDataGridView"
        Me.TaxSummaryTBLDataGridView.[ReadOnly] = True
        Me.TaxSummaryTBLDataGridView.RowHeadersVisible = False
        Me.TaxSummaryTBLDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.TaxSummaryTBLDataGridView.Size = New Size(991, 423)
        Me.TaxSummaryTBLDataGridView.TabIndex = 1
        '
        ' DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "TSDate"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn29.Width = 80
        '
        ' DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "TSTransactionType"
        Me.DataGridViewTextBoxColumn27.HeaderText = "BillType"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn27.Width = 80
        '
        ' DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "TSBusinessType"
        Me.DataGridViewTextBoxColumn28.HeaderText = "BusinessType"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn28.Width = 80
        '
        ' DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TSVoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        ' DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TSParty"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "TSTaxNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "GST No"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        ' DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TSState"
        Me.DataGridViewTextBoxColumn8.HeaderText = "State"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        ' DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TSVoucherNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bill No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        ' DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TSReference"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Refer"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        ' DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TSTaxClass"
        Me.DataGridViewTextBoxColumn10.HeaderText = "HSN Code"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        ' TSQty
        '
        Me.TSQty.DataPropertyName = "TSQty"
        TSQtyDataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        TSQtyDataGridViewCellStyle.Format = "N2"
        TSQtyDataGridViewCellStyle.NullValue = Nothing
        Me.TSQty.DefaultCellStyle = TSQtyDataGridViewCellStyle
        Me.TSQty.HeaderText = "Qty"
        Me.TSQty.Name = "TSQty"
        Me.TSQty.[ReadOnly] = True
        Me.TSQty.Width = 80
        '
        ' TSUnit
        '
        Me.TSUnit.DataPropertyName = "TSUnit"
        Me.TSUnit.HeaderText = "Unit"
        Me.TSUnit.Name = "TSUnit"
        Me.TSUnit.[ReadOnly] = True
        Me.TSUnit.Width = 80
        '
        ' DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "TSGrossAmt"
        DataGridViewTextBoxColumn11DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn11DataGridViewCellStyle.Format = "N2"
        DataGridViewTextBoxColumn11DataGridViewCellStyle.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewTextBoxColumn11DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn11.HeaderText = "GrossAmt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        ' DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "TSDiscount"
        DataGridViewTextBoxColumn12DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn12DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewTextBoxColumn12DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn12.HeaderText = "Discount"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        ' DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TSTaxable"
        DataGridViewTextBoxColumn13DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn13DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewTextBoxColumn13DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn13.HeaderText = "Taxable"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        ' TSTaxRate
        '
        Me.TSTaxRate.DataPropertyName = "TSTaxRate"
        TSTaxRateDataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        TSTaxRateDataGridViewCellStyle.Format = "N2"
        TSTaxRateDataGridViewCellStyle.NullValue = Nothing
        Me.TSTaxRate.DefaultCellStyle = TSTaxRateDataGridViewCellStyle
        Me.TSTaxRate.HeaderText = "Tax Rate %"
        Me.TSTaxRate.Name = "TSTaxRate"
        Me.TSTaxRate.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "TSSGSTPer"
        DataGridViewTextBoxColumn16DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn16DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewTextBoxColumn16DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn16.HeaderText = "SGST %"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        ' DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TSSGSTAmt"
        DataGridViewTextBoxColumn17DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn17DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewTextBoxColumn17DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn17.HeaderText = "SGST Amt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        ' DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "TSCGSTPer"
        DataGridViewTextBoxColumn18DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn18DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewTextBoxColumn18DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn18.HeaderText = "CGST %"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        ' DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "TSCGSTAmt"
        DataGridViewTextBoxColumn19DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn19DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewTextBoxColumn19DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn19.HeaderText = "CGST Amt"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn19.Width = 80
        '
        ' DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "TSIGSTPer"
        DataGridViewTextBoxColumn20DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn20DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewTextBoxColumn20DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn20.HeaderText = "IGST %"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn20.Width = 80
        '
        ' DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "TSIGSTAmt"
        DataGridViewTextBoxColumn21DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn21DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewTextBoxColumn21DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn21.HeaderText = "IGST Amt"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        ' DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "TSCEssPer"
        DataGridViewTextBoxColumn22DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn22DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewTextBoxColumn22DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn22.HeaderText = "Cess %"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        ' DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TSCessAmt"
        DataGridViewTextBoxColumn23DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn23DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewTextBoxColumn23DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn23.HeaderText = "Cess Amt"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        ' DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "TSTAXTotal"
        DataGridViewTextBoxColumn26DataGridViewCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn26DataGridViewCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewTextBoxColumn26DataGridViewCellStyle
        Me.DataGridViewTextBoxColumn26.HeaderText = "Total GST"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        ' TSBranch
        '
        Me.TSBranch.DataPropertyName = "TSBranch"
        Me.TSBranch.HeaderText = "TSBranch"
        Me.TSBranch.Name = "TSBranch"
        Me.TSBranch.[ReadOnly] = True
        Me.TSBranch.Visible = False
        '
        ' Panel16
        '
        Me.Panel16.Controls.Add(Me.Button1)
        Me.Panel16.Controls.Add(Me.Button34)
        Me.Panel16.Controls.Add(Me.Button32)
        Me.Panel16.Controls.Add(Me.Button77)
        Me.Panel16.Controls.Add(Me.SalesRtnCombo)
        Me.Panel16.Controls.Add(Me.PurchaseCombo)
        Me.Panel16.Controls.Add(Me.PurchaseRtnCmb)
        Me.Panel16.Controls.Add(Me.SalesCmbo)
        Me.Panel16.Location = New Point(531, 144)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Size(260, 113)
        Me.Panel16.TabIndex = 472
        Me.Panel16.Visible = False
        '
        ' Button1
        '
        Me.Button1.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button1.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button1.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button1.FlatStyle = FlatStyle.Flat
        Me.Button1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button1.ForeColor = Color.White
        Me.Button1.Location = New Point(8, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(106, 21)
        Me.Button1.TabIndex = 337
        Me.Button1.Text = "Sales"
        Me.Button1.TextAlign = ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        ' Button34
        '
        Me.Button34.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button34.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button34.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button34.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button34.FlatStyle = FlatStyle.Flat
        Me.Button34.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button34.ForeColor = Color.White
        Me.Button34.Location = New Point(8, 61)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New Size(106, 21)
        Me.Button34.TabIndex = 465
        Me.Button34.Text = "Purchase"
        Me.Button34.TextAlign = ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        ' Button32
        '
        Me.Button32.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button32.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button32.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button32.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button32.FlatStyle = FlatStyle.Flat
        Me.Button32.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button32.ForeColor = Color.White
        Me.Button32.Location = New Point(8, 30)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New Size(106, 21)
        Me.Button32.TabIndex = 463
        Me.Button32.Text = "Sales Return"
        Me.Button32.TextAlign = ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        ' Button77
        '
        Me.Button77.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button77.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button77.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button77.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button77.FlatStyle = FlatStyle.Flat
        Me.Button77.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button77.ForeColor = Color.White
        Me.Button77.Location = New Point(8, 85)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New Size(106, 21)
        Me.Button77.TabIndex = 466
        Me.Button77.Text = "Purchase Return"
        Me.Button77.TextAlign = ContentAlignment.MiddleLeft
        Me.Button77.UseVisualStyleBackColor = False
        '
        ' SalesRtnCombo
        '
        Me.SalesRtnCombo.BackColor = Color.White
        Me.SalesRtnCombo.DataSource = Me.VoucherSettingTBLBindingSource1
        Me.SalesRtnCombo.DisplayMember = "VoucherName"
        Me.SalesRtnCombo.DropDownStyle = ComboBoxStyle.DropDownList
        Me.SalesRtnCombo.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.SalesRtnCombo.FormattingEnabled = True
        Me.SalesRtnCombo.Location = New Point(114, 30)
        Me.SalesRtnCombo.Name = "SalesRtnCombo"
        Me.SalesRtnCombo.Size = New Size(137, 21)
        Me.SalesRtnCombo.TabIndex = 387
        '
        ' VoucherSettingTBLBindingSource1
        '
        Me.VoucherSettingTBLBindingSource1.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        ' PurchaseCombo
        '
        Me.PurchaseCombo.BackColor = Color.White
        Me.PurchaseCombo.DataSource = Me.VoucherSettingTBLBindingSource2
        Me.PurchaseCombo.DisplayMember = "VoucherName"
        Me.PurchaseCombo.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PurchaseCombo.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.PurchaseCombo.FormattingEnabled = True
        Me.PurchaseCombo.Location = New Point(114, 61)
        Me.PurchaseCombo.Name = "PurchaseCombo"
        Me.PurchaseCombo.Size = New Size(137, 21)
        Me.PurchaseCombo.TabIndex = 392
        '
        ' VoucherSettingTBLBindingSource2
        '
        Me.VoucherSettingTBLBindingSource2.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        ' PurchaseRtnCmb
        '
        Me.PurchaseRtnCmb.BackColor = Color.White
        Me.PurchaseRtnCmb.DataSource = Me.VoucherSettingTBLBindingSource3
        Me.PurchaseRtnCmb.DisplayMember = "VoucherName"
        Me.PurchaseRtnCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PurchaseRtnCmb.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.PurchaseRtnCmb.FormattingEnabled = True
        Me.PurchaseRtnCmb.Location = New Point(114, 85)
        Me.PurchaseRtnCmb.Name = "PurchaseRtnCmb"
        Me.PurchaseRtnCmb.Size = New Size(137, 21)
        Me.PurchaseRtnCmb.TabIndex = 393
        '
        ' VoucherSettingTBLBindingSource3
        '
        Me.VoucherSettingTBLBindingSource3.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        ' SalesCmbo
        '
        Me.SalesCmbo.BackColor = Color.White
        Me.SalesCmbo.DataSource = Me.VoucherSettingTBLBindingSource
        Me.SalesCmbo.DisplayMember = "VoucherName"
        Me.SalesCmbo.DropDownStyle = ComboBoxStyle.DropDownList
        Me.SalesCmbo.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.SalesCmbo.FormattingEnabled = True
        Me.SalesCmbo.Location = New Point(114, 5)
        Me.SalesCmbo.Name = "SalesCmbo"
        Me.SalesCmbo.Size = New Size(137, 21)
        Me.SalesCmbo.TabIndex = 398
        '
        ' VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' DateTimePicker1
        '
        Me.DateTimePicker1.Format = DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New Point(614, 284)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New Size(168, 20)
        Me.DateTimePicker1.TabIndex = 476
        '
        ' BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New Point(614, 261)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New Size(168, 21)
        Me.BranchCmb.TabIndex = 479
        '
        ' BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' DateTimePicker2
        '
        Me.DateTimePicker2.Format = DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New Point(614, 305)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New Size(168, 20)
        Me.DateTimePicker2.TabIndex = 477
        '
        ' Button19
        '
        Me.Button19.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button19.FlatAppearance.BorderColor = Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button19.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button19.FlatStyle = FlatStyle.Flat
        Me.Button19.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button19.ForeColor = Color.White
        Me.Button19.Location = New Point(539, 305)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New Size(75, 20)
        Me.Button19.TabIndex = 478
        Me.Button19.Text = "To Date"
        Me.Button19.TextAlign = ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        ' Button26
        '
        Me.Button26.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button26.FlatAppearance.BorderColor = Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button26.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button26.FlatStyle = FlatStyle.Flat
        Me.Button26.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button26.ForeColor = Color.White
        Me.Button26.Location = New Point(539, 284)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New Size(75, 19)
        Me.Button26.TabIndex = 475
        Me.Button26.Text = "From Date"
        Me.Button26.TextAlign = ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        ' Button30
        '
        Me.Button30.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button30.FlatAppearance.BorderColor = Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button30.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button30.FlatStyle = FlatStyle.Flat
        Me.Button30.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button30.ForeColor = Color.White
        Me.Button30.Location = New Point(539, 261)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New Size(75, 21)
        Me.Button30.TabIndex = 474
        Me.Button30.Text = "Branch"
        Me.Button30.TextAlign = ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        ' ViewReport
        '
        Me.ViewReport.BackColor = Color.FromArgb(0, 64, 64)
        Me.ViewReport.BackgroundImageLayout = ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.ViewReport.FlatStyle = FlatStyle.Flat
        Me.ViewReport.Font = New Font("Arial", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.ViewReport.ForeColor = Color.White
        Me.ViewReport.Location = New Point(539, 331)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New Size(243, 43)
        Me.ViewReport.TabIndex = 473
        Me.ViewReport.Text = "Show >>"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        ' CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ForeColor = Color.Black
        Me.CheckBox6.Location = New Point(12, 595)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New Size(113, 17)
        Me.CheckBox6.TabIndex = 481
        Me.CheckBox6.Text = "Voucher Selection"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        ' sgstgenbtn
        '
        Me.sgstgenbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.sgstgenbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.sgstgenbtn.FlatAppearance.BorderSize = 0
        Me.sgstgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.sgstgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.sgstgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.sgstgenbtn.FlatStyle = FlatStyle.Flat
        Me.sgstgenbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstgenbtn.ForeColor = Color.White
        Me.sgstgenbtn.Location = New Point(5, 12)
        Me.sgstgenbtn.Name = "sgstgenbtn"
        Me.sgstgenbtn.Size = New Size(56, 104)
        Me.sgstgenbtn.TabIndex = 463
        Me.sgstgenbtn.Text = "S - GST"
        Me.sgstgenbtn.TextAlign = ContentAlignment.MiddleLeft
        Me.sgstgenbtn.UseVisualStyleBackColor = False
        '
        ' sgstsales
        '
        Me.sgstsales.BackColor = Color.DarkSlateGray
        Me.sgstsales.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstsales.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.sgstsales.FlatAppearance.BorderSize = 0
        Me.sgstsales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.sgstsales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.sgstsales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.sgstsales.FlatStyle = FlatStyle.Flat
        Me.sgstsales.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstsales.ForeColor = Color.White
        Me.sgstsales.Location = New Point(150, 12)
        Me.sgstsales.Name = "sgstsales"
        Me.sgstsales.Size = New Size(103, 20)
        Me.sgstsales.TabIndex = 459
        Me.sgstsales.Text = "0"
        Me.sgstsales.TextAlign = ContentAlignment.MiddleRight
        Me.sgstsales.UseVisualStyleBackColor = False
        '
        ' Button23
        '
        Me.Button23.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button23.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button23.FlatAppearance.BorderColor = Color.White
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = Color.DarkGoldenrod
        Me.Button23.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.Button23.FlatStyle = FlatStyle.Flat
        Me.Button23.Font = New Font("Arial", 15.75!)
        Me.Button23.ForeColor = Color.White
        Me.Button23.Location = New Point(1199, 0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New Size(98, 33)
        Me.Button23.TabIndex = 483
        Me.Button23.Text = "X"
        Me.Button23.UseVisualStyleBackColor = False
        '
        ' MoveLbl
        '
        Me.MoveLbl.BackColor = Color.FromArgb(0, 64, 64)
        Me.MoveLbl.Dock = DockStyle.Top
        Me.MoveLbl.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.MoveLbl.ForeColor = Color.White
        Me.MoveLbl.Location = New Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New Size(1297, 33)
        Me.MoveLbl.TabIndex = 484
        Me.MoveLbl.Text = "  GST Analysis Report"
        Me.MoveLbl.TextAlign = ContentAlignment.MiddleLeft
        '
        ' Panel1
        '
        Me.Panel1.Controls.Add(Me.logopnl)
        Me.Panel1.Controls.Add(Me.ExcelImportBtn)
        Me.Panel1.Controls.Add(Me.ShortKeyTxt)
        Me.Panel1.Controls.Add(Me.tittlenote)
        Me.Panel1.Controls.Add(Me.Button42)
        Me.Panel1.Controls.Add(Me.totalpurchasertngstbtn)
        Me.Panel1.Controls.Add(Me.totalpurchasegstbtn)
        Me.Panel1.Controls.Add(Me.totalstrngstbtn)
        Me.Panel1.Controls.Add(Me.allsalesbtn2)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.prtncessbtn)
        Me.Panel1.Controls.Add(Me.purchasecessbtn)
        Me.Panel1.Controls.Add(Me.srtncessbtn)
        Me.Panel1.Controls.Add(Me.salescessbtn)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.igstprtnbtn)
        Me.Panel1.Controls.Add(Me.igstpurbtn)
        Me.Panel1.Controls.Add(Me.igstsrtnbtn)
        Me.Panel1.Controls.Add(Me.igstsalesbtn)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.cgstpurrtnbtn)
        Me.Panel1.Controls.Add(Me.cgstpurchasebtn)
        Me.Panel1.Controls.Add(Me.cgstsrtnbtn)
        Me.Panel1.Controls.Add(Me.cgstsalesbtn)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.sgstprtnbtn)
        Me.Panel1.Controls.Add(Me.sgstpurbtn)
        Me.Panel1.Controls.Add(Me.sgstsrtnbtn2)
        Me.Panel1.Controls.Add(Me.totalgstpnl)
        Me.Panel1.Controls.Add(Me.sgstsalesbtn)
        Me.Panel1.Controls.Add(Me.sgstgenbtn)
        Me.Panel1.Controls.Add(Me.sgstsales)
        Me.Panel1.Controls.Add(Me.sgstpurchase)
        Me.Panel1.Controls.Add(Me.TaxSummaryTBLDataGridView)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.igstrtn)
        Me.Panel1.Controls.Add(Me.igstprtn)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.igstpay)
        Me.Panel1.Controls.Add(Me.Button43)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button48)
        Me.Panel1.Controls.Add(Me.Button73)
        Me.Panel1.Controls.Add(Me.sgstpayable)
        Me.Panel1.Controls.Add(Me.Button49)
        Me.Panel1.Controls.Add(Me.totalprtn)
        Me.Panel1.Controls.Add(Me.sgstsrtn)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button75)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.igstpurchase)
        Me.Panel1.Controls.Add(Me.totalsrtn)
        Me.Panel1.Controls.Add(Me.sgstpurrtn)
        Me.Panel1.Controls.Add(Me.igstgenbtn)
        Me.Panel1.Controls.Add(Me.totalpay)
        Me.Panel1.Controls.Add(Me.cesssales)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.igstsales)
        Me.Panel1.Controls.Add(Me.Button79)
        Me.Panel1.Controls.Add(Me.cessgenbtn)
        Me.Panel1.Controls.Add(Me.Button80)
        Me.Panel1.Controls.Add(Me.cesspurchase)
        Me.Panel1.Controls.Add(Me.Button81)
        Me.Panel1.Controls.Add(Me.Button65)
        Me.Panel1.Controls.Add(Me.totalpurchase)
        Me.Panel1.Controls.Add(Me.Button64)
        Me.Panel1.Controls.Add(Me.totalgenbtn)
        Me.Panel1.Controls.Add(Me.Button63)
        Me.Panel1.Controls.Add(Me.cgstsales)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.totalgst)
        Me.Panel1.Controls.Add(Me.cesspay)
        Me.Panel1.Controls.Add(Me.cgstgenbtn)
        Me.Panel1.Controls.Add(Me.cgstprtn)
        Me.Panel1.Controls.Add(Me.cessrtn)
        Me.Panel1.Controls.Add(Me.cgstpurchase)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button60)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.cgstrtn)
        Me.Panel1.Controls.Add(Me.cessptrn)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.cgstpay)
        Me.Panel1.Controls.Add(Me.Button58)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Location = New Point(4, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(1285, 584)
        Me.Panel1.TabIndex = 485
        Me.Panel1.Visible = False
        '
        ' logopnl
        '
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), Image)
        Me.logopnl.Location = New Point(290, 0)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New Size(995, 584)
        Me.logopnl.SizeMode = PictureBoxSizeMode.CenterImage
        Me.logopnl.TabIndex = 642
        Me.logopnl.TabStop = False
        '
        ' ExcelImportBtn
        '
        Me.ExcelImportBtn.BackColor = Color.Transparent
        Me.ExcelImportBtn.BackgroundImage = CType(resources.GetObject("ExcelImportBtn.BackgroundImage"), Image)
        Me.ExcelImportBtn.BackgroundImageLayout = ImageLayout.None
        Me.ExcelImportBtn.Cursor = Cursors.Hand
        Me.ExcelImportBtn.FlatAppearance.BorderSize = 0
        Me.ExcelImportBtn.FlatAppearance.CheckedBackColor = Color.Transparent
        Me.ExcelImportBtn.FlatAppearance.MouseDownBackColor = Color.Transparent
        Me.ExcelImportBtn.FlatAppearance.MouseOverBackColor = Color.LightPink
        Me.ExcelImportBtn.FlatStyle = FlatStyle.Flat
        Me.ExcelImportBtn.Font = New Font("Arial", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Me.ExcelImportBtn.Location = New Point(290, 490)
        Me.ExcelImportBtn.Name = "ExcelImportBtn"
        Me.ExcelImportBtn.Size = New Size(57, 72)
        Me.ExcelImportBtn.TabIndex = 22245
        Me.ExcelImportBtn.TextAlign = ContentAlignment.BottomCenter
        Me.ExcelImportBtn.UseVisualStyleBackColor = False
        '
        ' ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New Point(372, 511)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New Size(67, 38)
        Me.ShortKeyTxt.TabIndex = 22244
        Me.ShortKeyTxt.Text = "Export To Excel..." & vbCrLf & vbCrLf & "1) Ctrl +A (Select All)" & vbCrLf & "2) Ctrl +C (Copy)" & vbCrLf & "3) Open Excel" & vbCrLf & "4) Ctrl +V (Paste)" & vbCrLf & "5) Set wrap text"
        Me.ShortKeyTxt.Visible = False
        '
        ' tittlenote
        '
        Me.tittlenote.BackColor = Color.FromArgb(0, 64, 64)
        Me.tittlenote.BackgroundImageLayout = ImageLayout.Stretch
        Me.tittlenote.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.tittlenote.FlatAppearance.BorderSize = 0
        Me.tittlenote.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.tittlenote.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.tittlenote.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.tittlenote.FlatStyle = FlatStyle.Flat
        Me.tittlenote.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.tittlenote.ForeColor = Color.White
        Me.tittlenote.Location = New Point(290, 12)
        Me.tittlenote.Name = "tittlenote"
        Me.tittlenote.Size = New Size(991, 27)
        Me.tittlenote.TabIndex = 641
        Me.tittlenote.UseVisualStyleBackColor = False
        '
        ' Button42
        '
        Me.Button42.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button42.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button42.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button42.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button42.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button42.FlatStyle = FlatStyle.Flat
        Me.Button42.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button42.ForeColor = Color.White
        Me.Button42.Location = New Point(253, 553)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New Size(31, 20)
        Me.Button42.TabIndex = 640
        Me.Button42.TextAlign = ContentAlignment.MiddleRight
        Me.Button42.UseVisualStyleBackColor = False
        '
        ' totalpurchasertngstbtn
        '
        Me.totalpurchasertngstbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.totalpurchasertngstbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalpurchasertngstbtn.FlatAppearance.BorderColor = Color.White
        Me.totalpurchasertngstbtn.FlatAppearance.BorderSize = 0
        Me.totalpurchasertngstbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.totalpurchasertngstbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.totalpurchasertngstbtn.FlatStyle = FlatStyle.Flat
        Me.totalpurchasertngstbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalpurchasertngstbtn.ForeColor = Color.White
        Me.totalpurchasertngstbtn.Location = New Point(253, 532)
        Me.totalpurchasertngstbtn.Name = "totalpurchasertngstbtn"
        Me.totalpurchasertngstbtn.Size = New Size(31, 20)
        Me.totalpurchasertngstbtn.TabIndex = 639
        Me.totalpurchasertngstbtn.Text = ">>"
        Me.totalpurchasertngstbtn.UseVisualStyleBackColor = False
        '
        ' totalpurchasegstbtn
        '
        Me.totalpurchasegstbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.totalpurchasegstbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalpurchasegstbtn.FlatAppearance.BorderColor = Color.White
        Me.totalpurchasegstbtn.FlatAppearance.BorderSize = 0
        Me.totalpurchasegstbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.totalpurchasegstbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.totalpurchasegstbtn.FlatStyle = FlatStyle.Flat
        Me.totalpurchasegstbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalpurchasegstbtn.ForeColor = Color.White
        Me.totalpurchasegstbtn.Location = New Point(253, 511)
        Me.totalpurchasegstbtn.Name = "totalpurchasegstbtn"
        Me.totalpurchasegstbtn.Size = New Size(31, 20)
        Me.totalpurchasegstbtn.TabIndex = 638
        Me.totalpurchasegstbtn.Text = ">>"
        Me.totalpurchasegstbtn.UseVisualStyleBackColor = False
        '
        ' totalstrngstbtn
        '
        Me.totalstrngstbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.totalstrngstbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalstrngstbtn.FlatAppearance.BorderColor = Color.White
        Me.totalstrngstbtn.FlatAppearance.BorderSize = 0
        Me.totalstrngstbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.totalstrngstbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.totalstrngstbtn.FlatStyle = FlatStyle.Flat
        Me.totalstrngstbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalstrngstbtn.ForeColor = Color.White
        Me.totalstrngstbtn.Location = New Point(253, 490)
        Me.totalstrngstbtn.Name = "totalstrngstbtn"
        Me.totalstrngstbtn.Size = New Size(31, 20)
        Me.totalstrngstbtn.TabIndex = 637
        Me.totalstrngstbtn.Text = ">>"
        Me.totalstrngstbtn.UseVisualStyleBackColor = False
        '
        ' allsalesbtn2
        '
        Me.allsalesbtn2.BackColor = Color.FromArgb(0, 64, 64)
        Me.allsalesbtn2.BackgroundImageLayout = ImageLayout.Stretch
        Me.allsalesbtn2.FlatAppearance.BorderColor = Color.White
        Me.allsalesbtn2.FlatAppearance.BorderSize = 0
        Me.allsalesbtn2.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.allsalesbtn2.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.allsalesbtn2.FlatStyle = FlatStyle.Flat
        Me.allsalesbtn2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.allsalesbtn2.ForeColor = Color.White
        Me.allsalesbtn2.Location = New Point(253, 469)
        Me.allsalesbtn2.Name = "allsalesbtn2"
        Me.allsalesbtn2.Size = New Size(31, 20)
        Me.allsalesbtn2.TabIndex = 636
        Me.allsalesbtn2.Text = ">>"
        Me.allsalesbtn2.UseVisualStyleBackColor = False
        '
        ' Button35
        '
        Me.Button35.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button35.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button35.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button35.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button35.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button35.FlatStyle = FlatStyle.Flat
        Me.Button35.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button35.ForeColor = Color.White
        Me.Button35.Location = New Point(253, 438)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New Size(31, 20)
        Me.Button35.TabIndex = 635
        Me.Button35.TextAlign = ContentAlignment.MiddleRight
        Me.Button35.UseVisualStyleBackColor = False
        '
        ' prtncessbtn
        '
        Me.prtncessbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.prtncessbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.prtncessbtn.FlatAppearance.BorderColor = Color.White
        Me.prtncessbtn.FlatAppearance.BorderSize = 0
        Me.prtncessbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.prtncessbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.prtncessbtn.FlatStyle = FlatStyle.Flat
        Me.prtncessbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.prtncessbtn.ForeColor = Color.White
        Me.prtncessbtn.Location = New Point(253, 417)
        Me.prtncessbtn.Name = "prtncessbtn"
        Me.prtncessbtn.Size = New Size(31, 20)
        Me.prtncessbtn.TabIndex = 634
        Me.prtncessbtn.Text = ">>"
        Me.prtncessbtn.UseVisualStyleBackColor = False
        '
        ' purchasecessbtn
        '
        Me.purchasecessbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.purchasecessbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.purchasecessbtn.FlatAppearance.BorderColor = Color.White
        Me.purchasecessbtn.FlatAppearance.BorderSize = 0
        Me.purchasecessbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.purchasecessbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.purchasecessbtn.FlatStyle = FlatStyle.Flat
        Me.purchasecessbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.purchasecessbtn.ForeColor = Color.White
        Me.purchasecessbtn.Location = New Point(253, 396)
        Me.purchasecessbtn.Name = "purchasecessbtn"
        Me.purchasecessbtn.Size = New Size(31, 20)
        Me.purchasecessbtn.TabIndex = 633
        Me.purchasecessbtn.Text = ">>"
        Me.purchasecessbtn.UseVisualStyleBackColor = False
        '
        ' srtncessbtn
        '
        Me.srtncessbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.srtncessbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.srtncessbtn.FlatAppearance.BorderColor = Color.White
        Me.srtncessbtn.FlatAppearance.BorderSize = 0
        Me.srtncessbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.srtncessbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.srtncessbtn.FlatStyle = FlatStyle.Flat
        Me.srtncessbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.srtncessbtn.ForeColor = Color.White
        Me.srtncessbtn.Location = New Point(253, 375)
        Me.srtncessbtn.Name = "srtncessbtn"
        Me.srtncessbtn.Size = New Size(31, 20)
        Me.srtncessbtn.TabIndex = 632
        Me.srtncessbtn.Text = ">>"
        Me.srtncessbtn.UseVisualStyleBackColor = False
        '
        ' salescessbtn
        '
        Me.salescessbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.salescessbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.salescessbtn.FlatAppearance.BorderColor = Color.White
        Me.salescessbtn.FlatAppearance.BorderSize = 0
        Me.salescessbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.salescessbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.salescessbtn.FlatStyle = FlatStyle.Flat
        Me.salescessbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.salescessbtn.ForeColor = Color.White
        Me.salescessbtn.Location = New Point(253, 354)
        Me.salescessbtn.Name = "salescessbtn"
        Me.salescessbtn.Size = New Size(31, 20)
        Me.salescessbtn.TabIndex = 631
        Me.salescessbtn.Text = ">>"
        Me.salescessbtn.UseVisualStyleBackColor = False
        '
        ' Button22
        '
        Me.Button22.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button22.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button22.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button22.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button22.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button22.FlatStyle = FlatStyle.Flat
        Me.Button22.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button22.ForeColor = Color.White
        Me.Button22.Location = New Point(253, 324)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New Size(31, 20)
        Me.Button22.TabIndex = 630
        Me.Button22.TextAlign = ContentAlignment.MiddleRight
        Me.Button22.UseVisualStyleBackColor = False
        '
        ' igstprtnbtn
        '
        Me.igstprtnbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.igstprtnbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstprtnbtn.FlatAppearance.BorderColor = Color.White
        Me.igstprtnbtn.FlatAppearance.BorderSize = 0
        Me.igstprtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.igstprtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.igstprtnbtn.FlatStyle = FlatStyle.Flat
        Me.igstprtnbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstprtnbtn.ForeColor = Color.White
        Me.igstprtnbtn.Location = New Point(253, 303)
        Me.igstprtnbtn.Name = "igstprtnbtn"
        Me.igstprtnbtn.Size = New Size(31, 20)
        Me.igstprtnbtn.TabIndex = 629
        Me.igstprtnbtn.Text = ">>"
        Me.igstprtnbtn.UseVisualStyleBackColor = False
        '
        ' igstpurbtn
        '
        Me.igstpurbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.igstpurbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstpurbtn.FlatAppearance.BorderColor = Color.White
        Me.igstpurbtn.FlatAppearance.BorderSize = 0
        Me.igstpurbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.igstpurbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.igstpurbtn.FlatStyle = FlatStyle.Flat
        Me.igstpurbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstpurbtn.ForeColor = Color.White
        Me.igstpurbtn.Location = New Point(253, 282)
        Me.igstpurbtn.Name = "igstpurbtn"
        Me.igstpurbtn.Size = New Size(31, 20)
        Me.igstpurbtn.TabIndex = 628
        Me.igstpurbtn.Text = ">>"
        Me.igstpurbtn.UseVisualStyleBackColor = False
        '
        ' igstsrtnbtn
        '
        Me.igstsrtnbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.igstsrtnbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstsrtnbtn.FlatAppearance.BorderColor = Color.White
        Me.igstsrtnbtn.FlatAppearance.BorderSize = 0
        Me.igstsrtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.igstsrtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.igstsrtnbtn.FlatStyle = FlatStyle.Flat
        Me.igstsrtnbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstsrtnbtn.ForeColor = Color.White
        Me.igstsrtnbtn.Location = New Point(253, 261)
        Me.igstsrtnbtn.Name = "igstsrtnbtn"
        Me.igstsrtnbtn.Size = New Size(31, 20)
        Me.igstsrtnbtn.TabIndex = 627
        Me.igstsrtnbtn.Text = ">>"
        Me.igstsrtnbtn.UseVisualStyleBackColor = False
        '
        ' igstsalesbtn
        '
        Me.igstsalesbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.igstsalesbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstsalesbtn.FlatAppearance.BorderColor = Color.White
        Me.igstsalesbtn.FlatAppearance.BorderSize = 0
        Me.igstsalesbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.igstsalesbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.igstsalesbtn.FlatStyle = FlatStyle.Flat
        Me.igstsalesbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstsalesbtn.ForeColor = Color.White
        Me.igstsalesbtn.Location = New Point(253, 240)
        Me.igstsalesbtn.Name = "igstsalesbtn"
        Me.igstsalesbtn.Size = New Size(31, 20)
        Me.igstsalesbtn.TabIndex = 626
        Me.igstsalesbtn.Text = ">>"
        Me.igstsalesbtn.UseVisualStyleBackColor = False
        '
        ' Button14
        '
        Me.Button14.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatStyle = FlatStyle.Flat
        Me.Button14.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button14.ForeColor = Color.White
        Me.Button14.Location = New Point(253, 210)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New Size(31, 20)
        Me.Button14.TabIndex = 625
        Me.Button14.TextAlign = ContentAlignment.MiddleRight
        Me.Button14.UseVisualStyleBackColor = False
        '
        ' cgstpurrtnbtn
        '
        Me.cgstpurrtnbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.cgstpurrtnbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstpurrtnbtn.FlatAppearance.BorderColor = Color.White
        Me.cgstpurrtnbtn.FlatAppearance.BorderSize = 0
        Me.cgstpurrtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.cgstpurrtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.cgstpurrtnbtn.FlatStyle = FlatStyle.Flat
        Me.cgstpurrtnbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstpurrtnbtn.ForeColor = Color.White
        Me.cgstpurrtnbtn.Location = New Point(253, 189)
        Me.cgstpurrtnbtn.Name = "cgstpurrtnbtn"
        Me.cgstpurrtnbtn.Size = New Size(31, 20)
        Me.cgstpurrtnbtn.TabIndex = 624
        Me.cgstpurrtnbtn.Text = ">>"
        Me.cgstpurrtnbtn.UseVisualStyleBackColor = False
        '
        ' cgstpurchasebtn
        '
        Me.cgstpurchasebtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.cgstpurchasebtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstpurchasebtn.FlatAppearance.BorderColor = Color.White
        Me.cgstpurchasebtn.FlatAppearance.BorderSize = 0
        Me.cgstpurchasebtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.cgstpurchasebtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.cgstpurchasebtn.FlatStyle = FlatStyle.Flat
        Me.cgstpurchasebtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstpurchasebtn.ForeColor = Color.White
        Me.cgstpurchasebtn.Location = New Point(253, 168)
        Me.cgstpurchasebtn.Name = "cgstpurchasebtn"
        Me.cgstpurchasebtn.Size = New Size(31, 20)
        Me.cgstpurchasebtn.TabIndex = 623
        Me.cgstpurchasebtn.Text = ">>"
        Me.cgstpurchasebtn.UseVisualStyleBackColor = False
        '
        ' cgstsrtnbtn
        '
        Me.cgstsrtnbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.cgstsrtnbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstsrtnbtn.FlatAppearance.BorderColor = Color.White
        Me.cgstsrtnbtn.FlatAppearance.BorderSize = 0
        Me.cgstsrtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.cgstsrtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.cgstsrtnbtn.FlatStyle = FlatStyle.Flat
        Me.cgstsrtnbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstsrtnbtn.ForeColor = Color.White
        Me.cgstsrtnbtn.Location = New Point(253, 147)
        Me.cgstsrtnbtn.Name = "cgstsrtnbtn"
        Me.cgstsrtnbtn.Size = New Size(31, 20)
        Me.cgstsrtnbtn.TabIndex = 622
        Me.cgstsrtnbtn.Text = ">>"
        Me.cgstsrtnbtn.UseVisualStyleBackColor = False
        '
        ' cgstsalesbtn
        '
        Me.cgstsalesbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.cgstsalesbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstsalesbtn.FlatAppearance.BorderColor = Color.White
        Me.cgstsalesbtn.FlatAppearance.BorderSize = 0
        Me.cgstsalesbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.cgstsalesbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.cgstsalesbtn.FlatStyle = FlatStyle.Flat
        Me.cgstsalesbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstsalesbtn.ForeColor = Color.White
        Me.cgstsalesbtn.Location = New Point(253, 126)
        Me.cgstsalesbtn.Name = "cgstsalesbtn"
        Me.cgstsalesbtn.Size = New Size(31, 20)
        Me.cgstsalesbtn.TabIndex = 621
        Me.cgstsalesbtn.Text = ">>"
        Me.cgstsalesbtn.UseVisualStyleBackColor = False
        '
        ' Button13
        '
        Me.Button13.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatStyle = FlatStyle.Flat
        Me.Button13.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button13.ForeColor = Color.White
        Me.Button13.Location = New Point(253, 96)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New Size(31, 20)
        Me.Button13.TabIndex = 620
        Me.Button13.TextAlign = ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = False
        '
        ' sgstprtnbtn
        '
        Me.sgstprtnbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.sgstprtnbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstprtnbtn.FlatAppearance.BorderColor = Color.White
        Me.sgstprtnbtn.FlatAppearance.BorderSize = 0
        Me.sgstprtnbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.sgstprtnbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.sgstprtnbtn.FlatStyle = FlatStyle.Flat
        Me.sgstprtnbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstprtnbtn.ForeColor = Color.White
        Me.sgstprtnbtn.Location = New Point(253, 75)
        Me.sgstprtnbtn.Name = "sgstprtnbtn"
        Me.sgstprtnbtn.Size = New Size(31, 20)
        Me.sgstprtnbtn.TabIndex = 619
        Me.sgstprtnbtn.Text = ">>"
        Me.sgstprtnbtn.UseVisualStyleBackColor = False
        '
        ' sgstpurbtn
        '
        Me.sgstpurbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.sgstpurbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstpurbtn.FlatAppearance.BorderColor = Color.White
        Me.sgstpurbtn.FlatAppearance.BorderSize = 0
        Me.sgstpurbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.sgstpurbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.sgstpurbtn.FlatStyle = FlatStyle.Flat
        Me.sgstpurbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstpurbtn.ForeColor = Color.White
        Me.sgstpurbtn.Location = New Point(253, 54)
        Me.sgstpurbtn.Name = "sgstpurbtn"
        Me.sgstpurbtn.Size = New Size(31, 20)
        Me.sgstpurbtn.TabIndex = 618
        Me.sgstpurbtn.Text = ">>"
        Me.sgstpurbtn.UseVisualStyleBackColor = False
        '
        ' sgstsrtnbtn2
        '
        Me.sgstsrtnbtn2.BackColor = Color.FromArgb(0, 64, 64)
        Me.sgstsrtnbtn2.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstsrtnbtn2.FlatAppearance.BorderColor = Color.White
        Me.sgstsrtnbtn2.FlatAppearance.BorderSize = 0
        Me.sgstsrtnbtn2.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.sgstsrtnbtn2.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.sgstsrtnbtn2.FlatStyle = FlatStyle.Flat
        Me.sgstsrtnbtn2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstsrtnbtn2.ForeColor = Color.White
        Me.sgstsrtnbtn2.Location = New Point(253, 33)
        Me.sgstsrtnbtn2.Name = "sgstsrtnbtn2"
        Me.sgstsrtnbtn2.Size = New Size(31, 20)
        Me.sgstsrtnbtn2.TabIndex = 617
        Me.sgstsrtnbtn2.Text = ">>"
        Me.sgstsrtnbtn2.UseVisualStyleBackColor = False
        '
        ' totalgstpnl
        '
        Me.totalgstpnl.Controls.Add(Me.Button8)
        Me.totalgstpnl.Controls.Add(Me.grosstotal)
        Me.totalgstpnl.Controls.Add(Me.Button86)
        Me.totalgstpnl.Controls.Add(Me.taxabletotal)
        Me.totalgstpnl.Controls.Add(Me.Button88)
        Me.totalgstpnl.Controls.Add(Me.disccounttotal)
        Me.totalgstpnl.Controls.Add(Me.Button94)
        Me.totalgstpnl.Controls.Add(Me.sgst2)
        Me.totalgstpnl.Controls.Add(Me.Button92)
        Me.totalgstpnl.Controls.Add(Me.igst2)
        Me.totalgstpnl.Controls.Add(Me.Button90)
        Me.totalgstpnl.Controls.Add(Me.cgst2)
        Me.totalgstpnl.Controls.Add(Me.Button96)
        Me.totalgstpnl.Controls.Add(Me.cess2)
        Me.totalgstpnl.Controls.Add(Me.Button98)
        Me.totalgstpnl.Controls.Add(Me.totalgst2)
        Me.totalgstpnl.Location = New Point(909, 483)
        Me.totalgstpnl.Name = "totalgstpnl"
        Me.totalgstpnl.Size = New Size(372, 93)
        Me.totalgstpnl.TabIndex = 613
        '
        ' Button8
        '
        Me.Button8.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatStyle = FlatStyle.Flat
        Me.Button8.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button8.ForeColor = Color.White
        Me.Button8.Location = New Point(3, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New Size(76, 20)
        Me.Button8.TabIndex = 568
        Me.Button8.Text = "Gross"
        Me.Button8.TextAlign = ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        ' grosstotal
        '
        Me.grosstotal.BackColor = Color.DarkSlateGray
        Me.grosstotal.BackgroundImageLayout = ImageLayout.Stretch
        Me.grosstotal.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.grosstotal.FlatAppearance.BorderSize = 0
        Me.grosstotal.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.grosstotal.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.grosstotal.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.grosstotal.FlatStyle = FlatStyle.Flat
        Me.grosstotal.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.grosstotal.ForeColor = Color.White
        Me.grosstotal.Location = New Point(79, 3)
        Me.grosstotal.Name = "grosstotal"
        Me.grosstotal.Size = New Size(102, 20)
        Me.grosstotal.TabIndex = 569
        Me.grosstotal.Text = "0"
        Me.grosstotal.TextAlign = ContentAlignment.MiddleRight
        Me.grosstotal.UseVisualStyleBackColor = False
        '
        ' Button86
        '
        Me.Button86.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button86.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button86.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button86.FlatAppearance.BorderSize = 0
        Me.Button86.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button86.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button86.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button86.FlatStyle = FlatStyle.Flat
        Me.Button86.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button86.ForeColor = Color.White
        Me.Button86.Location = New Point(3, 45)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New Size(76, 21)
        Me.Button86.TabIndex = 570
        Me.Button86.Text = "Taxable"
        Me.Button86.TextAlign = ContentAlignment.MiddleLeft
        Me.Button86.UseVisualStyleBackColor = False
        '
        ' taxabletotal
        '
        Me.taxabletotal.BackColor = Color.DarkSlateGray
        Me.taxabletotal.BackgroundImageLayout = ImageLayout.Stretch
        Me.taxabletotal.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.taxabletotal.FlatAppearance.BorderSize = 0
        Me.taxabletotal.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.taxabletotal.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.taxabletotal.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.taxabletotal.FlatStyle = FlatStyle.Flat
        Me.taxabletotal.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.taxabletotal.ForeColor = Color.White
        Me.taxabletotal.Location = New Point(79, 45)
        Me.taxabletotal.Name = "taxabletotal"
        Me.taxabletotal.Size = New Size(102, 21)
        Me.taxabletotal.TabIndex = 571
        Me.taxabletotal.Text = "0"
        Me.taxabletotal.TextAlign = ContentAlignment.MiddleRight
        Me.taxabletotal.UseVisualStyleBackColor = False
        '
        ' Button88
        '
        Me.Button88.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button88.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button88.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button88.FlatAppearance.BorderSize = 0
        Me.Button88.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button88.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button88.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button88.FlatStyle = FlatStyle.Flat
        Me.Button88.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button88.ForeColor = Color.White
        Me.Button88.Location = New Point(3, 24)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New Size(76, 20)
        Me.Button88.TabIndex = 572
        Me.Button88.Text = "Discount"
        Me.Button88.TextAlign = ContentAlignment.MiddleLeft
        Me.Button88.UseVisualStyleBackColor = False
        '
        ' disccounttotal
        '
        Me.disccounttotal.BackColor = Color.DarkSlateGray
        Me.disccounttotal.BackgroundImageLayout = ImageLayout.Stretch
        Me.disccounttotal.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.disccounttotal.FlatAppearance.BorderSize = 0
        Me.disccounttotal.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.disccounttotal.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.disccounttotal.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.disccounttotal.FlatStyle = FlatStyle.Flat
        Me.disccounttotal.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.disccounttotal.ForeColor = Color.White
        Me.disccounttotal.Location = New Point(79, 24)
        Me.disccounttotal.Name = "disccounttotal"
        Me.disccounttotal.Size = New Size(102, 20)
        Me.disccounttotal.TabIndex = 573
        Me.disccounttotal.Text = "0"
        Me.disccounttotal.TextAlign = ContentAlignment.MiddleRight
        Me.disccounttotal.UseVisualStyleBackColor = False
        '
        ' Button94
        '
        Me.Button94.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button94.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button94.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button94.FlatAppearance.BorderSize = 0
        Me.Button94.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button94.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button94.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button94.FlatStyle = FlatStyle.Flat
        Me.Button94.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button94.ForeColor = Color.White
        Me.Button94.Location = New Point(191, 3)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New Size(76, 20)
        Me.Button94.TabIndex = 574
        Me.Button94.Text = "S - GST"
        Me.Button94.TextAlign = ContentAlignment.MiddleLeft
        Me.Button94.UseVisualStyleBackColor = False
        '
        ' sgst2
        '
        Me.sgst2.BackColor = Color.DarkSlateGray
        Me.sgst2.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgst2.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.sgst2.FlatAppearance.BorderSize = 0
        Me.sgst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.sgst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.sgst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.sgst2.FlatStyle = FlatStyle.Flat
        Me.sgst2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgst2.ForeColor = Color.White
        Me.sgst2.Location = New Point(267, 3)
        Me.sgst2.Name = "sgst2"
        Me.sgst2.Size = New Size(102, 20)
        Me.sgst2.TabIndex = 575
        Me.sgst2.Text = "0"
        Me.sgst2.TextAlign = ContentAlignment.MiddleRight
        Me.sgst2.UseVisualStyleBackColor = False
        '
        ' Button92
        '
        Me.Button92.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button92.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button92.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button92.FlatAppearance.BorderSize = 0
        Me.Button92.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button92.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button92.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button92.FlatStyle = FlatStyle.Flat
        Me.Button92.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button92.ForeColor = Color.White
        Me.Button92.Location = New Point(191, 45)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New Size(76, 20)
        Me.Button92.TabIndex = 576
        Me.Button92.Text = "I - GST"
        Me.Button92.TextAlign = ContentAlignment.MiddleLeft
        Me.Button92.UseVisualStyleBackColor = False
        '
        ' igst2
        '
        Me.igst2.BackColor = Color.DarkSlateGray
        Me.igst2.BackgroundImageLayout = ImageLayout.Stretch
        Me.igst2.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.igst2.FlatAppearance.BorderSize = 0
        Me.igst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.igst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.igst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.igst2.FlatStyle = FlatStyle.Flat
        Me.igst2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igst2.ForeColor = Color.White
        Me.igst2.Location = New Point(267, 45)
        Me.igst2.Name = "igst2"
        Me.igst2.Size = New Size(102, 20)
        Me.igst2.TabIndex = 577
        Me.igst2.Text = "0"
        Me.igst2.TextAlign = ContentAlignment.MiddleRight
        Me.igst2.UseVisualStyleBackColor = False
        '
        ' Button90
        '
        Me.Button90.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button90.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button90.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button90.FlatAppearance.BorderSize = 0
        Me.Button90.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button90.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button90.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button90.FlatStyle = FlatStyle.Flat
        Me.Button90.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button90.ForeColor = Color.White
        Me.Button90.Location = New Point(191, 24)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New Size(76, 20)
        Me.Button90.TabIndex = 578
        Me.Button90.Text = "C - GST"
        Me.Button90.TextAlign = ContentAlignment.MiddleLeft
        Me.Button90.UseVisualStyleBackColor = False
        '
        ' cgst2
        '
        Me.cgst2.BackColor = Color.DarkSlateGray
        Me.cgst2.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgst2.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cgst2.FlatAppearance.BorderSize = 0
        Me.cgst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cgst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cgst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cgst2.FlatStyle = FlatStyle.Flat
        Me.cgst2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgst2.ForeColor = Color.White
        Me.cgst2.Location = New Point(267, 24)
        Me.cgst2.Name = "cgst2"
        Me.cgst2.Size = New Size(102, 20)
        Me.cgst2.TabIndex = 579
        Me.cgst2.Text = "0"
        Me.cgst2.TextAlign = ContentAlignment.MiddleRight
        Me.cgst2.UseVisualStyleBackColor = False
        '
        ' Button96
        '
        Me.Button96.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button96.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button96.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button96.FlatAppearance.BorderSize = 0
        Me.Button96.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button96.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button96.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button96.FlatStyle = FlatStyle.Flat
        Me.Button96.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button96.ForeColor = Color.White
        Me.Button96.Location = New Point(191, 66)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New Size(76, 20)
        Me.Button96.TabIndex = 580
        Me.Button96.Text = "Cess"
        Me.Button96.TextAlign = ContentAlignment.MiddleLeft
        Me.Button96.UseVisualStyleBackColor = False
        '
        ' cess2
        '
        Me.cess2.BackColor = Color.DarkSlateGray
        Me.cess2.BackgroundImageLayout = ImageLayout.Stretch
        Me.cess2.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cess2.FlatAppearance.BorderSize = 0
        Me.cess2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cess2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cess2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cess2.FlatStyle = FlatStyle.Flat
        Me.cess2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cess2.ForeColor = Color.White
        Me.cess2.Location = New Point(267, 66)
        Me.cess2.Name = "cess2"
        Me.cess2.Size = New Size(102, 20)
        Me.cess2.TabIndex = 581
        Me.cess2.Text = "0"
        Me.cess2.TextAlign = ContentAlignment.MiddleRight
        Me.cess2.UseVisualStyleBackColor = False
        '
        ' Button98
        '
        Me.Button98.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button98.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button98.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button98.FlatAppearance.BorderSize = 0
        Me.Button98.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button98.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button98.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button98.FlatStyle = FlatStyle.Flat
        Me.Button98.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button98.ForeColor = Color.White
        Me.Button98.Location = New Point(3, 67)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New Size(76, 21)
        Me.Button98.TabIndex = 582
        Me.Button98.Text = "Total GST"
        Me.Button98.TextAlign = ContentAlignment.MiddleLeft
        Me.Button98.UseVisualStyleBackColor = False
        '
        ' totalgst2
        '
        Me.totalgst2.BackColor = Color.DarkSlateGray
        Me.totalgst2.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalgst2.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.totalgst2.FlatAppearance.BorderSize = 0
        Me.totalgst2.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.totalgst2.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.totalgst2.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.totalgst2.FlatStyle = FlatStyle.Flat
        Me.totalgst2.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalgst2.ForeColor = Color.White
        Me.totalgst2.Location = New Point(79, 67)
        Me.totalgst2.Name = "totalgst2"
        Me.totalgst2.Size = New Size(102, 21)
        Me.totalgst2.TabIndex = 583
        Me.totalgst2.Text = "0"
        Me.totalgst2.TextAlign = ContentAlignment.MiddleRight
        Me.totalgst2.UseVisualStyleBackColor = False
        '
        ' sgstsalesbtn
        '
        Me.sgstsalesbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.sgstsalesbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstsalesbtn.FlatAppearance.BorderColor = Color.White
        Me.sgstsalesbtn.FlatAppearance.BorderSize = 0
        Me.sgstsalesbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.sgstsalesbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.sgstsalesbtn.FlatStyle = FlatStyle.Flat
        Me.sgstsalesbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstsalesbtn.ForeColor = Color.White
        Me.sgstsalesbtn.Location = New Point(253, 12)
        Me.sgstsalesbtn.Name = "sgstsalesbtn"
        Me.sgstsalesbtn.Size = New Size(31, 20)
        Me.sgstsalesbtn.TabIndex = 584
        Me.sgstsalesbtn.Text = ">>"
        Me.sgstsalesbtn.UseVisualStyleBackColor = False
        '
        ' sgstpurchase
        '
        Me.sgstpurchase.BackColor = Color.DarkSlateGray
        Me.sgstpurchase.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.sgstpurchase.FlatAppearance.BorderSize = 0
        Me.sgstpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.sgstpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.sgstpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.sgstpurchase.FlatStyle = FlatStyle.Flat
        Me.sgstpurchase.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstpurchase.ForeColor = Color.White
        Me.sgstpurchase.Location = New Point(150, 54)
        Me.sgstpurchase.Name = "sgstpurchase"
        Me.sgstpurchase.Size = New Size(103, 20)
        Me.sgstpurchase.TabIndex = 474
        Me.sgstpurchase.Text = "0"
        Me.sgstpurchase.TextAlign = ContentAlignment.MiddleRight
        Me.sgstpurchase.UseVisualStyleBackColor = False
        '
        ' Button45
        '
        Me.Button45.BackColor = Color.DarkSlateGray
        Me.Button45.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button45.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button45.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button45.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button45.FlatStyle = FlatStyle.Flat
        Me.Button45.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button45.ForeColor = Color.White
        Me.Button45.Location = New Point(62, 261)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New Size(88, 20)
        Me.Button45.TabIndex = 531
        Me.Button45.Text = "Sales Rtn"
        Me.Button45.TextAlign = ContentAlignment.MiddleLeft
        Me.Button45.UseVisualStyleBackColor = False
        '
        ' Button4
        '
        Me.Button4.BackColor = Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button4.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button4.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button4.FlatStyle = FlatStyle.Flat
        Me.Button4.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button4.ForeColor = Color.White
        Me.Button4.Location = New Point(62, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New Size(88, 20)
        Me.Button4.TabIndex = 475
        Me.Button4.Text = "Sales"
        Me.Button4.TextAlign = ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        ' igstrtn
        '
        Me.igstrtn.BackColor = Color.DarkSlateGray
        Me.igstrtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstrtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.igstrtn.FlatAppearance.BorderSize = 0
        Me.igstrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.igstrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.igstrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.igstrtn.FlatStyle = FlatStyle.Flat
        Me.igstrtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstrtn.ForeColor = Color.White
        Me.igstrtn.Location = New Point(150, 261)
        Me.igstrtn.Name = "igstrtn"
        Me.igstrtn.Size = New Size(103, 20)
        Me.igstrtn.TabIndex = 530
        Me.igstrtn.Text = "0"
        Me.igstrtn.TextAlign = ContentAlignment.MiddleRight
        Me.igstrtn.UseVisualStyleBackColor = False
        '
        ' igstprtn
        '
        Me.igstprtn.BackColor = Color.DarkSlateGray
        Me.igstprtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstprtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.igstprtn.FlatAppearance.BorderSize = 0
        Me.igstprtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.igstprtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.igstprtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.igstprtn.FlatStyle = FlatStyle.Flat
        Me.igstprtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstprtn.ForeColor = Color.White
        Me.igstprtn.Location = New Point(150, 303)
        Me.igstprtn.Name = "igstprtn"
        Me.igstprtn.Size = New Size(103, 20)
        Me.igstprtn.TabIndex = 532
        Me.igstprtn.Text = "0"
        Me.igstprtn.TextAlign = ContentAlignment.MiddleRight
        Me.igstprtn.UseVisualStyleBackColor = False
        '
        ' Button3
        '
        Me.Button3.BackColor = Color.DarkSlateGray
        Me.Button3.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button3.FlatStyle = FlatStyle.Flat
        Me.Button3.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button3.ForeColor = Color.White
        Me.Button3.Location = New Point(62, 54)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New Size(88, 20)
        Me.Button3.TabIndex = 476
        Me.Button3.Text = "Purchase"
        Me.Button3.TextAlign = ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        ' igstpay
        '
        Me.igstpay.BackColor = Color.FromArgb(0, 64, 64)
        Me.igstpay.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstpay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.igstpay.FlatAppearance.BorderSize = 0
        Me.igstpay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.igstpay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.igstpay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.igstpay.FlatStyle = FlatStyle.Flat
        Me.igstpay.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstpay.ForeColor = Color.White
        Me.igstpay.Location = New Point(150, 324)
        Me.igstpay.Name = "igstpay"
        Me.igstpay.Size = New Size(103, 20)
        Me.igstpay.TabIndex = 529
        Me.igstpay.Text = "0"
        Me.igstpay.TextAlign = ContentAlignment.MiddleRight
        Me.igstpay.UseVisualStyleBackColor = False
        '
        ' Button43
        '
        Me.Button43.BackColor = Color.DarkSlateGray
        Me.Button43.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button43.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button43.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button43.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button43.FlatStyle = FlatStyle.Flat
        Me.Button43.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button43.ForeColor = Color.White
        Me.Button43.Location = New Point(62, 303)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New Size(88, 20)
        Me.Button43.TabIndex = 533
        Me.Button43.Text = "Purchase Rtn"
        Me.Button43.TextAlign = ContentAlignment.MiddleLeft
        Me.Button43.UseVisualStyleBackColor = False
        '
        ' Button5
        '
        Me.Button5.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button5.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button5.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button5.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button5.FlatStyle = FlatStyle.Flat
        Me.Button5.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button5.ForeColor = Color.White
        Me.Button5.Location = New Point(62, 96)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New Size(88, 20)
        Me.Button5.TabIndex = 477
        Me.Button5.Text = "S - GST Payable"
        Me.Button5.TextAlign = ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        ' Button48
        '
        Me.Button48.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button48.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button48.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button48.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button48.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button48.FlatStyle = FlatStyle.Flat
        Me.Button48.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button48.ForeColor = Color.White
        Me.Button48.Location = New Point(62, 324)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New Size(88, 20)
        Me.Button48.TabIndex = 528
        Me.Button48.Text = "I-GST Payable"
        Me.Button48.TextAlign = ContentAlignment.MiddleLeft
        Me.Button48.UseVisualStyleBackColor = False
        '
        ' Button73
        '
        Me.Button73.BackColor = Color.DarkSlateGray
        Me.Button73.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button73.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button73.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button73.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button73.FlatStyle = FlatStyle.Flat
        Me.Button73.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button73.ForeColor = Color.White
        Me.Button73.Location = New Point(62, 532)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New Size(88, 20)
        Me.Button73.TabIndex = 563
        Me.Button73.Text = "Purchase Rtn"
        Me.Button73.TextAlign = ContentAlignment.MiddleLeft
        Me.Button73.UseVisualStyleBackColor = False
        '
        ' sgstpayable
        '
        Me.sgstpayable.BackColor = Color.FromArgb(0, 64, 64)
        Me.sgstpayable.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstpayable.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.sgstpayable.FlatAppearance.BorderSize = 0
        Me.sgstpayable.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.sgstpayable.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.sgstpayable.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.sgstpayable.FlatStyle = FlatStyle.Flat
        Me.sgstpayable.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstpayable.ForeColor = Color.White
        Me.sgstpayable.Location = New Point(150, 96)
        Me.sgstpayable.Name = "sgstpayable"
        Me.sgstpayable.Size = New Size(103, 20)
        Me.sgstpayable.TabIndex = 478
        Me.sgstpayable.Text = "0"
        Me.sgstpayable.TextAlign = ContentAlignment.MiddleRight
        Me.sgstpayable.UseVisualStyleBackColor = False
        '
        ' Button49
        '
        Me.Button49.BackColor = Color.DarkSlateGray
        Me.Button49.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button49.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button49.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button49.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button49.FlatStyle = FlatStyle.Flat
        Me.Button49.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button49.ForeColor = Color.White
        Me.Button49.Location = New Point(62, 282)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New Size(88, 20)
        Me.Button49.TabIndex = 527
        Me.Button49.Text = "Purchase"
        Me.Button49.TextAlign = ContentAlignment.MiddleLeft
        Me.Button49.UseVisualStyleBackColor = False
        '
        ' totalprtn
        '
        Me.totalprtn.BackColor = Color.DarkSlateGray
        Me.totalprtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalprtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.totalprtn.FlatAppearance.BorderSize = 0
        Me.totalprtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.totalprtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.totalprtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.totalprtn.FlatStyle = FlatStyle.Flat
        Me.totalprtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalprtn.ForeColor = Color.White
        Me.totalprtn.Location = New Point(150, 532)
        Me.totalprtn.Name = "totalprtn"
        Me.totalprtn.Size = New Size(103, 20)
        Me.totalprtn.TabIndex = 562
        Me.totalprtn.Text = "0"
        Me.totalprtn.TextAlign = ContentAlignment.MiddleRight
        Me.totalprtn.UseVisualStyleBackColor = False
        '
        ' sgstsrtn
        '
        Me.sgstsrtn.BackColor = Color.DarkSlateGray
        Me.sgstsrtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstsrtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.sgstsrtn.FlatAppearance.BorderSize = 0
        Me.sgstsrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.sgstsrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.sgstsrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.sgstsrtn.FlatStyle = FlatStyle.Flat
        Me.sgstsrtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstsrtn.ForeColor = Color.White
        Me.sgstsrtn.Location = New Point(150, 33)
        Me.sgstsrtn.Name = "sgstsrtn"
        Me.sgstsrtn.Size = New Size(103, 20)
        Me.sgstsrtn.TabIndex = 500
        Me.sgstsrtn.Text = "0"
        Me.sgstsrtn.TextAlign = ContentAlignment.MiddleRight
        Me.sgstsrtn.UseVisualStyleBackColor = False
        '
        ' Button50
        '
        Me.Button50.BackColor = Color.DarkSlateGray
        Me.Button50.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button50.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button50.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button50.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button50.FlatStyle = FlatStyle.Flat
        Me.Button50.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button50.ForeColor = Color.White
        Me.Button50.Location = New Point(62, 240)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New Size(88, 20)
        Me.Button50.TabIndex = 526
        Me.Button50.Text = "Sales"
        Me.Button50.TextAlign = ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        '
        ' Button75
        '
        Me.Button75.BackColor = Color.DarkSlateGray
        Me.Button75.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button75.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button75.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button75.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button75.FlatStyle = FlatStyle.Flat
        Me.Button75.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button75.ForeColor = Color.White
        Me.Button75.Location = New Point(62, 490)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New Size(88, 20)
        Me.Button75.TabIndex = 561
        Me.Button75.Text = "Sales Rtn"
        Me.Button75.TextAlign = ContentAlignment.MiddleLeft
        Me.Button75.UseVisualStyleBackColor = False
        '
        ' Button37
        '
        Me.Button37.BackColor = Color.DarkSlateGray
        Me.Button37.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button37.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button37.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button37.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button37.FlatStyle = FlatStyle.Flat
        Me.Button37.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button37.ForeColor = Color.White
        Me.Button37.Location = New Point(62, 33)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New Size(88, 20)
        Me.Button37.TabIndex = 501
        Me.Button37.Text = "Sales Rtn"
        Me.Button37.TextAlign = ContentAlignment.MiddleLeft
        Me.Button37.UseVisualStyleBackColor = False
        '
        ' igstpurchase
        '
        Me.igstpurchase.BackColor = Color.DarkSlateGray
        Me.igstpurchase.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.igstpurchase.FlatAppearance.BorderSize = 0
        Me.igstpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.igstpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.igstpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.igstpurchase.FlatStyle = FlatStyle.Flat
        Me.igstpurchase.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstpurchase.ForeColor = Color.White
        Me.igstpurchase.Location = New Point(150, 282)
        Me.igstpurchase.Name = "igstpurchase"
        Me.igstpurchase.Size = New Size(103, 20)
        Me.igstpurchase.TabIndex = 525
        Me.igstpurchase.Text = "0"
        Me.igstpurchase.TextAlign = ContentAlignment.MiddleRight
        Me.igstpurchase.UseVisualStyleBackColor = False
        '
        ' totalsrtn
        '
        Me.totalsrtn.BackColor = Color.DarkSlateGray
        Me.totalsrtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalsrtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.totalsrtn.FlatAppearance.BorderSize = 0
        Me.totalsrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.totalsrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.totalsrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.totalsrtn.FlatStyle = FlatStyle.Flat
        Me.totalsrtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalsrtn.ForeColor = Color.White
        Me.totalsrtn.Location = New Point(150, 490)
        Me.totalsrtn.Name = "totalsrtn"
        Me.totalsrtn.Size = New Size(103, 20)
        Me.totalsrtn.TabIndex = 560
        Me.totalsrtn.Text = "0"
        Me.totalsrtn.TextAlign = ContentAlignment.MiddleRight
        Me.totalsrtn.UseVisualStyleBackColor = False
        '
        ' sgstpurrtn
        '
        Me.sgstpurrtn.BackColor = Color.DarkSlateGray
        Me.sgstpurrtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.sgstpurrtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.sgstpurrtn.FlatAppearance.BorderSize = 0
        Me.sgstpurrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.sgstpurrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.sgstpurrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.sgstpurrtn.FlatStyle = FlatStyle.Flat
        Me.sgstpurrtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.sgstpurrtn.ForeColor = Color.White
        Me.sgstpurrtn.Location = New Point(150, 75)
        Me.sgstpurrtn.Name = "sgstpurrtn"
        Me.sgstpurrtn.Size = New Size(103, 20)
        Me.sgstpurrtn.TabIndex = 502
        Me.sgstpurrtn.Text = "0"
        Me.sgstpurrtn.TextAlign = ContentAlignment.MiddleRight
        Me.sgstpurrtn.UseVisualStyleBackColor = False
        '
        ' igstgenbtn
        '
        Me.igstgenbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.igstgenbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.igstgenbtn.FlatAppearance.BorderSize = 0
        Me.igstgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.igstgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.igstgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.igstgenbtn.FlatStyle = FlatStyle.Flat
        Me.igstgenbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstgenbtn.ForeColor = Color.White
        Me.igstgenbtn.Location = New Point(5, 240)
        Me.igstgenbtn.Name = "igstgenbtn"
        Me.igstgenbtn.Size = New Size(56, 104)
        Me.igstgenbtn.TabIndex = 524
        Me.igstgenbtn.Text = "I - GST"
        Me.igstgenbtn.TextAlign = ContentAlignment.MiddleLeft
        Me.igstgenbtn.UseVisualStyleBackColor = False
        '
        ' totalpay
        '
        Me.totalpay.BackColor = Color.FromArgb(0, 64, 64)
        Me.totalpay.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalpay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.totalpay.FlatAppearance.BorderSize = 0
        Me.totalpay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.totalpay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.totalpay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.totalpay.FlatStyle = FlatStyle.Flat
        Me.totalpay.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalpay.ForeColor = Color.White
        Me.totalpay.Location = New Point(150, 553)
        Me.totalpay.Name = "totalpay"
        Me.totalpay.Size = New Size(103, 20)
        Me.totalpay.TabIndex = 559
        Me.totalpay.Text = "0"
        Me.totalpay.TextAlign = ContentAlignment.MiddleRight
        Me.totalpay.UseVisualStyleBackColor = False
        '
        ' cesssales
        '
        Me.cesssales.BackColor = Color.DarkSlateGray
        Me.cesssales.BackgroundImageLayout = ImageLayout.Stretch
        Me.cesssales.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cesssales.FlatAppearance.BorderSize = 0
        Me.cesssales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cesssales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cesssales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cesssales.FlatStyle = FlatStyle.Flat
        Me.cesssales.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cesssales.ForeColor = Color.White
        Me.cesssales.Location = New Point(150, 354)
        Me.cesssales.Name = "cesssales"
        Me.cesssales.Size = New Size(103, 20)
        Me.cesssales.TabIndex = 538
        Me.cesssales.Text = "0"
        Me.cesssales.TextAlign = ContentAlignment.MiddleRight
        Me.cesssales.UseVisualStyleBackColor = False
        '
        ' Button39
        '
        Me.Button39.BackColor = Color.DarkSlateGray
        Me.Button39.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button39.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button39.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button39.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button39.FlatStyle = FlatStyle.Flat
        Me.Button39.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button39.ForeColor = Color.White
        Me.Button39.Location = New Point(62, 75)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New Size(88, 20)
        Me.Button39.TabIndex = 503
        Me.Button39.Text = "Purchase Rtn"
        Me.Button39.TextAlign = ContentAlignment.MiddleLeft
        Me.Button39.UseVisualStyleBackColor = False
        '
        ' igstsales
        '
        Me.igstsales.BackColor = Color.DarkSlateGray
        Me.igstsales.BackgroundImageLayout = ImageLayout.Stretch
        Me.igstsales.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.igstsales.FlatAppearance.BorderSize = 0
        Me.igstsales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.igstsales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.igstsales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.igstsales.FlatStyle = FlatStyle.Flat
        Me.igstsales.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.igstsales.ForeColor = Color.White
        Me.igstsales.Location = New Point(150, 240)
        Me.igstsales.Name = "igstsales"
        Me.igstsales.Size = New Size(103, 20)
        Me.igstsales.TabIndex = 523
        Me.igstsales.Text = "0"
        Me.igstsales.TextAlign = ContentAlignment.MiddleRight
        Me.igstsales.UseVisualStyleBackColor = False
        '
        ' Button79
        '
        Me.Button79.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button79.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button79.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button79.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button79.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button79.FlatStyle = FlatStyle.Flat
        Me.Button79.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button79.ForeColor = Color.White
        Me.Button79.Location = New Point(62, 553)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New Size(88, 20)
        Me.Button79.TabIndex = 558
        Me.Button79.Text = "GST Payable"
        Me.Button79.TextAlign = ContentAlignment.MiddleLeft
        Me.Button79.UseVisualStyleBackColor = False
        '
        ' cessgenbtn
        '
        Me.cessgenbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.cessgenbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cessgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.cessgenbtn.FlatAppearance.BorderSize = 0
        Me.cessgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.cessgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.cessgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.cessgenbtn.FlatStyle = FlatStyle.Flat
        Me.cessgenbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cessgenbtn.ForeColor = Color.White
        Me.cessgenbtn.Location = New Point(5, 354)
        Me.cessgenbtn.Name = "cessgenbtn"
        Me.cessgenbtn.Size = New Size(56, 104)
        Me.cessgenbtn.TabIndex = 539
        Me.cessgenbtn.Text = "Cess"
        Me.cessgenbtn.TextAlign = ContentAlignment.MiddleLeft
        Me.cessgenbtn.UseVisualStyleBackColor = False
        '
        ' Button80
        '
        Me.Button80.BackColor = Color.DarkSlateGray
        Me.Button80.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button80.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button80.FlatAppearance.BorderSize = 0
        Me.Button80.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button80.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button80.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button80.FlatStyle = FlatStyle.Flat
        Me.Button80.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button80.ForeColor = Color.White
        Me.Button80.Location = New Point(62, 511)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New Size(88, 20)
        Me.Button80.TabIndex = 557
        Me.Button80.Text = "Purchase"
        Me.Button80.TextAlign = ContentAlignment.MiddleLeft
        Me.Button80.UseVisualStyleBackColor = False
        '
        ' cesspurchase
        '
        Me.cesspurchase.BackColor = Color.DarkSlateGray
        Me.cesspurchase.BackgroundImageLayout = ImageLayout.Stretch
        Me.cesspurchase.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cesspurchase.FlatAppearance.BorderSize = 0
        Me.cesspurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cesspurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cesspurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cesspurchase.FlatStyle = FlatStyle.Flat
        Me.cesspurchase.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cesspurchase.ForeColor = Color.White
        Me.cesspurchase.Location = New Point(150, 396)
        Me.cesspurchase.Name = "cesspurchase"
        Me.cesspurchase.Size = New Size(103, 20)
        Me.cesspurchase.TabIndex = 540
        Me.cesspurchase.Text = "0"
        Me.cesspurchase.TextAlign = ContentAlignment.MiddleRight
        Me.cesspurchase.UseVisualStyleBackColor = False
        '
        ' Button81
        '
        Me.Button81.BackColor = Color.DarkSlateGray
        Me.Button81.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button81.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button81.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button81.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button81.FlatStyle = FlatStyle.Flat
        Me.Button81.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button81.ForeColor = Color.White
        Me.Button81.Location = New Point(62, 469)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New Size(88, 20)
        Me.Button81.TabIndex = 556
        Me.Button81.Text = "Sales"
        Me.Button81.TextAlign = ContentAlignment.MiddleLeft
        Me.Button81.UseVisualStyleBackColor = False
        '
        ' Button65
        '
        Me.Button65.BackColor = Color.DarkSlateGray
        Me.Button65.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button65.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button65.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button65.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button65.FlatStyle = FlatStyle.Flat
        Me.Button65.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button65.ForeColor = Color.White
        Me.Button65.Location = New Point(62, 354)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New Size(88, 20)
        Me.Button65.TabIndex = 541
        Me.Button65.Text = "Sales"
        Me.Button65.TextAlign = ContentAlignment.MiddleLeft
        Me.Button65.UseVisualStyleBackColor = False
        '
        ' totalpurchase
        '
        Me.totalpurchase.BackColor = Color.DarkSlateGray
        Me.totalpurchase.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.totalpurchase.FlatAppearance.BorderSize = 0
        Me.totalpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.totalpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.totalpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.totalpurchase.FlatStyle = FlatStyle.Flat
        Me.totalpurchase.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalpurchase.ForeColor = Color.White
        Me.totalpurchase.Location = New Point(150, 511)
        Me.totalpurchase.Name = "totalpurchase"
        Me.totalpurchase.Size = New Size(103, 20)
        Me.totalpurchase.TabIndex = 555
        Me.totalpurchase.Text = "0"
        Me.totalpurchase.TextAlign = ContentAlignment.MiddleRight
        Me.totalpurchase.UseVisualStyleBackColor = False
        '
        ' Button64
        '
        Me.Button64.BackColor = Color.DarkSlateGray
        Me.Button64.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button64.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button64.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button64.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button64.FlatStyle = FlatStyle.Flat
        Me.Button64.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button64.ForeColor = Color.White
        Me.Button64.Location = New Point(62, 396)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New Size(88, 20)
        Me.Button64.TabIndex = 542
        Me.Button64.Text = "Purchase"
        Me.Button64.TextAlign = ContentAlignment.MiddleLeft
        Me.Button64.UseVisualStyleBackColor = False
        '
        ' totalgenbtn
        '
        Me.totalgenbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.totalgenbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.totalgenbtn.FlatAppearance.BorderSize = 0
        Me.totalgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.totalgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.totalgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.totalgenbtn.FlatStyle = FlatStyle.Flat
        Me.totalgenbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalgenbtn.ForeColor = Color.White
        Me.totalgenbtn.Location = New Point(5, 469)
        Me.totalgenbtn.Name = "totalgenbtn"
        Me.totalgenbtn.Size = New Size(56, 104)
        Me.totalgenbtn.TabIndex = 554
        Me.totalgenbtn.Text = "Total"
        Me.totalgenbtn.TextAlign = ContentAlignment.MiddleLeft
        Me.totalgenbtn.UseVisualStyleBackColor = False
        '
        ' Button63
        '
        Me.Button63.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button63.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button63.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button63.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button63.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button63.FlatStyle = FlatStyle.Flat
        Me.Button63.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button63.ForeColor = Color.White
        Me.Button63.Location = New Point(62, 438)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New Size(88, 20)
        Me.Button63.TabIndex = 543
        Me.Button63.Text = "Cess Payable"
        Me.Button63.TextAlign = ContentAlignment.MiddleLeft
        Me.Button63.UseVisualStyleBackColor = False
        '
        ' cgstsales
        '
        Me.cgstsales.BackColor = Color.DarkSlateGray
        Me.cgstsales.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstsales.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cgstsales.FlatAppearance.BorderSize = 0
        Me.cgstsales.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cgstsales.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cgstsales.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cgstsales.FlatStyle = FlatStyle.Flat
        Me.cgstsales.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstsales.ForeColor = Color.White
        Me.cgstsales.Location = New Point(150, 126)
        Me.cgstsales.Name = "cgstsales"
        Me.cgstsales.Size = New Size(103, 20)
        Me.cgstsales.TabIndex = 508
        Me.cgstsales.Text = "0"
        Me.cgstsales.TextAlign = ContentAlignment.MiddleRight
        Me.cgstsales.UseVisualStyleBackColor = False
        '
        ' Button18
        '
        Me.Button18.BackColor = Color.DarkSlateGray
        Me.Button18.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button18.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button18.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button18.FlatStyle = FlatStyle.Flat
        Me.Button18.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button18.ForeColor = Color.White
        Me.Button18.Location = New Point(62, 189)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New Size(88, 20)
        Me.Button18.TabIndex = 518
        Me.Button18.Text = "Purchase Rtn"
        Me.Button18.TextAlign = ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        ' totalgst
        '
        Me.totalgst.BackColor = Color.DarkSlateGray
        Me.totalgst.BackgroundImageLayout = ImageLayout.Stretch
        Me.totalgst.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.totalgst.FlatAppearance.BorderSize = 0
        Me.totalgst.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.totalgst.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.totalgst.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.totalgst.FlatStyle = FlatStyle.Flat
        Me.totalgst.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.totalgst.ForeColor = Color.White
        Me.totalgst.Location = New Point(150, 469)
        Me.totalgst.Name = "totalgst"
        Me.totalgst.Size = New Size(103, 20)
        Me.totalgst.TabIndex = 553
        Me.totalgst.Text = "0"
        Me.totalgst.TextAlign = ContentAlignment.MiddleRight
        Me.totalgst.UseVisualStyleBackColor = False
        '
        ' cesspay
        '
        Me.cesspay.BackColor = Color.FromArgb(0, 64, 64)
        Me.cesspay.BackgroundImageLayout = ImageLayout.Stretch
        Me.cesspay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.cesspay.FlatAppearance.BorderSize = 0
        Me.cesspay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.cesspay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.cesspay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.cesspay.FlatStyle = FlatStyle.Flat
        Me.cesspay.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cesspay.ForeColor = Color.White
        Me.cesspay.Location = New Point(150, 438)
        Me.cesspay.Name = "cesspay"
        Me.cesspay.Size = New Size(103, 20)
        Me.cesspay.TabIndex = 544
        Me.cesspay.Text = "0"
        Me.cesspay.TextAlign = ContentAlignment.MiddleRight
        Me.cesspay.UseVisualStyleBackColor = False
        '
        ' cgstgenbtn
        '
        Me.cgstgenbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.cgstgenbtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstgenbtn.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.cgstgenbtn.FlatAppearance.BorderSize = 0
        Me.cgstgenbtn.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.cgstgenbtn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.cgstgenbtn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.cgstgenbtn.FlatStyle = FlatStyle.Flat
        Me.cgstgenbtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstgenbtn.ForeColor = Color.White
        Me.cgstgenbtn.Location = New Point(5, 126)
        Me.cgstgenbtn.Name = "cgstgenbtn"
        Me.cgstgenbtn.Size = New Size(56, 104)
        Me.cgstgenbtn.TabIndex = 509
        Me.cgstgenbtn.Text = "C - GST"
        Me.cgstgenbtn.TextAlign = ContentAlignment.MiddleLeft
        Me.cgstgenbtn.UseVisualStyleBackColor = False
        '
        ' cgstprtn
        '
        Me.cgstprtn.BackColor = Color.DarkSlateGray
        Me.cgstprtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstprtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cgstprtn.FlatAppearance.BorderSize = 0
        Me.cgstprtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cgstprtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cgstprtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cgstprtn.FlatStyle = FlatStyle.Flat
        Me.cgstprtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstprtn.ForeColor = Color.White
        Me.cgstprtn.Location = New Point(150, 189)
        Me.cgstprtn.Name = "cgstprtn"
        Me.cgstprtn.Size = New Size(103, 20)
        Me.cgstprtn.TabIndex = 517
        Me.cgstprtn.Text = "0"
        Me.cgstprtn.TextAlign = ContentAlignment.MiddleRight
        Me.cgstprtn.UseVisualStyleBackColor = False
        '
        ' cessrtn
        '
        Me.cessrtn.BackColor = Color.DarkSlateGray
        Me.cessrtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cessrtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cessrtn.FlatAppearance.BorderSize = 0
        Me.cessrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cessrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cessrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cessrtn.FlatStyle = FlatStyle.Flat
        Me.cessrtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cessrtn.ForeColor = Color.White
        Me.cessrtn.Location = New Point(150, 375)
        Me.cessrtn.Name = "cessrtn"
        Me.cessrtn.Size = New Size(103, 20)
        Me.cessrtn.TabIndex = 545
        Me.cessrtn.Text = "0"
        Me.cessrtn.TextAlign = ContentAlignment.MiddleRight
        Me.cessrtn.UseVisualStyleBackColor = False
        '
        ' cgstpurchase
        '
        Me.cgstpurchase.BackColor = Color.DarkSlateGray
        Me.cgstpurchase.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstpurchase.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cgstpurchase.FlatAppearance.BorderSize = 0
        Me.cgstpurchase.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cgstpurchase.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cgstpurchase.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cgstpurchase.FlatStyle = FlatStyle.Flat
        Me.cgstpurchase.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstpurchase.ForeColor = Color.White
        Me.cgstpurchase.Location = New Point(150, 168)
        Me.cgstpurchase.Name = "cgstpurchase"
        Me.cgstpurchase.Size = New Size(103, 20)
        Me.cgstpurchase.TabIndex = 510
        Me.cgstpurchase.Text = "0"
        Me.cgstpurchase.TextAlign = ContentAlignment.MiddleRight
        Me.cgstpurchase.UseVisualStyleBackColor = False
        '
        ' Button21
        '
        Me.Button21.BackColor = Color.DarkSlateGray
        Me.Button21.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button21.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button21.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button21.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button21.FlatStyle = FlatStyle.Flat
        Me.Button21.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button21.ForeColor = Color.White
        Me.Button21.Location = New Point(62, 147)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New Size(88, 20)
        Me.Button21.TabIndex = 516
        Me.Button21.Text = "Sales Rtn"
        Me.Button21.TextAlign = ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        ' Button60
        '
        Me.Button60.BackColor = Color.DarkSlateGray
        Me.Button60.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button60.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button60.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button60.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button60.FlatStyle = FlatStyle.Flat
        Me.Button60.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button60.ForeColor = Color.White
        Me.Button60.Location = New Point(62, 375)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New Size(88, 20)
        Me.Button60.TabIndex = 546
        Me.Button60.Text = "Sales Rtn"
        Me.Button60.TextAlign = ContentAlignment.MiddleLeft
        Me.Button60.UseVisualStyleBackColor = False
        '
        ' Button28
        '
        Me.Button28.BackColor = Color.DarkSlateGray
        Me.Button28.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button28.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button28.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button28.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button28.FlatStyle = FlatStyle.Flat
        Me.Button28.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button28.ForeColor = Color.White
        Me.Button28.Location = New Point(62, 126)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New Size(88, 20)
        Me.Button28.TabIndex = 511
        Me.Button28.Text = "Sales"
        Me.Button28.TextAlign = ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        ' cgstrtn
        '
        Me.cgstrtn.BackColor = Color.DarkSlateGray
        Me.cgstrtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstrtn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cgstrtn.FlatAppearance.BorderSize = 0
        Me.cgstrtn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cgstrtn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cgstrtn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cgstrtn.FlatStyle = FlatStyle.Flat
        Me.cgstrtn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstrtn.ForeColor = Color.White
        Me.cgstrtn.Location = New Point(150, 147)
        Me.cgstrtn.Name = "cgstrtn"
        Me.cgstrtn.Size = New Size(103, 20)
        Me.cgstrtn.TabIndex = 515
        Me.cgstrtn.Text = "0"
        Me.cgstrtn.TextAlign = ContentAlignment.MiddleRight
        Me.cgstrtn.UseVisualStyleBackColor = False
        '
        ' cessptrn
        '
        Me.cessptrn.BackColor = Color.DarkSlateGray
        Me.cessptrn.BackgroundImageLayout = ImageLayout.Stretch
        Me.cessptrn.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.cessptrn.FlatAppearance.BorderSize = 0
        Me.cessptrn.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.cessptrn.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.cessptrn.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.cessptrn.FlatStyle = FlatStyle.Flat
        Me.cessptrn.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cessptrn.ForeColor = Color.White
        Me.cessptrn.Location = New Point(150, 417)
        Me.cessptrn.Name = "cessptrn"
        Me.cessptrn.Size = New Size(103, 20)
        Me.cessptrn.TabIndex = 547
        Me.cessptrn.Text = "0"
        Me.cessptrn.TextAlign = ContentAlignment.MiddleRight
        Me.cessptrn.UseVisualStyleBackColor = False
        '
        ' Button27
        '
        Me.Button27.BackColor = Color.DarkSlateGray
        Me.Button27.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button27.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button27.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button27.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button27.FlatStyle = FlatStyle.Flat
        Me.Button27.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button27.ForeColor = Color.White
        Me.Button27.Location = New Point(62, 168)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New Size(88, 20)
        Me.Button27.TabIndex = 512
        Me.Button27.Text = "Purchase"
        Me.Button27.TextAlign = ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        ' cgstpay
        '
        Me.cgstpay.BackColor = Color.FromArgb(0, 64, 64)
        Me.cgstpay.BackgroundImageLayout = ImageLayout.Stretch
        Me.cgstpay.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.cgstpay.FlatAppearance.BorderSize = 0
        Me.cgstpay.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.cgstpay.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.cgstpay.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.cgstpay.FlatStyle = FlatStyle.Flat
        Me.cgstpay.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.cgstpay.ForeColor = Color.White
        Me.cgstpay.Location = New Point(150, 210)
        Me.cgstpay.Name = "cgstpay"
        Me.cgstpay.Size = New Size(103, 20)
        Me.cgstpay.TabIndex = 514
        Me.cgstpay.Text = "0"
        Me.cgstpay.TextAlign = ContentAlignment.MiddleRight
        Me.cgstpay.UseVisualStyleBackColor = False
        '
        ' Button58
        '
        Me.Button58.BackColor = Color.DarkSlateGray
        Me.Button58.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button58.FlatAppearance.BorderColor = Color.DarkSlateGray
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatAppearance.CheckedBackColor = Color.DarkSlateGray
        Me.Button58.FlatAppearance.MouseDownBackColor = Color.DarkSlateGray
        Me.Button58.FlatAppearance.MouseOverBackColor = Color.DarkSlateGray
        Me.Button58.FlatStyle = FlatStyle.Flat
        Me.Button58.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button58.ForeColor = Color.White
        Me.Button58.Location = New Point(62, 417)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New Size(88, 20)
        Me.Button58.TabIndex = 548
        Me.Button58.Text = "Purchase Rtn"
        Me.Button58.TextAlign = ContentAlignment.MiddleLeft
        Me.Button58.UseVisualStyleBackColor = False
        '
        ' Button25
        '
        Me.Button25.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button25.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button25.FlatAppearance.BorderColor = Color.FromArgb(0, 64, 64)
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 64, 64)
        Me.Button25.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button25.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button25.FlatStyle = FlatStyle.Flat
        Me.Button25.Font = New Font("Microsoft Sans Serif", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Me.Button25.ForeColor = Color.White
        Me.Button25.Location = New Point(62, 210)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New Size(88, 20)
        Me.Button25.TabIndex = 513
        Me.Button25.Text = "C-GST Payable"
        Me.Button25.TextAlign = ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        ' FillByDateRngToolStrip
        '
        Me.FillByDateRngToolStrip.Items.AddRange(New ToolStripItem() {Me.TSDateToolStripLabel, Me.TSDateToolStripTextBox, Me.TSDate2ToolStripLabel, Me.TSDate2ToolStripTextBox, Me.FillByDateRngToolStripButton})
        Me.FillByDateRngToolStrip.Location = New Point(0, 33)
        Me.FillByDateRngToolStrip.Name = "FillByDateRngToolStrip"
        Me.FillByDateRngToolStrip.Size = New Size(1318, 25)
        Me.FillByDateRngToolStrip.TabIndex = 486
        Me.FillByDateRngToolStrip.Text = "FillByDateRngToolStrip"
        Me.FillByDateRngToolStrip.Visible = False
        '
        ' TSDateToolStripLabel
        '
        Me.TSDateToolStripLabel.Name = "TSDateToolStripLabel"
        Me.TSDateToolStripLabel.Size = New Size(46, 22)
        Me.TSDateToolStripLabel.Text = "TSDate:"
        '
        ' TSDateToolStripTextBox
        '
        Me.TSDateToolStripTextBox.Font = New Font("Segoe UI", 9.0!)
        Me.TSDateToolStripTextBox.Name = "TSDateToolStripTextBox"
        Me.TSDateToolStripTextBox.Size = New Size(100, 25)
        '
        ' TSDate2ToolStripLabel
        '
        Me.TSDate2ToolStripLabel.Name = "TSDate2ToolStripLabel"
        Me.TSDate2ToolStripLabel.Size = New Size(52, 22)
        Me.TSDate2ToolStripLabel.Text = "TSDate2:"
        '
        ' TSDate2ToolStripTextBox
        '
        Me.TSDate2ToolStripTextBox.Font = New Font("Segoe UI", 9.0!)
        Me.TSDate2ToolStripTextBox.Name = "TSDate2ToolStripTextBox"
        Me.TSDate2ToolStripTextBox.Size = New Size(100, 25)
        '
        ' FillByDateRngToolStripButton
        '
        Me.FillByDateRngToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text
        Me.FillByDateRngToolStripButton.Name = "FillByDateRngToolStripButton"
        Me.FillByDateRngToolStripButton.Size = New Size(84, 22)
        Me.FillByDateRngToolStripButton.Text = "FillByDateRng"
        '
        ' GSTanalysisFrm
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = SystemColors.InactiveCaption
        Me.ClientSize = New Size(1297, 624)
        Me.Controls.Add(Me.FillByDateRngToolStrip)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.BranchCmb)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.ViewReport)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.TaxSummaryTBLBindingNavigator)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "GSTanalysisFrm"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "GSTanalysisFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxSummaryTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxSummaryTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaxSummaryTBLBindingNavigator.ResumeLayout(False)
        Me.TaxSummaryTBLBindingNavigator.PerformLayout()
        CType(Me.TaxSummaryTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        CType(Me.VoucherSettingTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.totalgstpnl.ResumeLayout(False)
        Me.FillByDateRngToolStrip.ResumeLayout(False)
        Me.FillByDateRngToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
