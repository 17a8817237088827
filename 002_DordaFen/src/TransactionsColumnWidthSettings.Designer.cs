namespace DordaFen
{
    public partial class TransactionsColumnWidthSettings : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.Windows.Forms.Label VcSetIDLabel;
            System.Windows.Forms.Label VoucherTypeLabel;
            System.Windows.Forms.Label VoucherNameLabel;
            System.Windows.Forms.Label VoucherBranchLabel;
            System.Windows.Forms.Label ItemwisePrintSelectionLabel;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(TransactionsColumnWidthSettings));
            SerialNochk = new System.Windows.Forms.CheckBox();
            WUpdMRPAmtTextBox = new System.Windows.Forms.TextBox();
            VoucherSettingTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            WUpdMRPPerTextBox = new System.Windows.Forms.TextBox();
            WUpdWholesalePriceAmtTextBox = new System.Windows.Forms.TextBox();
            WUpdWholesalePricePerTextBox = new System.Windows.Forms.TextBox();
            WUpdRetailPriceAmtTextBox = new System.Windows.Forms.TextBox();
            WUpdRetailPricePerTextBox = new System.Windows.Forms.TextBox();
            ColumnWidthSave = new System.Windows.Forms.Button();
            DefaultColumnWitdth = new System.Windows.Forms.Button();
            WCustomize3TextBox = new System.Windows.Forms.TextBox();
            WCustomize2TextBox = new System.Windows.Forms.TextBox();
            WCustomize1TextBox = new System.Windows.Forms.TextBox();
            WCountryOfOriginTextBox = new System.Windows.Forms.TextBox();
            WWarrantyTextBox = new System.Windows.Forms.TextBox();
            WPartyItemReferenceTextBox = new System.Windows.Forms.TextBox();
            WImportingReferenceTextBox = new System.Windows.Forms.TextBox();
            WItemDescriptionTextBox = new System.Windows.Forms.TextBox();
            WSnoTextBox = new System.Windows.Forms.TextBox();
            WItemTextBox = new System.Windows.Forms.TextBox();
            WDefLangTextBox = new System.Windows.Forms.TextBox();
            WItemCodeTextBox = new System.Windows.Forms.TextBox();
            WBarCodeTextBox = new System.Windows.Forms.TextBox();
            WModeTextBox = new System.Windows.Forms.TextBox();
            WUnitTextBox = new System.Windows.Forms.TextBox();
            WCategoryTextBox = new System.Windows.Forms.TextBox();
            WManufacurerTextBox = new System.Windows.Forms.TextBox();
            WRackTextBox = new System.Windows.Forms.TextBox();
            WBatchCodeTextBox = new System.Windows.Forms.TextBox();
            WExpDateTextBox = new System.Windows.Forms.TextBox();
            WTaxClassTextBox = new System.Windows.Forms.TextBox();
            WTaxPerTextBox = new System.Windows.Forms.TextBox();
            WQtyTextBox = new System.Windows.Forms.TextBox();
            WRateTextBox = new System.Windows.Forms.TextBox();
            WDiscPerPerQtyTextBox = new System.Windows.Forms.TextBox();
            WDiscAmtPerQtyTextBox = new System.Windows.Forms.TextBox();
            WTaxablePerQtyTextBox = new System.Windows.Forms.TextBox();
            WTaxPerQtyTextBox = new System.Windows.Forms.TextBox();
            WWithTaxPerQtyTextBox = new System.Windows.Forms.TextBox();
            WSGSTPerTextBox = new System.Windows.Forms.TextBox();
            WSGSTAmtTextBox = new System.Windows.Forms.TextBox();
            WCGSTPerTextBox = new System.Windows.Forms.TextBox();
            WCGSTAmtTextBox = new System.Windows.Forms.TextBox();
            WIGSTPerTextBox = new System.Windows.Forms.TextBox();
            WIGSTAmtTextBox = new System.Windows.Forms.TextBox();
            WCESSPerTextBox = new System.Windows.Forms.TextBox();
            WCESSAmtTextBox = new System.Windows.Forms.TextBox();
            WGrandTotalTextBox = new System.Windows.Forms.TextBox();
            WDiscTotalTextBox = new System.Windows.Forms.TextBox();
            WTaxableTotalTextBox = new System.Windows.Forms.TextBox();
            WTaxTotalTextBox = new System.Windows.Forms.TextBox();
            WNetAmtTextBox = new System.Windows.Forms.TextBox();
            VcSetIDTextBox = new System.Windows.Forms.TextBox();
            VoucherTypeTextBox = new System.Windows.Forms.TextBox();
            VoucherNameTextBox = new System.Windows.Forms.TextBox();
            VoucherSettingTBLTableAdapter = new DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            VoucherSettingTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(components);
            BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
            BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
            BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            VoucherSettingTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            VoucherBranchTextBox = new System.Windows.Forms.TextBox();
            Panel2 = new System.Windows.Forms.Panel();
            LastCostChk = new System.Windows.Forms.CheckBox();
            AvgCostChk = new System.Windows.Forms.CheckBox();
            LandingCostChk = new System.Windows.Forms.CheckBox();
            WLastCostTextBox = new System.Windows.Forms.TextBox();
            WAverageCostTextBox = new System.Windows.Forms.TextBox();
            WLandingCostTextBox = new System.Windows.Forms.TextBox();
            PictureChk = new System.Windows.Forms.CheckBox();
            WPictureTextBox = new System.Windows.Forms.TextBox();
            StockLocChk = new System.Windows.Forms.CheckBox();
            WStockLocationTextBox = new System.Windows.Forms.TextBox();
            LineDiscChk = new System.Windows.Forms.CheckBox();
            WLineDescriptionTextBox = new System.Windows.Forms.TextBox();
            EmployeeChk = new System.Windows.Forms.CheckBox();
            CostPlusTaxChk = new System.Windows.Forms.CheckBox();
            WEmployeeTextBox = new System.Windows.Forms.TextBox();
            WCostPlusTaxTextBox = new System.Windows.Forms.TextBox();
            freeamtchk = new System.Windows.Forms.CheckBox();
            freeqtychk = new System.Windows.Forms.CheckBox();
            WFreeAmtTextBox = new System.Windows.Forms.TextBox();
            WFreeQtyTextBox = new System.Windows.Forms.TextBox();
            Label1 = new System.Windows.Forms.Label();
            CostPriceChk = new System.Windows.Forms.CheckBox();
            mrpchk = new System.Windows.Forms.CheckBox();
            mrpper = new System.Windows.Forms.CheckBox();
            wholesaleamtchk = new System.Windows.Forms.CheckBox();
            whperchk = new System.Windows.Forms.CheckBox();
            retailamtchk = new System.Windows.Forms.CheckBox();
            Retailperchk = new System.Windows.Forms.CheckBox();
            custom3chk = new System.Windows.Forms.CheckBox();
            custom2chk = new System.Windows.Forms.CheckBox();
            custom1chk = new System.Windows.Forms.CheckBox();
            contryoforiginchk = new System.Windows.Forms.CheckBox();
            waranntychk = new System.Windows.Forms.CheckBox();
            partyitemrefchk = new System.Windows.Forms.CheckBox();
            importingrefchk = new System.Windows.Forms.CheckBox();
            itemdeschk = new System.Windows.Forms.CheckBox();
            totalinclchk = new System.Windows.Forms.CheckBox();
            taxchk = new System.Windows.Forms.CheckBox();
            totaltaxablechk = new System.Windows.Forms.CheckBox();
            totaldischk = new System.Windows.Forms.CheckBox();
            totexclchk = new System.Windows.Forms.CheckBox();
            CessAmtchk = new System.Windows.Forms.CheckBox();
            cessperchk = new System.Windows.Forms.CheckBox();
            igistamtchk = new System.Windows.Forms.CheckBox();
            IGSTperchk = new System.Windows.Forms.CheckBox();
            CGSTAmtChk = new System.Windows.Forms.CheckBox();
            CGSTPerchk = new System.Windows.Forms.CheckBox();
            SGSTAmtchk = new System.Windows.Forms.CheckBox();
            SGSTPerchk = new System.Windows.Forms.CheckBox();
            NetRateChk = new System.Windows.Forms.CheckBox();
            TaxAmtChk = new System.Windows.Forms.CheckBox();
            TaxableChk = new System.Windows.Forms.CheckBox();
            DiscountAmtChk = new System.Windows.Forms.CheckBox();
            DiscountPerChk = new System.Windows.Forms.CheckBox();
            RateChk = new System.Windows.Forms.CheckBox();
            QtyChk = new System.Windows.Forms.CheckBox();
            TaxClassChk = new System.Windows.Forms.CheckBox();
            ExpiryChk = new System.Windows.Forms.CheckBox();
            BatchChk = new System.Windows.Forms.CheckBox();
            RackChk = new System.Windows.Forms.CheckBox();
            ManufacurerChk = new System.Windows.Forms.CheckBox();
            CategoryChk = new System.Windows.Forms.CheckBox();
            UnitChk = new System.Windows.Forms.CheckBox();
            CheckBox1 = new System.Windows.Forms.CheckBox();
            Modechk = new System.Windows.Forms.CheckBox();
            BarcodeChk = new System.Windows.Forms.CheckBox();
            ItemCodeChk = new System.Windows.Forms.CheckBox();
            DefLangChk = new System.Windows.Forms.CheckBox();
            ItemNameChk = new System.Windows.Forms.CheckBox();
            WCostRateTextBox = new System.Windows.Forms.TextBox();
            RadioButton1 = new System.Windows.Forms.RadioButton();
            RadioButton2 = new System.Windows.Forms.RadioButton();
            Panel4 = new System.Windows.Forms.Panel();
            LinkLabel1 = new System.Windows.Forms.LinkLabel();
            Button35 = new System.Windows.Forms.Button();
            Panel1 = new System.Windows.Forms.Panel();
            chkmrp = new System.Windows.Forms.CheckBox();
            chkwholesale = new System.Windows.Forms.CheckBox();
            chkretail = new System.Windows.Forms.CheckBox();
            chkcost = new System.Windows.Forms.CheckBox();
            chkbarcode = new System.Windows.Forms.CheckBox();
            chkitmcode = new System.Windows.Forms.CheckBox();
            chkotherlang = new System.Windows.Forms.CheckBox();
            chkitem = new System.Windows.Forms.CheckBox();
            WSearchItemNameTextBox = new System.Windows.Forms.TextBox();
            WSearchDefLangTextBox = new System.Windows.Forms.TextBox();
            WSearchItemCodeTextBox = new System.Windows.Forms.TextBox();
            WSearchBarcodeTextBox = new System.Windows.Forms.TextBox();
            WSearchCostTextBox = new System.Windows.Forms.TextBox();
            WSearchRetailTextBox = new System.Windows.Forms.TextBox();
            WSearchWholeSaleTextBox = new System.Windows.Forms.TextBox();
            WSearchMRPTextBox = new System.Windows.Forms.TextBox();
            Button1 = new System.Windows.Forms.Button();
            AutoSalesPriceUpdateComboBox = new System.Windows.Forms.ComboBox();
            VcSettingSave = new System.Windows.Forms.Button();
            VcSettingDefault = new System.Windows.Forms.Button();
            Button76 = new System.Windows.Forms.Button();
            MinMaxPriceVouchersComboBox = new System.Windows.Forms.ComboBox();
            Button42 = new System.Windows.Forms.Button();
            Button43 = new System.Windows.Forms.Button();
            NegativeStockProcessComboBox = new System.Windows.Forms.ComboBox();
            EditRateComboBox = new System.Windows.Forms.ComboBox();
            Label2 = new System.Windows.Forms.Label();
            Button39 = new System.Windows.Forms.Button();
            Button40 = new System.Windows.Forms.Button();
            Button37 = new System.Windows.Forms.Button();
            Button38 = new System.Windows.Forms.Button();
            Button36 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            CostingComboBox = new System.Windows.Forms.ComboBox();
            ChaingeVCDateAndTimeComboBox = new System.Windows.Forms.ComboBox();
            ZeroValueVoucherProcessComboBox = new System.Windows.Forms.ComboBox();
            ItemDiscountAmtComboBox = new System.Windows.Forms.ComboBox();
            ItemDiscountPerComboBox = new System.Windows.Forms.ComboBox();
            BillDiscountComboBox = new System.Windows.Forms.ComboBox();
            LastVcNoBTextBox = new System.Windows.Forms.TextBox();
            Button74 = new System.Windows.Forms.Button();
            PrintSaveBtn = new System.Windows.Forms.Button();
            PrintDefaultBtn = new System.Windows.Forms.Button();
            Button64 = new System.Windows.Forms.Button();
            TandCTextBox = new System.Windows.Forms.TextBox();
            Button41 = new System.Windows.Forms.Button();
            PrintModeComboBox = new System.Windows.Forms.ComboBox();
            Label3 = new System.Windows.Forms.Label();
            Button48 = new System.Windows.Forms.Button();
            Button49 = new System.Windows.Forms.Button();
            Button50 = new System.Windows.Forms.Button();
            Button51 = new System.Windows.Forms.Button();
            Button45 = new System.Windows.Forms.Button();
            DefaultPrintTemplateComboBox = new System.Windows.Forms.ComboBox();
            VoucherHeadTextBox = new System.Windows.Forms.TextBox();
            VCToHeadTextBox = new System.Windows.Forms.TextBox();
            VCNoHeadTextBox = new System.Windows.Forms.TextBox();
            PrefixTextBox = new System.Windows.Forms.TextBox();
            Button3 = new System.Windows.Forms.Button();
            PriceListSelectionComboBox = new System.Windows.Forms.ComboBox();
            Button89 = new System.Windows.Forms.Button();
            DefaultSearchFocusComboBox = new System.Windows.Forms.ComboBox();
            DefTAXCatShortNoComboBox = new System.Windows.Forms.ComboBox();
            Button81 = new System.Windows.Forms.Button();
            VcDefSaveBtn = new System.Windows.Forms.Button();
            VcDefDefBtn = new System.Windows.Forms.Button();
            Button44 = new System.Windows.Forms.Button();
            DefaultItemSearchModeComboBox = new System.Windows.Forms.ComboBox();
            Button75 = new System.Windows.Forms.Button();
            DefaultStkLocationComboBox = new System.Windows.Forms.ComboBox();
            TaxCalcModeComboBox = new System.Windows.Forms.ComboBox();
            Button65 = new System.Windows.Forms.Button();
            Label4 = new System.Windows.Forms.Label();
            Button53 = new System.Windows.Forms.Button();
            Button52 = new System.Windows.Forms.Button();
            Button46 = new System.Windows.Forms.Button();
            DefMOPComboBox = new System.Windows.Forms.ComboBox();
            DefEmployeeComboBox = new System.Windows.Forms.ComboBox();
            DefPriceListComboBox = new System.Windows.Forms.ComboBox();
            ItemwisePrintSelectionTextBox = new System.Windows.Forms.TextBox();
            Button5 = new System.Windows.Forms.Button();
            SummarizeItemsOnBarcodeScanComboBox = new System.Windows.Forms.ComboBox();
            Button4 = new System.Windows.Forms.Button();
            ItemwisePrintSelectionComboBox = new System.Windows.Forms.ComboBox();
            Button6 = new System.Windows.Forms.Button();
            HoldTransactionComboBox = new System.Windows.Forms.ComboBox();
            VcSetIDLabel = new System.Windows.Forms.Label();
            VoucherTypeLabel = new System.Windows.Forms.Label();
            VoucherNameLabel = new System.Windows.Forms.Label();
            VoucherBranchLabel = new System.Windows.Forms.Label();
            ItemwisePrintSelectionLabel = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingNavigator).BeginInit();
            VoucherSettingTBLBindingNavigator.SuspendLayout();
            Panel2.SuspendLayout();
            Panel4.SuspendLayout();
            Panel1.SuspendLayout();
            SuspendLayout();
            // 
            // VcSetIDLabel
            // 
            VcSetIDLabel.AutoSize = true;
            VcSetIDLabel.Enabled = false;
            VcSetIDLabel.Location = new System.Drawing.Point(445, 719);
            VcSetIDLabel.Name = "VcSetIDLabel";
            VcSetIDLabel.Size = new System.Drawing.Size(18, 13);
            VcSetIDLabel.TabIndex = 0;
            VcSetIDLabel.Text = "ID";
            // 
            // VoucherTypeLabel
            // 
            VoucherTypeLabel.AutoSize = true;
            VoucherTypeLabel.Enabled = false;
            VoucherTypeLabel.Location = new System.Drawing.Point(389, 745);
            VoucherTypeLabel.Name = "VoucherTypeLabel";
            VoucherTypeLabel.Size = new System.Drawing.Size(74, 13);
            VoucherTypeLabel.TabIndex = 2;
            VoucherTypeLabel.Text = "Voucher Type";
            // 
            // VoucherNameLabel
            // 
            VoucherNameLabel.AutoSize = true;
            VoucherNameLabel.Enabled = false;
            VoucherNameLabel.Location = new System.Drawing.Point(941, 766);
            VoucherNameLabel.Name = "VoucherNameLabel";
            VoucherNameLabel.Size = new System.Drawing.Size(47, 13);
            VoucherNameLabel.TabIndex = 4;
            VoucherNameLabel.Text = "Voucher";
            // 
            // VoucherBranchLabel
            // 
            VoucherBranchLabel.AutoSize = true;
            VoucherBranchLabel.Enabled = false;
            VoucherBranchLabel.Location = new System.Drawing.Point(947, 792);
            VoucherBranchLabel.Name = "VoucherBranchLabel";
            VoucherBranchLabel.Size = new System.Drawing.Size(41, 13);
            VoucherBranchLabel.TabIndex = 8;
            VoucherBranchLabel.Text = "Branch";
            // 
            // ItemwisePrintSelectionLabel
            // 
            ItemwisePrintSelectionLabel.AutoSize = true;
            ItemwisePrintSelectionLabel.Location = new System.Drawing.Point(925, 434);
            ItemwisePrintSelectionLabel.Name = "ItemwisePrintSelectionLabel";
            ItemwisePrintSelectionLabel.Size = new System.Drawing.Size(122, 13);
            ItemwisePrintSelectionLabel.TabIndex = 422;
            ItemwisePrintSelectionLabel.Text = "Itemwise Print Selection:";
            // 
            // SerialNochk
            // 
            SerialNochk.AutoSize = true;
            SerialNochk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            SerialNochk.Location = new System.Drawing.Point(19, 10);
            SerialNochk.Name = "SerialNochk";
            SerialNochk.Size = new System.Drawing.Size(69, 17);
            SerialNochk.TabIndex = 355;
            SerialNochk.Text = "Serial No";
            SerialNochk.UseVisualStyleBackColor = false;
            // 
            // WUpdMRPAmtTextBox
            // 
            WUpdMRPAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUpdMRPAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUpdMRPAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUpdMRPAmt", true));
            WUpdMRPAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUpdMRPAmtTextBox.Location = new System.Drawing.Point(15, 993);
            WUpdMRPAmtTextBox.Name = "WUpdMRPAmtTextBox";
            WUpdMRPAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WUpdMRPAmtTextBox.TabIndex = 348;
            WUpdMRPAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // VoucherSettingTBLBindingSource
            // 
            VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            VoucherSettingTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // WUpdMRPPerTextBox
            // 
            WUpdMRPPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUpdMRPPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUpdMRPPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUpdMRPPer", true));
            WUpdMRPPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUpdMRPPerTextBox.Location = new System.Drawing.Point(15, 972);
            WUpdMRPPerTextBox.Name = "WUpdMRPPerTextBox";
            WUpdMRPPerTextBox.Size = new System.Drawing.Size(164, 22);
            WUpdMRPPerTextBox.TabIndex = 347;
            WUpdMRPPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WUpdWholesalePriceAmtTextBox
            // 
            WUpdWholesalePriceAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUpdWholesalePriceAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUpdWholesalePriceAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUpdWholesalePriceAmt", true));
            WUpdWholesalePriceAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUpdWholesalePriceAmtTextBox.Location = new System.Drawing.Point(15, 951);
            WUpdWholesalePriceAmtTextBox.Name = "WUpdWholesalePriceAmtTextBox";
            WUpdWholesalePriceAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WUpdWholesalePriceAmtTextBox.TabIndex = 346;
            WUpdWholesalePriceAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WUpdWholesalePricePerTextBox
            // 
            WUpdWholesalePricePerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUpdWholesalePricePerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUpdWholesalePricePerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUpdWholesalePricePer", true));
            WUpdWholesalePricePerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUpdWholesalePricePerTextBox.Location = new System.Drawing.Point(15, 930);
            WUpdWholesalePricePerTextBox.Name = "WUpdWholesalePricePerTextBox";
            WUpdWholesalePricePerTextBox.Size = new System.Drawing.Size(164, 22);
            WUpdWholesalePricePerTextBox.TabIndex = 345;
            WUpdWholesalePricePerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WUpdRetailPriceAmtTextBox
            // 
            WUpdRetailPriceAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUpdRetailPriceAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUpdRetailPriceAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUpdRetailPriceAmt", true));
            WUpdRetailPriceAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUpdRetailPriceAmtTextBox.Location = new System.Drawing.Point(15, 909);
            WUpdRetailPriceAmtTextBox.Name = "WUpdRetailPriceAmtTextBox";
            WUpdRetailPriceAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WUpdRetailPriceAmtTextBox.TabIndex = 344;
            WUpdRetailPriceAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WUpdRetailPricePerTextBox
            // 
            WUpdRetailPricePerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUpdRetailPricePerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUpdRetailPricePerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUpdRetailPricePer", true));
            WUpdRetailPricePerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUpdRetailPricePerTextBox.Location = new System.Drawing.Point(15, 888);
            WUpdRetailPricePerTextBox.Name = "WUpdRetailPricePerTextBox";
            WUpdRetailPricePerTextBox.Size = new System.Drawing.Size(164, 22);
            WUpdRetailPricePerTextBox.TabIndex = 343;
            WUpdRetailPricePerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // ColumnWidthSave
            // 
            ColumnWidthSave.BackColor = System.Drawing.Color.Teal;
            ColumnWidthSave.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            ColumnWidthSave.FlatAppearance.BorderSize = 0;
            ColumnWidthSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            ColumnWidthSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ColumnWidthSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ColumnWidthSave.ForeColor = System.Drawing.Color.White;
            ColumnWidthSave.Location = new System.Drawing.Point(1137, 664);
            ColumnWidthSave.Name = "ColumnWidthSave";
            ColumnWidthSave.Size = new System.Drawing.Size(171, 26);
            ColumnWidthSave.TabIndex = 342;
            ColumnWidthSave.Text = "Save";
            ColumnWidthSave.UseVisualStyleBackColor = false;
            // 
            // DefaultColumnWitdth
            // 
            DefaultColumnWitdth.BackColor = System.Drawing.Color.Teal;
            DefaultColumnWitdth.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            DefaultColumnWitdth.FlatAppearance.BorderSize = 0;
            DefaultColumnWitdth.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            DefaultColumnWitdth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            DefaultColumnWitdth.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            DefaultColumnWitdth.ForeColor = System.Drawing.Color.White;
            DefaultColumnWitdth.Location = new System.Drawing.Point(320, 657);
            DefaultColumnWitdth.Name = "DefaultColumnWitdth";
            DefaultColumnWitdth.Size = new System.Drawing.Size(82, 26);
            DefaultColumnWitdth.TabIndex = 340;
            DefaultColumnWitdth.Text = "Default";
            DefaultColumnWitdth.UseVisualStyleBackColor = false;
            // 
            // WCustomize3TextBox
            // 
            WCustomize3TextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCustomize3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCustomize3TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCustomize3", true));
            WCustomize3TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCustomize3TextBox.Location = new System.Drawing.Point(15, 867);
            WCustomize3TextBox.Name = "WCustomize3TextBox";
            WCustomize3TextBox.Size = new System.Drawing.Size(164, 22);
            WCustomize3TextBox.TabIndex = 140;
            WCustomize3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCustomize2TextBox
            // 
            WCustomize2TextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCustomize2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCustomize2TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCustomize2", true));
            WCustomize2TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCustomize2TextBox.Location = new System.Drawing.Point(15, 846);
            WCustomize2TextBox.Name = "WCustomize2TextBox";
            WCustomize2TextBox.Size = new System.Drawing.Size(164, 22);
            WCustomize2TextBox.TabIndex = 139;
            WCustomize2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCustomize1TextBox
            // 
            WCustomize1TextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCustomize1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCustomize1TextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCustomize1", true));
            WCustomize1TextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCustomize1TextBox.Location = new System.Drawing.Point(15, 825);
            WCustomize1TextBox.Name = "WCustomize1TextBox";
            WCustomize1TextBox.Size = new System.Drawing.Size(164, 22);
            WCustomize1TextBox.TabIndex = 138;
            WCustomize1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCountryOfOriginTextBox
            // 
            WCountryOfOriginTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCountryOfOriginTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCountryOfOriginTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCountryOfOrigin", true));
            WCountryOfOriginTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCountryOfOriginTextBox.Location = new System.Drawing.Point(15, 804);
            WCountryOfOriginTextBox.Name = "WCountryOfOriginTextBox";
            WCountryOfOriginTextBox.Size = new System.Drawing.Size(164, 22);
            WCountryOfOriginTextBox.TabIndex = 137;
            WCountryOfOriginTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WWarrantyTextBox
            // 
            WWarrantyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WWarrantyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WWarrantyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WWarranty", true));
            WWarrantyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WWarrantyTextBox.Location = new System.Drawing.Point(15, 783);
            WWarrantyTextBox.Name = "WWarrantyTextBox";
            WWarrantyTextBox.Size = new System.Drawing.Size(164, 22);
            WWarrantyTextBox.TabIndex = 136;
            WWarrantyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WPartyItemReferenceTextBox
            // 
            WPartyItemReferenceTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WPartyItemReferenceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WPartyItemReferenceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WPartyItemReference", true));
            WPartyItemReferenceTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WPartyItemReferenceTextBox.Location = new System.Drawing.Point(15, 762);
            WPartyItemReferenceTextBox.Name = "WPartyItemReferenceTextBox";
            WPartyItemReferenceTextBox.Size = new System.Drawing.Size(164, 22);
            WPartyItemReferenceTextBox.TabIndex = 135;
            WPartyItemReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WImportingReferenceTextBox
            // 
            WImportingReferenceTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WImportingReferenceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WImportingReferenceTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WImportingReference", true));
            WImportingReferenceTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WImportingReferenceTextBox.Location = new System.Drawing.Point(15, 741);
            WImportingReferenceTextBox.Name = "WImportingReferenceTextBox";
            WImportingReferenceTextBox.Size = new System.Drawing.Size(164, 22);
            WImportingReferenceTextBox.TabIndex = 134;
            WImportingReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WItemDescriptionTextBox
            // 
            WItemDescriptionTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WItemDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WItemDescriptionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WItemDescription", true));
            WItemDescriptionTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WItemDescriptionTextBox.Location = new System.Drawing.Point(15, 720);
            WItemDescriptionTextBox.Name = "WItemDescriptionTextBox";
            WItemDescriptionTextBox.Size = new System.Drawing.Size(164, 22);
            WItemDescriptionTextBox.TabIndex = 133;
            WItemDescriptionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSnoTextBox
            // 
            WSnoTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSnoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSnoTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSno", true));
            WSnoTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSnoTextBox.Location = new System.Drawing.Point(15, 7);
            WSnoTextBox.Name = "WSnoTextBox";
            WSnoTextBox.Size = new System.Drawing.Size(164, 22);
            WSnoTextBox.TabIndex = 7;
            WSnoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WItemTextBox
            // 
            WItemTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WItemTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WItemTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WItem", true));
            WItemTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WItemTextBox.Location = new System.Drawing.Point(15, 28);
            WItemTextBox.Name = "WItemTextBox";
            WItemTextBox.Size = new System.Drawing.Size(164, 22);
            WItemTextBox.TabIndex = 9;
            WItemTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WDefLangTextBox
            // 
            WDefLangTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WDefLangTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WDefLangTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDefLang", true));
            WDefLangTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WDefLangTextBox.Location = new System.Drawing.Point(15, 49);
            WDefLangTextBox.Name = "WDefLangTextBox";
            WDefLangTextBox.Size = new System.Drawing.Size(164, 22);
            WDefLangTextBox.TabIndex = 11;
            WDefLangTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WItemCodeTextBox
            // 
            WItemCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WItemCode", true));
            WItemCodeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WItemCodeTextBox.Location = new System.Drawing.Point(15, 70);
            WItemCodeTextBox.Name = "WItemCodeTextBox";
            WItemCodeTextBox.Size = new System.Drawing.Size(164, 22);
            WItemCodeTextBox.TabIndex = 13;
            WItemCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WBarCodeTextBox
            // 
            WBarCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WBarCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WBarCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WBarCode", true));
            WBarCodeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WBarCodeTextBox.Location = new System.Drawing.Point(15, 91);
            WBarCodeTextBox.Name = "WBarCodeTextBox";
            WBarCodeTextBox.Size = new System.Drawing.Size(164, 22);
            WBarCodeTextBox.TabIndex = 15;
            WBarCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WModeTextBox
            // 
            WModeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WModeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WModeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WMode", true));
            WModeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WModeTextBox.Location = new System.Drawing.Point(15, 112);
            WModeTextBox.Name = "WModeTextBox";
            WModeTextBox.Size = new System.Drawing.Size(164, 22);
            WModeTextBox.TabIndex = 17;
            WModeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WUnitTextBox
            // 
            WUnitTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WUnitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WUnitTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WUnit", true));
            WUnitTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WUnitTextBox.Location = new System.Drawing.Point(15, 133);
            WUnitTextBox.Name = "WUnitTextBox";
            WUnitTextBox.Size = new System.Drawing.Size(164, 22);
            WUnitTextBox.TabIndex = 19;
            WUnitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCategoryTextBox
            // 
            WCategoryTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCategoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCategoryTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCategory", true));
            WCategoryTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCategoryTextBox.Location = new System.Drawing.Point(15, 154);
            WCategoryTextBox.Name = "WCategoryTextBox";
            WCategoryTextBox.Size = new System.Drawing.Size(164, 22);
            WCategoryTextBox.TabIndex = 21;
            WCategoryTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WManufacurerTextBox
            // 
            WManufacurerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WManufacurerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WManufacurerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WManufacurer", true));
            WManufacurerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WManufacurerTextBox.Location = new System.Drawing.Point(15, 175);
            WManufacurerTextBox.Name = "WManufacurerTextBox";
            WManufacurerTextBox.Size = new System.Drawing.Size(164, 22);
            WManufacurerTextBox.TabIndex = 23;
            WManufacurerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WRackTextBox
            // 
            WRackTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WRackTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WRackTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WRack", true));
            WRackTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WRackTextBox.Location = new System.Drawing.Point(15, 196);
            WRackTextBox.Name = "WRackTextBox";
            WRackTextBox.Size = new System.Drawing.Size(164, 22);
            WRackTextBox.TabIndex = 25;
            WRackTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WBatchCodeTextBox
            // 
            WBatchCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WBatchCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WBatchCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WBatchCode", true));
            WBatchCodeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WBatchCodeTextBox.Location = new System.Drawing.Point(15, 217);
            WBatchCodeTextBox.Name = "WBatchCodeTextBox";
            WBatchCodeTextBox.Size = new System.Drawing.Size(164, 22);
            WBatchCodeTextBox.TabIndex = 27;
            WBatchCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WExpDateTextBox
            // 
            WExpDateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WExpDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WExpDateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WExpDate", true));
            WExpDateTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WExpDateTextBox.Location = new System.Drawing.Point(15, 238);
            WExpDateTextBox.Name = "WExpDateTextBox";
            WExpDateTextBox.Size = new System.Drawing.Size(164, 22);
            WExpDateTextBox.TabIndex = 29;
            WExpDateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WTaxClassTextBox
            // 
            WTaxClassTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WTaxClassTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WTaxClassTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxClass", true));
            WTaxClassTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WTaxClassTextBox.Location = new System.Drawing.Point(15, 259);
            WTaxClassTextBox.Name = "WTaxClassTextBox";
            WTaxClassTextBox.Size = new System.Drawing.Size(164, 22);
            WTaxClassTextBox.TabIndex = 31;
            WTaxClassTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WTaxPerTextBox
            // 
            WTaxPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WTaxPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WTaxPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxPer", true));
            WTaxPerTextBox.Enabled = false;
            WTaxPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WTaxPerTextBox.Location = new System.Drawing.Point(15, 280);
            WTaxPerTextBox.Name = "WTaxPerTextBox";
            WTaxPerTextBox.Size = new System.Drawing.Size(164, 22);
            WTaxPerTextBox.TabIndex = 33;
            WTaxPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WQtyTextBox
            // 
            WQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WQty", true));
            WQtyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WQtyTextBox.Location = new System.Drawing.Point(15, 301);
            WQtyTextBox.Name = "WQtyTextBox";
            WQtyTextBox.Size = new System.Drawing.Size(164, 22);
            WQtyTextBox.TabIndex = 35;
            WQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WRateTextBox
            // 
            WRateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WRateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WRateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WRate", true));
            WRateTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WRateTextBox.Location = new System.Drawing.Point(15, 322);
            WRateTextBox.Name = "WRateTextBox";
            WRateTextBox.Size = new System.Drawing.Size(164, 22);
            WRateTextBox.TabIndex = 37;
            WRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WDiscPerPerQtyTextBox
            // 
            WDiscPerPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WDiscPerPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WDiscPerPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDiscPerPerQty", true));
            WDiscPerPerQtyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WDiscPerPerQtyTextBox.Location = new System.Drawing.Point(15, 343);
            WDiscPerPerQtyTextBox.Name = "WDiscPerPerQtyTextBox";
            WDiscPerPerQtyTextBox.Size = new System.Drawing.Size(164, 22);
            WDiscPerPerQtyTextBox.TabIndex = 39;
            WDiscPerPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WDiscAmtPerQtyTextBox
            // 
            WDiscAmtPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WDiscAmtPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WDiscAmtPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDiscAmtPerQty", true));
            WDiscAmtPerQtyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WDiscAmtPerQtyTextBox.Location = new System.Drawing.Point(15, 364);
            WDiscAmtPerQtyTextBox.Name = "WDiscAmtPerQtyTextBox";
            WDiscAmtPerQtyTextBox.Size = new System.Drawing.Size(164, 22);
            WDiscAmtPerQtyTextBox.TabIndex = 41;
            WDiscAmtPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WTaxablePerQtyTextBox
            // 
            WTaxablePerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WTaxablePerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WTaxablePerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxablePerQty", true));
            WTaxablePerQtyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WTaxablePerQtyTextBox.Location = new System.Drawing.Point(15, 385);
            WTaxablePerQtyTextBox.Name = "WTaxablePerQtyTextBox";
            WTaxablePerQtyTextBox.Size = new System.Drawing.Size(164, 22);
            WTaxablePerQtyTextBox.TabIndex = 43;
            WTaxablePerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WTaxPerQtyTextBox
            // 
            WTaxPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WTaxPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WTaxPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxPerQty", true));
            WTaxPerQtyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WTaxPerQtyTextBox.Location = new System.Drawing.Point(15, 406);
            WTaxPerQtyTextBox.Name = "WTaxPerQtyTextBox";
            WTaxPerQtyTextBox.Size = new System.Drawing.Size(164, 22);
            WTaxPerQtyTextBox.TabIndex = 45;
            WTaxPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WWithTaxPerQtyTextBox
            // 
            WWithTaxPerQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WWithTaxPerQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WWithTaxPerQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WWithTaxPerQty", true));
            WWithTaxPerQtyTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WWithTaxPerQtyTextBox.Location = new System.Drawing.Point(15, 427);
            WWithTaxPerQtyTextBox.Name = "WWithTaxPerQtyTextBox";
            WWithTaxPerQtyTextBox.Size = new System.Drawing.Size(164, 22);
            WWithTaxPerQtyTextBox.TabIndex = 47;
            WWithTaxPerQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSGSTPerTextBox
            // 
            WSGSTPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSGSTPer", true));
            WSGSTPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSGSTPerTextBox.Location = new System.Drawing.Point(15, 448);
            WSGSTPerTextBox.Name = "WSGSTPerTextBox";
            WSGSTPerTextBox.Size = new System.Drawing.Size(164, 22);
            WSGSTPerTextBox.TabIndex = 49;
            WSGSTPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSGSTAmtTextBox
            // 
            WSGSTAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSGSTAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSGSTAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSGSTAmt", true));
            WSGSTAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSGSTAmtTextBox.Location = new System.Drawing.Point(15, 469);
            WSGSTAmtTextBox.Name = "WSGSTAmtTextBox";
            WSGSTAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WSGSTAmtTextBox.TabIndex = 51;
            WSGSTAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCGSTPerTextBox
            // 
            WCGSTPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCGSTPer", true));
            WCGSTPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCGSTPerTextBox.Location = new System.Drawing.Point(15, 490);
            WCGSTPerTextBox.Name = "WCGSTPerTextBox";
            WCGSTPerTextBox.Size = new System.Drawing.Size(164, 22);
            WCGSTPerTextBox.TabIndex = 53;
            WCGSTPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCGSTAmtTextBox
            // 
            WCGSTAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCGSTAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCGSTAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCGSTAmt", true));
            WCGSTAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCGSTAmtTextBox.Location = new System.Drawing.Point(15, 511);
            WCGSTAmtTextBox.Name = "WCGSTAmtTextBox";
            WCGSTAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WCGSTAmtTextBox.TabIndex = 55;
            WCGSTAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WIGSTPerTextBox
            // 
            WIGSTPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WIGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WIGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WIGSTPer", true));
            WIGSTPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WIGSTPerTextBox.Location = new System.Drawing.Point(15, 532);
            WIGSTPerTextBox.Name = "WIGSTPerTextBox";
            WIGSTPerTextBox.Size = new System.Drawing.Size(164, 22);
            WIGSTPerTextBox.TabIndex = 57;
            WIGSTPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WIGSTAmtTextBox
            // 
            WIGSTAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WIGSTAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WIGSTAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WIGSTAmt", true));
            WIGSTAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WIGSTAmtTextBox.Location = new System.Drawing.Point(15, 553);
            WIGSTAmtTextBox.Name = "WIGSTAmtTextBox";
            WIGSTAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WIGSTAmtTextBox.TabIndex = 59;
            WIGSTAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCESSPerTextBox
            // 
            WCESSPerTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCESSPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCESSPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCESSPer", true));
            WCESSPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCESSPerTextBox.Location = new System.Drawing.Point(15, 574);
            WCESSPerTextBox.Name = "WCESSPerTextBox";
            WCESSPerTextBox.Size = new System.Drawing.Size(164, 22);
            WCESSPerTextBox.TabIndex = 61;
            WCESSPerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCESSAmtTextBox
            // 
            WCESSAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCESSAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCESSAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCESSAmt", true));
            WCESSAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WCESSAmtTextBox.Location = new System.Drawing.Point(15, 594);
            WCESSAmtTextBox.Name = "WCESSAmtTextBox";
            WCESSAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WCESSAmtTextBox.TabIndex = 63;
            WCESSAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WGrandTotalTextBox
            // 
            WGrandTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WGrandTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WGrandTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WGrandTotal", true));
            WGrandTotalTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WGrandTotalTextBox.Location = new System.Drawing.Point(15, 615);
            WGrandTotalTextBox.Name = "WGrandTotalTextBox";
            WGrandTotalTextBox.Size = new System.Drawing.Size(164, 22);
            WGrandTotalTextBox.TabIndex = 65;
            WGrandTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WDiscTotalTextBox
            // 
            WDiscTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WDiscTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WDiscTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WDiscTotal", true));
            WDiscTotalTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WDiscTotalTextBox.Location = new System.Drawing.Point(15, 636);
            WDiscTotalTextBox.Name = "WDiscTotalTextBox";
            WDiscTotalTextBox.Size = new System.Drawing.Size(164, 22);
            WDiscTotalTextBox.TabIndex = 67;
            WDiscTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WTaxableTotalTextBox
            // 
            WTaxableTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WTaxableTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WTaxableTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxableTotal", true));
            WTaxableTotalTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WTaxableTotalTextBox.Location = new System.Drawing.Point(15, 657);
            WTaxableTotalTextBox.Name = "WTaxableTotalTextBox";
            WTaxableTotalTextBox.Size = new System.Drawing.Size(164, 22);
            WTaxableTotalTextBox.TabIndex = 69;
            WTaxableTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WTaxTotalTextBox
            // 
            WTaxTotalTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WTaxTotalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WTaxTotalTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WTaxTotal", true));
            WTaxTotalTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WTaxTotalTextBox.Location = new System.Drawing.Point(15, 678);
            WTaxTotalTextBox.Name = "WTaxTotalTextBox";
            WTaxTotalTextBox.Size = new System.Drawing.Size(164, 22);
            WTaxTotalTextBox.TabIndex = 71;
            WTaxTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WNetAmtTextBox
            // 
            WNetAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WNetAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WNetAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WNetAmt", true));
            WNetAmtTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WNetAmtTextBox.Location = new System.Drawing.Point(15, 699);
            WNetAmtTextBox.Name = "WNetAmtTextBox";
            WNetAmtTextBox.Size = new System.Drawing.Size(164, 22);
            WNetAmtTextBox.TabIndex = 73;
            WNetAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // VcSetIDTextBox
            // 
            VcSetIDTextBox.BackColor = System.Drawing.SystemColors.Control;
            VcSetIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VcSetID", true));
            VcSetIDTextBox.Enabled = false;
            VcSetIDTextBox.Location = new System.Drawing.Point(258, 716);
            VcSetIDTextBox.Name = "VcSetIDTextBox";
            VcSetIDTextBox.Size = new System.Drawing.Size(247, 20);
            VcSetIDTextBox.TabIndex = 1;
            // 
            // VoucherTypeTextBox
            // 
            VoucherTypeTextBox.BackColor = System.Drawing.SystemColors.Control;
            VoucherTypeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VoucherType", true));
            VoucherTypeTextBox.Enabled = false;
            VoucherTypeTextBox.Location = new System.Drawing.Point(258, 742);
            VoucherTypeTextBox.Name = "VoucherTypeTextBox";
            VoucherTypeTextBox.Size = new System.Drawing.Size(247, 20);
            VoucherTypeTextBox.TabIndex = 3;
            // 
            // VoucherNameTextBox
            // 
            VoucherNameTextBox.BackColor = System.Drawing.SystemColors.Control;
            VoucherNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VoucherName", true));
            VoucherNameTextBox.Enabled = false;
            VoucherNameTextBox.Location = new System.Drawing.Point(743, 763);
            VoucherNameTextBox.Name = "VoucherNameTextBox";
            VoucherNameTextBox.Size = new System.Drawing.Size(247, 20);
            VoucherNameTextBox.TabIndex = 5;
            // 
            // VoucherSettingTBLTableAdapter
            // 
            VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.AccountGroupHeadTableAdapter = null;
            TableAdapterManager.AccountUndersTblTableAdapter = null;
            TableAdapterManager.AccTBtblTableAdapter = null;
            TableAdapterManager.ActivityMonitor2TableAdapter = null;
            TableAdapterManager.AlternativeItemsTableAdapter = null;
            TableAdapterManager.AreaPartyTBLTableAdapter = null;
            TableAdapterManager.AttachDocTblTableAdapter = null;
            TableAdapterManager.BackupDataSetBeforeUpdate = false;
            TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
            TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
            TableAdapterManager.BarcodeImageTblTableAdapter = null;
            TableAdapterManager.BatchAutoGenTableAdapter = null;
            TableAdapterManager.BatchHeadTableAdapter = null;
            TableAdapterManager.BranchHeadTblTableAdapter = null;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.ChartOfAccountsTableAdapter = null;
            TableAdapterManager.CLTraItmRptTableAdapter = null;
            TableAdapterManager.CLTraSingleRptTableAdapter = null;
            TableAdapterManager.CompanyTBLTableAdapter = null;
            TableAdapterManager.CounterClossingTableAdapter = null;
            TableAdapterManager.CounterTrSummaryTableAdapter = null;
            TableAdapterManager.CounterUserLoginTableAdapter = null;
            TableAdapterManager.CountryListTBLTableAdapter = null;
            TableAdapterManager.CurrencyHeadTableAdapter = null;
            TableAdapterManager.CusTAndCTableAdapter = null;
            TableAdapterManager.DataEntryUpdTableAdapter = null;
            TableAdapterManager.DaySummaryCategoryTableAdapter = null;
            TableAdapterManager.DaySummaryItemTableAdapter = null;
            TableAdapterManager.DBverTBLTableAdapter = null;
            TableAdapterManager.ERGTableAdapter = null;
            TableAdapterManager.FinancialYearTBLTableAdapter = null;
            TableAdapterManager.FTP_TblTableAdapter = null;
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemAddonsTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
            TableAdapterManager.KOTStatusTBLTableAdapter = null;
            TableAdapterManager.LedgerAllMainTableAdapter = null;
            TableAdapterManager.LedgerHeadTblTableAdapter = null;
            TableAdapterManager.LedgerMainTBLTableAdapter = null;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.MOPBankSummaryTableAdapter = null;
            TableAdapterManager.MOPCreditSummaryTableAdapter = null;
            TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
            TableAdapterManager.MOPSummaryTableAdapter = null;
            TableAdapterManager.MOPUserSummaryTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.OrderMgmtTableAdapter = null;
            TableAdapterManager.OrderTBLTableAdapter = null;
            TableAdapterManager.PandLAccountTableAdapter = null;
            TableAdapterManager.PandLVerticalTBLTableAdapter = null;
            TableAdapterManager.PartyDataTableAdapter = null;
            TableAdapterManager.PayRollTableAdapter = null;
            TableAdapterManager.PhysicalInventoryRegisterTableAdapter = null;
            TableAdapterManager.PRAttendanceTBLTableAdapter = null;
            TableAdapterManager.PREmployeeTBLTableAdapter = null;
            TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            TableAdapterManager.ProjectHeadTableAdapter = null;
            TableAdapterManager.ProjectItemHeadTableAdapter = null;
            TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
            TableAdapterManager.RackHeadTblTableAdapter = null;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SectionsTBLTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.ShiftsTableAdapter = null;
            TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StkRptWidthRpTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.StockOrderRequestTableAdapter = null;
            TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
            TableAdapterManager.SummariseSingleRptTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TradingAccountTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = VoucherSettingTBLTableAdapter;
            TableAdapterManager.WIPStagesTableAdapter = null;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // VoucherSettingTBLBindingNavigator
            // 
            VoucherSettingTBLBindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            VoucherSettingTBLBindingNavigator.BindingSource = VoucherSettingTBLBindingSource;
            VoucherSettingTBLBindingNavigator.CountItem = BindingNavigatorCountItem;
            VoucherSettingTBLBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            VoucherSettingTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, VoucherSettingTBLBindingNavigatorSaveItem });
            VoucherSettingTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            VoucherSettingTBLBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            VoucherSettingTBLBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            VoucherSettingTBLBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            VoucherSettingTBLBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator";
            VoucherSettingTBLBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            VoucherSettingTBLBindingNavigator.Size = new System.Drawing.Size(705, 25);
            VoucherSettingTBLBindingNavigator.TabIndex = 1;
            VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1";
            VoucherSettingTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // BindingNavigatorCountItem
            // 
            BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
            BindingNavigatorCountItem.Text = "of {0}";
            BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            BindingNavigatorPositionItem.AccessibleName = "Position";
            BindingNavigatorPositionItem.AutoSize = false;
            BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
            BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
            BindingNavigatorPositionItem.Text = "0";
            BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
            BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            // 
            // VoucherSettingTBLBindingNavigatorSaveItem
            // 
            VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            VoucherSettingTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image");
            VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem";
            VoucherSettingTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // VoucherBranchTextBox
            // 
            VoucherBranchTextBox.BackColor = System.Drawing.SystemColors.Control;
            VoucherBranchTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherBranch", true));
            VoucherBranchTextBox.Enabled = false;
            VoucherBranchTextBox.Location = new System.Drawing.Point(743, 789);
            VoucherBranchTextBox.Name = "VoucherBranchTextBox";
            VoucherBranchTextBox.Size = new System.Drawing.Size(247, 20);
            VoucherBranchTextBox.TabIndex = 9;
            // 
            // Panel2
            // 
            Panel2.AutoScroll = true;
            Panel2.Controls.Add(LastCostChk);
            Panel2.Controls.Add(AvgCostChk);
            Panel2.Controls.Add(LandingCostChk);
            Panel2.Controls.Add(WLastCostTextBox);
            Panel2.Controls.Add(WAverageCostTextBox);
            Panel2.Controls.Add(WLandingCostTextBox);
            Panel2.Controls.Add(PictureChk);
            Panel2.Controls.Add(WPictureTextBox);
            Panel2.Controls.Add(StockLocChk);
            Panel2.Controls.Add(WStockLocationTextBox);
            Panel2.Controls.Add(LineDiscChk);
            Panel2.Controls.Add(WLineDescriptionTextBox);
            Panel2.Controls.Add(EmployeeChk);
            Panel2.Controls.Add(CostPlusTaxChk);
            Panel2.Controls.Add(WEmployeeTextBox);
            Panel2.Controls.Add(WCostPlusTaxTextBox);
            Panel2.Controls.Add(freeamtchk);
            Panel2.Controls.Add(freeqtychk);
            Panel2.Controls.Add(WFreeAmtTextBox);
            Panel2.Controls.Add(WFreeQtyTextBox);
            Panel2.Controls.Add(Label1);
            Panel2.Controls.Add(CostPriceChk);
            Panel2.Controls.Add(mrpchk);
            Panel2.Controls.Add(mrpper);
            Panel2.Controls.Add(wholesaleamtchk);
            Panel2.Controls.Add(whperchk);
            Panel2.Controls.Add(retailamtchk);
            Panel2.Controls.Add(Retailperchk);
            Panel2.Controls.Add(custom3chk);
            Panel2.Controls.Add(custom2chk);
            Panel2.Controls.Add(custom1chk);
            Panel2.Controls.Add(contryoforiginchk);
            Panel2.Controls.Add(waranntychk);
            Panel2.Controls.Add(partyitemrefchk);
            Panel2.Controls.Add(importingrefchk);
            Panel2.Controls.Add(itemdeschk);
            Panel2.Controls.Add(totalinclchk);
            Panel2.Controls.Add(taxchk);
            Panel2.Controls.Add(totaltaxablechk);
            Panel2.Controls.Add(totaldischk);
            Panel2.Controls.Add(totexclchk);
            Panel2.Controls.Add(CessAmtchk);
            Panel2.Controls.Add(cessperchk);
            Panel2.Controls.Add(igistamtchk);
            Panel2.Controls.Add(IGSTperchk);
            Panel2.Controls.Add(CGSTAmtChk);
            Panel2.Controls.Add(CGSTPerchk);
            Panel2.Controls.Add(SGSTAmtchk);
            Panel2.Controls.Add(SGSTPerchk);
            Panel2.Controls.Add(NetRateChk);
            Panel2.Controls.Add(TaxAmtChk);
            Panel2.Controls.Add(TaxableChk);
            Panel2.Controls.Add(DiscountAmtChk);
            Panel2.Controls.Add(DiscountPerChk);
            Panel2.Controls.Add(RateChk);
            Panel2.Controls.Add(QtyChk);
            Panel2.Controls.Add(TaxClassChk);
            Panel2.Controls.Add(ExpiryChk);
            Panel2.Controls.Add(BatchChk);
            Panel2.Controls.Add(RackChk);
            Panel2.Controls.Add(ManufacurerChk);
            Panel2.Controls.Add(CategoryChk);
            Panel2.Controls.Add(UnitChk);
            Panel2.Controls.Add(CheckBox1);
            Panel2.Controls.Add(Modechk);
            Panel2.Controls.Add(BarcodeChk);
            Panel2.Controls.Add(ItemCodeChk);
            Panel2.Controls.Add(DefLangChk);
            Panel2.Controls.Add(WDiscAmtPerQtyTextBox);
            Panel2.Controls.Add(ItemNameChk);
            Panel2.Controls.Add(WUpdMRPAmtTextBox);
            Panel2.Controls.Add(SerialNochk);
            Panel2.Controls.Add(WUpdMRPPerTextBox);
            Panel2.Controls.Add(WDiscPerPerQtyTextBox);
            Panel2.Controls.Add(WUpdWholesalePriceAmtTextBox);
            Panel2.Controls.Add(WDefLangTextBox);
            Panel2.Controls.Add(WUpdWholesalePricePerTextBox);
            Panel2.Controls.Add(WSnoTextBox);
            Panel2.Controls.Add(WUpdRetailPriceAmtTextBox);
            Panel2.Controls.Add(WRateTextBox);
            Panel2.Controls.Add(WUpdRetailPricePerTextBox);
            Panel2.Controls.Add(WDiscTotalTextBox);
            Panel2.Controls.Add(WItemTextBox);
            Panel2.Controls.Add(WItemCodeTextBox);
            Panel2.Controls.Add(WQtyTextBox);
            Panel2.Controls.Add(WBarCodeTextBox);
            Panel2.Controls.Add(WModeTextBox);
            Panel2.Controls.Add(WTaxPerTextBox);
            Panel2.Controls.Add(WUnitTextBox);
            Panel2.Controls.Add(WCategoryTextBox);
            Panel2.Controls.Add(WCustomize3TextBox);
            Panel2.Controls.Add(WTaxClassTextBox);
            Panel2.Controls.Add(WCustomize2TextBox);
            Panel2.Controls.Add(WManufacurerTextBox);
            Panel2.Controls.Add(WRackTextBox);
            Panel2.Controls.Add(WCustomize1TextBox);
            Panel2.Controls.Add(WExpDateTextBox);
            Panel2.Controls.Add(WBatchCodeTextBox);
            Panel2.Controls.Add(WCountryOfOriginTextBox);
            Panel2.Controls.Add(WTaxablePerQtyTextBox);
            Panel2.Controls.Add(WTaxPerQtyTextBox);
            Panel2.Controls.Add(WWarrantyTextBox);
            Panel2.Controls.Add(WWithTaxPerQtyTextBox);
            Panel2.Controls.Add(WSGSTPerTextBox);
            Panel2.Controls.Add(WPartyItemReferenceTextBox);
            Panel2.Controls.Add(WSGSTAmtTextBox);
            Panel2.Controls.Add(WCGSTPerTextBox);
            Panel2.Controls.Add(WCGSTAmtTextBox);
            Panel2.Controls.Add(WIGSTPerTextBox);
            Panel2.Controls.Add(WIGSTAmtTextBox);
            Panel2.Controls.Add(WCESSPerTextBox);
            Panel2.Controls.Add(WCESSAmtTextBox);
            Panel2.Controls.Add(WImportingReferenceTextBox);
            Panel2.Controls.Add(WGrandTotalTextBox);
            Panel2.Controls.Add(WTaxableTotalTextBox);
            Panel2.Controls.Add(WItemDescriptionTextBox);
            Panel2.Controls.Add(WTaxTotalTextBox);
            Panel2.Controls.Add(WNetAmtTextBox);
            Panel2.Controls.Add(WCostRateTextBox);
            Panel2.Location = new System.Drawing.Point(240, 63);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(248, 609);
            Panel2.TabIndex = 356;
            // 
            // LastCostChk
            // 
            LastCostChk.AutoSize = true;
            LastCostChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            LastCostChk.Location = new System.Drawing.Point(19, 1208);
            LastCostChk.Name = "LastCostChk";
            LastCostChk.Size = new System.Drawing.Size(70, 17);
            LastCostChk.TabIndex = 438;
            LastCostChk.Text = "Last Cost";
            LastCostChk.UseVisualStyleBackColor = false;
            // 
            // AvgCostChk
            // 
            AvgCostChk.AutoSize = true;
            AvgCostChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            AvgCostChk.Location = new System.Drawing.Point(19, 1189);
            AvgCostChk.Name = "AvgCostChk";
            AvgCostChk.Size = new System.Drawing.Size(69, 17);
            AvgCostChk.TabIndex = 437;
            AvgCostChk.Text = "Avg Cost";
            AvgCostChk.UseVisualStyleBackColor = false;
            // 
            // LandingCostChk
            // 
            LandingCostChk.AutoSize = true;
            LandingCostChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            LandingCostChk.Location = new System.Drawing.Point(19, 1170);
            LandingCostChk.Name = "LandingCostChk";
            LandingCostChk.Size = new System.Drawing.Size(88, 17);
            LandingCostChk.TabIndex = 436;
            LandingCostChk.Text = "Landing Cost";
            LandingCostChk.UseVisualStyleBackColor = false;
            // 
            // WLastCostTextBox
            // 
            WLastCostTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WLastCostTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WLastCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WLastCost", true));
            WLastCostTextBox.Location = new System.Drawing.Point(15, 1206);
            WLastCostTextBox.Name = "WLastCostTextBox";
            WLastCostTextBox.Size = new System.Drawing.Size(164, 20);
            WLastCostTextBox.TabIndex = 435;
            WLastCostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WAverageCostTextBox
            // 
            WAverageCostTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WAverageCostTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WAverageCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WAverageCost", true));
            WAverageCostTextBox.Location = new System.Drawing.Point(15, 1187);
            WAverageCostTextBox.Name = "WAverageCostTextBox";
            WAverageCostTextBox.Size = new System.Drawing.Size(164, 20);
            WAverageCostTextBox.TabIndex = 434;
            WAverageCostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WLandingCostTextBox
            // 
            WLandingCostTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WLandingCostTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WLandingCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WLandingCost", true));
            WLandingCostTextBox.Location = new System.Drawing.Point(15, 1168);
            WLandingCostTextBox.Name = "WLandingCostTextBox";
            WLandingCostTextBox.Size = new System.Drawing.Size(164, 20);
            WLandingCostTextBox.TabIndex = 433;
            WLandingCostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // PictureChk
            // 
            PictureChk.AutoSize = true;
            PictureChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            PictureChk.Location = new System.Drawing.Point(19, 1151);
            PictureChk.Name = "PictureChk";
            PictureChk.Size = new System.Drawing.Size(59, 17);
            PictureChk.TabIndex = 432;
            PictureChk.Text = "Picture";
            PictureChk.UseVisualStyleBackColor = false;
            // 
            // WPictureTextBox
            // 
            WPictureTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WPictureTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WPictureTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WPicture", true));
            WPictureTextBox.Location = new System.Drawing.Point(15, 1149);
            WPictureTextBox.Name = "WPictureTextBox";
            WPictureTextBox.Size = new System.Drawing.Size(164, 20);
            WPictureTextBox.TabIndex = 431;
            WPictureTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // StockLocChk
            // 
            StockLocChk.AutoSize = true;
            StockLocChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            StockLocChk.Location = new System.Drawing.Point(19, 1132);
            StockLocChk.Name = "StockLocChk";
            StockLocChk.Size = new System.Drawing.Size(98, 17);
            StockLocChk.TabIndex = 430;
            StockLocChk.Text = "Stock Location";
            StockLocChk.UseVisualStyleBackColor = false;
            // 
            // WStockLocationTextBox
            // 
            WStockLocationTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WStockLocationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WStockLocationTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WStockLocation", true));
            WStockLocationTextBox.Location = new System.Drawing.Point(15, 1130);
            WStockLocationTextBox.Name = "WStockLocationTextBox";
            WStockLocationTextBox.Size = new System.Drawing.Size(164, 20);
            WStockLocationTextBox.TabIndex = 430;
            WStockLocationTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // LineDiscChk
            // 
            LineDiscChk.AutoSize = true;
            LineDiscChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            LineDiscChk.Location = new System.Drawing.Point(19, 1113);
            LineDiscChk.Name = "LineDiscChk";
            LineDiscChk.Size = new System.Drawing.Size(107, 17);
            LineDiscChk.TabIndex = 426;
            LineDiscChk.Text = "Note/IMEI/Serial";
            LineDiscChk.UseVisualStyleBackColor = false;
            // 
            // WLineDescriptionTextBox
            // 
            WLineDescriptionTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WLineDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WLineDescriptionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WLineDescription", true));
            WLineDescriptionTextBox.Location = new System.Drawing.Point(15, 1111);
            WLineDescriptionTextBox.Name = "WLineDescriptionTextBox";
            WLineDescriptionTextBox.Size = new System.Drawing.Size(164, 20);
            WLineDescriptionTextBox.TabIndex = 425;
            WLineDescriptionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // EmployeeChk
            // 
            EmployeeChk.AutoSize = true;
            EmployeeChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            EmployeeChk.Location = new System.Drawing.Point(19, 1094);
            EmployeeChk.Name = "EmployeeChk";
            EmployeeChk.Size = new System.Drawing.Size(72, 17);
            EmployeeChk.TabIndex = 424;
            EmployeeChk.Text = "Employee";
            EmployeeChk.UseVisualStyleBackColor = false;
            // 
            // CostPlusTaxChk
            // 
            CostPlusTaxChk.AutoSize = true;
            CostPlusTaxChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CostPlusTaxChk.Location = new System.Drawing.Point(19, 1075);
            CostPlusTaxChk.Name = "CostPlusTaxChk";
            CostPlusTaxChk.Size = new System.Drawing.Size(80, 17);
            CostPlusTaxChk.TabIndex = 423;
            CostPlusTaxChk.Text = "Cost + TAX";
            CostPlusTaxChk.UseVisualStyleBackColor = false;
            // 
            // WEmployeeTextBox
            // 
            WEmployeeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WEmployeeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WEmployeeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WEmployee", true));
            WEmployeeTextBox.Location = new System.Drawing.Point(15, 1092);
            WEmployeeTextBox.Name = "WEmployeeTextBox";
            WEmployeeTextBox.Size = new System.Drawing.Size(164, 20);
            WEmployeeTextBox.TabIndex = 424;
            WEmployeeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WCostPlusTaxTextBox
            // 
            WCostPlusTaxTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCostPlusTaxTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCostPlusTaxTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCostPlusTax", true));
            WCostPlusTaxTextBox.Location = new System.Drawing.Point(15, 1073);
            WCostPlusTaxTextBox.Name = "WCostPlusTaxTextBox";
            WCostPlusTaxTextBox.Size = new System.Drawing.Size(164, 20);
            WCostPlusTaxTextBox.TabIndex = 423;
            WCostPlusTaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // freeamtchk
            // 
            freeamtchk.AutoSize = true;
            freeamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            freeamtchk.Location = new System.Drawing.Point(19, 1056);
            freeamtchk.Name = "freeamtchk";
            freeamtchk.Size = new System.Drawing.Size(68, 17);
            freeamtchk.TabIndex = 410;
            freeamtchk.Text = "Free Amt";
            freeamtchk.UseVisualStyleBackColor = false;
            // 
            // freeqtychk
            // 
            freeqtychk.AutoSize = true;
            freeqtychk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            freeqtychk.Location = new System.Drawing.Point(19, 1037);
            freeqtychk.Name = "freeqtychk";
            freeqtychk.Size = new System.Drawing.Size(66, 17);
            freeqtychk.TabIndex = 409;
            freeqtychk.Text = "Free Qty";
            freeqtychk.UseVisualStyleBackColor = false;
            // 
            // WFreeAmtTextBox
            // 
            WFreeAmtTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WFreeAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WFreeAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WFreeAmt", true));
            WFreeAmtTextBox.Location = new System.Drawing.Point(15, 1054);
            WFreeAmtTextBox.Name = "WFreeAmtTextBox";
            WFreeAmtTextBox.Size = new System.Drawing.Size(164, 20);
            WFreeAmtTextBox.TabIndex = 408;
            WFreeAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WFreeQtyTextBox
            // 
            WFreeQtyTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WFreeQtyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WFreeQtyTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WFreeQty", true));
            WFreeQtyTextBox.Location = new System.Drawing.Point(15, 1035);
            WFreeQtyTextBox.Name = "WFreeQtyTextBox";
            WFreeQtyTextBox.Size = new System.Drawing.Size(164, 20);
            WFreeQtyTextBox.TabIndex = 407;
            WFreeQtyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(16, 1377);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(16, 13);
            Label1.TabIndex = 376;
            Label1.Text = "---";
            // 
            // CostPriceChk
            // 
            CostPriceChk.AutoSize = true;
            CostPriceChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CostPriceChk.Location = new System.Drawing.Point(19, 1017);
            CostPriceChk.Name = "CostPriceChk";
            CostPriceChk.Size = new System.Drawing.Size(74, 17);
            CostPriceChk.TabIndex = 406;
            CostPriceChk.Text = "Cost Price";
            CostPriceChk.UseVisualStyleBackColor = false;
            // 
            // mrpchk
            // 
            mrpchk.AutoSize = true;
            mrpchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            mrpchk.Location = new System.Drawing.Point(19, 997);
            mrpchk.Name = "mrpchk";
            mrpchk.Size = new System.Drawing.Size(71, 17);
            mrpchk.TabIndex = 405;
            mrpchk.Text = "MRP Amt";
            mrpchk.UseVisualStyleBackColor = false;
            // 
            // mrpper
            // 
            mrpper.AutoSize = true;
            mrpper.BackColor = System.Drawing.SystemColors.ActiveCaption;
            mrpper.Location = new System.Drawing.Point(19, 976);
            mrpper.Name = "mrpper";
            mrpper.Size = new System.Drawing.Size(61, 17);
            mrpper.TabIndex = 404;
            mrpper.Text = "MRP %";
            mrpper.UseVisualStyleBackColor = false;
            // 
            // wholesaleamtchk
            // 
            wholesaleamtchk.AutoSize = true;
            wholesaleamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            wholesaleamtchk.Location = new System.Drawing.Point(19, 955);
            wholesaleamtchk.Name = "wholesaleamtchk";
            wholesaleamtchk.Size = new System.Drawing.Size(124, 17);
            wholesaleamtchk.TabIndex = 403;
            wholesaleamtchk.Text = "Wholesale Price Amt";
            wholesaleamtchk.UseVisualStyleBackColor = false;
            // 
            // whperchk
            // 
            whperchk.AutoSize = true;
            whperchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            whperchk.Location = new System.Drawing.Point(19, 934);
            whperchk.Name = "whperchk";
            whperchk.Size = new System.Drawing.Size(114, 17);
            whperchk.TabIndex = 402;
            whperchk.Text = "Wholesale Price %";
            whperchk.UseVisualStyleBackColor = false;
            // 
            // retailamtchk
            // 
            retailamtchk.AutoSize = true;
            retailamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            retailamtchk.Location = new System.Drawing.Point(19, 913);
            retailamtchk.Name = "retailamtchk";
            retailamtchk.Size = new System.Drawing.Size(101, 17);
            retailamtchk.TabIndex = 401;
            retailamtchk.Text = "Retail Price Amt";
            retailamtchk.UseVisualStyleBackColor = false;
            // 
            // Retailperchk
            // 
            Retailperchk.AutoSize = true;
            Retailperchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            Retailperchk.Location = new System.Drawing.Point(19, 892);
            Retailperchk.Name = "Retailperchk";
            Retailperchk.Size = new System.Drawing.Size(91, 17);
            Retailperchk.TabIndex = 400;
            Retailperchk.Text = "Retail Price %";
            Retailperchk.UseVisualStyleBackColor = false;
            // 
            // custom3chk
            // 
            custom3chk.AutoSize = true;
            custom3chk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            custom3chk.Location = new System.Drawing.Point(19, 871);
            custom3chk.Name = "custom3chk";
            custom3chk.Size = new System.Drawing.Size(83, 17);
            custom3chk.TabIndex = 399;
            custom3chk.Text = "Customize 3";
            custom3chk.UseVisualStyleBackColor = false;
            // 
            // custom2chk
            // 
            custom2chk.AutoSize = true;
            custom2chk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            custom2chk.Location = new System.Drawing.Point(19, 850);
            custom2chk.Name = "custom2chk";
            custom2chk.Size = new System.Drawing.Size(83, 17);
            custom2chk.TabIndex = 398;
            custom2chk.Text = "Customize 2";
            custom2chk.UseVisualStyleBackColor = false;
            // 
            // custom1chk
            // 
            custom1chk.AutoSize = true;
            custom1chk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            custom1chk.Location = new System.Drawing.Point(19, 829);
            custom1chk.Name = "custom1chk";
            custom1chk.Size = new System.Drawing.Size(83, 17);
            custom1chk.TabIndex = 397;
            custom1chk.Text = "Customize 1";
            custom1chk.UseVisualStyleBackColor = false;
            // 
            // contryoforiginchk
            // 
            contryoforiginchk.AutoSize = true;
            contryoforiginchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            contryoforiginchk.Location = new System.Drawing.Point(19, 808);
            contryoforiginchk.Name = "contryoforiginchk";
            contryoforiginchk.Size = new System.Drawing.Size(98, 17);
            contryoforiginchk.TabIndex = 396;
            contryoforiginchk.Text = "Contry of Origin";
            contryoforiginchk.UseVisualStyleBackColor = false;
            // 
            // waranntychk
            // 
            waranntychk.AutoSize = true;
            waranntychk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            waranntychk.Location = new System.Drawing.Point(19, 787);
            waranntychk.Name = "waranntychk";
            waranntychk.Size = new System.Drawing.Size(69, 17);
            waranntychk.TabIndex = 395;
            waranntychk.Text = "Warranty";
            waranntychk.UseVisualStyleBackColor = false;
            // 
            // partyitemrefchk
            // 
            partyitemrefchk.AutoSize = true;
            partyitemrefchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            partyitemrefchk.Location = new System.Drawing.Point(19, 766);
            partyitemrefchk.Name = "partyitemrefchk";
            partyitemrefchk.Size = new System.Drawing.Size(93, 17);
            partyitemrefchk.TabIndex = 394;
            partyitemrefchk.Text = "Party Item Ref";
            partyitemrefchk.UseVisualStyleBackColor = false;
            // 
            // importingrefchk
            // 
            importingrefchk.AutoSize = true;
            importingrefchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            importingrefchk.Location = new System.Drawing.Point(19, 745);
            importingrefchk.Name = "importingrefchk";
            importingrefchk.Size = new System.Drawing.Size(89, 17);
            importingrefchk.TabIndex = 393;
            importingrefchk.Text = "Importing Ref";
            importingrefchk.UseVisualStyleBackColor = false;
            // 
            // itemdeschk
            // 
            itemdeschk.AutoSize = true;
            itemdeschk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            itemdeschk.Location = new System.Drawing.Point(19, 723);
            itemdeschk.Name = "itemdeschk";
            itemdeschk.Size = new System.Drawing.Size(102, 17);
            itemdeschk.TabIndex = 392;
            itemdeschk.Text = "Item Description";
            itemdeschk.UseVisualStyleBackColor = false;
            // 
            // totalinclchk
            // 
            totalinclchk.AutoSize = true;
            totalinclchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            totalinclchk.Location = new System.Drawing.Point(19, 702);
            totalinclchk.Name = "totalinclchk";
            totalinclchk.Size = new System.Drawing.Size(91, 17);
            totalinclchk.TabIndex = 391;
            totalinclchk.Text = "Total Incl Tax";
            totalinclchk.UseVisualStyleBackColor = false;
            // 
            // taxchk
            // 
            taxchk.AutoSize = true;
            taxchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            taxchk.Location = new System.Drawing.Point(19, 681);
            taxchk.Name = "taxchk";
            taxchk.Size = new System.Drawing.Size(71, 17);
            taxchk.TabIndex = 390;
            taxchk.Text = "Tax Total";
            taxchk.UseVisualStyleBackColor = false;
            // 
            // totaltaxablechk
            // 
            totaltaxablechk.AutoSize = true;
            totaltaxablechk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            totaltaxablechk.Location = new System.Drawing.Point(19, 660);
            totaltaxablechk.Name = "totaltaxablechk";
            totaltaxablechk.Size = new System.Drawing.Size(91, 17);
            totaltaxablechk.TabIndex = 389;
            totaltaxablechk.Text = "Taxable Total";
            totaltaxablechk.UseVisualStyleBackColor = false;
            // 
            // totaldischk
            // 
            totaldischk.AutoSize = true;
            totaldischk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            totaldischk.Location = new System.Drawing.Point(19, 639);
            totaldischk.Name = "totaldischk";
            totaldischk.Size = new System.Drawing.Size(95, 17);
            totaldischk.TabIndex = 388;
            totaldischk.Text = "Discount Total";
            totaldischk.UseVisualStyleBackColor = false;
            // 
            // totexclchk
            // 
            totexclchk.AutoSize = true;
            totexclchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            totexclchk.Location = new System.Drawing.Point(19, 618);
            totexclchk.Name = "totexclchk";
            totexclchk.Size = new System.Drawing.Size(94, 17);
            totexclchk.TabIndex = 387;
            totexclchk.Text = "Total Excl Tax";
            totexclchk.UseVisualStyleBackColor = false;
            // 
            // CessAmtchk
            // 
            CessAmtchk.AutoSize = true;
            CessAmtchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CessAmtchk.Location = new System.Drawing.Point(19, 598);
            CessAmtchk.Name = "CessAmtchk";
            CessAmtchk.Size = new System.Drawing.Size(75, 17);
            CessAmtchk.TabIndex = 386;
            CessAmtchk.Text = "CESS Amt";
            CessAmtchk.UseVisualStyleBackColor = false;
            // 
            // cessperchk
            // 
            cessperchk.AutoSize = true;
            cessperchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            cessperchk.Location = new System.Drawing.Point(19, 577);
            cessperchk.Name = "cessperchk";
            cessperchk.Size = new System.Drawing.Size(65, 17);
            cessperchk.TabIndex = 385;
            cessperchk.Text = "CESS %";
            cessperchk.UseVisualStyleBackColor = false;
            // 
            // igistamtchk
            // 
            igistamtchk.AutoSize = true;
            igistamtchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            igistamtchk.Location = new System.Drawing.Point(19, 556);
            igistamtchk.Name = "igistamtchk";
            igistamtchk.Size = new System.Drawing.Size(72, 17);
            igistamtchk.TabIndex = 384;
            igistamtchk.Text = "IGST Amt";
            igistamtchk.UseVisualStyleBackColor = false;
            // 
            // IGSTperchk
            // 
            IGSTperchk.AutoSize = true;
            IGSTperchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            IGSTperchk.Location = new System.Drawing.Point(19, 535);
            IGSTperchk.Name = "IGSTperchk";
            IGSTperchk.Size = new System.Drawing.Size(62, 17);
            IGSTperchk.TabIndex = 383;
            IGSTperchk.Text = "IGST %";
            IGSTperchk.UseVisualStyleBackColor = false;
            // 
            // CGSTAmtChk
            // 
            CGSTAmtChk.AutoSize = true;
            CGSTAmtChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CGSTAmtChk.Location = new System.Drawing.Point(19, 514);
            CGSTAmtChk.Name = "CGSTAmtChk";
            CGSTAmtChk.Size = new System.Drawing.Size(76, 17);
            CGSTAmtChk.TabIndex = 382;
            CGSTAmtChk.Text = "CGST Amt";
            CGSTAmtChk.UseVisualStyleBackColor = false;
            // 
            // CGSTPerchk
            // 
            CGSTPerchk.AutoSize = true;
            CGSTPerchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CGSTPerchk.Location = new System.Drawing.Point(19, 493);
            CGSTPerchk.Name = "CGSTPerchk";
            CGSTPerchk.Size = new System.Drawing.Size(66, 17);
            CGSTPerchk.TabIndex = 381;
            CGSTPerchk.Text = "CGST %";
            CGSTPerchk.UseVisualStyleBackColor = false;
            // 
            // SGSTAmtchk
            // 
            SGSTAmtchk.AutoSize = true;
            SGSTAmtchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            SGSTAmtchk.Location = new System.Drawing.Point(19, 472);
            SGSTAmtchk.Name = "SGSTAmtchk";
            SGSTAmtchk.Size = new System.Drawing.Size(76, 17);
            SGSTAmtchk.TabIndex = 380;
            SGSTAmtchk.Text = "SGST Amt";
            SGSTAmtchk.UseVisualStyleBackColor = false;
            // 
            // SGSTPerchk
            // 
            SGSTPerchk.AutoSize = true;
            SGSTPerchk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            SGSTPerchk.Location = new System.Drawing.Point(19, 452);
            SGSTPerchk.Name = "SGSTPerchk";
            SGSTPerchk.Size = new System.Drawing.Size(66, 17);
            SGSTPerchk.TabIndex = 379;
            SGSTPerchk.Text = "SGST %";
            SGSTPerchk.UseVisualStyleBackColor = false;
            // 
            // NetRateChk
            // 
            NetRateChk.AutoSize = true;
            NetRateChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            NetRateChk.Location = new System.Drawing.Point(19, 431);
            NetRateChk.Name = "NetRateChk";
            NetRateChk.Size = new System.Drawing.Size(69, 17);
            NetRateChk.TabIndex = 378;
            NetRateChk.Text = "Net Rate";
            NetRateChk.UseVisualStyleBackColor = false;
            // 
            // TaxAmtChk
            // 
            TaxAmtChk.AutoSize = true;
            TaxAmtChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            TaxAmtChk.Location = new System.Drawing.Point(19, 410);
            TaxAmtChk.Name = "TaxAmtChk";
            TaxAmtChk.Size = new System.Drawing.Size(65, 17);
            TaxAmtChk.TabIndex = 377;
            TaxAmtChk.Text = "Tax Amt";
            TaxAmtChk.UseVisualStyleBackColor = false;
            // 
            // TaxableChk
            // 
            TaxableChk.AutoSize = true;
            TaxableChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            TaxableChk.Location = new System.Drawing.Point(19, 389);
            TaxableChk.Name = "TaxableChk";
            TaxableChk.Size = new System.Drawing.Size(85, 17);
            TaxableChk.TabIndex = 376;
            TaxableChk.Text = "Taxable Amt";
            TaxableChk.UseVisualStyleBackColor = false;
            // 
            // DiscountAmtChk
            // 
            DiscountAmtChk.AutoSize = true;
            DiscountAmtChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            DiscountAmtChk.Location = new System.Drawing.Point(19, 368);
            DiscountAmtChk.Name = "DiscountAmtChk";
            DiscountAmtChk.Size = new System.Drawing.Size(89, 17);
            DiscountAmtChk.TabIndex = 375;
            DiscountAmtChk.Text = "Discount Amt";
            DiscountAmtChk.UseVisualStyleBackColor = false;
            // 
            // DiscountPerChk
            // 
            DiscountPerChk.AutoSize = true;
            DiscountPerChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            DiscountPerChk.Location = new System.Drawing.Point(19, 347);
            DiscountPerChk.Name = "DiscountPerChk";
            DiscountPerChk.Size = new System.Drawing.Size(79, 17);
            DiscountPerChk.TabIndex = 374;
            DiscountPerChk.Text = "Discount %";
            DiscountPerChk.UseVisualStyleBackColor = false;
            // 
            // RateChk
            // 
            RateChk.AutoSize = true;
            RateChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            RateChk.Location = new System.Drawing.Point(19, 326);
            RateChk.Name = "RateChk";
            RateChk.Size = new System.Drawing.Size(49, 17);
            RateChk.TabIndex = 373;
            RateChk.Text = "Rate";
            RateChk.UseVisualStyleBackColor = false;
            // 
            // QtyChk
            // 
            QtyChk.AutoSize = true;
            QtyChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            QtyChk.Location = new System.Drawing.Point(19, 305);
            QtyChk.Name = "QtyChk";
            QtyChk.Size = new System.Drawing.Size(42, 17);
            QtyChk.TabIndex = 372;
            QtyChk.Text = "Qty";
            QtyChk.UseVisualStyleBackColor = false;
            // 
            // TaxClassChk
            // 
            TaxClassChk.AutoSize = true;
            TaxClassChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            TaxClassChk.Location = new System.Drawing.Point(19, 263);
            TaxClassChk.Name = "TaxClassChk";
            TaxClassChk.Size = new System.Drawing.Size(97, 17);
            TaxClassChk.TabIndex = 371;
            TaxClassChk.Text = "TaxClass/HSN";
            TaxClassChk.UseVisualStyleBackColor = false;
            // 
            // ExpiryChk
            // 
            ExpiryChk.AutoSize = true;
            ExpiryChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            ExpiryChk.Location = new System.Drawing.Point(19, 242);
            ExpiryChk.Name = "ExpiryChk";
            ExpiryChk.Size = new System.Drawing.Size(80, 17);
            ExpiryChk.TabIndex = 370;
            ExpiryChk.Text = "Expiry Date";
            ExpiryChk.UseVisualStyleBackColor = false;
            // 
            // BatchChk
            // 
            BatchChk.AutoSize = true;
            BatchChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            BatchChk.Location = new System.Drawing.Point(19, 221);
            BatchChk.Name = "BatchChk";
            BatchChk.Size = new System.Drawing.Size(82, 17);
            BatchChk.TabIndex = 369;
            BatchChk.Text = "Batch Code";
            BatchChk.UseVisualStyleBackColor = false;
            // 
            // RackChk
            // 
            RackChk.AutoSize = true;
            RackChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            RackChk.Location = new System.Drawing.Point(19, 200);
            RackChk.Name = "RackChk";
            RackChk.Size = new System.Drawing.Size(52, 17);
            RackChk.TabIndex = 368;
            RackChk.Text = "Rack";
            RackChk.UseVisualStyleBackColor = false;
            // 
            // ManufacurerChk
            // 
            ManufacurerChk.AutoSize = true;
            ManufacurerChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            ManufacurerChk.Location = new System.Drawing.Point(19, 179);
            ManufacurerChk.Name = "ManufacurerChk";
            ManufacurerChk.Size = new System.Drawing.Size(89, 17);
            ManufacurerChk.TabIndex = 367;
            ManufacurerChk.Text = "Manufacturer";
            ManufacurerChk.UseVisualStyleBackColor = false;
            // 
            // CategoryChk
            // 
            CategoryChk.AutoSize = true;
            CategoryChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CategoryChk.Location = new System.Drawing.Point(19, 158);
            CategoryChk.Name = "CategoryChk";
            CategoryChk.Size = new System.Drawing.Size(68, 17);
            CategoryChk.TabIndex = 366;
            CategoryChk.Text = "Category";
            CategoryChk.UseVisualStyleBackColor = false;
            // 
            // UnitChk
            // 
            UnitChk.AutoSize = true;
            UnitChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            UnitChk.Location = new System.Drawing.Point(19, 137);
            UnitChk.Name = "UnitChk";
            UnitChk.Size = new System.Drawing.Size(45, 17);
            UnitChk.TabIndex = 365;
            UnitChk.Text = "Unit";
            UnitChk.UseVisualStyleBackColor = false;
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.BackColor = System.Drawing.SystemColors.ActiveCaption;
            CheckBox1.Checked = true;
            CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked;
            CheckBox1.Enabled = false;
            CheckBox1.Location = new System.Drawing.Point(19, 283);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new System.Drawing.Size(58, 17);
            CheckBox1.TabIndex = 364;
            CheckBox1.Text = "TAX %";
            CheckBox1.UseVisualStyleBackColor = false;
            // 
            // Modechk
            // 
            Modechk.AutoSize = true;
            Modechk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            Modechk.Location = new System.Drawing.Point(19, 115);
            Modechk.Name = "Modechk";
            Modechk.Size = new System.Drawing.Size(88, 17);
            Modechk.TabIndex = 363;
            Modechk.Text = "Mode of Item";
            Modechk.UseVisualStyleBackColor = false;
            // 
            // BarcodeChk
            // 
            BarcodeChk.AutoSize = true;
            BarcodeChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            BarcodeChk.Location = new System.Drawing.Point(19, 95);
            BarcodeChk.Name = "BarcodeChk";
            BarcodeChk.Size = new System.Drawing.Size(66, 17);
            BarcodeChk.TabIndex = 362;
            BarcodeChk.Text = "Barcode";
            BarcodeChk.UseVisualStyleBackColor = false;
            // 
            // ItemCodeChk
            // 
            ItemCodeChk.AutoSize = true;
            ItemCodeChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            ItemCodeChk.Location = new System.Drawing.Point(19, 74);
            ItemCodeChk.Name = "ItemCodeChk";
            ItemCodeChk.Size = new System.Drawing.Size(74, 17);
            ItemCodeChk.TabIndex = 361;
            ItemCodeChk.Text = "Item Code";
            ItemCodeChk.UseVisualStyleBackColor = false;
            // 
            // DefLangChk
            // 
            DefLangChk.AutoSize = true;
            DefLangChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            DefLangChk.Location = new System.Drawing.Point(19, 53);
            DefLangChk.Name = "DefLangChk";
            DefLangChk.Size = new System.Drawing.Size(94, 17);
            DefLangChk.TabIndex = 360;
            DefLangChk.Text = "Def Language";
            DefLangChk.UseVisualStyleBackColor = false;
            // 
            // ItemNameChk
            // 
            ItemNameChk.AutoSize = true;
            ItemNameChk.BackColor = System.Drawing.SystemColors.ActiveCaption;
            ItemNameChk.Checked = true;
            ItemNameChk.CheckState = System.Windows.Forms.CheckState.Checked;
            ItemNameChk.Enabled = false;
            ItemNameChk.Location = new System.Drawing.Point(19, 32);
            ItemNameChk.Name = "ItemNameChk";
            ItemNameChk.Size = new System.Drawing.Size(77, 17);
            ItemNameChk.TabIndex = 359;
            ItemNameChk.Text = "Item Name";
            ItemNameChk.UseVisualStyleBackColor = false;
            // 
            // WCostRateTextBox
            // 
            WCostRateTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WCostRateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WCostRateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WCostRate", true));
            WCostRateTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            WCostRateTextBox.Location = new System.Drawing.Point(15, 1014);
            WCostRateTextBox.Name = "WCostRateTextBox";
            WCostRateTextBox.Size = new System.Drawing.Size(164, 22);
            WCostRateTextBox.TabIndex = 376;
            WCostRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // RadioButton1
            // 
            RadioButton1.AutoSize = true;
            RadioButton1.Checked = true;
            RadioButton1.ForeColor = System.Drawing.Color.White;
            RadioButton1.Location = new System.Drawing.Point(17, 13);
            RadioButton1.Name = "RadioButton1";
            RadioButton1.Size = new System.Drawing.Size(52, 17);
            RadioButton1.TabIndex = 0;
            RadioButton1.TabStop = true;
            RadioButton1.Text = "Table";
            RadioButton1.UseVisualStyleBackColor = true;
            // 
            // RadioButton2
            // 
            RadioButton2.AutoSize = true;
            RadioButton2.ForeColor = System.Drawing.Color.White;
            RadioButton2.Location = new System.Drawing.Point(75, 13);
            RadioButton2.Name = "RadioButton2";
            RadioButton2.Size = new System.Drawing.Size(50, 17);
            RadioButton2.TabIndex = 1;
            RadioButton2.Text = "Items";
            RadioButton2.UseVisualStyleBackColor = true;
            // 
            // Panel4
            // 
            Panel4.BackColor = System.Drawing.Color.DarkSlateGray;
            Panel4.Controls.Add(LinkLabel1);
            Panel4.Controls.Add(RadioButton2);
            Panel4.Controls.Add(Button35);
            Panel4.Controls.Add(RadioButton1);
            Panel4.Dock = System.Windows.Forms.DockStyle.Top;
            Panel4.Location = new System.Drawing.Point(0, 0);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(200, 35);
            Panel4.TabIndex = 358;
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.LinkColor = System.Drawing.Color.YellowGreen;
            LinkLabel1.Location = new System.Drawing.Point(127, 15);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new System.Drawing.Size(41, 13);
            LinkLabel1.TabIndex = 376;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = "Default";
            // 
            // Button35
            // 
            Button35.BackColor = System.Drawing.Color.Crimson;
            Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button35.Dock = System.Windows.Forms.DockStyle.Right;
            Button35.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button35.FlatAppearance.BorderSize = 0;
            Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button35.Font = new System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button35.ForeColor = System.Drawing.Color.White;
            Button35.Location = new System.Drawing.Point(171, 0);
            Button35.Name = "Button35";
            Button35.Size = new System.Drawing.Size(29, 35);
            Button35.TabIndex = 438;
            Button35.Text = "X";
            Button35.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            Button35.UseVisualStyleBackColor = false;
            // 
            // Panel1
            // 
            Panel1.Controls.Add(chkmrp);
            Panel1.Controls.Add(chkwholesale);
            Panel1.Controls.Add(chkretail);
            Panel1.Controls.Add(chkcost);
            Panel1.Controls.Add(chkbarcode);
            Panel1.Controls.Add(chkitmcode);
            Panel1.Controls.Add(chkotherlang);
            Panel1.Controls.Add(chkitem);
            Panel1.Controls.Add(WSearchItemNameTextBox);
            Panel1.Controls.Add(WSearchDefLangTextBox);
            Panel1.Controls.Add(WSearchItemCodeTextBox);
            Panel1.Controls.Add(WSearchBarcodeTextBox);
            Panel1.Controls.Add(WSearchCostTextBox);
            Panel1.Controls.Add(WSearchRetailTextBox);
            Panel1.Controls.Add(WSearchWholeSaleTextBox);
            Panel1.Controls.Add(WSearchMRPTextBox);
            Panel1.Location = new System.Drawing.Point(0, 36);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(191, 455);
            Panel1.TabIndex = 359;
            // 
            // chkmrp
            // 
            chkmrp.AutoSize = true;
            chkmrp.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkmrp.Location = new System.Drawing.Point(19, 157);
            chkmrp.Name = "chkmrp";
            chkmrp.Size = new System.Drawing.Size(50, 17);
            chkmrp.TabIndex = 401;
            chkmrp.Text = "MRP";
            chkmrp.UseVisualStyleBackColor = false;
            // 
            // chkwholesale
            // 
            chkwholesale.AutoSize = true;
            chkwholesale.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkwholesale.Location = new System.Drawing.Point(19, 135);
            chkwholesale.Name = "chkwholesale";
            chkwholesale.Size = new System.Drawing.Size(103, 17);
            chkwholesale.TabIndex = 400;
            chkwholesale.Text = "Wholesale Price";
            chkwholesale.UseVisualStyleBackColor = false;
            // 
            // chkretail
            // 
            chkretail.AutoSize = true;
            chkretail.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkretail.Location = new System.Drawing.Point(19, 114);
            chkretail.Name = "chkretail";
            chkretail.Size = new System.Drawing.Size(80, 17);
            chkretail.TabIndex = 399;
            chkretail.Text = "Retail Price";
            chkretail.UseVisualStyleBackColor = false;
            // 
            // chkcost
            // 
            chkcost.AutoSize = true;
            chkcost.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkcost.Location = new System.Drawing.Point(19, 93);
            chkcost.Name = "chkcost";
            chkcost.Size = new System.Drawing.Size(74, 17);
            chkcost.TabIndex = 398;
            chkcost.Text = "Cost Price";
            chkcost.UseVisualStyleBackColor = false;
            // 
            // chkbarcode
            // 
            chkbarcode.AutoSize = true;
            chkbarcode.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkbarcode.Location = new System.Drawing.Point(19, 72);
            chkbarcode.Name = "chkbarcode";
            chkbarcode.Size = new System.Drawing.Size(66, 17);
            chkbarcode.TabIndex = 397;
            chkbarcode.Text = "Barcode";
            chkbarcode.UseVisualStyleBackColor = false;
            // 
            // chkitmcode
            // 
            chkitmcode.AutoSize = true;
            chkitmcode.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkitmcode.Location = new System.Drawing.Point(19, 51);
            chkitmcode.Name = "chkitmcode";
            chkitmcode.Size = new System.Drawing.Size(74, 17);
            chkitmcode.TabIndex = 396;
            chkitmcode.Text = "Item Code";
            chkitmcode.UseVisualStyleBackColor = false;
            // 
            // chkotherlang
            // 
            chkotherlang.AutoSize = true;
            chkotherlang.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkotherlang.Location = new System.Drawing.Point(19, 30);
            chkotherlang.Name = "chkotherlang";
            chkotherlang.Size = new System.Drawing.Size(121, 17);
            chkotherlang.TabIndex = 395;
            chkotherlang.Text = "Name in Other Lang";
            chkotherlang.UseVisualStyleBackColor = false;
            // 
            // chkitem
            // 
            chkitem.AutoSize = true;
            chkitem.BackColor = System.Drawing.SystemColors.ActiveCaption;
            chkitem.Checked = true;
            chkitem.CheckState = System.Windows.Forms.CheckState.Checked;
            chkitem.Enabled = false;
            chkitem.Location = new System.Drawing.Point(19, 9);
            chkitem.Name = "chkitem";
            chkitem.Size = new System.Drawing.Size(77, 17);
            chkitem.TabIndex = 394;
            chkitem.Text = "Item Name";
            chkitem.UseVisualStyleBackColor = false;
            // 
            // WSearchItemNameTextBox
            // 
            WSearchItemNameTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchItemNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchItemNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchItemName", true));
            WSearchItemNameTextBox.Enabled = false;
            WSearchItemNameTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchItemNameTextBox.Location = new System.Drawing.Point(15, 6);
            WSearchItemNameTextBox.Name = "WSearchItemNameTextBox";
            WSearchItemNameTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchItemNameTextBox.TabIndex = 360;
            WSearchItemNameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchDefLangTextBox
            // 
            WSearchDefLangTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchDefLangTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchDefLangTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchDefLang", true));
            WSearchDefLangTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchDefLangTextBox.Location = new System.Drawing.Point(15, 27);
            WSearchDefLangTextBox.Name = "WSearchDefLangTextBox";
            WSearchDefLangTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchDefLangTextBox.TabIndex = 361;
            WSearchDefLangTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchItemCodeTextBox
            // 
            WSearchItemCodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchItemCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchItemCode", true));
            WSearchItemCodeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchItemCodeTextBox.Location = new System.Drawing.Point(15, 48);
            WSearchItemCodeTextBox.Name = "WSearchItemCodeTextBox";
            WSearchItemCodeTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchItemCodeTextBox.TabIndex = 362;
            WSearchItemCodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchBarcodeTextBox
            // 
            WSearchBarcodeTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchBarcodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchBarcodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchBarcode", true));
            WSearchBarcodeTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchBarcodeTextBox.Location = new System.Drawing.Point(15, 69);
            WSearchBarcodeTextBox.Name = "WSearchBarcodeTextBox";
            WSearchBarcodeTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchBarcodeTextBox.TabIndex = 363;
            WSearchBarcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchCostTextBox
            // 
            WSearchCostTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchCostTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchCostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchCost", true));
            WSearchCostTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchCostTextBox.Location = new System.Drawing.Point(15, 90);
            WSearchCostTextBox.Name = "WSearchCostTextBox";
            WSearchCostTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchCostTextBox.TabIndex = 364;
            WSearchCostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchRetailTextBox
            // 
            WSearchRetailTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchRetailTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchRetailTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchRetail", true));
            WSearchRetailTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchRetailTextBox.Location = new System.Drawing.Point(15, 111);
            WSearchRetailTextBox.Name = "WSearchRetailTextBox";
            WSearchRetailTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchRetailTextBox.TabIndex = 365;
            WSearchRetailTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchWholeSaleTextBox
            // 
            WSearchWholeSaleTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchWholeSaleTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchWholeSaleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchWholeSale", true));
            WSearchWholeSaleTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchWholeSaleTextBox.Location = new System.Drawing.Point(15, 132);
            WSearchWholeSaleTextBox.Name = "WSearchWholeSaleTextBox";
            WSearchWholeSaleTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchWholeSaleTextBox.TabIndex = 366;
            WSearchWholeSaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // WSearchMRPTextBox
            // 
            WSearchMRPTextBox.BackColor = System.Drawing.SystemColors.ActiveCaption;
            WSearchMRPTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WSearchMRPTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "WSearchMRP", true));
            WSearchMRPTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            WSearchMRPTextBox.Location = new System.Drawing.Point(15, 153);
            WSearchMRPTextBox.Name = "WSearchMRPTextBox";
            WSearchMRPTextBox.Size = new System.Drawing.Size(164, 22);
            WSearchMRPTextBox.TabIndex = 367;
            WSearchMRPTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(494, 256);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(184, 21);
            Button1.TabIndex = 382;
            Button1.Text = "Auto Update Sales Rate";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // AutoSalesPriceUpdateComboBox
            // 
            AutoSalesPriceUpdateComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "AutoSalesPriceUpdate", true));
            AutoSalesPriceUpdateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            AutoSalesPriceUpdateComboBox.FormattingEnabled = true;
            AutoSalesPriceUpdateComboBox.Items.AddRange(new object[] { "Enable", "Disable" });
            AutoSalesPriceUpdateComboBox.Location = new System.Drawing.Point(678, 256);
            AutoSalesPriceUpdateComboBox.Name = "AutoSalesPriceUpdateComboBox";
            AutoSalesPriceUpdateComboBox.Size = new System.Drawing.Size(124, 21);
            AutoSalesPriceUpdateComboBox.TabIndex = 381;
            // 
            // VcSettingSave
            // 
            VcSettingSave.BackColor = System.Drawing.Color.Teal;
            VcSettingSave.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            VcSettingSave.FlatAppearance.BorderSize = 0;
            VcSettingSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            VcSettingSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            VcSettingSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            VcSettingSave.ForeColor = System.Drawing.Color.White;
            VcSettingSave.Location = new System.Drawing.Point(593, 438);
            VcSettingSave.Name = "VcSettingSave";
            VcSettingSave.Size = new System.Drawing.Size(209, 26);
            VcSettingSave.TabIndex = 380;
            VcSettingSave.Text = "Save";
            VcSettingSave.UseVisualStyleBackColor = false;
            // 
            // VcSettingDefault
            // 
            VcSettingDefault.BackColor = System.Drawing.Color.Teal;
            VcSettingDefault.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            VcSettingDefault.FlatAppearance.BorderSize = 0;
            VcSettingDefault.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            VcSettingDefault.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            VcSettingDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            VcSettingDefault.ForeColor = System.Drawing.Color.White;
            VcSettingDefault.Location = new System.Drawing.Point(494, 438);
            VcSettingDefault.Name = "VcSettingDefault";
            VcSettingDefault.Size = new System.Drawing.Size(98, 26);
            VcSettingDefault.TabIndex = 379;
            VcSettingDefault.Text = "Default";
            VcSettingDefault.UseVisualStyleBackColor = false;
            // 
            // Button76
            // 
            Button76.BackColor = System.Drawing.Color.Teal;
            Button76.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button76.FlatAppearance.BorderSize = 0;
            Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button76.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button76.ForeColor = System.Drawing.Color.White;
            Button76.Location = new System.Drawing.Point(494, 338);
            Button76.Name = "Button76";
            Button76.Size = new System.Drawing.Size(184, 21);
            Button76.TabIndex = 378;
            Button76.Text = "Minimum And Maximum Rate";
            Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button76.UseVisualStyleBackColor = false;
            // 
            // MinMaxPriceVouchersComboBox
            // 
            MinMaxPriceVouchersComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", true));
            MinMaxPriceVouchersComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            MinMaxPriceVouchersComboBox.FormattingEnabled = true;
            MinMaxPriceVouchersComboBox.Items.AddRange(new object[] { "Allow", "Reject", "Warn" });
            MinMaxPriceVouchersComboBox.Location = new System.Drawing.Point(678, 338);
            MinMaxPriceVouchersComboBox.Name = "MinMaxPriceVouchersComboBox";
            MinMaxPriceVouchersComboBox.Size = new System.Drawing.Size(124, 21);
            MinMaxPriceVouchersComboBox.TabIndex = 377;
            // 
            // Button42
            // 
            Button42.BackColor = System.Drawing.Color.Teal;
            Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button42.FlatAppearance.BorderSize = 0;
            Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button42.ForeColor = System.Drawing.Color.White;
            Button42.Location = new System.Drawing.Point(494, 311);
            Button42.Name = "Button42";
            Button42.Size = new System.Drawing.Size(184, 21);
            Button42.TabIndex = 376;
            Button42.Text = "Negative Stock On Sale";
            Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button42.UseVisualStyleBackColor = false;
            // 
            // Button43
            // 
            Button43.BackColor = System.Drawing.Color.Teal;
            Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button43.FlatAppearance.BorderSize = 0;
            Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button43.ForeColor = System.Drawing.Color.White;
            Button43.Location = new System.Drawing.Point(494, 283);
            Button43.Name = "Button43";
            Button43.Size = new System.Drawing.Size(184, 21);
            Button43.TabIndex = 375;
            Button43.Text = "Edit Rate";
            Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button43.UseVisualStyleBackColor = false;
            // 
            // NegativeStockProcessComboBox
            // 
            NegativeStockProcessComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "NegativeStockProcess", true));
            NegativeStockProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            NegativeStockProcessComboBox.FormattingEnabled = true;
            NegativeStockProcessComboBox.Items.AddRange(new object[] { "Allow", "Reject", "Warn" });
            NegativeStockProcessComboBox.Location = new System.Drawing.Point(678, 311);
            NegativeStockProcessComboBox.Name = "NegativeStockProcessComboBox";
            NegativeStockProcessComboBox.Size = new System.Drawing.Size(124, 21);
            NegativeStockProcessComboBox.TabIndex = 374;
            // 
            // EditRateComboBox
            // 
            EditRateComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "EditRate", true));
            EditRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            EditRateComboBox.FormattingEnabled = true;
            EditRateComboBox.Items.AddRange(new object[] { "Allow", "Block" });
            EditRateComboBox.Location = new System.Drawing.Point(678, 283);
            EditRateComboBox.Name = "EditRateComboBox";
            EditRateComboBox.Size = new System.Drawing.Size(124, 21);
            EditRateComboBox.TabIndex = 373;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0);
            Label2.ForeColor = System.Drawing.Color.Teal;
            Label2.Location = new System.Drawing.Point(560, 45);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(181, 24);
            Label2.TabIndex = 372;
            Label2.Text = "Voucher Settings";
            // 
            // Button39
            // 
            Button39.BackColor = System.Drawing.Color.Teal;
            Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button39.FlatAppearance.BorderSize = 0;
            Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button39.ForeColor = System.Drawing.Color.White;
            Button39.Location = new System.Drawing.Point(494, 228);
            Button39.Name = "Button39";
            Button39.Size = new System.Drawing.Size(184, 21);
            Button39.TabIndex = 371;
            Button39.Text = "Item Costing";
            Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button39.UseVisualStyleBackColor = false;
            // 
            // Button40
            // 
            Button40.BackColor = System.Drawing.Color.Teal;
            Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button40.FlatAppearance.BorderSize = 0;
            Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button40.ForeColor = System.Drawing.Color.White;
            Button40.Location = new System.Drawing.Point(494, 200);
            Button40.Name = "Button40";
            Button40.Size = new System.Drawing.Size(184, 21);
            Button40.TabIndex = 370;
            Button40.Text = "Chainge Voucher Date And Time";
            Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button40.UseVisualStyleBackColor = false;
            // 
            // Button37
            // 
            Button37.BackColor = System.Drawing.Color.Teal;
            Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button37.FlatAppearance.BorderSize = 0;
            Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button37.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button37.ForeColor = System.Drawing.Color.White;
            Button37.Location = new System.Drawing.Point(494, 172);
            Button37.Name = "Button37";
            Button37.Size = new System.Drawing.Size(184, 21);
            Button37.TabIndex = 369;
            Button37.Text = "Zero Value Voucher Process";
            Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button37.UseVisualStyleBackColor = false;
            // 
            // Button38
            // 
            Button38.BackColor = System.Drawing.Color.Teal;
            Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button38.FlatAppearance.BorderSize = 0;
            Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button38.ForeColor = System.Drawing.Color.White;
            Button38.Location = new System.Drawing.Point(494, 144);
            Button38.Name = "Button38";
            Button38.Size = new System.Drawing.Size(184, 21);
            Button38.TabIndex = 368;
            Button38.Text = "Discount Amt";
            Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button38.UseVisualStyleBackColor = false;
            // 
            // Button36
            // 
            Button36.BackColor = System.Drawing.Color.Teal;
            Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button36.FlatAppearance.BorderSize = 0;
            Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button36.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button36.ForeColor = System.Drawing.Color.White;
            Button36.Location = new System.Drawing.Point(494, 116);
            Button36.Name = "Button36";
            Button36.Size = new System.Drawing.Size(184, 21);
            Button36.TabIndex = 367;
            Button36.Text = "Discount %";
            Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button36.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(494, 88);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(184, 21);
            Button2.TabIndex = 366;
            Button2.Text = "Bill Discount";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // CostingComboBox
            // 
            CostingComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Costing", true));
            CostingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            CostingComboBox.FormattingEnabled = true;
            CostingComboBox.Items.AddRange(new object[] { "Manual Costing", "Auto Update As New Cost", "Average Costing" });
            CostingComboBox.Location = new System.Drawing.Point(678, 228);
            CostingComboBox.Name = "CostingComboBox";
            CostingComboBox.Size = new System.Drawing.Size(124, 21);
            CostingComboBox.TabIndex = 365;
            // 
            // ChaingeVCDateAndTimeComboBox
            // 
            ChaingeVCDateAndTimeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", true));
            ChaingeVCDateAndTimeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            ChaingeVCDateAndTimeComboBox.FormattingEnabled = true;
            ChaingeVCDateAndTimeComboBox.Items.AddRange(new object[] { "Allow", "Block" });
            ChaingeVCDateAndTimeComboBox.Location = new System.Drawing.Point(678, 200);
            ChaingeVCDateAndTimeComboBox.Name = "ChaingeVCDateAndTimeComboBox";
            ChaingeVCDateAndTimeComboBox.Size = new System.Drawing.Size(124, 21);
            ChaingeVCDateAndTimeComboBox.TabIndex = 364;
            // 
            // ZeroValueVoucherProcessComboBox
            // 
            ZeroValueVoucherProcessComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", true));
            ZeroValueVoucherProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            ZeroValueVoucherProcessComboBox.FormattingEnabled = true;
            ZeroValueVoucherProcessComboBox.Items.AddRange(new object[] { "Allow", "Block" });
            ZeroValueVoucherProcessComboBox.Location = new System.Drawing.Point(678, 172);
            ZeroValueVoucherProcessComboBox.Name = "ZeroValueVoucherProcessComboBox";
            ZeroValueVoucherProcessComboBox.Size = new System.Drawing.Size(124, 21);
            ZeroValueVoucherProcessComboBox.TabIndex = 363;
            // 
            // ItemDiscountAmtComboBox
            // 
            ItemDiscountAmtComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemDiscountAmt", true));
            ItemDiscountAmtComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            ItemDiscountAmtComboBox.FormattingEnabled = true;
            ItemDiscountAmtComboBox.Items.AddRange(new object[] { "Allow", "Block" });
            ItemDiscountAmtComboBox.Location = new System.Drawing.Point(678, 144);
            ItemDiscountAmtComboBox.Name = "ItemDiscountAmtComboBox";
            ItemDiscountAmtComboBox.Size = new System.Drawing.Size(124, 21);
            ItemDiscountAmtComboBox.TabIndex = 362;
            // 
            // ItemDiscountPerComboBox
            // 
            ItemDiscountPerComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemDiscountPer", true));
            ItemDiscountPerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            ItemDiscountPerComboBox.FormattingEnabled = true;
            ItemDiscountPerComboBox.Items.AddRange(new object[] { "Allow", "Block" });
            ItemDiscountPerComboBox.Location = new System.Drawing.Point(678, 116);
            ItemDiscountPerComboBox.Name = "ItemDiscountPerComboBox";
            ItemDiscountPerComboBox.Size = new System.Drawing.Size(124, 21);
            ItemDiscountPerComboBox.TabIndex = 361;
            // 
            // BillDiscountComboBox
            // 
            BillDiscountComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "BillDiscount", true));
            BillDiscountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            BillDiscountComboBox.FormattingEnabled = true;
            BillDiscountComboBox.Items.AddRange(new object[] { "Allow", "Block" });
            BillDiscountComboBox.Location = new System.Drawing.Point(678, 88);
            BillDiscountComboBox.Name = "BillDiscountComboBox";
            BillDiscountComboBox.Size = new System.Drawing.Size(124, 21);
            BillDiscountComboBox.TabIndex = 360;
            // 
            // LastVcNoBTextBox
            // 
            LastVcNoBTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "LastVcNoB", true));
            LastVcNoBTextBox.Location = new System.Drawing.Point(1035, 233);
            LastVcNoBTextBox.Name = "LastVcNoBTextBox";
            LastVcNoBTextBox.Size = new System.Drawing.Size(90, 20);
            LastVcNoBTextBox.TabIndex = 401;
            // 
            // Button74
            // 
            Button74.BackColor = System.Drawing.Color.Teal;
            Button74.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button74.FlatAppearance.BorderSize = 0;
            Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button74.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button74.ForeColor = System.Drawing.Color.White;
            Button74.Location = new System.Drawing.Point(939, 233);
            Button74.Name = "Button74";
            Button74.Size = new System.Drawing.Size(96, 20);
            Button74.TabIndex = 400;
            Button74.Text = "StartVC Number ";
            Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button74.UseVisualStyleBackColor = false;
            // 
            // PrintSaveBtn
            // 
            PrintSaveBtn.BackColor = System.Drawing.Color.Teal;
            PrintSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            PrintSaveBtn.FlatAppearance.BorderSize = 0;
            PrintSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            PrintSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            PrintSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            PrintSaveBtn.ForeColor = System.Drawing.Color.White;
            PrintSaveBtn.Location = new System.Drawing.Point(918, 360);
            PrintSaveBtn.Name = "PrintSaveBtn";
            PrintSaveBtn.Size = new System.Drawing.Size(252, 26);
            PrintSaveBtn.TabIndex = 399;
            PrintSaveBtn.Text = "Save";
            PrintSaveBtn.UseVisualStyleBackColor = false;
            // 
            // PrintDefaultBtn
            // 
            PrintDefaultBtn.BackColor = System.Drawing.Color.Teal;
            PrintDefaultBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            PrintDefaultBtn.FlatAppearance.BorderSize = 0;
            PrintDefaultBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            PrintDefaultBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            PrintDefaultBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            PrintDefaultBtn.ForeColor = System.Drawing.Color.White;
            PrintDefaultBtn.Location = new System.Drawing.Point(816, 360);
            PrintDefaultBtn.Name = "PrintDefaultBtn";
            PrintDefaultBtn.Size = new System.Drawing.Size(101, 26);
            PrintDefaultBtn.TabIndex = 398;
            PrintDefaultBtn.Text = "Default";
            PrintDefaultBtn.UseVisualStyleBackColor = false;
            // 
            // Button64
            // 
            Button64.BackColor = System.Drawing.Color.Teal;
            Button64.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button64.FlatAppearance.BorderSize = 0;
            Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button64.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button64.ForeColor = System.Drawing.Color.White;
            Button64.Location = new System.Drawing.Point(817, 262);
            Button64.Name = "Button64";
            Button64.Size = new System.Drawing.Size(353, 20);
            Button64.TabIndex = 397;
            Button64.Text = "Terms And Conditions";
            Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button64.UseVisualStyleBackColor = false;
            // 
            // TandCTextBox
            // 
            TandCTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "TandC", true));
            TandCTextBox.Location = new System.Drawing.Point(817, 282);
            TandCTextBox.Multiline = true;
            TandCTextBox.Name = "TandCTextBox";
            TandCTextBox.Size = new System.Drawing.Size(353, 72);
            TandCTextBox.TabIndex = 396;
            // 
            // Button41
            // 
            Button41.BackColor = System.Drawing.Color.Teal;
            Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button41.FlatAppearance.BorderSize = 0;
            Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button41.ForeColor = System.Drawing.Color.White;
            Button41.Location = new System.Drawing.Point(816, 95);
            Button41.Name = "Button41";
            Button41.Size = new System.Drawing.Size(174, 21);
            Button41.TabIndex = 395;
            Button41.Text = "Default Print Mode";
            Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button41.UseVisualStyleBackColor = false;
            // 
            // PrintModeComboBox
            // 
            PrintModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "PrintMode", true));
            PrintModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            PrintModeComboBox.FormattingEnabled = true;
            PrintModeComboBox.Items.AddRange(new object[] { "Show Print Preview", "Save Without Print", "Quick Roll Invoice 01", "Quick Roll Invoice BH" });
            PrintModeComboBox.Location = new System.Drawing.Point(990, 95);
            PrintModeComboBox.Name = "PrintModeComboBox";
            PrintModeComboBox.Size = new System.Drawing.Size(180, 21);
            PrintModeComboBox.TabIndex = 394;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0);
            Label3.ForeColor = System.Drawing.Color.Teal;
            Label3.Location = new System.Drawing.Point(962, 47);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(146, 24);
            Label3.TabIndex = 393;
            Label3.Text = "Print Settings";
            // 
            // Button48
            // 
            Button48.BackColor = System.Drawing.Color.Teal;
            Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button48.FlatAppearance.BorderSize = 0;
            Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button48.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button48.ForeColor = System.Drawing.Color.White;
            Button48.Location = new System.Drawing.Point(817, 233);
            Button48.Name = "Button48";
            Button48.Size = new System.Drawing.Size(47, 20);
            Button48.TabIndex = 392;
            Button48.Text = "Before";
            Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button48.UseVisualStyleBackColor = false;
            // 
            // Button49
            // 
            Button49.BackColor = System.Drawing.Color.Teal;
            Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button49.FlatAppearance.BorderSize = 0;
            Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button49.ForeColor = System.Drawing.Color.White;
            Button49.Location = new System.Drawing.Point(817, 205);
            Button49.Name = "Button49";
            Button49.Size = new System.Drawing.Size(174, 20);
            Button49.TabIndex = 391;
            Button49.Text = "Voucher No Head";
            Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button49.UseVisualStyleBackColor = false;
            // 
            // Button50
            // 
            Button50.BackColor = System.Drawing.Color.Teal;
            Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button50.FlatAppearance.BorderSize = 0;
            Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button50.ForeColor = System.Drawing.Color.White;
            Button50.Location = new System.Drawing.Point(817, 179);
            Button50.Name = "Button50";
            Button50.Size = new System.Drawing.Size(174, 20);
            Button50.TabIndex = 390;
            Button50.Text = "To Head";
            Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button50.UseVisualStyleBackColor = false;
            // 
            // Button51
            // 
            Button51.BackColor = System.Drawing.Color.Teal;
            Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button51.FlatAppearance.BorderSize = 0;
            Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button51.ForeColor = System.Drawing.Color.White;
            Button51.Location = new System.Drawing.Point(817, 152);
            Button51.Name = "Button51";
            Button51.Size = new System.Drawing.Size(174, 20);
            Button51.TabIndex = 389;
            Button51.Text = "Voucher Head";
            Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button51.UseVisualStyleBackColor = false;
            // 
            // Button45
            // 
            Button45.BackColor = System.Drawing.Color.Teal;
            Button45.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button45.FlatAppearance.BorderSize = 0;
            Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button45.ForeColor = System.Drawing.Color.White;
            Button45.Location = new System.Drawing.Point(817, 123);
            Button45.Name = "Button45";
            Button45.Size = new System.Drawing.Size(174, 21);
            Button45.TabIndex = 388;
            Button45.Text = "Default Print Template";
            Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button45.UseVisualStyleBackColor = false;
            // 
            // DefaultPrintTemplateComboBox
            // 
            DefaultPrintTemplateComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultPrintTemplate", true));
            DefaultPrintTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefaultPrintTemplateComboBox.FormattingEnabled = true;
            DefaultPrintTemplateComboBox.Location = new System.Drawing.Point(990, 123);
            DefaultPrintTemplateComboBox.Name = "DefaultPrintTemplateComboBox";
            DefaultPrintTemplateComboBox.Size = new System.Drawing.Size(180, 21);
            DefaultPrintTemplateComboBox.TabIndex = 387;
            // 
            // VoucherHeadTextBox
            // 
            VoucherHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VoucherHead", true));
            VoucherHeadTextBox.Location = new System.Drawing.Point(990, 152);
            VoucherHeadTextBox.Name = "VoucherHeadTextBox";
            VoucherHeadTextBox.Size = new System.Drawing.Size(180, 20);
            VoucherHeadTextBox.TabIndex = 383;
            // 
            // VCToHeadTextBox
            // 
            VCToHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VCToHead", true));
            VCToHeadTextBox.Location = new System.Drawing.Point(990, 179);
            VCToHeadTextBox.Name = "VCToHeadTextBox";
            VCToHeadTextBox.Size = new System.Drawing.Size(180, 20);
            VCToHeadTextBox.TabIndex = 384;
            // 
            // VCNoHeadTextBox
            // 
            VCNoHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "VCNoHead", true));
            VCNoHeadTextBox.Location = new System.Drawing.Point(990, 205);
            VCNoHeadTextBox.Name = "VCNoHeadTextBox";
            VCNoHeadTextBox.Size = new System.Drawing.Size(180, 20);
            VCNoHeadTextBox.TabIndex = 385;
            // 
            // PrefixTextBox
            // 
            PrefixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "Prefix", true));
            PrefixTextBox.Location = new System.Drawing.Point(864, 233);
            PrefixTextBox.Name = "PrefixTextBox";
            PrefixTextBox.Size = new System.Drawing.Size(69, 20);
            PrefixTextBox.TabIndex = 386;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.Teal;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(504, 502);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(174, 21);
            Button3.TabIndex = 422;
            Button3.Text = "Price List Selection";
            Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // PriceListSelectionComboBox
            // 
            PriceListSelectionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "PriceListSelection", true));
            PriceListSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            PriceListSelectionComboBox.FormattingEnabled = true;
            PriceListSelectionComboBox.Items.AddRange(new object[] { "Enable", "Disable" });
            PriceListSelectionComboBox.Location = new System.Drawing.Point(678, 502);
            PriceListSelectionComboBox.Name = "PriceListSelectionComboBox";
            PriceListSelectionComboBox.Size = new System.Drawing.Size(231, 21);
            PriceListSelectionComboBox.TabIndex = 402;
            // 
            // Button89
            // 
            Button89.BackColor = System.Drawing.Color.Teal;
            Button89.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button89.FlatAppearance.BorderSize = 0;
            Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button89.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button89.ForeColor = System.Drawing.Color.White;
            Button89.Location = new System.Drawing.Point(504, 691);
            Button89.Name = "Button89";
            Button89.Size = new System.Drawing.Size(174, 21);
            Button89.TabIndex = 421;
            Button89.Text = "Default Search Focus";
            Button89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button89.UseVisualStyleBackColor = false;
            // 
            // DefaultSearchFocusComboBox
            // 
            DefaultSearchFocusComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultSearchFocus", true));
            DefaultSearchFocusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefaultSearchFocusComboBox.FormattingEnabled = true;
            DefaultSearchFocusComboBox.Items.AddRange(new object[] { "Item Search", "Party Search" });
            DefaultSearchFocusComboBox.Location = new System.Drawing.Point(678, 691);
            DefaultSearchFocusComboBox.Name = "DefaultSearchFocusComboBox";
            DefaultSearchFocusComboBox.Size = new System.Drawing.Size(231, 21);
            DefaultSearchFocusComboBox.TabIndex = 420;
            // 
            // DefTAXCatShortNoComboBox
            // 
            DefTAXCatShortNoComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefTAXCatShortNo", true));
            DefTAXCatShortNoComboBox.DisplayMember = "TAXCatShorName";
            DefTAXCatShortNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefTAXCatShortNoComboBox.FormattingEnabled = true;
            DefTAXCatShortNoComboBox.Location = new System.Drawing.Point(678, 664);
            DefTAXCatShortNoComboBox.Name = "DefTAXCatShortNoComboBox";
            DefTAXCatShortNoComboBox.Size = new System.Drawing.Size(231, 21);
            DefTAXCatShortNoComboBox.TabIndex = 419;
            // 
            // Button81
            // 
            Button81.BackColor = System.Drawing.Color.Teal;
            Button81.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button81.FlatAppearance.BorderSize = 0;
            Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button81.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button81.ForeColor = System.Drawing.Color.White;
            Button81.Location = new System.Drawing.Point(504, 664);
            Button81.Name = "Button81";
            Button81.Size = new System.Drawing.Size(174, 21);
            Button81.TabIndex = 418;
            Button81.Text = "Default TAX Category";
            Button81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button81.UseVisualStyleBackColor = false;
            // 
            // VcDefSaveBtn
            // 
            VcDefSaveBtn.BackColor = System.Drawing.Color.Teal;
            VcDefSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            VcDefSaveBtn.FlatAppearance.BorderSize = 0;
            VcDefSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            VcDefSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            VcDefSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            VcDefSaveBtn.ForeColor = System.Drawing.Color.White;
            VcDefSaveBtn.Location = new System.Drawing.Point(603, 718);
            VcDefSaveBtn.Name = "VcDefSaveBtn";
            VcDefSaveBtn.Size = new System.Drawing.Size(306, 26);
            VcDefSaveBtn.TabIndex = 417;
            VcDefSaveBtn.Text = "Save";
            VcDefSaveBtn.UseVisualStyleBackColor = false;
            // 
            // VcDefDefBtn
            // 
            VcDefDefBtn.BackColor = System.Drawing.Color.Teal;
            VcDefDefBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            VcDefDefBtn.FlatAppearance.BorderSize = 0;
            VcDefDefBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            VcDefDefBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            VcDefDefBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            VcDefDefBtn.ForeColor = System.Drawing.Color.White;
            VcDefDefBtn.Location = new System.Drawing.Point(504, 718);
            VcDefDefBtn.Name = "VcDefDefBtn";
            VcDefDefBtn.Size = new System.Drawing.Size(98, 26);
            VcDefDefBtn.TabIndex = 416;
            VcDefDefBtn.Text = "Default";
            VcDefDefBtn.UseVisualStyleBackColor = false;
            // 
            // Button44
            // 
            Button44.BackColor = System.Drawing.Color.Teal;
            Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button44.FlatAppearance.BorderSize = 0;
            Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button44.ForeColor = System.Drawing.Color.White;
            Button44.Location = new System.Drawing.Point(504, 636);
            Button44.Name = "Button44";
            Button44.Size = new System.Drawing.Size(174, 21);
            Button44.TabIndex = 415;
            Button44.Text = "Default Item Search Mode";
            Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button44.UseVisualStyleBackColor = false;
            // 
            // DefaultItemSearchModeComboBox
            // 
            DefaultItemSearchModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultItemSearchMode", true));
            DefaultItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefaultItemSearchModeComboBox.FormattingEnabled = true;
            DefaultItemSearchModeComboBox.Items.AddRange(new object[] { "Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Tax Class / HSN Search", "Item Code Smart Search", "Batch Code Scan" });
            DefaultItemSearchModeComboBox.Location = new System.Drawing.Point(678, 636);
            DefaultItemSearchModeComboBox.Name = "DefaultItemSearchModeComboBox";
            DefaultItemSearchModeComboBox.Size = new System.Drawing.Size(231, 21);
            DefaultItemSearchModeComboBox.TabIndex = 414;
            // 
            // Button75
            // 
            Button75.BackColor = System.Drawing.Color.Teal;
            Button75.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button75.FlatAppearance.BorderSize = 0;
            Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button75.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button75.ForeColor = System.Drawing.Color.White;
            Button75.Location = new System.Drawing.Point(504, 609);
            Button75.Name = "Button75";
            Button75.Size = new System.Drawing.Size(174, 21);
            Button75.TabIndex = 413;
            Button75.Text = "Default Stock Location";
            Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button75.UseVisualStyleBackColor = false;
            // 
            // DefaultStkLocationComboBox
            // 
            DefaultStkLocationComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefaultStkLocation", true));
            DefaultStkLocationComboBox.DisplayMember = "StockLocationName";
            DefaultStkLocationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefaultStkLocationComboBox.FormattingEnabled = true;
            DefaultStkLocationComboBox.Location = new System.Drawing.Point(678, 609);
            DefaultStkLocationComboBox.Name = "DefaultStkLocationComboBox";
            DefaultStkLocationComboBox.Size = new System.Drawing.Size(231, 21);
            DefaultStkLocationComboBox.TabIndex = 412;
            // 
            // TaxCalcModeComboBox
            // 
            TaxCalcModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "TaxCalcMode", true));
            TaxCalcModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            TaxCalcModeComboBox.FormattingEnabled = true;
            TaxCalcModeComboBox.Items.AddRange(new object[] { "Rate Excluded Tax", "Rate Included Tax", "Without Tax" });
            TaxCalcModeComboBox.Location = new System.Drawing.Point(678, 582);
            TaxCalcModeComboBox.Name = "TaxCalcModeComboBox";
            TaxCalcModeComboBox.Size = new System.Drawing.Size(231, 21);
            TaxCalcModeComboBox.TabIndex = 411;
            // 
            // Button65
            // 
            Button65.BackColor = System.Drawing.Color.Teal;
            Button65.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button65.FlatAppearance.BorderSize = 0;
            Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button65.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button65.ForeColor = System.Drawing.Color.White;
            Button65.Location = new System.Drawing.Point(504, 582);
            Button65.Name = "Button65";
            Button65.Size = new System.Drawing.Size(174, 21);
            Button65.TabIndex = 410;
            Button65.Text = "Default Tax Calculation Mode";
            Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button65.UseVisualStyleBackColor = false;
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, 0);
            Label4.ForeColor = System.Drawing.Color.Teal;
            Label4.Location = new System.Drawing.Point(684, 467);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(93, 24);
            Label4.TabIndex = 409;
            Label4.Text = "Defaults";
            // 
            // Button53
            // 
            Button53.BackColor = System.Drawing.Color.Teal;
            Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button53.FlatAppearance.BorderSize = 0;
            Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button53.ForeColor = System.Drawing.Color.White;
            Button53.Location = new System.Drawing.Point(504, 555);
            Button53.Name = "Button53";
            Button53.Size = new System.Drawing.Size(174, 21);
            Button53.TabIndex = 408;
            Button53.Text = "Default Mode Of Payment";
            Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button53.UseVisualStyleBackColor = false;
            // 
            // Button52
            // 
            Button52.BackColor = System.Drawing.Color.Teal;
            Button52.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button52.FlatAppearance.BorderSize = 0;
            Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button52.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button52.ForeColor = System.Drawing.Color.White;
            Button52.Location = new System.Drawing.Point(504, 528);
            Button52.Name = "Button52";
            Button52.Size = new System.Drawing.Size(174, 21);
            Button52.TabIndex = 407;
            Button52.Text = "Default Employee";
            Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button52.UseVisualStyleBackColor = false;
            // 
            // Button46
            // 
            Button46.BackColor = System.Drawing.Color.Teal;
            Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button46.FlatAppearance.BorderSize = 0;
            Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button46.ForeColor = System.Drawing.Color.White;
            Button46.Location = new System.Drawing.Point(504, 476);
            Button46.Name = "Button46";
            Button46.Size = new System.Drawing.Size(174, 21);
            Button46.TabIndex = 406;
            Button46.Text = "Default Price List";
            Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button46.UseVisualStyleBackColor = false;
            // 
            // DefMOPComboBox
            // 
            DefMOPComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefMOP", true));
            DefMOPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefMOPComboBox.FormattingEnabled = true;
            DefMOPComboBox.Items.AddRange(new object[] { "Cash", "Credit", "Bank", "Mixed", "None" });
            DefMOPComboBox.Location = new System.Drawing.Point(678, 555);
            DefMOPComboBox.Name = "DefMOPComboBox";
            DefMOPComboBox.Size = new System.Drawing.Size(231, 21);
            DefMOPComboBox.TabIndex = 405;
            // 
            // DefEmployeeComboBox
            // 
            DefEmployeeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefEmployee", true));
            DefEmployeeComboBox.DisplayMember = "LedName";
            DefEmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefEmployeeComboBox.FormattingEnabled = true;
            DefEmployeeComboBox.Location = new System.Drawing.Point(678, 528);
            DefEmployeeComboBox.Name = "DefEmployeeComboBox";
            DefEmployeeComboBox.Size = new System.Drawing.Size(231, 21);
            DefEmployeeComboBox.TabIndex = 404;
            // 
            // DefPriceListComboBox
            // 
            DefPriceListComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "DefPriceList", true));
            DefPriceListComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple;
            DefPriceListComboBox.FormattingEnabled = true;
            DefPriceListComboBox.Items.AddRange(new object[] { "Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05" });
            DefPriceListComboBox.Location = new System.Drawing.Point(678, 476);
            DefPriceListComboBox.Name = "DefPriceListComboBox";
            DefPriceListComboBox.Size = new System.Drawing.Size(231, 21);
            DefPriceListComboBox.TabIndex = 403;
            // 
            // ItemwisePrintSelectionTextBox
            // 
            ItemwisePrintSelectionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemwisePrintSelection", true));
            ItemwisePrintSelectionTextBox.Location = new System.Drawing.Point(1053, 431);
            ItemwisePrintSelectionTextBox.Name = "ItemwisePrintSelectionTextBox";
            ItemwisePrintSelectionTextBox.Size = new System.Drawing.Size(100, 20);
            ItemwisePrintSelectionTextBox.TabIndex = 423;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Location = new System.Drawing.Point(494, 414);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(184, 21);
            Button5.TabIndex = 429;
            Button5.Text = "Summarize Items (Barcode Scan)";
            Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // SummarizeItemsOnBarcodeScanComboBox
            // 
            SummarizeItemsOnBarcodeScanComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "SummarizeItemsOnBarcodeScan", true));
            SummarizeItemsOnBarcodeScanComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            SummarizeItemsOnBarcodeScanComboBox.FormattingEnabled = true;
            SummarizeItemsOnBarcodeScanComboBox.Items.AddRange(new object[] { "Enable", "Disable" });
            SummarizeItemsOnBarcodeScanComboBox.Location = new System.Drawing.Point(678, 414);
            SummarizeItemsOnBarcodeScanComboBox.Name = "SummarizeItemsOnBarcodeScanComboBox";
            SummarizeItemsOnBarcodeScanComboBox.Size = new System.Drawing.Size(124, 21);
            SummarizeItemsOnBarcodeScanComboBox.TabIndex = 424;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.Teal;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(494, 387);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(184, 21);
            Button4.TabIndex = 428;
            Button4.Text = "Itemwise Print Selection";
            Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button4.UseVisualStyleBackColor = false;
            // 
            // ItemwisePrintSelectionComboBox
            // 
            ItemwisePrintSelectionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "ItemwisePrintSelection", true));
            ItemwisePrintSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ItemwisePrintSelectionComboBox.FormattingEnabled = true;
            ItemwisePrintSelectionComboBox.Items.AddRange(new object[] { "Enable", "Disable" });
            ItemwisePrintSelectionComboBox.Location = new System.Drawing.Point(678, 387);
            ItemwisePrintSelectionComboBox.Name = "ItemwisePrintSelectionComboBox";
            ItemwisePrintSelectionComboBox.Size = new System.Drawing.Size(124, 21);
            ItemwisePrintSelectionComboBox.TabIndex = 427;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.Teal;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Location = new System.Drawing.Point(494, 360);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(184, 21);
            Button6.TabIndex = 426;
            Button6.Text = "Hold Transactions";
            Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // HoldTransactionComboBox
            // 
            HoldTransactionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", VoucherSettingTBLBindingSource, "HoldTransaction", true));
            HoldTransactionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            HoldTransactionComboBox.FormattingEnabled = true;
            HoldTransactionComboBox.Items.AddRange(new object[] { "Enable", "Disable" });
            HoldTransactionComboBox.Location = new System.Drawing.Point(678, 360);
            HoldTransactionComboBox.Name = "HoldTransactionComboBox";
            HoldTransactionComboBox.Size = new System.Drawing.Size(124, 21);
            HoldTransactionComboBox.TabIndex = 425;
            // 
            // TransactionsColumnWidthSettings
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.SystemColors.ActiveCaption;
            ClientSize = new System.Drawing.Size(200, 829);
            Controls.Add(Button5);
            Controls.Add(SummarizeItemsOnBarcodeScanComboBox);
            Controls.Add(Button4);
            Controls.Add(ItemwisePrintSelectionComboBox);
            Controls.Add(Button6);
            Controls.Add(HoldTransactionComboBox);
            Controls.Add(ItemwisePrintSelectionLabel);
            Controls.Add(ItemwisePrintSelectionTextBox);
            Controls.Add(Button3);
            Controls.Add(PriceListSelectionComboBox);
            Controls.Add(Button89);
            Controls.Add(DefaultSearchFocusComboBox);
            Controls.Add(DefTAXCatShortNoComboBox);
            Controls.Add(Button81);
            Controls.Add(VcDefSaveBtn);
            Controls.Add(VcDefDefBtn);
            Controls.Add(Button44);
            Controls.Add(DefaultItemSearchModeComboBox);
            Controls.Add(Button75);
            Controls.Add(DefaultStkLocationComboBox);
            Controls.Add(TaxCalcModeComboBox);
            Controls.Add(Button65);
            Controls.Add(Label4);
            Controls.Add(Button53);
            Controls.Add(Button52);
            Controls.Add(Button46);
            Controls.Add(DefMOPComboBox);
            Controls.Add(DefEmployeeComboBox);
            Controls.Add(DefPriceListComboBox);
            Controls.Add(LastVcNoBTextBox);
            Controls.Add(Button74);
            Controls.Add(PrintSaveBtn);
            Controls.Add(PrintDefaultBtn);
            Controls.Add(Button64);
            Controls.Add(TandCTextBox);
            Controls.Add(Button41);
            Controls.Add(PrintModeComboBox);
            Controls.Add(Label3);
            Controls.Add(Button48);
            Controls.Add(Button49);
            Controls.Add(Button50);
            Controls.Add(Button51);
            Controls.Add(Button45);
            Controls.Add(DefaultPrintTemplateComboBox);
            Controls.Add(VoucherHeadTextBox);
            Controls.Add(VCToHeadTextBox);
            Controls.Add(VCNoHeadTextBox);
            Controls.Add(PrefixTextBox);
            Controls.Add(Button1);
            Controls.Add(AutoSalesPriceUpdateComboBox);
            Controls.Add(VcSettingSave);
            Controls.Add(VcSettingDefault);
            Controls.Add(Button76);
            Controls.Add(MinMaxPriceVouchersComboBox);
            Controls.Add(Button42);
            Controls.Add(Button43);
            Controls.Add(NegativeStockProcessComboBox);
            Controls.Add(EditRateComboBox);
            Controls.Add(Label2);
            Controls.Add(Button39);
            Controls.Add(Button40);
            Controls.Add(Button37);
            Controls.Add(Button38);
            Controls.Add(Button36);
            Controls.Add(Button2);
            Controls.Add(CostingComboBox);
            Controls.Add(ChaingeVCDateAndTimeComboBox);
            Controls.Add(ZeroValueVoucherProcessComboBox);
            Controls.Add(ItemDiscountAmtComboBox);
            Controls.Add(ItemDiscountPerComboBox);
            Controls.Add(BillDiscountComboBox);
            Controls.Add(Panel1);
            Controls.Add(Panel2);
            Controls.Add(VoucherBranchLabel);
            Controls.Add(VoucherBranchTextBox);
            Controls.Add(VoucherNameLabel);
            Controls.Add(VoucherTypeLabel);
            Controls.Add(VoucherNameTextBox);
            Controls.Add(DefaultColumnWitdth);
            Controls.Add(ColumnWidthSave);
            Controls.Add(VcSetIDLabel);
            Controls.Add(VoucherTypeTextBox);
            Controls.Add(VcSetIDTextBox);
            Controls.Add(Panel4);
            Controls.Add(VoucherSettingTBLBindingNavigator);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "TransactionsColumnWidthSettings";
            StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            Text = "VoucherSettingsFrm";
            TopMost = true;
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)VoucherSettingTBLBindingNavigator).EndInit();
            VoucherSettingTBLBindingNavigator.ResumeLayout(false);
            VoucherSettingTBLBindingNavigator.PerformLayout();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ResumeLayout(false);
            PerformLayout();

        }
    }
}
