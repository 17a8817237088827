Partial Class UnitConversionHead
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConvBarcodeLabel As System.Windows.Forms.Label
        Dim ItemBarcodeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UnitConversionHead))
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.UnitConvertionHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitConvertionHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.UnitTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter()
        Me.UnitConvertionHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.UnitConvertionHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.UnitConvertionHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoxTxt = New System.Windows.Forms.TextBox()
        Me.PcsTxt = New System.Windows.Forms.TextBox()
        Me.UnitCombo = New System.Windows.Forms.ComboBox()
        Me.UnitTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CostTxt = New System.Windows.Forms.TextBox()
        Me.RetailTxt = New System.Windows.Forms.TextBox()
        Me.WholesaleTxt = New System.Windows.Forms.TextBox()
        Me.MRPTxt = New System.Windows.Forms.TextBox()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NewConv = New System.Windows.Forms.Button()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.ConvItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.ConvBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ConvUnitOfMessureLabel1 = New System.Windows.Forms.Label()
        Me.ConvMainUnitLabel1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ConvName1 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ConvNameTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ConvBarcode = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ConvMRPTextBox = New System.Windows.Forms.TextBox()
        Me.ConvWholesalePriceTextBox = New System.Windows.Forms.TextBox()
        Me.ConvRetailPriceTextBox = New System.Windows.Forms.TextBox()
        Me.ConvCostPriceTextBox = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.ConvtedUnitTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.UnitConvertionHeadBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConvBarcodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.ItemHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.perdeltxt = New System.Windows.Forms.TextBox()
        Me.peredittxt = New System.Windows.Forms.TextBox()
        Me.pernewtxt = New System.Windows.Forms.TextBox()
        Me.perviewtxt = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MoveLbl = New System.Windows.Forms.Label()

        ConvBarcodeLabel = New System.Windows.Forms.Label()
        ItemBarcodeLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConvertionHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnitConvertionHeadBindingNavigator.SuspendLayout()
        CType(Me.UnitConvertionHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.UnitConvertionHeadBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConvBarcodeLabel
        '
        ConvBarcodeLabel.AutoSize = True
        ConvBarcodeLabel.Location = New System.Drawing.Point(10, 16)
        ConvBarcodeLabel.Name = "ConvBarcodeLabel"
        ConvBarcodeLabel.Size = New System.Drawing.Size(78, 13)
        ConvBarcodeLabel.TabIndex = 0
        ConvBarcodeLabel.Text = "Conv Barcode:"
        '
        'ItemBarcodeLabel
        '
        ItemBarcodeLabel.AutoSize = True
        ItemBarcodeLabel.Location = New System.Drawing.Point(10, 65)
        ItemBarcodeLabel.Name = "ItemBarcodeLabel"
        ItemBarcodeLabel.Size = New System.Drawing.Size(73, 13)
        ItemBarcodeLabel.TabIndex = 0
        ItemBarcodeLabel.Text = "Item Barcode:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitConvertionHeadBindingSource
        '
        Me.UnitConvertionHeadBindingSource.DataMember = "UnitConvertionHead"
        Me.UnitConvertionHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UnitConvertionHeadTableAdapter
        '
        Me.UnitConvertionHeadTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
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
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Me.UnitConvertionHeadTableAdapter
        Me.TableAdapterManager.UnitTblTableAdapter = Me.UnitTblTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'UnitTblTableAdapter
        '
        Me.UnitTblTableAdapter.ClearBeforeFill = True
        '
        'UnitConvertionHeadBindingNavigator
        '
        Me.UnitConvertionHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UnitConvertionHeadBindingNavigator.BindingSource = Me.UnitConvertionHeadBindingSource
        Me.UnitConvertionHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UnitConvertionHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UnitConvertionHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UnitConvertionHeadBindingNavigatorSaveItem})
        Me.UnitConvertionHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UnitConvertionHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UnitConvertionHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UnitConvertionHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UnitConvertionHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UnitConvertionHeadBindingNavigator.Name = "UnitConvertionHeadBindingNavigator"
        Me.UnitConvertionHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UnitConvertionHeadBindingNavigator.Size = New System.Drawing.Size(741, 25)
        Me.UnitConvertionHeadBindingNavigator.TabIndex = 0
        Me.UnitConvertionHeadBindingNavigator.Text = "BindingNavigator1"
        Me.UnitConvertionHeadBindingNavigator.Visible = False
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
        'UnitConvertionHeadBindingNavigatorSaveItem
        '
        Me.UnitConvertionHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UnitConvertionHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("UnitConvertionHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UnitConvertionHeadBindingNavigatorSaveItem.Name = "UnitConvertionHeadBindingNavigatorSaveItem"
        Me.UnitConvertionHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UnitConvertionHeadBindingNavigatorSaveItem.Text = "Save Data"
        '
        'UnitConvertionHeadDataGridView
        '
        Me.UnitConvertionHeadDataGridView.AllowUserToAddRows = False
        Me.UnitConvertionHeadDataGridView.AllowUserToDeleteRows = False
        Me.UnitConvertionHeadDataGridView.AutoGenerateColumns = False
        Me.UnitConvertionHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.UnitConvertionHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnitConvertionHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.UnitConvertionHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.UnitConvertionHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UnitConvertionHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.ConvItemName, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.UnitConvertionHeadDataGridView.DataSource = Me.UnitConvertionHeadBindingSource
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UnitConvertionHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle32
        Me.UnitConvertionHeadDataGridView.Location = New System.Drawing.Point(3, 371)
        Me.UnitConvertionHeadDataGridView.Name = "UnitConvertionHeadDataGridView"
        Me.UnitConvertionHeadDataGridView.RowHeadersVisible = False
        Me.UnitConvertionHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UnitConvertionHeadDataGridView.Size = New System.Drawing.Size(1013, 128)
        Me.UnitConvertionHeadDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ConvItemCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'ConvItemName
        '
        Me.ConvItemName.DataPropertyName = "ConvItemName"
        Me.ConvItemName.HeaderText = "ItemName"
        Me.ConvItemName.Name = "ConvItemName"
        Me.ConvItemName.ReadOnly = True
        Me.ConvItemName.Width = 300
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ConvBarcode"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ConvMainUnit"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MainUnit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ConvtedUnit"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ConvUnit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ConvUnitOfMessure"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ConvCostPrice"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "n2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ConvRetailPrice"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "n2"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn7.HeaderText = "Retail"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ConvWholesalePrice"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "n2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn8.HeaderText = "Wholesale"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ConvMRP"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "n2"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn9.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'BoxTxt
        '
        Me.BoxTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTxt.Location = New System.Drawing.Point(331, 86)
        Me.BoxTxt.Name = "BoxTxt"
        Me.BoxTxt.Size = New System.Drawing.Size(111, 29)
        Me.BoxTxt.TabIndex = 5
        '
        'PcsTxt
        '
        Me.PcsTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcsTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcsTxt.Location = New System.Drawing.Point(518, 86)
        Me.PcsTxt.Name = "PcsTxt"
        Me.PcsTxt.Size = New System.Drawing.Size(108, 29)
        Me.PcsTxt.TabIndex = 7
        '
        'UnitCombo
        '
        Me.UnitCombo.DataSource = Me.UnitTblBindingSource
        Me.UnitCombo.DisplayMember = "UnitName"
        Me.UnitCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCombo.FormattingEnabled = True
        Me.UnitCombo.Location = New System.Drawing.Point(625, 86)
        Me.UnitCombo.Name = "UnitCombo"
        Me.UnitCombo.Size = New System.Drawing.Size(151, 28)
        Me.UnitCombo.TabIndex = 8
        '
        'UnitTblBindingSource
        '
        Me.UnitTblBindingSource.DataMember = "UnitTbl"
        Me.UnitTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CostTxt
        '
        Me.CostTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CostTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.CostTxt.Location = New System.Drawing.Point(260, 146)
        Me.CostTxt.Name = "CostTxt"
        Me.CostTxt.Size = New System.Drawing.Size(242, 29)
        Me.CostTxt.TabIndex = 9
        Me.CostTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RetailTxt
        '
        Me.RetailTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.RetailTxt.Location = New System.Drawing.Point(533, 146)
        Me.RetailTxt.Name = "RetailTxt"
        Me.RetailTxt.Size = New System.Drawing.Size(243, 29)
        Me.RetailTxt.TabIndex = 11
        Me.RetailTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WholesaleTxt
        '
        Me.WholesaleTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholesaleTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.WholesaleTxt.Location = New System.Drawing.Point(260, 205)
        Me.WholesaleTxt.Name = "WholesaleTxt"
        Me.WholesaleTxt.Size = New System.Drawing.Size(242, 29)
        Me.WholesaleTxt.TabIndex = 13
        Me.WholesaleTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MRPTxt
        '
        Me.MRPTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.MRPTxt.Location = New System.Drawing.Point(533, 205)
        Me.MRPTxt.Name = "MRPTxt"
        Me.MRPTxt.Size = New System.Drawing.Size(243, 29)
        Me.MRPTxt.TabIndex = 15
        Me.MRPTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1025, 584)
        Me.TabControl1.TabIndex = 19
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.NewConv)
        Me.TabPage1.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.ItemSearchModeComboBox)
        Me.TabPage1.Controls.Add(Me.SearchText2)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.Button23)
        Me.TabPage1.Controls.Add(Me.ConvItemNameTextBox)
        Me.TabPage1.Controls.Add(Me.ConvBarcodeTextBox)
        Me.TabPage1.Controls.Add(Me.ConvUnitOfMessureLabel1)
        Me.TabPage1.Controls.Add(Me.ConvMainUnitLabel1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1017, 555)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NewConv
        '
        Me.NewConv.BackColor = System.Drawing.Color.Crimson
        Me.NewConv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewConv.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewConv.FlatAppearance.BorderSize = 0
        Me.NewConv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NewConv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewConv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewConv.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.NewConv.ForeColor = System.Drawing.Color.White
        Me.NewConv.Location = New System.Drawing.Point(9, 418)
        Me.NewConv.Name = "NewConv"
        Me.NewConv.Size = New System.Drawing.Size(417, 28)
        Me.NewConv.TabIndex = 457
        Me.NewConv.Text = "Create / Edit / Delete Conversions"
        Me.NewConv.UseVisualStyleBackColor = False
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.ColumnHeadersVisible = False
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemCode, Me.DataGridViewTextBoxColumn20})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle33
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(207, 47)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(603, 215)
        Me.ItemHeadTblDataGridView.TabIndex = 412
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "Item Code"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        Me.ItemCode.Width = 230
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 350
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Teal
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(204, 47)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(609, 218)
        Me.Button6.TabIndex = 456
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Description Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(678, 20)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(128, 21)
        Me.ItemSearchModeComboBox.TabIndex = 414
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.SystemColors.Control
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.SearchText2.Location = New System.Drawing.Point(244, 17)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(567, 28)
        Me.SearchText2.TabIndex = 413
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Teal
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(204, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(609, 32)
        Me.Button5.TabIndex = 454
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(696, 512)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 30)
        Me.Label1.TabIndex = 411
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(9, 363)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(119, 20)
        Me.Button24.TabIndex = 406
        Me.Button24.Text = "Converted Name"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(9, 389)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(119, 20)
        Me.Button23.TabIndex = 405
        Me.Button23.Text = "Barcode"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'ConvItemNameTextBox
        '
        Me.ConvItemNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvItemName", True))
        Me.ConvItemNameTextBox.Enabled = False
        Me.ConvItemNameTextBox.Location = New System.Drawing.Point(128, 363)
        Me.ConvItemNameTextBox.Name = "ConvItemNameTextBox"
        Me.ConvItemNameTextBox.Size = New System.Drawing.Size(298, 20)
        Me.ConvItemNameTextBox.TabIndex = 404
        '
        'ConvBarcodeTextBox
        '
        Me.ConvBarcodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvBarcode", True))
        Me.ConvBarcodeTextBox.Enabled = False
        Me.ConvBarcodeTextBox.Location = New System.Drawing.Point(128, 389)
        Me.ConvBarcodeTextBox.Name = "ConvBarcodeTextBox"
        Me.ConvBarcodeTextBox.Size = New System.Drawing.Size(298, 20)
        Me.ConvBarcodeTextBox.TabIndex = 403
        '
        'ConvUnitOfMessureLabel1
        '
        Me.ConvUnitOfMessureLabel1.BackColor = System.Drawing.Color.Black
        Me.ConvUnitOfMessureLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvUnitOfMessure", True))
        Me.ConvUnitOfMessureLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvUnitOfMessureLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvUnitOfMessureLabel1.ForeColor = System.Drawing.Color.White
        Me.ConvUnitOfMessureLabel1.Location = New System.Drawing.Point(821, 512)
        Me.ConvUnitOfMessureLabel1.Name = "ConvUnitOfMessureLabel1"
        Me.ConvUnitOfMessureLabel1.Size = New System.Drawing.Size(181, 30)
        Me.ConvUnitOfMessureLabel1.TabIndex = 392
        Me.ConvUnitOfMessureLabel1.Text = "0"
        Me.ConvUnitOfMessureLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvMainUnitLabel1
        '
        Me.ConvMainUnitLabel1.BackColor = System.Drawing.Color.Black
        Me.ConvMainUnitLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvMainUnit", True))
        Me.ConvMainUnitLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvMainUnitLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvMainUnitLabel1.ForeColor = System.Drawing.Color.White
        Me.ConvMainUnitLabel1.Location = New System.Drawing.Point(483, 512)
        Me.ConvMainUnitLabel1.Name = "ConvMainUnitLabel1"
        Me.ConvMainUnitLabel1.Size = New System.Drawing.Size(122, 30)
        Me.ConvMainUnitLabel1.TabIndex = 390
        Me.ConvMainUnitLabel1.Text = "0"
        Me.ConvMainUnitLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(605, 512)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 30)
        Me.Button3.TabIndex = 389
        Me.Button3.Text = "Equals"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(438, 512)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(47, 30)
        Me.Button16.TabIndex = 388
        Me.Button16.Text = "One"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.DataGridView1.DataSource = Me.UnitConvertionHeadBindingSource
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView1.Location = New System.Drawing.Point(438, 292)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(564, 221)
        Me.DataGridView1.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ConvItemCode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ConvItemName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ConvBarcode"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ConvMainUnit"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Converted Unit"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 130
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ConvtedUnit"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ConvtedUnit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ConvUnitOfMessure"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ConvCostPrice"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn15.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ConvRetailPrice"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn16.HeaderText = "Retail Price"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ConvWholesalePrice"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn18.HeaderText = "Wh Price"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ConvMRP"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn19.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.ConvName1)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.HomeBtn)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.ConvNameTxt)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.ItemCodeTextBox)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.ConvBarcode)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.UnitConvertionHeadDataGridView)
        Me.TabPage2.Controls.Add(Me.BoxTxt)
        Me.TabPage2.Controls.Add(Me.PcsTxt)
        Me.TabPage2.Controls.Add(Me.MRPTxt)
        Me.TabPage2.Controls.Add(Me.UnitCombo)
        Me.TabPage2.Controls.Add(Me.CostTxt)
        Me.TabPage2.Controls.Add(Me.WholesaleTxt)
        Me.TabPage2.Controls.Add(Me.RetailTxt)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1017, 555)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ConvName1
        '
        Me.ConvName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvName1.Enabled = False
        Me.ConvName1.Location = New System.Drawing.Point(378, 42)
        Me.ConvName1.Name = "ConvName1"
        Me.ConvName1.Size = New System.Drawing.Size(398, 20)
        Me.ConvName1.TabIndex = 394
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(260, 42)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(119, 20)
        Me.Button17.TabIndex = 393
        Me.Button17.Text = "Item Name"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'HomeBtn
        '
        Me.HomeBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.HomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.HomeBtn.FlatAppearance.BorderSize = 0
        Me.HomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.HomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HomeBtn.ForeColor = System.Drawing.Color.White
        Me.HomeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.Location = New System.Drawing.Point(6, 520)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(104, 26)
        Me.HomeBtn.TabIndex = 188
        Me.HomeBtn.Text = "<<  Back"
        Me.HomeBtn.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(796, 520)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(208, 26)
        Me.Button25.TabIndex = 392
        Me.Button25.Text = "Save"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(533, 185)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(243, 20)
        Me.Button15.TabIndex = 391
        Me.Button15.Text = "MRP"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(260, 185)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(242, 20)
        Me.Button14.TabIndex = 390
        Me.Button14.Text = "WholeSale Price"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(533, 126)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(243, 20)
        Me.Button13.TabIndex = 389
        Me.Button13.Text = "Retail Price"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(260, 126)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(242, 20)
        Me.Button12.TabIndex = 388
        Me.Button12.Text = "Cost Price"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(442, 86)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(76, 29)
        Me.Button11.TabIndex = 387
        Me.Button11.Text = "Equals"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(260, 86)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(71, 29)
        Me.Button10.TabIndex = 386
        Me.Button10.Text = "ONE"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ConvNameTxt
        '
        Me.ConvNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ConvNameTxt.Location = New System.Drawing.Point(378, 281)
        Me.ConvNameTxt.Name = "ConvNameTxt"
        Me.ConvNameTxt.Size = New System.Drawing.Size(398, 29)
        Me.ConvNameTxt.TabIndex = 385
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(260, 281)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(119, 29)
        Me.Button9.TabIndex = 384
        Me.Button9.Text = "Conversion Name"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(260, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(119, 20)
        Me.Button8.TabIndex = 383
        Me.Button8.Text = "Item Code"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Enabled = False
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(378, 15)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(398, 20)
        Me.ItemCodeTextBox.TabIndex = 382
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(260, 243)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 29)
        Me.Button2.TabIndex = 381
        Me.Button2.Text = "Conversion Barcode"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ConvBarcode
        '
        Me.ConvBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConvBarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.ConvBarcode.Location = New System.Drawing.Point(378, 243)
        Me.ConvBarcode.Name = "ConvBarcode"
        Me.ConvBarcode.Size = New System.Drawing.Size(398, 29)
        Me.ConvBarcode.TabIndex = 44
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(587, 520)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 26)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Remove Selected"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(260, 325)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(516, 26)
        Me.Button7.TabIndex = 42
        Me.Button7.Text = "Add To List >>"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(257, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Eg : One Box Equels 100 PCS"
        '
        'ConvMRPTextBox
        '
        Me.ConvMRPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvMRP", True))
        Me.ConvMRPTextBox.Enabled = False
        Me.ConvMRPTextBox.Location = New System.Drawing.Point(1097, 436)
        Me.ConvMRPTextBox.Name = "ConvMRPTextBox"
        Me.ConvMRPTextBox.Size = New System.Drawing.Size(149, 20)
        Me.ConvMRPTextBox.TabIndex = 410
        Me.ConvMRPTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConvWholesalePriceTextBox
        '
        Me.ConvWholesalePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvWholesalePrice", True))
        Me.ConvWholesalePriceTextBox.Enabled = False
        Me.ConvWholesalePriceTextBox.Location = New System.Drawing.Point(1097, 380)
        Me.ConvWholesalePriceTextBox.Name = "ConvWholesalePriceTextBox"
        Me.ConvWholesalePriceTextBox.Size = New System.Drawing.Size(149, 20)
        Me.ConvWholesalePriceTextBox.TabIndex = 409
        Me.ConvWholesalePriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConvRetailPriceTextBox
        '
        Me.ConvRetailPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvRetailPrice", True))
        Me.ConvRetailPriceTextBox.Enabled = False
        Me.ConvRetailPriceTextBox.Location = New System.Drawing.Point(1215, 435)
        Me.ConvRetailPriceTextBox.Name = "ConvRetailPriceTextBox"
        Me.ConvRetailPriceTextBox.Size = New System.Drawing.Size(149, 20)
        Me.ConvRetailPriceTextBox.TabIndex = 408
        Me.ConvRetailPriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConvCostPriceTextBox
        '
        Me.ConvCostPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvCostPrice", True))
        Me.ConvCostPriceTextBox.Enabled = False
        Me.ConvCostPriceTextBox.Location = New System.Drawing.Point(1215, 380)
        Me.ConvCostPriceTextBox.Name = "ConvCostPriceTextBox"
        Me.ConvCostPriceTextBox.Size = New System.Drawing.Size(149, 20)
        Me.ConvCostPriceTextBox.TabIndex = 407
        Me.ConvCostPriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(1097, 416)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(149, 20)
        Me.Button19.TabIndex = 402
        Me.Button19.Text = "MRP"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(1097, 360)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(149, 20)
        Me.Button20.TabIndex = 401
        Me.Button20.Text = "WholeSale Price"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(1215, 415)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(149, 20)
        Me.Button21.TabIndex = 400
        Me.Button21.Text = "Retail Price"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(1215, 360)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(149, 20)
        Me.Button22.TabIndex = 399
        Me.Button22.Text = "Cost Price"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(1138, 190)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(97, 21)
        Me.ShortKeyTxt.TabIndex = 378
        Me.ShortKeyTxt.Text = "F1 : Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2 : Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F3 : New" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+Del : Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter " &
    ": Next Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esc : Close"
        Me.ShortKeyTxt.Visible = False
        '
        'ShortKeysBtn
        '
        Me.ShortKeysBtn.BackColor = System.Drawing.Color.DimGray
        Me.ShortKeysBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShortKeysBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShortKeysBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShortKeysBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShortKeysBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShortKeysBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortKeysBtn.ForeColor = System.Drawing.Color.White
        Me.ShortKeysBtn.Location = New System.Drawing.Point(1125, 133)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(166, 23)
        Me.ShortKeysBtn.TabIndex = 375
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
        '
        'ConvtedUnitTextBox
        '
        Me.ConvtedUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvtedUnit", True))
        Me.ConvtedUnitTextBox.Location = New System.Drawing.Point(36, 109)
        Me.ConvtedUnitTextBox.Name = "ConvtedUnitTextBox"
        Me.ConvtedUnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ConvtedUnitTextBox.TabIndex = 411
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
        Me.Button4.Location = New System.Drawing.Point(950, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1134, 473)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(247, 14)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1043, 608)
        Me.ShapeContainer1.TabIndex = 340
        Me.ShapeContainer1.TabStop = False
        '
        'UnitConvertionHeadBindingSource1
        '
        Me.UnitConvertionHeadBindingSource1.DataMember = "UnitConvertionHead"
        Me.UnitConvertionHeadBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'ConvBarcodeTextBox1
        '
        Me.ConvBarcodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource1, "ConvBarcode", True))
        Me.ConvBarcodeTextBox1.Location = New System.Drawing.Point(13, 31)
        Me.ConvBarcodeTextBox1.Name = "ConvBarcodeTextBox1"
        Me.ConvBarcodeTextBox1.Size = New System.Drawing.Size(181, 20)
        Me.ConvBarcodeTextBox1.TabIndex = 1
        '
        'ItemHeadTblBindingSource1
        '
        Me.ItemHeadTblBindingSource1.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'ItemBarcodeTextBox
        '
        Me.ItemBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource1, "ItemBarcode", True))
        Me.ItemBarcodeTextBox.Location = New System.Drawing.Point(13, 81)
        Me.ItemBarcodeTextBox.Name = "ItemBarcodeTextBox"
        Me.ItemBarcodeTextBox.Size = New System.Drawing.Size(181, 20)
        Me.ItemBarcodeTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ConvtedUnitTextBox)
        Me.GroupBox1.Controls.Add(ItemBarcodeLabel)
        Me.GroupBox1.Controls.Add(Me.ItemBarcodeTextBox)
        Me.GroupBox1.Controls.Add(ConvBarcodeLabel)
        Me.GroupBox1.Controls.Add(Me.ConvBarcodeTextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(1125, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(97, 12)
        Me.GroupBox1.TabIndex = 412
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.perdeltxt)
        Me.GroupBox4.Controls.Add(Me.peredittxt)
        Me.GroupBox4.Controls.Add(Me.pernewtxt)
        Me.GroupBox4.Controls.Add(Me.perviewtxt)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(1139, 305)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(74, 16)
        Me.GroupBox4.TabIndex = 413
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Permissions"
        '
        'perdeltxt
        '
        Me.perdeltxt.Location = New System.Drawing.Point(188, 19)
        Me.perdeltxt.Name = "perdeltxt"
        Me.perdeltxt.Size = New System.Drawing.Size(50, 20)
        Me.perdeltxt.TabIndex = 345
        '
        'peredittxt
        '
        Me.peredittxt.Location = New System.Drawing.Point(132, 19)
        Me.peredittxt.Name = "peredittxt"
        Me.peredittxt.Size = New System.Drawing.Size(50, 20)
        Me.peredittxt.TabIndex = 344
        '
        'pernewtxt
        '
        Me.pernewtxt.Location = New System.Drawing.Point(73, 19)
        Me.pernewtxt.Name = "pernewtxt"
        Me.pernewtxt.Size = New System.Drawing.Size(50, 20)
        Me.pernewtxt.TabIndex = 343
        '
        'perviewtxt
        '
        Me.perviewtxt.Location = New System.Drawing.Point(17, 19)
        Me.perviewtxt.Name = "perviewtxt"
        Me.perviewtxt.Size = New System.Drawing.Size(50, 20)
        Me.perviewtxt.TabIndex = 342
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1043, 33)
        Me.MoveLbl.TabIndex = 446
        Me.MoveLbl.Text = "  Unit Conversion"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitConversionHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1043, 608)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.ConvCostPriceTextBox)
        Me.Controls.Add(Me.ConvRetailPriceTextBox)
        Me.Controls.Add(Me.ConvWholesalePriceTextBox)
        Me.Controls.Add(Me.ConvMRPTextBox)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ShortKeyTxt)
        Me.Controls.Add(Me.ShortKeysBtn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UnitConvertionHeadBindingNavigator)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "UnitConversionHead"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UnitConversionHead"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConvertionHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnitConvertionHeadBindingNavigator.ResumeLayout(False)
        Me.UnitConvertionHeadBindingNavigator.PerformLayout()
        CType(Me.UnitConvertionHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.UnitConvertionHeadBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
