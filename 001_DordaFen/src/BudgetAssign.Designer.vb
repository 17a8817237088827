<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BudgetAssign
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BudgetAssign))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BudgetMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BudgetMainTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BudgetMainTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BudgetAssignTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BudgetAssignTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.BudgetMainBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BudgetMainBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BudgetMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetConsumedAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetBalAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetAssignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetStartDTDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BudgetEndDTDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ShowBtn = New System.Windows.Forms.Button()
        Me.BudgetDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.CreateBudgetBtn = New System.Windows.Forms.Button()
        Me.CellNoTxt = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BudgetAssignDataGridView = New System.Windows.Forms.DataGridView()
        Me.AssignedTot = New System.Windows.Forms.Button()
        Me.ConsumedTot = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.BalanceTot = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudAssignBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetMainBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BudgetMainBindingNavigator.SuspendLayout()
        CType(Me.BudgetMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetAssignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BudgetAssignDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BudgetMainBindingSource
        '
        Me.BudgetMainBindingSource.DataMember = "BudgetMain"
        Me.BudgetMainBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BudgetMainTableAdapter
        '
        Me.BudgetMainTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BudgetAssignTableAdapter = Me.BudgetAssignTableAdapter
        Me.TableAdapterManager.BudgetMainTableAdapter = Me.BudgetMainTableAdapter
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'BudgetAssignTableAdapter
        '
        Me.BudgetAssignTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BudgetMainBindingNavigator
        '
        Me.BudgetMainBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BudgetMainBindingNavigator.BindingSource = Me.BudgetMainBindingSource
        Me.BudgetMainBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BudgetMainBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BudgetMainBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BudgetMainBindingNavigatorSaveItem})
        Me.BudgetMainBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BudgetMainBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BudgetMainBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BudgetMainBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BudgetMainBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BudgetMainBindingNavigator.Name = "BudgetMainBindingNavigator"
        Me.BudgetMainBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BudgetMainBindingNavigator.Size = New System.Drawing.Size(1117, 25)
        Me.BudgetMainBindingNavigator.TabIndex = 0
        Me.BudgetMainBindingNavigator.Text = "BindingNavigator1"
        Me.BudgetMainBindingNavigator.Visible = False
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
        'BudgetMainBindingNavigatorSaveItem
        '
        Me.BudgetMainBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BudgetMainBindingNavigatorSaveItem.Image = CType(resources.GetObject("BudgetMainBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BudgetMainBindingNavigatorSaveItem.Name = "BudgetMainBindingNavigatorSaveItem"
        Me.BudgetMainBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BudgetMainBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BudgetMainDataGridView
        '
        Me.BudgetMainDataGridView.AllowUserToAddRows = False
        Me.BudgetMainDataGridView.AllowUserToDeleteRows = False
        Me.BudgetMainDataGridView.AutoGenerateColumns = False
        Me.BudgetMainDataGridView.BackgroundColor = System.Drawing.Color.Teal
        Me.BudgetMainDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BudgetMainDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BudgetMainDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.BudgetMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetMainDataGridView.ColumnHeadersVisible = False
        Me.BudgetMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.BudgetAmt, Me.BudgetConsumedAmt, Me.BudgetBalAmt})
        Me.BudgetMainDataGridView.DataSource = Me.BudgetMainBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BudgetMainDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.BudgetMainDataGridView.Location = New System.Drawing.Point(11, 16)
        Me.BudgetMainDataGridView.Name = "BudgetMainDataGridView"
        Me.BudgetMainDataGridView.ReadOnly = True
        Me.BudgetMainDataGridView.RowHeadersVisible = False
        Me.BudgetMainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BudgetMainDataGridView.Size = New System.Drawing.Size(340, 289)
        Me.BudgetMainDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BudgetName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "BudgetName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'BudgetAmt
        '
        Me.BudgetAmt.DataPropertyName = "BudgetAmt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        Me.BudgetAmt.DefaultCellStyle = DataGridViewCellStyle9
        Me.BudgetAmt.HeaderText = "BudgetAmt"
        Me.BudgetAmt.Name = "BudgetAmt"
        Me.BudgetAmt.ReadOnly = True
        '
        'BudgetConsumedAmt
        '
        Me.BudgetConsumedAmt.DataPropertyName = "BudgetConsumedAmt"
        Me.BudgetConsumedAmt.HeaderText = "BudgetConsumedAmt"
        Me.BudgetConsumedAmt.Name = "BudgetConsumedAmt"
        Me.BudgetConsumedAmt.ReadOnly = True
        Me.BudgetConsumedAmt.Visible = False
        '
        'BudgetBalAmt
        '
        Me.BudgetBalAmt.DataPropertyName = "BudgetBalAmt"
        Me.BudgetBalAmt.HeaderText = "BudgetBalAmt"
        Me.BudgetBalAmt.Name = "BudgetBalAmt"
        Me.BudgetBalAmt.ReadOnly = True
        Me.BudgetBalAmt.Visible = False
        '
        'BudgetAssignBindingSource
        '
        Me.BudgetAssignBindingSource.DataMember = "BudgetAssign"
        Me.BudgetAssignBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button29.Location = New System.Drawing.Point(373, 52)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(45, 32)
        Me.Button29.TabIndex = 364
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
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID", "Search By Mob"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(830, 57)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(128, 21)
        Me.ItemSearchModeComboBox.TabIndex = 362
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.SystemColors.Control
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(417, 52)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(548, 32)
        Me.SearchText2.TabIndex = 363
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn17})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(373, 89)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(645, 148)
        Me.LedgerHeadTblDataGridView.TabIndex = 364
        Me.LedgerHeadTblDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 250
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedgID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LedgID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 200
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LedMobNo"
        Me.DataGridViewTextBoxColumn17.HeaderText = "LedMobNo"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.Teal
        Me.AddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(964, 52)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(126, 32)
        Me.AddBtn.TabIndex = 422
        Me.AddBtn.Text = "Add    >>>"
        Me.AddBtn.UseVisualStyleBackColor = False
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
        Me.SaveBtn2.Location = New System.Drawing.Point(1160, 559)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(156, 28)
        Me.SaveBtn2.TabIndex = 423
        Me.SaveBtn2.Text = "Save"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(1443, 321)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(10, 116)
        Me.LedgerMainTBLDataGridView.TabIndex = 423
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LedChqDate"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedVoucherName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LedBranch"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LedLedgerName"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "LedChqNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedDr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LedDr"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedCr"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedCr"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'BudgetStartDTDateTimePicker
        '
        Me.BudgetStartDTDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BudgetMainBindingSource, "BudgetStartDT", True))
        Me.BudgetStartDTDateTimePicker.Enabled = False
        Me.BudgetStartDTDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BudgetStartDTDateTimePicker.Location = New System.Drawing.Point(94, 474)
        Me.BudgetStartDTDateTimePicker.Name = "BudgetStartDTDateTimePicker"
        Me.BudgetStartDTDateTimePicker.Size = New System.Drawing.Size(114, 20)
        Me.BudgetStartDTDateTimePicker.TabIndex = 425
        '
        'BudgetEndDTDateTimePicker
        '
        Me.BudgetEndDTDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BudgetMainBindingSource, "BudgetEndDT", True))
        Me.BudgetEndDTDateTimePicker.Enabled = False
        Me.BudgetEndDTDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BudgetEndDTDateTimePicker.Location = New System.Drawing.Point(94, 500)
        Me.BudgetEndDTDateTimePicker.Name = "BudgetEndDTDateTimePicker"
        Me.BudgetEndDTDateTimePicker.Size = New System.Drawing.Size(114, 20)
        Me.BudgetEndDTDateTimePicker.TabIndex = 426
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1329, 45)
        Me.Panel2.TabIndex = 427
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
        Me.TittleHead.Size = New System.Drawing.Size(246, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Budgeting And Controlling"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1235, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1447, 241)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(13, 70)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1329, 602)
        Me.ShapeContainer1.TabIndex = 428
        Me.ShapeContainer1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.PrintBtn)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.CreateBudgetBtn)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ShowBtn)
        Me.Panel1.Controls.Add(Me.BudgetEndDTDateTimePicker)
        Me.Panel1.Controls.Add(Me.BudgetMainDataGridView)
        Me.Panel1.Controls.Add(Me.BudgetStartDTDateTimePicker)
        Me.Panel1.Controls.Add(Me.BudgetDescriptionTextBox)
        Me.Panel1.Location = New System.Drawing.Point(-1, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(364, 559)
        Me.Panel1.TabIndex = 429
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(11, 500)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(84, 20)
        Me.Button6.TabIndex = 433
        Me.Button6.Text = "End Date"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(11, 474)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 20)
        Me.Button3.TabIndex = 430
        Me.Button3.Text = "Start Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ShowBtn
        '
        Me.ShowBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowBtn.FlatAppearance.BorderSize = 0
        Me.ShowBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ShowBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBtn.ForeColor = System.Drawing.Color.White
        Me.ShowBtn.Location = New System.Drawing.Point(214, 474)
        Me.ShowBtn.Name = "ShowBtn"
        Me.ShowBtn.Size = New System.Drawing.Size(137, 46)
        Me.ShowBtn.TabIndex = 431
        Me.ShowBtn.Text = "Calculate And Show"
        Me.ShowBtn.UseVisualStyleBackColor = False
        '
        'BudgetDescriptionTextBox
        '
        Me.BudgetDescriptionTextBox.BackColor = System.Drawing.Color.Teal
        Me.BudgetDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BudgetDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BudgetMainBindingSource, "BudgetDescription", True))
        Me.BudgetDescriptionTextBox.ForeColor = System.Drawing.Color.White
        Me.BudgetDescriptionTextBox.Location = New System.Drawing.Point(11, 311)
        Me.BudgetDescriptionTextBox.Multiline = True
        Me.BudgetDescriptionTextBox.Name = "BudgetDescriptionTextBox"
        Me.BudgetDescriptionTextBox.Size = New System.Drawing.Size(340, 126)
        Me.BudgetDescriptionTextBox.TabIndex = 432
        '
        'CreateBudgetBtn
        '
        Me.CreateBudgetBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CreateBudgetBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CreateBudgetBtn.FlatAppearance.BorderSize = 0
        Me.CreateBudgetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CreateBudgetBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CreateBudgetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateBudgetBtn.ForeColor = System.Drawing.Color.White
        Me.CreateBudgetBtn.Location = New System.Drawing.Point(11, 443)
        Me.CreateBudgetBtn.Name = "CreateBudgetBtn"
        Me.CreateBudgetBtn.Size = New System.Drawing.Size(340, 28)
        Me.CreateBudgetBtn.TabIndex = 430
        Me.CreateBudgetBtn.Text = "Create New Budget"
        Me.CreateBudgetBtn.UseVisualStyleBackColor = False
        '
        'CellNoTxt
        '
        Me.CellNoTxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CellNoTxt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellNoTxt.ForeColor = System.Drawing.Color.Khaki
        Me.CellNoTxt.Location = New System.Drawing.Point(1439, 117)
        Me.CellNoTxt.Name = "CellNoTxt"
        Me.CellNoTxt.Size = New System.Drawing.Size(28, 14)
        Me.CellNoTxt.TabIndex = 430
        Me.CellNoTxt.Text = "0"
        Me.CellNoTxt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1003, 559)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 28)
        Me.Button1.TabIndex = 431
        Me.Button1.Text = "Remove Selected"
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
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1003, 496)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 20)
        Me.Button2.TabIndex = 432
        Me.Button2.Text = "Assigned Amount"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BudgetAssignDataGridView
        '
        Me.BudgetAssignDataGridView.AllowUserToAddRows = False
        Me.BudgetAssignDataGridView.AllowUserToDeleteRows = False
        Me.BudgetAssignDataGridView.AutoGenerateColumns = False
        Me.BudgetAssignDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BudgetAssignDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BudgetAssignDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.BudgetAssignDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.BudgetAssignDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetAssignDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.BudAssignBranch})
        Me.BudgetAssignDataGridView.DataSource = Me.BudgetAssignBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BudgetAssignDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.BudgetAssignDataGridView.Location = New System.Drawing.Point(373, 90)
        Me.BudgetAssignDataGridView.Name = "BudgetAssignDataGridView"
        Me.BudgetAssignDataGridView.RowHeadersVisible = False
        Me.BudgetAssignDataGridView.Size = New System.Drawing.Size(943, 400)
        Me.BudgetAssignDataGridView.TabIndex = 2
        '
        'AssignedTot
        '
        Me.AssignedTot.BackColor = System.Drawing.Color.Teal
        Me.AssignedTot.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AssignedTot.FlatAppearance.BorderSize = 0
        Me.AssignedTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.AssignedTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.AssignedTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AssignedTot.ForeColor = System.Drawing.Color.White
        Me.AssignedTot.Location = New System.Drawing.Point(1146, 496)
        Me.AssignedTot.Name = "AssignedTot"
        Me.AssignedTot.Size = New System.Drawing.Size(170, 20)
        Me.AssignedTot.TabIndex = 434
        Me.AssignedTot.Text = "0"
        Me.AssignedTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AssignedTot.UseVisualStyleBackColor = False
        '
        'ConsumedTot
        '
        Me.ConsumedTot.BackColor = System.Drawing.Color.Teal
        Me.ConsumedTot.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ConsumedTot.FlatAppearance.BorderSize = 0
        Me.ConsumedTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.ConsumedTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.ConsumedTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConsumedTot.ForeColor = System.Drawing.Color.White
        Me.ConsumedTot.Location = New System.Drawing.Point(1146, 517)
        Me.ConsumedTot.Name = "ConsumedTot"
        Me.ConsumedTot.Size = New System.Drawing.Size(170, 20)
        Me.ConsumedTot.TabIndex = 436
        Me.ConsumedTot.Text = "0"
        Me.ConsumedTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ConsumedTot.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(1003, 517)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(143, 20)
        Me.Button9.TabIndex = 435
        Me.Button9.Text = "Consumed Amount"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'BalanceTot
        '
        Me.BalanceTot.BackColor = System.Drawing.Color.Teal
        Me.BalanceTot.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BalanceTot.FlatAppearance.BorderSize = 0
        Me.BalanceTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.BalanceTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.BalanceTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BalanceTot.ForeColor = System.Drawing.Color.White
        Me.BalanceTot.Location = New System.Drawing.Point(1146, 538)
        Me.BalanceTot.Name = "BalanceTot"
        Me.BalanceTot.Size = New System.Drawing.Size(170, 20)
        Me.BalanceTot.TabIndex = 438
        Me.BalanceTot.Text = "0"
        Me.BalanceTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BalanceTot.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(1003, 538)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(143, 20)
        Me.Button11.TabIndex = 437
        Me.Button11.Text = "Balance Amount"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PrintBtn.FlatAppearance.BorderSize = 0
        Me.PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Location = New System.Drawing.Point(11, 523)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(340, 28)
        Me.PrintBtn.TabIndex = 439
        Me.PrintBtn.Text = "Print"
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BudgetAssignName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "BudgetAssignName"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "BudgetAssiLedger"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 400
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "BudgetAssiAssignedAmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn10.HeaderText = "Assigned Amt"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 170
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BudgetAssiConsumendAmt"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "n3"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn11.HeaderText = "Consumed Amt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 170
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BudgetAssiBalanceAmt"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "n3"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn12.HeaderText = "Balance Amt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 170
        '
        'BudAssignBranch
        '
        Me.BudAssignBranch.DataPropertyName = "BudAssignBranch"
        Me.BudAssignBranch.HeaderText = "BudAssignBranch"
        Me.BudAssignBranch.Name = "BudAssignBranch"
        Me.BudAssignBranch.Visible = False
        '
        'BudgetAssign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1329, 602)
        Me.Controls.Add(Me.BalanceTot)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.ConsumedTot)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.AssignedTot)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CellNoTxt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.BudgetAssignDataGridView)
        Me.Controls.Add(Me.BudgetMainBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "BudgetAssign"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BudgetAssign"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetMainBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BudgetMainBindingNavigator.ResumeLayout(False)
        Me.BudgetMainBindingNavigator.PerformLayout()
        CType(Me.BudgetMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetAssignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BudgetAssignDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents BudgetMainBindingSource As BindingSource
    Friend WithEvents BudgetMainTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BudgetMainTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BudgetMainBindingNavigator As BindingNavigator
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
    Friend WithEvents BudgetMainBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BudgetAssignTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BudgetAssignTableAdapter
    Friend WithEvents BudgetMainDataGridView As DataGridView
    Friend WithEvents BudgetAssignBindingSource As BindingSource
    Friend WithEvents Button29 As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents AddBtn As Button
    Friend WithEvents SaveBtn2 As Button
    Friend WithEvents LedgerMainTBLBindingSource As BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents LedgerMainTBLDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents BudgetStartDTDateTimePicker As DateTimePicker
    Friend WithEvents BudgetEndDTDateTimePicker As DateTimePicker
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents BudgetAmt As DataGridViewTextBoxColumn
    Friend WithEvents BudgetConsumedAmt As DataGridViewTextBoxColumn
    Friend WithEvents BudgetBalAmt As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ShowBtn As Button
    Friend WithEvents CreateBudgetBtn As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents BudgetDescriptionTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents CellNoTxt As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents BudgetAssignDataGridView As DataGridView
    Friend WithEvents AssignedTot As Button
    Friend WithEvents ConsumedTot As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents BalanceTot As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents PrintBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents BudAssignBranch As DataGridViewTextBoxColumn
End Class
