Partial Class TransactionsColumnWidthSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VcSetIDLabel As System.Windows.Forms.Label
        Dim VoucherTypeLabel As System.Windows.Forms.Label
        Dim VoucherNameLabel As System.Windows.Forms.Label
        Dim VoucherBranchLabel As System.Windows.Forms.Label
        Dim ItemwisePrintSelectionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransactionsColumnWidthSettings))
        Me.SerialNochk = New System.Windows.Forms.CheckBox()
        Me.WUpdMRPAmtTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.WUpdMRPPerTextBox = New System.Windows.Forms.TextBox()
        Me.WUpdWholesalePriceAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WUpdWholesalePricePerTextBox = New System.Windows.Forms.TextBox()
        Me.WUpdRetailPriceAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WUpdRetailPricePerTextBox = New System.Windows.Forms.TextBox()
        Me.ColumnWidthSave = New System.Windows.Forms.Button()
        Me.DefaultColumnWitdth = New System.Windows.Forms.Button()
        Me.WCustomize3TextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize2TextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize1TextBox = New System.Windows.Forms.TextBox()
        Me.WCountryOfOriginTextBox = New System.Windows.Forms.TextBox()
        Me.WWarrantyTextBox = New System.Windows.Forms.TextBox()
        Me.WPartyItemReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WImportingReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.WSnoTextBox = New System.Windows.Forms.TextBox()
        Me.WItemTextBox = New System.Windows.Forms.TextBox()
        Me.WDefLangTextBox = New System.Windows.Forms.TextBox()
        Me.WItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WBarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WModeTextBox = New System.Windows.Forms.TextBox()
        Me.WUnitTextBox = New System.Windows.Forms.TextBox()
        Me.WCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.WManufacurerTextBox = New System.Windows.Forms.TextBox()
        Me.WRackTextBox = New System.Windows.Forms.TextBox()
        Me.WBatchCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WExpDateTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxClassTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxPerTextBox = New System.Windows.Forms.TextBox()
        Me.WQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WRateTextBox = New System.Windows.Forms.TextBox()
        Me.WDiscPerPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WDiscAmtPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxablePerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WWithTaxPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WSGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.WSGSTAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WCGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.WCGSTAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WIGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.WIGSTAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WCESSPerTextBox = New System.Windows.Forms.TextBox()
        Me.WCESSAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WGrandTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WDiscTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxableTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WNetAmtTextBox = New System.Windows.Forms.TextBox()
        Me.VcSetIDTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherTypeTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherNameTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VoucherSettingTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.VoucherSettingTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.VoucherBranchTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.freeamtchk = New System.Windows.Forms.CheckBox()
        Me.freeqtychk = New System.Windows.Forms.CheckBox()
        Me.WFreeAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WFreeQtyTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mrpchk = New System.Windows.Forms.CheckBox()
        Me.mrpper = New System.Windows.Forms.CheckBox()
        Me.wholesaleamtchk = New System.Windows.Forms.CheckBox()
        Me.whperchk = New System.Windows.Forms.CheckBox()
        Me.retailamtchk = New System.Windows.Forms.CheckBox()
        Me.Retailperchk = New System.Windows.Forms.CheckBox()
        Me.custom3chk = New System.Windows.Forms.CheckBox()
        Me.custom2chk = New System.Windows.Forms.CheckBox()
        Me.custom1chk = New System.Windows.Forms.CheckBox()
        Me.contryoforiginchk = New System.Windows.Forms.CheckBox()
        Me.waranntychk = New System.Windows.Forms.CheckBox()
        Me.partyitemrefchk = New System.Windows.Forms.CheckBox()
        Me.importingrefchk = New System.Windows.Forms.CheckBox()
        Me.itemdeschk = New System.Windows.Forms.CheckBox()
        Me.totalinclchk = New System.Windows.Forms.CheckBox()
        Me.taxchk = New System.Windows.Forms.CheckBox()
        Me.totaltaxablechk = New System.Windows.Forms.CheckBox()
        Me.totaldischk = New System.Windows.Forms.CheckBox()
        Me.totexclchk = New System.Windows.Forms.CheckBox()
        Me.CessAmtchk = New System.Windows.Forms.CheckBox()
        Me.cessperchk = New System.Windows.Forms.CheckBox()
        Me.igistamtchk = New System.Windows.Forms.CheckBox()
        Me.IGSTperchk = New System.Windows.Forms.CheckBox()
        Me.CGSTAmtChk = New System.Windows.Forms.CheckBox()
        Me.CGSTPerchk = New System.Windows.Forms.CheckBox()
        Me.SGSTAmtchk = New System.Windows.Forms.CheckBox()
        Me.SGSTPerchk = New System.Windows.Forms.CheckBox()
        Me.NetRateChk = New System.Windows.Forms.CheckBox()
        Me.TaxAmtChk = New System.Windows.Forms.CheckBox()
        Me.TaxableChk = New System.Windows.Forms.CheckBox()
        Me.RateChk = New System.Windows.Forms.CheckBox()
        Me.QtyChk = New System.Windows.Forms.CheckBox()
        Me.TaxClassChk = New System.Windows.Forms.CheckBox()
        Me.ExpiryChk = New System.Windows.Forms.CheckBox()
        Me.RackChk = New System.Windows.Forms.CheckBox()
        Me.ManufacurerChk = New System.Windows.Forms.CheckBox()
        Me.CategoryChk = New System.Windows.Forms.CheckBox()
        Me.UnitChk = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Modechk = New System.Windows.Forms.CheckBox()
        Me.DefLangChk = New System.Windows.Forms.CheckBox()
        Me.ItemNameChk = New System.Windows.Forms.CheckBox()
        Me.DiscountAmtChk = New System.Windows.Forms.CheckBox()
        Me.DiscountPerChk = New System.Windows.Forms.CheckBox()
        Me.BarcodeChk = New System.Windows.Forms.CheckBox()
        Me.ItemCodeChk = New System.Windows.Forms.CheckBox()
        Me.LineDiscChk = New System.Windows.Forms.CheckBox()
        Me.WLineDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeChk = New System.Windows.Forms.CheckBox()
        Me.CostPlusTaxChk = New System.Windows.Forms.CheckBox()
        Me.WEmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.WCostPlusTaxTextBox = New System.Windows.Forms.TextBox()
        Me.CostPriceChk = New System.Windows.Forms.CheckBox()
        Me.BatchChk = New System.Windows.Forms.CheckBox()
        Me.WCostRateTextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkmrp = New System.Windows.Forms.CheckBox()
        Me.chkwholesale = New System.Windows.Forms.CheckBox()
        Me.chkretail = New System.Windows.Forms.CheckBox()
        Me.chkcost = New System.Windows.Forms.CheckBox()
        Me.chkbarcode = New System.Windows.Forms.CheckBox()
        Me.chkitmcode = New System.Windows.Forms.CheckBox()
        Me.chkotherlang = New System.Windows.Forms.CheckBox()
        Me.chkitem = New System.Windows.Forms.CheckBox()
        Me.WSearchItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchDefLangTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchCostTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchRetailTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchWholeSaleTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchMRPTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AutoSalesPriceUpdateComboBox = New System.Windows.Forms.ComboBox()
        Me.VcSettingSave = New System.Windows.Forms.Button()
        Me.VcSettingDefault = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.MinMaxPriceVouchersComboBox = New System.Windows.Forms.ComboBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.NegativeStockProcessComboBox = New System.Windows.Forms.ComboBox()
        Me.EditRateComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CostingComboBox = New System.Windows.Forms.ComboBox()
        Me.ChaingeVCDateAndTimeComboBox = New System.Windows.Forms.ComboBox()
        Me.ZeroValueVoucherProcessComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemDiscountAmtComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemDiscountPerComboBox = New System.Windows.Forms.ComboBox()
        Me.BillDiscountComboBox = New System.Windows.Forms.ComboBox()
        Me.LastVcNoBTextBox = New System.Windows.Forms.TextBox()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.PrintSaveBtn = New System.Windows.Forms.Button()
        Me.PrintDefaultBtn = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.TandCTextBox = New System.Windows.Forms.TextBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.PrintModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.DefaultPrintTemplateComboBox = New System.Windows.Forms.ComboBox()
        Me.VoucherHeadTextBox = New System.Windows.Forms.TextBox()
        Me.VCToHeadTextBox = New System.Windows.Forms.TextBox()
        Me.VCNoHeadTextBox = New System.Windows.Forms.TextBox()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PriceListSelectionComboBox = New System.Windows.Forms.ComboBox()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.DefaultSearchFocusComboBox = New System.Windows.Forms.ComboBox()
        Me.DefTAXCatShortNoComboBox = New System.Windows.Forms.ComboBox()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.VcDefSaveBtn = New System.Windows.Forms.Button()
        Me.VcDefDefBtn = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.DefaultItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.DefaultStkLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.TaxCalcModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.DefMOPComboBox = New System.Windows.Forms.ComboBox()
        Me.DefEmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.DefPriceListComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemwisePrintSelectionTextBox = New System.Windows.Forms.TextBox()
        VcSetIDLabel = New System.Windows.Forms.Label()
        VoucherTypeLabel = New System.Windows.Forms.Label()
        VoucherNameLabel = New System.Windows.Forms.Label()
        VoucherBranchLabel = New System.Windows.Forms.Label()
        ItemwisePrintSelectionLabel = New System.Windows.Forms.Label()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoucherSettingTBLBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VcSetIDLabel
        '
        VcSetIDLabel.AutoSize = True
        VcSetIDLabel.Enabled = False
        VcSetIDLabel.Location = New System.Drawing.Point(445, 719)
        VcSetIDLabel.Name = "VcSetIDLabel"
        VcSetIDLabel.Size = New System.Drawing.Size(18, 13)
        VcSetIDLabel.TabIndex = 0
        VcSetIDLabel.Text = "ID"
        '
        'VoucherTypeLabel
        '
        VoucherTypeLabel.AutoSize = True
        VoucherTypeLabel.Enabled = False
        VoucherTypeLabel.Location = New System.Drawing.Point(389, 745)
        VoucherTypeLabel.Name = "VoucherTypeLabel"
        VoucherTypeLabel.Size = New System.Drawing.Size(74, 13)
        VoucherTypeLabel.TabIndex = 2
        VoucherTypeLabel.Text = "Voucher Type"
        '
        'VoucherNameLabel
        '
        VoucherNameLabel.AutoSize = True
        VoucherNameLabel.Enabled = False
        VoucherNameLabel.Location = New System.Drawing.Point(1038, 728)
        VoucherNameLabel.Name = "VoucherNameLabel"
        VoucherNameLabel.Size = New System.Drawing.Size(47, 13)
        VoucherNameLabel.TabIndex = 4
        VoucherNameLabel.Text = "Voucher"
        '
        'VoucherBranchLabel
        '
        VoucherBranchLabel.AutoSize = True
        VoucherBranchLabel.Enabled = False
        VoucherBranchLabel.Location = New System.Drawing.Point(1044, 754)
        VoucherBranchLabel.Name = "VoucherBranchLabel"
        VoucherBranchLabel.Size = New System.Drawing.Size(41, 13)
        VoucherBranchLabel.TabIndex = 8
        VoucherBranchLabel.Text = "Branch"
        '
        'ItemwisePrintSelectionLabel
        '
        ItemwisePrintSelectionLabel.AutoSize = True
        ItemwisePrintSelectionLabel.Location = New System.Drawing.Point(1022, 441)
        ItemwisePrintSelectionLabel.Name = "ItemwisePrintSelectionLabel"
        ItemwisePrintSelectionLabel.Size = New System.Drawing.Size(122, 13)
        ItemwisePrintSelectionLabel.TabIndex = 422
        ItemwisePrintSelectionLabel.Text = "Itemwise Print Selection:"
        '
        'SerialNochk
        '
        Me.SerialNochk.AutoSize = True
        Me.SerialNochk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SerialNochk.Location = New System.Drawing.Point(19, 10)
        Me.SerialNochk.Name = "SerialNochk"
        Me.SerialNochk.Size = New System.Drawing.Size(69, 17)
        Me.SerialNochk.TabIndex = 355
        Me.SerialNochk.Text = "Serial No"
        Me.SerialNochk.UseVisualStyleBackColor = False
        '
        'WUpdMRPAmtTextBox
        '
        Me.WUpdMRPAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUpdMRPAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUpdMRPAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUpdMRPAmt", True))
        Me.WUpdMRPAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUpdMRPAmtTextBox.Location = New System.Drawing.Point(15, 993)
        Me.WUpdMRPAmtTextBox.Name = "WUpdMRPAmtTextBox"
        Me.WUpdMRPAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUpdMRPAmtTextBox.TabIndex = 348
        Me.WUpdMRPAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WUpdMRPPerTextBox
        '
        Me.WUpdMRPPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUpdMRPPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUpdMRPPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUpdMRPPer", True))
        Me.WUpdMRPPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUpdMRPPerTextBox.Location = New System.Drawing.Point(15, 972)
        Me.WUpdMRPPerTextBox.Name = "WUpdMRPPerTextBox"
        Me.WUpdMRPPerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUpdMRPPerTextBox.TabIndex = 347
        Me.WUpdMRPPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WUpdWholesalePriceAmtTextBox
        '
        Me.WUpdWholesalePriceAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUpdWholesalePriceAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUpdWholesalePriceAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUpdWholesalePriceAmt", True))
        Me.WUpdWholesalePriceAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUpdWholesalePriceAmtTextBox.Location = New System.Drawing.Point(15, 951)
        Me.WUpdWholesalePriceAmtTextBox.Name = "WUpdWholesalePriceAmtTextBox"
        Me.WUpdWholesalePriceAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUpdWholesalePriceAmtTextBox.TabIndex = 346
        Me.WUpdWholesalePriceAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WUpdWholesalePricePerTextBox
        '
        Me.WUpdWholesalePricePerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUpdWholesalePricePerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUpdWholesalePricePerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUpdWholesalePricePer", True))
        Me.WUpdWholesalePricePerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUpdWholesalePricePerTextBox.Location = New System.Drawing.Point(15, 930)
        Me.WUpdWholesalePricePerTextBox.Name = "WUpdWholesalePricePerTextBox"
        Me.WUpdWholesalePricePerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUpdWholesalePricePerTextBox.TabIndex = 345
        Me.WUpdWholesalePricePerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WUpdRetailPriceAmtTextBox
        '
        Me.WUpdRetailPriceAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUpdRetailPriceAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUpdRetailPriceAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUpdRetailPriceAmt", True))
        Me.WUpdRetailPriceAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUpdRetailPriceAmtTextBox.Location = New System.Drawing.Point(15, 909)
        Me.WUpdRetailPriceAmtTextBox.Name = "WUpdRetailPriceAmtTextBox"
        Me.WUpdRetailPriceAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUpdRetailPriceAmtTextBox.TabIndex = 344
        Me.WUpdRetailPriceAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WUpdRetailPricePerTextBox
        '
        Me.WUpdRetailPricePerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUpdRetailPricePerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUpdRetailPricePerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUpdRetailPricePer", True))
        Me.WUpdRetailPricePerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUpdRetailPricePerTextBox.Location = New System.Drawing.Point(15, 888)
        Me.WUpdRetailPricePerTextBox.Name = "WUpdRetailPricePerTextBox"
        Me.WUpdRetailPricePerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUpdRetailPricePerTextBox.TabIndex = 343
        Me.WUpdRetailPricePerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnWidthSave
        '
        Me.ColumnWidthSave.BackColor = System.Drawing.Color.Teal
        Me.ColumnWidthSave.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ColumnWidthSave.FlatAppearance.BorderSize = 0
        Me.ColumnWidthSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ColumnWidthSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ColumnWidthSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnWidthSave.ForeColor = System.Drawing.Color.White
        Me.ColumnWidthSave.Location = New System.Drawing.Point(1234, 671)
        Me.ColumnWidthSave.Name = "ColumnWidthSave"
        Me.ColumnWidthSave.Size = New System.Drawing.Size(171, 26)
        Me.ColumnWidthSave.TabIndex = 342
        Me.ColumnWidthSave.Text = "Save"
        Me.ColumnWidthSave.UseVisualStyleBackColor = False
        '
        'DefaultColumnWitdth
        '
        Me.DefaultColumnWitdth.BackColor = System.Drawing.Color.Teal
        Me.DefaultColumnWitdth.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DefaultColumnWitdth.FlatAppearance.BorderSize = 0
        Me.DefaultColumnWitdth.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DefaultColumnWitdth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DefaultColumnWitdth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DefaultColumnWitdth.ForeColor = System.Drawing.Color.White
        Me.DefaultColumnWitdth.Location = New System.Drawing.Point(320, 657)
        Me.DefaultColumnWitdth.Name = "DefaultColumnWitdth"
        Me.DefaultColumnWitdth.Size = New System.Drawing.Size(82, 26)
        Me.DefaultColumnWitdth.TabIndex = 340
        Me.DefaultColumnWitdth.Text = "Default"
        Me.DefaultColumnWitdth.UseVisualStyleBackColor = False
        '
        'WCustomize3TextBox
        '
        Me.WCustomize3TextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCustomize3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCustomize3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize3", True))
        Me.WCustomize3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCustomize3TextBox.Location = New System.Drawing.Point(15, 867)
        Me.WCustomize3TextBox.Name = "WCustomize3TextBox"
        Me.WCustomize3TextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCustomize3TextBox.TabIndex = 140
        Me.WCustomize3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCustomize2TextBox
        '
        Me.WCustomize2TextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCustomize2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCustomize2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize2", True))
        Me.WCustomize2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCustomize2TextBox.Location = New System.Drawing.Point(15, 846)
        Me.WCustomize2TextBox.Name = "WCustomize2TextBox"
        Me.WCustomize2TextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCustomize2TextBox.TabIndex = 139
        Me.WCustomize2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCustomize1TextBox
        '
        Me.WCustomize1TextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCustomize1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCustomize1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize1", True))
        Me.WCustomize1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCustomize1TextBox.Location = New System.Drawing.Point(15, 825)
        Me.WCustomize1TextBox.Name = "WCustomize1TextBox"
        Me.WCustomize1TextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCustomize1TextBox.TabIndex = 138
        Me.WCustomize1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCountryOfOriginTextBox
        '
        Me.WCountryOfOriginTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCountryOfOriginTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCountryOfOriginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCountryOfOrigin", True))
        Me.WCountryOfOriginTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCountryOfOriginTextBox.Location = New System.Drawing.Point(15, 804)
        Me.WCountryOfOriginTextBox.Name = "WCountryOfOriginTextBox"
        Me.WCountryOfOriginTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCountryOfOriginTextBox.TabIndex = 137
        Me.WCountryOfOriginTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WWarrantyTextBox
        '
        Me.WWarrantyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WWarrantyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WWarrantyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WWarranty", True))
        Me.WWarrantyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WWarrantyTextBox.Location = New System.Drawing.Point(15, 783)
        Me.WWarrantyTextBox.Name = "WWarrantyTextBox"
        Me.WWarrantyTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WWarrantyTextBox.TabIndex = 136
        Me.WWarrantyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WPartyItemReferenceTextBox
        '
        Me.WPartyItemReferenceTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WPartyItemReferenceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WPartyItemReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WPartyItemReference", True))
        Me.WPartyItemReferenceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WPartyItemReferenceTextBox.Location = New System.Drawing.Point(15, 762)
        Me.WPartyItemReferenceTextBox.Name = "WPartyItemReferenceTextBox"
        Me.WPartyItemReferenceTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WPartyItemReferenceTextBox.TabIndex = 135
        Me.WPartyItemReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WImportingReferenceTextBox
        '
        Me.WImportingReferenceTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WImportingReferenceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WImportingReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WImportingReference", True))
        Me.WImportingReferenceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WImportingReferenceTextBox.Location = New System.Drawing.Point(15, 741)
        Me.WImportingReferenceTextBox.Name = "WImportingReferenceTextBox"
        Me.WImportingReferenceTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WImportingReferenceTextBox.TabIndex = 134
        Me.WImportingReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WItemDescriptionTextBox
        '
        Me.WItemDescriptionTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WItemDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WItemDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItemDescription", True))
        Me.WItemDescriptionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WItemDescriptionTextBox.Location = New System.Drawing.Point(15, 720)
        Me.WItemDescriptionTextBox.Name = "WItemDescriptionTextBox"
        Me.WItemDescriptionTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WItemDescriptionTextBox.TabIndex = 133
        Me.WItemDescriptionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSnoTextBox
        '
        Me.WSnoTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSnoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSno", True))
        Me.WSnoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSnoTextBox.Location = New System.Drawing.Point(15, 7)
        Me.WSnoTextBox.Name = "WSnoTextBox"
        Me.WSnoTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSnoTextBox.TabIndex = 7
        Me.WSnoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WItemTextBox
        '
        Me.WItemTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WItemTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItem", True))
        Me.WItemTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WItemTextBox.Location = New System.Drawing.Point(15, 28)
        Me.WItemTextBox.Name = "WItemTextBox"
        Me.WItemTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WItemTextBox.TabIndex = 9
        Me.WItemTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WDefLangTextBox
        '
        Me.WDefLangTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WDefLangTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WDefLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDefLang", True))
        Me.WDefLangTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WDefLangTextBox.Location = New System.Drawing.Point(15, 49)
        Me.WDefLangTextBox.Name = "WDefLangTextBox"
        Me.WDefLangTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WDefLangTextBox.TabIndex = 11
        Me.WDefLangTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WItemCodeTextBox
        '
        Me.WItemCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItemCode", True))
        Me.WItemCodeTextBox.Font = New System.Drawing.Font("Arial", 27.75!)
        Me.WItemCodeTextBox.Location = New System.Drawing.Point(12, 12)
        Me.WItemCodeTextBox.Name = "WItemCodeTextBox"
        Me.WItemCodeTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WItemCodeTextBox.TabIndex = 13
        Me.WItemCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WBarCodeTextBox
        '
        Me.WBarCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WBarCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WBarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WBarCode", True))
        Me.WBarCodeTextBox.Font = New System.Drawing.Font("Arial", 27.75!)
        Me.WBarCodeTextBox.Location = New System.Drawing.Point(12, 61)
        Me.WBarCodeTextBox.Name = "WBarCodeTextBox"
        Me.WBarCodeTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WBarCodeTextBox.TabIndex = 15
        Me.WBarCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WModeTextBox
        '
        Me.WModeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WModeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WMode", True))
        Me.WModeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WModeTextBox.Location = New System.Drawing.Point(15, 112)
        Me.WModeTextBox.Name = "WModeTextBox"
        Me.WModeTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WModeTextBox.TabIndex = 17
        Me.WModeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WUnitTextBox
        '
        Me.WUnitTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WUnitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUnit", True))
        Me.WUnitTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUnitTextBox.Location = New System.Drawing.Point(15, 133)
        Me.WUnitTextBox.Name = "WUnitTextBox"
        Me.WUnitTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WUnitTextBox.TabIndex = 19
        Me.WUnitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCategoryTextBox
        '
        Me.WCategoryTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCategoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCategory", True))
        Me.WCategoryTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCategoryTextBox.Location = New System.Drawing.Point(15, 154)
        Me.WCategoryTextBox.Name = "WCategoryTextBox"
        Me.WCategoryTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCategoryTextBox.TabIndex = 21
        Me.WCategoryTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WManufacurerTextBox
        '
        Me.WManufacurerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WManufacurerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WManufacurerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WManufacurer", True))
        Me.WManufacurerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WManufacurerTextBox.Location = New System.Drawing.Point(15, 175)
        Me.WManufacurerTextBox.Name = "WManufacurerTextBox"
        Me.WManufacurerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WManufacurerTextBox.TabIndex = 23
        Me.WManufacurerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WRackTextBox
        '
        Me.WRackTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WRackTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WRackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WRack", True))
        Me.WRackTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRackTextBox.Location = New System.Drawing.Point(15, 196)
        Me.WRackTextBox.Name = "WRackTextBox"
        Me.WRackTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WRackTextBox.TabIndex = 25
        Me.WRackTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WBatchCodeTextBox
        '
        Me.WBatchCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WBatchCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WBatchCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WBatchCode", True))
        Me.WBatchCodeTextBox.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WBatchCodeTextBox.Location = New System.Drawing.Point(12, 110)
        Me.WBatchCodeTextBox.Name = "WBatchCodeTextBox"
        Me.WBatchCodeTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WBatchCodeTextBox.TabIndex = 27
        Me.WBatchCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WExpDateTextBox
        '
        Me.WExpDateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WExpDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WExpDate", True))
        Me.WExpDateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WExpDateTextBox.Location = New System.Drawing.Point(15, 238)
        Me.WExpDateTextBox.Name = "WExpDateTextBox"
        Me.WExpDateTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WExpDateTextBox.TabIndex = 29
        Me.WExpDateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTaxClassTextBox
        '
        Me.WTaxClassTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WTaxClassTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WTaxClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxClass", True))
        Me.WTaxClassTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WTaxClassTextBox.Location = New System.Drawing.Point(15, 259)
        Me.WTaxClassTextBox.Name = "WTaxClassTextBox"
        Me.WTaxClassTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WTaxClassTextBox.TabIndex = 31
        Me.WTaxClassTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTaxPerTextBox
        '
        Me.WTaxPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WTaxPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WTaxPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxPer", True))
        Me.WTaxPerTextBox.Enabled = False
        Me.WTaxPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WTaxPerTextBox.Location = New System.Drawing.Point(15, 280)
        Me.WTaxPerTextBox.Name = "WTaxPerTextBox"
        Me.WTaxPerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WTaxPerTextBox.TabIndex = 33
        Me.WTaxPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WQtyTextBox
        '
        Me.WQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WQty", True))
        Me.WQtyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WQtyTextBox.Location = New System.Drawing.Point(15, 301)
        Me.WQtyTextBox.Name = "WQtyTextBox"
        Me.WQtyTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WQtyTextBox.TabIndex = 35
        Me.WQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WRateTextBox
        '
        Me.WRateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WRateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WRate", True))
        Me.WRateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WRateTextBox.Location = New System.Drawing.Point(15, 322)
        Me.WRateTextBox.Name = "WRateTextBox"
        Me.WRateTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WRateTextBox.TabIndex = 37
        Me.WRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WDiscPerPerQtyTextBox
        '
        Me.WDiscPerPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WDiscPerPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WDiscPerPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscPerPerQty", True))
        Me.WDiscPerPerQtyTextBox.Font = New System.Drawing.Font("Arial", 27.75!)
        Me.WDiscPerPerQtyTextBox.Location = New System.Drawing.Point(12, 354)
        Me.WDiscPerPerQtyTextBox.Name = "WDiscPerPerQtyTextBox"
        Me.WDiscPerPerQtyTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WDiscPerPerQtyTextBox.TabIndex = 39
        Me.WDiscPerPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WDiscAmtPerQtyTextBox
        '
        Me.WDiscAmtPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WDiscAmtPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WDiscAmtPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscAmtPerQty", True))
        Me.WDiscAmtPerQtyTextBox.Font = New System.Drawing.Font("Arial", 27.75!)
        Me.WDiscAmtPerQtyTextBox.Location = New System.Drawing.Point(12, 403)
        Me.WDiscAmtPerQtyTextBox.Name = "WDiscAmtPerQtyTextBox"
        Me.WDiscAmtPerQtyTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WDiscAmtPerQtyTextBox.TabIndex = 41
        Me.WDiscAmtPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTaxablePerQtyTextBox
        '
        Me.WTaxablePerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WTaxablePerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WTaxablePerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxablePerQty", True))
        Me.WTaxablePerQtyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WTaxablePerQtyTextBox.Location = New System.Drawing.Point(15, 385)
        Me.WTaxablePerQtyTextBox.Name = "WTaxablePerQtyTextBox"
        Me.WTaxablePerQtyTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WTaxablePerQtyTextBox.TabIndex = 43
        Me.WTaxablePerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTaxPerQtyTextBox
        '
        Me.WTaxPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WTaxPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WTaxPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxPerQty", True))
        Me.WTaxPerQtyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WTaxPerQtyTextBox.Location = New System.Drawing.Point(15, 406)
        Me.WTaxPerQtyTextBox.Name = "WTaxPerQtyTextBox"
        Me.WTaxPerQtyTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WTaxPerQtyTextBox.TabIndex = 45
        Me.WTaxPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WWithTaxPerQtyTextBox
        '
        Me.WWithTaxPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WWithTaxPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WWithTaxPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WWithTaxPerQty", True))
        Me.WWithTaxPerQtyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WWithTaxPerQtyTextBox.Location = New System.Drawing.Point(15, 427)
        Me.WWithTaxPerQtyTextBox.Name = "WWithTaxPerQtyTextBox"
        Me.WWithTaxPerQtyTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WWithTaxPerQtyTextBox.TabIndex = 47
        Me.WWithTaxPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSGSTPerTextBox
        '
        Me.WSGSTPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSGSTPer", True))
        Me.WSGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSGSTPerTextBox.Location = New System.Drawing.Point(15, 448)
        Me.WSGSTPerTextBox.Name = "WSGSTPerTextBox"
        Me.WSGSTPerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSGSTPerTextBox.TabIndex = 49
        Me.WSGSTPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSGSTAmtTextBox
        '
        Me.WSGSTAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSGSTAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSGSTAmt", True))
        Me.WSGSTAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSGSTAmtTextBox.Location = New System.Drawing.Point(15, 469)
        Me.WSGSTAmtTextBox.Name = "WSGSTAmtTextBox"
        Me.WSGSTAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSGSTAmtTextBox.TabIndex = 51
        Me.WSGSTAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCGSTPerTextBox
        '
        Me.WCGSTPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCGSTPer", True))
        Me.WCGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCGSTPerTextBox.Location = New System.Drawing.Point(15, 490)
        Me.WCGSTPerTextBox.Name = "WCGSTPerTextBox"
        Me.WCGSTPerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCGSTPerTextBox.TabIndex = 53
        Me.WCGSTPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCGSTAmtTextBox
        '
        Me.WCGSTAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCGSTAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCGSTAmt", True))
        Me.WCGSTAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCGSTAmtTextBox.Location = New System.Drawing.Point(15, 511)
        Me.WCGSTAmtTextBox.Name = "WCGSTAmtTextBox"
        Me.WCGSTAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCGSTAmtTextBox.TabIndex = 55
        Me.WCGSTAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WIGSTPerTextBox
        '
        Me.WIGSTPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WIGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WIGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WIGSTPer", True))
        Me.WIGSTPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WIGSTPerTextBox.Location = New System.Drawing.Point(15, 532)
        Me.WIGSTPerTextBox.Name = "WIGSTPerTextBox"
        Me.WIGSTPerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WIGSTPerTextBox.TabIndex = 57
        Me.WIGSTPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WIGSTAmtTextBox
        '
        Me.WIGSTAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WIGSTAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WIGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WIGSTAmt", True))
        Me.WIGSTAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WIGSTAmtTextBox.Location = New System.Drawing.Point(15, 553)
        Me.WIGSTAmtTextBox.Name = "WIGSTAmtTextBox"
        Me.WIGSTAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WIGSTAmtTextBox.TabIndex = 59
        Me.WIGSTAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCESSPerTextBox
        '
        Me.WCESSPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCESSPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCESSPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCESSPer", True))
        Me.WCESSPerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCESSPerTextBox.Location = New System.Drawing.Point(15, 574)
        Me.WCESSPerTextBox.Name = "WCESSPerTextBox"
        Me.WCESSPerTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCESSPerTextBox.TabIndex = 61
        Me.WCESSPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCESSAmtTextBox
        '
        Me.WCESSAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCESSAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCESSAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCESSAmt", True))
        Me.WCESSAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCESSAmtTextBox.Location = New System.Drawing.Point(15, 594)
        Me.WCESSAmtTextBox.Name = "WCESSAmtTextBox"
        Me.WCESSAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WCESSAmtTextBox.TabIndex = 63
        Me.WCESSAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WGrandTotalTextBox
        '
        Me.WGrandTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WGrandTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WGrandTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WGrandTotal", True))
        Me.WGrandTotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WGrandTotalTextBox.Location = New System.Drawing.Point(15, 615)
        Me.WGrandTotalTextBox.Name = "WGrandTotalTextBox"
        Me.WGrandTotalTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WGrandTotalTextBox.TabIndex = 65
        Me.WGrandTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WDiscTotalTextBox
        '
        Me.WDiscTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WDiscTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WDiscTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscTotal", True))
        Me.WDiscTotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WDiscTotalTextBox.Location = New System.Drawing.Point(15, 636)
        Me.WDiscTotalTextBox.Name = "WDiscTotalTextBox"
        Me.WDiscTotalTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WDiscTotalTextBox.TabIndex = 67
        Me.WDiscTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTaxableTotalTextBox
        '
        Me.WTaxableTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WTaxableTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WTaxableTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxableTotal", True))
        Me.WTaxableTotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WTaxableTotalTextBox.Location = New System.Drawing.Point(15, 657)
        Me.WTaxableTotalTextBox.Name = "WTaxableTotalTextBox"
        Me.WTaxableTotalTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WTaxableTotalTextBox.TabIndex = 69
        Me.WTaxableTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WTaxTotalTextBox
        '
        Me.WTaxTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WTaxTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WTaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxTotal", True))
        Me.WTaxTotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WTaxTotalTextBox.Location = New System.Drawing.Point(15, 678)
        Me.WTaxTotalTextBox.Name = "WTaxTotalTextBox"
        Me.WTaxTotalTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WTaxTotalTextBox.TabIndex = 71
        Me.WTaxTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WNetAmtTextBox
        '
        Me.WNetAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WNetAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WNetAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WNetAmt", True))
        Me.WNetAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WNetAmtTextBox.Location = New System.Drawing.Point(15, 699)
        Me.WNetAmtTextBox.Name = "WNetAmtTextBox"
        Me.WNetAmtTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WNetAmtTextBox.TabIndex = 73
        Me.WNetAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VcSetIDTextBox
        '
        Me.VcSetIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VcSetIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VcSetID", True))
        Me.VcSetIDTextBox.Enabled = False
        Me.VcSetIDTextBox.Location = New System.Drawing.Point(261, 716)
        Me.VcSetIDTextBox.Name = "VcSetIDTextBox"
        Me.VcSetIDTextBox.Size = New System.Drawing.Size(247, 20)
        Me.VcSetIDTextBox.TabIndex = 1
        '
        'VoucherTypeTextBox
        '
        Me.VoucherTypeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VoucherTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherType", True))
        Me.VoucherTypeTextBox.Enabled = False
        Me.VoucherTypeTextBox.Location = New System.Drawing.Point(261, 742)
        Me.VoucherTypeTextBox.Name = "VoucherTypeTextBox"
        Me.VoucherTypeTextBox.Size = New System.Drawing.Size(247, 20)
        Me.VoucherTypeTextBox.TabIndex = 3
        '
        'VoucherNameTextBox
        '
        Me.VoucherNameTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VoucherNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.VoucherNameTextBox.Enabled = False
        Me.VoucherNameTextBox.Location = New System.Drawing.Point(840, 725)
        Me.VoucherNameTextBox.Name = "VoucherNameTextBox"
        Me.VoucherNameTextBox.Size = New System.Drawing.Size(247, 20)
        Me.VoucherNameTextBox.TabIndex = 5
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'VoucherSettingTBLBindingNavigator
        '
        Me.VoucherSettingTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VoucherSettingTBLBindingNavigator.BindingSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VoucherSettingTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VoucherSettingTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VoucherSettingTBLBindingNavigatorSaveItem})
        Me.VoucherSettingTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VoucherSettingTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VoucherSettingTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VoucherSettingTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VoucherSettingTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator"
        Me.VoucherSettingTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VoucherSettingTBLBindingNavigator.Size = New System.Drawing.Size(705, 25)
        Me.VoucherSettingTBLBindingNavigator.TabIndex = 1
        Me.VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1"
        Me.VoucherSettingTBLBindingNavigator.Visible = False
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
        'VoucherSettingTBLBindingNavigatorSaveItem
        '
        Me.VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem"
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'VoucherBranchTextBox
        '
        Me.VoucherBranchTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VoucherBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherBranch", True))
        Me.VoucherBranchTextBox.Enabled = False
        Me.VoucherBranchTextBox.Location = New System.Drawing.Point(840, 751)
        Me.VoucherBranchTextBox.Name = "VoucherBranchTextBox"
        Me.VoucherBranchTextBox.Size = New System.Drawing.Size(247, 20)
        Me.VoucherBranchTextBox.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.freeamtchk)
        Me.Panel2.Controls.Add(Me.freeqtychk)
        Me.Panel2.Controls.Add(Me.WFreeAmtTextBox)
        Me.Panel2.Controls.Add(Me.WFreeQtyTextBox)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.mrpchk)
        Me.Panel2.Controls.Add(Me.mrpper)
        Me.Panel2.Controls.Add(Me.wholesaleamtchk)
        Me.Panel2.Controls.Add(Me.whperchk)
        Me.Panel2.Controls.Add(Me.retailamtchk)
        Me.Panel2.Controls.Add(Me.Retailperchk)
        Me.Panel2.Controls.Add(Me.custom3chk)
        Me.Panel2.Controls.Add(Me.custom2chk)
        Me.Panel2.Controls.Add(Me.custom1chk)
        Me.Panel2.Controls.Add(Me.contryoforiginchk)
        Me.Panel2.Controls.Add(Me.waranntychk)
        Me.Panel2.Controls.Add(Me.partyitemrefchk)
        Me.Panel2.Controls.Add(Me.importingrefchk)
        Me.Panel2.Controls.Add(Me.itemdeschk)
        Me.Panel2.Controls.Add(Me.totalinclchk)
        Me.Panel2.Controls.Add(Me.taxchk)
        Me.Panel2.Controls.Add(Me.totaltaxablechk)
        Me.Panel2.Controls.Add(Me.totaldischk)
        Me.Panel2.Controls.Add(Me.totexclchk)
        Me.Panel2.Controls.Add(Me.CessAmtchk)
        Me.Panel2.Controls.Add(Me.cessperchk)
        Me.Panel2.Controls.Add(Me.igistamtchk)
        Me.Panel2.Controls.Add(Me.IGSTperchk)
        Me.Panel2.Controls.Add(Me.CGSTAmtChk)
        Me.Panel2.Controls.Add(Me.CGSTPerchk)
        Me.Panel2.Controls.Add(Me.SGSTAmtchk)
        Me.Panel2.Controls.Add(Me.SGSTPerchk)
        Me.Panel2.Controls.Add(Me.NetRateChk)
        Me.Panel2.Controls.Add(Me.TaxAmtChk)
        Me.Panel2.Controls.Add(Me.TaxableChk)
        Me.Panel2.Controls.Add(Me.RateChk)
        Me.Panel2.Controls.Add(Me.QtyChk)
        Me.Panel2.Controls.Add(Me.TaxClassChk)
        Me.Panel2.Controls.Add(Me.ExpiryChk)
        Me.Panel2.Controls.Add(Me.RackChk)
        Me.Panel2.Controls.Add(Me.ManufacurerChk)
        Me.Panel2.Controls.Add(Me.CategoryChk)
        Me.Panel2.Controls.Add(Me.UnitChk)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Modechk)
        Me.Panel2.Controls.Add(Me.DefLangChk)
        Me.Panel2.Controls.Add(Me.ItemNameChk)
        Me.Panel2.Controls.Add(Me.WUpdMRPAmtTextBox)
        Me.Panel2.Controls.Add(Me.SerialNochk)
        Me.Panel2.Controls.Add(Me.WUpdMRPPerTextBox)
        Me.Panel2.Controls.Add(Me.WUpdWholesalePriceAmtTextBox)
        Me.Panel2.Controls.Add(Me.WDefLangTextBox)
        Me.Panel2.Controls.Add(Me.WUpdWholesalePricePerTextBox)
        Me.Panel2.Controls.Add(Me.WSnoTextBox)
        Me.Panel2.Controls.Add(Me.WUpdRetailPriceAmtTextBox)
        Me.Panel2.Controls.Add(Me.WRateTextBox)
        Me.Panel2.Controls.Add(Me.WUpdRetailPricePerTextBox)
        Me.Panel2.Controls.Add(Me.WDiscTotalTextBox)
        Me.Panel2.Controls.Add(Me.WItemTextBox)
        Me.Panel2.Controls.Add(Me.WQtyTextBox)
        Me.Panel2.Controls.Add(Me.WModeTextBox)
        Me.Panel2.Controls.Add(Me.WTaxPerTextBox)
        Me.Panel2.Controls.Add(Me.WUnitTextBox)
        Me.Panel2.Controls.Add(Me.WCategoryTextBox)
        Me.Panel2.Controls.Add(Me.WCustomize3TextBox)
        Me.Panel2.Controls.Add(Me.WTaxClassTextBox)
        Me.Panel2.Controls.Add(Me.WCustomize2TextBox)
        Me.Panel2.Controls.Add(Me.WManufacurerTextBox)
        Me.Panel2.Controls.Add(Me.WRackTextBox)
        Me.Panel2.Controls.Add(Me.WCustomize1TextBox)
        Me.Panel2.Controls.Add(Me.WExpDateTextBox)
        Me.Panel2.Controls.Add(Me.WCountryOfOriginTextBox)
        Me.Panel2.Controls.Add(Me.WTaxablePerQtyTextBox)
        Me.Panel2.Controls.Add(Me.WTaxPerQtyTextBox)
        Me.Panel2.Controls.Add(Me.WWarrantyTextBox)
        Me.Panel2.Controls.Add(Me.WWithTaxPerQtyTextBox)
        Me.Panel2.Controls.Add(Me.WSGSTPerTextBox)
        Me.Panel2.Controls.Add(Me.WPartyItemReferenceTextBox)
        Me.Panel2.Controls.Add(Me.WSGSTAmtTextBox)
        Me.Panel2.Controls.Add(Me.WCGSTPerTextBox)
        Me.Panel2.Controls.Add(Me.WCGSTAmtTextBox)
        Me.Panel2.Controls.Add(Me.WIGSTPerTextBox)
        Me.Panel2.Controls.Add(Me.WIGSTAmtTextBox)
        Me.Panel2.Controls.Add(Me.WCESSPerTextBox)
        Me.Panel2.Controls.Add(Me.WCESSAmtTextBox)
        Me.Panel2.Controls.Add(Me.WImportingReferenceTextBox)
        Me.Panel2.Controls.Add(Me.WGrandTotalTextBox)
        Me.Panel2.Controls.Add(Me.WTaxableTotalTextBox)
        Me.Panel2.Controls.Add(Me.WItemDescriptionTextBox)
        Me.Panel2.Controls.Add(Me.WTaxTotalTextBox)
        Me.Panel2.Controls.Add(Me.WNetAmtTextBox)
        Me.Panel2.Location = New System.Drawing.Point(430, 54)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(221, 472)
        Me.Panel2.TabIndex = 356
        '
        'freeamtchk
        '
        Me.freeamtchk.AutoSize = True
        Me.freeamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.freeamtchk.Location = New System.Drawing.Point(19, 1056)
        Me.freeamtchk.Name = "freeamtchk"
        Me.freeamtchk.Size = New System.Drawing.Size(68, 17)
        Me.freeamtchk.TabIndex = 410
        Me.freeamtchk.Text = "Free Amt"
        Me.freeamtchk.UseVisualStyleBackColor = False
        '
        'freeqtychk
        '
        Me.freeqtychk.AutoSize = True
        Me.freeqtychk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.freeqtychk.Location = New System.Drawing.Point(19, 1037)
        Me.freeqtychk.Name = "freeqtychk"
        Me.freeqtychk.Size = New System.Drawing.Size(66, 17)
        Me.freeqtychk.TabIndex = 409
        Me.freeqtychk.Text = "Free Qty"
        Me.freeqtychk.UseVisualStyleBackColor = False
        '
        'WFreeAmtTextBox
        '
        Me.WFreeAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WFreeAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WFreeAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WFreeAmt", True))
        Me.WFreeAmtTextBox.Location = New System.Drawing.Point(15, 1054)
        Me.WFreeAmtTextBox.Name = "WFreeAmtTextBox"
        Me.WFreeAmtTextBox.Size = New System.Drawing.Size(164, 20)
        Me.WFreeAmtTextBox.TabIndex = 408
        Me.WFreeAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WFreeQtyTextBox
        '
        Me.WFreeQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WFreeQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WFreeQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WFreeQty", True))
        Me.WFreeQtyTextBox.Location = New System.Drawing.Point(15, 1035)
        Me.WFreeQtyTextBox.Name = "WFreeQtyTextBox"
        Me.WFreeQtyTextBox.Size = New System.Drawing.Size(164, 20)
        Me.WFreeQtyTextBox.TabIndex = 407
        Me.WFreeQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 1160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 376
        Me.Label1.Text = "---"
        '
        'mrpchk
        '
        Me.mrpchk.AutoSize = True
        Me.mrpchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.mrpchk.Location = New System.Drawing.Point(19, 997)
        Me.mrpchk.Name = "mrpchk"
        Me.mrpchk.Size = New System.Drawing.Size(71, 17)
        Me.mrpchk.TabIndex = 405
        Me.mrpchk.Text = "MRP Amt"
        Me.mrpchk.UseVisualStyleBackColor = False
        '
        'mrpper
        '
        Me.mrpper.AutoSize = True
        Me.mrpper.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.mrpper.Location = New System.Drawing.Point(19, 976)
        Me.mrpper.Name = "mrpper"
        Me.mrpper.Size = New System.Drawing.Size(61, 17)
        Me.mrpper.TabIndex = 404
        Me.mrpper.Text = "MRP %"
        Me.mrpper.UseVisualStyleBackColor = False
        '
        'wholesaleamtchk
        '
        Me.wholesaleamtchk.AutoSize = True
        Me.wholesaleamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.wholesaleamtchk.Location = New System.Drawing.Point(19, 955)
        Me.wholesaleamtchk.Name = "wholesaleamtchk"
        Me.wholesaleamtchk.Size = New System.Drawing.Size(124, 17)
        Me.wholesaleamtchk.TabIndex = 403
        Me.wholesaleamtchk.Text = "Wholesale Price Amt"
        Me.wholesaleamtchk.UseVisualStyleBackColor = False
        '
        'whperchk
        '
        Me.whperchk.AutoSize = True
        Me.whperchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.whperchk.Location = New System.Drawing.Point(19, 934)
        Me.whperchk.Name = "whperchk"
        Me.whperchk.Size = New System.Drawing.Size(114, 17)
        Me.whperchk.TabIndex = 402
        Me.whperchk.Text = "Wholesale Price %"
        Me.whperchk.UseVisualStyleBackColor = False
        '
        'retailamtchk
        '
        Me.retailamtchk.AutoSize = True
        Me.retailamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.retailamtchk.Location = New System.Drawing.Point(19, 913)
        Me.retailamtchk.Name = "retailamtchk"
        Me.retailamtchk.Size = New System.Drawing.Size(101, 17)
        Me.retailamtchk.TabIndex = 401
        Me.retailamtchk.Text = "Retail Price Amt"
        Me.retailamtchk.UseVisualStyleBackColor = False
        '
        'Retailperchk
        '
        Me.Retailperchk.AutoSize = True
        Me.Retailperchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Retailperchk.Location = New System.Drawing.Point(19, 892)
        Me.Retailperchk.Name = "Retailperchk"
        Me.Retailperchk.Size = New System.Drawing.Size(91, 17)
        Me.Retailperchk.TabIndex = 400
        Me.Retailperchk.Text = "Retail Price %"
        Me.Retailperchk.UseVisualStyleBackColor = False
        '
        'custom3chk
        '
        Me.custom3chk.AutoSize = True
        Me.custom3chk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.custom3chk.Location = New System.Drawing.Point(19, 871)
        Me.custom3chk.Name = "custom3chk"
        Me.custom3chk.Size = New System.Drawing.Size(83, 17)
        Me.custom3chk.TabIndex = 399
        Me.custom3chk.Text = "Customize 3"
        Me.custom3chk.UseVisualStyleBackColor = False
        '
        'custom2chk
        '
        Me.custom2chk.AutoSize = True
        Me.custom2chk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.custom2chk.Location = New System.Drawing.Point(19, 850)
        Me.custom2chk.Name = "custom2chk"
        Me.custom2chk.Size = New System.Drawing.Size(83, 17)
        Me.custom2chk.TabIndex = 398
        Me.custom2chk.Text = "Customize 2"
        Me.custom2chk.UseVisualStyleBackColor = False
        '
        'custom1chk
        '
        Me.custom1chk.AutoSize = True
        Me.custom1chk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.custom1chk.Location = New System.Drawing.Point(19, 829)
        Me.custom1chk.Name = "custom1chk"
        Me.custom1chk.Size = New System.Drawing.Size(83, 17)
        Me.custom1chk.TabIndex = 397
        Me.custom1chk.Text = "Customize 1"
        Me.custom1chk.UseVisualStyleBackColor = False
        '
        'contryoforiginchk
        '
        Me.contryoforiginchk.AutoSize = True
        Me.contryoforiginchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.contryoforiginchk.Location = New System.Drawing.Point(19, 808)
        Me.contryoforiginchk.Name = "contryoforiginchk"
        Me.contryoforiginchk.Size = New System.Drawing.Size(98, 17)
        Me.contryoforiginchk.TabIndex = 396
        Me.contryoforiginchk.Text = "Contry of Origin"
        Me.contryoforiginchk.UseVisualStyleBackColor = False
        '
        'waranntychk
        '
        Me.waranntychk.AutoSize = True
        Me.waranntychk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.waranntychk.Location = New System.Drawing.Point(19, 787)
        Me.waranntychk.Name = "waranntychk"
        Me.waranntychk.Size = New System.Drawing.Size(69, 17)
        Me.waranntychk.TabIndex = 395
        Me.waranntychk.Text = "Warranty"
        Me.waranntychk.UseVisualStyleBackColor = False
        '
        'partyitemrefchk
        '
        Me.partyitemrefchk.AutoSize = True
        Me.partyitemrefchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.partyitemrefchk.Location = New System.Drawing.Point(19, 766)
        Me.partyitemrefchk.Name = "partyitemrefchk"
        Me.partyitemrefchk.Size = New System.Drawing.Size(93, 17)
        Me.partyitemrefchk.TabIndex = 394
        Me.partyitemrefchk.Text = "Party Item Ref"
        Me.partyitemrefchk.UseVisualStyleBackColor = False
        '
        'importingrefchk
        '
        Me.importingrefchk.AutoSize = True
        Me.importingrefchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.importingrefchk.Location = New System.Drawing.Point(19, 745)
        Me.importingrefchk.Name = "importingrefchk"
        Me.importingrefchk.Size = New System.Drawing.Size(89, 17)
        Me.importingrefchk.TabIndex = 393
        Me.importingrefchk.Text = "Importing Ref"
        Me.importingrefchk.UseVisualStyleBackColor = False
        '
        'itemdeschk
        '
        Me.itemdeschk.AutoSize = True
        Me.itemdeschk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.itemdeschk.Location = New System.Drawing.Point(19, 723)
        Me.itemdeschk.Name = "itemdeschk"
        Me.itemdeschk.Size = New System.Drawing.Size(102, 17)
        Me.itemdeschk.TabIndex = 392
        Me.itemdeschk.Text = "Item Description"
        Me.itemdeschk.UseVisualStyleBackColor = False
        '
        'totalinclchk
        '
        Me.totalinclchk.AutoSize = True
        Me.totalinclchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.totalinclchk.Location = New System.Drawing.Point(19, 702)
        Me.totalinclchk.Name = "totalinclchk"
        Me.totalinclchk.Size = New System.Drawing.Size(91, 17)
        Me.totalinclchk.TabIndex = 391
        Me.totalinclchk.Text = "Total Incl Tax"
        Me.totalinclchk.UseVisualStyleBackColor = False
        '
        'taxchk
        '
        Me.taxchk.AutoSize = True
        Me.taxchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.taxchk.Location = New System.Drawing.Point(19, 681)
        Me.taxchk.Name = "taxchk"
        Me.taxchk.Size = New System.Drawing.Size(71, 17)
        Me.taxchk.TabIndex = 390
        Me.taxchk.Text = "Tax Total"
        Me.taxchk.UseVisualStyleBackColor = False
        '
        'totaltaxablechk
        '
        Me.totaltaxablechk.AutoSize = True
        Me.totaltaxablechk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.totaltaxablechk.Location = New System.Drawing.Point(19, 660)
        Me.totaltaxablechk.Name = "totaltaxablechk"
        Me.totaltaxablechk.Size = New System.Drawing.Size(91, 17)
        Me.totaltaxablechk.TabIndex = 389
        Me.totaltaxablechk.Text = "Taxable Total"
        Me.totaltaxablechk.UseVisualStyleBackColor = False
        '
        'totaldischk
        '
        Me.totaldischk.AutoSize = True
        Me.totaldischk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.totaldischk.Location = New System.Drawing.Point(19, 639)
        Me.totaldischk.Name = "totaldischk"
        Me.totaldischk.Size = New System.Drawing.Size(95, 17)
        Me.totaldischk.TabIndex = 388
        Me.totaldischk.Text = "Discount Total"
        Me.totaldischk.UseVisualStyleBackColor = False
        '
        'totexclchk
        '
        Me.totexclchk.AutoSize = True
        Me.totexclchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.totexclchk.Location = New System.Drawing.Point(19, 618)
        Me.totexclchk.Name = "totexclchk"
        Me.totexclchk.Size = New System.Drawing.Size(94, 17)
        Me.totexclchk.TabIndex = 387
        Me.totexclchk.Text = "Total Excl Tax"
        Me.totexclchk.UseVisualStyleBackColor = False
        '
        'CessAmtchk
        '
        Me.CessAmtchk.AutoSize = True
        Me.CessAmtchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CessAmtchk.Location = New System.Drawing.Point(19, 598)
        Me.CessAmtchk.Name = "CessAmtchk"
        Me.CessAmtchk.Size = New System.Drawing.Size(75, 17)
        Me.CessAmtchk.TabIndex = 386
        Me.CessAmtchk.Text = "CESS Amt"
        Me.CessAmtchk.UseVisualStyleBackColor = False
        '
        'cessperchk
        '
        Me.cessperchk.AutoSize = True
        Me.cessperchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.cessperchk.Location = New System.Drawing.Point(19, 577)
        Me.cessperchk.Name = "cessperchk"
        Me.cessperchk.Size = New System.Drawing.Size(65, 17)
        Me.cessperchk.TabIndex = 385
        Me.cessperchk.Text = "CESS %"
        Me.cessperchk.UseVisualStyleBackColor = False
        '
        'igistamtchk
        '
        Me.igistamtchk.AutoSize = True
        Me.igistamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.igistamtchk.Location = New System.Drawing.Point(19, 556)
        Me.igistamtchk.Name = "igistamtchk"
        Me.igistamtchk.Size = New System.Drawing.Size(72, 17)
        Me.igistamtchk.TabIndex = 384
        Me.igistamtchk.Text = "IGST Amt"
        Me.igistamtchk.UseVisualStyleBackColor = False
        '
        'IGSTperchk
        '
        Me.IGSTperchk.AutoSize = True
        Me.IGSTperchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.IGSTperchk.Location = New System.Drawing.Point(19, 535)
        Me.IGSTperchk.Name = "IGSTperchk"
        Me.IGSTperchk.Size = New System.Drawing.Size(62, 17)
        Me.IGSTperchk.TabIndex = 383
        Me.IGSTperchk.Text = "IGST %"
        Me.IGSTperchk.UseVisualStyleBackColor = False
        '
        'CGSTAmtChk
        '
        Me.CGSTAmtChk.AutoSize = True
        Me.CGSTAmtChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CGSTAmtChk.Location = New System.Drawing.Point(19, 514)
        Me.CGSTAmtChk.Name = "CGSTAmtChk"
        Me.CGSTAmtChk.Size = New System.Drawing.Size(76, 17)
        Me.CGSTAmtChk.TabIndex = 382
        Me.CGSTAmtChk.Text = "CGST Amt"
        Me.CGSTAmtChk.UseVisualStyleBackColor = False
        '
        'CGSTPerchk
        '
        Me.CGSTPerchk.AutoSize = True
        Me.CGSTPerchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CGSTPerchk.Location = New System.Drawing.Point(19, 493)
        Me.CGSTPerchk.Name = "CGSTPerchk"
        Me.CGSTPerchk.Size = New System.Drawing.Size(66, 17)
        Me.CGSTPerchk.TabIndex = 381
        Me.CGSTPerchk.Text = "CGST %"
        Me.CGSTPerchk.UseVisualStyleBackColor = False
        '
        'SGSTAmtchk
        '
        Me.SGSTAmtchk.AutoSize = True
        Me.SGSTAmtchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SGSTAmtchk.Location = New System.Drawing.Point(19, 472)
        Me.SGSTAmtchk.Name = "SGSTAmtchk"
        Me.SGSTAmtchk.Size = New System.Drawing.Size(76, 17)
        Me.SGSTAmtchk.TabIndex = 380
        Me.SGSTAmtchk.Text = "SGST Amt"
        Me.SGSTAmtchk.UseVisualStyleBackColor = False
        '
        'SGSTPerchk
        '
        Me.SGSTPerchk.AutoSize = True
        Me.SGSTPerchk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SGSTPerchk.Location = New System.Drawing.Point(19, 452)
        Me.SGSTPerchk.Name = "SGSTPerchk"
        Me.SGSTPerchk.Size = New System.Drawing.Size(66, 17)
        Me.SGSTPerchk.TabIndex = 379
        Me.SGSTPerchk.Text = "SGST %"
        Me.SGSTPerchk.UseVisualStyleBackColor = False
        '
        'NetRateChk
        '
        Me.NetRateChk.AutoSize = True
        Me.NetRateChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.NetRateChk.Location = New System.Drawing.Point(19, 431)
        Me.NetRateChk.Name = "NetRateChk"
        Me.NetRateChk.Size = New System.Drawing.Size(69, 17)
        Me.NetRateChk.TabIndex = 378
        Me.NetRateChk.Text = "Net Rate"
        Me.NetRateChk.UseVisualStyleBackColor = False
        '
        'TaxAmtChk
        '
        Me.TaxAmtChk.AutoSize = True
        Me.TaxAmtChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaxAmtChk.Location = New System.Drawing.Point(19, 410)
        Me.TaxAmtChk.Name = "TaxAmtChk"
        Me.TaxAmtChk.Size = New System.Drawing.Size(65, 17)
        Me.TaxAmtChk.TabIndex = 377
        Me.TaxAmtChk.Text = "Tax Amt"
        Me.TaxAmtChk.UseVisualStyleBackColor = False
        '
        'TaxableChk
        '
        Me.TaxableChk.AutoSize = True
        Me.TaxableChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaxableChk.Location = New System.Drawing.Point(19, 389)
        Me.TaxableChk.Name = "TaxableChk"
        Me.TaxableChk.Size = New System.Drawing.Size(85, 17)
        Me.TaxableChk.TabIndex = 376
        Me.TaxableChk.Text = "Taxable Amt"
        Me.TaxableChk.UseVisualStyleBackColor = False
        '
        'RateChk
        '
        Me.RateChk.AutoSize = True
        Me.RateChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RateChk.Location = New System.Drawing.Point(19, 326)
        Me.RateChk.Name = "RateChk"
        Me.RateChk.Size = New System.Drawing.Size(49, 17)
        Me.RateChk.TabIndex = 373
        Me.RateChk.Text = "Rate"
        Me.RateChk.UseVisualStyleBackColor = False
        '
        'QtyChk
        '
        Me.QtyChk.AutoSize = True
        Me.QtyChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.QtyChk.Location = New System.Drawing.Point(19, 305)
        Me.QtyChk.Name = "QtyChk"
        Me.QtyChk.Size = New System.Drawing.Size(42, 17)
        Me.QtyChk.TabIndex = 372
        Me.QtyChk.Text = "Qty"
        Me.QtyChk.UseVisualStyleBackColor = False
        '
        'TaxClassChk
        '
        Me.TaxClassChk.AutoSize = True
        Me.TaxClassChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaxClassChk.Location = New System.Drawing.Point(19, 263)
        Me.TaxClassChk.Name = "TaxClassChk"
        Me.TaxClassChk.Size = New System.Drawing.Size(97, 17)
        Me.TaxClassChk.TabIndex = 371
        Me.TaxClassChk.Text = "TaxClass/HSN"
        Me.TaxClassChk.UseVisualStyleBackColor = False
        '
        'ExpiryChk
        '
        Me.ExpiryChk.AutoSize = True
        Me.ExpiryChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ExpiryChk.Location = New System.Drawing.Point(19, 242)
        Me.ExpiryChk.Name = "ExpiryChk"
        Me.ExpiryChk.Size = New System.Drawing.Size(80, 17)
        Me.ExpiryChk.TabIndex = 370
        Me.ExpiryChk.Text = "Expiry Date"
        Me.ExpiryChk.UseVisualStyleBackColor = False
        '
        'RackChk
        '
        Me.RackChk.AutoSize = True
        Me.RackChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RackChk.Location = New System.Drawing.Point(19, 200)
        Me.RackChk.Name = "RackChk"
        Me.RackChk.Size = New System.Drawing.Size(52, 17)
        Me.RackChk.TabIndex = 368
        Me.RackChk.Text = "Rack"
        Me.RackChk.UseVisualStyleBackColor = False
        '
        'ManufacurerChk
        '
        Me.ManufacurerChk.AutoSize = True
        Me.ManufacurerChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ManufacurerChk.Location = New System.Drawing.Point(19, 179)
        Me.ManufacurerChk.Name = "ManufacurerChk"
        Me.ManufacurerChk.Size = New System.Drawing.Size(89, 17)
        Me.ManufacurerChk.TabIndex = 367
        Me.ManufacurerChk.Text = "Manufacturer"
        Me.ManufacurerChk.UseVisualStyleBackColor = False
        '
        'CategoryChk
        '
        Me.CategoryChk.AutoSize = True
        Me.CategoryChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CategoryChk.Location = New System.Drawing.Point(19, 158)
        Me.CategoryChk.Name = "CategoryChk"
        Me.CategoryChk.Size = New System.Drawing.Size(68, 17)
        Me.CategoryChk.TabIndex = 366
        Me.CategoryChk.Text = "Category"
        Me.CategoryChk.UseVisualStyleBackColor = False
        '
        'UnitChk
        '
        Me.UnitChk.AutoSize = True
        Me.UnitChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.UnitChk.Location = New System.Drawing.Point(19, 137)
        Me.UnitChk.Name = "UnitChk"
        Me.UnitChk.Size = New System.Drawing.Size(45, 17)
        Me.UnitChk.TabIndex = 365
        Me.UnitChk.Text = "Unit"
        Me.UnitChk.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(19, 283)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox1.TabIndex = 364
        Me.CheckBox1.Text = "TAX %"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Modechk
        '
        Me.Modechk.AutoSize = True
        Me.Modechk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Modechk.Location = New System.Drawing.Point(19, 115)
        Me.Modechk.Name = "Modechk"
        Me.Modechk.Size = New System.Drawing.Size(88, 17)
        Me.Modechk.TabIndex = 363
        Me.Modechk.Text = "Mode of Item"
        Me.Modechk.UseVisualStyleBackColor = False
        '
        'DefLangChk
        '
        Me.DefLangChk.AutoSize = True
        Me.DefLangChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DefLangChk.Location = New System.Drawing.Point(19, 53)
        Me.DefLangChk.Name = "DefLangChk"
        Me.DefLangChk.Size = New System.Drawing.Size(94, 17)
        Me.DefLangChk.TabIndex = 360
        Me.DefLangChk.Text = "Def Language"
        Me.DefLangChk.UseVisualStyleBackColor = False
        '
        'ItemNameChk
        '
        Me.ItemNameChk.AutoSize = True
        Me.ItemNameChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemNameChk.Checked = True
        Me.ItemNameChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ItemNameChk.Enabled = False
        Me.ItemNameChk.Location = New System.Drawing.Point(19, 32)
        Me.ItemNameChk.Name = "ItemNameChk"
        Me.ItemNameChk.Size = New System.Drawing.Size(77, 17)
        Me.ItemNameChk.TabIndex = 359
        Me.ItemNameChk.Text = "Item Name"
        Me.ItemNameChk.UseVisualStyleBackColor = False
        '
        'DiscountAmtChk
        '
        Me.DiscountAmtChk.AutoSize = True
        Me.DiscountAmtChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DiscountAmtChk.Location = New System.Drawing.Point(19, 419)
        Me.DiscountAmtChk.Name = "DiscountAmtChk"
        Me.DiscountAmtChk.Size = New System.Drawing.Size(89, 17)
        Me.DiscountAmtChk.TabIndex = 375
        Me.DiscountAmtChk.Text = "Discount Amt"
        Me.DiscountAmtChk.UseVisualStyleBackColor = False
        '
        'DiscountPerChk
        '
        Me.DiscountPerChk.AutoSize = True
        Me.DiscountPerChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DiscountPerChk.Location = New System.Drawing.Point(19, 368)
        Me.DiscountPerChk.Name = "DiscountPerChk"
        Me.DiscountPerChk.Size = New System.Drawing.Size(79, 17)
        Me.DiscountPerChk.TabIndex = 374
        Me.DiscountPerChk.Text = "Discount %"
        Me.DiscountPerChk.UseVisualStyleBackColor = False
        '
        'BarcodeChk
        '
        Me.BarcodeChk.AutoSize = True
        Me.BarcodeChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BarcodeChk.Location = New System.Drawing.Point(19, 78)
        Me.BarcodeChk.Name = "BarcodeChk"
        Me.BarcodeChk.Size = New System.Drawing.Size(66, 17)
        Me.BarcodeChk.TabIndex = 362
        Me.BarcodeChk.Text = "Barcode"
        Me.BarcodeChk.UseVisualStyleBackColor = False
        '
        'ItemCodeChk
        '
        Me.ItemCodeChk.AutoSize = True
        Me.ItemCodeChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemCodeChk.Location = New System.Drawing.Point(21, 29)
        Me.ItemCodeChk.Name = "ItemCodeChk"
        Me.ItemCodeChk.Size = New System.Drawing.Size(74, 17)
        Me.ItemCodeChk.TabIndex = 361
        Me.ItemCodeChk.Text = "Item Code"
        Me.ItemCodeChk.UseVisualStyleBackColor = False
        '
        'LineDiscChk
        '
        Me.LineDiscChk.AutoSize = True
        Me.LineDiscChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LineDiscChk.Location = New System.Drawing.Point(19, 322)
        Me.LineDiscChk.Name = "LineDiscChk"
        Me.LineDiscChk.Size = New System.Drawing.Size(107, 17)
        Me.LineDiscChk.TabIndex = 426
        Me.LineDiscChk.Text = "Note/IMEI/Serial"
        Me.LineDiscChk.UseVisualStyleBackColor = False
        '
        'WLineDescriptionTextBox
        '
        Me.WLineDescriptionTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WLineDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WLineDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WLineDescription", True))
        Me.WLineDescriptionTextBox.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WLineDescriptionTextBox.Location = New System.Drawing.Point(12, 306)
        Me.WLineDescriptionTextBox.Name = "WLineDescriptionTextBox"
        Me.WLineDescriptionTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WLineDescriptionTextBox.TabIndex = 425
        Me.WLineDescriptionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmployeeChk
        '
        Me.EmployeeChk.AutoSize = True
        Me.EmployeeChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.EmployeeChk.Location = New System.Drawing.Point(19, 175)
        Me.EmployeeChk.Name = "EmployeeChk"
        Me.EmployeeChk.Size = New System.Drawing.Size(72, 17)
        Me.EmployeeChk.TabIndex = 424
        Me.EmployeeChk.Text = "Employee"
        Me.EmployeeChk.UseVisualStyleBackColor = False
        '
        'CostPlusTaxChk
        '
        Me.CostPlusTaxChk.AutoSize = True
        Me.CostPlusTaxChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CostPlusTaxChk.Location = New System.Drawing.Point(19, 273)
        Me.CostPlusTaxChk.Name = "CostPlusTaxChk"
        Me.CostPlusTaxChk.Size = New System.Drawing.Size(80, 17)
        Me.CostPlusTaxChk.TabIndex = 423
        Me.CostPlusTaxChk.Text = "Cost + TAX"
        Me.CostPlusTaxChk.UseVisualStyleBackColor = False
        '
        'WEmployeeTextBox
        '
        Me.WEmployeeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WEmployeeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WEmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WEmployee", True))
        Me.WEmployeeTextBox.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WEmployeeTextBox.Location = New System.Drawing.Point(12, 159)
        Me.WEmployeeTextBox.Name = "WEmployeeTextBox"
        Me.WEmployeeTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WEmployeeTextBox.TabIndex = 424
        Me.WEmployeeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WCostPlusTaxTextBox
        '
        Me.WCostPlusTaxTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCostPlusTaxTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCostPlusTaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCostPlusTax", True))
        Me.WCostPlusTaxTextBox.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCostPlusTaxTextBox.Location = New System.Drawing.Point(12, 257)
        Me.WCostPlusTaxTextBox.Name = "WCostPlusTaxTextBox"
        Me.WCostPlusTaxTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WCostPlusTaxTextBox.TabIndex = 423
        Me.WCostPlusTaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CostPriceChk
        '
        Me.CostPriceChk.AutoSize = True
        Me.CostPriceChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CostPriceChk.Location = New System.Drawing.Point(19, 223)
        Me.CostPriceChk.Name = "CostPriceChk"
        Me.CostPriceChk.Size = New System.Drawing.Size(74, 17)
        Me.CostPriceChk.TabIndex = 406
        Me.CostPriceChk.Text = "Cost Price"
        Me.CostPriceChk.UseVisualStyleBackColor = False
        '
        'BatchChk
        '
        Me.BatchChk.AutoSize = True
        Me.BatchChk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BatchChk.Location = New System.Drawing.Point(19, 126)
        Me.BatchChk.Name = "BatchChk"
        Me.BatchChk.Size = New System.Drawing.Size(82, 17)
        Me.BatchChk.TabIndex = 369
        Me.BatchChk.Text = "Batch Code"
        Me.BatchChk.UseVisualStyleBackColor = False
        '
        'WCostRateTextBox
        '
        Me.WCostRateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WCostRateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WCostRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCostRate", True))
        Me.WCostRateTextBox.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCostRateTextBox.Location = New System.Drawing.Point(12, 208)
        Me.WCostRateTextBox.Name = "WCostRateTextBox"
        Me.WCostRateTextBox.Size = New System.Drawing.Size(301, 50)
        Me.WCostRateTextBox.TabIndex = 376
        Me.WCostRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(428, 380)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Table"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(430, 332)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Items"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel4.Location = New System.Drawing.Point(430, 178)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(230, 45)
        Me.Panel4.TabIndex = 358
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(12, 473)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(301, 45)
        Me.Button35.TabIndex = 438
        Me.Button35.Text = "Save"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(442, 243)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(41, 13)
        Me.LinkLabel1.TabIndex = 376
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Default"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkmrp)
        Me.Panel1.Controls.Add(Me.chkwholesale)
        Me.Panel1.Controls.Add(Me.chkretail)
        Me.Panel1.Controls.Add(Me.chkcost)
        Me.Panel1.Controls.Add(Me.chkbarcode)
        Me.Panel1.Controls.Add(Me.chkitmcode)
        Me.Panel1.Controls.Add(Me.chkotherlang)
        Me.Panel1.Controls.Add(Me.chkitem)
        Me.Panel1.Controls.Add(Me.WSearchItemNameTextBox)
        Me.Panel1.Controls.Add(Me.WSearchDefLangTextBox)
        Me.Panel1.Controls.Add(Me.WSearchItemCodeTextBox)
        Me.Panel1.Controls.Add(Me.WSearchBarcodeTextBox)
        Me.Panel1.Controls.Add(Me.WSearchCostTextBox)
        Me.Panel1.Controls.Add(Me.WSearchRetailTextBox)
        Me.Panel1.Controls.Add(Me.WSearchWholeSaleTextBox)
        Me.Panel1.Controls.Add(Me.WSearchMRPTextBox)
        Me.Panel1.Location = New System.Drawing.Point(498, 181)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(191, 455)
        Me.Panel1.TabIndex = 359
        '
        'chkmrp
        '
        Me.chkmrp.AutoSize = True
        Me.chkmrp.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkmrp.Location = New System.Drawing.Point(19, 157)
        Me.chkmrp.Name = "chkmrp"
        Me.chkmrp.Size = New System.Drawing.Size(50, 17)
        Me.chkmrp.TabIndex = 401
        Me.chkmrp.Text = "MRP"
        Me.chkmrp.UseVisualStyleBackColor = False
        '
        'chkwholesale
        '
        Me.chkwholesale.AutoSize = True
        Me.chkwholesale.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkwholesale.Location = New System.Drawing.Point(19, 135)
        Me.chkwholesale.Name = "chkwholesale"
        Me.chkwholesale.Size = New System.Drawing.Size(103, 17)
        Me.chkwholesale.TabIndex = 400
        Me.chkwholesale.Text = "Wholesale Price"
        Me.chkwholesale.UseVisualStyleBackColor = False
        '
        'chkretail
        '
        Me.chkretail.AutoSize = True
        Me.chkretail.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkretail.Location = New System.Drawing.Point(19, 114)
        Me.chkretail.Name = "chkretail"
        Me.chkretail.Size = New System.Drawing.Size(80, 17)
        Me.chkretail.TabIndex = 399
        Me.chkretail.Text = "Retail Price"
        Me.chkretail.UseVisualStyleBackColor = False
        '
        'chkcost
        '
        Me.chkcost.AutoSize = True
        Me.chkcost.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkcost.Location = New System.Drawing.Point(19, 93)
        Me.chkcost.Name = "chkcost"
        Me.chkcost.Size = New System.Drawing.Size(74, 17)
        Me.chkcost.TabIndex = 398
        Me.chkcost.Text = "Cost Price"
        Me.chkcost.UseVisualStyleBackColor = False
        '
        'chkbarcode
        '
        Me.chkbarcode.AutoSize = True
        Me.chkbarcode.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkbarcode.Location = New System.Drawing.Point(19, 72)
        Me.chkbarcode.Name = "chkbarcode"
        Me.chkbarcode.Size = New System.Drawing.Size(66, 17)
        Me.chkbarcode.TabIndex = 397
        Me.chkbarcode.Text = "Barcode"
        Me.chkbarcode.UseVisualStyleBackColor = False
        '
        'chkitmcode
        '
        Me.chkitmcode.AutoSize = True
        Me.chkitmcode.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkitmcode.Location = New System.Drawing.Point(19, 51)
        Me.chkitmcode.Name = "chkitmcode"
        Me.chkitmcode.Size = New System.Drawing.Size(74, 17)
        Me.chkitmcode.TabIndex = 396
        Me.chkitmcode.Text = "Item Code"
        Me.chkitmcode.UseVisualStyleBackColor = False
        '
        'chkotherlang
        '
        Me.chkotherlang.AutoSize = True
        Me.chkotherlang.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkotherlang.Location = New System.Drawing.Point(19, 30)
        Me.chkotherlang.Name = "chkotherlang"
        Me.chkotherlang.Size = New System.Drawing.Size(121, 17)
        Me.chkotherlang.TabIndex = 395
        Me.chkotherlang.Text = "Name in Other Lang"
        Me.chkotherlang.UseVisualStyleBackColor = False
        '
        'chkitem
        '
        Me.chkitem.AutoSize = True
        Me.chkitem.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkitem.Checked = True
        Me.chkitem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkitem.Enabled = False
        Me.chkitem.Location = New System.Drawing.Point(19, 9)
        Me.chkitem.Name = "chkitem"
        Me.chkitem.Size = New System.Drawing.Size(77, 17)
        Me.chkitem.TabIndex = 394
        Me.chkitem.Text = "Item Name"
        Me.chkitem.UseVisualStyleBackColor = False
        '
        'WSearchItemNameTextBox
        '
        Me.WSearchItemNameTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchItemNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchItemName", True))
        Me.WSearchItemNameTextBox.Enabled = False
        Me.WSearchItemNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchItemNameTextBox.Location = New System.Drawing.Point(15, 6)
        Me.WSearchItemNameTextBox.Name = "WSearchItemNameTextBox"
        Me.WSearchItemNameTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchItemNameTextBox.TabIndex = 360
        Me.WSearchItemNameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchDefLangTextBox
        '
        Me.WSearchDefLangTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchDefLangTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchDefLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchDefLang", True))
        Me.WSearchDefLangTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchDefLangTextBox.Location = New System.Drawing.Point(15, 27)
        Me.WSearchDefLangTextBox.Name = "WSearchDefLangTextBox"
        Me.WSearchDefLangTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchDefLangTextBox.TabIndex = 361
        Me.WSearchDefLangTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchItemCodeTextBox
        '
        Me.WSearchItemCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchItemCode", True))
        Me.WSearchItemCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchItemCodeTextBox.Location = New System.Drawing.Point(15, 48)
        Me.WSearchItemCodeTextBox.Name = "WSearchItemCodeTextBox"
        Me.WSearchItemCodeTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchItemCodeTextBox.TabIndex = 362
        Me.WSearchItemCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchBarcodeTextBox
        '
        Me.WSearchBarcodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchBarcodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchBarcode", True))
        Me.WSearchBarcodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchBarcodeTextBox.Location = New System.Drawing.Point(15, 69)
        Me.WSearchBarcodeTextBox.Name = "WSearchBarcodeTextBox"
        Me.WSearchBarcodeTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchBarcodeTextBox.TabIndex = 363
        Me.WSearchBarcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchCostTextBox
        '
        Me.WSearchCostTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchCostTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchCost", True))
        Me.WSearchCostTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchCostTextBox.Location = New System.Drawing.Point(15, 90)
        Me.WSearchCostTextBox.Name = "WSearchCostTextBox"
        Me.WSearchCostTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchCostTextBox.TabIndex = 364
        Me.WSearchCostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchRetailTextBox
        '
        Me.WSearchRetailTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchRetailTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchRetailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchRetail", True))
        Me.WSearchRetailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchRetailTextBox.Location = New System.Drawing.Point(15, 111)
        Me.WSearchRetailTextBox.Name = "WSearchRetailTextBox"
        Me.WSearchRetailTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchRetailTextBox.TabIndex = 365
        Me.WSearchRetailTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchWholeSaleTextBox
        '
        Me.WSearchWholeSaleTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchWholeSaleTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchWholeSaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchWholeSale", True))
        Me.WSearchWholeSaleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchWholeSaleTextBox.Location = New System.Drawing.Point(15, 132)
        Me.WSearchWholeSaleTextBox.Name = "WSearchWholeSaleTextBox"
        Me.WSearchWholeSaleTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchWholeSaleTextBox.TabIndex = 366
        Me.WSearchWholeSaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WSearchMRPTextBox
        '
        Me.WSearchMRPTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WSearchMRPTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WSearchMRPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchMRP", True))
        Me.WSearchMRPTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSearchMRPTextBox.Location = New System.Drawing.Point(15, 153)
        Me.WSearchMRPTextBox.Name = "WSearchMRPTextBox"
        Me.WSearchMRPTextBox.Size = New System.Drawing.Size(164, 22)
        Me.WSearchMRPTextBox.TabIndex = 367
        Me.WSearchMRPTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button1.Location = New System.Drawing.Point(591, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 21)
        Me.Button1.TabIndex = 382
        Me.Button1.Text = "Auto Update Sales Rate"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'AutoSalesPriceUpdateComboBox
        '
        Me.AutoSalesPriceUpdateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "AutoSalesPriceUpdate", True))
        Me.AutoSalesPriceUpdateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AutoSalesPriceUpdateComboBox.FormattingEnabled = True
        Me.AutoSalesPriceUpdateComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.AutoSalesPriceUpdateComboBox.Location = New System.Drawing.Point(775, 263)
        Me.AutoSalesPriceUpdateComboBox.Name = "AutoSalesPriceUpdateComboBox"
        Me.AutoSalesPriceUpdateComboBox.Size = New System.Drawing.Size(124, 21)
        Me.AutoSalesPriceUpdateComboBox.TabIndex = 381
        '
        'VcSettingSave
        '
        Me.VcSettingSave.BackColor = System.Drawing.Color.Teal
        Me.VcSettingSave.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VcSettingSave.FlatAppearance.BorderSize = 0
        Me.VcSettingSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.VcSettingSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VcSettingSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VcSettingSave.ForeColor = System.Drawing.Color.White
        Me.VcSettingSave.Location = New System.Drawing.Point(690, 375)
        Me.VcSettingSave.Name = "VcSettingSave"
        Me.VcSettingSave.Size = New System.Drawing.Size(209, 26)
        Me.VcSettingSave.TabIndex = 380
        Me.VcSettingSave.Text = "Save"
        Me.VcSettingSave.UseVisualStyleBackColor = False
        '
        'VcSettingDefault
        '
        Me.VcSettingDefault.BackColor = System.Drawing.Color.Teal
        Me.VcSettingDefault.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VcSettingDefault.FlatAppearance.BorderSize = 0
        Me.VcSettingDefault.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.VcSettingDefault.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VcSettingDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VcSettingDefault.ForeColor = System.Drawing.Color.White
        Me.VcSettingDefault.Location = New System.Drawing.Point(591, 375)
        Me.VcSettingDefault.Name = "VcSettingDefault"
        Me.VcSettingDefault.Size = New System.Drawing.Size(98, 26)
        Me.VcSettingDefault.TabIndex = 379
        Me.VcSettingDefault.Text = "Default"
        Me.VcSettingDefault.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Teal
        Me.Button76.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button76.FlatAppearance.BorderSize = 0
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.White
        Me.Button76.Location = New System.Drawing.Point(591, 345)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(184, 21)
        Me.Button76.TabIndex = 378
        Me.Button76.Text = "Minimum And Maximum Rate"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button76.UseVisualStyleBackColor = False
        '
        'MinMaxPriceVouchersComboBox
        '
        Me.MinMaxPriceVouchersComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", True))
        Me.MinMaxPriceVouchersComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.MinMaxPriceVouchersComboBox.FormattingEnabled = True
        Me.MinMaxPriceVouchersComboBox.Items.AddRange(New Object() {"Allow", "Reject", "Warn"})
        Me.MinMaxPriceVouchersComboBox.Location = New System.Drawing.Point(775, 345)
        Me.MinMaxPriceVouchersComboBox.Name = "MinMaxPriceVouchersComboBox"
        Me.MinMaxPriceVouchersComboBox.Size = New System.Drawing.Size(124, 21)
        Me.MinMaxPriceVouchersComboBox.TabIndex = 377
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Teal
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(591, 318)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(184, 21)
        Me.Button42.TabIndex = 376
        Me.Button42.Text = "Negative Stock On Sale"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Teal
        Me.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(591, 290)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(184, 21)
        Me.Button43.TabIndex = 375
        Me.Button43.Text = "Edit Rate"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.UseVisualStyleBackColor = False
        '
        'NegativeStockProcessComboBox
        '
        Me.NegativeStockProcessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "NegativeStockProcess", True))
        Me.NegativeStockProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.NegativeStockProcessComboBox.FormattingEnabled = True
        Me.NegativeStockProcessComboBox.Items.AddRange(New Object() {"Allow", "Reject", "Warn"})
        Me.NegativeStockProcessComboBox.Location = New System.Drawing.Point(775, 318)
        Me.NegativeStockProcessComboBox.Name = "NegativeStockProcessComboBox"
        Me.NegativeStockProcessComboBox.Size = New System.Drawing.Size(124, 21)
        Me.NegativeStockProcessComboBox.TabIndex = 374
        '
        'EditRateComboBox
        '
        Me.EditRateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "EditRate", True))
        Me.EditRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.EditRateComboBox.FormattingEnabled = True
        Me.EditRateComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.EditRateComboBox.Location = New System.Drawing.Point(775, 290)
        Me.EditRateComboBox.Name = "EditRateComboBox"
        Me.EditRateComboBox.Size = New System.Drawing.Size(124, 21)
        Me.EditRateComboBox.TabIndex = 373
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(657, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 24)
        Me.Label2.TabIndex = 372
        Me.Label2.Text = "Voucher Settings"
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
        Me.Button39.Location = New System.Drawing.Point(591, 235)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(184, 21)
        Me.Button39.TabIndex = 371
        Me.Button39.Text = "Item Costing"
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
        Me.Button40.Location = New System.Drawing.Point(591, 207)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(184, 21)
        Me.Button40.TabIndex = 370
        Me.Button40.Text = "Chainge Voucher Date And Time"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(591, 179)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(184, 21)
        Me.Button37.TabIndex = 369
        Me.Button37.Text = "Zero Value Voucher Process"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.UseVisualStyleBackColor = False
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
        Me.Button38.Location = New System.Drawing.Point(591, 151)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(184, 21)
        Me.Button38.TabIndex = 368
        Me.Button38.Text = "Discount Amt"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(591, 123)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(184, 21)
        Me.Button36.TabIndex = 367
        Me.Button36.Text = "Discount %"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.UseVisualStyleBackColor = False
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
        Me.Button2.Location = New System.Drawing.Point(591, 95)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(184, 21)
        Me.Button2.TabIndex = 366
        Me.Button2.Text = "Bill Discount"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CostingComboBox
        '
        Me.CostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Costing", True))
        Me.CostingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CostingComboBox.FormattingEnabled = True
        Me.CostingComboBox.Items.AddRange(New Object() {"Manual Costing", "Auto Update As New Cost", "Average Costing"})
        Me.CostingComboBox.Location = New System.Drawing.Point(775, 235)
        Me.CostingComboBox.Name = "CostingComboBox"
        Me.CostingComboBox.Size = New System.Drawing.Size(124, 21)
        Me.CostingComboBox.TabIndex = 365
        '
        'ChaingeVCDateAndTimeComboBox
        '
        Me.ChaingeVCDateAndTimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", True))
        Me.ChaingeVCDateAndTimeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ChaingeVCDateAndTimeComboBox.FormattingEnabled = True
        Me.ChaingeVCDateAndTimeComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ChaingeVCDateAndTimeComboBox.Location = New System.Drawing.Point(775, 207)
        Me.ChaingeVCDateAndTimeComboBox.Name = "ChaingeVCDateAndTimeComboBox"
        Me.ChaingeVCDateAndTimeComboBox.Size = New System.Drawing.Size(124, 21)
        Me.ChaingeVCDateAndTimeComboBox.TabIndex = 364
        '
        'ZeroValueVoucherProcessComboBox
        '
        Me.ZeroValueVoucherProcessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", True))
        Me.ZeroValueVoucherProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ZeroValueVoucherProcessComboBox.FormattingEnabled = True
        Me.ZeroValueVoucherProcessComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ZeroValueVoucherProcessComboBox.Location = New System.Drawing.Point(775, 179)
        Me.ZeroValueVoucherProcessComboBox.Name = "ZeroValueVoucherProcessComboBox"
        Me.ZeroValueVoucherProcessComboBox.Size = New System.Drawing.Size(124, 21)
        Me.ZeroValueVoucherProcessComboBox.TabIndex = 363
        '
        'ItemDiscountAmtComboBox
        '
        Me.ItemDiscountAmtComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountAmt", True))
        Me.ItemDiscountAmtComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ItemDiscountAmtComboBox.FormattingEnabled = True
        Me.ItemDiscountAmtComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ItemDiscountAmtComboBox.Location = New System.Drawing.Point(775, 151)
        Me.ItemDiscountAmtComboBox.Name = "ItemDiscountAmtComboBox"
        Me.ItemDiscountAmtComboBox.Size = New System.Drawing.Size(124, 21)
        Me.ItemDiscountAmtComboBox.TabIndex = 362
        '
        'ItemDiscountPerComboBox
        '
        Me.ItemDiscountPerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountPer", True))
        Me.ItemDiscountPerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ItemDiscountPerComboBox.FormattingEnabled = True
        Me.ItemDiscountPerComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ItemDiscountPerComboBox.Location = New System.Drawing.Point(775, 123)
        Me.ItemDiscountPerComboBox.Name = "ItemDiscountPerComboBox"
        Me.ItemDiscountPerComboBox.Size = New System.Drawing.Size(124, 21)
        Me.ItemDiscountPerComboBox.TabIndex = 361
        '
        'BillDiscountComboBox
        '
        Me.BillDiscountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "BillDiscount", True))
        Me.BillDiscountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BillDiscountComboBox.FormattingEnabled = True
        Me.BillDiscountComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.BillDiscountComboBox.Location = New System.Drawing.Point(775, 95)
        Me.BillDiscountComboBox.Name = "BillDiscountComboBox"
        Me.BillDiscountComboBox.Size = New System.Drawing.Size(124, 21)
        Me.BillDiscountComboBox.TabIndex = 360
        '
        'LastVcNoBTextBox
        '
        Me.LastVcNoBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastVcNoB", True))
        Me.LastVcNoBTextBox.Location = New System.Drawing.Point(1132, 240)
        Me.LastVcNoBTextBox.Name = "LastVcNoBTextBox"
        Me.LastVcNoBTextBox.Size = New System.Drawing.Size(90, 20)
        Me.LastVcNoBTextBox.TabIndex = 401
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Teal
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button74.FlatAppearance.BorderSize = 0
        Me.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(1036, 240)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(96, 20)
        Me.Button74.TabIndex = 400
        Me.Button74.Text = "StartVC Number "
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button74.UseVisualStyleBackColor = False
        '
        'PrintSaveBtn
        '
        Me.PrintSaveBtn.BackColor = System.Drawing.Color.Teal
        Me.PrintSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PrintSaveBtn.FlatAppearance.BorderSize = 0
        Me.PrintSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintSaveBtn.ForeColor = System.Drawing.Color.White
        Me.PrintSaveBtn.Location = New System.Drawing.Point(1015, 367)
        Me.PrintSaveBtn.Name = "PrintSaveBtn"
        Me.PrintSaveBtn.Size = New System.Drawing.Size(252, 26)
        Me.PrintSaveBtn.TabIndex = 399
        Me.PrintSaveBtn.Text = "Save"
        Me.PrintSaveBtn.UseVisualStyleBackColor = False
        '
        'PrintDefaultBtn
        '
        Me.PrintDefaultBtn.BackColor = System.Drawing.Color.Teal
        Me.PrintDefaultBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PrintDefaultBtn.FlatAppearance.BorderSize = 0
        Me.PrintDefaultBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintDefaultBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintDefaultBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintDefaultBtn.ForeColor = System.Drawing.Color.White
        Me.PrintDefaultBtn.Location = New System.Drawing.Point(913, 367)
        Me.PrintDefaultBtn.Name = "PrintDefaultBtn"
        Me.PrintDefaultBtn.Size = New System.Drawing.Size(101, 26)
        Me.PrintDefaultBtn.TabIndex = 398
        Me.PrintDefaultBtn.Text = "Default"
        Me.PrintDefaultBtn.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Teal
        Me.Button64.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(914, 269)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(353, 20)
        Me.Button64.TabIndex = 397
        Me.Button64.Text = "Terms And Conditions"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button64.UseVisualStyleBackColor = False
        '
        'TandCTextBox
        '
        Me.TandCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TandC", True))
        Me.TandCTextBox.Location = New System.Drawing.Point(914, 289)
        Me.TandCTextBox.Multiline = True
        Me.TandCTextBox.Name = "TandCTextBox"
        Me.TandCTextBox.Size = New System.Drawing.Size(353, 72)
        Me.TandCTextBox.TabIndex = 396
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(913, 102)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(174, 21)
        Me.Button41.TabIndex = 395
        Me.Button41.Text = "Default Print Mode"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        '
        'PrintModeComboBox
        '
        Me.PrintModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.PrintModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrintModeComboBox.FormattingEnabled = True
        Me.PrintModeComboBox.Items.AddRange(New Object() {"Show Print Preview", "Save Without Print", "Quick Roll Invoice 01", "Quick Roll Invoice BH"})
        Me.PrintModeComboBox.Location = New System.Drawing.Point(1087, 102)
        Me.PrintModeComboBox.Name = "PrintModeComboBox"
        Me.PrintModeComboBox.Size = New System.Drawing.Size(180, 21)
        Me.PrintModeComboBox.TabIndex = 394
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(1059, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 24)
        Me.Label3.TabIndex = 393
        Me.Label3.Text = "Print Settings"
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
        Me.Button48.Location = New System.Drawing.Point(914, 240)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(47, 20)
        Me.Button48.TabIndex = 392
        Me.Button48.Text = "Before"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button49.Location = New System.Drawing.Point(914, 212)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(174, 20)
        Me.Button49.TabIndex = 391
        Me.Button49.Text = "Voucher No Head"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Teal
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(914, 186)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(174, 20)
        Me.Button50.TabIndex = 390
        Me.Button50.Text = "To Head"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Teal
        Me.Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(914, 159)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(174, 20)
        Me.Button51.TabIndex = 389
        Me.Button51.Text = "Voucher Head"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.UseVisualStyleBackColor = False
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
        Me.Button45.Location = New System.Drawing.Point(914, 130)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(174, 21)
        Me.Button45.TabIndex = 388
        Me.Button45.Text = "Default Print Template"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.UseVisualStyleBackColor = False
        '
        'DefaultPrintTemplateComboBox
        '
        Me.DefaultPrintTemplateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultPrintTemplate", True))
        Me.DefaultPrintTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefaultPrintTemplateComboBox.FormattingEnabled = True
        Me.DefaultPrintTemplateComboBox.Location = New System.Drawing.Point(1087, 130)
        Me.DefaultPrintTemplateComboBox.Name = "DefaultPrintTemplateComboBox"
        Me.DefaultPrintTemplateComboBox.Size = New System.Drawing.Size(180, 21)
        Me.DefaultPrintTemplateComboBox.TabIndex = 387
        '
        'VoucherHeadTextBox
        '
        Me.VoucherHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherHead", True))
        Me.VoucherHeadTextBox.Location = New System.Drawing.Point(1087, 159)
        Me.VoucherHeadTextBox.Name = "VoucherHeadTextBox"
        Me.VoucherHeadTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VoucherHeadTextBox.TabIndex = 383
        '
        'VCToHeadTextBox
        '
        Me.VCToHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCToHead", True))
        Me.VCToHeadTextBox.Location = New System.Drawing.Point(1087, 186)
        Me.VCToHeadTextBox.Name = "VCToHeadTextBox"
        Me.VCToHeadTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VCToHeadTextBox.TabIndex = 384
        '
        'VCNoHeadTextBox
        '
        Me.VCNoHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCNoHead", True))
        Me.VCNoHeadTextBox.Location = New System.Drawing.Point(1087, 212)
        Me.VCNoHeadTextBox.Name = "VCNoHeadTextBox"
        Me.VCNoHeadTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VCNoHeadTextBox.TabIndex = 385
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(961, 240)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(69, 20)
        Me.PrefixTextBox.TabIndex = 386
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
        Me.Button3.Location = New System.Drawing.Point(601, 464)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(174, 21)
        Me.Button3.TabIndex = 422
        Me.Button3.Text = "Price List Selection"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PriceListSelectionComboBox
        '
        Me.PriceListSelectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PriceListSelection", True))
        Me.PriceListSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriceListSelectionComboBox.FormattingEnabled = True
        Me.PriceListSelectionComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.PriceListSelectionComboBox.Location = New System.Drawing.Point(775, 464)
        Me.PriceListSelectionComboBox.Name = "PriceListSelectionComboBox"
        Me.PriceListSelectionComboBox.Size = New System.Drawing.Size(231, 21)
        Me.PriceListSelectionComboBox.TabIndex = 402
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Teal
        Me.Button89.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button89.FlatAppearance.BorderSize = 0
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(601, 653)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(174, 21)
        Me.Button89.TabIndex = 421
        Me.Button89.Text = "Default Search Focus"
        Me.Button89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button89.UseVisualStyleBackColor = False
        '
        'DefaultSearchFocusComboBox
        '
        Me.DefaultSearchFocusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultSearchFocus", True))
        Me.DefaultSearchFocusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefaultSearchFocusComboBox.FormattingEnabled = True
        Me.DefaultSearchFocusComboBox.Items.AddRange(New Object() {"Item Search", "Party Search"})
        Me.DefaultSearchFocusComboBox.Location = New System.Drawing.Point(775, 653)
        Me.DefaultSearchFocusComboBox.Name = "DefaultSearchFocusComboBox"
        Me.DefaultSearchFocusComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefaultSearchFocusComboBox.TabIndex = 420
        '
        'DefTAXCatShortNoComboBox
        '
        Me.DefTAXCatShortNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefTAXCatShortNo", True))
        Me.DefTAXCatShortNoComboBox.DisplayMember = "TAXCatShorName"
        Me.DefTAXCatShortNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefTAXCatShortNoComboBox.FormattingEnabled = True
        Me.DefTAXCatShortNoComboBox.Location = New System.Drawing.Point(775, 626)
        Me.DefTAXCatShortNoComboBox.Name = "DefTAXCatShortNoComboBox"
        Me.DefTAXCatShortNoComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefTAXCatShortNoComboBox.TabIndex = 419
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Teal
        Me.Button81.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(601, 626)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(174, 21)
        Me.Button81.TabIndex = 418
        Me.Button81.Text = "Default TAX Category"
        Me.Button81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button81.UseVisualStyleBackColor = False
        '
        'VcDefSaveBtn
        '
        Me.VcDefSaveBtn.BackColor = System.Drawing.Color.Teal
        Me.VcDefSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VcDefSaveBtn.FlatAppearance.BorderSize = 0
        Me.VcDefSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.VcDefSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VcDefSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VcDefSaveBtn.ForeColor = System.Drawing.Color.White
        Me.VcDefSaveBtn.Location = New System.Drawing.Point(700, 680)
        Me.VcDefSaveBtn.Name = "VcDefSaveBtn"
        Me.VcDefSaveBtn.Size = New System.Drawing.Size(306, 26)
        Me.VcDefSaveBtn.TabIndex = 417
        Me.VcDefSaveBtn.Text = "Save"
        Me.VcDefSaveBtn.UseVisualStyleBackColor = False
        '
        'VcDefDefBtn
        '
        Me.VcDefDefBtn.BackColor = System.Drawing.Color.Teal
        Me.VcDefDefBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VcDefDefBtn.FlatAppearance.BorderSize = 0
        Me.VcDefDefBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.VcDefDefBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VcDefDefBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VcDefDefBtn.ForeColor = System.Drawing.Color.White
        Me.VcDefDefBtn.Location = New System.Drawing.Point(601, 680)
        Me.VcDefDefBtn.Name = "VcDefDefBtn"
        Me.VcDefDefBtn.Size = New System.Drawing.Size(98, 26)
        Me.VcDefDefBtn.TabIndex = 416
        Me.VcDefDefBtn.Text = "Default"
        Me.VcDefDefBtn.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Teal
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(601, 598)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(174, 21)
        Me.Button44.TabIndex = 415
        Me.Button44.Text = "Default Item Search Mode"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.UseVisualStyleBackColor = False
        '
        'DefaultItemSearchModeComboBox
        '
        Me.DefaultItemSearchModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultItemSearchMode", True))
        Me.DefaultItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefaultItemSearchModeComboBox.FormattingEnabled = True
        Me.DefaultItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Tax Class / HSN Search", "Item Code Smart Search", "Batch Code Scan"})
        Me.DefaultItemSearchModeComboBox.Location = New System.Drawing.Point(775, 598)
        Me.DefaultItemSearchModeComboBox.Name = "DefaultItemSearchModeComboBox"
        Me.DefaultItemSearchModeComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefaultItemSearchModeComboBox.TabIndex = 414
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Teal
        Me.Button75.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(601, 571)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(174, 21)
        Me.Button75.TabIndex = 413
        Me.Button75.Text = "Default Stock Location"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button75.UseVisualStyleBackColor = False
        '
        'DefaultStkLocationComboBox
        '
        Me.DefaultStkLocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultStkLocation", True))
        Me.DefaultStkLocationComboBox.DisplayMember = "StockLocationName"
        Me.DefaultStkLocationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefaultStkLocationComboBox.FormattingEnabled = True
        Me.DefaultStkLocationComboBox.Location = New System.Drawing.Point(775, 571)
        Me.DefaultStkLocationComboBox.Name = "DefaultStkLocationComboBox"
        Me.DefaultStkLocationComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefaultStkLocationComboBox.TabIndex = 412
        '
        'TaxCalcModeComboBox
        '
        Me.TaxCalcModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TaxCalcMode", True))
        Me.TaxCalcModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TaxCalcModeComboBox.FormattingEnabled = True
        Me.TaxCalcModeComboBox.Items.AddRange(New Object() {"Rate Excluded Tax", "Rate Included Tax", "Without Tax"})
        Me.TaxCalcModeComboBox.Location = New System.Drawing.Point(775, 544)
        Me.TaxCalcModeComboBox.Name = "TaxCalcModeComboBox"
        Me.TaxCalcModeComboBox.Size = New System.Drawing.Size(231, 21)
        Me.TaxCalcModeComboBox.TabIndex = 411
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Teal
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(601, 544)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(174, 21)
        Me.Button65.TabIndex = 410
        Me.Button65.Text = "Default Tax Calculation Mode"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(767, 405)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 24)
        Me.Label4.TabIndex = 409
        Me.Label4.Text = "Defaults"
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Teal
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(601, 517)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(174, 21)
        Me.Button53.TabIndex = 408
        Me.Button53.Text = "Default Mode Of Payment"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Teal
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(601, 490)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(174, 21)
        Me.Button52.TabIndex = 407
        Me.Button52.Text = "Default Employee"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Teal
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(601, 438)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(174, 21)
        Me.Button46.TabIndex = 406
        Me.Button46.Text = "Default Price List"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.UseVisualStyleBackColor = False
        '
        'DefMOPComboBox
        '
        Me.DefMOPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefMOP", True))
        Me.DefMOPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefMOPComboBox.FormattingEnabled = True
        Me.DefMOPComboBox.Items.AddRange(New Object() {"Cash", "Credit", "Bank", "Mixed", "None"})
        Me.DefMOPComboBox.Location = New System.Drawing.Point(775, 517)
        Me.DefMOPComboBox.Name = "DefMOPComboBox"
        Me.DefMOPComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefMOPComboBox.TabIndex = 405
        '
        'DefEmployeeComboBox
        '
        Me.DefEmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefEmployee", True))
        Me.DefEmployeeComboBox.DisplayMember = "LedName"
        Me.DefEmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefEmployeeComboBox.FormattingEnabled = True
        Me.DefEmployeeComboBox.Location = New System.Drawing.Point(775, 490)
        Me.DefEmployeeComboBox.Name = "DefEmployeeComboBox"
        Me.DefEmployeeComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefEmployeeComboBox.TabIndex = 404
        '
        'DefPriceListComboBox
        '
        Me.DefPriceListComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefPriceList", True))
        Me.DefPriceListComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DefPriceListComboBox.FormattingEnabled = True
        Me.DefPriceListComboBox.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        Me.DefPriceListComboBox.Location = New System.Drawing.Point(775, 438)
        Me.DefPriceListComboBox.Name = "DefPriceListComboBox"
        Me.DefPriceListComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefPriceListComboBox.TabIndex = 403
        '
        'ItemwisePrintSelectionTextBox
        '
        Me.ItemwisePrintSelectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemwisePrintSelection", True))
        Me.ItemwisePrintSelectionTextBox.Location = New System.Drawing.Point(1150, 438)
        Me.ItemwisePrintSelectionTextBox.Name = "ItemwisePrintSelectionTextBox"
        Me.ItemwisePrintSelectionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemwisePrintSelectionTextBox.TabIndex = 423
        '
        'TransactionsColumnWidthSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(326, 536)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.EmployeeChk)
        Me.Controls.Add(Me.WEmployeeTextBox)
        Me.Controls.Add(Me.LineDiscChk)
        Me.Controls.Add(Me.WLineDescriptionTextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(ItemwisePrintSelectionLabel)
        Me.Controls.Add(Me.ItemwisePrintSelectionTextBox)
        Me.Controls.Add(Me.CostPlusTaxChk)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PriceListSelectionComboBox)
        Me.Controls.Add(Me.WCostPlusTaxTextBox)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.DefaultSearchFocusComboBox)
        Me.Controls.Add(Me.DefTAXCatShortNoComboBox)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.VcDefSaveBtn)
        Me.Controls.Add(Me.VcDefDefBtn)
        Me.Controls.Add(Me.CostPriceChk)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.DefaultItemSearchModeComboBox)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.DefaultStkLocationComboBox)
        Me.Controls.Add(Me.TaxCalcModeComboBox)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.DefMOPComboBox)
        Me.Controls.Add(Me.DefEmployeeComboBox)
        Me.Controls.Add(Me.DiscountAmtChk)
        Me.Controls.Add(Me.DefPriceListComboBox)
        Me.Controls.Add(Me.DiscountPerChk)
        Me.Controls.Add(Me.LastVcNoBTextBox)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.PrintSaveBtn)
        Me.Controls.Add(Me.PrintDefaultBtn)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.TandCTextBox)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.PrintModeComboBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.WDiscAmtPerQtyTextBox)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.BarcodeChk)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.ItemCodeChk)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.WDiscPerPerQtyTextBox)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.DefaultPrintTemplateComboBox)
        Me.Controls.Add(Me.VoucherHeadTextBox)
        Me.Controls.Add(Me.VCToHeadTextBox)
        Me.Controls.Add(Me.VCNoHeadTextBox)
        Me.Controls.Add(Me.PrefixTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AutoSalesPriceUpdateComboBox)
        Me.Controls.Add(Me.VcSettingSave)
        Me.Controls.Add(Me.VcSettingDefault)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.BatchChk)
        Me.Controls.Add(Me.MinMaxPriceVouchersComboBox)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.WBarCodeTextBox)
        Me.Controls.Add(Me.NegativeStockProcessComboBox)
        Me.Controls.Add(Me.WItemCodeTextBox)
        Me.Controls.Add(Me.EditRateComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CostingComboBox)
        Me.Controls.Add(Me.ChaingeVCDateAndTimeComboBox)
        Me.Controls.Add(Me.ZeroValueVoucherProcessComboBox)
        Me.Controls.Add(Me.ItemDiscountAmtComboBox)
        Me.Controls.Add(Me.ItemDiscountPerComboBox)
        Me.Controls.Add(Me.BillDiscountComboBox)
        Me.Controls.Add(VoucherBranchLabel)
        Me.Controls.Add(Me.VoucherBranchTextBox)
        Me.Controls.Add(VoucherNameLabel)
        Me.Controls.Add(VoucherTypeLabel)
        Me.Controls.Add(Me.VoucherNameTextBox)
        Me.Controls.Add(Me.DefaultColumnWitdth)
        Me.Controls.Add(Me.ColumnWidthSave)
        Me.Controls.Add(VcSetIDLabel)
        Me.Controls.Add(Me.VoucherTypeTextBox)
        Me.Controls.Add(Me.VcSetIDTextBox)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.VoucherSettingTBLBindingNavigator)
        Me.Controls.Add(Me.WBatchCodeTextBox)
        Me.Controls.Add(Me.WCostRateTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TransactionsColumnWidthSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VoucherSettingsFrm"
        Me.TopMost = True
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoucherSettingTBLBindingNavigator.ResumeLayout(False)
        Me.VoucherSettingTBLBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
