<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UnitConversionList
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
        Dim ConvCostPriceLabel As System.Windows.Forms.Label
        Dim ConvRetailPriceLabel As System.Windows.Forms.Label
        Dim ConvWholesalePriceLabel As System.Windows.Forms.Label
        Dim ConvMRPLabel As System.Windows.Forms.Label
        Dim ConvBarcodeLabel As System.Windows.Forms.Label
        Dim ConvItemNameLabel As System.Windows.Forms.Label
        Dim BarcodePICLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UnitConversionList))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BarcodePICPictureBox = New System.Windows.Forms.PictureBox()
        Me.BarcodeImageTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNameOthLang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCostRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByItemUnitToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ItemUnitToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ItemUnitToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByItemUnitToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UnitConvertionHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvRetailPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvWholesalePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConvItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByConvItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ConvItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ConvItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByConvItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.UnitConvertionHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter()
        Me.ConvMainUnitLabel1 = New System.Windows.Forms.Label()
        Me.ConvtedUnitLabel1 = New System.Windows.Forms.Label()
        Me.ConvUnitOfMessureLabel1 = New System.Windows.Forms.Label()
        Me.detaillbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ConvCostPriceLabel1 = New System.Windows.Forms.Label()
        Me.ConvRetailPriceLabel1 = New System.Windows.Forms.Label()
        Me.ConvWholesalePriceLabel1 = New System.Windows.Forms.Label()
        Me.ConvMRPLabel1 = New System.Windows.Forms.Label()
        Me.ConvBarcodeLabel1 = New System.Windows.Forms.Label()
        Me.ConvItemNameLabel1 = New System.Windows.Forms.Label()
        Me.PrintBarcode = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BarcodeImageTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter()
        ConvCostPriceLabel = New System.Windows.Forms.Label()
        ConvRetailPriceLabel = New System.Windows.Forms.Label()
        ConvWholesalePriceLabel = New System.Windows.Forms.Label()
        ConvMRPLabel = New System.Windows.Forms.Label()
        ConvBarcodeLabel = New System.Windows.Forms.Label()
        ConvItemNameLabel = New System.Windows.Forms.Label()
        BarcodePICLabel = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        CType(Me.BarcodePICPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarcodeImageTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByItemUnitToolStrip.SuspendLayout()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByConvItemCodeToolStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConvCostPriceLabel
        '
        ConvCostPriceLabel.BackColor = System.Drawing.SystemColors.ControlDark
        ConvCostPriceLabel.Location = New System.Drawing.Point(376, 410)
        ConvCostPriceLabel.Name = "ConvCostPriceLabel"
        ConvCostPriceLabel.Size = New System.Drawing.Size(89, 23)
        ConvCostPriceLabel.TabIndex = 0
        ConvCostPriceLabel.Text = "Cost Price"
        ConvCostPriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvRetailPriceLabel
        '
        ConvRetailPriceLabel.BackColor = System.Drawing.SystemColors.ControlDark
        ConvRetailPriceLabel.Location = New System.Drawing.Point(376, 466)
        ConvRetailPriceLabel.Name = "ConvRetailPriceLabel"
        ConvRetailPriceLabel.Size = New System.Drawing.Size(86, 23)
        ConvRetailPriceLabel.TabIndex = 2
        ConvRetailPriceLabel.Text = "Retail Price"
        ConvRetailPriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvWholesalePriceLabel
        '
        ConvWholesalePriceLabel.BackColor = System.Drawing.SystemColors.ControlDark
        ConvWholesalePriceLabel.Location = New System.Drawing.Point(376, 438)
        ConvWholesalePriceLabel.Name = "ConvWholesalePriceLabel"
        ConvWholesalePriceLabel.Size = New System.Drawing.Size(89, 23)
        ConvWholesalePriceLabel.TabIndex = 0
        ConvWholesalePriceLabel.Text = "Wholesale"
        ConvWholesalePriceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvMRPLabel
        '
        ConvMRPLabel.BackColor = System.Drawing.SystemColors.ControlDark
        ConvMRPLabel.Location = New System.Drawing.Point(376, 494)
        ConvMRPLabel.Name = "ConvMRPLabel"
        ConvMRPLabel.Size = New System.Drawing.Size(89, 23)
        ConvMRPLabel.TabIndex = 0
        ConvMRPLabel.Text = "MRP"
        ConvMRPLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvBarcodeLabel
        '
        ConvBarcodeLabel.BackColor = System.Drawing.SystemColors.ControlDark
        ConvBarcodeLabel.Location = New System.Drawing.Point(376, 382)
        ConvBarcodeLabel.Name = "ConvBarcodeLabel"
        ConvBarcodeLabel.Size = New System.Drawing.Size(89, 23)
        ConvBarcodeLabel.TabIndex = 0
        ConvBarcodeLabel.Text = "Barcode:"
        ConvBarcodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvItemNameLabel
        '
        ConvItemNameLabel.BackColor = System.Drawing.SystemColors.ControlDark
        ConvItemNameLabel.Location = New System.Drawing.Point(376, 354)
        ConvItemNameLabel.Name = "ConvItemNameLabel"
        ConvItemNameLabel.Size = New System.Drawing.Size(89, 23)
        ConvItemNameLabel.TabIndex = 0
        ConvItemNameLabel.Text = "Item Name"
        ConvItemNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BarcodePICLabel
        '
        BarcodePICLabel.AutoSize = True
        BarcodePICLabel.Location = New System.Drawing.Point(601, 551)
        BarcodePICLabel.Name = "BarcodePICLabel"
        BarcodePICLabel.Size = New System.Drawing.Size(70, 13)
        BarcodePICLabel.TabIndex = 0
        BarcodePICLabel.Text = "Barcode PIC:"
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
        Me.Button4.Location = New System.Drawing.Point(749, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 417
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
        Me.MoveLbl.Size = New System.Drawing.Size(839, 33)
        Me.MoveLbl.TabIndex = 418
        Me.MoveLbl.Text = "  Unit Conversion"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel3.Controls.Add(Me.DeleteBtn)
        Me.Panel3.Controls.Add(Me.EditBtn)
        Me.Panel3.Controls.Add(Me.NewBtn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(767, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(72, 492)
        Me.Panel3.TabIndex = 419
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
        Me.DeleteBtn.Location = New System.Drawing.Point(0, 115)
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
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(0, 58)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(72, 57)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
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
        Me.NewBtn.Location = New System.Drawing.Point(0, 1)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(72, 57)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(837, 560)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(839, 525)
        Me.ShapeContainer1.TabIndex = 420
        Me.ShapeContainer1.TabStop = False
        '
        'BarcodePICPictureBox
        '
        Me.BarcodePICPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.BarcodeImageTblBindingSource, "BarcodePIC", True))
        Me.BarcodePICPictureBox.Location = New System.Drawing.Point(604, 567)
        Me.BarcodePICPictureBox.Name = "BarcodePICPictureBox"
        Me.BarcodePICPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.BarcodePICPictureBox.TabIndex = 1
        Me.BarcodePICPictureBox.TabStop = False
        '
        'BarcodeImageTblBindingSource
        '
        Me.BarcodeImageTblBindingSource.DataMember = "BarcodeImageTbl"
        Me.BarcodeImageTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search"})
        Me.ComboBox1.Location = New System.Drawing.Point(233, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(119, 21)
        Me.ComboBox1.TabIndex = 452
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.TextBox1.Location = New System.Drawing.Point(56, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(300, 28)
        Me.TextBox1.TabIndex = 451
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Teal
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(13, 42)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(345, 32)
        Me.Button5.TabIndex = 453
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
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
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(840, 25)
        Me.ItemHeadTblBindingNavigator.TabIndex = 454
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
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.ColumnHeadersVisible = False
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.ItemCode, Me.ItemNameOthLang, Me.ItemBarcode, Me.ItemCostRate})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(13, 82)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 26
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(343, 435)
        Me.ItemHeadTblDataGridView.TabIndex = 455
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "Item Code"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        '
        'ItemNameOthLang
        '
        Me.ItemNameOthLang.DataPropertyName = "ItemNameOthLang"
        Me.ItemNameOthLang.HeaderText = "ItemNameOthLang"
        Me.ItemNameOthLang.Name = "ItemNameOthLang"
        Me.ItemNameOthLang.ReadOnly = True
        Me.ItemNameOthLang.Visible = False
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "ItemBarcode"
        Me.ItemBarcode.Name = "ItemBarcode"
        Me.ItemBarcode.ReadOnly = True
        Me.ItemBarcode.Visible = False
        '
        'ItemCostRate
        '
        Me.ItemCostRate.DataPropertyName = "ItemCostRate"
        Me.ItemCostRate.HeaderText = "Rate"
        Me.ItemCostRate.Name = "ItemCostRate"
        Me.ItemCostRate.ReadOnly = True
        Me.ItemCostRate.Visible = False
        '
        'FillByItemUnitToolStrip
        '
        Me.FillByItemUnitToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemUnitToolStripLabel, Me.ItemUnitToolStripTextBox, Me.FillByItemUnitToolStripButton})
        Me.FillByItemUnitToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByItemUnitToolStrip.Name = "FillByItemUnitToolStrip"
        Me.FillByItemUnitToolStrip.Size = New System.Drawing.Size(840, 25)
        Me.FillByItemUnitToolStrip.TabIndex = 456
        Me.FillByItemUnitToolStrip.Text = "FillByItemUnitToolStrip"
        Me.FillByItemUnitToolStrip.Visible = False
        '
        'ItemUnitToolStripLabel
        '
        Me.ItemUnitToolStripLabel.Name = "ItemUnitToolStripLabel"
        Me.ItemUnitToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.ItemUnitToolStripLabel.Text = "ItemUnit:"
        '
        'ItemUnitToolStripTextBox
        '
        Me.ItemUnitToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ItemUnitToolStripTextBox.Name = "ItemUnitToolStripTextBox"
        Me.ItemUnitToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByItemUnitToolStripButton
        '
        Me.FillByItemUnitToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByItemUnitToolStripButton.Name = "FillByItemUnitToolStripButton"
        Me.FillByItemUnitToolStripButton.Size = New System.Drawing.Size(85, 22)
        Me.FillByItemUnitToolStripButton.Text = "FillByItemUnit"
        '
        'UnitConvertionHeadBindingSource
        '
        Me.UnitConvertionHeadBindingSource.DataMember = "UnitConvertionHead"
        Me.UnitConvertionHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(272, 545)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 30)
        Me.Button3.TabIndex = 459
        Me.Button3.Text = "Equals"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(105, 545)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(47, 30)
        Me.Button16.TabIndex = 458
        Me.Button16.Text = "One"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Silver
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.ConvCostPrice, Me.ConvRetailPrice, Me.ConvWholesalePrice, Me.ConvMRP, Me.ConvBarcode, Me.ConvItemName})
        Me.DataGridView1.DataSource = Me.UnitConvertionHeadBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(378, 64)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 26
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(381, 286)
        Me.DataGridView1.TabIndex = 457
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ConvMainUnit"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Converted Unit"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 130
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ConvtedUnit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "n2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn13.HeaderText = "ConvtedUnit"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ConvUnitOfMessure"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 130
        '
        'ConvCostPrice
        '
        Me.ConvCostPrice.DataPropertyName = "ConvCostPrice"
        Me.ConvCostPrice.HeaderText = "ConvCostPrice"
        Me.ConvCostPrice.Name = "ConvCostPrice"
        Me.ConvCostPrice.ReadOnly = True
        Me.ConvCostPrice.Visible = False
        Me.ConvCostPrice.Width = 80
        '
        'ConvRetailPrice
        '
        Me.ConvRetailPrice.DataPropertyName = "ConvRetailPrice"
        Me.ConvRetailPrice.HeaderText = "ConvRetailPrice"
        Me.ConvRetailPrice.Name = "ConvRetailPrice"
        Me.ConvRetailPrice.ReadOnly = True
        Me.ConvRetailPrice.Visible = False
        Me.ConvRetailPrice.Width = 80
        '
        'ConvWholesalePrice
        '
        Me.ConvWholesalePrice.DataPropertyName = "ConvWholesalePrice"
        Me.ConvWholesalePrice.HeaderText = "ConvWholesalePrice"
        Me.ConvWholesalePrice.Name = "ConvWholesalePrice"
        Me.ConvWholesalePrice.ReadOnly = True
        Me.ConvWholesalePrice.Visible = False
        Me.ConvWholesalePrice.Width = 80
        '
        'ConvMRP
        '
        Me.ConvMRP.DataPropertyName = "ConvMRP"
        Me.ConvMRP.HeaderText = "ConvMRP"
        Me.ConvMRP.Name = "ConvMRP"
        Me.ConvMRP.ReadOnly = True
        Me.ConvMRP.Visible = False
        Me.ConvMRP.Width = 80
        '
        'ConvBarcode
        '
        Me.ConvBarcode.DataPropertyName = "ConvBarcode"
        Me.ConvBarcode.HeaderText = "ConvBarcode"
        Me.ConvBarcode.Name = "ConvBarcode"
        Me.ConvBarcode.ReadOnly = True
        Me.ConvBarcode.Visible = False
        '
        'ConvItemName
        '
        Me.ConvItemName.DataPropertyName = "ConvItemName"
        Me.ConvItemName.HeaderText = "ConvItemName"
        Me.ConvItemName.Name = "ConvItemName"
        Me.ConvItemName.ReadOnly = True
        Me.ConvItemName.Visible = False
        '
        'FillByConvItemCodeToolStrip
        '
        Me.FillByConvItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvItemCodeToolStripLabel, Me.ConvItemCodeToolStripTextBox, Me.FillByConvItemCodeToolStripButton})
        Me.FillByConvItemCodeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByConvItemCodeToolStrip.Name = "FillByConvItemCodeToolStrip"
        Me.FillByConvItemCodeToolStrip.Size = New System.Drawing.Size(840, 25)
        Me.FillByConvItemCodeToolStrip.TabIndex = 463
        Me.FillByConvItemCodeToolStrip.Text = "FillByConvItemCodeToolStrip"
        Me.FillByConvItemCodeToolStrip.Visible = False
        '
        'ConvItemCodeToolStripLabel
        '
        Me.ConvItemCodeToolStripLabel.Name = "ConvItemCodeToolStripLabel"
        Me.ConvItemCodeToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.ConvItemCodeToolStripLabel.Text = "ConvItemCode:"
        '
        'ConvItemCodeToolStripTextBox
        '
        Me.ConvItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ConvItemCodeToolStripTextBox.Name = "ConvItemCodeToolStripTextBox"
        Me.ConvItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByConvItemCodeToolStripButton
        '
        Me.FillByConvItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByConvItemCodeToolStripButton.Name = "FillByConvItemCodeToolStripButton"
        Me.FillByConvItemCodeToolStripButton.Size = New System.Drawing.Size(119, 22)
        Me.FillByConvItemCodeToolStripButton.Text = "FillByConvItemCode"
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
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
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Me.UnitConvertionHeadTableAdapter
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'UnitConvertionHeadTableAdapter
        '
        Me.UnitConvertionHeadTableAdapter.ClearBeforeFill = True
        '
        'ConvMainUnitLabel1
        '
        Me.ConvMainUnitLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvMainUnit", True))
        Me.ConvMainUnitLabel1.Location = New System.Drawing.Point(158, 555)
        Me.ConvMainUnitLabel1.Name = "ConvMainUnitLabel1"
        Me.ConvMainUnitLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ConvMainUnitLabel1.TabIndex = 1
        Me.ConvMainUnitLabel1.Text = "Label2"
        '
        'ConvtedUnitLabel1
        '
        Me.ConvtedUnitLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvtedUnit", True))
        Me.ConvtedUnitLabel1.Location = New System.Drawing.Point(369, 555)
        Me.ConvtedUnitLabel1.Name = "ConvtedUnitLabel1"
        Me.ConvtedUnitLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ConvtedUnitLabel1.TabIndex = 1
        Me.ConvtedUnitLabel1.Text = "Label2"
        '
        'ConvUnitOfMessureLabel1
        '
        Me.ConvUnitOfMessureLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvUnitOfMessure", True))
        Me.ConvUnitOfMessureLabel1.Location = New System.Drawing.Point(514, 555)
        Me.ConvUnitOfMessureLabel1.Name = "ConvUnitOfMessureLabel1"
        Me.ConvUnitOfMessureLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ConvUnitOfMessureLabel1.TabIndex = 1
        Me.ConvUnitOfMessureLabel1.Text = "Label1"
        '
        'detaillbl
        '
        Me.detaillbl.BackColor = System.Drawing.Color.Silver
        Me.detaillbl.Location = New System.Drawing.Point(375, 41)
        Me.detaillbl.Name = "detaillbl"
        Me.detaillbl.Size = New System.Drawing.Size(384, 18)
        Me.detaillbl.TabIndex = 464
        Me.detaillbl.Text = "0"
        Me.detaillbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(368, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(401, 495)
        Me.Label1.TabIndex = 465
        '
        'ConvCostPriceLabel1
        '
        Me.ConvCostPriceLabel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ConvCostPriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvCostPrice", True))
        Me.ConvCostPriceLabel1.Location = New System.Drawing.Point(462, 410)
        Me.ConvCostPriceLabel1.Name = "ConvCostPriceLabel1"
        Me.ConvCostPriceLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ConvCostPriceLabel1.TabIndex = 1
        Me.ConvCostPriceLabel1.Text = "Label2"
        Me.ConvCostPriceLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvRetailPriceLabel1
        '
        Me.ConvRetailPriceLabel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ConvRetailPriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvRetailPrice", True))
        Me.ConvRetailPriceLabel1.Location = New System.Drawing.Point(462, 466)
        Me.ConvRetailPriceLabel1.Name = "ConvRetailPriceLabel1"
        Me.ConvRetailPriceLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ConvRetailPriceLabel1.TabIndex = 3
        Me.ConvRetailPriceLabel1.Text = "Label2"
        Me.ConvRetailPriceLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvWholesalePriceLabel1
        '
        Me.ConvWholesalePriceLabel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ConvWholesalePriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvWholesalePrice", True))
        Me.ConvWholesalePriceLabel1.Location = New System.Drawing.Point(462, 438)
        Me.ConvWholesalePriceLabel1.Name = "ConvWholesalePriceLabel1"
        Me.ConvWholesalePriceLabel1.Size = New System.Drawing.Size(100, 23)
        Me.ConvWholesalePriceLabel1.TabIndex = 1
        Me.ConvWholesalePriceLabel1.Text = "Label2"
        Me.ConvWholesalePriceLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvMRPLabel1
        '
        Me.ConvMRPLabel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ConvMRPLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvMRP", True))
        Me.ConvMRPLabel1.Location = New System.Drawing.Point(465, 494)
        Me.ConvMRPLabel1.Name = "ConvMRPLabel1"
        Me.ConvMRPLabel1.Size = New System.Drawing.Size(97, 23)
        Me.ConvMRPLabel1.TabIndex = 1
        Me.ConvMRPLabel1.Text = "Label2"
        Me.ConvMRPLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvBarcodeLabel1
        '
        Me.ConvBarcodeLabel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ConvBarcodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvBarcode", True))
        Me.ConvBarcodeLabel1.Location = New System.Drawing.Point(462, 382)
        Me.ConvBarcodeLabel1.Name = "ConvBarcodeLabel1"
        Me.ConvBarcodeLabel1.Size = New System.Drawing.Size(298, 23)
        Me.ConvBarcodeLabel1.TabIndex = 1
        Me.ConvBarcodeLabel1.Text = "Label2"
        Me.ConvBarcodeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConvItemNameLabel1
        '
        Me.ConvItemNameLabel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ConvItemNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnitConvertionHeadBindingSource, "ConvItemName", True))
        Me.ConvItemNameLabel1.Location = New System.Drawing.Point(462, 354)
        Me.ConvItemNameLabel1.Name = "ConvItemNameLabel1"
        Me.ConvItemNameLabel1.Size = New System.Drawing.Size(298, 23)
        Me.ConvItemNameLabel1.TabIndex = 1
        Me.ConvItemNameLabel1.Text = "Label2"
        Me.ConvItemNameLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintBarcode
        '
        Me.PrintBarcode.AutoSize = True
        Me.PrintBarcode.BackColor = System.Drawing.Color.Silver
        Me.PrintBarcode.Location = New System.Drawing.Point(566, 406)
        Me.PrintBarcode.Name = "PrintBarcode"
        Me.PrintBarcode.Size = New System.Drawing.Size(71, 13)
        Me.PrintBarcode.TabIndex = 499
        Me.PrintBarcode.TabStop = True
        Me.PrintBarcode.Text = "Print Barcode"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(568, 422)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(191, 95)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 498
        Me.PictureBox1.TabStop = False
        '
        'BarcodeImageTblTableAdapter
        '
        Me.BarcodeImageTblTableAdapter.ClearBeforeFill = True
        '
        'UnitConversionList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 525)
        Me.Controls.Add(BarcodePICLabel)
        Me.Controls.Add(Me.BarcodePICPictureBox)
        Me.Controls.Add(Me.PrintBarcode)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(ConvItemNameLabel)
        Me.Controls.Add(Me.ConvItemNameLabel1)
        Me.Controls.Add(ConvBarcodeLabel)
        Me.Controls.Add(Me.ConvBarcodeLabel1)
        Me.Controls.Add(ConvMRPLabel)
        Me.Controls.Add(Me.ConvMRPLabel1)
        Me.Controls.Add(ConvWholesalePriceLabel)
        Me.Controls.Add(Me.ConvWholesalePriceLabel1)
        Me.Controls.Add(ConvRetailPriceLabel)
        Me.Controls.Add(Me.ConvRetailPriceLabel1)
        Me.Controls.Add(ConvCostPriceLabel)
        Me.Controls.Add(Me.ConvCostPriceLabel1)
        Me.Controls.Add(Me.detaillbl)
        Me.Controls.Add(Me.ConvUnitOfMessureLabel1)
        Me.Controls.Add(Me.ConvtedUnitLabel1)
        Me.Controls.Add(Me.ConvMainUnitLabel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.Controls.Add(Me.FillByItemUnitToolStrip)
        Me.Controls.Add(Me.FillByConvItemCodeToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "UnitConversionList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UnitConversionList"
        Me.Panel3.ResumeLayout(False)
        CType(Me.BarcodePICPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarcodeImageTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByItemUnitToolStrip.ResumeLayout(False)
        Me.FillByItemUnitToolStrip.PerformLayout()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByConvItemCodeToolStrip.ResumeLayout(False)
        Me.FillByConvItemCodeToolStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents NewBtn As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ItemHeadTblBindingSource As BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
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
    Friend WithEvents FillByItemUnitToolStrip As ToolStrip
    Friend WithEvents ItemUnitToolStripLabel As ToolStripLabel
    Friend WithEvents ItemUnitToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByItemUnitToolStripButton As ToolStripButton
    Friend WithEvents UnitConvertionHeadTableAdapter As DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter
    Friend WithEvents UnitConvertionHeadBindingSource As BindingSource
    Friend WithEvents Button3 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents FillByConvItemCodeToolStrip As ToolStrip
    Friend WithEvents ConvItemCodeToolStripLabel As ToolStripLabel
    Friend WithEvents ConvItemCodeToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByConvItemCodeToolStripButton As ToolStripButton
    Friend WithEvents ConvMainUnitLabel1 As Label
    Friend WithEvents ConvtedUnitLabel1 As Label
    Friend WithEvents ConvUnitOfMessureLabel1 As Label
    Friend WithEvents detaillbl As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ConvCostPriceLabel1 As Label
    Friend WithEvents ConvRetailPriceLabel1 As Label
    Friend WithEvents ConvWholesalePriceLabel1 As Label
    Friend WithEvents ConvMRPLabel1 As Label
    Friend WithEvents ConvBarcodeLabel1 As Label
    Friend WithEvents ConvItemNameLabel1 As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents ItemNameOthLang As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As DataGridViewTextBoxColumn
    Friend WithEvents ItemCostRate As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents ConvCostPrice As DataGridViewTextBoxColumn
    Friend WithEvents ConvRetailPrice As DataGridViewTextBoxColumn
    Friend WithEvents ConvWholesalePrice As DataGridViewTextBoxColumn
    Friend WithEvents ConvMRP As DataGridViewTextBoxColumn
    Friend WithEvents ConvBarcode As DataGridViewTextBoxColumn
    Friend WithEvents ConvItemName As DataGridViewTextBoxColumn
    Friend WithEvents PrintBarcode As LinkLabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents BarcodeImageTblBindingSource As BindingSource
    Friend WithEvents BarcodeImageTblTableAdapter As DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter
    Friend WithEvents BarcodePICPictureBox As PictureBox
End Class
