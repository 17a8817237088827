<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysarexStoreFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysarexStoreFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.QuarotixDataSet = New DordaFen.quarotixDataSet()
        Me.StoreTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreTBLTableAdapter = New DordaFen.quarotixDataSetTableAdapters.StoreTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.quarotixDataSetTableAdapters.TableAdapterManager()
        Me.StoreTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.StoreTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.StoreTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductDownloadLink = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductSubCatetory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductPic1PictureBox = New System.Windows.Forms.PictureBox()
        Me.ProductPic2PictureBox = New System.Windows.Forms.PictureBox()
        Me.ProductPic3PictureBox = New System.Windows.Forms.PictureBox()
        Me.ProductPic4PictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ProductDetailsTextBox = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StoreTBLBindingNavigator.SuspendLayout()
        CType(Me.StoreTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductPic1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductPic2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductPic3PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductPic4PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(0, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(193, 60)
        Me.Button1.TabIndex = 337
        Me.Button1.Text = "    Business Apps"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(0, 106)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(193, 60)
        Me.Button2.TabIndex = 338
        Me.Button2.Text = "    Invoice Designs"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(0, 167)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(193, 60)
        Me.Button3.TabIndex = 339
        Me.Button3.Text = "    Report Designs"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(0, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(193, 295)
        Me.Button4.TabIndex = 340
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'HedderLabel
        '
        Me.HedderLabel.BackColor = System.Drawing.Color.Teal
        Me.HedderLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HedderLabel.ForeColor = System.Drawing.Color.White
        Me.HedderLabel.Location = New System.Drawing.Point(57, 10)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(243, 25)
        Me.HedderLabel.TabIndex = 343
        Me.HedderLabel.Text = "Sysarex Store"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.HedderLabel)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1267, 45)
        Me.Panel2.TabIndex = 345
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(11, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 36)
        Me.Button7.TabIndex = 190
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(1173, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(94, 45)
        Me.Button8.TabIndex = 41
        Me.Button8.Text = "X"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1151, 61)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1266, 565)
        Me.ShapeContainer1.TabIndex = 346
        Me.ShapeContainer1.TabStop = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(-1, 289)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(193, 60)
        Me.Button5.TabIndex = 347
        Me.Button5.Text = "    Supports"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(0, 228)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(193, 60)
        Me.Button6.TabIndex = 348
        Me.Button6.Text = "    Vouchers"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'QuarotixDataSet
        '
        Me.QuarotixDataSet.DataSetName = "quarotixDataSet"
        Me.QuarotixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StoreTBLBindingSource
        '
        Me.StoreTBLBindingSource.DataMember = "StoreTBL"
        Me.StoreTBLBindingSource.DataSource = Me.QuarotixDataSet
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
        Me.StoreTBLBindingNavigator.Size = New System.Drawing.Size(1266, 25)
        Me.StoreTBLBindingNavigator.TabIndex = 349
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
        Me.StoreTBLDataGridView.Location = New System.Drawing.Point(200, 50)
        Me.StoreTBLDataGridView.Name = "StoreTBLDataGridView"
        Me.StoreTBLDataGridView.ReadOnly = True
        Me.StoreTBLDataGridView.RowHeadersVisible = False
        Me.StoreTBLDataGridView.Size = New System.Drawing.Size(282, 505)
        Me.StoreTBLDataGridView.TabIndex = 0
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
        'ProductPic1PictureBox
        '
        Me.ProductPic1PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.StoreTBLBindingSource, "ProductPic1", True))
        Me.ProductPic1PictureBox.Location = New System.Drawing.Point(488, 50)
        Me.ProductPic1PictureBox.Name = "ProductPic1PictureBox"
        Me.ProductPic1PictureBox.Size = New System.Drawing.Size(146, 70)
        Me.ProductPic1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ProductPic1PictureBox.TabIndex = 1
        Me.ProductPic1PictureBox.TabStop = False
        '
        'ProductPic2PictureBox
        '
        Me.ProductPic2PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.StoreTBLBindingSource, "ProductPic2", True))
        Me.ProductPic2PictureBox.Location = New System.Drawing.Point(488, 126)
        Me.ProductPic2PictureBox.Name = "ProductPic2PictureBox"
        Me.ProductPic2PictureBox.Size = New System.Drawing.Size(146, 70)
        Me.ProductPic2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ProductPic2PictureBox.TabIndex = 3
        Me.ProductPic2PictureBox.TabStop = False
        '
        'ProductPic3PictureBox
        '
        Me.ProductPic3PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.StoreTBLBindingSource, "ProductPic3", True))
        Me.ProductPic3PictureBox.Location = New System.Drawing.Point(488, 202)
        Me.ProductPic3PictureBox.Name = "ProductPic3PictureBox"
        Me.ProductPic3PictureBox.Size = New System.Drawing.Size(146, 70)
        Me.ProductPic3PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ProductPic3PictureBox.TabIndex = 5
        Me.ProductPic3PictureBox.TabStop = False
        '
        'ProductPic4PictureBox
        '
        Me.ProductPic4PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.StoreTBLBindingSource, "ProductPic4", True))
        Me.ProductPic4PictureBox.Location = New System.Drawing.Point(488, 278)
        Me.ProductPic4PictureBox.Name = "ProductPic4PictureBox"
        Me.ProductPic4PictureBox.Size = New System.Drawing.Size(146, 70)
        Me.ProductPic4PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ProductPic4PictureBox.TabIndex = 7
        Me.ProductPic4PictureBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(676, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(533, 278)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 350
        Me.PictureBox1.TabStop = False
        '
        'ProductDetailsTextBox
        '
        Me.ProductDetailsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ProductDetailsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProductDetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoreTBLBindingSource, "ProductDetails", True))
        Me.ProductDetailsTextBox.Location = New System.Drawing.Point(488, 353)
        Me.ProductDetailsTextBox.Multiline = True
        Me.ProductDetailsTextBox.Name = "ProductDetailsTextBox"
        Me.ProductDetailsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProductDetailsTextBox.Size = New System.Drawing.Size(766, 151)
        Me.ProductDetailsTextBox.TabIndex = 1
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
        Me.Button9.Location = New System.Drawing.Point(1042, 508)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(212, 35)
        Me.Button9.TabIndex = 351
        Me.Button9.Text = "Install"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(765, 332)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 24)
        Me.Label1.TabIndex = 352
        Me.Label1.Text = "Downloading. Please Wait While ..."
        Me.Label1.Visible = False
        '
        'SysarexStoreFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1266, 565)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ProductDetailsTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ProductPic4PictureBox)
        Me.Controls.Add(Me.ProductPic3PictureBox)
        Me.Controls.Add(Me.ProductPic2PictureBox)
        Me.Controls.Add(Me.ProductPic1PictureBox)
        Me.Controls.Add(Me.StoreTBLDataGridView)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StoreTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SysarexStoreFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SysarexStoreFrm"
        Me.Panel2.ResumeLayout(False)
        CType(Me.QuarotixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoreTBLBindingNavigator.ResumeLayout(False)
        Me.StoreTBLBindingNavigator.PerformLayout()
        CType(Me.StoreTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductPic1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductPic2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductPic3PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductPic4PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents HedderLabel As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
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
    Friend WithEvents StoreTBLDataGridView As DataGridView
    Friend WithEvents ProductPic1PictureBox As PictureBox
    Friend WithEvents ProductPic2PictureBox As PictureBox
    Friend WithEvents ProductPic3PictureBox As PictureBox
    Friend WithEvents ProductPic4PictureBox As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ProductDetailsTextBox As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ProductCategory As DataGridViewTextBoxColumn
    Friend WithEvents ProductDownloadLink As DataGridViewTextBoxColumn
    Friend WithEvents ProductSubCatetory As DataGridViewTextBoxColumn
    Friend WithEvents Label1 As Label
End Class
