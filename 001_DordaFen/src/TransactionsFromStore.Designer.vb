<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransactionsFromStore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransactionsFromStore))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StoreTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.StoreTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuarotixDataSet = New DordaFen.quarotixDataSet()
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
        Me.StoreTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FillByProductCategoryToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProductCategoryToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProductCategoryToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProductCategoryToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StoreTBLTableAdapter = New DordaFen.quarotixDataSetTableAdapters.StoreTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.quarotixDataSetTableAdapters.TableAdapterManager()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.StoreTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductDownloadLink = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductSubCatetory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ProductPic1PictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.StoreTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StoreTBLBindingNavigator.SuspendLayout()
        CType(Me.StoreTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByProductCategoryToolStrip.SuspendLayout()
        CType(Me.StoreTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ProductPic1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StoreTBLBindingNavigator
        '
        Me.StoreTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StoreTBLBindingNavigator.BindingSource = Me.StoreTBLBindingSource
        Me.StoreTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StoreTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StoreTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StoreTBLBindingNavigatorSaveItem})
        Me.StoreTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StoreTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StoreTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StoreTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StoreTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StoreTBLBindingNavigator.Name = "StoreTBLBindingNavigator"
        Me.StoreTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StoreTBLBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.StoreTBLBindingNavigator.TabIndex = 0
        Me.StoreTBLBindingNavigator.Text = "BindingNavigator1"
        Me.StoreTBLBindingNavigator.Visible = False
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
        'StoreTBLBindingSource
        '
        Me.StoreTBLBindingSource.DataMember = "StoreTBL"
        Me.StoreTBLBindingSource.DataSource = Me.QuarotixDataSet
        '
        'QuarotixDataSet
        '
        Me.QuarotixDataSet.DataSetName = "quarotixDataSet"
        Me.QuarotixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'StoreTBLBindingNavigatorSaveItem
        '
        Me.StoreTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StoreTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("StoreTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StoreTBLBindingNavigatorSaveItem.Name = "StoreTBLBindingNavigatorSaveItem"
        Me.StoreTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StoreTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillByProductCategoryToolStrip
        '
        Me.FillByProductCategoryToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductCategoryToolStripLabel, Me.ProductCategoryToolStripTextBox, Me.FillByProductCategoryToolStripButton})
        Me.FillByProductCategoryToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByProductCategoryToolStrip.Name = "FillByProductCategoryToolStrip"
        Me.FillByProductCategoryToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByProductCategoryToolStrip.TabIndex = 2
        Me.FillByProductCategoryToolStrip.Text = "FillByProductCategoryToolStrip"
        Me.FillByProductCategoryToolStrip.Visible = False
        '
        'ProductCategoryToolStripLabel
        '
        Me.ProductCategoryToolStripLabel.Name = "ProductCategoryToolStripLabel"
        Me.ProductCategoryToolStripLabel.Size = New System.Drawing.Size(100, 22)
        Me.ProductCategoryToolStripLabel.Text = "ProductCategory:"
        '
        'ProductCategoryToolStripTextBox
        '
        Me.ProductCategoryToolStripTextBox.Name = "ProductCategoryToolStripTextBox"
        Me.ProductCategoryToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByProductCategoryToolStripButton
        '
        Me.FillByProductCategoryToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByProductCategoryToolStripButton.Name = "FillByProductCategoryToolStripButton"
        Me.FillByProductCategoryToolStripButton.Size = New System.Drawing.Size(129, 22)
        Me.FillByProductCategoryToolStripButton.Text = "FillByProductCategory"
        '
        'StoreTBLTableAdapter
        '
        Me.StoreTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BlockSysIDTableAdapter = Nothing
        Me.TableAdapterManager.LicenBank2018TableAdapter = Nothing
        Me.TableAdapterManager.RegData2018TableAdapter = Nothing
        Me.TableAdapterManager.StoreTBLTableAdapter = Me.StoreTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.quarotixDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(21, 625)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(274, 33)
        Me.Button9.TabIndex = 352
        Me.Button9.Text = "Download"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'StoreTBLDataGridView
        '
        Me.StoreTBLDataGridView.AllowUserToAddRows = False
        Me.StoreTBLDataGridView.AllowUserToDeleteRows = False
        Me.StoreTBLDataGridView.AutoGenerateColumns = False
        Me.StoreTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.StoreTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.StoreTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StoreTBLDataGridView.ColumnHeadersVisible = False
        Me.StoreTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.ProductCategory, Me.ProductDownloadLink, Me.ProductSubCatetory})
        Me.StoreTBLDataGridView.DataSource = Me.StoreTBLBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StoreTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.StoreTBLDataGridView.Location = New System.Drawing.Point(21, 63)
        Me.StoreTBLDataGridView.Name = "StoreTBLDataGridView"
        Me.StoreTBLDataGridView.ReadOnly = True
        Me.StoreTBLDataGridView.RowHeadersVisible = False
        Me.StoreTBLDataGridView.Size = New System.Drawing.Size(274, 563)
        Me.StoreTBLDataGridView.TabIndex = 353
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Product"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Product"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'ProductCategory
        '
        Me.ProductCategory.DataPropertyName = "ProductCategory"
        Me.ProductCategory.HeaderText = "ProductCategory"
        Me.ProductCategory.Name = "ProductCategory"
        Me.ProductCategory.ReadOnly = True
        Me.ProductCategory.Visible = False
        '
        'ProductDownloadLink
        '
        Me.ProductDownloadLink.DataPropertyName = "ProductDownloadLink"
        Me.ProductDownloadLink.HeaderText = "ProductDownloadLink"
        Me.ProductDownloadLink.Name = "ProductDownloadLink"
        Me.ProductDownloadLink.ReadOnly = True
        Me.ProductDownloadLink.Visible = False
        '
        'ProductSubCatetory
        '
        Me.ProductSubCatetory.DataPropertyName = "ProductSubCatetory"
        Me.ProductSubCatetory.HeaderText = "ProductSubCatetory"
        Me.ProductSubCatetory.Name = "ProductSubCatetory"
        Me.ProductSubCatetory.ReadOnly = True
        Me.ProductSubCatetory.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(359, 625)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 24)
        Me.Label1.TabIndex = 354
        Me.Label1.Text = "Downloading. Please Wait While ..."
        Me.Label1.Visible = False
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
        Me.Panel2.Size = New System.Drawing.Size(765, 45)
        Me.Panel2.TabIndex = 401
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
        Me.TittleHead.Size = New System.Drawing.Size(59, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Head"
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
        Me.Button4.Location = New System.Drawing.Point(671, 0)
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
        Me.RectangleShape2.Location = New System.Drawing.Point(988, 273)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(765, 674)
        Me.ShapeContainer1.TabIndex = 402
        Me.ShapeContainer1.TabStop = False
        '
        'ProductPic1PictureBox
        '
        Me.ProductPic1PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.StoreTBLBindingSource, "ProductPic1", True))
        Me.ProductPic1PictureBox.Location = New System.Drawing.Point(301, 63)
        Me.ProductPic1PictureBox.Name = "ProductPic1PictureBox"
        Me.ProductPic1PictureBox.Size = New System.Drawing.Size(448, 595)
        Me.ProductPic1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ProductPic1PictureBox.TabIndex = 1
        Me.ProductPic1PictureBox.TabStop = False
        '
        'TransactionsFromStore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 674)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProductPic1PictureBox)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StoreTBLDataGridView)
        Me.Controls.Add(Me.FillByProductCategoryToolStrip)
        Me.Controls.Add(Me.StoreTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TransactionsFromStore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TransactionsFromStore"
        CType(Me.StoreTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoreTBLBindingNavigator.ResumeLayout(False)
        Me.StoreTBLBindingNavigator.PerformLayout()
        CType(Me.StoreTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByProductCategoryToolStrip.ResumeLayout(False)
        Me.FillByProductCategoryToolStrip.PerformLayout()
        CType(Me.StoreTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ProductPic1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents QuarotixDataSet As quarotixDataSet
    Friend WithEvents StoreTBLBindingSource As BindingSource
    Friend WithEvents StoreTBLTableAdapter As quarotixDataSetTableAdapters.StoreTBLTableAdapter
    Friend WithEvents TableAdapterManager As quarotixDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StoreTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents StoreTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents FillByProductCategoryToolStrip As ToolStrip
    Friend WithEvents ProductCategoryToolStripLabel As ToolStripLabel
    Friend WithEvents ProductCategoryToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByProductCategoryToolStripButton As ToolStripButton
    Friend WithEvents Button9 As Button
    Friend WithEvents StoreTBLDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ProductCategory As DataGridViewTextBoxColumn
    Friend WithEvents ProductDownloadLink As DataGridViewTextBoxColumn
    Friend WithEvents ProductSubCatetory As DataGridViewTextBoxColumn
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents ProductPic1PictureBox As PictureBox
End Class
