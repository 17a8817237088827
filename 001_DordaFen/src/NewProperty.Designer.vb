Partial Class NewProperty
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ItemCodeStatusLabel As System.Windows.Forms.Label
        Dim ItemCodePrefixLabel As System.Windows.Forms.Label
        Dim ItemCodeStartingLabel As System.Windows.Forms.Label
        Dim BarcodeStatusLabel As System.Windows.Forms.Label
        Dim BarcodePrefixLabel As System.Windows.Forms.Label
        Dim BarcodeStaringLabel As System.Windows.Forms.Label
        Dim ItemCodeAvoidSpecialCharLabel As System.Windows.Forms.Label
        Dim SalesRatePercentageLabel As System.Windows.Forms.Label
        Dim WholeSaleRatePercentageLabel As System.Windows.Forms.Label
        Dim MRPRatePercentageLabel As System.Windows.Forms.Label
        Dim MINRatePercentageLabel As System.Windows.Forms.Label
        Dim MAXRatePercentageLabel As System.Windows.Forms.Label
        Dim CategoryDefTaxClassLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewProperty))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MinMaxStatusCmb = New System.Windows.Forms.ComboBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.MaxRateTxt = New System.Windows.Forms.TextBox()
        Me.MinRateTxt = New System.Windows.Forms.TextBox()
        Me.NewImportImg = New System.Windows.Forms.TextBox()
        Me.ExpiryCmb = New System.Windows.Forms.ComboBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.DiscountPerTxt = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.ReOrderLevelTxt = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TaxClassCmb = New System.Windows.Forms.ComboBox()
        Me.TaxHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.MRPTxt = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.WholeSaleRateTxt = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.SalesRateTxt = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.CostRateTxt = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.RackCmb = New System.Windows.Forms.ComboBox()
        Me.RackHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ManufactCmb = New System.Windows.Forms.ComboBox()
        Me.ManufacturerTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.CategoryCmb = New System.Windows.Forms.ComboBox()
        Me.CategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button8 = New System.Windows.Forms.Button()
        Me.UnitCmb = New System.Windows.Forms.ComboBox()
        Me.UnitTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ItemModeCmb = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BarCodeTxt = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ItemCodeTxt = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ItemNameDefLangTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ItemNameTxt = New System.Windows.Forms.TextBox()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.CategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.UnitTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitTblTableAdapter()
        Me.ManufacturerTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter()
        Me.RackHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter()
        Me.TaxHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.PurchaseVATPerTextBox = New System.Windows.Forms.TextBox()
        Me.SalesVatPerTextBox = New System.Windows.Forms.TextBox()
        Me.CGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.SGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.IGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.CessPerTextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ItemImagePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.SerialsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter()
        Me.ItemCodeStatusTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodePrefixTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodeStartingTextBox = New System.Windows.Forms.TextBox()
        Me.BarcodeStatusTextBox = New System.Windows.Forms.TextBox()
        Me.BarcodePrefixTextBox = New System.Windows.Forms.TextBox()
        Me.BarcodeStaringTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ItemCodeAvoidSpecialCharTextBox = New System.Windows.Forms.TextBox()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.saveandnew = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.ItemHeadTblDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ItemNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNameOthLangDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItemCodePartNoSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarcodeSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemProductListImportFromExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoPricePercentageSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortKeysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.wsrpercentage = New System.Windows.Forms.TextBox()
        Me.mrppercentage = New System.Windows.Forms.TextBox()
        Me.minratepercentage = New System.Windows.Forms.TextBox()
        Me.maxratepercentage = New System.Windows.Forms.TextBox()
        Me.ItemHeadSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadSettingsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter()
        Me.SalesRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.WholeSaleRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.MRPRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.MINRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.MAXRatePercentageTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DecimalPlaceBtn = New System.Windows.Forms.Button()
        Me.SaveLastValue = New System.Windows.Forms.Button()
        Me.OpenLastValue = New System.Windows.Forms.Button()
        Me.MessageTxt = New System.Windows.Forms.TextBox()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.CategoryDefTaxClassTextBox = New System.Windows.Forms.TextBox()
        Me.SectionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter()
        Me.SectionCmb = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.NewSectionBtn = New System.Windows.Forms.Button()
        Me.SrvRemindercmb = New System.Windows.Forms.ComboBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.SrvReminderTxt = New System.Windows.Forms.TextBox()
        Me.DueTittleCmb = New System.Windows.Forms.ComboBox()
        Me.ReminderChk = New System.Windows.Forms.CheckBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.TCDiscriptionLabel1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.payschemecombo = New System.Windows.Forms.ComboBox()
        Me.Button32 = New System.Windows.Forms.Button()
        ItemCodeStatusLabel = New System.Windows.Forms.Label()
        ItemCodePrefixLabel = New System.Windows.Forms.Label()
        ItemCodeStartingLabel = New System.Windows.Forms.Label()
        BarcodeStatusLabel = New System.Windows.Forms.Label()
        BarcodePrefixLabel = New System.Windows.Forms.Label()
        BarcodeStaringLabel = New System.Windows.Forms.Label()
        ItemCodeAvoidSpecialCharLabel = New System.Windows.Forms.Label()
        SalesRatePercentageLabel = New System.Windows.Forms.Label()
        WholeSaleRatePercentageLabel = New System.Windows.Forms.Label()
        MRPRatePercentageLabel = New System.Windows.Forms.Label()
        MINRatePercentageLabel = New System.Windows.Forms.Label()
        MAXRatePercentageLabel = New System.Windows.Forms.Label()
        CategoryDefTaxClassLabel = New System.Windows.Forms.Label()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RackHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemImagePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ItemHeadSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ItemCodeStatusLabel
        '
        ItemCodeStatusLabel.AutoSize = True
        ItemCodeStatusLabel.Location = New System.Drawing.Point(29, 29)
        ItemCodeStatusLabel.Name = "ItemCodeStatusLabel"
        ItemCodeStatusLabel.Size = New System.Drawing.Size(91, 13)
        ItemCodeStatusLabel.TabIndex = 0
        ItemCodeStatusLabel.Text = "Item Code Status:"
        '
        'ItemCodePrefixLabel
        '
        ItemCodePrefixLabel.AutoSize = True
        ItemCodePrefixLabel.Location = New System.Drawing.Point(33, 55)
        ItemCodePrefixLabel.Name = "ItemCodePrefixLabel"
        ItemCodePrefixLabel.Size = New System.Drawing.Size(87, 13)
        ItemCodePrefixLabel.TabIndex = 0
        ItemCodePrefixLabel.Text = "Item Code Prefix:"
        '
        'ItemCodeStartingLabel
        '
        ItemCodeStartingLabel.AutoSize = True
        ItemCodeStartingLabel.Location = New System.Drawing.Point(23, 81)
        ItemCodeStartingLabel.Name = "ItemCodeStartingLabel"
        ItemCodeStartingLabel.Size = New System.Drawing.Size(97, 13)
        ItemCodeStartingLabel.TabIndex = 0
        ItemCodeStartingLabel.Text = "Item Code Starting:"
        '
        'BarcodeStatusLabel
        '
        BarcodeStatusLabel.AutoSize = True
        BarcodeStatusLabel.Location = New System.Drawing.Point(37, 128)
        BarcodeStatusLabel.Name = "BarcodeStatusLabel"
        BarcodeStatusLabel.Size = New System.Drawing.Size(83, 13)
        BarcodeStatusLabel.TabIndex = 0
        BarcodeStatusLabel.Text = "Barcode Status:"
        '
        'BarcodePrefixLabel
        '
        BarcodePrefixLabel.AutoSize = True
        BarcodePrefixLabel.Location = New System.Drawing.Point(41, 154)
        BarcodePrefixLabel.Name = "BarcodePrefixLabel"
        BarcodePrefixLabel.Size = New System.Drawing.Size(79, 13)
        BarcodePrefixLabel.TabIndex = 0
        BarcodePrefixLabel.Text = "Barcode Prefix:"
        '
        'BarcodeStaringLabel
        '
        BarcodeStaringLabel.AutoSize = True
        BarcodeStaringLabel.Location = New System.Drawing.Point(34, 180)
        BarcodeStaringLabel.Name = "BarcodeStaringLabel"
        BarcodeStaringLabel.Size = New System.Drawing.Size(86, 13)
        BarcodeStaringLabel.TabIndex = 0
        BarcodeStaringLabel.Text = "Barcode Staring:"
        '
        'ItemCodeAvoidSpecialCharLabel
        '
        ItemCodeAvoidSpecialCharLabel.AutoSize = True
        ItemCodeAvoidSpecialCharLabel.Location = New System.Drawing.Point(28, 233)
        ItemCodeAvoidSpecialCharLabel.Name = "ItemCodeAvoidSpecialCharLabel"
        ItemCodeAvoidSpecialCharLabel.Size = New System.Drawing.Size(151, 13)
        ItemCodeAvoidSpecialCharLabel.TabIndex = 12
        ItemCodeAvoidSpecialCharLabel.Text = "Item Code Avoid Special Char:"
        '
        'SalesRatePercentageLabel
        '
        SalesRatePercentageLabel.AutoSize = True
        SalesRatePercentageLabel.Location = New System.Drawing.Point(48, 27)
        SalesRatePercentageLabel.Name = "SalesRatePercentageLabel"
        SalesRatePercentageLabel.Size = New System.Drawing.Size(120, 13)
        SalesRatePercentageLabel.TabIndex = 0
        SalesRatePercentageLabel.Text = "Sales Rate Percentage:"
        '
        'WholeSaleRatePercentageLabel
        '
        WholeSaleRatePercentageLabel.AutoSize = True
        WholeSaleRatePercentageLabel.Location = New System.Drawing.Point(19, 56)
        WholeSaleRatePercentageLabel.Name = "WholeSaleRatePercentageLabel"
        WholeSaleRatePercentageLabel.Size = New System.Drawing.Size(149, 13)
        WholeSaleRatePercentageLabel.TabIndex = 0
        WholeSaleRatePercentageLabel.Text = "Whole Sale Rate Percentage:"
        '
        'MRPRatePercentageLabel
        '
        MRPRatePercentageLabel.AutoSize = True
        MRPRatePercentageLabel.Location = New System.Drawing.Point(53, 86)
        MRPRatePercentageLabel.Name = "MRPRatePercentageLabel"
        MRPRatePercentageLabel.Size = New System.Drawing.Size(115, 13)
        MRPRatePercentageLabel.TabIndex = 0
        MRPRatePercentageLabel.Text = "MRPRate Percentage:"
        '
        'MINRatePercentageLabel
        '
        MINRatePercentageLabel.AutoSize = True
        MINRatePercentageLabel.Location = New System.Drawing.Point(57, 112)
        MINRatePercentageLabel.Name = "MINRatePercentageLabel"
        MINRatePercentageLabel.Size = New System.Drawing.Size(111, 13)
        MINRatePercentageLabel.TabIndex = 0
        MINRatePercentageLabel.Text = "MINRate Percentage:"
        '
        'MAXRatePercentageLabel
        '
        MAXRatePercentageLabel.AutoSize = True
        MAXRatePercentageLabel.Location = New System.Drawing.Point(54, 138)
        MAXRatePercentageLabel.Name = "MAXRatePercentageLabel"
        MAXRatePercentageLabel.Size = New System.Drawing.Size(114, 13)
        MAXRatePercentageLabel.TabIndex = 0
        MAXRatePercentageLabel.Text = "MAXRate Percentage:"
        '
        'CategoryDefTaxClassLabel
        '
        CategoryDefTaxClassLabel.AutoSize = True
        CategoryDefTaxClassLabel.Location = New System.Drawing.Point(1101, 174)
        CategoryDefTaxClassLabel.Name = "CategoryDefTaxClassLabel"
        CategoryDefTaxClassLabel.Size = New System.Drawing.Size(121, 13)
        CategoryDefTaxClassLabel.TabIndex = 0
        CategoryDefTaxClassLabel.Text = "Category Def Tax Class:"
        '
        'MinMaxStatusCmb
        '
        Me.MinMaxStatusCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MinMaxStatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinMaxStatusCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMaxStatusCmb.FormattingEnabled = True
        Me.MinMaxStatusCmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.MinMaxStatusCmb.Location = New System.Drawing.Point(172, 262)
        Me.MinMaxStatusCmb.Name = "MinMaxStatusCmb"
        Me.MinMaxStatusCmb.Size = New System.Drawing.Size(152, 23)
        Me.MinMaxStatusCmb.TabIndex = 233
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Teal
        Me.Button45.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(172, 237)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(152, 25)
        Me.Button45.TabIndex = 388
        Me.Button45.Text = "Min And Max Status"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(35, 230)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(127, 25)
        Me.Button48.TabIndex = 387
        Me.Button48.Text = "Maximum Rate"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Teal
        Me.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(206, 181)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(118, 25)
        Me.Button49.TabIndex = 386
        Me.Button49.Text = "Minimum Rate"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'MaxRateTxt
        '
        Me.MaxRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxRateTxt.Location = New System.Drawing.Point(43, 255)
        Me.MaxRateTxt.Name = "MaxRateTxt"
        Me.MaxRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.MaxRateTxt.TabIndex = 24
        Me.MaxRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinRateTxt
        '
        Me.MinRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinRateTxt.Location = New System.Drawing.Point(205, 206)
        Me.MinRateTxt.Name = "MinRateTxt"
        Me.MinRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.MinRateTxt.TabIndex = 22
        Me.MinRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NewImportImg
        '
        Me.NewImportImg.BackColor = System.Drawing.SystemColors.Control
        Me.NewImportImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewImportImg.Enabled = False
        Me.NewImportImg.Location = New System.Drawing.Point(697, 213)
        Me.NewImportImg.Name = "NewImportImg"
        Me.NewImportImg.Size = New System.Drawing.Size(299, 20)
        Me.NewImportImg.TabIndex = 382
        '
        'ExpiryCmb
        '
        Me.ExpiryCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ExpiryCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExpiryCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiryCmb.FormattingEnabled = True
        Me.ExpiryCmb.ItemHeight = 15
        Me.ExpiryCmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.ExpiryCmb.Location = New System.Drawing.Point(152, 72)
        Me.ExpiryCmb.Name = "ExpiryCmb"
        Me.ExpiryCmb.Size = New System.Drawing.Size(172, 23)
        Me.ExpiryCmb.TabIndex = 11
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Teal
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(10, 72)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(142, 23)
        Me.Button28.TabIndex = 380
        Me.Button28.Text = "Expiry / Batch / LOT"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(22, 357)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(72, 96)
        Me.Button27.TabIndex = 379
        Me.Button27.Text = "Notes"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(94, 357)
        Me.DescriptionTxt.Multiline = True
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTxt.Size = New System.Drawing.Size(561, 96)
        Me.DescriptionTxt.TabIndex = 27
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(35, 308)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(89, 22)
        Me.Button25.TabIndex = 378
        Me.Button25.Text = "Discount %"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'DiscountPerTxt
        '
        Me.DiscountPerTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountPerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountPerTxt.Location = New System.Drawing.Point(124, 308)
        Me.DiscountPerTxt.Name = "DiscountPerTxt"
        Me.DiscountPerTxt.Size = New System.Drawing.Size(63, 22)
        Me.DiscountPerTxt.TabIndex = 26
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(35, 283)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(89, 22)
        Me.Button24.TabIndex = 377
        Me.Button24.Text = "Re Order Level"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'ReOrderLevelTxt
        '
        Me.ReOrderLevelTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReOrderLevelTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReOrderLevelTxt.Location = New System.Drawing.Point(124, 283)
        Me.ReOrderLevelTxt.Name = "ReOrderLevelTxt"
        Me.ReOrderLevelTxt.Size = New System.Drawing.Size(63, 22)
        Me.ReOrderLevelTxt.TabIndex = 25
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(341, 194)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(104, 23)
        Me.Button16.TabIndex = 376
        Me.Button16.Text = "Tax Class / HSN"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TaxClassCmb
        '
        Me.TaxClassCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TaxClassCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TaxClassCmb.DataSource = Me.TaxHeadTblBindingSource
        Me.TaxClassCmb.DisplayMember = "TaxSpecifcID"
        Me.TaxClassCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxClassCmb.FormattingEnabled = True
        Me.TaxClassCmb.Location = New System.Drawing.Point(443, 194)
        Me.TaxClassCmb.Name = "TaxClassCmb"
        Me.TaxClassCmb.Size = New System.Drawing.Size(173, 23)
        Me.TaxClassCmb.TabIndex = 10
        '
        'TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MRPTxt
        '
        Me.MRPTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPTxt.Location = New System.Drawing.Point(201, 151)
        Me.MRPTxt.Name = "MRPTxt"
        Me.MRPTxt.Size = New System.Drawing.Size(119, 22)
        Me.MRPTxt.TabIndex = 20
        Me.MRPTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(200, 128)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 23)
        Me.Button15.TabIndex = 375
        Me.Button15.Text = "MRP"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'WholeSaleRateTxt
        '
        Me.WholeSaleRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSaleRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeSaleRateTxt.Location = New System.Drawing.Point(43, 202)
        Me.WholeSaleRateTxt.Name = "WholeSaleRateTxt"
        Me.WholeSaleRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.WholeSaleRateTxt.TabIndex = 18
        Me.WholeSaleRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(41, 179)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(121, 23)
        Me.Button14.TabIndex = 374
        Me.Button14.Text = "Whole Sale Rate"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'SalesRateTxt
        '
        Me.SalesRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesRateTxt.Location = New System.Drawing.Point(126, 289)
        Me.SalesRateTxt.Name = "SalesRateTxt"
        Me.SalesRateTxt.Size = New System.Drawing.Size(188, 22)
        Me.SalesRateTxt.TabIndex = 16
        Me.SalesRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(22, 289)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(104, 22)
        Me.Button13.TabIndex = 373
        Me.Button13.Text = "Rent / Rate"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'CostRateTxt
        '
        Me.CostRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CostRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostRateTxt.Location = New System.Drawing.Point(10, 151)
        Me.CostRateTxt.Name = "CostRateTxt"
        Me.CostRateTxt.Size = New System.Drawing.Size(152, 22)
        Me.CostRateTxt.TabIndex = 14
        Me.CostRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(10, 128)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(152, 23)
        Me.Button12.TabIndex = 372
        Me.Button12.Text = "Cost Rate"
        Me.Button12.UseVisualStyleBackColor = False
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
        Me.Button11.Location = New System.Drawing.Point(10, 41)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 23)
        Me.Button11.TabIndex = 371
        Me.Button11.Text = "Rack"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'RackCmb
        '
        Me.RackCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.RackCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RackCmb.DataSource = Me.RackHeadTblBindingSource
        Me.RackCmb.DisplayMember = "RackName"
        Me.RackCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RackCmb.FormattingEnabled = True
        Me.RackCmb.Location = New System.Drawing.Point(114, 41)
        Me.RackCmb.Name = "RackCmb"
        Me.RackCmb.Size = New System.Drawing.Size(150, 23)
        Me.RackCmb.TabIndex = 8
        '
        'RackHeadTblBindingSource
        '
        Me.RackHeadTblBindingSource.DataMember = "RackHeadTbl"
        Me.RackHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(263, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(39, 23)
        Me.Button10.TabIndex = 370
        Me.Button10.Text = "New"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ManufactCmb
        '
        Me.ManufactCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufactCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufactCmb.DataSource = Me.ManufacturerTblBindingSource
        Me.ManufactCmb.DisplayMember = "ManufacturerName"
        Me.ManufactCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufactCmb.FormattingEnabled = True
        Me.ManufactCmb.Location = New System.Drawing.Point(114, 10)
        Me.ManufactCmb.Name = "ManufactCmb"
        Me.ManufactCmb.Size = New System.Drawing.Size(150, 23)
        Me.ManufactCmb.TabIndex = 6
        '
        'ManufacturerTblBindingSource
        '
        Me.ManufacturerTblBindingSource.DataMember = "ManufacturerTbl"
        Me.ManufacturerTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(275, 225)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(39, 23)
        Me.Button9.TabIndex = 369
        Me.Button9.Text = "New"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'CategoryCmb
        '
        Me.CategoryCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CategoryCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CategoryCmb.DataSource = Me.CategoryHeadBindingSource
        Me.CategoryCmb.DisplayMember = "CategoryName"
        Me.CategoryCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryCmb.FormattingEnabled = True
        Me.CategoryCmb.Location = New System.Drawing.Point(126, 225)
        Me.CategoryCmb.Name = "CategoryCmb"
        Me.CategoryCmb.Size = New System.Drawing.Size(150, 23)
        Me.CategoryCmb.TabIndex = 7
        '
        'CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(275, 194)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(38, 23)
        Me.Button8.TabIndex = 368
        Me.Button8.Text = "New"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'UnitCmb
        '
        Me.UnitCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.UnitCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UnitCmb.DataSource = Me.UnitTblBindingSource
        Me.UnitCmb.DisplayMember = "UnitName"
        Me.UnitCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCmb.FormattingEnabled = True
        Me.UnitCmb.Location = New System.Drawing.Point(126, 194)
        Me.UnitCmb.Name = "UnitCmb"
        Me.UnitCmb.Size = New System.Drawing.Size(150, 23)
        Me.UnitCmb.TabIndex = 5
        '
        'UnitTblBindingSource
        '
        Me.UnitTblBindingSource.DataMember = "UnitTbl"
        Me.UnitTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button7.Location = New System.Drawing.Point(1068, 124)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 23)
        Me.Button7.TabIndex = 367
        Me.Button7.Text = "Mode Of Item"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'ItemModeCmb
        '
        Me.ItemModeCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ItemModeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemModeCmb.Enabled = False
        Me.ItemModeCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemModeCmb.FormattingEnabled = True
        Me.ItemModeCmb.Items.AddRange(New Object() {"PROPERTY"})
        Me.ItemModeCmb.Location = New System.Drawing.Point(1172, 124)
        Me.ItemModeCmb.Name = "ItemModeCmb"
        Me.ItemModeCmb.Size = New System.Drawing.Size(187, 23)
        Me.ItemModeCmb.TabIndex = 4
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
        Me.Button6.Location = New System.Drawing.Point(22, 140)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 22)
        Me.Button6.TabIndex = 366
        Me.Button6.Text = "Bar Code"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'BarCodeTxt
        '
        Me.BarCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarCodeTxt.Location = New System.Drawing.Point(150, 140)
        Me.BarCodeTxt.Name = "BarCodeTxt"
        Me.BarCodeTxt.Size = New System.Drawing.Size(505, 22)
        Me.BarCodeTxt.TabIndex = 3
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
        Me.Button3.Location = New System.Drawing.Point(22, 111)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 22)
        Me.Button3.TabIndex = 365
        Me.Button3.Text = "Item Code / Part No"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ItemCodeTxt
        '
        Me.ItemCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCodeTxt.Location = New System.Drawing.Point(150, 111)
        Me.ItemCodeTxt.Name = "ItemCodeTxt"
        Me.ItemCodeTxt.Size = New System.Drawing.Size(505, 22)
        Me.ItemCodeTxt.TabIndex = 2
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
        Me.Button2.Location = New System.Drawing.Point(22, 82)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 22)
        Me.Button2.TabIndex = 364
        Me.Button2.Text = "Def Language"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ItemNameDefLangTxt
        '
        Me.ItemNameDefLangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameDefLangTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameDefLangTxt.Location = New System.Drawing.Point(150, 82)
        Me.ItemNameDefLangTxt.Name = "ItemNameDefLangTxt"
        Me.ItemNameDefLangTxt.Size = New System.Drawing.Size(505, 22)
        Me.ItemNameDefLangTxt.TabIndex = 1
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
        Me.Button1.Location = New System.Drawing.Point(22, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 22)
        Me.Button1.TabIndex = 363
        Me.Button1.Text = "Item Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ItemNameTxt
        '
        Me.ItemNameTxt.BackColor = System.Drawing.Color.White
        Me.ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameTxt.Location = New System.Drawing.Point(150, 53)
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.Size = New System.Drawing.Size(505, 22)
        Me.ItemNameTxt.TabIndex = 0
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
        Me.SaveBtn2.Location = New System.Drawing.Point(829, 421)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(123, 31)
        Me.SaveBtn2.TabIndex = 28
        Me.SaveBtn2.Text = "Save And Close"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'CategoryHeadTableAdapter
        '
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'UnitTblTableAdapter
        '
        Me.UnitTblTableAdapter.ClearBeforeFill = True
        '
        'ManufacturerTblTableAdapter
        '
        Me.ManufacturerTblTableAdapter.ClearBeforeFill = True
        '
        'RackHeadTblTableAdapter
        '
        Me.RackHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TaxHeadTblTableAdapter
        '
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CategoryHeadTableAdapter = Me.CategoryHeadTableAdapter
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Me.ManufacturerTblTableAdapter
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Me.RackHeadTblTableAdapter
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
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Me.TaxHeadTblTableAdapter
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Me.UnitTblTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'PurchaseVATPerTextBox
        '
        Me.PurchaseVATPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PurchaseVATPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "PurchaseVATPer", True))
        Me.PurchaseVATPerTextBox.Enabled = False
        Me.PurchaseVATPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PurchaseVATPerTextBox.Location = New System.Drawing.Point(421, 225)
        Me.PurchaseVATPerTextBox.Name = "PurchaseVATPerTextBox"
        Me.PurchaseVATPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.PurchaseVATPerTextBox.TabIndex = 391
        '
        'SalesVatPerTextBox
        '
        Me.SalesVatPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesVatPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SalesVatPer", True))
        Me.SalesVatPerTextBox.Enabled = False
        Me.SalesVatPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesVatPerTextBox.Location = New System.Drawing.Point(581, 225)
        Me.SalesVatPerTextBox.Name = "SalesVatPerTextBox"
        Me.SalesVatPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.SalesVatPerTextBox.TabIndex = 392
        '
        'CGSTPerTextBox
        '
        Me.CGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CGSTPer", True))
        Me.CGSTPerTextBox.Enabled = False
        Me.CGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CGSTPerTextBox.Location = New System.Drawing.Point(581, 254)
        Me.CGSTPerTextBox.Name = "CGSTPerTextBox"
        Me.CGSTPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.CGSTPerTextBox.TabIndex = 393
        '
        'SGSTPerTextBox
        '
        Me.SGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SGSTPer", True))
        Me.SGSTPerTextBox.Enabled = False
        Me.SGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SGSTPerTextBox.Location = New System.Drawing.Point(421, 255)
        Me.SGSTPerTextBox.Name = "SGSTPerTextBox"
        Me.SGSTPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.SGSTPerTextBox.TabIndex = 394
        '
        'IGSTPerTextBox
        '
        Me.IGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "IGSTPer", True))
        Me.IGSTPerTextBox.Enabled = False
        Me.IGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.IGSTPerTextBox.Location = New System.Drawing.Point(421, 283)
        Me.IGSTPerTextBox.Name = "IGSTPerTextBox"
        Me.IGSTPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.IGSTPerTextBox.TabIndex = 395
        '
        'CessPerTextBox
        '
        Me.CessPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CessPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CessPer", True))
        Me.CessPerTextBox.Enabled = False
        Me.CessPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CessPerTextBox.Location = New System.Drawing.Point(581, 283)
        Me.CessPerTextBox.Name = "CessPerTextBox"
        Me.CessPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.CessPerTextBox.TabIndex = 396
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LinkLabel1.Location = New System.Drawing.Point(924, 216)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel1.TabIndex = 398
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Import Image"
        '
        'ItemImagePictureBox1
        '
        Me.ItemImagePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemImagePictureBox1.Location = New System.Drawing.Point(697, 232)
        Me.ItemImagePictureBox1.Name = "ItemImagePictureBox1"
        Me.ItemImagePictureBox1.Size = New System.Drawing.Size(299, 178)
        Me.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ItemImagePictureBox1.TabIndex = 397
        Me.ItemImagePictureBox1.TabStop = False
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
        Me.Button4.Location = New System.Drawing.Point(932, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(341, 225)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 22)
        Me.Button17.TabIndex = 400
        Me.Button17.Text = "P VAT %"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(501, 225)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 22)
        Me.Button18.TabIndex = 401
        Me.Button18.Text = "SaVAT %"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(341, 255)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 22)
        Me.Button19.TabIndex = 403
        Me.Button19.Text = "SGST %"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(501, 254)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 22)
        Me.Button20.TabIndex = 402
        Me.Button20.Text = "CGST %"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(501, 283)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 22)
        Me.Button21.TabIndex = 405
        Me.Button21.Text = "CESS %"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(341, 283)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 22)
        Me.Button22.TabIndex = 404
        Me.Button22.Text = "IGST %"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Location = New System.Drawing.Point(673, 67)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 376)
        Me.Panel1.TabIndex = 406
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1193, 357)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1021, 477)
        Me.ShapeContainer1.TabIndex = 407
        Me.ShapeContainer1.TabStop = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(22, 194)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(104, 23)
        Me.Button23.TabIndex = 410
        Me.Button23.Text = "Unit"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(22, 225)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(104, 23)
        Me.Button26.TabIndex = 411
        Me.Button26.Text = "Category"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(10, 10)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(104, 23)
        Me.Button29.TabIndex = 412
        Me.Button29.Text = "Manufacturer"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(263, 41)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(39, 23)
        Me.Button30.TabIndex = 413
        Me.Button30.Text = "New"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(616, 194)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(39, 23)
        Me.Button31.TabIndex = 414
        Me.Button31.Text = "New"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'SerialsTBLBindingSource
        '
        Me.SerialsTBLBindingSource.DataMember = "SerialsTBL"
        Me.SerialsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SerialsTBLTableAdapter
        '
        Me.SerialsTBLTableAdapter.ClearBeforeFill = True
        '
        'ItemCodeStatusTextBox
        '
        Me.ItemCodeStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeStatus", True))
        Me.ItemCodeStatusTextBox.Location = New System.Drawing.Point(126, 26)
        Me.ItemCodeStatusTextBox.Name = "ItemCodeStatusTextBox"
        Me.ItemCodeStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeStatusTextBox.TabIndex = 1
        '
        'ItemCodePrefixTextBox
        '
        Me.ItemCodePrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodePrefix", True))
        Me.ItemCodePrefixTextBox.Location = New System.Drawing.Point(126, 52)
        Me.ItemCodePrefixTextBox.Name = "ItemCodePrefixTextBox"
        Me.ItemCodePrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodePrefixTextBox.TabIndex = 1
        '
        'ItemCodeStartingTextBox
        '
        Me.ItemCodeStartingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeStarting", True))
        Me.ItemCodeStartingTextBox.Location = New System.Drawing.Point(126, 78)
        Me.ItemCodeStartingTextBox.Name = "ItemCodeStartingTextBox"
        Me.ItemCodeStartingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeStartingTextBox.TabIndex = 1
        '
        'BarcodeStatusTextBox
        '
        Me.BarcodeStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "BarcodeStatus", True))
        Me.BarcodeStatusTextBox.Location = New System.Drawing.Point(126, 125)
        Me.BarcodeStatusTextBox.Name = "BarcodeStatusTextBox"
        Me.BarcodeStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BarcodeStatusTextBox.TabIndex = 1
        '
        'BarcodePrefixTextBox
        '
        Me.BarcodePrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "BarcodePrefix", True))
        Me.BarcodePrefixTextBox.Location = New System.Drawing.Point(126, 151)
        Me.BarcodePrefixTextBox.Name = "BarcodePrefixTextBox"
        Me.BarcodePrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BarcodePrefixTextBox.TabIndex = 1
        '
        'BarcodeStaringTextBox
        '
        Me.BarcodeStaringTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "BarcodeStaring", True))
        Me.BarcodeStaringTextBox.Location = New System.Drawing.Point(126, 177)
        Me.BarcodeStaringTextBox.Name = "BarcodeStaringTextBox"
        Me.BarcodeStaringTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BarcodeStaringTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(ItemCodeAvoidSpecialCharLabel)
        Me.GroupBox1.Controls.Add(Me.ItemCodeAvoidSpecialCharTextBox)
        Me.GroupBox1.Controls.Add(BarcodeStaringLabel)
        Me.GroupBox1.Controls.Add(Me.BarcodeStaringTextBox)
        Me.GroupBox1.Controls.Add(BarcodePrefixLabel)
        Me.GroupBox1.Controls.Add(Me.BarcodePrefixTextBox)
        Me.GroupBox1.Controls.Add(BarcodeStatusLabel)
        Me.GroupBox1.Controls.Add(Me.BarcodeStatusTextBox)
        Me.GroupBox1.Controls.Add(ItemCodeStartingLabel)
        Me.GroupBox1.Controls.Add(Me.ItemCodeStartingTextBox)
        Me.GroupBox1.Controls.Add(ItemCodePrefixLabel)
        Me.GroupBox1.Controls.Add(Me.ItemCodePrefixTextBox)
        Me.GroupBox1.Controls.Add(ItemCodeStatusLabel)
        Me.GroupBox1.Controls.Add(Me.ItemCodeStatusTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(1116, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(115, 20)
        Me.GroupBox1.TabIndex = 417
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'ItemCodeAvoidSpecialCharTextBox
        '
        Me.ItemCodeAvoidSpecialCharTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeAvoidSpecialChar", True))
        Me.ItemCodeAvoidSpecialCharTextBox.Location = New System.Drawing.Point(185, 230)
        Me.ItemCodeAvoidSpecialCharTextBox.Name = "ItemCodeAvoidSpecialCharTextBox"
        Me.ItemCodeAvoidSpecialCharTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeAvoidSpecialCharTextBox.TabIndex = 13
        '
        'newpermission
        '
        Me.newpermission.Location = New System.Drawing.Point(1079, 301)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 418
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'saveandnew
        '
        Me.saveandnew.BackColor = System.Drawing.Color.Teal
        Me.saveandnew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.saveandnew.FlatAppearance.BorderSize = 0
        Me.saveandnew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.saveandnew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.saveandnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveandnew.ForeColor = System.Drawing.Color.White
        Me.saveandnew.Location = New System.Drawing.Point(697, 421)
        Me.saveandnew.Name = "saveandnew"
        Me.saveandnew.Size = New System.Drawing.Size(130, 31)
        Me.saveandnew.TabIndex = 29
        Me.saveandnew.Text = "Save And New"
        Me.saveandnew.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Teal
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Image = CType(resources.GetObject("Button34.Image"), System.Drawing.Image)
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.Location = New System.Drawing.Point(954, 421)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(42, 31)
        Me.Button34.TabIndex = 421
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblDataGridView1
        '
        Me.ItemHeadTblDataGridView1.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView1.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView1.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView1.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.ItemHeadTblDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ItemHeadTblDataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ItemHeadTblDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView1.ColumnHeadersVisible = False
        Me.ItemHeadTblDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemNameDataGridViewTextBoxColumn, Me.ItemNameOthLangDataGridViewTextBoxColumn, Me.ItemCodeDataGridViewTextBoxColumn, Me.ItemBarcodeDataGridViewTextBoxColumn})
        Me.ItemHeadTblDataGridView1.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.ItemHeadTblDataGridView1.Location = New System.Drawing.Point(697, 53)
        Me.ItemHeadTblDataGridView1.Name = "ItemHeadTblDataGridView1"
        Me.ItemHeadTblDataGridView1.ReadOnly = True
        Me.ItemHeadTblDataGridView1.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView1.RowHeadersWidth = 51
        Me.ItemHeadTblDataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ItemHeadTblDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView1.Size = New System.Drawing.Size(299, 154)
        Me.ItemHeadTblDataGridView1.TabIndex = 425
        Me.ItemHeadTblDataGridView1.Visible = False
        '
        'ItemNameDataGridViewTextBoxColumn
        '
        Me.ItemNameDataGridViewTextBoxColumn.DataPropertyName = "ItemName"
        Me.ItemNameDataGridViewTextBoxColumn.HeaderText = "Item Name"
        Me.ItemNameDataGridViewTextBoxColumn.Name = "ItemNameDataGridViewTextBoxColumn"
        Me.ItemNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemNameDataGridViewTextBoxColumn.Visible = False
        Me.ItemNameDataGridViewTextBoxColumn.Width = 300
        '
        'ItemNameOthLangDataGridViewTextBoxColumn
        '
        Me.ItemNameOthLangDataGridViewTextBoxColumn.DataPropertyName = "ItemNameOthLang"
        Me.ItemNameOthLangDataGridViewTextBoxColumn.HeaderText = "Item Other Language"
        Me.ItemNameOthLangDataGridViewTextBoxColumn.Name = "ItemNameOthLangDataGridViewTextBoxColumn"
        Me.ItemNameOthLangDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemNameOthLangDataGridViewTextBoxColumn.Visible = False
        Me.ItemNameOthLangDataGridViewTextBoxColumn.Width = 300
        '
        'ItemCodeDataGridViewTextBoxColumn
        '
        Me.ItemCodeDataGridViewTextBoxColumn.DataPropertyName = "ItemCode"
        Me.ItemCodeDataGridViewTextBoxColumn.HeaderText = "Item Code"
        Me.ItemCodeDataGridViewTextBoxColumn.Name = "ItemCodeDataGridViewTextBoxColumn"
        Me.ItemCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemCodeDataGridViewTextBoxColumn.Visible = False
        Me.ItemCodeDataGridViewTextBoxColumn.Width = 300
        '
        'ItemBarcodeDataGridViewTextBoxColumn
        '
        Me.ItemBarcodeDataGridViewTextBoxColumn.DataPropertyName = "ItemBarcode"
        Me.ItemBarcodeDataGridViewTextBoxColumn.HeaderText = "Barcode"
        Me.ItemBarcodeDataGridViewTextBoxColumn.Name = "ItemBarcodeDataGridViewTextBoxColumn"
        Me.ItemBarcodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemBarcodeDataGridViewTextBoxColumn.Visible = False
        Me.ItemBarcodeDataGridViewTextBoxColumn.Width = 300
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemCodePartNoSettingsToolStripMenuItem, Me.BarcodeSettingsToolStripMenuItem, Me.ItemProductListImportFromExcelToolStripMenuItem, Me.AutoPricePercentageSettingsToolStripMenuItem, Me.ShortKeysToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(273, 114)
        '
        'ItemCodePartNoSettingsToolStripMenuItem
        '
        Me.ItemCodePartNoSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ItemCodePartNoSettingsToolStripMenuItem.Name = "ItemCodePartNoSettingsToolStripMenuItem"
        Me.ItemCodePartNoSettingsToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ItemCodePartNoSettingsToolStripMenuItem.Text = "Item Code / Part No Settings"
        '
        'BarcodeSettingsToolStripMenuItem
        '
        Me.BarcodeSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.BarcodeSettingsToolStripMenuItem.Name = "BarcodeSettingsToolStripMenuItem"
        Me.BarcodeSettingsToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.BarcodeSettingsToolStripMenuItem.Text = "Barcode Settings"
        '
        'ItemProductListImportFromExcelToolStripMenuItem
        '
        Me.ItemProductListImportFromExcelToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ItemProductListImportFromExcelToolStripMenuItem.Name = "ItemProductListImportFromExcelToolStripMenuItem"
        Me.ItemProductListImportFromExcelToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ItemProductListImportFromExcelToolStripMenuItem.Text = "Item / Product List Import From Excel"
        '
        'AutoPricePercentageSettingsToolStripMenuItem
        '
        Me.AutoPricePercentageSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.AutoPricePercentageSettingsToolStripMenuItem.Name = "AutoPricePercentageSettingsToolStripMenuItem"
        Me.AutoPricePercentageSettingsToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.AutoPricePercentageSettingsToolStripMenuItem.Text = "Auto Price Percentage Settings"
        '
        'ShortKeysToolStripMenuItem
        '
        Me.ShortKeysToolStripMenuItem.Name = "ShortKeysToolStripMenuItem"
        Me.ShortKeysToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ShortKeysToolStripMenuItem.Text = "Short Keys"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(10, 179)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(34, 23)
        Me.Button33.TabIndex = 428
        Me.Button33.Text = "%"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(168, 128)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(34, 23)
        Me.Button35.TabIndex = 429
        Me.Button35.Text = "%"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(172, 181)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(34, 25)
        Me.Button36.TabIndex = 430
        Me.Button36.Text = "%"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(10, 230)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 26)
        Me.Button37.TabIndex = 431
        Me.Button37.Text = "%"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'wsrpercentage
        '
        Me.wsrpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wsrpercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wsrpercentage.Location = New System.Drawing.Point(10, 202)
        Me.wsrpercentage.Name = "wsrpercentage"
        Me.wsrpercentage.Size = New System.Drawing.Size(34, 22)
        Me.wsrpercentage.TabIndex = 17
        Me.wsrpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mrppercentage
        '
        Me.mrppercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mrppercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mrppercentage.Location = New System.Drawing.Point(168, 151)
        Me.mrppercentage.Name = "mrppercentage"
        Me.mrppercentage.Size = New System.Drawing.Size(34, 22)
        Me.mrppercentage.TabIndex = 19
        Me.mrppercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'minratepercentage
        '
        Me.minratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.minratepercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minratepercentage.Location = New System.Drawing.Point(172, 206)
        Me.minratepercentage.Name = "minratepercentage"
        Me.minratepercentage.Size = New System.Drawing.Size(34, 22)
        Me.minratepercentage.TabIndex = 21
        Me.minratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxratepercentage
        '
        Me.maxratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.maxratepercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxratepercentage.Location = New System.Drawing.Point(10, 255)
        Me.maxratepercentage.Name = "maxratepercentage"
        Me.maxratepercentage.Size = New System.Drawing.Size(34, 22)
        Me.maxratepercentage.TabIndex = 23
        Me.maxratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemHeadSettingsBindingSource
        '
        Me.ItemHeadSettingsBindingSource.DataMember = "ItemHeadSettings"
        Me.ItemHeadSettingsBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadSettingsTableAdapter
        '
        Me.ItemHeadSettingsTableAdapter.ClearBeforeFill = True
        '
        'SalesRatePercentageTextBox
        '
        Me.SalesRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "SalesRatePercentage", True))
        Me.SalesRatePercentageTextBox.Location = New System.Drawing.Point(174, 24)
        Me.SalesRatePercentageTextBox.Name = "SalesRatePercentageTextBox"
        Me.SalesRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SalesRatePercentageTextBox.TabIndex = 1
        '
        'WholeSaleRatePercentageTextBox
        '
        Me.WholeSaleRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "WholeSaleRatePercentage", True))
        Me.WholeSaleRatePercentageTextBox.Location = New System.Drawing.Point(174, 53)
        Me.WholeSaleRatePercentageTextBox.Name = "WholeSaleRatePercentageTextBox"
        Me.WholeSaleRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WholeSaleRatePercentageTextBox.TabIndex = 1
        '
        'MRPRatePercentageTextBox
        '
        Me.MRPRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MRPRatePercentage", True))
        Me.MRPRatePercentageTextBox.Location = New System.Drawing.Point(174, 83)
        Me.MRPRatePercentageTextBox.Name = "MRPRatePercentageTextBox"
        Me.MRPRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MRPRatePercentageTextBox.TabIndex = 1
        '
        'MINRatePercentageTextBox
        '
        Me.MINRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MINRatePercentage", True))
        Me.MINRatePercentageTextBox.Location = New System.Drawing.Point(174, 109)
        Me.MINRatePercentageTextBox.Name = "MINRatePercentageTextBox"
        Me.MINRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MINRatePercentageTextBox.TabIndex = 1
        '
        'MAXRatePercentageTextBox
        '
        Me.MAXRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MAXRatePercentage", True))
        Me.MAXRatePercentageTextBox.Location = New System.Drawing.Point(174, 135)
        Me.MAXRatePercentageTextBox.Name = "MAXRatePercentageTextBox"
        Me.MAXRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MAXRatePercentageTextBox.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(MAXRatePercentageLabel)
        Me.GroupBox2.Controls.Add(Me.MAXRatePercentageTextBox)
        Me.GroupBox2.Controls.Add(MINRatePercentageLabel)
        Me.GroupBox2.Controls.Add(Me.MINRatePercentageTextBox)
        Me.GroupBox2.Controls.Add(MRPRatePercentageLabel)
        Me.GroupBox2.Controls.Add(Me.MRPRatePercentageTextBox)
        Me.GroupBox2.Controls.Add(WholeSaleRatePercentageLabel)
        Me.GroupBox2.Controls.Add(Me.WholeSaleRatePercentageTextBox)
        Me.GroupBox2.Controls.Add(SalesRatePercentageLabel)
        Me.GroupBox2.Controls.Add(Me.SalesRatePercentageTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(1116, 264)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(90, 18)
        Me.GroupBox2.TabIndex = 436
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'DecimalPlaceBtn
        '
        Me.DecimalPlaceBtn.BackColor = System.Drawing.Color.Teal
        Me.DecimalPlaceBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DecimalPlaceBtn.FlatAppearance.BorderSize = 0
        Me.DecimalPlaceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DecimalPlaceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DecimalPlaceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecimalPlaceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalPlaceBtn.ForeColor = System.Drawing.Color.White
        Me.DecimalPlaceBtn.Location = New System.Drawing.Point(1093, 370)
        Me.DecimalPlaceBtn.Name = "DecimalPlaceBtn"
        Me.DecimalPlaceBtn.Size = New System.Drawing.Size(74, 23)
        Me.DecimalPlaceBtn.TabIndex = 437
        Me.DecimalPlaceBtn.Text = "DesimalPlace"
        Me.DecimalPlaceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DecimalPlaceBtn.UseVisualStyleBackColor = False
        '
        'SaveLastValue
        '
        Me.SaveLastValue.BackColor = System.Drawing.Color.Teal
        Me.SaveLastValue.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveLastValue.FlatAppearance.BorderSize = 0
        Me.SaveLastValue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveLastValue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveLastValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveLastValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveLastValue.ForeColor = System.Drawing.Color.White
        Me.SaveLastValue.Location = New System.Drawing.Point(1093, 410)
        Me.SaveLastValue.Name = "SaveLastValue"
        Me.SaveLastValue.Size = New System.Drawing.Size(74, 23)
        Me.SaveLastValue.TabIndex = 439
        Me.SaveLastValue.Text = "SaveLastValues"
        Me.SaveLastValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveLastValue.UseVisualStyleBackColor = False
        '
        'OpenLastValue
        '
        Me.OpenLastValue.BackColor = System.Drawing.Color.Teal
        Me.OpenLastValue.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.OpenLastValue.FlatAppearance.BorderSize = 0
        Me.OpenLastValue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OpenLastValue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OpenLastValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenLastValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenLastValue.ForeColor = System.Drawing.Color.White
        Me.OpenLastValue.Location = New System.Drawing.Point(1093, 453)
        Me.OpenLastValue.Name = "OpenLastValue"
        Me.OpenLastValue.Size = New System.Drawing.Size(74, 23)
        Me.OpenLastValue.TabIndex = 440
        Me.OpenLastValue.Text = "Open LastVal"
        Me.OpenLastValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpenLastValue.UseVisualStyleBackColor = False
        '
        'MessageTxt
        '
        Me.MessageTxt.Location = New System.Drawing.Point(1089, 498)
        Me.MessageTxt.Multiline = True
        Me.MessageTxt.Name = "MessageTxt"
        Me.MessageTxt.Size = New System.Drawing.Size(206, 91)
        Me.MessageTxt.TabIndex = 441
        Me.MessageTxt.Text = "Move Next Cell  :  Enter  Or  Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move Previous Cell  :  Shift+Enter  Or  Shift+Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Save And C" &
    "lose  :  F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Save And New  :  F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Close  :  Esc"
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1021, 33)
        Me.MoveLbl.TabIndex = 442
        Me.MoveLbl.Text = "  New Product / Item"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CategoryDefTaxClassTextBox
        '
        Me.CategoryDefTaxClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryHeadBindingSource, "CategoryDefTaxClass", True))
        Me.CategoryDefTaxClassTextBox.Location = New System.Drawing.Point(1104, 190)
        Me.CategoryDefTaxClassTextBox.Name = "CategoryDefTaxClassTextBox"
        Me.CategoryDefTaxClassTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CategoryDefTaxClassTextBox.TabIndex = 10000
        '
        'SectionsTBLBindingSource
        '
        Me.SectionsTBLBindingSource.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SectionsTBLTableAdapter
        '
        Me.SectionsTBLTableAdapter.ClearBeforeFill = True
        '
        'SectionCmb
        '
        Me.SectionCmb.DataSource = Me.SectionsTBLBindingSource
        Me.SectionCmb.DisplayMember = "SectionName"
        Me.SectionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SectionCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.SectionCmb.FormattingEnabled = True
        Me.SectionCmb.Location = New System.Drawing.Point(126, 256)
        Me.SectionCmb.Name = "SectionCmb"
        Me.SectionCmb.Size = New System.Drawing.Size(150, 23)
        Me.SectionCmb.TabIndex = 9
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
        Me.Button5.Location = New System.Drawing.Point(22, 256)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 10002
        Me.Button5.Text = "Section"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'NewSectionBtn
        '
        Me.NewSectionBtn.BackColor = System.Drawing.Color.Teal
        Me.NewSectionBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NewSectionBtn.FlatAppearance.BorderSize = 0
        Me.NewSectionBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NewSectionBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewSectionBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewSectionBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSectionBtn.ForeColor = System.Drawing.Color.White
        Me.NewSectionBtn.Location = New System.Drawing.Point(275, 256)
        Me.NewSectionBtn.Name = "NewSectionBtn"
        Me.NewSectionBtn.Size = New System.Drawing.Size(39, 23)
        Me.NewSectionBtn.TabIndex = 10003
        Me.NewSectionBtn.Text = "New"
        Me.NewSectionBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewSectionBtn.UseVisualStyleBackColor = False
        '
        'SrvRemindercmb
        '
        Me.SrvRemindercmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SrvRemindercmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SrvRemindercmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrvRemindercmb.FormattingEnabled = True
        Me.SrvRemindercmb.ItemHeight = 15
        Me.SrvRemindercmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.SrvRemindercmb.Location = New System.Drawing.Point(1068, 95)
        Me.SrvRemindercmb.Name = "SrvRemindercmb"
        Me.SrvRemindercmb.Size = New System.Drawing.Size(111, 23)
        Me.SrvRemindercmb.TabIndex = 10004
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(10, 100)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(37, 23)
        Me.Button38.TabIndex = 10005
        Me.Button38.Text = "Due"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        '
        'SrvReminderTxt
        '
        Me.SrvReminderTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SrvReminderTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrvReminderTxt.Location = New System.Drawing.Point(189, 100)
        Me.SrvReminderTxt.Name = "SrvReminderTxt"
        Me.SrvReminderTxt.Size = New System.Drawing.Size(51, 22)
        Me.SrvReminderTxt.TabIndex = 13
        '
        'DueTittleCmb
        '
        Me.DueTittleCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DueTittleCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DueTittleCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueTittleCmb.FormattingEnabled = True
        Me.DueTittleCmb.ItemHeight = 15
        Me.DueTittleCmb.Items.AddRange(New Object() {"Nill", "Next Service", "Warranty Till", "AMC Expiry", "Insurance Expiry"})
        Me.DueTittleCmb.Location = New System.Drawing.Point(47, 100)
        Me.DueTittleCmb.Name = "DueTittleCmb"
        Me.DueTittleCmb.Size = New System.Drawing.Size(93, 23)
        Me.DueTittleCmb.TabIndex = 12
        '
        'ReminderChk
        '
        Me.ReminderChk.BackColor = System.Drawing.Color.Teal
        Me.ReminderChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ReminderChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ReminderChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ReminderChk.ForeColor = System.Drawing.Color.White
        Me.ReminderChk.Location = New System.Drawing.Point(244, 100)
        Me.ReminderChk.Name = "ReminderChk"
        Me.ReminderChk.Size = New System.Drawing.Size(80, 22)
        Me.ReminderChk.TabIndex = 10008
        Me.ReminderChk.Text = "Reminder"
        Me.ReminderChk.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Teal
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(146, 100)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(43, 22)
        Me.Button39.TabIndex = 10009
        Me.Button39.Text = "Days"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Teal
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(240, 100)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(43, 22)
        Me.Button40.TabIndex = 10010
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        '
        'TCDiscriptionLabel1
        '
        Me.TCDiscriptionLabel1.AutoSize = True
        Me.TCDiscriptionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "TCDiscription", True))
        Me.TCDiscriptionLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCDiscriptionLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TCDiscriptionLabel1.Location = New System.Drawing.Point(343, 178)
        Me.TCDiscriptionLabel1.Name = "TCDiscriptionLabel1"
        Me.TCDiscriptionLabel1.Size = New System.Drawing.Size(10, 13)
        Me.TCDiscriptionLabel1.TabIndex = 1
        Me.TCDiscriptionLabel1.Text = "."
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ReminderChk)
        Me.Panel2.Controls.Add(Me.DueTittleCmb)
        Me.Panel2.Controls.Add(Me.Button38)
        Me.Panel2.Controls.Add(Me.maxratepercentage)
        Me.Panel2.Controls.Add(Me.minratepercentage)
        Me.Panel2.Controls.Add(Me.mrppercentage)
        Me.Panel2.Controls.Add(Me.wsrpercentage)
        Me.Panel2.Controls.Add(Me.Button37)
        Me.Panel2.Controls.Add(Me.Button36)
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Controls.Add(Me.Button33)
        Me.Panel2.Controls.Add(Me.Button30)
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.Controls.Add(Me.MinMaxStatusCmb)
        Me.Panel2.Controls.Add(Me.Button45)
        Me.Panel2.Controls.Add(Me.Button48)
        Me.Panel2.Controls.Add(Me.Button49)
        Me.Panel2.Controls.Add(Me.MaxRateTxt)
        Me.Panel2.Controls.Add(Me.MinRateTxt)
        Me.Panel2.Controls.Add(Me.ExpiryCmb)
        Me.Panel2.Controls.Add(Me.Button28)
        Me.Panel2.Controls.Add(Me.Button25)
        Me.Panel2.Controls.Add(Me.DiscountPerTxt)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.ReOrderLevelTxt)
        Me.Panel2.Controls.Add(Me.MRPTxt)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.WholeSaleRateTxt)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.CostRateTxt)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.RackCmb)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.ManufactCmb)
        Me.Panel2.Controls.Add(Me.Button39)
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.SrvReminderTxt)
        Me.Panel2.Location = New System.Drawing.Point(1059, 330)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(41, 33)
        Me.Panel2.TabIndex = 10011
        '
        'payschemecombo
        '
        Me.payschemecombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.payschemecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.payschemecombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.payschemecombo.FormattingEnabled = True
        Me.payschemecombo.Items.AddRange(New Object() {"Daily", "Monthly", "Yearly", "Quarterly", "Half Yearly"})
        Me.payschemecombo.Location = New System.Drawing.Point(124, 320)
        Me.payschemecombo.Name = "payschemecombo"
        Me.payschemecombo.Size = New System.Drawing.Size(189, 23)
        Me.payschemecombo.TabIndex = 10012
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(22, 320)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(104, 23)
        Me.Button32.TabIndex = 10013
        Me.Button32.Text = "Pay Scheme"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'NewProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1021, 477)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.payschemecombo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.SrvRemindercmb)
        Me.Controls.Add(Me.NewSectionBtn)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.SectionCmb)
        Me.Controls.Add(CategoryDefTaxClassLabel)
        Me.Controls.Add(Me.CategoryDefTaxClassTextBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.MessageTxt)
        Me.Controls.Add(Me.OpenLastValue)
        Me.Controls.Add(Me.SaveLastValue)
        Me.Controls.Add(Me.DecimalPlaceBtn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ItemHeadTblDataGridView1)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.saveandnew)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ItemImagePictureBox1)
        Me.Controls.Add(Me.CessPerTextBox)
        Me.Controls.Add(Me.IGSTPerTextBox)
        Me.Controls.Add(Me.SGSTPerTextBox)
        Me.Controls.Add(Me.CGSTPerTextBox)
        Me.Controls.Add(Me.SalesVatPerTextBox)
        Me.Controls.Add(Me.PurchaseVATPerTextBox)
        Me.Controls.Add(Me.NewImportImg)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.TaxClassCmb)
        Me.Controls.Add(Me.SalesRateTxt)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.CategoryCmb)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.UnitCmb)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.ItemModeCmb)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.BarCodeTxt)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ItemCodeTxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ItemNameDefLangTxt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ItemNameTxt)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.TCDiscriptionLabel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "NewProperty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewItemFrm"
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RackHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemImagePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ItemHeadSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
