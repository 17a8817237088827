<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PartyList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PartyList))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.PartyDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartyDataTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.PartyDataTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.PartyDataBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PartyDataBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PartyDataDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartyTAXNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartyAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.SubNoteLBL = New System.Windows.Forms.Label()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.DelvDatePic = New System.Windows.Forms.DateTimePicker()
        Me.notesTxt = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TDatails = New System.Windows.Forms.Button()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartyDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartyDataBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PartyDataBindingNavigator.SuspendLayout()
        CType(Me.PartyDataDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartyDataBindingSource
        '
        Me.PartyDataBindingSource.DataMember = "PartyData"
        Me.PartyDataBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PartyDataTableAdapter
        '
        Me.PartyDataTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.PartyDataTableAdapter = Me.PartyDataTableAdapter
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
        'PartyDataBindingNavigator
        '
        Me.PartyDataBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PartyDataBindingNavigator.BindingSource = Me.PartyDataBindingSource
        Me.PartyDataBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PartyDataBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PartyDataBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PartyDataBindingNavigatorSaveItem})
        Me.PartyDataBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PartyDataBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PartyDataBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PartyDataBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PartyDataBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PartyDataBindingNavigator.Name = "PartyDataBindingNavigator"
        Me.PartyDataBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PartyDataBindingNavigator.Size = New System.Drawing.Size(733, 25)
        Me.PartyDataBindingNavigator.TabIndex = 0
        Me.PartyDataBindingNavigator.Text = "BindingNavigator1"
        Me.PartyDataBindingNavigator.Visible = False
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
        'PartyDataBindingNavigatorSaveItem
        '
        Me.PartyDataBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PartyDataBindingNavigatorSaveItem.Image = CType(resources.GetObject("PartyDataBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PartyDataBindingNavigatorSaveItem.Name = "PartyDataBindingNavigatorSaveItem"
        Me.PartyDataBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PartyDataBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PartyDataDataGridView
        '
        Me.PartyDataDataGridView.AllowUserToAddRows = False
        Me.PartyDataDataGridView.AllowUserToDeleteRows = False
        Me.PartyDataDataGridView.AutoGenerateColumns = False
        Me.PartyDataDataGridView.BackgroundColor = System.Drawing.Color.LightGray
        Me.PartyDataDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PartyDataDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.PartyDataDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PartyDataDataGridView.ColumnHeadersVisible = False
        Me.PartyDataDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.PartyTAXNo, Me.PartyAddress})
        Me.PartyDataDataGridView.DataSource = Me.PartyDataBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PartyDataDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.PartyDataDataGridView.Location = New System.Drawing.Point(80, 79)
        Me.PartyDataDataGridView.Name = "PartyDataDataGridView"
        Me.PartyDataDataGridView.ReadOnly = True
        Me.PartyDataDataGridView.RowHeadersVisible = False
        Me.PartyDataDataGridView.RowTemplate.Height = 30
        Me.PartyDataDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PartyDataDataGridView.Size = New System.Drawing.Size(451, 349)
        Me.PartyDataDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PartyContactNo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "PartyContactNo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PartyName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "PartyName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PartyTAXNo
        '
        Me.PartyTAXNo.DataPropertyName = "PartyTAXNo"
        Me.PartyTAXNo.HeaderText = "PartyTAXNo"
        Me.PartyTAXNo.Name = "PartyTAXNo"
        Me.PartyTAXNo.ReadOnly = True
        Me.PartyTAXNo.Visible = False
        '
        'PartyAddress
        '
        Me.PartyAddress.DataPropertyName = "PartyAddress"
        Me.PartyAddress.HeaderText = "PartyAddress"
        Me.PartyAddress.Name = "PartyAddress"
        Me.PartyAddress.ReadOnly = True
        Me.PartyAddress.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel3.Controls.Add(Me.TDatails)
        Me.Panel3.Controls.Add(Me.DeleteBtn)
        Me.Panel3.Controls.Add(Me.EditBtn)
        Me.Panel3.Controls.Add(Me.SubNoteLBL)
        Me.Panel3.Controls.Add(Me.NewBtn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(70, 484)
        Me.Panel3.TabIndex = 496
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteBtn.Location = New System.Drawing.Point(-1, 114)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(72, 57)
        Me.DeleteBtn.TabIndex = 330
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.Enabled = False
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(-1, 57)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(72, 57)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'SubNoteLBL
        '
        Me.SubNoteLBL.AutoSize = True
        Me.SubNoteLBL.Location = New System.Drawing.Point(3, 462)
        Me.SubNoteLBL.Name = "SubNoteLBL"
        Me.SubNoteLBL.Size = New System.Drawing.Size(16, 13)
        Me.SubNoteLBL.TabIndex = 507
        Me.SubNoteLBL.Text = "..."
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewBtn.Location = New System.Drawing.Point(-1, 0)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(72, 57)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.LightGray
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By Mob"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(384, 46)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(139, 21)
        Me.ItemSearchModeComboBox.TabIndex = 494
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(120, 43)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(409, 28)
        Me.SearchText2.TabIndex = 493
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DarkSlateGray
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
        Me.Button29.Location = New System.Drawing.Point(80, 41)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(451, 32)
        Me.Button29.TabIndex = 495
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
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
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(456, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 33)
        Me.Button1.TabIndex = 492
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(546, 33)
        Me.MoveLbl.TabIndex = 491
        Me.MoveLbl.Text = " Walkin Customers"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.OkBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.OkBtn.FlatAppearance.BorderSize = 0
        Me.OkBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OkBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OkBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OkBtn.ForeColor = System.Drawing.Color.White
        Me.OkBtn.Location = New System.Drawing.Point(354, 443)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(180, 65)
        Me.OkBtn.TabIndex = 505
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(756, 241)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(75, 53)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(546, 517)
        Me.ShapeContainer1.TabIndex = 506
        Me.ShapeContainer1.TabStop = False
        '
        'DelvDatePic
        '
        Me.DelvDatePic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DelvDatePic.Location = New System.Drawing.Point(164, 443)
        Me.DelvDatePic.Name = "DelvDatePic"
        Me.DelvDatePic.Size = New System.Drawing.Size(184, 20)
        Me.DelvDatePic.TabIndex = 508
        '
        'notesTxt
        '
        Me.notesTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.notesTxt.Location = New System.Drawing.Point(164, 469)
        Me.notesTxt.Multiline = True
        Me.notesTxt.Name = "notesTxt"
        Me.notesTxt.Size = New System.Drawing.Size(184, 39)
        Me.notesTxt.TabIndex = 509
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(79, 469)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 39)
        Me.Button2.TabIndex = 510
        Me.Button2.Text = "Notes"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(79, 443)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 20)
        Me.Button3.TabIndex = 511
        Me.Button3.Text = "Delivery Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TDatails
        '
        Me.TDatails.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TDatails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TDatails.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TDatails.FlatAppearance.BorderSize = 0
        Me.TDatails.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TDatails.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TDatails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TDatails.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TDatails.ForeColor = System.Drawing.Color.White
        Me.TDatails.Image = CType(resources.GetObject("TDatails.Image"), System.Drawing.Image)
        Me.TDatails.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TDatails.Location = New System.Drawing.Point(-1, 176)
        Me.TDatails.Name = "TDatails"
        Me.TDatails.Size = New System.Drawing.Size(72, 57)
        Me.TDatails.TabIndex = 508
        Me.TDatails.Text = "Tracking"
        Me.TDatails.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TDatails.UseVisualStyleBackColor = False
        '
        'PartyList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(546, 517)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.notesTxt)
        Me.Controls.Add(Me.DelvDatePic)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.PartyDataDataGridView)
        Me.Controls.Add(Me.PartyDataBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PartyList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PartyList"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartyDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartyDataBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PartyDataBindingNavigator.ResumeLayout(False)
        Me.PartyDataBindingNavigator.PerformLayout()
        CType(Me.PartyDataDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents PartyDataBindingSource As BindingSource
    Friend WithEvents PartyDataTableAdapter As DordaFenDBDataSetTableAdapters.PartyDataTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PartyDataBindingNavigator As BindingNavigator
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
    Friend WithEvents PartyDataBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents PartyDataDataGridView As DataGridView
    Friend WithEvents Panel3 As Panel
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents NewBtn As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents OkBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents PartyTAXNo As DataGridViewTextBoxColumn
    Friend WithEvents PartyAddress As DataGridViewTextBoxColumn
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents SubNoteLBL As Label
    Friend WithEvents DelvDatePic As DateTimePicker
    Friend WithEvents notesTxt As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents TDatails As Button
End Class
