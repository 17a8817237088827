<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceUpdaterFrm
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
        Dim CessPerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PriceUpdaterFrm))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ItemHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TaxHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter()
        Me.PurchaseVATPerTextBox = New System.Windows.Forms.TextBox()
        Me.SalesVatPerTextBox = New System.Windows.Forms.TextBox()
        Me.UpdateTaxBtn = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.SGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.IGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.CessPerTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.CessPerTextBox1 = New System.Windows.Forms.TextBox()
        Me.DordaFenDBDataSet1 = New DordaFen.DordaFenDBDataSet()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.oldtaxclass = New System.Windows.Forms.ComboBox()
        Me.TaxHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.MinMaxStatusCmb = New System.Windows.Forms.ComboBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.maxratepercentage = New System.Windows.Forms.TextBox()
        Me.minratepercentage = New System.Windows.Forms.TextBox()
        Me.mrppercentage = New System.Windows.Forms.TextBox()
        Me.wsrpercentage = New System.Windows.Forms.TextBox()
        Me.srpercentage = New System.Windows.Forms.TextBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemManufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTAXClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemPurchaseVatPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSalesVatPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCGSTPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSGSTPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemIGSTPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCESSPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemReOrderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMinMaxStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMinRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMaxRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDiscountPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CessPerLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TaxHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CessPerLabel
        '
        CessPerLabel.AutoSize = True
        CessPerLabel.Location = New System.Drawing.Point(630, 507)
        CessPerLabel.Name = "CessPerLabel"
        CessPerLabel.Size = New System.Drawing.Size(52, 13)
        CessPerLabel.TabIndex = 0
        CessPerLabel.Text = "Cess Per:"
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
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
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
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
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
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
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
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(1239, 25)
        Me.ItemHeadTblBindingNavigator.TabIndex = 0
        Me.ItemHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.ItemHeadTblBindingNavigator.Visible = False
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
        'ItemHeadTblBindingNavigatorSaveItem
        '
        Me.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem"
        Me.ItemHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemCode, Me.DataGridViewTextBoxColumn2, Me.ItemBarcode, Me.ItemCategory, Me.ItemManufacturer, Me.ItemRack, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.ItemTAXClass, Me.ItemPurchaseVatPer, Me.ItemSalesVatPer, Me.ItemCGSTPer, Me.ItemSGSTPer, Me.ItemIGSTPer, Me.ItemCESSPer, Me.ItemReOrderLevel, Me.ItemMinMaxStatus, Me.ItemMinRate, Me.ItemMaxRate, Me.PriceList01, Me.PriceList02, Me.PriceList03, Me.PriceList04, Me.PriceList05, Me.ItemDiscountPer})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle13
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(17, 97)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(1297, 323)
        Me.ItemHeadTblDataGridView.TabIndex = 1
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(17, 49)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(45, 32)
        Me.Button29.TabIndex = 362
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.Turquoise
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Description Search", "Category Search", "Tax Class / HSN Search", "Manufacturer Search", "Rack Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(419, 55)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(192, 21)
        Me.ItemSearchModeComboBox.TabIndex = 361
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.SystemColors.Control
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(62, 49)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(558, 32)
        Me.SearchText2.TabIndex = 360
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
        Me.Button4.Location = New System.Drawing.Point(1241, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(89, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(1051, 584)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(267, 31)
        Me.SaveBtn2.TabIndex = 364
        Me.SaveBtn2.Text = "Update"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(905, 549)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(50, 27)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1330, 631)
        Me.ShapeContainer1.TabIndex = 365
        Me.ShapeContainer1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TaxHeadTblBindingSource
        Me.ComboBox1.DisplayMember = "TaxSpecifcID"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(334, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(247, 21)
        Me.ComboBox1.TabIndex = 366
        '
        'TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TaxHeadTblTableAdapter
        '
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        '
        'PurchaseVATPerTextBox
        '
        Me.PurchaseVATPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PurchaseVATPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "PurchaseVATPer", True))
        Me.PurchaseVATPerTextBox.Enabled = False
        Me.PurchaseVATPerTextBox.Location = New System.Drawing.Point(334, 37)
        Me.PurchaseVATPerTextBox.Name = "PurchaseVATPerTextBox"
        Me.PurchaseVATPerTextBox.Size = New System.Drawing.Size(83, 20)
        Me.PurchaseVATPerTextBox.TabIndex = 1
        '
        'SalesVatPerTextBox
        '
        Me.SalesVatPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesVatPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SalesVatPer", True))
        Me.SalesVatPerTextBox.Enabled = False
        Me.SalesVatPerTextBox.Location = New System.Drawing.Point(498, 37)
        Me.SalesVatPerTextBox.Name = "SalesVatPerTextBox"
        Me.SalesVatPerTextBox.Size = New System.Drawing.Size(83, 20)
        Me.SalesVatPerTextBox.TabIndex = 3
        '
        'UpdateTaxBtn
        '
        Me.UpdateTaxBtn.BackColor = System.Drawing.Color.Teal
        Me.UpdateTaxBtn.Enabled = False
        Me.UpdateTaxBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UpdateTaxBtn.FlatAppearance.BorderSize = 0
        Me.UpdateTaxBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.UpdateTaxBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.UpdateTaxBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateTaxBtn.ForeColor = System.Drawing.Color.White
        Me.UpdateTaxBtn.Location = New System.Drawing.Point(258, 115)
        Me.UpdateTaxBtn.Name = "UpdateTaxBtn"
        Me.UpdateTaxBtn.Size = New System.Drawing.Size(323, 30)
        Me.UpdateTaxBtn.TabIndex = 367
        Me.UpdateTaxBtn.Text = "Update"
        Me.UpdateTaxBtn.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(258, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(76, 21)
        Me.Button11.TabIndex = 368
        Me.Button11.Text = "Tax Class"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(258, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 20)
        Me.Button1.TabIndex = 369
        Me.Button1.Text = "P Vat %"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(423, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 20)
        Me.Button2.TabIndex = 370
        Me.Button2.Text = "S Vat %"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'CGSTPerTextBox
        '
        Me.CGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CGSTPer", True))
        Me.CGSTPerTextBox.Enabled = False
        Me.CGSTPerTextBox.Location = New System.Drawing.Point(334, 63)
        Me.CGSTPerTextBox.Name = "CGSTPerTextBox"
        Me.CGSTPerTextBox.Size = New System.Drawing.Size(83, 20)
        Me.CGSTPerTextBox.TabIndex = 1
        '
        'SGSTPerTextBox
        '
        Me.SGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SGSTPer", True))
        Me.SGSTPerTextBox.Enabled = False
        Me.SGSTPerTextBox.Location = New System.Drawing.Point(498, 63)
        Me.SGSTPerTextBox.Name = "SGSTPerTextBox"
        Me.SGSTPerTextBox.Size = New System.Drawing.Size(83, 20)
        Me.SGSTPerTextBox.TabIndex = 3
        '
        'IGSTPerTextBox
        '
        Me.IGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "IGSTPer", True))
        Me.IGSTPerTextBox.Enabled = False
        Me.IGSTPerTextBox.Location = New System.Drawing.Point(334, 89)
        Me.IGSTPerTextBox.Name = "IGSTPerTextBox"
        Me.IGSTPerTextBox.Size = New System.Drawing.Size(83, 20)
        Me.IGSTPerTextBox.TabIndex = 1
        '
        'CessPerTextBox
        '
        Me.CessPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CessPer", True))
        Me.CessPerTextBox.Location = New System.Drawing.Point(688, 504)
        Me.CessPerTextBox.Name = "CessPerTextBox"
        Me.CessPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CessPerTextBox.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(258, 63)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 20)
        Me.Button3.TabIndex = 371
        Me.Button3.Text = "CGST %"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(423, 63)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 20)
        Me.Button6.TabIndex = 372
        Me.Button6.Text = "SGST %"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(258, 89)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 20)
        Me.Button7.TabIndex = 373
        Me.Button7.Text = "IGST %"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'CessPerTextBox1
        '
        Me.CessPerTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CessPerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CessPer", True))
        Me.CessPerTextBox1.Enabled = False
        Me.CessPerTextBox1.Location = New System.Drawing.Point(498, 88)
        Me.CessPerTextBox1.Name = "CessPerTextBox1"
        Me.CessPerTextBox1.Size = New System.Drawing.Size(83, 20)
        Me.CessPerTextBox1.TabIndex = 1
        '
        'DordaFenDBDataSet1
        '
        Me.DordaFenDBDataSet1.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(423, 88)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 20)
        Me.Button9.TabIndex = 375
        Me.Button9.Text = "CESS %"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 439)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(676, 180)
        Me.TabControl1.TabIndex = 376
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CessPerTextBox1)
        Me.TabPage1.Controls.Add(Me.PurchaseVATPerTextBox)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.oldtaxclass)
        Me.TabPage1.Controls.Add(Me.SalesVatPerTextBox)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.UpdateTaxBtn)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.IGSTPerTextBox)
        Me.TabPage1.Controls.Add(Me.CGSTPerTextBox)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.SGSTPerTextBox)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(668, 151)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Tax Class"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(6, 120)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(135, 20)
        Me.Button10.TabIndex = 380
        Me.Button10.Text = "Default Admin Password"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Crimson
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(204, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 21)
        Me.Label1.TabIndex = 379
        Me.Label1.Text = "To >>"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(6, 60)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 21)
        Me.Button5.TabIndex = 377
        Me.Button5.Text = "Tax Class"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'oldtaxclass
        '
        Me.oldtaxclass.DataSource = Me.TaxHeadTblBindingSource1
        Me.oldtaxclass.DisplayMember = "TaxSpecifcID"
        Me.oldtaxclass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.oldtaxclass.FormattingEnabled = True
        Me.oldtaxclass.Location = New System.Drawing.Point(81, 60)
        Me.oldtaxclass.Name = "oldtaxclass"
        Me.oldtaxclass.Size = New System.Drawing.Size(124, 21)
        Me.oldtaxclass.TabIndex = 376
        '
        'TaxHeadTblBindingSource1
        '
        Me.TaxHeadTblBindingSource1.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(141, 120)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(111, 20)
        Me.TextBox1.TabIndex = 381
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.MinMaxStatusCmb)
        Me.TabPage2.Controls.Add(Me.Button45)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.maxratepercentage)
        Me.TabPage2.Controls.Add(Me.minratepercentage)
        Me.TabPage2.Controls.Add(Me.mrppercentage)
        Me.TabPage2.Controls.Add(Me.wsrpercentage)
        Me.TabPage2.Controls.Add(Me.srpercentage)
        Me.TabPage2.Controls.Add(Me.Button48)
        Me.TabPage2.Controls.Add(Me.Button49)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(668, 151)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Price Percentage"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(407, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(135, 20)
        Me.Button12.TabIndex = 421
        Me.Button12.Text = "Default Admin Password"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(542, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(111, 20)
        Me.TextBox2.TabIndex = 422
        '
        'MinMaxStatusCmb
        '
        Me.MinMaxStatusCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MinMaxStatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinMaxStatusCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMaxStatusCmb.FormattingEnabled = True
        Me.MinMaxStatusCmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.MinMaxStatusCmb.Location = New System.Drawing.Point(355, 100)
        Me.MinMaxStatusCmb.Name = "MinMaxStatusCmb"
        Me.MinMaxStatusCmb.Size = New System.Drawing.Size(112, 23)
        Me.MinMaxStatusCmb.TabIndex = 419
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Teal
        Me.Button45.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(234, 100)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(121, 23)
        Me.Button45.TabIndex = 420
        Me.Button45.Text = "Min And Max Status"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.Enabled = False
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(483, 42)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(166, 81)
        Me.Button8.TabIndex = 418
        Me.Button8.Text = "Update For All Listed Items"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'maxratepercentage
        '
        Me.maxratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.maxratepercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxratepercentage.Location = New System.Drawing.Point(355, 69)
        Me.maxratepercentage.Name = "maxratepercentage"
        Me.maxratepercentage.Size = New System.Drawing.Size(112, 22)
        Me.maxratepercentage.TabIndex = 417
        Me.maxratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'minratepercentage
        '
        Me.minratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.minratepercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minratepercentage.Location = New System.Drawing.Point(355, 41)
        Me.minratepercentage.Name = "minratepercentage"
        Me.minratepercentage.Size = New System.Drawing.Size(112, 22)
        Me.minratepercentage.TabIndex = 416
        Me.minratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mrppercentage
        '
        Me.mrppercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mrppercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mrppercentage.Location = New System.Drawing.Point(139, 100)
        Me.mrppercentage.Name = "mrppercentage"
        Me.mrppercentage.Size = New System.Drawing.Size(85, 22)
        Me.mrppercentage.TabIndex = 415
        Me.mrppercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'wsrpercentage
        '
        Me.wsrpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wsrpercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wsrpercentage.Location = New System.Drawing.Point(139, 69)
        Me.wsrpercentage.Name = "wsrpercentage"
        Me.wsrpercentage.Size = New System.Drawing.Size(85, 22)
        Me.wsrpercentage.TabIndex = 414
        Me.wsrpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'srpercentage
        '
        Me.srpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srpercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srpercentage.Location = New System.Drawing.Point(139, 41)
        Me.srpercentage.Name = "srpercentage"
        Me.srpercentage.Size = New System.Drawing.Size(85, 22)
        Me.srpercentage.TabIndex = 413
        Me.srpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(234, 69)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(121, 22)
        Me.Button48.TabIndex = 412
        Me.Button48.Text = "Maximum Rate %"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Teal
        Me.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(234, 41)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(121, 22)
        Me.Button49.TabIndex = 411
        Me.Button49.Text = "Minimum Rate %"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(18, 100)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(121, 22)
        Me.Button15.TabIndex = 410
        Me.Button15.Text = "MRP %"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(18, 69)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(121, 22)
        Me.Button14.TabIndex = 409
        Me.Button14.Text = "Whole Sale Rate %"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(18, 41)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(121, 22)
        Me.Button13.TabIndex = 408
        Me.Button13.Text = "Sales Rate %"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1330, 33)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "  Price Updater"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'newpermission
        '
        Me.newpermission.Location = New System.Drawing.Point(749, 641)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 445
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(9, 423)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1309, 13)
        Me.Label2.TabIndex = 446
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(1221, 60)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox1.TabIndex = 447
        Me.CheckBox1.Text = "Show Pricelists"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "Item Code"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "Barcode"
        Me.ItemBarcode.Name = "ItemBarcode"
        Me.ItemBarcode.ReadOnly = True
        '
        'ItemCategory
        '
        Me.ItemCategory.DataPropertyName = "ItemCategory"
        Me.ItemCategory.HeaderText = "Category"
        Me.ItemCategory.Name = "ItemCategory"
        Me.ItemCategory.ReadOnly = True
        Me.ItemCategory.Width = 80
        '
        'ItemManufacturer
        '
        Me.ItemManufacturer.DataPropertyName = "ItemManufacturer"
        Me.ItemManufacturer.HeaderText = "Manufacturer"
        Me.ItemManufacturer.Name = "ItemManufacturer"
        Me.ItemManufacturer.ReadOnly = True
        Me.ItemManufacturer.Width = 80
        '
        'ItemRack
        '
        Me.ItemRack.DataPropertyName = "ItemRack"
        Me.ItemRack.HeaderText = "Rack"
        Me.ItemRack.Name = "ItemRack"
        Me.ItemRack.ReadOnly = True
        Me.ItemRack.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ItemCostRate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.NullValue = "0"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn12.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 75
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ItemSaleRate"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.NullValue = "0"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn13.HeaderText = "Retail"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 75
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ItemWholesaleRate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn14.HeaderText = "Wholesale"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 75
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ItemMRPRate"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = "0"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn15.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 75
        '
        'ItemTAXClass
        '
        Me.ItemTAXClass.DataPropertyName = "ItemTAXClass"
        Me.ItemTAXClass.FillWeight = 75.0!
        Me.ItemTAXClass.HeaderText = "TaxClass"
        Me.ItemTAXClass.Name = "ItemTAXClass"
        Me.ItemTAXClass.ReadOnly = True
        '
        'ItemPurchaseVatPer
        '
        Me.ItemPurchaseVatPer.DataPropertyName = "ItemPurchaseVatPer"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemPurchaseVatPer.DefaultCellStyle = DataGridViewCellStyle5
        Me.ItemPurchaseVatPer.HeaderText = "PurVat%"
        Me.ItemPurchaseVatPer.Name = "ItemPurchaseVatPer"
        Me.ItemPurchaseVatPer.ReadOnly = True
        Me.ItemPurchaseVatPer.Width = 75
        '
        'ItemSalesVatPer
        '
        Me.ItemSalesVatPer.DataPropertyName = "ItemSalesVatPer"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemSalesVatPer.DefaultCellStyle = DataGridViewCellStyle6
        Me.ItemSalesVatPer.HeaderText = "SalVat%"
        Me.ItemSalesVatPer.Name = "ItemSalesVatPer"
        Me.ItemSalesVatPer.ReadOnly = True
        Me.ItemSalesVatPer.Width = 75
        '
        'ItemCGSTPer
        '
        Me.ItemCGSTPer.DataPropertyName = "ItemCGSTPer"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemCGSTPer.DefaultCellStyle = DataGridViewCellStyle7
        Me.ItemCGSTPer.HeaderText = "CGST %"
        Me.ItemCGSTPer.Name = "ItemCGSTPer"
        Me.ItemCGSTPer.ReadOnly = True
        '
        'ItemSGSTPer
        '
        Me.ItemSGSTPer.DataPropertyName = "ItemSGSTPer"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemSGSTPer.DefaultCellStyle = DataGridViewCellStyle8
        Me.ItemSGSTPer.HeaderText = "SGST %"
        Me.ItemSGSTPer.Name = "ItemSGSTPer"
        Me.ItemSGSTPer.ReadOnly = True
        '
        'ItemIGSTPer
        '
        Me.ItemIGSTPer.DataPropertyName = "ItemIGSTPer"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemIGSTPer.DefaultCellStyle = DataGridViewCellStyle9
        Me.ItemIGSTPer.HeaderText = "IGST %"
        Me.ItemIGSTPer.Name = "ItemIGSTPer"
        Me.ItemIGSTPer.ReadOnly = True
        '
        'ItemCESSPer
        '
        Me.ItemCESSPer.DataPropertyName = "ItemCESSPer"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemCESSPer.DefaultCellStyle = DataGridViewCellStyle10
        Me.ItemCESSPer.HeaderText = "CESS %"
        Me.ItemCESSPer.Name = "ItemCESSPer"
        Me.ItemCESSPer.ReadOnly = True
        '
        'ItemReOrderLevel
        '
        Me.ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.ItemReOrderLevel.DefaultCellStyle = DataGridViewCellStyle11
        Me.ItemReOrderLevel.HeaderText = "ReOrderLevel"
        Me.ItemReOrderLevel.Name = "ItemReOrderLevel"
        Me.ItemReOrderLevel.Width = 75
        '
        'ItemMinMaxStatus
        '
        Me.ItemMinMaxStatus.DataPropertyName = "ItemMinMaxStatus"
        Me.ItemMinMaxStatus.HeaderText = "Min/Max Stat"
        Me.ItemMinMaxStatus.Name = "ItemMinMaxStatus"
        Me.ItemMinMaxStatus.ReadOnly = True
        '
        'ItemMinRate
        '
        Me.ItemMinRate.DataPropertyName = "ItemMinRate"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        Me.ItemMinRate.DefaultCellStyle = DataGridViewCellStyle12
        Me.ItemMinRate.HeaderText = "Min Rate"
        Me.ItemMinRate.Name = "ItemMinRate"
        '
        'ItemMaxRate
        '
        Me.ItemMaxRate.DataPropertyName = "ItemMaxRate"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.ItemMaxRate.DefaultCellStyle = DataGridViewCellStyle14
        Me.ItemMaxRate.HeaderText = "Max Rate"
        Me.ItemMaxRate.Name = "ItemMaxRate"
        '
        'PriceList01
        '
        Me.PriceList01.DataPropertyName = "PriceList01"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PriceList01.DefaultCellStyle = DataGridViewCellStyle15
        Me.PriceList01.HeaderText = "PriceList01"
        Me.PriceList01.Name = "PriceList01"
        '
        'PriceList02
        '
        Me.PriceList02.DataPropertyName = "PriceList02"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PriceList02.DefaultCellStyle = DataGridViewCellStyle16
        Me.PriceList02.HeaderText = "PriceList02"
        Me.PriceList02.Name = "PriceList02"
        '
        'PriceList03
        '
        Me.PriceList03.DataPropertyName = "PriceList03"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PriceList03.DefaultCellStyle = DataGridViewCellStyle17
        Me.PriceList03.HeaderText = "PriceList03"
        Me.PriceList03.Name = "PriceList03"
        '
        'PriceList04
        '
        Me.PriceList04.DataPropertyName = "PriceList04"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PriceList04.DefaultCellStyle = DataGridViewCellStyle18
        Me.PriceList04.HeaderText = "PriceList04"
        Me.PriceList04.Name = "PriceList04"
        '
        'PriceList05
        '
        Me.PriceList05.DataPropertyName = "PriceList05"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PriceList05.DefaultCellStyle = DataGridViewCellStyle19
        Me.PriceList05.HeaderText = "PriceList05"
        Me.PriceList05.Name = "PriceList05"
        '
        'ItemDiscountPer
        '
        Me.ItemDiscountPer.DataPropertyName = "ItemDiscountPer"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ItemDiscountPer.DefaultCellStyle = DataGridViewCellStyle20
        Me.ItemDiscountPer.HeaderText = "Disc %"
        Me.ItemDiscountPer.Name = "ItemDiscountPer"
        '
        'PriceUpdaterFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1330, 631)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PriceUpdaterFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PriceUpdaterFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TaxHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents ItemHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemHeadTblBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ItemHeadTblBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ItemHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents ItemSearchModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SearchText2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SaveBtn2 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TaxHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter
    Friend WithEvents SalesVatPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PurchaseVATPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpdateTaxBtn As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CGSTPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SGSTPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IGSTPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CessPerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CessPerTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DordaFenDBDataSet1 As DordaFen.DordaFenDBDataSet
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents srpercentage As TextBox
    Friend WithEvents wsrpercentage As TextBox
    Friend WithEvents mrppercentage As TextBox
    Friend WithEvents minratepercentage As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents maxratepercentage As TextBox
    Friend WithEvents MinMaxStatusCmb As ComboBox
    Friend WithEvents Button45 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents newpermission As TextBox
    Friend WithEvents PermissionTimer As Timer
    Friend WithEvents Button5 As Button
    Friend WithEvents oldtaxclass As ComboBox
    Friend WithEvents TaxHeadTblBindingSource1 As BindingSource
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button10 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button12 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As DataGridViewTextBoxColumn
    Friend WithEvents ItemCategory As DataGridViewTextBoxColumn
    Friend WithEvents ItemManufacturer As DataGridViewTextBoxColumn
    Friend WithEvents ItemRack As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents ItemTAXClass As DataGridViewTextBoxColumn
    Friend WithEvents ItemPurchaseVatPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemSalesVatPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemCGSTPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemSGSTPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemIGSTPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemCESSPer As DataGridViewTextBoxColumn
    Friend WithEvents ItemReOrderLevel As DataGridViewTextBoxColumn
    Friend WithEvents ItemMinMaxStatus As DataGridViewTextBoxColumn
    Friend WithEvents ItemMinRate As DataGridViewTextBoxColumn
    Friend WithEvents ItemMaxRate As DataGridViewTextBoxColumn
    Friend WithEvents PriceList01 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList02 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList03 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList04 As DataGridViewTextBoxColumn
    Friend WithEvents PriceList05 As DataGridViewTextBoxColumn
    Friend WithEvents ItemDiscountPer As DataGridViewTextBoxColumn
End Class
