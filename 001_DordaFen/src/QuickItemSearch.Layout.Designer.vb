Partial Class QuickItemSearch
    Inherits System.Windows.Forms.Form

    'This procedure is required by the Windows Form Designer.
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuickItemSearch))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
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
        Me.FillByItemNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.serchbtn = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.FillByItemCodeSmartToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemCodeSmartToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByItemBarcodeSmartToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemBarcodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemBarcodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemBarcodeSmartToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.summarypnl = New System.Windows.Forms.Panel()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ItemImagePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StockLocationHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationStkIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationStkOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchStkIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchStkOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchStkIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchStkOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BalLocationStk = New System.Windows.Forms.Button()
        Me.StockLocOUT = New System.Windows.Forms.Button()
        Me.stklocin = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BalanceBtn = New System.Windows.Forms.Button()
        Me.StockOut = New System.Windows.Forms.Button()
        Me.StkInBtn = New System.Windows.Forms.Button()
        Me.OldDate = New System.Windows.Forms.DateTimePicker()
        Me.NewDate = New System.Windows.Forms.DateTimePicker()
        Me.LoadBtn = New System.Windows.Forms.Button()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.BatchStkinbtn = New System.Windows.Forms.Button()
        Me.BatchStkOOUT = New System.Windows.Forms.Button()
        Me.BalBatch = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.balstk2 = New System.Windows.Forms.Button()
        Me.stockout2 = New System.Windows.Forms.Button()
        Me.stockin2 = New System.Windows.Forms.Button()
        Me.FillByBatchItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BatchItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BatchItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBatchItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button22 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ShowCostCtrG = New System.Windows.Forms.TextBox()
        Me.ShowCostTxt = New System.Windows.Forms.TextBox()
        Me.ViewTxt = New System.Windows.Forms.TextBox()
        Me.ShowCostTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCostRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSaleRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByItemNameToolStrip.SuspendLayout()
        Me.FillByItemCodeSmartToolStrip.SuspendLayout()
        Me.FillByItemBarcodeSmartToolStrip.SuspendLayout()
        Me.summarypnl.SuspendLayout()
        CType(Me.ItemImagePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.FillByBatchItemCodeToolStrip.SuspendLayout()
        Me.SuspendLayout()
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
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(1254, 25)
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
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.ItemCostRate, Me.ItemSaleRate})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(12, 86)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 25
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(606, 424)
        Me.ItemHeadTblDataGridView.TabIndex = 1
        '
        'FillByItemNameToolStrip
        '
        Me.FillByItemNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemNameToolStripLabel, Me.ItemNameToolStripTextBox, Me.FillByItemNameToolStripButton})
        Me.FillByItemNameToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemNameToolStrip.Name = "FillByItemNameToolStrip"
        Me.FillByItemNameToolStrip.Size = New System.Drawing.Size(1254, 25)
        Me.FillByItemNameToolStrip.TabIndex = 2
        Me.FillByItemNameToolStrip.Text = "FillByItemNameToolStrip"
        Me.FillByItemNameToolStrip.Visible = False
        '
        'ItemNameToolStripLabel
        '
        Me.ItemNameToolStripLabel.Name = "ItemNameToolStripLabel"
        Me.ItemNameToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.ItemNameToolStripLabel.Text = "ItemName:"
        '
        'ItemNameToolStripTextBox
        '
        Me.ItemNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ItemNameToolStripTextBox.Name = "ItemNameToolStripTextBox"
        Me.ItemNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByItemNameToolStripButton
        '
        Me.FillByItemNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByItemNameToolStripButton.Name = "FillByItemNameToolStripButton"
        Me.FillByItemNameToolStripButton.Size = New System.Drawing.Size(95, 22)
        Me.FillByItemNameToolStripButton.Text = "FillByItemName"
        '
        'serchbtn
        '
        Me.serchbtn.BackColor = System.Drawing.Color.Teal
        Me.serchbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.serchbtn.FlatAppearance.BorderSize = 0
        Me.serchbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.serchbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.serchbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.serchbtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serchbtn.ForeColor = System.Drawing.Color.White
        Me.serchbtn.Location = New System.Drawing.Point(536, 48)
        Me.serchbtn.Name = "serchbtn"
        Me.serchbtn.Size = New System.Drawing.Size(82, 32)
        Me.serchbtn.TabIndex = 403
        Me.serchbtn.Text = "Search"
        Me.serchbtn.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(12, 48)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(45, 32)
        Me.Button14.TabIndex = 402
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.White
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(403, 54)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(127, 21)
        Me.ItemSearchModeComboBox.TabIndex = 401
        '
        'SearchText2
        '
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(57, 48)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(480, 32)
        Me.SearchText2.TabIndex = 400
        '
        'FillByItemCodeSmartToolStrip
        '
        Me.FillByItemCodeSmartToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemCodeToolStripLabel, Me.ItemCodeToolStripTextBox, Me.FillByItemCodeSmartToolStripButton})
        Me.FillByItemCodeSmartToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemCodeSmartToolStrip.Name = "FillByItemCodeSmartToolStrip"
        Me.FillByItemCodeSmartToolStrip.Size = New System.Drawing.Size(1254, 25)
        Me.FillByItemCodeSmartToolStrip.TabIndex = 404
        Me.FillByItemCodeSmartToolStrip.Text = "FillByItemCodeSmartToolStrip"
        Me.FillByItemCodeSmartToolStrip.Visible = False
        '
        'ItemCodeToolStripLabel
        '
        Me.ItemCodeToolStripLabel.Name = "ItemCodeToolStripLabel"
        Me.ItemCodeToolStripLabel.Size = New System.Drawing.Size(62, 22)
        Me.ItemCodeToolStripLabel.Text = "ItemCode:"
        '
        'ItemCodeToolStripTextBox
        '
        Me.ItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ItemCodeToolStripTextBox.Name = "ItemCodeToolStripTextBox"
        Me.ItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByItemCodeSmartToolStripButton
        '
        Me.FillByItemCodeSmartToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByItemCodeSmartToolStripButton.Name = "FillByItemCodeSmartToolStripButton"
        Me.FillByItemCodeSmartToolStripButton.Size = New System.Drawing.Size(122, 22)
        Me.FillByItemCodeSmartToolStripButton.Text = "FillByItemCodeSmart"
        '
        'FillByItemBarcodeSmartToolStrip
        '
        Me.FillByItemBarcodeSmartToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemBarcodeToolStripLabel, Me.ItemBarcodeToolStripTextBox, Me.FillByItemBarcodeSmartToolStripButton})
        Me.FillByItemBarcodeSmartToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemBarcodeSmartToolStrip.Name = "FillByItemBarcodeSmartToolStrip"
        Me.FillByItemBarcodeSmartToolStrip.Size = New System.Drawing.Size(1254, 25)
        Me.FillByItemBarcodeSmartToolStrip.TabIndex = 405
        Me.FillByItemBarcodeSmartToolStrip.Text = "FillByItemBarcodeSmartToolStrip"
        Me.FillByItemBarcodeSmartToolStrip.Visible = False
        '
        'ItemBarcodeToolStripLabel
        '
        Me.ItemBarcodeToolStripLabel.Name = "ItemBarcodeToolStripLabel"
        Me.ItemBarcodeToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.ItemBarcodeToolStripLabel.Text = "ItemBarcode:"
        '
        'ItemBarcodeToolStripTextBox
        '
        Me.ItemBarcodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ItemBarcodeToolStripTextBox.Name = "ItemBarcodeToolStripTextBox"
        Me.ItemBarcodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByItemBarcodeSmartToolStripButton
        '
        Me.FillByItemBarcodeSmartToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByItemBarcodeSmartToolStripButton.Name = "FillByItemBarcodeSmartToolStripButton"
        Me.FillByItemBarcodeSmartToolStripButton.Size = New System.Drawing.Size(137, 22)
        Me.FillByItemBarcodeSmartToolStripButton.Text = "FillByItemBarcodeSmart"
        '
        'summarypnl
        '
        Me.summarypnl.Controls.Add(Me.Button18)
        Me.summarypnl.Controls.Add(Me.Button19)
        Me.summarypnl.Controls.Add(Me.Button17)
        Me.summarypnl.Controls.Add(Me.Button12)
        Me.summarypnl.Controls.Add(Me.Button13)
        Me.summarypnl.Controls.Add(Me.Button15)
        Me.summarypnl.Controls.Add(Me.Button16)
        Me.summarypnl.Controls.Add(Me.Button11)
        Me.summarypnl.Controls.Add(Me.Button10)
        Me.summarypnl.Controls.Add(Me.Button9)
        Me.summarypnl.Controls.Add(Me.ItemImagePictureBox1)
        Me.summarypnl.Controls.Add(Me.Button8)
        Me.summarypnl.Controls.Add(Me.Button7)
        Me.summarypnl.Controls.Add(Me.Button5)
        Me.summarypnl.Controls.Add(Me.Button6)
        Me.summarypnl.Controls.Add(Me.Button4)
        Me.summarypnl.Controls.Add(Me.Button3)
        Me.summarypnl.Controls.Add(Me.Button2)
        Me.summarypnl.Controls.Add(Me.Button1)
        Me.summarypnl.Controls.Add(Me.StockLocationHeadDataGridView)
        Me.summarypnl.Controls.Add(Me.BranchHeadTblDataGridView)
        Me.summarypnl.Controls.Add(Me.BatchHeadDataGridView)
        Me.summarypnl.Location = New System.Drawing.Point(624, 48)
        Me.summarypnl.Name = "summarypnl"
        Me.summarypnl.Size = New System.Drawing.Size(557, 498)
        Me.summarypnl.TabIndex = 407
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.ForestGreen
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(100, 469)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(292, 20)
        Me.Button18.TabIndex = 446
        Me.Button18.Text = "0.000"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.ForestGreen
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.Location = New System.Drawing.Point(7, 469)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(93, 20)
        Me.Button19.TabIndex = 445
        Me.Button19.Text = "Total Stock"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.ForestGreen
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(187, 275)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(134, 20)
        Me.Button17.TabIndex = 444
        Me.Button17.Text = "Expiry DT"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.ForestGreen
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(320, 275)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(72, 20)
        Me.Button12.TabIndex = 443
        Me.Button12.Text = "Qty"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.ForestGreen
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(87, 275)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 20)
        Me.Button13.TabIndex = 442
        Me.Button13.Text = "Production DT"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.ForestGreen
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(7, 275)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 20)
        Me.Button15.TabIndex = 441
        Me.Button15.Text = "Batch Code"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.ForestGreen
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(7, 253)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(385, 22)
        Me.Button16.TabIndex = 440
        Me.Button16.Text = "Stock On Batches"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Purple
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(474, 29)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(70, 20)
        Me.Button11.TabIndex = 439
        Me.Button11.Text = "Qty"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Purple
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(346, 29)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(129, 20)
        Me.Button10.TabIndex = 438
        Me.Button10.Text = "Location"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Purple
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(245, 29)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(101, 20)
        Me.Button9.TabIndex = 437
        Me.Button9.Text = "Branch"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ItemImagePictureBox1
        '
        Me.ItemImagePictureBox1.Location = New System.Drawing.Point(398, 295)
        Me.ItemImagePictureBox1.Name = "ItemImagePictureBox1"
        Me.ItemImagePictureBox1.Size = New System.Drawing.Size(146, 146)
        Me.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ItemImagePictureBox1.TabIndex = 423
        Me.ItemImagePictureBox1.TabStop = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Crimson
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(171, 29)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(68, 20)
        Me.Button8.TabIndex = 436
        Me.Button8.Text = "Qty"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Crimson
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(7, 29)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(167, 20)
        Me.Button7.TabIndex = 435
        Me.Button7.Text = "Branch"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Purple
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(338, 226)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(206, 20)
        Me.Button5.TabIndex = 434
        Me.Button5.Text = "0.000"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Purple
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(245, 226)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 20)
        Me.Button6.TabIndex = 433
        Me.Button6.Text = "Total Stock"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Purple
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(245, 7)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(299, 22)
        Me.Button4.TabIndex = 432
        Me.Button4.Text = "Stock On Location/Godowns"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Crimson
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(7, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(232, 22)
        Me.Button3.TabIndex = 422
        Me.Button3.Text = "Stock On Branches"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Crimson
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(100, 226)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 20)
        Me.Button2.TabIndex = 421
        Me.Button2.Text = "0.000"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Crimson
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(7, 226)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 20)
        Me.Button1.TabIndex = 420
        Me.Button1.Text = "Total Stock"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'StockLocationHeadDataGridView
        '
        Me.StockLocationHeadDataGridView.AllowUserToAddRows = False
        Me.StockLocationHeadDataGridView.AllowUserToDeleteRows = False
        Me.StockLocationHeadDataGridView.AutoGenerateColumns = False
        Me.StockLocationHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.StockLocationHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.StockLocationHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StockLocationHeadDataGridView.ColumnHeadersVisible = False
        Me.StockLocationHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.LocationStkIN, Me.LocationStkOUT})
        Me.StockLocationHeadDataGridView.DataSource = Me.StockLocationHeadBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockLocationHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.StockLocationHeadDataGridView.Location = New System.Drawing.Point(245, 48)
        Me.StockLocationHeadDataGridView.Name = "StockLocationHeadDataGridView"
        Me.StockLocationHeadDataGridView.ReadOnly = True
        Me.StockLocationHeadDataGridView.RowHeadersVisible = False
        Me.StockLocationHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockLocationHeadDataGridView.Size = New System.Drawing.Size(299, 179)
        Me.StockLocationHeadDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "StockLocBranch"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "StockLocationName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "StockLocationQty"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn9.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'LocationStkIN
        '
        Me.LocationStkIN.DataPropertyName = "LocationStkIN"
        Me.LocationStkIN.HeaderText = "LocationStkIN"
        Me.LocationStkIN.Name = "LocationStkIN"
        Me.LocationStkIN.ReadOnly = True
        Me.LocationStkIN.Visible = False
        '
        'LocationStkOUT
        '
        Me.LocationStkOUT.DataPropertyName = "LocationStkOUT"
        Me.LocationStkOUT.HeaderText = "LocationStkOUT"
        Me.LocationStkOUT.Name = "LocationStkOUT"
        Me.LocationStkOUT.ReadOnly = True
        Me.LocationStkOUT.Visible = False
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblDataGridView
        '
        Me.BranchHeadTblDataGridView.AllowUserToAddRows = False
        Me.BranchHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.BranchHeadTblDataGridView.AutoGenerateColumns = False
        Me.BranchHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BranchHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BranchHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranchHeadTblDataGridView.ColumnHeadersVisible = False
        Me.BranchHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.BranchStkIN, Me.BranchStkOUT})
        Me.BranchHeadTblDataGridView.DataSource = Me.BranchHeadTblBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BranchHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.BranchHeadTblDataGridView.GridColor = System.Drawing.Color.LightGray
        Me.BranchHeadTblDataGridView.Location = New System.Drawing.Point(7, 48)
        Me.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView"
        Me.BranchHeadTblDataGridView.ReadOnly = True
        Me.BranchHeadTblDataGridView.RowHeadersVisible = False
        Me.BranchHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BranchHeadTblDataGridView.Size = New System.Drawing.Size(232, 179)
        Me.BranchHeadTblDataGridView.TabIndex = 428
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BranchName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "BranchName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BranchQty"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = "0"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn3.HeaderText = "BranchQty"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'BranchStkIN
        '
        Me.BranchStkIN.DataPropertyName = "BranchStkIN"
        Me.BranchStkIN.HeaderText = "BranchStkIN"
        Me.BranchStkIN.Name = "BranchStkIN"
        Me.BranchStkIN.ReadOnly = True
        Me.BranchStkIN.Visible = False
        '
        'BranchStkOUT
        '
        Me.BranchStkOUT.DataPropertyName = "BranchStkOUT"
        Me.BranchStkOUT.HeaderText = "BranchStkOUT"
        Me.BranchStkOUT.Name = "BranchStkOUT"
        Me.BranchStkOUT.ReadOnly = True
        Me.BranchStkOUT.Visible = False
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BatchHeadDataGridView
        '
        Me.BatchHeadDataGridView.AllowUserToAddRows = False
        Me.BatchHeadDataGridView.AllowUserToDeleteRows = False
        Me.BatchHeadDataGridView.AutoGenerateColumns = False
        Me.BatchHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchHeadDataGridView.ColumnHeadersVisible = False
        Me.BatchHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn21, Me.BatchStkIN, Me.BatchStkOUT})
        Me.BatchHeadDataGridView.DataSource = Me.BatchHeadBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatchHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.BatchHeadDataGridView.Location = New System.Drawing.Point(7, 294)
        Me.BatchHeadDataGridView.Name = "BatchHeadDataGridView"
        Me.BatchHeadDataGridView.ReadOnly = True
        Me.BatchHeadDataGridView.RowHeadersVisible = False
        Me.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchHeadDataGridView.Size = New System.Drawing.Size(385, 176)
        Me.BatchHeadDataGridView.TabIndex = 431
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Batch Code"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BatchPackingDate"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Production DT"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Expiry DT"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "BatchAvailableQty"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn21.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'BatchStkIN
        '
        Me.BatchStkIN.DataPropertyName = "BatchStkIN"
        Me.BatchStkIN.HeaderText = "BatchStkIN"
        Me.BatchStkIN.Name = "BatchStkIN"
        Me.BatchStkIN.ReadOnly = True
        Me.BatchStkIN.Visible = False
        '
        'BatchStkOUT
        '
        Me.BatchStkOUT.DataPropertyName = "BatchStkOUT"
        Me.BatchStkOUT.HeaderText = "BatchStkOUT"
        Me.BatchStkOUT.Name = "BatchStkOUT"
        Me.BatchStkOUT.ReadOnly = True
        Me.BatchStkOUT.Visible = False
        '
        'BatchHeadBindingSource
        '
        Me.BatchHeadBindingSource.DataMember = "BatchHead"
        Me.BatchHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BalLocationStk
        '
        Me.BalLocationStk.Location = New System.Drawing.Point(135, 82)
        Me.BalLocationStk.Name = "BalLocationStk"
        Me.BalLocationStk.Size = New System.Drawing.Size(75, 23)
        Me.BalLocationStk.TabIndex = 431
        Me.BalLocationStk.Text = "BalLocationStk"
        Me.BalLocationStk.UseVisualStyleBackColor = True
        '
        'StockLocOUT
        '
        Me.StockLocOUT.Location = New System.Drawing.Point(135, 53)
        Me.StockLocOUT.Name = "StockLocOUT"
        Me.StockLocOUT.Size = New System.Drawing.Size(75, 23)
        Me.StockLocOUT.TabIndex = 430
        Me.StockLocOUT.Text = "StockLocOUT"
        Me.StockLocOUT.UseVisualStyleBackColor = True
        '
        'stklocin
        '
        Me.stklocin.Location = New System.Drawing.Point(135, 24)
        Me.stklocin.Name = "stklocin"
        Me.stklocin.Size = New System.Drawing.Size(75, 23)
        Me.stklocin.TabIndex = 429
        Me.stklocin.Text = "stkLocIN"
        Me.stklocin.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BranchHeadTblBindingSource
        Me.ComboBox1.DisplayMember = "BranchName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(18, 101)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox1.TabIndex = 427
        '
        'BalanceBtn
        '
        Me.BalanceBtn.Location = New System.Drawing.Point(18, 72)
        Me.BalanceBtn.Name = "BalanceBtn"
        Me.BalanceBtn.Size = New System.Drawing.Size(75, 23)
        Me.BalanceBtn.TabIndex = 426
        Me.BalanceBtn.Text = "bal stk"
        Me.BalanceBtn.UseVisualStyleBackColor = True
        '
        'StockOut
        '
        Me.StockOut.Location = New System.Drawing.Point(18, 43)
        Me.StockOut.Name = "StockOut"
        Me.StockOut.Size = New System.Drawing.Size(75, 23)
        Me.StockOut.TabIndex = 425
        Me.StockOut.Text = "StockOUT"
        Me.StockOut.UseVisualStyleBackColor = True
        '
        'StkInBtn
        '
        Me.StkInBtn.Location = New System.Drawing.Point(18, 14)
        Me.StkInBtn.Name = "StkInBtn"
        Me.StkInBtn.Size = New System.Drawing.Size(75, 23)
        Me.StkInBtn.TabIndex = 424
        Me.StkInBtn.Text = "StockIN"
        Me.StkInBtn.UseVisualStyleBackColor = True
        '
        'OldDate
        '
        Me.OldDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldDate.Location = New System.Drawing.Point(18, 128)
        Me.OldDate.Name = "OldDate"
        Me.OldDate.Size = New System.Drawing.Size(119, 20)
        Me.OldDate.TabIndex = 410
        Me.OldDate.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        '
        'NewDate
        '
        Me.NewDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NewDate.Location = New System.Drawing.Point(185, 128)
        Me.NewDate.Name = "NewDate"
        Me.NewDate.Size = New System.Drawing.Size(119, 20)
        Me.NewDate.TabIndex = 411
        '
        'LoadBtn
        '
        Me.LoadBtn.BackColor = System.Drawing.Color.Teal
        Me.LoadBtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.LoadBtn.FlatAppearance.BorderSize = 0
        Me.LoadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LoadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LoadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadBtn.ForeColor = System.Drawing.Color.White
        Me.LoadBtn.Location = New System.Drawing.Point(365, 509)
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Size = New System.Drawing.Size(253, 37)
        Me.LoadBtn.TabIndex = 412
        Me.LoadBtn.Text = "Stock Enquiry (Branches, Locations, Batches)"
        Me.LoadBtn.UseVisualStyleBackColor = False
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
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'StockLocationHeadTableAdapter
        '
        Me.StockLocationHeadTableAdapter.ClearBeforeFill = True
        '
        'BatchHeadTableAdapter
        '
        Me.BatchHeadTableAdapter.ClearBeforeFill = True
        '
        'BatchStkinbtn
        '
        Me.BatchStkinbtn.Location = New System.Drawing.Point(229, 24)
        Me.BatchStkinbtn.Name = "BatchStkinbtn"
        Me.BatchStkinbtn.Size = New System.Drawing.Size(75, 23)
        Me.BatchStkinbtn.TabIndex = 432
        Me.BatchStkinbtn.Text = "BatchStkin"
        Me.BatchStkinbtn.UseVisualStyleBackColor = True
        '
        'BatchStkOOUT
        '
        Me.BatchStkOOUT.Location = New System.Drawing.Point(229, 53)
        Me.BatchStkOOUT.Name = "BatchStkOOUT"
        Me.BatchStkOOUT.Size = New System.Drawing.Size(75, 23)
        Me.BatchStkOOUT.TabIndex = 433
        Me.BatchStkOOUT.Text = "BatchStkOOUT"
        Me.BatchStkOOUT.UseVisualStyleBackColor = True
        '
        'BalBatch
        '
        Me.BalBatch.Location = New System.Drawing.Point(229, 82)
        Me.BalBatch.Name = "BalBatch"
        Me.BalBatch.Size = New System.Drawing.Size(75, 23)
        Me.BalBatch.TabIndex = 434
        Me.BalBatch.Text = "BalBatch"
        Me.BalBatch.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.balstk2)
        Me.Panel1.Controls.Add(Me.stockout2)
        Me.Panel1.Controls.Add(Me.stockin2)
        Me.Panel1.Controls.Add(Me.BalBatch)
        Me.Panel1.Controls.Add(Me.NewDate)
        Me.Panel1.Controls.Add(Me.BatchStkOOUT)
        Me.Panel1.Controls.Add(Me.OldDate)
        Me.Panel1.Controls.Add(Me.BatchStkinbtn)
        Me.Panel1.Controls.Add(Me.BalLocationStk)
        Me.Panel1.Controls.Add(Me.StockLocOUT)
        Me.Panel1.Controls.Add(Me.stklocin)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.BalanceBtn)
        Me.Panel1.Controls.Add(Me.StockOut)
        Me.Panel1.Controls.Add(Me.StkInBtn)
        Me.Panel1.Location = New System.Drawing.Point(1256, 123)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(27, 12)
        Me.Panel1.TabIndex = 435
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 440
        Me.Label1.Text = "z"
        '
        'balstk2
        '
        Me.balstk2.Location = New System.Drawing.Point(58, 248)
        Me.balstk2.Name = "balstk2"
        Me.balstk2.Size = New System.Drawing.Size(75, 23)
        Me.balstk2.TabIndex = 437
        Me.balstk2.Text = "bal stk"
        Me.balstk2.UseVisualStyleBackColor = True
        '
        'stockout2
        '
        Me.stockout2.Location = New System.Drawing.Point(58, 219)
        Me.stockout2.Name = "stockout2"
        Me.stockout2.Size = New System.Drawing.Size(75, 23)
        Me.stockout2.TabIndex = 436
        Me.stockout2.Text = "StockOUT"
        Me.stockout2.UseVisualStyleBackColor = True
        '
        'stockin2
        '
        Me.stockin2.Location = New System.Drawing.Point(58, 190)
        Me.stockin2.Name = "stockin2"
        Me.stockin2.Size = New System.Drawing.Size(75, 23)
        Me.stockin2.TabIndex = 435
        Me.stockin2.Text = "StockIN"
        Me.stockin2.UseVisualStyleBackColor = True
        '
        'FillByBatchItemCodeToolStrip
        '
        Me.FillByBatchItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchItemCodeToolStripLabel, Me.BatchItemCodeToolStripTextBox, Me.FillByBatchItemCodeToolStripButton})
        Me.FillByBatchItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBatchItemCodeToolStrip.Name = "FillByBatchItemCodeToolStrip"
        Me.FillByBatchItemCodeToolStrip.Size = New System.Drawing.Size(1398, 25)
        Me.FillByBatchItemCodeToolStrip.TabIndex = 436
        Me.FillByBatchItemCodeToolStrip.Text = "FillByBatchItemCodeToolStrip"
        Me.FillByBatchItemCodeToolStrip.Visible = False
        '
        'BatchItemCodeToolStripLabel
        '
        Me.BatchItemCodeToolStripLabel.Name = "BatchItemCodeToolStripLabel"
        Me.BatchItemCodeToolStripLabel.Size = New System.Drawing.Size(92, 22)
        Me.BatchItemCodeToolStripLabel.Text = "BatchItemCode:"
        '
        'BatchItemCodeToolStripTextBox
        '
        Me.BatchItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BatchItemCodeToolStripTextBox.Name = "BatchItemCodeToolStripTextBox"
        Me.BatchItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBatchItemCodeToolStripButton
        '
        Me.FillByBatchItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBatchItemCodeToolStripButton.Name = "FillByBatchItemCodeToolStripButton"
        Me.FillByBatchItemCodeToolStripButton.Size = New System.Drawing.Size(121, 22)
        Me.FillByBatchItemCodeToolStripButton.Text = "FillByBatchItemCode"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(1099, 0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(94, 33)
        Me.Button21.TabIndex = 41
        Me.Button21.Text = "X"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1282, 292)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1194, 560)
        Me.ShapeContainer1.TabIndex = 438
        Me.ShapeContainer1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(12, 509)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(352, 37)
        Me.Button22.TabIndex = 439
        Me.Button22.Text = "Stock Enquiry (Branches)"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1194, 33)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "  Stock Enquiry"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'newpermission
        '
        Me.newpermission.Location = New System.Drawing.Point(570, 582)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 445
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'ShowCostCtrG
        '
        Me.ShowCostCtrG.Location = New System.Drawing.Point(1255, 458)
        Me.ShowCostCtrG.Name = "ShowCostCtrG"
        Me.ShowCostCtrG.Size = New System.Drawing.Size(71, 20)
        Me.ShowCostCtrG.TabIndex = 489
        '
        'ShowCostTxt
        '
        Me.ShowCostTxt.Location = New System.Drawing.Point(1256, 429)
        Me.ShowCostTxt.Name = "ShowCostTxt"
        Me.ShowCostTxt.Size = New System.Drawing.Size(71, 20)
        Me.ShowCostTxt.TabIndex = 488
        '
        'ViewTxt
        '
        Me.ViewTxt.Location = New System.Drawing.Point(1256, 400)
        Me.ViewTxt.Name = "ViewTxt"
        Me.ViewTxt.Size = New System.Drawing.Size(71, 20)
        Me.ViewTxt.TabIndex = 490
        '
        'ShowCostTimer
        '
        Me.ShowCostTimer.Interval = 3000
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ItemBarcode"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'ItemCostRate
        '
        Me.ItemCostRate.DataPropertyName = "ItemCostRate"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.ItemCostRate.DefaultCellStyle = DataGridViewCellStyle8
        Me.ItemCostRate.HeaderText = "Cost"
        Me.ItemCostRate.Name = "ItemCostRate"
        Me.ItemCostRate.ReadOnly = True
        '
        'ItemSaleRate
        '
        Me.ItemSaleRate.DataPropertyName = "ItemSaleRate"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.ItemSaleRate.DefaultCellStyle = DataGridViewCellStyle9
        Me.ItemSaleRate.HeaderText = "Retail"
        Me.ItemSaleRate.Name = "ItemSaleRate"
        Me.ItemSaleRate.ReadOnly = True
        '
        'QuickItemSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 560)
        Me.Controls.Add(Me.ViewTxt)
        Me.Controls.Add(Me.ShowCostCtrG)
        Me.Controls.Add(Me.ShowCostTxt)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.summarypnl)
        Me.Controls.Add(Me.LoadBtn)
        Me.Controls.Add(Me.serchbtn)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.FillByBatchItemCodeToolStrip)
        Me.Controls.Add(Me.FillByItemCodeSmartToolStrip)
        Me.Controls.Add(Me.FillByItemBarcodeSmartToolStrip)
        Me.Controls.Add(Me.FillByItemNameToolStrip)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "QuickItemSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuickItemSearch"
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByItemNameToolStrip.ResumeLayout(False)
        Me.FillByItemNameToolStrip.PerformLayout()
        Me.FillByItemCodeSmartToolStrip.ResumeLayout(False)
        Me.FillByItemCodeSmartToolStrip.PerformLayout()
        Me.FillByItemBarcodeSmartToolStrip.ResumeLayout(False)
        Me.FillByItemBarcodeSmartToolStrip.PerformLayout()
        Me.summarypnl.ResumeLayout(False)
        CType(Me.ItemImagePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FillByBatchItemCodeToolStrip.ResumeLayout(False)
        Me.FillByBatchItemCodeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
