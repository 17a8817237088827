Partial Class NewItemFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewItemFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.Button32 = New System.Windows.Forms.Button()
        Me.srpercentage = New System.Windows.Forms.TextBox()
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
        Me.Button41 = New System.Windows.Forms.Button()
        Me.CountryofOrgintxt = New System.Windows.Forms.TextBox()
        Me.ConversionPnl = New System.Windows.Forms.Panel()
        Me.MoreConverChk = New System.Windows.Forms.CheckBox()
        Me.MoreConvPnl = New System.Windows.Forms.Panel()
        Me.ItemName4th = New System.Windows.Forms.TextBox()
        Me.Barcode4th = New System.Windows.Forms.TextBox()
        Me.ItemName3rd = New System.Windows.Forms.TextBox()
        Me.Barcode3rd = New System.Windows.Forms.TextBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.MRPPrice4th = New System.Windows.Forms.TextBox()
        Me.MRPBPer4th = New System.Windows.Forms.TextBox()
        Me.WholeSale4th = New System.Windows.Forms.TextBox()
        Me.WholePer4th = New System.Windows.Forms.TextBox()
        Me.RetailAmt4th = New System.Windows.Forms.TextBox()
        Me.RetailPer4th = New System.Windows.Forms.TextBox()
        Me.Cost4th = New System.Windows.Forms.TextBox()
        Me.UnitName4th = New System.Windows.Forms.TextBox()
        Me.Qty4th = New System.Windows.Forms.TextBox()
        Me.ConvUnit4th = New System.Windows.Forms.ComboBox()
        Me.UnitTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button44 = New System.Windows.Forms.Button()
        Me.MRPPrice3rd = New System.Windows.Forms.TextBox()
        Me.MRPBPer3rd = New System.Windows.Forms.TextBox()
        Me.WholeSale3rd = New System.Windows.Forms.TextBox()
        Me.WholePer3rd = New System.Windows.Forms.TextBox()
        Me.RetailAmt3rd = New System.Windows.Forms.TextBox()
        Me.RetailPer3rd = New System.Windows.Forms.TextBox()
        Me.Cost3rd = New System.Windows.Forms.TextBox()
        Me.UnitName3rd = New System.Windows.Forms.TextBox()
        Me.Qty3rd = New System.Windows.Forms.TextBox()
        Me.ConvUnit3rd = New System.Windows.Forms.ComboBox()
        Me.ItemName2nd = New System.Windows.Forms.TextBox()
        Me.Barcode2nd = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ItemNameBigger = New System.Windows.Forms.TextBox()
        Me.BarcodeBigger = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.MRPPrice2nd = New System.Windows.Forms.TextBox()
        Me.MRPBPer2nd = New System.Windows.Forms.TextBox()
        Me.WholeSale2nd = New System.Windows.Forms.TextBox()
        Me.WholePer2nd = New System.Windows.Forms.TextBox()
        Me.RetailAmt2nd = New System.Windows.Forms.TextBox()
        Me.RetailPer2nd = New System.Windows.Forms.TextBox()
        Me.Cost2nd = New System.Windows.Forms.TextBox()
        Me.UnitName2nd = New System.Windows.Forms.TextBox()
        Me.Qty2nd = New System.Windows.Forms.TextBox()
        Me.ConvUnit2nd = New System.Windows.Forms.ComboBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.MRPPriceBigger = New System.Windows.Forms.TextBox()
        Me.MRPBPerBigger = New System.Windows.Forms.TextBox()
        Me.WholeSaleBigger = New System.Windows.Forms.TextBox()
        Me.WholePerBigger = New System.Windows.Forms.TextBox()
        Me.RetailAmtBigger = New System.Windows.Forms.TextBox()
        Me.RetailPerBigger = New System.Windows.Forms.TextBox()
        Me.CostBigger = New System.Windows.Forms.TextBox()
        Me.UnitNameBigger = New System.Windows.Forms.TextBox()
        Me.QtyBigger = New System.Windows.Forms.TextBox()
        Me.ConvUnitBigger = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RefreshBarcode = New System.Windows.Forms.LinkLabel()
        Me.SearchModeTxt = New System.Windows.Forms.TextBox()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.SupplierCMB = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button50 = New System.Windows.Forms.Button()
        Me.RebatePer = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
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
        Me.ConversionPnl.SuspendLayout()
        Me.MoreConvPnl.SuspendLayout()
        CType(Me.UnitTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        'ItemCodeStatusLabel
        ItemCodeStatusLabel.AutoSize = True
        ItemCodeStatusLabel.Location = New System.Drawing.Point(29, 29)
        ItemCodeStatusLabel.Name = "ItemCodeStatusLabel"
        ItemCodeStatusLabel.Size = New System.Drawing.Size(91, 13)
        ItemCodeStatusLabel.TabIndex = 0
        ItemCodeStatusLabel.Text = "Item Code Status:"
        'ItemCodePrefixLabel
        ItemCodePrefixLabel.AutoSize = True
        ItemCodePrefixLabel.Location = New System.Drawing.Point(33, 55)
        ItemCodePrefixLabel.Name = "ItemCodePrefixLabel"
        ItemCodePrefixLabel.Size = New System.Drawing.Size(87, 13)
        ItemCodePrefixLabel.TabIndex = 0
        ItemCodePrefixLabel.Text = "Item Code Prefix:"
        'ItemCodeStartingLabel
        ItemCodeStartingLabel.AutoSize = True
        ItemCodeStartingLabel.Location = New System.Drawing.Point(23, 81)
        ItemCodeStartingLabel.Name = "ItemCodeStartingLabel"
        ItemCodeStartingLabel.Size = New System.Drawing.Size(97, 13)
        ItemCodeStartingLabel.TabIndex = 0
        ItemCodeStartingLabel.Text = "Item Code Starting:"
        'BarcodeStatusLabel
        BarcodeStatusLabel.AutoSize = True
        BarcodeStatusLabel.Location = New System.Drawing.Point(37, 128)
        BarcodeStatusLabel.Name = "BarcodeStatusLabel"
        BarcodeStatusLabel.Size = New System.Drawing.Size(83, 13)
        BarcodeStatusLabel.TabIndex = 0
        BarcodeStatusLabel.Text = "Barcode Status:"
        'BarcodePrefixLabel
        BarcodePrefixLabel.AutoSize = True
        BarcodePrefixLabel.Location = New System.Drawing.Point(41, 154)
        BarcodePrefixLabel.Name = "BarcodePrefixLabel"
        BarcodePrefixLabel.Size = New System.Drawing.Size(79, 13)
        BarcodePrefixLabel.TabIndex = 0
        BarcodePrefixLabel.Text = "Barcode Prefix:"
        'BarcodeStaringLabel
        BarcodeStaringLabel.AutoSize = True
        BarcodeStaringLabel.Location = New System.Drawing.Point(34, 180)
        BarcodeStaringLabel.Name = "BarcodeStaringLabel"
        BarcodeStaringLabel.Size = New System.Drawing.Size(86, 13)
        BarcodeStaringLabel.TabIndex = 0
        BarcodeStaringLabel.Text = "Barcode Staring:"
        'ItemCodeAvoidSpecialCharLabel
        ItemCodeAvoidSpecialCharLabel.AutoSize = True
        ItemCodeAvoidSpecialCharLabel.Location = New System.Drawing.Point(28, 233)
        ItemCodeAvoidSpecialCharLabel.Name = "ItemCodeAvoidSpecialCharLabel"
        ItemCodeAvoidSpecialCharLabel.Size = New System.Drawing.Size(151, 13)
        ItemCodeAvoidSpecialCharLabel.TabIndex = 12
        ItemCodeAvoidSpecialCharLabel.Text = "Item Code Avoid Special Char:"
        'SalesRatePercentageLabel
        SalesRatePercentageLabel.AutoSize = True
        SalesRatePercentageLabel.Location = New System.Drawing.Point(48, 27)
        SalesRatePercentageLabel.Name = "SalesRatePercentageLabel"
        SalesRatePercentageLabel.Size = New System.Drawing.Size(120, 13)
        SalesRatePercentageLabel.TabIndex = 0
        SalesRatePercentageLabel.Text = "Sales Rate Percentage:"
        'WholeSaleRatePercentageLabel
        WholeSaleRatePercentageLabel.AutoSize = True
        WholeSaleRatePercentageLabel.Location = New System.Drawing.Point(19, 56)
        WholeSaleRatePercentageLabel.Name = "WholeSaleRatePercentageLabel"
        WholeSaleRatePercentageLabel.Size = New System.Drawing.Size(149, 13)
        WholeSaleRatePercentageLabel.TabIndex = 0
        WholeSaleRatePercentageLabel.Text = "Whole Sale Rate Percentage:"
        'MRPRatePercentageLabel
        MRPRatePercentageLabel.AutoSize = True
        MRPRatePercentageLabel.Location = New System.Drawing.Point(53, 86)
        MRPRatePercentageLabel.Name = "MRPRatePercentageLabel"
        MRPRatePercentageLabel.Size = New System.Drawing.Size(115, 13)
        MRPRatePercentageLabel.TabIndex = 0
        MRPRatePercentageLabel.Text = "MRPRate Percentage:"
        'MINRatePercentageLabel
        MINRatePercentageLabel.AutoSize = True
        MINRatePercentageLabel.Location = New System.Drawing.Point(57, 112)
        MINRatePercentageLabel.Name = "MINRatePercentageLabel"
        MINRatePercentageLabel.Size = New System.Drawing.Size(111, 13)
        MINRatePercentageLabel.TabIndex = 0
        MINRatePercentageLabel.Text = "MINRate Percentage:"
        'MAXRatePercentageLabel
        MAXRatePercentageLabel.AutoSize = True
        MAXRatePercentageLabel.Location = New System.Drawing.Point(54, 138)
        MAXRatePercentageLabel.Name = "MAXRatePercentageLabel"
        MAXRatePercentageLabel.Size = New System.Drawing.Size(114, 13)
        MAXRatePercentageLabel.TabIndex = 0
        MAXRatePercentageLabel.Text = "MAXRate Percentage:"
        'CategoryDefTaxClassLabel
        CategoryDefTaxClassLabel.AutoSize = True
        CategoryDefTaxClassLabel.Location = New System.Drawing.Point(1074, 88)
        CategoryDefTaxClassLabel.Name = "CategoryDefTaxClassLabel"
        CategoryDefTaxClassLabel.Size = New System.Drawing.Size(121, 13)
        CategoryDefTaxClassLabel.TabIndex = 0
        CategoryDefTaxClassLabel.Text = "Category Def Tax Class:"
        'MinMaxStatusCmb
        Me.MinMaxStatusCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MinMaxStatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinMaxStatusCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinMaxStatusCmb.FormattingEnabled = True
        Me.MinMaxStatusCmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.MinMaxStatusCmb.Location = New System.Drawing.Point(340, 513)
        Me.MinMaxStatusCmb.Name = "MinMaxStatusCmb"
        Me.MinMaxStatusCmb.Size = New System.Drawing.Size(152, 23)
        Me.MinMaxStatusCmb.TabIndex = 233
        'Button45
        Me.Button45.BackColor = System.Drawing.Color.Teal
        Me.Button45.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(340, 488)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(152, 25)
        Me.Button45.TabIndex = 388
        Me.Button45.Text = "Min And Max Status"
        Me.Button45.UseVisualStyleBackColor = False
        'Button48
        Me.Button48.BackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(204, 488)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(127, 25)
        Me.Button48.TabIndex = 387
        Me.Button48.Text = "Maximum Rate"
        Me.Button48.UseVisualStyleBackColor = False
        'Button49
        Me.Button49.BackColor = System.Drawing.Color.Teal
        Me.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(52, 488)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(118, 25)
        Me.Button49.TabIndex = 386
        Me.Button49.Text = "Minimum Rate"
        Me.Button49.UseVisualStyleBackColor = False
        'MaxRateTxt
        Me.MaxRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxRateTxt.Location = New System.Drawing.Point(212, 513)
        Me.MaxRateTxt.Name = "MaxRateTxt"
        Me.MaxRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.MaxRateTxt.TabIndex = 25
        Me.MaxRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MinRateTxt
        Me.MinRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinRateTxt.Location = New System.Drawing.Point(51, 513)
        Me.MinRateTxt.Name = "MinRateTxt"
        Me.MinRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.MinRateTxt.TabIndex = 23
        Me.MinRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NewImportImg
        Me.NewImportImg.BackColor = System.Drawing.SystemColors.Control
        Me.NewImportImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewImportImg.Enabled = False
        Me.NewImportImg.Location = New System.Drawing.Point(674, 366)
        Me.NewImportImg.Name = "NewImportImg"
        Me.NewImportImg.Size = New System.Drawing.Size(299, 20)
        Me.NewImportImg.TabIndex = 382
        'ExpiryCmb
        Me.ExpiryCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ExpiryCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExpiryCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiryCmb.FormattingEnabled = True
        Me.ExpiryCmb.ItemHeight = 15
        Me.ExpiryCmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.ExpiryCmb.Location = New System.Drawing.Point(479, 218)
        Me.ExpiryCmb.Name = "ExpiryCmb"
        Me.ExpiryCmb.Size = New System.Drawing.Size(172, 23)
        Me.ExpiryCmb.TabIndex = 12
        'Button28
        Me.Button28.BackColor = System.Drawing.Color.Teal
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(337, 218)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(142, 23)
        Me.Button28.TabIndex = 380
        Me.Button28.Text = "Expiry / Batch / LOT"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        'Button27
        Me.Button27.BackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(18, 557)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(72, 67)
        Me.Button27.TabIndex = 379
        Me.Button27.Text = "Notes"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        'DescriptionTxt
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(90, 557)
        Me.DescriptionTxt.Multiline = True
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTxt.Size = New System.Drawing.Size(402, 67)
        Me.DescriptionTxt.TabIndex = 28
        'Button25
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(499, 513)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(89, 22)
        Me.Button25.TabIndex = 378
        Me.Button25.Text = "Discount %"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        'DiscountPerTxt
        Me.DiscountPerTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountPerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountPerTxt.Location = New System.Drawing.Point(588, 513)
        Me.DiscountPerTxt.Name = "DiscountPerTxt"
        Me.DiscountPerTxt.Size = New System.Drawing.Size(63, 22)
        Me.DiscountPerTxt.TabIndex = 27
        'Button24
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(499, 488)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(89, 22)
        Me.Button24.TabIndex = 377
        Me.Button24.Text = "Re Order Level"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        'ReOrderLevelTxt
        Me.ReOrderLevelTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReOrderLevelTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReOrderLevelTxt.Location = New System.Drawing.Point(588, 488)
        Me.ReOrderLevelTxt.Name = "ReOrderLevelTxt"
        Me.ReOrderLevelTxt.Size = New System.Drawing.Size(63, 22)
        Me.ReOrderLevelTxt.TabIndex = 26
        'Button16
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(337, 187)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(104, 23)
        Me.Button16.TabIndex = 376
        Me.Button16.Text = "Tax Class / HSN"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        'TaxClassCmb
        Me.TaxClassCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TaxClassCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TaxClassCmb.DataSource = Me.TaxHeadTblBindingSource
        Me.TaxClassCmb.DisplayMember = "TaxSpecifcID"
        Me.TaxClassCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxClassCmb.FormattingEnabled = True
        Me.TaxClassCmb.Location = New System.Drawing.Point(439, 187)
        Me.TaxClassCmb.Name = "TaxClassCmb"
        Me.TaxClassCmb.Size = New System.Drawing.Size(173, 23)
        Me.TaxClassCmb.TabIndex = 11
        'TaxHeadTblBindingSource
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'MRPTxt
        Me.MRPTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPTxt.Location = New System.Drawing.Point(532, 446)
        Me.MRPTxt.Name = "MRPTxt"
        Me.MRPTxt.Size = New System.Drawing.Size(119, 22)
        Me.MRPTxt.TabIndex = 21
        Me.MRPTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Button15
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(531, 423)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 23)
        Me.Button15.TabIndex = 375
        Me.Button15.Text = "MRP"
        Me.Button15.UseVisualStyleBackColor = False
        'WholeSaleRateTxt
        Me.WholeSaleRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSaleRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeSaleRateTxt.Location = New System.Drawing.Point(373, 446)
        Me.WholeSaleRateTxt.Name = "WholeSaleRateTxt"
        Me.WholeSaleRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.WholeSaleRateTxt.TabIndex = 19
        Me.WholeSaleRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Button14
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(371, 423)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(121, 23)
        Me.Button14.TabIndex = 374
        Me.Button14.Text = "Whole Sale Rate"
        Me.Button14.UseVisualStyleBackColor = False
        'SalesRateTxt
        Me.SalesRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesRateTxt.Location = New System.Drawing.Point(212, 446)
        Me.SalesRateTxt.Name = "SalesRateTxt"
        Me.SalesRateTxt.Size = New System.Drawing.Size(119, 22)
        Me.SalesRateTxt.TabIndex = 17
        Me.SalesRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Button13
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(212, 423)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(119, 23)
        Me.Button13.TabIndex = 373
        Me.Button13.Text = "Sales Rate"
        Me.Button13.UseVisualStyleBackColor = False
        'CostRateTxt
        Me.CostRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CostRateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostRateTxt.Location = New System.Drawing.Point(18, 446)
        Me.CostRateTxt.Name = "CostRateTxt"
        Me.CostRateTxt.Size = New System.Drawing.Size(152, 22)
        Me.CostRateTxt.TabIndex = 15
        Me.CostRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Button12
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(18, 423)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(152, 23)
        Me.Button12.TabIndex = 372
        Me.Button12.Text = "Cost Rate"
        Me.Button12.UseVisualStyleBackColor = False
        'Button11
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(18, 277)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 23)
        Me.Button11.TabIndex = 371
        Me.Button11.Text = "Rack"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        'RackCmb
        Me.RackCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.RackCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RackCmb.DataSource = Me.RackHeadTblBindingSource
        Me.RackCmb.DisplayMember = "RackName"
        Me.RackCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RackCmb.FormattingEnabled = True
        Me.RackCmb.Location = New System.Drawing.Point(122, 277)
        Me.RackCmb.Name = "RackCmb"
        Me.RackCmb.Size = New System.Drawing.Size(150, 23)
        Me.RackCmb.TabIndex = 7
        'RackHeadTblBindingSource
        Me.RackHeadTblBindingSource.DataMember = "RackHeadTbl"
        Me.RackHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'Button10
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(271, 218)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(39, 23)
        Me.Button10.TabIndex = 370
        Me.Button10.Text = "New"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        'ManufactCmb
        Me.ManufactCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ManufactCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ManufactCmb.DataSource = Me.ManufacturerTblBindingSource
        Me.ManufactCmb.DisplayMember = "ManufacturerName"
        Me.ManufactCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufactCmb.FormattingEnabled = True
        Me.ManufactCmb.Location = New System.Drawing.Point(122, 218)
        Me.ManufactCmb.Name = "ManufactCmb"
        Me.ManufactCmb.Size = New System.Drawing.Size(150, 23)
        Me.ManufactCmb.TabIndex = 5
        'ManufacturerTblBindingSource
        Me.ManufacturerTblBindingSource.DataMember = "ManufacturerTbl"
        Me.ManufacturerTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'Button9
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(271, 247)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(39, 23)
        Me.Button9.TabIndex = 369
        Me.Button9.Text = "New"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        'CategoryCmb
        Me.CategoryCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CategoryCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CategoryCmb.DataSource = Me.CategoryHeadBindingSource
        Me.CategoryCmb.DisplayMember = "CategoryName"
        Me.CategoryCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryCmb.FormattingEnabled = True
        Me.CategoryCmb.Location = New System.Drawing.Point(122, 247)
        Me.CategoryCmb.Name = "CategoryCmb"
        Me.CategoryCmb.Size = New System.Drawing.Size(150, 23)
        Me.CategoryCmb.TabIndex = 6
        'CategoryHeadBindingSource
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        'Button8
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(271, 367)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(38, 23)
        Me.Button8.TabIndex = 368
        Me.Button8.Text = "New"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        'UnitCmb
        Me.UnitCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.UnitCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UnitCmb.DataSource = Me.UnitTblBindingSource
        Me.UnitCmb.DisplayMember = "UnitName"
        Me.UnitCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCmb.FormattingEnabled = True
        Me.UnitCmb.Location = New System.Drawing.Point(122, 367)
        Me.UnitCmb.Name = "UnitCmb"
        Me.UnitCmb.Size = New System.Drawing.Size(150, 23)
        Me.UnitCmb.TabIndex = 10
        'UnitTblBindingSource
        Me.UnitTblBindingSource.DataMember = "UnitTbl"
        Me.UnitTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(18, 187)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 23)
        Me.Button7.TabIndex = 367
        Me.Button7.Text = "Mode Of Item"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        'ItemModeCmb
        Me.ItemModeCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ItemModeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemModeCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemModeCmb.FormattingEnabled = True
        Me.ItemModeCmb.Items.AddRange(New Object() {"GOODS", "SERVICES", "GROUP ITEMS", "FINISHED GOODS"})
        Me.ItemModeCmb.Location = New System.Drawing.Point(122, 187)
        Me.ItemModeCmb.Name = "ItemModeCmb"
        Me.ItemModeCmb.Size = New System.Drawing.Size(187, 23)
        Me.ItemModeCmb.TabIndex = 4
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(18, 133)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 22)
        Me.Button6.TabIndex = 366
        Me.Button6.Text = "Bar Code"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        'BarCodeTxt
        Me.BarCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarCodeTxt.Location = New System.Drawing.Point(146, 133)
        Me.BarCodeTxt.Name = "BarCodeTxt"
        Me.BarCodeTxt.Size = New System.Drawing.Size(505, 22)
        Me.BarCodeTxt.TabIndex = 3
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(18, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 22)
        Me.Button3.TabIndex = 365
        Me.Button3.Text = "Item Code / Part No"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        'ItemCodeTxt
        Me.ItemCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCodeTxt.Location = New System.Drawing.Point(146, 104)
        Me.ItemCodeTxt.Name = "ItemCodeTxt"
        Me.ItemCodeTxt.Size = New System.Drawing.Size(505, 22)
        Me.ItemCodeTxt.TabIndex = 2
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(18, 75)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 22)
        Me.Button2.TabIndex = 364
        Me.Button2.Text = "Def Language"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        'ItemNameDefLangTxt
        Me.ItemNameDefLangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameDefLangTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameDefLangTxt.Location = New System.Drawing.Point(146, 75)
        Me.ItemNameDefLangTxt.Name = "ItemNameDefLangTxt"
        Me.ItemNameDefLangTxt.Size = New System.Drawing.Size(505, 22)
        Me.ItemNameDefLangTxt.TabIndex = 1
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(18, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 22)
        Me.Button1.TabIndex = 363
        Me.Button1.Text = "Item Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        'ItemNameTxt
        Me.ItemNameTxt.BackColor = System.Drawing.Color.White
        Me.ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameTxt.Location = New System.Drawing.Point(146, 46)
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.Size = New System.Drawing.Size(505, 22)
        Me.ItemNameTxt.TabIndex = 0
        'SaveBtn2
        Me.SaveBtn2.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(806, 588)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(123, 31)
        Me.SaveBtn2.TabIndex = 29
        Me.SaveBtn2.Text = "Save And Close"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        'CategoryHeadTableAdapter
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        'UnitTblTableAdapter
        Me.UnitTblTableAdapter.ClearBeforeFill = True
        'ManufacturerTblTableAdapter
        Me.ManufacturerTblTableAdapter.ClearBeforeFill = True
        'RackHeadTblTableAdapter
        Me.RackHeadTblTableAdapter.ClearBeforeFill = True
        'TaxHeadTblTableAdapter
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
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
        Me.TableAdapterManager.CategoryHeadTableAdapter = Me.CategoryHeadTableAdapter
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
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Me.ManufacturerTblTableAdapter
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
        Me.TableAdapterManager.RackHeadTblTableAdapter = Me.RackHeadTblTableAdapter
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
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Me.TaxHeadTblTableAdapter
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        'PurchaseVATPerTextBox
        Me.PurchaseVATPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PurchaseVATPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "PurchaseVATPer", True))
        Me.PurchaseVATPerTextBox.Enabled = False
        Me.PurchaseVATPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PurchaseVATPerTextBox.Location = New System.Drawing.Point(1121, 189)
        Me.PurchaseVATPerTextBox.Name = "PurchaseVATPerTextBox"
        Me.PurchaseVATPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.PurchaseVATPerTextBox.TabIndex = 391
        'SalesVatPerTextBox
        Me.SalesVatPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesVatPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SalesVatPer", True))
        Me.SalesVatPerTextBox.Enabled = False
        Me.SalesVatPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesVatPerTextBox.Location = New System.Drawing.Point(1281, 189)
        Me.SalesVatPerTextBox.Name = "SalesVatPerTextBox"
        Me.SalesVatPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.SalesVatPerTextBox.TabIndex = 392
        'CGSTPerTextBox
        Me.CGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CGSTPer", True))
        Me.CGSTPerTextBox.Enabled = False
        Me.CGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CGSTPerTextBox.Location = New System.Drawing.Point(1281, 218)
        Me.CGSTPerTextBox.Name = "CGSTPerTextBox"
        Me.CGSTPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.CGSTPerTextBox.TabIndex = 393
        'SGSTPerTextBox
        Me.SGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "SGSTPer", True))
        Me.SGSTPerTextBox.Enabled = False
        Me.SGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SGSTPerTextBox.Location = New System.Drawing.Point(1121, 219)
        Me.SGSTPerTextBox.Name = "SGSTPerTextBox"
        Me.SGSTPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.SGSTPerTextBox.TabIndex = 394
        'IGSTPerTextBox
        Me.IGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "IGSTPer", True))
        Me.IGSTPerTextBox.Enabled = False
        Me.IGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.IGSTPerTextBox.Location = New System.Drawing.Point(1121, 247)
        Me.IGSTPerTextBox.Name = "IGSTPerTextBox"
        Me.IGSTPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.IGSTPerTextBox.TabIndex = 395
        'CessPerTextBox
        Me.CessPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CessPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "CessPer", True))
        Me.CessPerTextBox.Enabled = False
        Me.CessPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CessPerTextBox.Location = New System.Drawing.Point(1281, 247)
        Me.CessPerTextBox.Name = "CessPerTextBox"
        Me.CessPerTextBox.Size = New System.Drawing.Size(74, 22)
        Me.CessPerTextBox.TabIndex = 396
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LinkLabel1.Location = New System.Drawing.Point(901, 369)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel1.TabIndex = 398
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Import Image"
        'ItemImagePictureBox1
        Me.ItemImagePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemImagePictureBox1.Location = New System.Drawing.Point(674, 385)
        Me.ItemImagePictureBox1.Name = "ItemImagePictureBox1"
        Me.ItemImagePictureBox1.Size = New System.Drawing.Size(299, 178)
        Me.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ItemImagePictureBox1.TabIndex = 397
        Me.ItemImagePictureBox1.TabStop = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(898, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        'Button17
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(1041, 189)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 22)
        Me.Button17.TabIndex = 400
        Me.Button17.Text = "P VAT %"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        'Button18
        Me.Button18.BackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(1201, 189)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 22)
        Me.Button18.TabIndex = 401
        Me.Button18.Text = "SaVAT %"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        'Button19
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(1041, 219)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 22)
        Me.Button19.TabIndex = 403
        Me.Button19.Text = "SGST %"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        'Button20
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(1201, 218)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 22)
        Me.Button20.TabIndex = 402
        Me.Button20.Text = "CGST %"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        'Button21
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(1201, 247)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 22)
        Me.Button21.TabIndex = 405
        Me.Button21.Text = "CESS %"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        'Button22
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(1041, 247)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 22)
        Me.Button22.TabIndex = 404
        Me.Button22.Text = "IGST %"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Location = New System.Drawing.Point(660, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(6, 546)
        Me.Panel1.TabIndex = 406
        'RectangleShape2
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1193, 357)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 17)
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(991, 638)
        Me.ShapeContainer1.TabIndex = 407
        Me.ShapeContainer1.TabStop = False
        'Button23
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(18, 367)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(104, 23)
        Me.Button23.TabIndex = 410
        Me.Button23.Text = "Unit"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        'Button26
        Me.Button26.BackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(18, 247)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(104, 23)
        Me.Button26.TabIndex = 411
        Me.Button26.Text = "Category"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        'Button29
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(18, 218)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(104, 23)
        Me.Button29.TabIndex = 412
        Me.Button29.Text = "Manufacturer"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        'Button30
        Me.Button30.BackColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(271, 277)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(39, 23)
        Me.Button30.TabIndex = 413
        Me.Button30.Text = "New"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        'Button31
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(612, 187)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(39, 23)
        Me.Button31.TabIndex = 414
        Me.Button31.Text = "New"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        'SerialsTBLBindingSource
        Me.SerialsTBLBindingSource.DataMember = "SerialsTBL"
        Me.SerialsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        'SerialsTBLTableAdapter
        Me.SerialsTBLTableAdapter.ClearBeforeFill = True
        'ItemCodeStatusTextBox
        Me.ItemCodeStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeStatus", True))
        Me.ItemCodeStatusTextBox.Location = New System.Drawing.Point(126, 26)
        Me.ItemCodeStatusTextBox.Name = "ItemCodeStatusTextBox"
        Me.ItemCodeStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeStatusTextBox.TabIndex = 1
        'ItemCodePrefixTextBox
        Me.ItemCodePrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodePrefix", True))
        Me.ItemCodePrefixTextBox.Location = New System.Drawing.Point(126, 52)
        Me.ItemCodePrefixTextBox.Name = "ItemCodePrefixTextBox"
        Me.ItemCodePrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodePrefixTextBox.TabIndex = 1
        'ItemCodeStartingTextBox
        Me.ItemCodeStartingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeStarting", True))
        Me.ItemCodeStartingTextBox.Location = New System.Drawing.Point(126, 78)
        Me.ItemCodeStartingTextBox.Name = "ItemCodeStartingTextBox"
        Me.ItemCodeStartingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeStartingTextBox.TabIndex = 1
        'BarcodeStatusTextBox
        Me.BarcodeStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "BarcodeStatus", True))
        Me.BarcodeStatusTextBox.Location = New System.Drawing.Point(126, 125)
        Me.BarcodeStatusTextBox.Name = "BarcodeStatusTextBox"
        Me.BarcodeStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BarcodeStatusTextBox.TabIndex = 1
        'BarcodePrefixTextBox
        Me.BarcodePrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "BarcodePrefix", True))
        Me.BarcodePrefixTextBox.Location = New System.Drawing.Point(126, 151)
        Me.BarcodePrefixTextBox.Name = "BarcodePrefixTextBox"
        Me.BarcodePrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BarcodePrefixTextBox.TabIndex = 1
        'BarcodeStaringTextBox
        Me.BarcodeStaringTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "BarcodeStaring", True))
        Me.BarcodeStaringTextBox.Location = New System.Drawing.Point(126, 177)
        Me.BarcodeStaringTextBox.Name = "BarcodeStaringTextBox"
        Me.BarcodeStaringTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BarcodeStaringTextBox.TabIndex = 1
        'GroupBox1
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
        Me.GroupBox1.Location = New System.Drawing.Point(1077, 133)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(138, 13)
        Me.GroupBox1.TabIndex = 417
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        'ItemCodeAvoidSpecialCharTextBox
        Me.ItemCodeAvoidSpecialCharTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeAvoidSpecialChar", True))
        Me.ItemCodeAvoidSpecialCharTextBox.Location = New System.Drawing.Point(185, 230)
        Me.ItemCodeAvoidSpecialCharTextBox.Name = "ItemCodeAvoidSpecialCharTextBox"
        Me.ItemCodeAvoidSpecialCharTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemCodeAvoidSpecialCharTextBox.TabIndex = 13
        'newpermission
        Me.newpermission.Location = New System.Drawing.Point(1093, 400)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 418
        'PermissionTimer
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        'saveandnew
        Me.saveandnew.BackColor = System.Drawing.Color.Teal
        Me.saveandnew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.saveandnew.FlatAppearance.BorderSize = 0
        Me.saveandnew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.saveandnew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.saveandnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveandnew.ForeColor = System.Drawing.Color.White
        Me.saveandnew.Location = New System.Drawing.Point(674, 588)
        Me.saveandnew.Name = "saveandnew"
        Me.saveandnew.Size = New System.Drawing.Size(130, 31)
        Me.saveandnew.TabIndex = 30
        Me.saveandnew.Text = "Save And New"
        Me.saveandnew.UseVisualStyleBackColor = False
        'Button34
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
        Me.Button34.Location = New System.Drawing.Point(931, 588)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(42, 31)
        Me.Button34.TabIndex = 421
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        'ItemHeadTblBindingSource
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'ItemHeadTblTableAdapter
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        'ItemHeadTblDataGridView1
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemHeadTblDataGridView1.Location = New System.Drawing.Point(674, 46)
        Me.ItemHeadTblDataGridView1.Name = "ItemHeadTblDataGridView1"
        Me.ItemHeadTblDataGridView1.ReadOnly = True
        Me.ItemHeadTblDataGridView1.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView1.RowHeadersWidth = 51
        Me.ItemHeadTblDataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ItemHeadTblDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView1.Size = New System.Drawing.Size(299, 284)
        Me.ItemHeadTblDataGridView1.TabIndex = 425
        Me.ItemHeadTblDataGridView1.Visible = False
        'ItemNameDataGridViewTextBoxColumn
        Me.ItemNameDataGridViewTextBoxColumn.DataPropertyName = "ItemName"
        Me.ItemNameDataGridViewTextBoxColumn.HeaderText = "Item Name"
        Me.ItemNameDataGridViewTextBoxColumn.Name = "ItemNameDataGridViewTextBoxColumn"
        Me.ItemNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemNameDataGridViewTextBoxColumn.Visible = False
        Me.ItemNameDataGridViewTextBoxColumn.Width = 300
        'ItemNameOthLangDataGridViewTextBoxColumn
        Me.ItemNameOthLangDataGridViewTextBoxColumn.DataPropertyName = "ItemNameOthLang"
        Me.ItemNameOthLangDataGridViewTextBoxColumn.HeaderText = "Item Other Language"
        Me.ItemNameOthLangDataGridViewTextBoxColumn.Name = "ItemNameOthLangDataGridViewTextBoxColumn"
        Me.ItemNameOthLangDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemNameOthLangDataGridViewTextBoxColumn.Visible = False
        Me.ItemNameOthLangDataGridViewTextBoxColumn.Width = 300
        'ItemCodeDataGridViewTextBoxColumn
        Me.ItemCodeDataGridViewTextBoxColumn.DataPropertyName = "ItemCode"
        Me.ItemCodeDataGridViewTextBoxColumn.HeaderText = "Item Code"
        Me.ItemCodeDataGridViewTextBoxColumn.Name = "ItemCodeDataGridViewTextBoxColumn"
        Me.ItemCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemCodeDataGridViewTextBoxColumn.Visible = False
        Me.ItemCodeDataGridViewTextBoxColumn.Width = 300
        'ItemBarcodeDataGridViewTextBoxColumn
        Me.ItemBarcodeDataGridViewTextBoxColumn.DataPropertyName = "ItemBarcode"
        Me.ItemBarcodeDataGridViewTextBoxColumn.HeaderText = "Barcode"
        Me.ItemBarcodeDataGridViewTextBoxColumn.Name = "ItemBarcodeDataGridViewTextBoxColumn"
        Me.ItemBarcodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemBarcodeDataGridViewTextBoxColumn.Visible = False
        Me.ItemBarcodeDataGridViewTextBoxColumn.Width = 300
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemCodePartNoSettingsToolStripMenuItem, Me.BarcodeSettingsToolStripMenuItem, Me.ItemProductListImportFromExcelToolStripMenuItem, Me.AutoPricePercentageSettingsToolStripMenuItem, Me.ShortKeysToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(272, 114)
        'ItemCodePartNoSettingsToolStripMenuItem
        Me.ItemCodePartNoSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ItemCodePartNoSettingsToolStripMenuItem.Name = "ItemCodePartNoSettingsToolStripMenuItem"
        Me.ItemCodePartNoSettingsToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ItemCodePartNoSettingsToolStripMenuItem.Text = "Item Code / Part No Settings"
        'BarcodeSettingsToolStripMenuItem
        Me.BarcodeSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.BarcodeSettingsToolStripMenuItem.Name = "BarcodeSettingsToolStripMenuItem"
        Me.BarcodeSettingsToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.BarcodeSettingsToolStripMenuItem.Text = "Barcode Settings"
        'ItemProductListImportFromExcelToolStripMenuItem
        Me.ItemProductListImportFromExcelToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ItemProductListImportFromExcelToolStripMenuItem.Name = "ItemProductListImportFromExcelToolStripMenuItem"
        Me.ItemProductListImportFromExcelToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ItemProductListImportFromExcelToolStripMenuItem.Text = "Item / Product List Import From Excel"
        'AutoPricePercentageSettingsToolStripMenuItem
        Me.AutoPricePercentageSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.AutoPricePercentageSettingsToolStripMenuItem.Name = "AutoPricePercentageSettingsToolStripMenuItem"
        Me.AutoPricePercentageSettingsToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.AutoPricePercentageSettingsToolStripMenuItem.Text = "Auto Price Percentage Settings"
        'ShortKeysToolStripMenuItem
        Me.ShortKeysToolStripMenuItem.Name = "ShortKeysToolStripMenuItem"
        Me.ShortKeysToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ShortKeysToolStripMenuItem.Text = "Short Keys"
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'Button32
        Me.Button32.BackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(179, 423)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(34, 23)
        Me.Button32.TabIndex = 426
        Me.Button32.Text = "%"
        Me.Button32.UseVisualStyleBackColor = False
        'srpercentage
        Me.srpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srpercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srpercentage.Location = New System.Drawing.Point(179, 446)
        Me.srpercentage.Name = "srpercentage"
        Me.srpercentage.Size = New System.Drawing.Size(34, 22)
        Me.srpercentage.TabIndex = 16
        Me.srpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Button33
        Me.Button33.BackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(340, 423)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(34, 23)
        Me.Button33.TabIndex = 428
        Me.Button33.Text = "%"
        Me.Button33.UseVisualStyleBackColor = False
        'Button35
        Me.Button35.BackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(499, 423)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(34, 23)
        Me.Button35.TabIndex = 429
        Me.Button35.Text = "%"
        Me.Button35.UseVisualStyleBackColor = False
        'Button36
        Me.Button36.BackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(18, 488)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(34, 25)
        Me.Button36.TabIndex = 430
        Me.Button36.Text = "%"
        Me.Button36.UseVisualStyleBackColor = False
        'Button37
        Me.Button37.BackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(179, 488)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 26)
        Me.Button37.TabIndex = 431
        Me.Button37.Text = "%"
        Me.Button37.UseVisualStyleBackColor = False
        'wsrpercentage
        Me.wsrpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wsrpercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wsrpercentage.Location = New System.Drawing.Point(340, 446)
        Me.wsrpercentage.Name = "wsrpercentage"
        Me.wsrpercentage.Size = New System.Drawing.Size(34, 22)
        Me.wsrpercentage.TabIndex = 18
        Me.wsrpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'mrppercentage
        Me.mrppercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mrppercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mrppercentage.Location = New System.Drawing.Point(499, 446)
        Me.mrppercentage.Name = "mrppercentage"
        Me.mrppercentage.Size = New System.Drawing.Size(34, 22)
        Me.mrppercentage.TabIndex = 20
        Me.mrppercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'minratepercentage
        Me.minratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.minratepercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minratepercentage.Location = New System.Drawing.Point(18, 513)
        Me.minratepercentage.Name = "minratepercentage"
        Me.minratepercentage.Size = New System.Drawing.Size(34, 22)
        Me.minratepercentage.TabIndex = 22
        Me.minratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'maxratepercentage
        Me.maxratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.maxratepercentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxratepercentage.Location = New System.Drawing.Point(179, 513)
        Me.maxratepercentage.Name = "maxratepercentage"
        Me.maxratepercentage.Size = New System.Drawing.Size(34, 22)
        Me.maxratepercentage.TabIndex = 24
        Me.maxratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ItemHeadSettingsBindingSource
        Me.ItemHeadSettingsBindingSource.DataMember = "ItemHeadSettings"
        Me.ItemHeadSettingsBindingSource.DataSource = Me.DordaFenDBDataSet
        'ItemHeadSettingsTableAdapter
        Me.ItemHeadSettingsTableAdapter.ClearBeforeFill = True
        'SalesRatePercentageTextBox
        Me.SalesRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "SalesRatePercentage", True))
        Me.SalesRatePercentageTextBox.Location = New System.Drawing.Point(174, 24)
        Me.SalesRatePercentageTextBox.Name = "SalesRatePercentageTextBox"
        Me.SalesRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SalesRatePercentageTextBox.TabIndex = 1
        'WholeSaleRatePercentageTextBox
        Me.WholeSaleRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "WholeSaleRatePercentage", True))
        Me.WholeSaleRatePercentageTextBox.Location = New System.Drawing.Point(174, 53)
        Me.WholeSaleRatePercentageTextBox.Name = "WholeSaleRatePercentageTextBox"
        Me.WholeSaleRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WholeSaleRatePercentageTextBox.TabIndex = 1
        'MRPRatePercentageTextBox
        Me.MRPRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MRPRatePercentage", True))
        Me.MRPRatePercentageTextBox.Location = New System.Drawing.Point(174, 83)
        Me.MRPRatePercentageTextBox.Name = "MRPRatePercentageTextBox"
        Me.MRPRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MRPRatePercentageTextBox.TabIndex = 1
        'MINRatePercentageTextBox
        Me.MINRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MINRatePercentage", True))
        Me.MINRatePercentageTextBox.Location = New System.Drawing.Point(174, 109)
        Me.MINRatePercentageTextBox.Name = "MINRatePercentageTextBox"
        Me.MINRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MINRatePercentageTextBox.TabIndex = 1
        'MAXRatePercentageTextBox
        Me.MAXRatePercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadSettingsBindingSource, "MAXRatePercentage", True))
        Me.MAXRatePercentageTextBox.Location = New System.Drawing.Point(174, 135)
        Me.MAXRatePercentageTextBox.Name = "MAXRatePercentageTextBox"
        Me.MAXRatePercentageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MAXRatePercentageTextBox.TabIndex = 1
        'GroupBox2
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
        Me.GroupBox2.Location = New System.Drawing.Point(1079, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(138, 17)
        Me.GroupBox2.TabIndex = 436
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        'DecimalPlaceBtn
        Me.DecimalPlaceBtn.BackColor = System.Drawing.Color.Teal
        Me.DecimalPlaceBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DecimalPlaceBtn.FlatAppearance.BorderSize = 0
        Me.DecimalPlaceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DecimalPlaceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DecimalPlaceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DecimalPlaceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecimalPlaceBtn.ForeColor = System.Drawing.Color.White
        Me.DecimalPlaceBtn.Location = New System.Drawing.Point(1139, 491)
        Me.DecimalPlaceBtn.Name = "DecimalPlaceBtn"
        Me.DecimalPlaceBtn.Size = New System.Drawing.Size(74, 23)
        Me.DecimalPlaceBtn.TabIndex = 437
        Me.DecimalPlaceBtn.Text = "DesimalPlace"
        Me.DecimalPlaceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DecimalPlaceBtn.UseVisualStyleBackColor = False
        'SaveLastValue
        Me.SaveLastValue.BackColor = System.Drawing.Color.Teal
        Me.SaveLastValue.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveLastValue.FlatAppearance.BorderSize = 0
        Me.SaveLastValue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveLastValue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveLastValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveLastValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveLastValue.ForeColor = System.Drawing.Color.White
        Me.SaveLastValue.Location = New System.Drawing.Point(1173, 453)
        Me.SaveLastValue.Name = "SaveLastValue"
        Me.SaveLastValue.Size = New System.Drawing.Size(74, 23)
        Me.SaveLastValue.TabIndex = 439
        Me.SaveLastValue.Text = "SaveLastValues"
        Me.SaveLastValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveLastValue.UseVisualStyleBackColor = False
        'OpenLastValue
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
        'MessageTxt
        Me.MessageTxt.Location = New System.Drawing.Point(1100, 581)
        Me.MessageTxt.Multiline = True
        Me.MessageTxt.Name = "MessageTxt"
        Me.MessageTxt.Size = New System.Drawing.Size(206, 91)
        Me.MessageTxt.TabIndex = 441
        Me.MessageTxt.Text = "Move Next Cell  :  Enter  Or  Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move Previous Cell  :  Shift+" &
    "Enter  Or  Shift+Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Save And Close  :  F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Save And New  :  F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Close  :  Esc"
        'MoveLbl
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(991, 33)
        Me.MoveLbl.TabIndex = 442
        Me.MoveLbl.Text = "  New Product / Item"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CategoryDefTaxClassTextBox
        Me.CategoryDefTaxClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CategoryHeadBindingSource, "CategoryDefTaxClass", True))
        Me.CategoryDefTaxClassTextBox.Location = New System.Drawing.Point(1077, 104)
        Me.CategoryDefTaxClassTextBox.Name = "CategoryDefTaxClassTextBox"
        Me.CategoryDefTaxClassTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CategoryDefTaxClassTextBox.TabIndex = 10000
        'SectionsTBLBindingSource
        Me.SectionsTBLBindingSource.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        'SectionsTBLTableAdapter
        Me.SectionsTBLTableAdapter.ClearBeforeFill = True
        'SectionCmb
        Me.SectionCmb.DataSource = Me.SectionsTBLBindingSource
        Me.SectionCmb.DisplayMember = "SectionName"
        Me.SectionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SectionCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.SectionCmb.FormattingEnabled = True
        Me.SectionCmb.Location = New System.Drawing.Point(122, 307)
        Me.SectionCmb.Name = "SectionCmb"
        Me.SectionCmb.Size = New System.Drawing.Size(150, 23)
        Me.SectionCmb.TabIndex = 8
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(18, 307)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 10002
        Me.Button5.Text = "Section"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        'NewSectionBtn
        Me.NewSectionBtn.BackColor = System.Drawing.Color.Teal
        Me.NewSectionBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NewSectionBtn.FlatAppearance.BorderSize = 0
        Me.NewSectionBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NewSectionBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewSectionBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewSectionBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSectionBtn.ForeColor = System.Drawing.Color.White
        Me.NewSectionBtn.Location = New System.Drawing.Point(271, 307)
        Me.NewSectionBtn.Name = "NewSectionBtn"
        Me.NewSectionBtn.Size = New System.Drawing.Size(39, 23)
        Me.NewSectionBtn.TabIndex = 10003
        Me.NewSectionBtn.Text = "New"
        Me.NewSectionBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewSectionBtn.UseVisualStyleBackColor = False
        'SrvRemindercmb
        Me.SrvRemindercmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SrvRemindercmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SrvRemindercmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrvRemindercmb.FormattingEnabled = True
        Me.SrvRemindercmb.ItemHeight = 15
        Me.SrvRemindercmb.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.SrvRemindercmb.Location = New System.Drawing.Point(1077, 45)
        Me.SrvRemindercmb.Name = "SrvRemindercmb"
        Me.SrvRemindercmb.Size = New System.Drawing.Size(111, 23)
        Me.SrvRemindercmb.TabIndex = 10004
        'Button38
        Me.Button38.BackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(337, 248)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(37, 23)
        Me.Button38.TabIndex = 10005
        Me.Button38.Text = "Due"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        'SrvReminderTxt
        Me.SrvReminderTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SrvReminderTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrvReminderTxt.Location = New System.Drawing.Point(516, 248)
        Me.SrvReminderTxt.Name = "SrvReminderTxt"
        Me.SrvReminderTxt.Size = New System.Drawing.Size(51, 22)
        Me.SrvReminderTxt.TabIndex = 14
        'DueTittleCmb
        Me.DueTittleCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DueTittleCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DueTittleCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueTittleCmb.FormattingEnabled = True
        Me.DueTittleCmb.ItemHeight = 15
        Me.DueTittleCmb.Items.AddRange(New Object() {"Nill", "Next Service", "Warranty Till", "AMC Expiry", "Insurance Expiry"})
        Me.DueTittleCmb.Location = New System.Drawing.Point(374, 248)
        Me.DueTittleCmb.Name = "DueTittleCmb"
        Me.DueTittleCmb.Size = New System.Drawing.Size(93, 23)
        Me.DueTittleCmb.TabIndex = 13
        'ReminderChk
        Me.ReminderChk.BackColor = System.Drawing.Color.Teal
        Me.ReminderChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ReminderChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ReminderChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ReminderChk.ForeColor = System.Drawing.Color.White
        Me.ReminderChk.Location = New System.Drawing.Point(571, 248)
        Me.ReminderChk.Name = "ReminderChk"
        Me.ReminderChk.Size = New System.Drawing.Size(80, 22)
        Me.ReminderChk.TabIndex = 10008
        Me.ReminderChk.Text = "Reminder"
        Me.ReminderChk.UseVisualStyleBackColor = False
        'Button39
        Me.Button39.BackColor = System.Drawing.Color.Teal
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(473, 248)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(43, 22)
        Me.Button39.TabIndex = 10009
        Me.Button39.Text = "Days"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.UseVisualStyleBackColor = False
        'Button40
        Me.Button40.BackColor = System.Drawing.Color.Teal
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(567, 248)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(43, 22)
        Me.Button40.TabIndex = 10010
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        'TCDiscriptionLabel1
        Me.TCDiscriptionLabel1.AutoSize = True
        Me.TCDiscriptionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TaxHeadTblBindingSource, "TCDiscription", True))
        Me.TCDiscriptionLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCDiscriptionLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TCDiscriptionLabel1.Location = New System.Drawing.Point(339, 171)
        Me.TCDiscriptionLabel1.Name = "TCDiscriptionLabel1"
        Me.TCDiscriptionLabel1.Size = New System.Drawing.Size(10, 13)
        Me.TCDiscriptionLabel1.TabIndex = 1
        Me.TCDiscriptionLabel1.Text = "."
        'Button41
        Me.Button41.BackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(18, 337)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(104, 22)
        Me.Button41.TabIndex = 10012
        Me.Button41.Text = "Country of Origin"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        'CountryofOrgintxt
        Me.CountryofOrgintxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryofOrgintxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryofOrgintxt.Location = New System.Drawing.Point(122, 337)
        Me.CountryofOrgintxt.Name = "CountryofOrgintxt"
        Me.CountryofOrgintxt.Size = New System.Drawing.Size(187, 22)
        Me.CountryofOrgintxt.TabIndex = 9
        'ConversionPnl
        Me.ConversionPnl.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ConversionPnl.Controls.Add(Me.MoreConverChk)
        Me.ConversionPnl.Controls.Add(Me.MoreConvPnl)
        Me.ConversionPnl.Controls.Add(Me.ItemName2nd)
        Me.ConversionPnl.Controls.Add(Me.Barcode2nd)
        Me.ConversionPnl.Controls.Add(Me.Label13)
        Me.ConversionPnl.Controls.Add(Me.Label12)
        Me.ConversionPnl.Controls.Add(Me.ItemNameBigger)
        Me.ConversionPnl.Controls.Add(Me.BarcodeBigger)
        Me.ConversionPnl.Controls.Add(Me.Label10)
        Me.ConversionPnl.Controls.Add(Me.Label11)
        Me.ConversionPnl.Controls.Add(Me.Label9)
        Me.ConversionPnl.Controls.Add(Me.Label8)
        Me.ConversionPnl.Controls.Add(Me.Button43)
        Me.ConversionPnl.Controls.Add(Me.MRPPrice2nd)
        Me.ConversionPnl.Controls.Add(Me.MRPBPer2nd)
        Me.ConversionPnl.Controls.Add(Me.WholeSale2nd)
        Me.ConversionPnl.Controls.Add(Me.WholePer2nd)
        Me.ConversionPnl.Controls.Add(Me.RetailAmt2nd)
        Me.ConversionPnl.Controls.Add(Me.RetailPer2nd)
        Me.ConversionPnl.Controls.Add(Me.Cost2nd)
        Me.ConversionPnl.Controls.Add(Me.UnitName2nd)
        Me.ConversionPnl.Controls.Add(Me.Qty2nd)
        Me.ConversionPnl.Controls.Add(Me.ConvUnit2nd)
        Me.ConversionPnl.Controls.Add(Me.Button42)
        Me.ConversionPnl.Controls.Add(Me.MRPPriceBigger)
        Me.ConversionPnl.Controls.Add(Me.MRPBPerBigger)
        Me.ConversionPnl.Controls.Add(Me.WholeSaleBigger)
        Me.ConversionPnl.Controls.Add(Me.WholePerBigger)
        Me.ConversionPnl.Controls.Add(Me.RetailAmtBigger)
        Me.ConversionPnl.Controls.Add(Me.RetailPerBigger)
        Me.ConversionPnl.Controls.Add(Me.CostBigger)
        Me.ConversionPnl.Controls.Add(Me.UnitNameBigger)
        Me.ConversionPnl.Controls.Add(Me.QtyBigger)
        Me.ConversionPnl.Controls.Add(Me.ConvUnitBigger)
        Me.ConversionPnl.Controls.Add(Me.Label7)
        Me.ConversionPnl.Controls.Add(Me.Label6)
        Me.ConversionPnl.Controls.Add(Me.Label5)
        Me.ConversionPnl.Controls.Add(Me.Label3)
        Me.ConversionPnl.Controls.Add(Me.Label2)
        Me.ConversionPnl.Controls.Add(Me.Label1)
        Me.ConversionPnl.Location = New System.Drawing.Point(18, 396)
        Me.ConversionPnl.Name = "ConversionPnl"
        Me.ConversionPnl.Size = New System.Drawing.Size(955, 164)
        Me.ConversionPnl.TabIndex = 10013
        Me.ConversionPnl.Visible = False
        'MoreConverChk
        Me.MoreConverChk.AutoSize = True
        Me.MoreConverChk.Location = New System.Drawing.Point(3, 4)
        Me.MoreConverChk.Name = "MoreConverChk"
        Me.MoreConverChk.Size = New System.Drawing.Size(50, 17)
        Me.MoreConverChk.TabIndex = 541
        Me.MoreConverChk.Text = "More"
        Me.MoreConverChk.UseVisualStyleBackColor = True
        'MoreConvPnl
        Me.MoreConvPnl.Controls.Add(Me.ItemName4th)
        Me.MoreConvPnl.Controls.Add(Me.Barcode4th)
        Me.MoreConvPnl.Controls.Add(Me.ItemName3rd)
        Me.MoreConvPnl.Controls.Add(Me.Barcode3rd)
        Me.MoreConvPnl.Controls.Add(Me.Button46)
        Me.MoreConvPnl.Controls.Add(Me.MRPPrice4th)
        Me.MoreConvPnl.Controls.Add(Me.MRPBPer4th)
        Me.MoreConvPnl.Controls.Add(Me.WholeSale4th)
        Me.MoreConvPnl.Controls.Add(Me.WholePer4th)
        Me.MoreConvPnl.Controls.Add(Me.RetailAmt4th)
        Me.MoreConvPnl.Controls.Add(Me.RetailPer4th)
        Me.MoreConvPnl.Controls.Add(Me.Cost4th)
        Me.MoreConvPnl.Controls.Add(Me.UnitName4th)
        Me.MoreConvPnl.Controls.Add(Me.Qty4th)
        Me.MoreConvPnl.Controls.Add(Me.ConvUnit4th)
        Me.MoreConvPnl.Controls.Add(Me.Button44)
        Me.MoreConvPnl.Controls.Add(Me.MRPPrice3rd)
        Me.MoreConvPnl.Controls.Add(Me.MRPBPer3rd)
        Me.MoreConvPnl.Controls.Add(Me.WholeSale3rd)
        Me.MoreConvPnl.Controls.Add(Me.WholePer3rd)
        Me.MoreConvPnl.Controls.Add(Me.RetailAmt3rd)
        Me.MoreConvPnl.Controls.Add(Me.RetailPer3rd)
        Me.MoreConvPnl.Controls.Add(Me.Cost3rd)
        Me.MoreConvPnl.Controls.Add(Me.UnitName3rd)
        Me.MoreConvPnl.Controls.Add(Me.Qty3rd)
        Me.MoreConvPnl.Controls.Add(Me.ConvUnit3rd)
        Me.MoreConvPnl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MoreConvPnl.Location = New System.Drawing.Point(0, 92)
        Me.MoreConvPnl.Name = "MoreConvPnl"
        Me.MoreConvPnl.Size = New System.Drawing.Size(955, 72)
        Me.MoreConvPnl.TabIndex = 540
        Me.MoreConvPnl.Visible = False
        'ItemName4th
        Me.ItemName4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemName4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemName4th.Location = New System.Drawing.Point(758, 32)
        Me.ItemName4th.Name = "ItemName4th"
        Me.ItemName4th.Size = New System.Drawing.Size(183, 24)
        Me.ItemName4th.TabIndex = 547
        'Barcode4th
        Me.Barcode4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Barcode4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode4th.Location = New System.Drawing.Point(606, 32)
        Me.Barcode4th.Name = "Barcode4th"
        Me.Barcode4th.Size = New System.Drawing.Size(153, 24)
        Me.Barcode4th.TabIndex = 546
        'ItemName3rd
        Me.ItemName3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemName3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemName3rd.Location = New System.Drawing.Point(758, 5)
        Me.ItemName3rd.Name = "ItemName3rd"
        Me.ItemName3rd.Size = New System.Drawing.Size(183, 24)
        Me.ItemName3rd.TabIndex = 535
        'Barcode3rd
        Me.Barcode3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Barcode3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode3rd.Location = New System.Drawing.Point(606, 5)
        Me.Barcode3rd.Name = "Barcode3rd"
        Me.Barcode3rd.Size = New System.Drawing.Size(153, 24)
        Me.Barcode3rd.TabIndex = 534
        'Button46
        Me.Button46.BackColor = System.Drawing.Color.Teal
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(8, 32)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(74, 24)
        Me.Button46.TabIndex = 567
        Me.Button46.Text = "4th Conv"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.UseVisualStyleBackColor = False
        'MRPPrice4th
        Me.MRPPrice4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPPrice4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPPrice4th.Location = New System.Drawing.Point(550, 32)
        Me.MRPPrice4th.Name = "MRPPrice4th"
        Me.MRPPrice4th.Size = New System.Drawing.Size(50, 24)
        Me.MRPPrice4th.TabIndex = 545
        'MRPBPer4th
        Me.MRPBPer4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPBPer4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPBPer4th.Location = New System.Drawing.Point(524, 32)
        Me.MRPBPer4th.Name = "MRPBPer4th"
        Me.MRPBPer4th.Size = New System.Drawing.Size(27, 24)
        Me.MRPBPer4th.TabIndex = 544
        'WholeSale4th
        Me.WholeSale4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSale4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeSale4th.Location = New System.Drawing.Point(467, 32)
        Me.WholeSale4th.Name = "WholeSale4th"
        Me.WholeSale4th.Size = New System.Drawing.Size(50, 24)
        Me.WholeSale4th.TabIndex = 543
        'WholePer4th
        Me.WholePer4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholePer4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholePer4th.Location = New System.Drawing.Point(441, 32)
        Me.WholePer4th.Name = "WholePer4th"
        Me.WholePer4th.Size = New System.Drawing.Size(27, 24)
        Me.WholePer4th.TabIndex = 542
        'RetailAmt4th
        Me.RetailAmt4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailAmt4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailAmt4th.Location = New System.Drawing.Point(385, 32)
        Me.RetailAmt4th.Name = "RetailAmt4th"
        Me.RetailAmt4th.Size = New System.Drawing.Size(50, 24)
        Me.RetailAmt4th.TabIndex = 541
        'RetailPer4th
        Me.RetailPer4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailPer4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailPer4th.Location = New System.Drawing.Point(359, 32)
        Me.RetailPer4th.Name = "RetailPer4th"
        Me.RetailPer4th.Size = New System.Drawing.Size(27, 24)
        Me.RetailPer4th.TabIndex = 540
        'Cost4th
        Me.Cost4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cost4th.Enabled = False
        Me.Cost4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost4th.Location = New System.Drawing.Point(303, 31)
        Me.Cost4th.Name = "Cost4th"
        Me.Cost4th.Size = New System.Drawing.Size(50, 24)
        Me.Cost4th.TabIndex = 539
        'UnitName4th
        Me.UnitName4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitName4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitName4th.Location = New System.Drawing.Point(81, 32)
        Me.UnitName4th.Name = "UnitName4th"
        Me.UnitName4th.Size = New System.Drawing.Size(86, 24)
        Me.UnitName4th.TabIndex = 536
        'Qty4th
        Me.Qty4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Qty4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qty4th.Location = New System.Drawing.Point(166, 32)
        Me.Qty4th.Name = "Qty4th"
        Me.Qty4th.Size = New System.Drawing.Size(49, 24)
        Me.Qty4th.TabIndex = 537
        'ConvUnit4th
        Me.ConvUnit4th.DataSource = Me.UnitTblBindingSource1
        Me.ConvUnit4th.DisplayMember = "UnitName"
        Me.ConvUnit4th.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConvUnit4th.Enabled = False
        Me.ConvUnit4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvUnit4th.FormattingEnabled = True
        Me.ConvUnit4th.Location = New System.Drawing.Point(215, 32)
        Me.ConvUnit4th.Name = "ConvUnit4th"
        Me.ConvUnit4th.Size = New System.Drawing.Size(80, 24)
        Me.ConvUnit4th.TabIndex = 538
        'UnitTblBindingSource1
        Me.UnitTblBindingSource1.DataMember = "UnitTbl"
        Me.UnitTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        'Button44
        Me.Button44.BackColor = System.Drawing.Color.Teal
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(8, 5)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(74, 24)
        Me.Button44.TabIndex = 555
        Me.Button44.Text = "3rd Conv"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.UseVisualStyleBackColor = False
        'MRPPrice3rd
        Me.MRPPrice3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPPrice3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPPrice3rd.Location = New System.Drawing.Point(550, 5)
        Me.MRPPrice3rd.Name = "MRPPrice3rd"
        Me.MRPPrice3rd.Size = New System.Drawing.Size(50, 24)
        Me.MRPPrice3rd.TabIndex = 533
        'MRPBPer3rd
        Me.MRPBPer3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPBPer3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPBPer3rd.Location = New System.Drawing.Point(524, 5)
        Me.MRPBPer3rd.Name = "MRPBPer3rd"
        Me.MRPBPer3rd.Size = New System.Drawing.Size(27, 24)
        Me.MRPBPer3rd.TabIndex = 532
        'WholeSale3rd
        Me.WholeSale3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSale3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeSale3rd.Location = New System.Drawing.Point(467, 5)
        Me.WholeSale3rd.Name = "WholeSale3rd"
        Me.WholeSale3rd.Size = New System.Drawing.Size(50, 24)
        Me.WholeSale3rd.TabIndex = 531
        'WholePer3rd
        Me.WholePer3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholePer3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholePer3rd.Location = New System.Drawing.Point(441, 5)
        Me.WholePer3rd.Name = "WholePer3rd"
        Me.WholePer3rd.Size = New System.Drawing.Size(27, 24)
        Me.WholePer3rd.TabIndex = 530
        'RetailAmt3rd
        Me.RetailAmt3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailAmt3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailAmt3rd.Location = New System.Drawing.Point(385, 5)
        Me.RetailAmt3rd.Name = "RetailAmt3rd"
        Me.RetailAmt3rd.Size = New System.Drawing.Size(50, 24)
        Me.RetailAmt3rd.TabIndex = 529
        'RetailPer3rd
        Me.RetailPer3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailPer3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailPer3rd.Location = New System.Drawing.Point(359, 5)
        Me.RetailPer3rd.Name = "RetailPer3rd"
        Me.RetailPer3rd.Size = New System.Drawing.Size(27, 24)
        Me.RetailPer3rd.TabIndex = 528
        'Cost3rd
        Me.Cost3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cost3rd.Enabled = False
        Me.Cost3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost3rd.Location = New System.Drawing.Point(303, 4)
        Me.Cost3rd.Name = "Cost3rd"
        Me.Cost3rd.Size = New System.Drawing.Size(50, 24)
        Me.Cost3rd.TabIndex = 527
        'UnitName3rd
        Me.UnitName3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitName3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitName3rd.Location = New System.Drawing.Point(81, 5)
        Me.UnitName3rd.Name = "UnitName3rd"
        Me.UnitName3rd.Size = New System.Drawing.Size(86, 24)
        Me.UnitName3rd.TabIndex = 524
        'Qty3rd
        Me.Qty3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Qty3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qty3rd.Location = New System.Drawing.Point(166, 5)
        Me.Qty3rd.Name = "Qty3rd"
        Me.Qty3rd.Size = New System.Drawing.Size(49, 24)
        Me.Qty3rd.TabIndex = 525
        'ConvUnit3rd
        Me.ConvUnit3rd.DataSource = Me.UnitTblBindingSource1
        Me.ConvUnit3rd.DisplayMember = "UnitName"
        Me.ConvUnit3rd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConvUnit3rd.Enabled = False
        Me.ConvUnit3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvUnit3rd.FormattingEnabled = True
        Me.ConvUnit3rd.Location = New System.Drawing.Point(215, 5)
        Me.ConvUnit3rd.Name = "ConvUnit3rd"
        Me.ConvUnit3rd.Size = New System.Drawing.Size(80, 24)
        Me.ConvUnit3rd.TabIndex = 526
        'ItemName2nd
        Me.ItemName2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemName2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemName2nd.Location = New System.Drawing.Point(758, 53)
        Me.ItemName2nd.Name = "ItemName2nd"
        Me.ItemName2nd.Size = New System.Drawing.Size(183, 24)
        Me.ItemName2nd.TabIndex = 523
        'Barcode2nd
        Me.Barcode2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Barcode2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode2nd.Location = New System.Drawing.Point(606, 53)
        Me.Barcode2nd.Name = "Barcode2nd"
        Me.Barcode2nd.Size = New System.Drawing.Size(153, 24)
        Me.Barcode2nd.TabIndex = 522
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(755, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 537
        Me.Label13.Text = "Item Name"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(603, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 536
        Me.Label12.Text = "Barcode"
        'ItemNameBigger
        Me.ItemNameBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameBigger.Location = New System.Drawing.Point(758, 25)
        Me.ItemNameBigger.Name = "ItemNameBigger"
        Me.ItemNameBigger.Size = New System.Drawing.Size(183, 24)
        Me.ItemNameBigger.TabIndex = 511
        'BarcodeBigger
        Me.BarcodeBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarcodeBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeBigger.Location = New System.Drawing.Point(606, 25)
        Me.BarcodeBigger.Name = "BarcodeBigger"
        Me.BarcodeBigger.Size = New System.Drawing.Size(153, 24)
        Me.BarcodeBigger.TabIndex = 510
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(524, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 533
        Me.Label10.Text = "%"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(547, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 532
        Me.Label11.Text = "MRP"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(441, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.TabIndex = 531
        Me.Label9.Text = "%"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(359, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 530
        Me.Label8.Text = "%"
        'Button43
        Me.Button43.BackColor = System.Drawing.Color.Teal
        Me.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(9, 52)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(74, 24)
        Me.Button43.TabIndex = 5055
        Me.Button43.Text = "2nd Conv"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.UseVisualStyleBackColor = False
        'MRPPrice2nd
        Me.MRPPrice2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPPrice2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPPrice2nd.Location = New System.Drawing.Point(550, 53)
        Me.MRPPrice2nd.Name = "MRPPrice2nd"
        Me.MRPPrice2nd.Size = New System.Drawing.Size(50, 24)
        Me.MRPPrice2nd.TabIndex = 521
        'MRPBPer2nd
        Me.MRPBPer2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPBPer2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPBPer2nd.Location = New System.Drawing.Point(524, 53)
        Me.MRPBPer2nd.Name = "MRPBPer2nd"
        Me.MRPBPer2nd.Size = New System.Drawing.Size(27, 24)
        Me.MRPBPer2nd.TabIndex = 520
        'WholeSale2nd
        Me.WholeSale2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSale2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeSale2nd.Location = New System.Drawing.Point(467, 53)
        Me.WholeSale2nd.Name = "WholeSale2nd"
        Me.WholeSale2nd.Size = New System.Drawing.Size(50, 24)
        Me.WholeSale2nd.TabIndex = 519
        'WholePer2nd
        Me.WholePer2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholePer2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholePer2nd.Location = New System.Drawing.Point(441, 53)
        Me.WholePer2nd.Name = "WholePer2nd"
        Me.WholePer2nd.Size = New System.Drawing.Size(27, 24)
        Me.WholePer2nd.TabIndex = 518
        'RetailAmt2nd
        Me.RetailAmt2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailAmt2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailAmt2nd.Location = New System.Drawing.Point(385, 53)
        Me.RetailAmt2nd.Name = "RetailAmt2nd"
        Me.RetailAmt2nd.Size = New System.Drawing.Size(50, 24)
        Me.RetailAmt2nd.TabIndex = 517
        'RetailPer2nd
        Me.RetailPer2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailPer2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailPer2nd.Location = New System.Drawing.Point(359, 53)
        Me.RetailPer2nd.Name = "RetailPer2nd"
        Me.RetailPer2nd.Size = New System.Drawing.Size(27, 24)
        Me.RetailPer2nd.TabIndex = 516
        'Cost2nd
        Me.Cost2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cost2nd.Enabled = False
        Me.Cost2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cost2nd.Location = New System.Drawing.Point(303, 52)
        Me.Cost2nd.Name = "Cost2nd"
        Me.Cost2nd.Size = New System.Drawing.Size(50, 24)
        Me.Cost2nd.TabIndex = 515
        'UnitName2nd
        Me.UnitName2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitName2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitName2nd.Location = New System.Drawing.Point(82, 52)
        Me.UnitName2nd.Name = "UnitName2nd"
        Me.UnitName2nd.Size = New System.Drawing.Size(86, 24)
        Me.UnitName2nd.TabIndex = 512
        'Qty2nd
        Me.Qty2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Qty2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qty2nd.Location = New System.Drawing.Point(167, 52)
        Me.Qty2nd.Name = "Qty2nd"
        Me.Qty2nd.Size = New System.Drawing.Size(49, 24)
        Me.Qty2nd.TabIndex = 513
        'ConvUnit2nd
        Me.ConvUnit2nd.DataSource = Me.UnitTblBindingSource1
        Me.ConvUnit2nd.DisplayMember = "UnitName"
        Me.ConvUnit2nd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConvUnit2nd.Enabled = False
        Me.ConvUnit2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvUnit2nd.FormattingEnabled = True
        Me.ConvUnit2nd.Location = New System.Drawing.Point(216, 52)
        Me.ConvUnit2nd.Name = "ConvUnit2nd"
        Me.ConvUnit2nd.Size = New System.Drawing.Size(80, 24)
        Me.ConvUnit2nd.TabIndex = 514
        'Button42
        Me.Button42.BackColor = System.Drawing.Color.Teal
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(9, 25)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(74, 24)
        Me.Button42.TabIndex = 493
        Me.Button42.Text = "Bigger Unit"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.UseVisualStyleBackColor = False
        'MRPPriceBigger
        Me.MRPPriceBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPPriceBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPPriceBigger.Location = New System.Drawing.Point(550, 26)
        Me.MRPPriceBigger.Name = "MRPPriceBigger"
        Me.MRPPriceBigger.Size = New System.Drawing.Size(50, 24)
        Me.MRPPriceBigger.TabIndex = 509
        'MRPBPerBigger
        Me.MRPBPerBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MRPBPerBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPBPerBigger.Location = New System.Drawing.Point(524, 26)
        Me.MRPBPerBigger.Name = "MRPBPerBigger"
        Me.MRPBPerBigger.Size = New System.Drawing.Size(27, 24)
        Me.MRPBPerBigger.TabIndex = 508
        'WholeSaleBigger
        Me.WholeSaleBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholeSaleBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholeSaleBigger.Location = New System.Drawing.Point(467, 26)
        Me.WholeSaleBigger.Name = "WholeSaleBigger"
        Me.WholeSaleBigger.Size = New System.Drawing.Size(50, 24)
        Me.WholeSaleBigger.TabIndex = 507
        'WholePerBigger
        Me.WholePerBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WholePerBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WholePerBigger.Location = New System.Drawing.Point(441, 26)
        Me.WholePerBigger.Name = "WholePerBigger"
        Me.WholePerBigger.Size = New System.Drawing.Size(27, 24)
        Me.WholePerBigger.TabIndex = 506
        'RetailAmtBigger
        Me.RetailAmtBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailAmtBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailAmtBigger.Location = New System.Drawing.Point(385, 26)
        Me.RetailAmtBigger.Name = "RetailAmtBigger"
        Me.RetailAmtBigger.Size = New System.Drawing.Size(50, 24)
        Me.RetailAmtBigger.TabIndex = 505
        'RetailPerBigger
        Me.RetailPerBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetailPerBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailPerBigger.Location = New System.Drawing.Point(359, 26)
        Me.RetailPerBigger.Name = "RetailPerBigger"
        Me.RetailPerBigger.Size = New System.Drawing.Size(27, 24)
        Me.RetailPerBigger.TabIndex = 504
        'CostBigger
        Me.CostBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CostBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostBigger.Location = New System.Drawing.Point(303, 25)
        Me.CostBigger.Name = "CostBigger"
        Me.CostBigger.Size = New System.Drawing.Size(50, 24)
        Me.CostBigger.TabIndex = 503
        'UnitNameBigger
        Me.UnitNameBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitNameBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNameBigger.Location = New System.Drawing.Point(82, 25)
        Me.UnitNameBigger.Name = "UnitNameBigger"
        Me.UnitNameBigger.Size = New System.Drawing.Size(86, 24)
        Me.UnitNameBigger.TabIndex = 500
        'QtyBigger
        Me.QtyBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QtyBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyBigger.Location = New System.Drawing.Point(167, 25)
        Me.QtyBigger.Name = "QtyBigger"
        Me.QtyBigger.Size = New System.Drawing.Size(49, 24)
        Me.QtyBigger.TabIndex = 501
        'ConvUnitBigger
        Me.ConvUnitBigger.DataSource = Me.UnitTblBindingSource1
        Me.ConvUnitBigger.DisplayMember = "UnitName"
        Me.ConvUnitBigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConvUnitBigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvUnitBigger.FormattingEnabled = True
        Me.ConvUnitBigger.Location = New System.Drawing.Point(216, 25)
        Me.ConvUnitBigger.Name = "ConvUnitBigger"
        Me.ConvUnitBigger.Size = New System.Drawing.Size(80, 24)
        Me.ConvUnitBigger.TabIndex = 502
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(464, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 492
        Me.Label7.Text = "Wholesale"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(382, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 491
        Me.Label6.Text = "Retail"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(301, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 490
        Me.Label5.Text = "Cost"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(213, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 480
        Me.Label3.Text = "Unit"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(164, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 479
        Me.Label2.Text = "Qty"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(82, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 478
        Me.Label1.Text = "Unit"
        'RefreshBarcode
        Me.RefreshBarcode.AutoSize = True
        Me.RefreshBarcode.BackColor = System.Drawing.Color.White
        Me.RefreshBarcode.Location = New System.Drawing.Point(597, 137)
        Me.RefreshBarcode.Name = "RefreshBarcode"
        Me.RefreshBarcode.Size = New System.Drawing.Size(44, 13)
        Me.RefreshBarcode.TabIndex = 10014
        Me.RefreshBarcode.TabStop = True
        Me.RefreshBarcode.Text = "Refresh"
        Me.RefreshBarcode.Visible = False
        'SearchModeTxt
        Me.SearchModeTxt.Enabled = False
        Me.SearchModeTxt.Location = New System.Drawing.Point(1093, 429)
        Me.SearchModeTxt.Name = "SearchModeTxt"
        Me.SearchModeTxt.Size = New System.Drawing.Size(145, 20)
        Me.SearchModeTxt.TabIndex = 10015
        'Button47
        Me.Button47.BackColor = System.Drawing.Color.Teal
        Me.Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(337, 277)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(104, 23)
        Me.Button47.TabIndex = 10016
        Me.Button47.Text = "Supplier"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.UseVisualStyleBackColor = False
        'SupplierCMB
        Me.SupplierCMB.DataSource = Me.LedgerHeadTblBindingSource
        Me.SupplierCMB.DisplayMember = "LedName"
        Me.SupplierCMB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.SupplierCMB.FormattingEnabled = True
        Me.SupplierCMB.Location = New System.Drawing.Point(439, 277)
        Me.SupplierCMB.Name = "SupplierCMB"
        Me.SupplierCMB.Size = New System.Drawing.Size(212, 23)
        Me.SupplierCMB.TabIndex = 10017
        'LedgerHeadTblBindingSource
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'Button50
        Me.Button50.BackColor = System.Drawing.Color.Teal
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(499, 538)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(89, 22)
        Me.Button50.TabIndex = 10019
        Me.Button50.Text = "Rebate %"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        'RebatePer
        Me.RebatePer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RebatePer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RebatePer.Location = New System.Drawing.Point(588, 538)
        Me.RebatePer.Name = "RebatePer"
        Me.RebatePer.Size = New System.Drawing.Size(63, 22)
        Me.RebatePer.TabIndex = 10018
        'LedgerHeadTblTableAdapter
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        'FillByLedLedgerTypeToolStrip
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(991, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 10020
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        'LedLedgerTypeToolStripLabel
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.LedLedgerTypeToolStripLabel.Text = "LedLedgerType:"
        'LedLedgerTypeToolStripTextBox
        Me.LedLedgerTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox"
        Me.LedLedgerTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByLedLedgerTypeToolStripButton
        Me.FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton"
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(119, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        'NewItemFrm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(991, 638)
        Me.Controls.Add(Me.ConversionPnl)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.RebatePer)
        Me.Controls.Add(Me.SupplierCMB)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.SearchModeTxt)
        Me.Controls.Add(Me.RefreshBarcode)
        Me.Controls.Add(Me.CountryofOrgintxt)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.ReminderChk)
        Me.Controls.Add(Me.DueTittleCmb)
        Me.Controls.Add(Me.SrvRemindercmb)
        Me.Controls.Add(Me.Button38)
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
        Me.Controls.Add(Me.maxratepercentage)
        Me.Controls.Add(Me.minratepercentage)
        Me.Controls.Add(Me.mrppercentage)
        Me.Controls.Add(Me.wsrpercentage)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.srpercentage)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.ItemHeadTblDataGridView1)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.saveandnew)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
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
        Me.Controls.Add(Me.MinMaxStatusCmb)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.MaxRateTxt)
        Me.Controls.Add(Me.MinRateTxt)
        Me.Controls.Add(Me.NewImportImg)
        Me.Controls.Add(Me.ExpiryCmb)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.DiscountPerTxt)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.ReOrderLevelTxt)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.TaxClassCmb)
        Me.Controls.Add(Me.MRPTxt)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.WholeSaleRateTxt)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.SalesRateTxt)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.CostRateTxt)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.RackCmb)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ManufactCmb)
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
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.SrvReminderTxt)
        Me.Controls.Add(Me.TCDiscriptionLabel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NewItemFrm"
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
        Me.ConversionPnl.ResumeLayout(False)
        Me.ConversionPnl.PerformLayout()
        Me.MoreConvPnl.ResumeLayout(False)
        Me.MoreConvPnl.PerformLayout()
        CType(Me.UnitTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
