<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartOfAccounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChartOfAccounts))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.LedgerHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LED_TITTLE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByCOA1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LED_TITTLEToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LED_TITTLEToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByCOA1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByCOA2ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LED_TITTLEToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LED_TITTLEToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LED_MAINGROUPToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LED_MAINGROUPToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByCOA2ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.FillByCOA3ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LED_TITTLEToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LED_TITTLEToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LED_MAINGROUPToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LED_MAINGROUPToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LED_GROUPToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LED_GROUPToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByCOA3ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByCOA4ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LED_TITTLEToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LED_TITTLEToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LED_MAINGROUPToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LED_MAINGROUPToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LED_GROUPToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LED_GROUPToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LED_SUBGROUPToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LED_SUBGROUPToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByCOA4ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.DordaFenDBDataSet1 = New DordaFen.DordaFenDBDataSet()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SettingsBtn = New System.Windows.Forms.Button()
        Me.AttachBTN = New System.Windows.Forms.Button()
        Me.StandardStatBttn = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShortKeysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerIDAutoGenerationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByCOA1ToolStrip.SuspendLayout()
        Me.FillByCOA2ToolStrip.SuspendLayout()
        Me.FillByCOA3ToolStrip.SuspendLayout()
        Me.FillByCOA4ToolStrip.SuspendLayout()
        CType(Me.DordaFenDBDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(1168, 415)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(171, 20)
        Me.TextBox4.TabIndex = 16
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(1168, 389)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(171, 20)
        Me.TextBox3.TabIndex = 15
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(1168, 363)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(171, 20)
        Me.TextBox2.TabIndex = 14
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(76, 39)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(312, 510)
        Me.TreeView1.TabIndex = 12
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1168, 337)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(171, 20)
        Me.TextBox1.TabIndex = 11
        '
        'LedgerHeadTblBindingNavigator
        '
        Me.LedgerHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerHeadTblBindingNavigator.BindingSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerHeadTblBindingNavigatorSaveItem})
        Me.LedgerHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerHeadTblBindingNavigator.Name = "LedgerHeadTblBindingNavigator"
        Me.LedgerHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(986, 25)
        Me.LedgerHeadTblBindingNavigator.TabIndex = 17
        Me.LedgerHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerHeadTblBindingNavigator.Visible = False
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
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'LedgerHeadTblBindingNavigatorSaveItem
        '
        Me.LedgerHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerHeadTblBindingNavigatorSaveItem.Name = "LedgerHeadTblBindingNavigatorSaveItem"
        Me.LedgerHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.LED_TITTLE, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.LedLedgerType, Me.LedgID, Me.LedDescription})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(394, 75)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowTemplate.Height = 28
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(614, 474)
        Me.LedgerHeadTblDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'LED_TITTLE
        '
        Me.LED_TITTLE.DataPropertyName = "LED_TITTLE"
        Me.LED_TITTLE.HeaderText = "Tittle"
        Me.LED_TITTLE.Name = "LED_TITTLE"
        Me.LED_TITTLE.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "LED_MAINGROUP"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Main Group"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "LED_GROUP"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "LED_SUBGROUP"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Sub Group"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'LedLedgerType
        '
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "LedLedgerType"
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedLedgerType.ReadOnly = True
        Me.LedLedgerType.Visible = False
        '
        'LedgID
        '
        Me.LedgID.DataPropertyName = "LedgID"
        Me.LedgID.HeaderText = "LedgID"
        Me.LedgID.Name = "LedgID"
        Me.LedgID.ReadOnly = True
        Me.LedgID.Visible = False
        '
        'LedDescription
        '
        Me.LedDescription.DataPropertyName = "LedDescription"
        Me.LedDescription.HeaderText = "LedDescription"
        Me.LedDescription.Name = "LedDescription"
        Me.LedDescription.ReadOnly = True
        Me.LedDescription.Visible = False
        '
        'FillByCOA1ToolStrip
        '
        Me.FillByCOA1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LED_TITTLEToolStripLabel, Me.LED_TITTLEToolStripTextBox, Me.FillByCOA1ToolStripButton})
        Me.FillByCOA1ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByCOA1ToolStrip.Name = "FillByCOA1ToolStrip"
        Me.FillByCOA1ToolStrip.Size = New System.Drawing.Size(986, 25)
        Me.FillByCOA1ToolStrip.TabIndex = 18
        Me.FillByCOA1ToolStrip.Text = "FillByCOA1ToolStrip"
        Me.FillByCOA1ToolStrip.Visible = False
        '
        'LED_TITTLEToolStripLabel
        '
        Me.LED_TITTLEToolStripLabel.Name = "LED_TITTLEToolStripLabel"
        Me.LED_TITTLEToolStripLabel.Size = New System.Drawing.Size(68, 22)
        Me.LED_TITTLEToolStripLabel.Text = "LED_TITTLE:"
        '
        'LED_TITTLEToolStripTextBox
        '
        Me.LED_TITTLEToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_TITTLEToolStripTextBox.Name = "LED_TITTLEToolStripTextBox"
        Me.LED_TITTLEToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByCOA1ToolStripButton
        '
        Me.FillByCOA1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByCOA1ToolStripButton.Name = "FillByCOA1ToolStripButton"
        Me.FillByCOA1ToolStripButton.Size = New System.Drawing.Size(70, 22)
        Me.FillByCOA1ToolStripButton.Text = "FillByCOA1"
        '
        'FillByCOA2ToolStrip
        '
        Me.FillByCOA2ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LED_TITTLEToolStripLabel1, Me.LED_TITTLEToolStripTextBox1, Me.LED_MAINGROUPToolStripLabel, Me.LED_MAINGROUPToolStripTextBox, Me.FillByCOA2ToolStripButton})
        Me.FillByCOA2ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByCOA2ToolStrip.Name = "FillByCOA2ToolStrip"
        Me.FillByCOA2ToolStrip.Size = New System.Drawing.Size(986, 25)
        Me.FillByCOA2ToolStrip.TabIndex = 19
        Me.FillByCOA2ToolStrip.Text = "FillByCOA2ToolStrip"
        Me.FillByCOA2ToolStrip.Visible = False
        '
        'LED_TITTLEToolStripLabel1
        '
        Me.LED_TITTLEToolStripLabel1.Name = "LED_TITTLEToolStripLabel1"
        Me.LED_TITTLEToolStripLabel1.Size = New System.Drawing.Size(68, 22)
        Me.LED_TITTLEToolStripLabel1.Text = "LED_TITTLE:"
        '
        'LED_TITTLEToolStripTextBox1
        '
        Me.LED_TITTLEToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_TITTLEToolStripTextBox1.Name = "LED_TITTLEToolStripTextBox1"
        Me.LED_TITTLEToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LED_MAINGROUPToolStripLabel
        '
        Me.LED_MAINGROUPToolStripLabel.Name = "LED_MAINGROUPToolStripLabel"
        Me.LED_MAINGROUPToolStripLabel.Size = New System.Drawing.Size(105, 22)
        Me.LED_MAINGROUPToolStripLabel.Text = "LED_MAINGROUP:"
        '
        'LED_MAINGROUPToolStripTextBox
        '
        Me.LED_MAINGROUPToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_MAINGROUPToolStripTextBox.Name = "LED_MAINGROUPToolStripTextBox"
        Me.LED_MAINGROUPToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByCOA2ToolStripButton
        '
        Me.FillByCOA2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByCOA2ToolStripButton.Name = "FillByCOA2ToolStripButton"
        Me.FillByCOA2ToolStripButton.Size = New System.Drawing.Size(70, 22)
        Me.FillByCOA2ToolStripButton.Text = "FillByCOA2"
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ChartOfAccountsTableAdapter = Nothing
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
        'FillByCOA3ToolStrip
        '
        Me.FillByCOA3ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LED_TITTLEToolStripLabel2, Me.LED_TITTLEToolStripTextBox2, Me.LED_MAINGROUPToolStripLabel1, Me.LED_MAINGROUPToolStripTextBox1, Me.LED_GROUPToolStripLabel, Me.LED_GROUPToolStripTextBox, Me.FillByCOA3ToolStripButton})
        Me.FillByCOA3ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByCOA3ToolStrip.Name = "FillByCOA3ToolStrip"
        Me.FillByCOA3ToolStrip.Size = New System.Drawing.Size(986, 25)
        Me.FillByCOA3ToolStrip.TabIndex = 20
        Me.FillByCOA3ToolStrip.Text = "FillByCOA3ToolStrip"
        Me.FillByCOA3ToolStrip.Visible = False
        '
        'LED_TITTLEToolStripLabel2
        '
        Me.LED_TITTLEToolStripLabel2.Name = "LED_TITTLEToolStripLabel2"
        Me.LED_TITTLEToolStripLabel2.Size = New System.Drawing.Size(68, 22)
        Me.LED_TITTLEToolStripLabel2.Text = "LED_TITTLE:"
        '
        'LED_TITTLEToolStripTextBox2
        '
        Me.LED_TITTLEToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_TITTLEToolStripTextBox2.Name = "LED_TITTLEToolStripTextBox2"
        Me.LED_TITTLEToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LED_MAINGROUPToolStripLabel1
        '
        Me.LED_MAINGROUPToolStripLabel1.Name = "LED_MAINGROUPToolStripLabel1"
        Me.LED_MAINGROUPToolStripLabel1.Size = New System.Drawing.Size(105, 22)
        Me.LED_MAINGROUPToolStripLabel1.Text = "LED_MAINGROUP:"
        '
        'LED_MAINGROUPToolStripTextBox1
        '
        Me.LED_MAINGROUPToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_MAINGROUPToolStripTextBox1.Name = "LED_MAINGROUPToolStripTextBox1"
        Me.LED_MAINGROUPToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LED_GROUPToolStripLabel
        '
        Me.LED_GROUPToolStripLabel.Name = "LED_GROUPToolStripLabel"
        Me.LED_GROUPToolStripLabel.Size = New System.Drawing.Size(74, 22)
        Me.LED_GROUPToolStripLabel.Text = "LED_GROUP:"
        '
        'LED_GROUPToolStripTextBox
        '
        Me.LED_GROUPToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_GROUPToolStripTextBox.Name = "LED_GROUPToolStripTextBox"
        Me.LED_GROUPToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByCOA3ToolStripButton
        '
        Me.FillByCOA3ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByCOA3ToolStripButton.Name = "FillByCOA3ToolStripButton"
        Me.FillByCOA3ToolStripButton.Size = New System.Drawing.Size(70, 22)
        Me.FillByCOA3ToolStripButton.Text = "FillByCOA3"
        '
        'FillByCOA4ToolStrip
        '
        Me.FillByCOA4ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LED_TITTLEToolStripLabel3, Me.LED_TITTLEToolStripTextBox3, Me.LED_MAINGROUPToolStripLabel2, Me.LED_MAINGROUPToolStripTextBox2, Me.LED_GROUPToolStripLabel1, Me.LED_GROUPToolStripTextBox1, Me.LED_SUBGROUPToolStripLabel, Me.LED_SUBGROUPToolStripTextBox, Me.FillByCOA4ToolStripButton})
        Me.FillByCOA4ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByCOA4ToolStrip.Name = "FillByCOA4ToolStrip"
        Me.FillByCOA4ToolStrip.Size = New System.Drawing.Size(986, 25)
        Me.FillByCOA4ToolStrip.TabIndex = 21
        Me.FillByCOA4ToolStrip.Text = "FillByCOA4ToolStrip"
        Me.FillByCOA4ToolStrip.Visible = False
        '
        'LED_TITTLEToolStripLabel3
        '
        Me.LED_TITTLEToolStripLabel3.Name = "LED_TITTLEToolStripLabel3"
        Me.LED_TITTLEToolStripLabel3.Size = New System.Drawing.Size(68, 22)
        Me.LED_TITTLEToolStripLabel3.Text = "LED_TITTLE:"
        '
        'LED_TITTLEToolStripTextBox3
        '
        Me.LED_TITTLEToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_TITTLEToolStripTextBox3.Name = "LED_TITTLEToolStripTextBox3"
        Me.LED_TITTLEToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'LED_MAINGROUPToolStripLabel2
        '
        Me.LED_MAINGROUPToolStripLabel2.Name = "LED_MAINGROUPToolStripLabel2"
        Me.LED_MAINGROUPToolStripLabel2.Size = New System.Drawing.Size(105, 22)
        Me.LED_MAINGROUPToolStripLabel2.Text = "LED_MAINGROUP:"
        '
        'LED_MAINGROUPToolStripTextBox2
        '
        Me.LED_MAINGROUPToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_MAINGROUPToolStripTextBox2.Name = "LED_MAINGROUPToolStripTextBox2"
        Me.LED_MAINGROUPToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LED_GROUPToolStripLabel1
        '
        Me.LED_GROUPToolStripLabel1.Name = "LED_GROUPToolStripLabel1"
        Me.LED_GROUPToolStripLabel1.Size = New System.Drawing.Size(74, 22)
        Me.LED_GROUPToolStripLabel1.Text = "LED_GROUP:"
        '
        'LED_GROUPToolStripTextBox1
        '
        Me.LED_GROUPToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_GROUPToolStripTextBox1.Name = "LED_GROUPToolStripTextBox1"
        Me.LED_GROUPToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LED_SUBGROUPToolStripLabel
        '
        Me.LED_SUBGROUPToolStripLabel.Name = "LED_SUBGROUPToolStripLabel"
        Me.LED_SUBGROUPToolStripLabel.Size = New System.Drawing.Size(95, 22)
        Me.LED_SUBGROUPToolStripLabel.Text = "LED_SUBGROUP:"
        '
        'LED_SUBGROUPToolStripTextBox
        '
        Me.LED_SUBGROUPToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LED_SUBGROUPToolStripTextBox.Name = "LED_SUBGROUPToolStripTextBox"
        Me.LED_SUBGROUPToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByCOA4ToolStripButton
        '
        Me.FillByCOA4ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByCOA4ToolStripButton.Name = "FillByCOA4ToolStripButton"
        Me.FillByCOA4ToolStripButton.Size = New System.Drawing.Size(70, 22)
        Me.FillByCOA4ToolStripButton.Text = "FillByCOA4"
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
        Me.Button4.Location = New System.Drawing.Point(939, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1017, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Chart Of Accounts"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1205, 237)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(101, 53)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1017, 555)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'DordaFenDBDataSet1
        '
        Me.DordaFenDBDataSet1.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.EditToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(108, 70)
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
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
        Me.DeleteBtn.Location = New System.Drawing.Point(-1, 117)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(72, 57)
        Me.DeleteBtn.TabIndex = 421
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(-1, 59)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(72, 57)
        Me.EditBtn.TabIndex = 420
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'NewBtn1
        '
        Me.NewBtn1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.NewBtn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn1.FlatAppearance.BorderSize = 0
        Me.NewBtn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NewBtn1.ForeColor = System.Drawing.Color.White
        Me.NewBtn1.Image = CType(resources.GetObject("NewBtn1.Image"), System.Drawing.Image)
        Me.NewBtn1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewBtn1.Location = New System.Drawing.Point(0, 1)
        Me.NewBtn1.Name = "NewBtn1"
        Me.NewBtn1.Size = New System.Drawing.Size(72, 57)
        Me.NewBtn1.TabIndex = 419
        Me.NewBtn1.Text = "New"
        Me.NewBtn1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel1.Controls.Add(Me.SettingsBtn)
        Me.Panel1.Controls.Add(Me.AttachBTN)
        Me.Panel1.Controls.Add(Me.StandardStatBttn)
        Me.Panel1.Controls.Add(Me.NewBtn1)
        Me.Panel1.Controls.Add(Me.EditBtn)
        Me.Panel1.Controls.Add(Me.DeleteBtn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(70, 522)
        Me.Panel1.TabIndex = 422
        '
        'SettingsBtn
        '
        Me.SettingsBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SettingsBtn.FlatAppearance.BorderSize = 0
        Me.SettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SettingsBtn.ForeColor = System.Drawing.Color.White
        Me.SettingsBtn.Image = CType(resources.GetObject("SettingsBtn.Image"), System.Drawing.Image)
        Me.SettingsBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SettingsBtn.Location = New System.Drawing.Point(0, 481)
        Me.SettingsBtn.Name = "SettingsBtn"
        Me.SettingsBtn.Size = New System.Drawing.Size(70, 41)
        Me.SettingsBtn.TabIndex = 729
        Me.SettingsBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SettingsBtn.UseVisualStyleBackColor = False
        '
        'AttachBTN
        '
        Me.AttachBTN.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AttachBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AttachBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AttachBTN.FlatAppearance.BorderSize = 0
        Me.AttachBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AttachBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AttachBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AttachBTN.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.AttachBTN.ForeColor = System.Drawing.Color.White
        Me.AttachBTN.Image = CType(resources.GetObject("AttachBTN.Image"), System.Drawing.Image)
        Me.AttachBTN.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AttachBTN.Location = New System.Drawing.Point(-1, 175)
        Me.AttachBTN.Name = "AttachBTN"
        Me.AttachBTN.Size = New System.Drawing.Size(72, 57)
        Me.AttachBTN.TabIndex = 728
        Me.AttachBTN.Text = "Attach"
        Me.AttachBTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AttachBTN.UseVisualStyleBackColor = False
        '
        'StandardStatBttn
        '
        Me.StandardStatBttn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.StandardStatBttn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StandardStatBttn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StandardStatBttn.FlatAppearance.BorderSize = 0
        Me.StandardStatBttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.StandardStatBttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.StandardStatBttn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StandardStatBttn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.StandardStatBttn.ForeColor = System.Drawing.Color.White
        Me.StandardStatBttn.Image = CType(resources.GetObject("StandardStatBttn.Image"), System.Drawing.Image)
        Me.StandardStatBttn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StandardStatBttn.Location = New System.Drawing.Point(-1, 233)
        Me.StandardStatBttn.Name = "StandardStatBttn"
        Me.StandardStatBttn.Size = New System.Drawing.Size(72, 57)
        Me.StandardStatBttn.TabIndex = 727
        Me.StandardStatBttn.Text = "Statement"
        Me.StandardStatBttn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StandardStatBttn.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.LightGray
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(861, 44)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(139, 21)
        Me.ItemSearchModeComboBox.TabIndex = 520
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(434, 41)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(572, 28)
        Me.SearchText2.TabIndex = 519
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
        Me.Button29.Location = New System.Drawing.Point(394, 39)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(614, 32)
        Me.Button29.TabIndex = 521
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShortKeysToolStripMenuItem, Me.LedgerIDAutoGenerationSettingsToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(260, 48)
        '
        'ShortKeysToolStripMenuItem
        '
        Me.ShortKeysToolStripMenuItem.Name = "ShortKeysToolStripMenuItem"
        Me.ShortKeysToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ShortKeysToolStripMenuItem.Text = "Short Keys"
        '
        'LedgerIDAutoGenerationSettingsToolStripMenuItem
        '
        Me.LedgerIDAutoGenerationSettingsToolStripMenuItem.Name = "LedgerIDAutoGenerationSettingsToolStripMenuItem"
        Me.LedgerIDAutoGenerationSettingsToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.LedgerIDAutoGenerationSettingsToolStripMenuItem.Text = "Ledger ID Auto Generation Settings"
        '
        'ChartOfAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1017, 555)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.Controls.Add(Me.FillByCOA1ToolStrip)
        Me.Controls.Add(Me.FillByCOA2ToolStrip)
        Me.Controls.Add(Me.FillByCOA3ToolStrip)
        Me.Controls.Add(Me.FillByCOA4ToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ChartOfAccounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ChartOfAccounts"
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByCOA1ToolStrip.ResumeLayout(False)
        Me.FillByCOA1ToolStrip.PerformLayout()
        Me.FillByCOA2ToolStrip.ResumeLayout(False)
        Me.FillByCOA2ToolStrip.PerformLayout()
        Me.FillByCOA3ToolStrip.ResumeLayout(False)
        Me.FillByCOA3ToolStrip.PerformLayout()
        Me.FillByCOA4ToolStrip.ResumeLayout(False)
        Me.FillByCOA4ToolStrip.PerformLayout()
        CType(Me.DordaFenDBDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents LedgerHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents FillByCOA1ToolStrip As ToolStrip
    Friend WithEvents LED_TITTLEToolStripLabel As ToolStripLabel
    Friend WithEvents LED_TITTLEToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByCOA1ToolStripButton As ToolStripButton
    Friend WithEvents FillByCOA2ToolStrip As ToolStrip
    Friend WithEvents LED_TITTLEToolStripLabel1 As ToolStripLabel
    Friend WithEvents LED_TITTLEToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LED_MAINGROUPToolStripLabel As ToolStripLabel
    Friend WithEvents LED_MAINGROUPToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByCOA2ToolStripButton As ToolStripButton
    Friend WithEvents FillByCOA3ToolStrip As ToolStrip
    Friend WithEvents LED_TITTLEToolStripLabel2 As ToolStripLabel
    Friend WithEvents LED_TITTLEToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents LED_MAINGROUPToolStripLabel1 As ToolStripLabel
    Friend WithEvents LED_MAINGROUPToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LED_GROUPToolStripLabel As ToolStripLabel
    Friend WithEvents LED_GROUPToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByCOA3ToolStripButton As ToolStripButton
    Friend WithEvents FillByCOA4ToolStrip As ToolStrip
    Friend WithEvents LED_TITTLEToolStripLabel3 As ToolStripLabel
    Friend WithEvents LED_TITTLEToolStripTextBox3 As ToolStripTextBox
    Friend WithEvents LED_MAINGROUPToolStripLabel2 As ToolStripLabel
    Friend WithEvents LED_MAINGROUPToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents LED_GROUPToolStripLabel1 As ToolStripLabel
    Friend WithEvents LED_GROUPToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LED_SUBGROUPToolStripLabel As ToolStripLabel
    Friend WithEvents LED_SUBGROUPToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByCOA4ToolStripButton As ToolStripButton
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents DordaFenDBDataSet1 As DordaFenDBDataSet
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents LED_TITTLE As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As DataGridViewTextBoxColumn
    Friend WithEvents LedgID As DataGridViewTextBoxColumn
    Friend WithEvents LedDescription As DataGridViewTextBoxColumn
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents NewBtn1 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents AttachBTN As Button
    Friend WithEvents StandardStatBttn As Button
    Friend WithEvents SettingsBtn As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ShortKeysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LedgerIDAutoGenerationSettingsToolStripMenuItem As ToolStripMenuItem
End Class
