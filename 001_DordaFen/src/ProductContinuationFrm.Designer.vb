<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductContinuationFrm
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
        Dim Label15 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductContinuationFrm))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemContinuation = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.AvailableQtyTxt = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Label15 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.Black
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(679, 42)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(310, 19)
        Label15.TabIndex = 390
        Label15.Text = "Stock On Hand (All Branches)"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AddHandler Label15.Click, AddressOf Me.Label15_Click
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
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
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
        Me.TableAdapterManager.OrderMgmtTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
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
        '
        'ItemHeadTblBindingNavigator
        '
        Me.ItemHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemHeadTblBindingNavigator.BindingSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemHeadTblBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ItemHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemHeadTblBindingNavigatorSaveItem})
        Me.ItemHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator"
        Me.ItemHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(1001, 25)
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
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 22)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 22)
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
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 22)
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
        Me.ItemHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 22)
        Me.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemCode, Me.ItemBarcode, Me.DataGridViewTextBoxColumn2, Me.ItemContinuation})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(12, 89)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowHeadersWidth = 51
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 26
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(977, 403)
        Me.ItemHeadTblDataGridView.TabIndex = 2
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "Item Code/Part No"
        Me.ItemCode.MinimumWidth = 6
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        Me.ItemCode.Width = 150
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "Barcode"
        Me.ItemBarcode.MinimumWidth = 6
        Me.ItemBarcode.Name = "ItemBarcode"
        Me.ItemBarcode.ReadOnly = True
        Me.ItemBarcode.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ItemContinuation
        '
        Me.ItemContinuation.DataPropertyName = "ItemContinuation"
        Me.ItemContinuation.FalseValue = "Discontinue"
        Me.ItemContinuation.HeaderText = "Continuation"
        Me.ItemContinuation.MinimumWidth = 6
        Me.ItemContinuation.Name = "ItemContinuation"
        Me.ItemContinuation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemContinuation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ItemContinuation.TrueValue = "Continue"
        Me.ItemContinuation.Width = 125
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.LightGray
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Tax Class / HSN Search", "Def Language Search", "Description Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(481, 50)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(139, 21)
        Me.ItemSearchModeComboBox.TabIndex = 364
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(56, 47)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(567, 28)
        Me.SearchText2.TabIndex = 363
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(12, 45)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(613, 32)
        Me.Button29.TabIndex = 365
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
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
        Me.SaveBtn2.Location = New System.Drawing.Point(844, 498)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(145, 31)
        Me.SaveBtn2.TabIndex = 366
        Me.SaveBtn2.Text = "Save And Close"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'AvailableQtyTxt
        '
        Me.AvailableQtyTxt.BackColor = System.Drawing.Color.Black
        Me.AvailableQtyTxt.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableQtyTxt.ForeColor = System.Drawing.Color.Lime
        Me.AvailableQtyTxt.Location = New System.Drawing.Point(679, 61)
        Me.AvailableQtyTxt.Name = "AvailableQtyTxt"
        Me.AvailableQtyTxt.Size = New System.Drawing.Size(310, 23)
        Me.AvailableQtyTxt.TabIndex = 391
        Me.AvailableQtyTxt.Text = "0"
        Me.AvailableQtyTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.Button4.Location = New System.Drawing.Point(910, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 420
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
        Me.MoveLbl.Size = New System.Drawing.Size(1001, 33)
        Me.MoveLbl.TabIndex = 419
        Me.MoveLbl.Text = "  Manage Products Continuation"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1015, 103)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1001, 540)
        Me.ShapeContainer1.TabIndex = 421
        Me.ShapeContainer1.TabStop = False
        '
        'ProductContinuationFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 540)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.AvailableQtyTxt)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ProductContinuationFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProductContinuationFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents ItemHeadTblBindingSource As BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents ItemHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ItemHeadTblDataGridView As DataGridView
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents SaveBtn2 As Button
    Friend WithEvents AvailableQtyTxt As Label
    Friend WithEvents ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ItemContinuation As DataGridViewCheckBoxColumn
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
