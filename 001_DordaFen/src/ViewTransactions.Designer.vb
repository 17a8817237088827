<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewTransactions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ViewTransactions))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.TransactionsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TransactionsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.RateBYYY = New System.Windows.Forms.Label()
        Me.TotalAmt = New System.Windows.Forms.TextBox()
        Me.FillByMProjectRefToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MProjectRefToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MProjectRefToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMProjectRefToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MProjectRefToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MProjectRefToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMProjectRefMVoucherTypeMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.costTxt = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionsTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMProjectRefToolStrip.SuspendLayout()
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.SuspendLayout()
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
        Me.Button4.Location = New System.Drawing.Point(1139, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 446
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
        Me.MoveLbl.Size = New System.Drawing.Size(1225, 33)
        Me.MoveLbl.TabIndex = 447
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1176, 602)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1225, 536)
        Me.ShapeContainer1.TabIndex = 448
        Me.ShapeContainer1.TabStop = False
        '
        'TransactionsTBLBindingNavigator
        '
        Me.TransactionsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionsTBLBindingNavigator.BindingSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionsTBLBindingNavigatorSaveItem})
        Me.TransactionsTBLBindingNavigator.Location = New System.Drawing.Point(0, 33)
        Me.TransactionsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator"
        Me.TransactionsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionsTBLBindingNavigator.Size = New System.Drawing.Size(1242, 25)
        Me.TransactionsTBLBindingNavigator.TabIndex = 449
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
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.MTotalCost})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(12, 48)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(1199, 441)
        Me.TransactionsTBLDataGridView.TabIndex = 450
        '
        'RateBYYY
        '
        Me.RateBYYY.BackColor = System.Drawing.Color.Teal
        Me.RateBYYY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RateBYYY.ForeColor = System.Drawing.Color.White
        Me.RateBYYY.Location = New System.Drawing.Point(912, 495)
        Me.RateBYYY.Name = "RateBYYY"
        Me.RateBYYY.Size = New System.Drawing.Size(84, 26)
        Me.RateBYYY.TabIndex = 22379
        Me.RateBYYY.Text = " Total Sales"
        Me.RateBYYY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalAmt
        '
        Me.TotalAmt.Enabled = False
        Me.TotalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmt.Location = New System.Drawing.Point(996, 495)
        Me.TotalAmt.Name = "TotalAmt"
        Me.TotalAmt.Size = New System.Drawing.Size(213, 26)
        Me.TotalAmt.TabIndex = 22378
        Me.TotalAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FillByMProjectRefToolStrip
        '
        Me.FillByMProjectRefToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MProjectRefToolStripLabel, Me.MProjectRefToolStripTextBox, Me.FillByMProjectRefToolStripButton})
        Me.FillByMProjectRefToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByMProjectRefToolStrip.Name = "FillByMProjectRefToolStrip"
        Me.FillByMProjectRefToolStrip.Size = New System.Drawing.Size(1032, 25)
        Me.FillByMProjectRefToolStrip.TabIndex = 22380
        Me.FillByMProjectRefToolStrip.Text = "FillByMProjectRefToolStrip"
        Me.FillByMProjectRefToolStrip.Visible = False
        '
        'MProjectRefToolStripLabel
        '
        Me.MProjectRefToolStripLabel.Name = "MProjectRefToolStripLabel"
        Me.MProjectRefToolStripLabel.Size = New System.Drawing.Size(75, 22)
        Me.MProjectRefToolStripLabel.Text = "MProjectRef:"
        '
        'MProjectRefToolStripTextBox
        '
        Me.MProjectRefToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MProjectRefToolStripTextBox.Name = "MProjectRefToolStripTextBox"
        Me.MProjectRefToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMProjectRefToolStripButton
        '
        Me.FillByMProjectRefToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMProjectRefToolStripButton.Name = "FillByMProjectRefToolStripButton"
        Me.FillByMProjectRefToolStripButton.Size = New System.Drawing.Size(104, 22)
        Me.FillByMProjectRefToolStripButton.Text = "FillByMProjectRef"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'FillByMProjectRefMVoucherTypeMBranchToolStrip
        '
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MProjectRefToolStripLabel1, Me.MProjectRefToolStripTextBox1, Me.MVoucherTypeToolStripLabel, Me.MVoucherTypeToolStripTextBox, Me.MBranchToolStripLabel, Me.MBranchToolStripTextBox, Me.FillByMProjectRefMVoucherTypeMBranchToolStripButton})
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.Name = "FillByMProjectRefMVoucherTypeMBranchToolStrip"
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.Size = New System.Drawing.Size(1327, 25)
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.TabIndex = 22381
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.Text = "FillByMProjectRefMVoucherTypeMBranchToolStrip"
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.Visible = False
        '
        'MProjectRefToolStripLabel1
        '
        Me.MProjectRefToolStripLabel1.Name = "MProjectRefToolStripLabel1"
        Me.MProjectRefToolStripLabel1.Size = New System.Drawing.Size(75, 22)
        Me.MProjectRefToolStripLabel1.Text = "MProjectRef:"
        '
        'MProjectRefToolStripTextBox1
        '
        Me.MProjectRefToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MProjectRefToolStripTextBox1.Name = "MProjectRefToolStripTextBox1"
        Me.MProjectRefToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MVoucherTypeToolStripLabel
        '
        Me.MVoucherTypeToolStripLabel.Name = "MVoucherTypeToolStripLabel"
        Me.MVoucherTypeToolStripLabel.Size = New System.Drawing.Size(88, 22)
        Me.MVoucherTypeToolStripLabel.Text = "MVoucherType:"
        '
        'MVoucherTypeToolStripTextBox
        '
        Me.MVoucherTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherTypeToolStripTextBox.Name = "MVoucherTypeToolStripTextBox"
        Me.MVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel
        '
        Me.MBranchToolStripLabel.Name = "MBranchToolStripLabel"
        Me.MBranchToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel.Text = "MBranch:"
        '
        'MBranchToolStripTextBox
        '
        Me.MBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox.Name = "MBranchToolStripTextBox"
        Me.MBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMProjectRefMVoucherTypeMBranchToolStripButton
        '
        Me.FillByMProjectRefMVoucherTypeMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMProjectRefMVoucherTypeMBranchToolStripButton.Name = "FillByMProjectRefMVoucherTypeMBranchToolStripButton"
        Me.FillByMProjectRefMVoucherTypeMBranchToolStripButton.Size = New System.Drawing.Size(230, 22)
        Me.FillByMProjectRefMVoucherTypeMBranchToolStripButton.Text = "FillByMProjectRefMVoucherTypeMBranch"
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
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(600, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 26)
        Me.Label1.TabIndex = 22383
        Me.Label1.Text = " Total Cost"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'costTxt
        '
        Me.costTxt.Enabled = False
        Me.costTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costTxt.Location = New System.Drawing.Point(684, 495)
        Me.costTxt.Name = "costTxt"
        Me.costTxt.Size = New System.Drawing.Size(213, 26)
        Me.costTxt.TabIndex = 22382
        Me.costTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "MDate"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn118.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn118.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        Me.DataGridViewTextBoxColumn118.Width = 80
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn112.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn112.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        Me.DataGridViewTextBoxColumn112.Width = 80
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn113.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        Me.DataGridViewTextBoxColumn113.Width = 80
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn114.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn114.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        Me.DataGridViewTextBoxColumn114.Width = 80
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn115.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        Me.DataGridViewTextBoxColumn115.Width = 80
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn117.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn117.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        Me.DataGridViewTextBoxColumn117.Width = 80
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn126.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn126.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.ReadOnly = True
        Me.DataGridViewTextBoxColumn126.Width = 125
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "MQty"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = "0"
        Me.DataGridViewTextBoxColumn139.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn139.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn139.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.ReadOnly = True
        Me.DataGridViewTextBoxColumn139.Width = 60
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn131.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn131.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.ReadOnly = True
        Me.DataGridViewTextBoxColumn131.Width = 60
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "MRate"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn142.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn142.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn142.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.ReadOnly = True
        Me.DataGridViewTextBoxColumn142.Width = 60
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "MGrandTotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn156.HeaderText = "Total - Excl TAX"
        Me.DataGridViewTextBoxColumn156.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        Me.DataGridViewTextBoxColumn156.Width = 80
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "MDiscountTotal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn157.HeaderText = "Disc Total"
        Me.DataGridViewTextBoxColumn157.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.ReadOnly = True
        Me.DataGridViewTextBoxColumn157.Width = 60
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.DataGridViewTextBoxColumn159.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn159.HeaderText = "Tax Total"
        Me.DataGridViewTextBoxColumn159.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.ReadOnly = True
        Me.DataGridViewTextBoxColumn159.Width = 80
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn160.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn160.HeaderText = "Total - Incl TAX"
        Me.DataGridViewTextBoxColumn160.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.ReadOnly = True
        Me.DataGridViewTextBoxColumn160.Width = 80
        '
        'MTotalCost
        '
        Me.MTotalCost.DataPropertyName = "MTotalCost"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.MTotalCost.DefaultCellStyle = DataGridViewCellStyle11
        Me.MTotalCost.HeaderText = "Cost"
        Me.MTotalCost.Name = "MTotalCost"
        Me.MTotalCost.ReadOnly = True
        Me.MTotalCost.Width = 80
        '
        'ViewTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1225, 536)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.costTxt)
        Me.Controls.Add(Me.RateBYYY)
        Me.Controls.Add(Me.TotalAmt)
        Me.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.FillByMProjectRefMVoucherTypeMBranchToolStrip)
        Me.Controls.Add(Me.FillByMProjectRefToolStrip)
        Me.Controls.Add(Me.TransactionsTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ViewTransactions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ViewTransactions"
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionsTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionsTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMProjectRefToolStrip.ResumeLayout(False)
        Me.FillByMProjectRefToolStrip.PerformLayout()
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.ResumeLayout(False)
        Me.FillByMProjectRefMVoucherTypeMBranchToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents TransactionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionsTBLBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TransactionsTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TransactionsTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RateBYYY As System.Windows.Forms.Label
    Friend WithEvents TotalAmt As System.Windows.Forms.TextBox
    Friend WithEvents FillByMProjectRefToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MProjectRefToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MProjectRefToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMProjectRefToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FillByMProjectRefMVoucherTypeMBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MProjectRefToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MProjectRefToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MVoucherTypeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MVoucherTypeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMProjectRefMVoucherTypeMBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents costTxt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MTotalCost As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
