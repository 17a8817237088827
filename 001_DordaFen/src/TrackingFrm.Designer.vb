<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TrackingFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrackingFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ItemHistoryBTN = New System.Windows.Forms.Button()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TransactionsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemCodSerchTxt = New System.Windows.Forms.TextBox()
        Me.MItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.MItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.MBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.MUnitTextBox = New System.Windows.Forms.TextBox()
        Me.MCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.MManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.intxt = New System.Windows.Forms.Button()
        Me.totalottxt = New System.Windows.Forms.Button()
        Me.stocktxt = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Addlist = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.MIDTextBox = New System.Windows.Forms.TextBox()
        Me.stklocationcmb = New System.Windows.Forms.ComboBox()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.FillByMBatchCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MBatchCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBatchCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMBatchCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MStkLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchExpiry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchPackingDt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLineDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTransactionBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDestinationBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionsTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMBatchCodeToolStrip.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Button4.Location = New System.Drawing.Point(922, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1083, 700)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(24, 13)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1014, 620)
        Me.ShapeContainer1.TabIndex = 334
        Me.ShapeContainer1.TabStop = False
        '
        'ItemHistoryBTN
        '
        Me.ItemHistoryBTN.BackColor = System.Drawing.Color.Teal
        Me.ItemHistoryBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ItemHistoryBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ItemHistoryBTN.FlatAppearance.BorderSize = 0
        Me.ItemHistoryBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ItemHistoryBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ItemHistoryBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemHistoryBTN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemHistoryBTN.ForeColor = System.Drawing.Color.White
        Me.ItemHistoryBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ItemHistoryBTN.Location = New System.Drawing.Point(406, 58)
        Me.ItemHistoryBTN.Name = "ItemHistoryBTN"
        Me.ItemHistoryBTN.Size = New System.Drawing.Size(89, 32)
        Me.ItemHistoryBTN.TabIndex = 340
        Me.ItemHistoryBTN.Text = "Show  >>"
        Me.ItemHistoryBTN.UseVisualStyleBackColor = False
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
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
        'TransactionsTBLBindingNavigator
        '
        Me.TransactionsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionsTBLBindingNavigator.BindingSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionsTBLBindingNavigatorSaveItem})
        Me.TransactionsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator"
        Me.TransactionsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionsTBLBindingNavigator.Size = New System.Drawing.Size(1013, 25)
        Me.TransactionsTBLBindingNavigator.TabIndex = 336
        Me.TransactionsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionsTBLBindingNavigator.Visible = False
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
        'TransactionsTBLBindingNavigatorSaveItem
        '
        Me.TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem"
        Me.TransactionsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.MStkLocation, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn5, Me.MBatchCode, Me.MBatchExpiry, Me.MBatchPackingDt, Me.MLineDescription, Me.MRate, Me.MQty, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.Balance, Me.MTransactionBranch, Me.MDestinationBranch})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(9, 109)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(989, 330)
        Me.TransactionsTBLDataGridView.TabIndex = 0
        '
        'ItemCodSerchTxt
        '
        Me.ItemCodSerchTxt.Enabled = False
        Me.ItemCodSerchTxt.Location = New System.Drawing.Point(49, 23)
        Me.ItemCodSerchTxt.Name = "ItemCodSerchTxt"
        Me.ItemCodSerchTxt.Size = New System.Drawing.Size(108, 20)
        Me.ItemCodSerchTxt.TabIndex = 337
        '
        'MItemNameTextBox
        '
        Me.MItemNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MItemName", True))
        Me.MItemNameTextBox.Enabled = False
        Me.MItemNameTextBox.Location = New System.Drawing.Point(87, 456)
        Me.MItemNameTextBox.Name = "MItemNameTextBox"
        Me.MItemNameTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MItemNameTextBox.TabIndex = 1
        '
        'MItemCodeTextBox
        '
        Me.MItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MItemCode", True))
        Me.MItemCodeTextBox.Enabled = False
        Me.MItemCodeTextBox.Location = New System.Drawing.Point(87, 500)
        Me.MItemCodeTextBox.Name = "MItemCodeTextBox"
        Me.MItemCodeTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MItemCodeTextBox.TabIndex = 3
        '
        'MBarcodeTextBox
        '
        Me.MBarcodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MBarcode", True))
        Me.MBarcodeTextBox.Enabled = False
        Me.MBarcodeTextBox.Location = New System.Drawing.Point(87, 545)
        Me.MBarcodeTextBox.Name = "MBarcodeTextBox"
        Me.MBarcodeTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MBarcodeTextBox.TabIndex = 5
        '
        'MUnitTextBox
        '
        Me.MUnitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MUnit", True))
        Me.MUnitTextBox.Enabled = False
        Me.MUnitTextBox.Location = New System.Drawing.Point(87, 590)
        Me.MUnitTextBox.Name = "MUnitTextBox"
        Me.MUnitTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MUnitTextBox.TabIndex = 1
        '
        'MCategoryTextBox
        '
        Me.MCategoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MCategory", True))
        Me.MCategoryTextBox.Enabled = False
        Me.MCategoryTextBox.Location = New System.Drawing.Point(87, 478)
        Me.MCategoryTextBox.Name = "MCategoryTextBox"
        Me.MCategoryTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MCategoryTextBox.TabIndex = 1
        '
        'MManufacturerTextBox
        '
        Me.MManufacturerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MManufacturer", True))
        Me.MManufacturerTextBox.Enabled = False
        Me.MManufacturerTextBox.Location = New System.Drawing.Point(87, 522)
        Me.MManufacturerTextBox.Name = "MManufacturerTextBox"
        Me.MManufacturerTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MManufacturerTextBox.TabIndex = 3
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
        Me.Button11.Location = New System.Drawing.Point(12, 456)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 20)
        Me.Button11.TabIndex = 341
        Me.Button11.Text = "Item Name"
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
        Me.Button1.Location = New System.Drawing.Point(12, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 342
        Me.Button1.Text = "Item Code"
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
        Me.Button2.Location = New System.Drawing.Point(12, 545)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 20)
        Me.Button2.TabIndex = 343
        Me.Button2.Text = "Barcode"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.Button3.Location = New System.Drawing.Point(12, 590)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 20)
        Me.Button3.TabIndex = 344
        Me.Button3.Text = "Unit"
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
        Me.Button6.Location = New System.Drawing.Point(12, 478)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 20)
        Me.Button6.TabIndex = 345
        Me.Button6.Text = "Category"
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
        Me.Button7.Location = New System.Drawing.Point(12, 522)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 20)
        Me.Button7.TabIndex = 346
        Me.Button7.Text = "Manufacturer"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'intxt
        '
        Me.intxt.BackColor = System.Drawing.Color.Teal
        Me.intxt.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.intxt.FlatAppearance.BorderSize = 0
        Me.intxt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.intxt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.intxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.intxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intxt.ForeColor = System.Drawing.Color.White
        Me.intxt.Location = New System.Drawing.Point(813, 459)
        Me.intxt.Name = "intxt"
        Me.intxt.Size = New System.Drawing.Size(92, 27)
        Me.intxt.TabIndex = 348
        Me.intxt.Text = "0"
        Me.intxt.UseVisualStyleBackColor = False
        '
        'totalottxt
        '
        Me.totalottxt.BackColor = System.Drawing.Color.Teal
        Me.totalottxt.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.totalottxt.FlatAppearance.BorderSize = 0
        Me.totalottxt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.totalottxt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.totalottxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.totalottxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalottxt.ForeColor = System.Drawing.Color.White
        Me.totalottxt.Location = New System.Drawing.Point(906, 459)
        Me.totalottxt.Name = "totalottxt"
        Me.totalottxt.Size = New System.Drawing.Size(92, 27)
        Me.totalottxt.TabIndex = 349
        Me.totalottxt.Text = "0"
        Me.totalottxt.UseVisualStyleBackColor = False
        '
        'stocktxt
        '
        Me.stocktxt.BackColor = System.Drawing.Color.Teal
        Me.stocktxt.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.stocktxt.FlatAppearance.BorderSize = 0
        Me.stocktxt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.stocktxt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.stocktxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stocktxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stocktxt.ForeColor = System.Drawing.Color.White
        Me.stocktxt.Location = New System.Drawing.Point(813, 487)
        Me.stocktxt.Name = "stocktxt"
        Me.stocktxt.Size = New System.Drawing.Size(185, 20)
        Me.stocktxt.TabIndex = 350
        Me.stocktxt.Text = "0"
        Me.stocktxt.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ItemCodSerchTxt)
        Me.Panel1.Location = New System.Drawing.Point(1166, 700)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(23, 20)
        Me.Panel1.TabIndex = 399
        '
        'Addlist
        '
        Me.Addlist.BackColor = System.Drawing.Color.Teal
        Me.Addlist.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Addlist.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Addlist.FlatAppearance.BorderSize = 0
        Me.Addlist.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Addlist.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Addlist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Addlist.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addlist.ForeColor = System.Drawing.Color.White
        Me.Addlist.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Addlist.Location = New System.Drawing.Point(813, 646)
        Me.Addlist.Name = "Addlist"
        Me.Addlist.Size = New System.Drawing.Size(154, 38)
        Me.Addlist.TabIndex = 401
        Me.Addlist.Text = "Add S No / IMEI"
        Me.Addlist.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"All Vouchers", "Purchase", "Sales", "Purchase Return", "Sales Return", "Receipt Note", "Delivery Note", "Opening Stock", "Cash Memo", "Service Register", "POS", "Local Purchase", "Stock Transfer", "Location Transfer", "Quotation", "Proforma Invoice", "Job Card", "Sales Order", "Purchase Order", "Production", "Stock Adjustment IN", "Stock Adjustment OUT", "Physical Stock"})
        Me.ComboBox1.Location = New System.Drawing.Point(120, 58)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(286, 32)
        Me.ComboBox1.TabIndex = 402
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(963, 646)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(35, 38)
        Me.Button9.TabIndex = 404
        Me.Button9.Text = ">>"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Invoice No", "Reference", "Party", "Item Name", "Item Code", "Barcode", "IMEI Or Serial", "Qty", "Batch"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(842, 64)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(140, 21)
        Me.ItemSearchModeComboBox.TabIndex = 409
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.SystemColors.Control
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.SearchText2.Location = New System.Drawing.Point(636, 60)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(351, 28)
        Me.SearchText2.TabIndex = 408
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(12, 567)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 20)
        Me.Button8.TabIndex = 410
        Me.Button8.Text = "ID"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'MIDTextBox
        '
        Me.MIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource, "MID", True))
        Me.MIDTextBox.Enabled = False
        Me.MIDTextBox.Location = New System.Drawing.Point(87, 567)
        Me.MIDTextBox.Name = "MIDTextBox"
        Me.MIDTextBox.Size = New System.Drawing.Size(327, 20)
        Me.MIDTextBox.TabIndex = 1
        '
        'stklocationcmb
        '
        Me.stklocationcmb.DataSource = Me.StockLocationHeadBindingSource
        Me.stklocationcmb.DisplayMember = "StockLocationName"
        Me.stklocationcmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stklocationcmb.FormattingEnabled = True
        Me.stklocationcmb.Location = New System.Drawing.Point(289, 63)
        Me.stklocationcmb.Name = "stklocationcmb"
        Me.stklocationcmb.Size = New System.Drawing.Size(98, 21)
        Me.stklocationcmb.TabIndex = 412
        Me.stklocationcmb.Visible = False
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StockLocationHeadTableAdapter
        '
        Me.StockLocationHeadTableAdapter.ClearBeforeFill = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(289, 42)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(98, 17)
        Me.CheckBox1.TabIndex = 413
        Me.CheckBox1.Text = "Stock Location"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1014, 33)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "  Items Tracking"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(590, 58)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(399, 32)
        Me.Button29.TabIndex = 445
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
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
        Me.Button5.Location = New System.Drawing.Point(12, 58)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(109, 32)
        Me.Button5.TabIndex = 446
        Me.Button5.Text = "Track By Voucher"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Location = New System.Drawing.Point(5, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1002, 72)
        Me.Label2.TabIndex = 448
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'newpermission
        '
        Me.newpermission.Location = New System.Drawing.Point(667, 684)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 449
        '
        'FillByMBatchCodeToolStrip
        '
        Me.FillByMBatchCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MBatchCodeToolStripLabel, Me.MBatchCodeToolStripTextBox, Me.FillByMBatchCodeToolStripButton})
        Me.FillByMBatchCodeToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByMBatchCodeToolStrip.Name = "FillByMBatchCodeToolStrip"
        Me.FillByMBatchCodeToolStrip.Size = New System.Drawing.Size(1014, 25)
        Me.FillByMBatchCodeToolStrip.TabIndex = 450
        Me.FillByMBatchCodeToolStrip.Text = "FillByMBatchCodeToolStrip"
        Me.FillByMBatchCodeToolStrip.Visible = False
        '
        'MBatchCodeToolStripLabel
        '
        Me.MBatchCodeToolStripLabel.Name = "MBatchCodeToolStripLabel"
        Me.MBatchCodeToolStripLabel.Size = New System.Drawing.Size(79, 22)
        Me.MBatchCodeToolStripLabel.Text = "MBatchCode:"
        '
        'MBatchCodeToolStripTextBox
        '
        Me.MBatchCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBatchCodeToolStripTextBox.Name = "MBatchCodeToolStripTextBox"
        Me.MBatchCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMBatchCodeToolStripButton
        '
        Me.FillByMBatchCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMBatchCodeToolStripButton.Name = "FillByMBatchCodeToolStripButton"
        Me.FillByMBatchCodeToolStripButton.Size = New System.Drawing.Size(108, 22)
        Me.FillByMBatchCodeToolStripButton.Text = "FillByMBatchCode"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MDate"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 75
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'MStkLocation
        '
        Me.MStkLocation.DataPropertyName = "MStkLocation"
        Me.MStkLocation.HeaderText = "StkLocation"
        Me.MStkLocation.Name = "MStkLocation"
        Me.MStkLocation.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MInvNo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "InvNo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'MBatchCode
        '
        Me.MBatchCode.DataPropertyName = "MBatchCode"
        Me.MBatchCode.HeaderText = "BatchCode"
        Me.MBatchCode.Name = "MBatchCode"
        Me.MBatchCode.ReadOnly = True
        Me.MBatchCode.Width = 80
        '
        'MBatchExpiry
        '
        Me.MBatchExpiry.DataPropertyName = "MBatchExpiry"
        Me.MBatchExpiry.HeaderText = "Exp Date"
        Me.MBatchExpiry.Name = "MBatchExpiry"
        Me.MBatchExpiry.ReadOnly = True
        Me.MBatchExpiry.Visible = False
        Me.MBatchExpiry.Width = 80
        '
        'MBatchPackingDt
        '
        Me.MBatchPackingDt.DataPropertyName = "MBatchPackingDt"
        Me.MBatchPackingDt.HeaderText = "Prod Date"
        Me.MBatchPackingDt.Name = "MBatchPackingDt"
        Me.MBatchPackingDt.ReadOnly = True
        Me.MBatchPackingDt.Visible = False
        Me.MBatchPackingDt.Width = 80
        '
        'MLineDescription
        '
        Me.MLineDescription.DataPropertyName = "MLineDescription"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MLineDescription.DefaultCellStyle = DataGridViewCellStyle4
        Me.MLineDescription.HeaderText = "S No / IMEI / Desc"
        Me.MLineDescription.Name = "MLineDescription"
        Me.MLineDescription.ReadOnly = True
        Me.MLineDescription.Width = 130
        '
        'MRate
        '
        Me.MRate.DataPropertyName = "MRate"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n3"
        DataGridViewCellStyle5.NullValue = "0"
        Me.MRate.DefaultCellStyle = DataGridViewCellStyle5
        Me.MRate.HeaderText = "Rate"
        Me.MRate.Name = "MRate"
        Me.MRate.ReadOnly = True
        Me.MRate.Width = 60
        '
        'MQty
        '
        Me.MQty.DataPropertyName = "MQty"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.MQty.DefaultCellStyle = DataGridViewCellStyle6
        Me.MQty.HeaderText = "Qty"
        Me.MQty.Name = "MQty"
        Me.MQty.ReadOnly = True
        Me.MQty.Width = 50
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MQtyIN"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn30.HeaderText = "Stk IN"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 50
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MQtyOUT"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn31.HeaderText = "Stk OUT"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 50
        '
        'Balance
        '
        Me.Balance.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.Balance.DefaultCellStyle = DataGridViewCellStyle9
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        '
        'MTransactionBranch
        '
        Me.MTransactionBranch.DataPropertyName = "MTransactionBranch"
        Me.MTransactionBranch.HeaderText = "MTransactionBranch"
        Me.MTransactionBranch.Name = "MTransactionBranch"
        Me.MTransactionBranch.ReadOnly = True
        Me.MTransactionBranch.Visible = False
        '
        'MDestinationBranch
        '
        Me.MDestinationBranch.DataPropertyName = "MDestinationBranch"
        Me.MDestinationBranch.HeaderText = "MDestinationBranch"
        Me.MDestinationBranch.Name = "MDestinationBranch"
        Me.MDestinationBranch.ReadOnly = True
        Me.MDestinationBranch.Visible = False
        '
        'TrackingFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 620)
        Me.Controls.Add(Me.FillByMBatchCodeToolStrip)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.stklocationcmb)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Addlist)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ItemHistoryBTN)
        Me.Controls.Add(Me.stocktxt)
        Me.Controls.Add(Me.totalottxt)
        Me.Controls.Add(Me.intxt)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.MManufacturerTextBox)
        Me.Controls.Add(Me.MCategoryTextBox)
        Me.Controls.Add(Me.MUnitTextBox)
        Me.Controls.Add(Me.MBarcodeTextBox)
        Me.Controls.Add(Me.MItemCodeTextBox)
        Me.Controls.Add(Me.MItemNameTextBox)
        Me.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Controls.Add(Me.MIDTextBox)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TransactionsTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TrackingFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tracking"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionsTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionsTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMBatchCodeToolStrip.ResumeLayout(False)
        Me.FillByMBatchCodeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ItemHistoryBTN As Button
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents TransactionsTBLBindingSource As BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionsTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents TransactionsTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents TransactionsTBLDataGridView As DataGridView
    Friend WithEvents ItemCodSerchTxt As TextBox
    Friend WithEvents MItemNameTextBox As TextBox
    Friend WithEvents MItemCodeTextBox As TextBox
    Friend WithEvents MBarcodeTextBox As TextBox
    Friend WithEvents MUnitTextBox As TextBox
    Friend WithEvents MCategoryTextBox As TextBox
    Friend WithEvents MManufacturerTextBox As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents intxt As Button
    Friend WithEvents totalottxt As Button
    Friend WithEvents stocktxt As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Addlist As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button9 As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents MIDTextBox As TextBox
    Friend WithEvents stklocationcmb As ComboBox
    Friend WithEvents StockLocationHeadBindingSource As BindingSource
    Friend WithEvents StockLocationHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Button29 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents newpermission As TextBox
    Friend WithEvents FillByMBatchCodeToolStrip As ToolStrip
    Friend WithEvents MBatchCodeToolStripLabel As ToolStripLabel
    Friend WithEvents MBatchCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMBatchCodeToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents MStkLocation As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents MBatchCode As DataGridViewTextBoxColumn
    Friend WithEvents MBatchExpiry As DataGridViewTextBoxColumn
    Friend WithEvents MBatchPackingDt As DataGridViewTextBoxColumn
    Friend WithEvents MLineDescription As DataGridViewTextBoxColumn
    Friend WithEvents MRate As DataGridViewTextBoxColumn
    Friend WithEvents MQty As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents Balance As DataGridViewTextBoxColumn
    Friend WithEvents MTransactionBranch As DataGridViewTextBoxColumn
    Friend WithEvents MDestinationBranch As DataGridViewTextBoxColumn
End Class
