<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOns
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOns))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.ItemNameTxt = New System.Windows.Forms.TextBox()
        Me.itemcodelbl = New System.Windows.Forms.Label()
        Me.ItemAddonsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemAddonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ItemAddonsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemAddonsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddAddonsPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddAddonsSelection = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AddonsSort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddonsWholesale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddonsMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalLbl = New System.Windows.Forms.Label()
        Me.FillByAddItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.AddItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.AddItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAddItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.titlelbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.colorbtn2 = New System.Windows.Forms.Button()
        Me.TempName = New System.Windows.Forms.Label()
        Me.PresentRate = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AddonPrice = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ClearBtn = New System.Windows.Forms.Button()
        Me.ItemAddonsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemAddonsTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        CType(Me.ItemAddonsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemAddonsBindingNavigator.SuspendLayout()
        CType(Me.ItemAddonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemAddonsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByAddItemCodeToolStrip.SuspendLayout()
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
        Me.Button4.Location = New System.Drawing.Point(413, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(103, 48)
        Me.Button4.TabIndex = 413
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
        Me.MoveLbl.Size = New System.Drawing.Size(514, 48)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Addons"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(342, 541)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(161, 47)
        Me.SaveBtn.TabIndex = 415
        Me.SaveBtn.Text = "OK"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'ItemNameTxt
        '
        Me.ItemNameTxt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameTxt.Location = New System.Drawing.Point(12, 440)
        Me.ItemNameTxt.Multiline = True
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.Size = New System.Drawing.Size(324, 82)
        Me.ItemNameTxt.TabIndex = 416
        '
        'itemcodelbl
        '
        Me.itemcodelbl.AutoSize = True
        Me.itemcodelbl.Location = New System.Drawing.Point(1069, 302)
        Me.itemcodelbl.Name = "itemcodelbl"
        Me.itemcodelbl.Size = New System.Drawing.Size(13, 13)
        Me.itemcodelbl.TabIndex = 418
        Me.itemcodelbl.Text = "0"
        '
        'ItemAddonsBindingNavigator
        '
        Me.ItemAddonsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemAddonsBindingNavigator.BindingSource = Me.ItemAddonsBindingSource
        Me.ItemAddonsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemAddonsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemAddonsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemAddonsBindingNavigatorSaveItem})
        Me.ItemAddonsBindingNavigator.Location = New System.Drawing.Point(0, 33)
        Me.ItemAddonsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemAddonsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemAddonsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemAddonsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemAddonsBindingNavigator.Name = "ItemAddonsBindingNavigator"
        Me.ItemAddonsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemAddonsBindingNavigator.Size = New System.Drawing.Size(714, 25)
        Me.ItemAddonsBindingNavigator.TabIndex = 419
        Me.ItemAddonsBindingNavigator.Text = "BindingNavigator1"
        Me.ItemAddonsBindingNavigator.Visible = False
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
        'ItemAddonsBindingSource
        '
        Me.ItemAddonsBindingSource.DataMember = "ItemAddons"
        Me.ItemAddonsBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'ItemAddonsBindingNavigatorSaveItem
        '
        Me.ItemAddonsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemAddonsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemAddonsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemAddonsBindingNavigatorSaveItem.Name = "ItemAddonsBindingNavigatorSaveItem"
        Me.ItemAddonsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemAddonsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemAddonsDataGridView
        '
        Me.ItemAddonsDataGridView.AllowUserToAddRows = False
        Me.ItemAddonsDataGridView.AllowUserToDeleteRows = False
        Me.ItemAddonsDataGridView.AutoGenerateColumns = False
        Me.ItemAddonsDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemAddonsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemAddonsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemAddonsDataGridView.ColumnHeadersVisible = False
        Me.ItemAddonsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.AddAddonsPrice, Me.AddAddonsSelection, Me.AddonsSort, Me.AddonsWholesale, Me.AddonsMRP})
        Me.ItemAddonsDataGridView.DataSource = Me.ItemAddonsBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemAddonsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemAddonsDataGridView.Location = New System.Drawing.Point(638, 246)
        Me.ItemAddonsDataGridView.Name = "ItemAddonsDataGridView"
        Me.ItemAddonsDataGridView.RowHeadersVisible = False
        Me.ItemAddonsDataGridView.RowTemplate.Height = 35
        Me.ItemAddonsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemAddonsDataGridView.Size = New System.Drawing.Size(408, 175)
        Me.ItemAddonsDataGridView.TabIndex = 419
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AddItemCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "AddItemCode"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "AddAddons"
        Me.DataGridViewTextBoxColumn3.HeaderText = "AddAddons"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'AddAddonsPrice
        '
        Me.AddAddonsPrice.DataPropertyName = "AddAddonsPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "0.000"
        Me.AddAddonsPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.AddAddonsPrice.HeaderText = "AddAddonsPrice"
        Me.AddAddonsPrice.Name = "AddAddonsPrice"
        Me.AddAddonsPrice.ReadOnly = True
        '
        'AddAddonsSelection
        '
        Me.AddAddonsSelection.DataPropertyName = "AddAddonsSelection"
        Me.AddAddonsSelection.FalseValue = "No"
        Me.AddAddonsSelection.HeaderText = "AddAddonsSelection"
        Me.AddAddonsSelection.Name = "AddAddonsSelection"
        Me.AddAddonsSelection.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AddAddonsSelection.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AddAddonsSelection.TrueValue = "Yes"
        '
        'AddonsSort
        '
        Me.AddonsSort.DataPropertyName = "AddonsSort"
        Me.AddonsSort.HeaderText = "AddonsSort"
        Me.AddonsSort.Name = "AddonsSort"
        '
        'AddonsWholesale
        '
        Me.AddonsWholesale.DataPropertyName = "AddonsWholesale"
        Me.AddonsWholesale.HeaderText = "AddonsWholesale"
        Me.AddonsWholesale.Name = "AddonsWholesale"
        '
        'AddonsMRP
        '
        Me.AddonsMRP.DataPropertyName = "AddonsMRP"
        Me.AddonsMRP.HeaderText = "AddonsMRP"
        Me.AddonsMRP.Name = "AddonsMRP"
        '
        'TotalLbl
        '
        Me.TotalLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLbl.ForeColor = System.Drawing.Color.Black
        Me.TotalLbl.Location = New System.Drawing.Point(342, 494)
        Me.TotalLbl.Name = "TotalLbl"
        Me.TotalLbl.Size = New System.Drawing.Size(161, 28)
        Me.TotalLbl.TabIndex = 426
        Me.TotalLbl.Text = "0"
        Me.TotalLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FillByAddItemCodeToolStrip
        '
        Me.FillByAddItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddItemCodeToolStripLabel, Me.AddItemCodeToolStripTextBox, Me.FillByAddItemCodeToolStripButton})
        Me.FillByAddItemCodeToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByAddItemCodeToolStrip.Name = "FillByAddItemCodeToolStrip"
        Me.FillByAddItemCodeToolStrip.Size = New System.Drawing.Size(683, 25)
        Me.FillByAddItemCodeToolStrip.TabIndex = 427
        Me.FillByAddItemCodeToolStrip.Text = "FillByAddItemCodeToolStrip"
        Me.FillByAddItemCodeToolStrip.Visible = False
        '
        'AddItemCodeToolStripLabel
        '
        Me.AddItemCodeToolStripLabel.Name = "AddItemCodeToolStripLabel"
        Me.AddItemCodeToolStripLabel.Size = New System.Drawing.Size(84, 22)
        Me.AddItemCodeToolStripLabel.Text = "AddItemCode:"
        '
        'AddItemCodeToolStripTextBox
        '
        Me.AddItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AddItemCodeToolStripTextBox.Name = "AddItemCodeToolStripTextBox"
        Me.AddItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByAddItemCodeToolStripButton
        '
        Me.FillByAddItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByAddItemCodeToolStripButton.Name = "FillByAddItemCodeToolStripButton"
        Me.FillByAddItemCodeToolStripButton.Size = New System.Drawing.Size(113, 22)
        Me.FillByAddItemCodeToolStripButton.Text = "FillByAddItemCode"
        '
        'titlelbl
        '
        Me.titlelbl.AutoSize = True
        Me.titlelbl.Location = New System.Drawing.Point(1069, 325)
        Me.titlelbl.Name = "titlelbl"
        Me.titlelbl.Size = New System.Drawing.Size(13, 13)
        Me.titlelbl.TabIndex = 428
        Me.titlelbl.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(12, 65)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(491, 369)
        Me.FlowLayoutPanel2.TabIndex = 429
        '
        'colorbtn2
        '
        Me.colorbtn2.BackColor = System.Drawing.Color.LightPink
        Me.colorbtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.colorbtn2.Location = New System.Drawing.Point(790, 146)
        Me.colorbtn2.Name = "colorbtn2"
        Me.colorbtn2.Size = New System.Drawing.Size(58, 40)
        Me.colorbtn2.TabIndex = 22461
        Me.colorbtn2.Text = "1"
        Me.colorbtn2.UseVisualStyleBackColor = False
        Me.colorbtn2.Visible = False
        '
        'TempName
        '
        Me.TempName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempName.Location = New System.Drawing.Point(790, 120)
        Me.TempName.Name = "TempName"
        Me.TempName.Size = New System.Drawing.Size(145, 23)
        Me.TempName.TabIndex = 22462
        Me.TempName.Text = "Label3"
        '
        'PresentRate
        '
        Me.PresentRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PresentRate.Location = New System.Drawing.Point(342, 440)
        Me.PresentRate.Name = "PresentRate"
        Me.PresentRate.Size = New System.Drawing.Size(161, 28)
        Me.PresentRate.TabIndex = 22463
        Me.PresentRate.Text = "0"
        Me.PresentRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(346, 447)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 22464
        Me.Label3.Text = "Product Price"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(346, 475)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 22465
        Me.Label4.Text = "AddonPrice"
        '
        'AddonPrice
        '
        Me.AddonPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddonPrice.Location = New System.Drawing.Point(342, 467)
        Me.AddonPrice.Name = "AddonPrice"
        Me.AddonPrice.Size = New System.Drawing.Size(161, 28)
        Me.AddonPrice.TabIndex = 22466
        Me.AddonPrice.Text = "0"
        Me.AddonPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(346, 501)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 22467
        Me.Label5.Text = "Total Price"
        '
        'ClearBtn
        '
        Me.ClearBtn.BackColor = System.Drawing.Color.Teal
        Me.ClearBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ClearBtn.FlatAppearance.BorderSize = 0
        Me.ClearBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ClearBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ClearBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearBtn.ForeColor = System.Drawing.Color.White
        Me.ClearBtn.Location = New System.Drawing.Point(12, 541)
        Me.ClearBtn.Name = "ClearBtn"
        Me.ClearBtn.Size = New System.Drawing.Size(161, 47)
        Me.ClearBtn.TabIndex = 22468
        Me.ClearBtn.Text = "Clear"
        Me.ClearBtn.UseVisualStyleBackColor = False
        '
        'ItemAddonsTableAdapter
        '
        Me.ItemAddonsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Me.ItemAddonsTableAdapter
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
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
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PandLVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'AddOns
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(514, 599)
        Me.Controls.Add(Me.ClearBtn)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PresentRate)
        Me.Controls.Add(Me.TempName)
        Me.Controls.Add(Me.colorbtn2)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.titlelbl)
        Me.Controls.Add(Me.TotalLbl)
        Me.Controls.Add(Me.FillByAddItemCodeToolStrip)
        Me.Controls.Add(Me.ItemAddonsDataGridView)
        Me.Controls.Add(Me.ItemAddonsBindingNavigator)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.itemcodelbl)
        Me.Controls.Add(Me.AddonPrice)
        Me.Controls.Add(Me.ItemNameTxt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AddOns"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditProductNameFrm"
        CType(Me.ItemAddonsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemAddonsBindingNavigator.ResumeLayout(False)
        Me.ItemAddonsBindingNavigator.PerformLayout()
        CType(Me.ItemAddonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemAddonsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByAddItemCodeToolStrip.ResumeLayout(False)
        Me.FillByAddItemCodeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents SaveBtn As Button
    Friend WithEvents ItemNameTxt As TextBox
    Friend WithEvents itemcodelbl As Label
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents ItemAddonsBindingSource As BindingSource
    Friend WithEvents ItemAddonsTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemAddonsTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemAddonsBindingNavigator As BindingNavigator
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
    Friend WithEvents ItemAddonsBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ItemAddonsDataGridView As DataGridView
    Friend WithEvents TotalLbl As Label
    Friend WithEvents FillByAddItemCodeToolStrip As ToolStrip
    Friend WithEvents AddItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents AddItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByAddItemCodeToolStripButton As ToolStripButton
    Friend WithEvents titlelbl As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents colorbtn2 As Button
    Friend WithEvents TempName As Label
    Friend WithEvents PresentRate As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents AddonPrice As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ClearBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents AddAddonsPrice As DataGridViewTextBoxColumn
    Friend WithEvents AddAddonsSelection As DataGridViewCheckBoxColumn
    Friend WithEvents AddonsSort As DataGridViewTextBoxColumn
    Friend WithEvents AddonsWholesale As DataGridViewTextBoxColumn
    Friend WithEvents AddonsMRP As DataGridViewTextBoxColumn
End Class
