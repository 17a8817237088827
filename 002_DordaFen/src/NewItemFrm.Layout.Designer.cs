namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class NewItemFrm : global::System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.Windows.Forms.Label ItemCodeStatusLabel;
            System.Windows.Forms.Label ItemCodePrefixLabel;
            System.Windows.Forms.Label ItemCodeStartingLabel;
            System.Windows.Forms.Label BarcodeStatusLabel;
            System.Windows.Forms.Label BarcodePrefixLabel;
            System.Windows.Forms.Label BarcodeStaringLabel;
            System.Windows.Forms.Label ItemCodeAvoidSpecialCharLabel;
            System.Windows.Forms.Label SalesRatePercentageLabel;
            System.Windows.Forms.Label WholeSaleRatePercentageLabel;
            System.Windows.Forms.Label MRPRatePercentageLabel;
            System.Windows.Forms.Label MINRatePercentageLabel;
            System.Windows.Forms.Label MAXRatePercentageLabel;
            System.Windows.Forms.Label CategoryDefTaxClassLabel;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(NewItemFrm));
            System.Windows.Forms.DataGridViewCellStyle ItemHeadTblDataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
            MinMaxStatusCmb = new System.Windows.Forms.ComboBox();
            Button45 = new System.Windows.Forms.Button();
            Button48 = new System.Windows.Forms.Button();
            Button49 = new System.Windows.Forms.Button();
            MaxRateTxt = new System.Windows.Forms.TextBox();
            MinRateTxt = new System.Windows.Forms.TextBox();
            NewImportImg = new System.Windows.Forms.TextBox();
            ExpiryCmb = new System.Windows.Forms.ComboBox();
            Button28 = new System.Windows.Forms.Button();
            Button27 = new System.Windows.Forms.Button();
            DescriptionTxt = new System.Windows.Forms.TextBox();
            Button25 = new System.Windows.Forms.Button();
            DiscountPerTxt = new System.Windows.Forms.TextBox();
            Button24 = new System.Windows.Forms.Button();
            ReOrderLevelTxt = new System.Windows.Forms.TextBox();
            Button16 = new System.Windows.Forms.Button();
            TaxClassCmb = new System.Windows.Forms.ComboBox();
            TaxHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            MRPTxt = new System.Windows.Forms.TextBox();
            Button15 = new System.Windows.Forms.Button();
            WholeSaleRateTxt = new System.Windows.Forms.TextBox();
            Button14 = new System.Windows.Forms.Button();
            SalesRateTxt = new System.Windows.Forms.TextBox();
            Button13 = new System.Windows.Forms.Button();
            CostRateTxt = new System.Windows.Forms.TextBox();
            Button12 = new System.Windows.Forms.Button();
            Button11 = new System.Windows.Forms.Button();
            RackCmb = new System.Windows.Forms.ComboBox();
            RackHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            Button10 = new System.Windows.Forms.Button();
            ManufactCmb = new System.Windows.Forms.ComboBox();
            ManufacturerTblBindingSource = new System.Windows.Forms.BindingSource(components);
            Button9 = new System.Windows.Forms.Button();
            CategoryCmb = new System.Windows.Forms.ComboBox();
            CategoryHeadBindingSource = new System.Windows.Forms.BindingSource(components);
            Button8 = new System.Windows.Forms.Button();
            UnitCmb = new System.Windows.Forms.ComboBox();
            UnitTblBindingSource = new System.Windows.Forms.BindingSource(components);
            Button7 = new System.Windows.Forms.Button();
            ItemModeCmb = new System.Windows.Forms.ComboBox();
            Button6 = new System.Windows.Forms.Button();
            BarCodeTxt = new System.Windows.Forms.TextBox();
            Button3 = new System.Windows.Forms.Button();
            ItemCodeTxt = new System.Windows.Forms.TextBox();
            Button2 = new System.Windows.Forms.Button();
            ItemNameDefLangTxt = new System.Windows.Forms.TextBox();
            Button1 = new System.Windows.Forms.Button();
            ItemNameTxt = new System.Windows.Forms.TextBox();
            SaveBtn2 = new System.Windows.Forms.Button();
            CategoryHeadTableAdapter = new DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter();
            UnitTblTableAdapter = new DordaFenDBDataSetTableAdapters.UnitTblTableAdapter();
            ManufacturerTblTableAdapter = new DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter();
            RackHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.RackHeadTblTableAdapter();
            TaxHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            PurchaseVATPerTextBox = new System.Windows.Forms.TextBox();
            SalesVatPerTextBox = new System.Windows.Forms.TextBox();
            CGSTPerTextBox = new System.Windows.Forms.TextBox();
            SGSTPerTextBox = new System.Windows.Forms.TextBox();
            IGSTPerTextBox = new System.Windows.Forms.TextBox();
            CessPerTextBox = new System.Windows.Forms.TextBox();
            LinkLabel1 = new System.Windows.Forms.LinkLabel();
            ItemImagePictureBox1 = new System.Windows.Forms.PictureBox();
            Button4 = new System.Windows.Forms.Button();
            Button17 = new System.Windows.Forms.Button();
            Button18 = new System.Windows.Forms.Button();
            Button19 = new System.Windows.Forms.Button();
            Button20 = new System.Windows.Forms.Button();
            Button21 = new System.Windows.Forms.Button();
            Button22 = new System.Windows.Forms.Button();
            Panel1 = new System.Windows.Forms.Panel();
            RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            Button23 = new System.Windows.Forms.Button();
            Button26 = new System.Windows.Forms.Button();
            Button29 = new System.Windows.Forms.Button();
            Button30 = new System.Windows.Forms.Button();
            Button31 = new System.Windows.Forms.Button();
            SerialsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            SerialsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter();
            ItemCodeStatusTextBox = new System.Windows.Forms.TextBox();
            ItemCodePrefixTextBox = new System.Windows.Forms.TextBox();
            ItemCodeStartingTextBox = new System.Windows.Forms.TextBox();
            BarcodeStatusTextBox = new System.Windows.Forms.TextBox();
            BarcodePrefixTextBox = new System.Windows.Forms.TextBox();
            BarcodeStaringTextBox = new System.Windows.Forms.TextBox();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            ItemCodeAvoidSpecialCharTextBox = new System.Windows.Forms.TextBox();
            newpermission = new System.Windows.Forms.TextBox();
            PermissionTimer = new System.Windows.Forms.Timer(components);
            saveandnew = new System.Windows.Forms.Button();
            Button34 = new System.Windows.Forms.Button();
            ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            ItemHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            ItemHeadTblDataGridView1 = new System.Windows.Forms.DataGridView();
            ItemNameDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemNameOthLangDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemCodeDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemBarcodeDataGridViewTextBoxColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(components);
            ItemCodePartNoSettingsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            BarcodeSettingsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ItemProductListImportFromExcelToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            AutoPricePercentageSettingsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ShortKeysToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            OpenFileDialog1 = new System.Windows.Forms.OpenFileDialog();
            Button32 = new System.Windows.Forms.Button();
            srpercentage = new System.Windows.Forms.TextBox();
            Button33 = new System.Windows.Forms.Button();
            Button35 = new System.Windows.Forms.Button();
            Button36 = new System.Windows.Forms.Button();
            Button37 = new System.Windows.Forms.Button();
            wsrpercentage = new System.Windows.Forms.TextBox();
            mrppercentage = new System.Windows.Forms.TextBox();
            minratepercentage = new System.Windows.Forms.TextBox();
            maxratepercentage = new System.Windows.Forms.TextBox();
            ItemHeadSettingsBindingSource = new System.Windows.Forms.BindingSource(components);
            ItemHeadSettingsTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter();
            SalesRatePercentageTextBox = new System.Windows.Forms.TextBox();
            WholeSaleRatePercentageTextBox = new System.Windows.Forms.TextBox();
            MRPRatePercentageTextBox = new System.Windows.Forms.TextBox();
            MINRatePercentageTextBox = new System.Windows.Forms.TextBox();
            MAXRatePercentageTextBox = new System.Windows.Forms.TextBox();
            GroupBox2 = new System.Windows.Forms.GroupBox();
            DecimalPlaceBtn = new System.Windows.Forms.Button();
            SaveLastValue = new System.Windows.Forms.Button();
            OpenLastValue = new System.Windows.Forms.Button();
            MessageTxt = new System.Windows.Forms.TextBox();
            MoveLbl = new System.Windows.Forms.Label();
            CategoryDefTaxClassTextBox = new System.Windows.Forms.TextBox();
            SectionsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            SectionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter();
            SectionCmb = new System.Windows.Forms.ComboBox();
            Button5 = new System.Windows.Forms.Button();
            NewSectionBtn = new System.Windows.Forms.Button();
            SrvRemindercmb = new System.Windows.Forms.ComboBox();
            Button38 = new System.Windows.Forms.Button();
            SrvReminderTxt = new System.Windows.Forms.TextBox();
            DueTittleCmb = new System.Windows.Forms.ComboBox();
            ReminderChk = new System.Windows.Forms.CheckBox();
            Button39 = new System.Windows.Forms.Button();
            Button40 = new System.Windows.Forms.Button();
            TCDiscriptionLabel1 = new System.Windows.Forms.Label();
            Button41 = new System.Windows.Forms.Button();
            CountryofOrgintxt = new System.Windows.Forms.TextBox();
            ConversionPnl = new System.Windows.Forms.Panel();
            MoreConverChk = new System.Windows.Forms.CheckBox();
            MoreConvPnl = new System.Windows.Forms.Panel();
            ItemName4th = new System.Windows.Forms.TextBox();
            Barcode4th = new System.Windows.Forms.TextBox();
            ItemName3rd = new System.Windows.Forms.TextBox();
            Barcode3rd = new System.Windows.Forms.TextBox();
            Button46 = new System.Windows.Forms.Button();
            MRPPrice4th = new System.Windows.Forms.TextBox();
            MRPBPer4th = new System.Windows.Forms.TextBox();
            WholeSale4th = new System.Windows.Forms.TextBox();
            WholePer4th = new System.Windows.Forms.TextBox();
            RetailAmt4th = new System.Windows.Forms.TextBox();
            RetailPer4th = new System.Windows.Forms.TextBox();
            Cost4th = new System.Windows.Forms.TextBox();
            UnitName4th = new System.Windows.Forms.TextBox();
            Qty4th = new System.Windows.Forms.TextBox();
            ConvUnit4th = new System.Windows.Forms.ComboBox();
            UnitTblBindingSource1 = new System.Windows.Forms.BindingSource(components);
            Button44 = new System.Windows.Forms.Button();
            MRPPrice3rd = new System.Windows.Forms.TextBox();
            MRPBPer3rd = new System.Windows.Forms.TextBox();
            WholeSale3rd = new System.Windows.Forms.TextBox();
            WholePer3rd = new System.Windows.Forms.TextBox();
            RetailAmt3rd = new System.Windows.Forms.TextBox();
            RetailPer3rd = new System.Windows.Forms.TextBox();
            Cost3rd = new System.Windows.Forms.TextBox();
            UnitName3rd = new System.Windows.Forms.TextBox();
            Qty3rd = new System.Windows.Forms.TextBox();
            ConvUnit3rd = new System.Windows.Forms.ComboBox();
            ItemName2nd = new System.Windows.Forms.TextBox();
            Barcode2nd = new System.Windows.Forms.TextBox();
            Label13 = new System.Windows.Forms.Label();
            Label12 = new System.Windows.Forms.Label();
            ItemNameBigger = new System.Windows.Forms.TextBox();
            BarcodeBigger = new System.Windows.Forms.TextBox();
            Label10 = new System.Windows.Forms.Label();
            Label11 = new System.Windows.Forms.Label();
            Label9 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Button43 = new System.Windows.Forms.Button();
            MRPPrice2nd = new System.Windows.Forms.TextBox();
            MRPBPer2nd = new System.Windows.Forms.TextBox();
            WholeSale2nd = new System.Windows.Forms.TextBox();
            WholePer2nd = new System.Windows.Forms.TextBox();
            RetailAmt2nd = new System.Windows.Forms.TextBox();
            RetailPer2nd = new System.Windows.Forms.TextBox();
            Cost2nd = new System.Windows.Forms.TextBox();
            UnitName2nd = new System.Windows.Forms.TextBox();
            Qty2nd = new System.Windows.Forms.TextBox();
            ConvUnit2nd = new System.Windows.Forms.ComboBox();
            Button42 = new System.Windows.Forms.Button();
            MRPPriceBigger = new System.Windows.Forms.TextBox();
            MRPBPerBigger = new System.Windows.Forms.TextBox();
            WholeSaleBigger = new System.Windows.Forms.TextBox();
            WholePerBigger = new System.Windows.Forms.TextBox();
            RetailAmtBigger = new System.Windows.Forms.TextBox();
            RetailPerBigger = new System.Windows.Forms.TextBox();
            CostBigger = new System.Windows.Forms.TextBox();
            UnitNameBigger = new System.Windows.Forms.TextBox();
            QtyBigger = new System.Windows.Forms.TextBox();
            ConvUnitBigger = new System.Windows.Forms.ComboBox();
            Label7 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            Label5 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label1 = new System.Windows.Forms.Label();
            RefreshBarcode = new System.Windows.Forms.LinkLabel();
            SearchModeTxt = new System.Windows.Forms.TextBox();
            Button47 = new System.Windows.Forms.Button();
            SupplierCMB = new System.Windows.Forms.ComboBox();
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            Button50 = new System.Windows.Forms.Button();
            RebatePer = new System.Windows.Forms.TextBox();
            LedgerHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            FillByLedLedgerTypeToolStrip = new System.Windows.Forms.ToolStrip();
            LedLedgerTypeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            LedLedgerTypeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByLedLedgerTypeToolStripButton = new System.Windows.Forms.ToolStripButton();
            ItemCodeStatusLabel = new System.Windows.Forms.Label();
            ItemCodePrefixLabel = new System.Windows.Forms.Label();
            ItemCodeStartingLabel = new System.Windows.Forms.Label();
            BarcodeStatusLabel = new System.Windows.Forms.Label();
            BarcodePrefixLabel = new System.Windows.Forms.Label();
            BarcodeStaringLabel = new System.Windows.Forms.Label();
            ItemCodeAvoidSpecialCharLabel = new System.Windows.Forms.Label();
            SalesRatePercentageLabel = new System.Windows.Forms.Label();
            WholeSaleRatePercentageLabel = new System.Windows.Forms.Label();
            MRPRatePercentageLabel = new System.Windows.Forms.Label();
            MINRatePercentageLabel = new System.Windows.Forms.Label();
            MAXRatePercentageLabel = new System.Windows.Forms.Label();
            CategoryDefTaxClassLabel = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)TaxHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            ((System.ComponentModel.ISupportInitialize)RackHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ManufacturerTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)CategoryHeadBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)UnitTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemImagePictureBox1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)SerialsTBLBindingSource).BeginInit();
            GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView1).BeginInit();
            ContextMenuStrip1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)ItemHeadSettingsBindingSource).BeginInit();
            GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)SectionsTBLBindingSource).BeginInit();
            ConversionPnl.SuspendLayout();
            MoreConvPnl.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)UnitTblBindingSource1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            FillByLedLedgerTypeToolStrip.SuspendLayout();
            SuspendLayout();
            // 
            // ItemCodeStatusLabel
            // 
            ItemCodeStatusLabel.AutoSize = true;
            ItemCodeStatusLabel.Location = new System.Drawing.Point(29, 29);
            ItemCodeStatusLabel.Name = "ItemCodeStatusLabel";
            ItemCodeStatusLabel.Size = new System.Drawing.Size(91, 13);
            ItemCodeStatusLabel.TabIndex = 0;
            ItemCodeStatusLabel.Text = "Item Code Status:";
            // 
            // ItemCodePrefixLabel
            // 
            ItemCodePrefixLabel.AutoSize = true;
            ItemCodePrefixLabel.Location = new System.Drawing.Point(33, 55);
            ItemCodePrefixLabel.Name = "ItemCodePrefixLabel";
            ItemCodePrefixLabel.Size = new System.Drawing.Size(87, 13);
            ItemCodePrefixLabel.TabIndex = 0;
            ItemCodePrefixLabel.Text = "Item Code Prefix:";
            // 
            // ItemCodeStartingLabel
            // 
            ItemCodeStartingLabel.AutoSize = true;
            ItemCodeStartingLabel.Location = new System.Drawing.Point(23, 81);
            ItemCodeStartingLabel.Name = "ItemCodeStartingLabel";
            ItemCodeStartingLabel.Size = new System.Drawing.Size(97, 13);
            ItemCodeStartingLabel.TabIndex = 0;
            ItemCodeStartingLabel.Text = "Item Code Starting:";
            // 
            // BarcodeStatusLabel
            // 
            BarcodeStatusLabel.AutoSize = true;
            BarcodeStatusLabel.Location = new System.Drawing.Point(37, 128);
            BarcodeStatusLabel.Name = "BarcodeStatusLabel";
            BarcodeStatusLabel.Size = new System.Drawing.Size(83, 13);
            BarcodeStatusLabel.TabIndex = 0;
            BarcodeStatusLabel.Text = "Barcode Status:";
            // 
            // BarcodePrefixLabel
            // 
            BarcodePrefixLabel.AutoSize = true;
            BarcodePrefixLabel.Location = new System.Drawing.Point(41, 154);
            BarcodePrefixLabel.Name = "BarcodePrefixLabel";
            BarcodePrefixLabel.Size = new System.Drawing.Size(79, 13);
            BarcodePrefixLabel.TabIndex = 0;
            BarcodePrefixLabel.Text = "Barcode Prefix:";
            // 
            // BarcodeStaringLabel
            // 
            BarcodeStaringLabel.AutoSize = true;
            BarcodeStaringLabel.Location = new System.Drawing.Point(34, 180);
            BarcodeStaringLabel.Name = "BarcodeStaringLabel";
            BarcodeStaringLabel.Size = new System.Drawing.Size(86, 13);
            BarcodeStaringLabel.TabIndex = 0;
            BarcodeStaringLabel.Text = "Barcode Staring:";
            // 
            // ItemCodeAvoidSpecialCharLabel
            // 
            ItemCodeAvoidSpecialCharLabel.AutoSize = true;
            ItemCodeAvoidSpecialCharLabel.Location = new System.Drawing.Point(28, 233);
            ItemCodeAvoidSpecialCharLabel.Name = "ItemCodeAvoidSpecialCharLabel";
            ItemCodeAvoidSpecialCharLabel.Size = new System.Drawing.Size(151, 13);
            ItemCodeAvoidSpecialCharLabel.TabIndex = 12;
            ItemCodeAvoidSpecialCharLabel.Text = "Item Code Avoid Special Char:";
            // 
            // SalesRatePercentageLabel
            // 
            SalesRatePercentageLabel.AutoSize = true;
            SalesRatePercentageLabel.Location = new System.Drawing.Point(48, 27);
            SalesRatePercentageLabel.Name = "SalesRatePercentageLabel";
            SalesRatePercentageLabel.Size = new System.Drawing.Size(120, 13);
            SalesRatePercentageLabel.TabIndex = 0;
            SalesRatePercentageLabel.Text = "Sales Rate Percentage:";
            // 
            // WholeSaleRatePercentageLabel
            // 
            WholeSaleRatePercentageLabel.AutoSize = true;
            WholeSaleRatePercentageLabel.Location = new System.Drawing.Point(19, 56);
            WholeSaleRatePercentageLabel.Name = "WholeSaleRatePercentageLabel";
            WholeSaleRatePercentageLabel.Size = new System.Drawing.Size(149, 13);
            WholeSaleRatePercentageLabel.TabIndex = 0;
            WholeSaleRatePercentageLabel.Text = "Whole Sale Rate Percentage:";
            // 
            // MRPRatePercentageLabel
            // 
            MRPRatePercentageLabel.AutoSize = true;
            MRPRatePercentageLabel.Location = new System.Drawing.Point(53, 86);
            MRPRatePercentageLabel.Name = "MRPRatePercentageLabel";
            MRPRatePercentageLabel.Size = new System.Drawing.Size(115, 13);
            MRPRatePercentageLabel.TabIndex = 0;
            MRPRatePercentageLabel.Text = "MRPRate Percentage:";
            // 
            // MINRatePercentageLabel
            // 
            MINRatePercentageLabel.AutoSize = true;
            MINRatePercentageLabel.Location = new System.Drawing.Point(57, 112);
            MINRatePercentageLabel.Name = "MINRatePercentageLabel";
            MINRatePercentageLabel.Size = new System.Drawing.Size(111, 13);
            MINRatePercentageLabel.TabIndex = 0;
            MINRatePercentageLabel.Text = "MINRate Percentage:";
            // 
            // MAXRatePercentageLabel
            // 
            MAXRatePercentageLabel.AutoSize = true;
            MAXRatePercentageLabel.Location = new System.Drawing.Point(54, 138);
            MAXRatePercentageLabel.Name = "MAXRatePercentageLabel";
            MAXRatePercentageLabel.Size = new System.Drawing.Size(114, 13);
            MAXRatePercentageLabel.TabIndex = 0;
            MAXRatePercentageLabel.Text = "MAXRate Percentage:";
            // 
            // CategoryDefTaxClassLabel
            // 
            CategoryDefTaxClassLabel.AutoSize = true;
            CategoryDefTaxClassLabel.Location = new System.Drawing.Point(1074, 88);
            CategoryDefTaxClassLabel.Name = "CategoryDefTaxClassLabel";
            CategoryDefTaxClassLabel.Size = new System.Drawing.Size(121, 13);
            CategoryDefTaxClassLabel.TabIndex = 0;
            CategoryDefTaxClassLabel.Text = "Category Def Tax Class:";
            // 
            // MinMaxStatusCmb
            // 
            MinMaxStatusCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            MinMaxStatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            MinMaxStatusCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MinMaxStatusCmb.FormattingEnabled = true;
            MinMaxStatusCmb.Items.AddRange(new object[] { "Disabled", "Enabled" });
            MinMaxStatusCmb.Location = new System.Drawing.Point(340, 513);
            MinMaxStatusCmb.Name = "MinMaxStatusCmb";
            MinMaxStatusCmb.Size = new System.Drawing.Size(152, 23);
            MinMaxStatusCmb.TabIndex = 233;
            // 
            // Button45
            // 
            Button45.BackColor = System.Drawing.Color.Teal;
            Button45.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button45.FlatAppearance.BorderSize = 0;
            Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button45.ForeColor = System.Drawing.Color.White;
            Button45.Location = new System.Drawing.Point(340, 488);
            Button45.Name = "Button45";
            Button45.Size = new System.Drawing.Size(152, 25);
            Button45.TabIndex = 388;
            Button45.Text = "Min And Max Status";
            Button45.UseVisualStyleBackColor = false;
            // 
            // Button48
            // 
            Button48.BackColor = System.Drawing.Color.Teal;
            Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button48.FlatAppearance.BorderSize = 0;
            Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button48.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button48.ForeColor = System.Drawing.Color.White;
            Button48.Location = new System.Drawing.Point(204, 488);
            Button48.Name = "Button48";
            Button48.Size = new System.Drawing.Size(127, 25);
            Button48.TabIndex = 387;
            Button48.Text = "Maximum Rate";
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
            Button49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button49.ForeColor = System.Drawing.Color.White;
            Button49.Location = new System.Drawing.Point(52, 488);
            Button49.Name = "Button49";
            Button49.Size = new System.Drawing.Size(118, 25);
            Button49.TabIndex = 386;
            Button49.Text = "Minimum Rate";
            Button49.UseVisualStyleBackColor = false;
            // 
            // MaxRateTxt
            // 
            MaxRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MaxRateTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MaxRateTxt.Location = new System.Drawing.Point(212, 513);
            MaxRateTxt.Name = "MaxRateTxt";
            MaxRateTxt.Size = new System.Drawing.Size(119, 22);
            MaxRateTxt.TabIndex = 25;
            MaxRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // MinRateTxt
            // 
            MinRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MinRateTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MinRateTxt.Location = new System.Drawing.Point(51, 513);
            MinRateTxt.Name = "MinRateTxt";
            MinRateTxt.Size = new System.Drawing.Size(119, 22);
            MinRateTxt.TabIndex = 23;
            MinRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // NewImportImg
            // 
            NewImportImg.BackColor = System.Drawing.SystemColors.Control;
            NewImportImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            NewImportImg.Enabled = false;
            NewImportImg.Location = new System.Drawing.Point(674, 366);
            NewImportImg.Name = "NewImportImg";
            NewImportImg.Size = new System.Drawing.Size(299, 20);
            NewImportImg.TabIndex = 382;
            // 
            // ExpiryCmb
            // 
            ExpiryCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ExpiryCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ExpiryCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ExpiryCmb.FormattingEnabled = true;
            ExpiryCmb.ItemHeight = 15;
            ExpiryCmb.Items.AddRange(new object[] { "Disabled", "Enabled" });
            ExpiryCmb.Location = new System.Drawing.Point(479, 218);
            ExpiryCmb.Name = "ExpiryCmb";
            ExpiryCmb.Size = new System.Drawing.Size(172, 23);
            ExpiryCmb.TabIndex = 12;
            // 
            // Button28
            // 
            Button28.BackColor = System.Drawing.Color.Teal;
            Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button28.FlatAppearance.BorderSize = 0;
            Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button28.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button28.ForeColor = System.Drawing.Color.White;
            Button28.Location = new System.Drawing.Point(337, 218);
            Button28.Name = "Button28";
            Button28.Size = new System.Drawing.Size(142, 23);
            Button28.TabIndex = 380;
            Button28.Text = "Expiry / Batch / LOT";
            Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button28.UseVisualStyleBackColor = false;
            // 
            // Button27
            // 
            Button27.BackColor = System.Drawing.Color.Teal;
            Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button27.FlatAppearance.BorderSize = 0;
            Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button27.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button27.ForeColor = System.Drawing.Color.White;
            Button27.Location = new System.Drawing.Point(18, 557);
            Button27.Name = "Button27";
            Button27.Size = new System.Drawing.Size(72, 67);
            Button27.TabIndex = 379;
            Button27.Text = "Notes";
            Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button27.UseVisualStyleBackColor = false;
            // 
            // DescriptionTxt
            // 
            DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            DescriptionTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            DescriptionTxt.Location = new System.Drawing.Point(90, 557);
            DescriptionTxt.Multiline = true;
            DescriptionTxt.Name = "DescriptionTxt";
            DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            DescriptionTxt.Size = new System.Drawing.Size(402, 67);
            DescriptionTxt.TabIndex = 28;
            // 
            // Button25
            // 
            Button25.BackColor = System.Drawing.Color.Teal;
            Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button25.FlatAppearance.BorderSize = 0;
            Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button25.ForeColor = System.Drawing.Color.White;
            Button25.Location = new System.Drawing.Point(499, 513);
            Button25.Name = "Button25";
            Button25.Size = new System.Drawing.Size(89, 22);
            Button25.TabIndex = 378;
            Button25.Text = "Discount %";
            Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button25.UseVisualStyleBackColor = false;
            // 
            // DiscountPerTxt
            // 
            DiscountPerTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            DiscountPerTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            DiscountPerTxt.Location = new System.Drawing.Point(588, 513);
            DiscountPerTxt.Name = "DiscountPerTxt";
            DiscountPerTxt.Size = new System.Drawing.Size(63, 22);
            DiscountPerTxt.TabIndex = 27;
            // 
            // Button24
            // 
            Button24.BackColor = System.Drawing.Color.Teal;
            Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button24.FlatAppearance.BorderSize = 0;
            Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button24.ForeColor = System.Drawing.Color.White;
            Button24.Location = new System.Drawing.Point(499, 488);
            Button24.Name = "Button24";
            Button24.Size = new System.Drawing.Size(89, 22);
            Button24.TabIndex = 377;
            Button24.Text = "Re Order Level";
            Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button24.UseVisualStyleBackColor = false;
            // 
            // ReOrderLevelTxt
            // 
            ReOrderLevelTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ReOrderLevelTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ReOrderLevelTxt.Location = new System.Drawing.Point(588, 488);
            ReOrderLevelTxt.Name = "ReOrderLevelTxt";
            ReOrderLevelTxt.Size = new System.Drawing.Size(63, 22);
            ReOrderLevelTxt.TabIndex = 26;
            // 
            // Button16
            // 
            Button16.BackColor = System.Drawing.Color.Teal;
            Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button16.FlatAppearance.BorderSize = 0;
            Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button16.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button16.ForeColor = System.Drawing.Color.White;
            Button16.Location = new System.Drawing.Point(337, 187);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(104, 23);
            Button16.TabIndex = 376;
            Button16.Text = "Tax Class / HSN";
            Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button16.UseVisualStyleBackColor = false;
            // 
            // TaxClassCmb
            // 
            TaxClassCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            TaxClassCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            TaxClassCmb.DataSource = TaxHeadTblBindingSource;
            TaxClassCmb.DisplayMember = "TaxSpecifcID";
            TaxClassCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            TaxClassCmb.FormattingEnabled = true;
            TaxClassCmb.Location = new System.Drawing.Point(439, 187);
            TaxClassCmb.Name = "TaxClassCmb";
            TaxClassCmb.Size = new System.Drawing.Size(173, 23);
            TaxClassCmb.TabIndex = 11;
            // 
            // TaxHeadTblBindingSource
            // 
            TaxHeadTblBindingSource.DataMember = "TaxHeadTbl";
            TaxHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // MRPTxt
            // 
            MRPTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPTxt.Location = new System.Drawing.Point(532, 446);
            MRPTxt.Name = "MRPTxt";
            MRPTxt.Size = new System.Drawing.Size(119, 22);
            MRPTxt.TabIndex = 21;
            MRPTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Button15
            // 
            Button15.BackColor = System.Drawing.Color.Teal;
            Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button15.FlatAppearance.BorderSize = 0;
            Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button15.ForeColor = System.Drawing.Color.White;
            Button15.Location = new System.Drawing.Point(531, 423);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(120, 23);
            Button15.TabIndex = 375;
            Button15.Text = "MRP";
            Button15.UseVisualStyleBackColor = false;
            // 
            // WholeSaleRateTxt
            // 
            WholeSaleRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholeSaleRateTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholeSaleRateTxt.Location = new System.Drawing.Point(373, 446);
            WholeSaleRateTxt.Name = "WholeSaleRateTxt";
            WholeSaleRateTxt.Size = new System.Drawing.Size(119, 22);
            WholeSaleRateTxt.TabIndex = 19;
            WholeSaleRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Button14
            // 
            Button14.BackColor = System.Drawing.Color.Teal;
            Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button14.FlatAppearance.BorderSize = 0;
            Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button14.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button14.ForeColor = System.Drawing.Color.White;
            Button14.Location = new System.Drawing.Point(371, 423);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(121, 23);
            Button14.TabIndex = 374;
            Button14.Text = "Whole Sale Rate";
            Button14.UseVisualStyleBackColor = false;
            // 
            // SalesRateTxt
            // 
            SalesRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            SalesRateTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            SalesRateTxt.Location = new System.Drawing.Point(212, 446);
            SalesRateTxt.Name = "SalesRateTxt";
            SalesRateTxt.Size = new System.Drawing.Size(119, 22);
            SalesRateTxt.TabIndex = 17;
            SalesRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Button13
            // 
            Button13.BackColor = System.Drawing.Color.Teal;
            Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button13.FlatAppearance.BorderSize = 0;
            Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button13.ForeColor = System.Drawing.Color.White;
            Button13.Location = new System.Drawing.Point(212, 423);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(119, 23);
            Button13.TabIndex = 373;
            Button13.Text = "Sales Rate";
            Button13.UseVisualStyleBackColor = false;
            // 
            // CostRateTxt
            // 
            CostRateTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            CostRateTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            CostRateTxt.Location = new System.Drawing.Point(18, 446);
            CostRateTxt.Name = "CostRateTxt";
            CostRateTxt.Size = new System.Drawing.Size(152, 22);
            CostRateTxt.TabIndex = 15;
            CostRateTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Button12
            // 
            Button12.BackColor = System.Drawing.Color.Teal;
            Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button12.FlatAppearance.BorderSize = 0;
            Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button12.ForeColor = System.Drawing.Color.White;
            Button12.Location = new System.Drawing.Point(18, 423);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(152, 23);
            Button12.TabIndex = 372;
            Button12.Text = "Cost Rate";
            Button12.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = System.Drawing.Color.Teal;
            Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button11.FlatAppearance.BorderSize = 0;
            Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button11.ForeColor = System.Drawing.Color.White;
            Button11.Location = new System.Drawing.Point(18, 277);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(104, 23);
            Button11.TabIndex = 371;
            Button11.Text = "Rack";
            Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button11.UseVisualStyleBackColor = false;
            // 
            // RackCmb
            // 
            RackCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            RackCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            RackCmb.DataSource = RackHeadTblBindingSource;
            RackCmb.DisplayMember = "RackName";
            RackCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RackCmb.FormattingEnabled = true;
            RackCmb.Location = new System.Drawing.Point(122, 277);
            RackCmb.Name = "RackCmb";
            RackCmb.Size = new System.Drawing.Size(150, 23);
            RackCmb.TabIndex = 7;
            // 
            // RackHeadTblBindingSource
            // 
            RackHeadTblBindingSource.DataMember = "RackHeadTbl";
            RackHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Button10
            // 
            Button10.BackColor = System.Drawing.Color.Teal;
            Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button10.FlatAppearance.BorderSize = 0;
            Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button10.ForeColor = System.Drawing.Color.White;
            Button10.Location = new System.Drawing.Point(271, 218);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(39, 23);
            Button10.TabIndex = 370;
            Button10.Text = "New";
            Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button10.UseVisualStyleBackColor = false;
            // 
            // ManufactCmb
            // 
            ManufactCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            ManufactCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ManufactCmb.DataSource = ManufacturerTblBindingSource;
            ManufactCmb.DisplayMember = "ManufacturerName";
            ManufactCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ManufactCmb.FormattingEnabled = true;
            ManufactCmb.Location = new System.Drawing.Point(122, 218);
            ManufactCmb.Name = "ManufactCmb";
            ManufactCmb.Size = new System.Drawing.Size(150, 23);
            ManufactCmb.TabIndex = 5;
            // 
            // ManufacturerTblBindingSource
            // 
            ManufacturerTblBindingSource.DataMember = "ManufacturerTbl";
            ManufacturerTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.Teal;
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(271, 247);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(39, 23);
            Button9.TabIndex = 369;
            Button9.Text = "New";
            Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // CategoryCmb
            // 
            CategoryCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            CategoryCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            CategoryCmb.DataSource = CategoryHeadBindingSource;
            CategoryCmb.DisplayMember = "CategoryName";
            CategoryCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            CategoryCmb.FormattingEnabled = true;
            CategoryCmb.Location = new System.Drawing.Point(122, 247);
            CategoryCmb.Name = "CategoryCmb";
            CategoryCmb.Size = new System.Drawing.Size(150, 23);
            CategoryCmb.TabIndex = 6;
            // 
            // CategoryHeadBindingSource
            // 
            CategoryHeadBindingSource.DataMember = "CategoryHead";
            CategoryHeadBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.Teal;
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Location = new System.Drawing.Point(271, 367);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(38, 23);
            Button8.TabIndex = 368;
            Button8.Text = "New";
            Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button8.UseVisualStyleBackColor = false;
            // 
            // UnitCmb
            // 
            UnitCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            UnitCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            UnitCmb.DataSource = UnitTblBindingSource;
            UnitCmb.DisplayMember = "UnitName";
            UnitCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            UnitCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            UnitCmb.FormattingEnabled = true;
            UnitCmb.Location = new System.Drawing.Point(122, 367);
            UnitCmb.Name = "UnitCmb";
            UnitCmb.Size = new System.Drawing.Size(150, 23);
            UnitCmb.TabIndex = 10;
            // 
            // UnitTblBindingSource
            // 
            UnitTblBindingSource.DataMember = "UnitTbl";
            UnitTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Button7
            // 
            Button7.BackColor = System.Drawing.Color.Teal;
            Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button7.FlatAppearance.BorderSize = 0;
            Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button7.ForeColor = System.Drawing.Color.White;
            Button7.Location = new System.Drawing.Point(18, 187);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(104, 23);
            Button7.TabIndex = 367;
            Button7.Text = "Mode Of Item";
            Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button7.UseVisualStyleBackColor = false;
            // 
            // ItemModeCmb
            // 
            ItemModeCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            ItemModeCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ItemModeCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemModeCmb.FormattingEnabled = true;
            ItemModeCmb.Items.AddRange(new object[] { "GOODS", "SERVICES", "GROUP ITEMS", "FINISHED GOODS" });
            ItemModeCmb.Location = new System.Drawing.Point(122, 187);
            ItemModeCmb.Name = "ItemModeCmb";
            ItemModeCmb.Size = new System.Drawing.Size(187, 23);
            ItemModeCmb.TabIndex = 4;
            // 
            // Button6
            // 
            Button6.BackColor = System.Drawing.Color.Teal;
            Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button6.FlatAppearance.BorderSize = 0;
            Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button6.ForeColor = System.Drawing.Color.White;
            Button6.Location = new System.Drawing.Point(18, 133);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(128, 22);
            Button6.TabIndex = 366;
            Button6.Text = "Bar Code";
            Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button6.UseVisualStyleBackColor = false;
            // 
            // BarCodeTxt
            // 
            BarCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            BarCodeTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            BarCodeTxt.Location = new System.Drawing.Point(146, 133);
            BarCodeTxt.Name = "BarCodeTxt";
            BarCodeTxt.Size = new System.Drawing.Size(505, 22);
            BarCodeTxt.TabIndex = 3;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.Teal;
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(18, 104);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(128, 22);
            Button3.TabIndex = 365;
            Button3.Text = "Item Code / Part No";
            Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // ItemCodeTxt
            // 
            ItemCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemCodeTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemCodeTxt.Location = new System.Drawing.Point(146, 104);
            ItemCodeTxt.Name = "ItemCodeTxt";
            ItemCodeTxt.Size = new System.Drawing.Size(505, 22);
            ItemCodeTxt.TabIndex = 2;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(18, 75);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(128, 22);
            Button2.TabIndex = 364;
            Button2.Text = "Def Language";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // ItemNameDefLangTxt
            // 
            ItemNameDefLangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemNameDefLangTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemNameDefLangTxt.Location = new System.Drawing.Point(146, 75);
            ItemNameDefLangTxt.Name = "ItemNameDefLangTxt";
            ItemNameDefLangTxt.Size = new System.Drawing.Size(505, 22);
            ItemNameDefLangTxt.TabIndex = 1;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(18, 46);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(128, 22);
            Button1.TabIndex = 363;
            Button1.Text = "Item Name";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // ItemNameTxt
            // 
            ItemNameTxt.BackColor = System.Drawing.Color.White;
            ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemNameTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemNameTxt.Location = new System.Drawing.Point(146, 46);
            ItemNameTxt.Name = "ItemNameTxt";
            ItemNameTxt.Size = new System.Drawing.Size(505, 22);
            ItemNameTxt.TabIndex = 0;
            // 
            // SaveBtn2
            // 
            SaveBtn2.BackColor = System.Drawing.Color.Teal;
            SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            SaveBtn2.FlatAppearance.BorderSize = 0;
            SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SaveBtn2.ForeColor = System.Drawing.Color.White;
            SaveBtn2.Location = new System.Drawing.Point(806, 588);
            SaveBtn2.Name = "SaveBtn2";
            SaveBtn2.Size = new System.Drawing.Size(123, 31);
            SaveBtn2.TabIndex = 29;
            SaveBtn2.Text = "Save And Close";
            SaveBtn2.UseVisualStyleBackColor = false;
            // 
            // CategoryHeadTableAdapter
            // 
            CategoryHeadTableAdapter.ClearBeforeFill = true;
            // 
            // UnitTblTableAdapter
            // 
            UnitTblTableAdapter.ClearBeforeFill = true;
            // 
            // ManufacturerTblTableAdapter
            // 
            ManufacturerTblTableAdapter.ClearBeforeFill = true;
            // 
            // RackHeadTblTableAdapter
            // 
            RackHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // TaxHeadTblTableAdapter
            // 
            TaxHeadTblTableAdapter.ClearBeforeFill = true;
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
            TableAdapterManager.CategoryHeadTableAdapter = CategoryHeadTableAdapter;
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
            TableAdapterManager.ManufacturerTblTableAdapter = ManufacturerTblTableAdapter;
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
            TableAdapterManager.RackHeadTblTableAdapter = RackHeadTblTableAdapter;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SectionsTBLTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.ShiftsTableAdapter = null;
            TableAdapterManager.ShiftTenderTblTableAdapter = null;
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
            TableAdapterManager.TaxHeadTblTableAdapter = TaxHeadTblTableAdapter;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TradingAccountTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = UnitTblTableAdapter;
            TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.WIPStagesTableAdapter = null;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // PurchaseVATPerTextBox
            // 
            PurchaseVATPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            PurchaseVATPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "PurchaseVATPer", true));
            PurchaseVATPerTextBox.Enabled = false;
            PurchaseVATPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            PurchaseVATPerTextBox.Location = new System.Drawing.Point(1121, 189);
            PurchaseVATPerTextBox.Name = "PurchaseVATPerTextBox";
            PurchaseVATPerTextBox.Size = new System.Drawing.Size(74, 22);
            PurchaseVATPerTextBox.TabIndex = 391;
            // 
            // SalesVatPerTextBox
            // 
            SalesVatPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            SalesVatPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "SalesVatPer", true));
            SalesVatPerTextBox.Enabled = false;
            SalesVatPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SalesVatPerTextBox.Location = new System.Drawing.Point(1281, 189);
            SalesVatPerTextBox.Name = "SalesVatPerTextBox";
            SalesVatPerTextBox.Size = new System.Drawing.Size(74, 22);
            SalesVatPerTextBox.TabIndex = 392;
            // 
            // CGSTPerTextBox
            // 
            CGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            CGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "CGSTPer", true));
            CGSTPerTextBox.Enabled = false;
            CGSTPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CGSTPerTextBox.Location = new System.Drawing.Point(1281, 218);
            CGSTPerTextBox.Name = "CGSTPerTextBox";
            CGSTPerTextBox.Size = new System.Drawing.Size(74, 22);
            CGSTPerTextBox.TabIndex = 393;
            // 
            // SGSTPerTextBox
            // 
            SGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            SGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "SGSTPer", true));
            SGSTPerTextBox.Enabled = false;
            SGSTPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SGSTPerTextBox.Location = new System.Drawing.Point(1121, 219);
            SGSTPerTextBox.Name = "SGSTPerTextBox";
            SGSTPerTextBox.Size = new System.Drawing.Size(74, 22);
            SGSTPerTextBox.TabIndex = 394;
            // 
            // IGSTPerTextBox
            // 
            IGSTPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            IGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "IGSTPer", true));
            IGSTPerTextBox.Enabled = false;
            IGSTPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            IGSTPerTextBox.Location = new System.Drawing.Point(1121, 247);
            IGSTPerTextBox.Name = "IGSTPerTextBox";
            IGSTPerTextBox.Size = new System.Drawing.Size(74, 22);
            IGSTPerTextBox.TabIndex = 395;
            // 
            // CessPerTextBox
            // 
            CessPerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            CessPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "CessPer", true));
            CessPerTextBox.Enabled = false;
            CessPerTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CessPerTextBox.Location = new System.Drawing.Point(1281, 247);
            CessPerTextBox.Name = "CessPerTextBox";
            CessPerTextBox.Size = new System.Drawing.Size(74, 22);
            CessPerTextBox.TabIndex = 396;
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.BackColor = System.Drawing.SystemColors.Control;
            LinkLabel1.Location = new System.Drawing.Point(901, 369);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new System.Drawing.Size(68, 13);
            LinkLabel1.TabIndex = 398;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = "Import Image";
            // 
            // ItemImagePictureBox1
            // 
            ItemImagePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemImagePictureBox1.Location = new System.Drawing.Point(674, 385);
            ItemImagePictureBox1.Name = "ItemImagePictureBox1";
            ItemImagePictureBox1.Size = new System.Drawing.Size(299, 178);
            ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            ItemImagePictureBox1.TabIndex = 397;
            ItemImagePictureBox1.TabStop = false;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.Teal;
            Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button4.ForeColor = System.Drawing.Color.White;
            Button4.Location = new System.Drawing.Point(898, 0);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(94, 33);
            Button4.TabIndex = 41;
            Button4.Text = "X";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Button17
            // 
            Button17.BackColor = System.Drawing.Color.Teal;
            Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button17.FlatAppearance.BorderSize = 0;
            Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button17.ForeColor = System.Drawing.Color.White;
            Button17.Location = new System.Drawing.Point(1041, 189);
            Button17.Name = "Button17";
            Button17.Size = new System.Drawing.Size(80, 22);
            Button17.TabIndex = 400;
            Button17.Text = "P VAT %";
            Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button17.UseVisualStyleBackColor = false;
            // 
            // Button18
            // 
            Button18.BackColor = System.Drawing.Color.Teal;
            Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button18.FlatAppearance.BorderSize = 0;
            Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button18.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button18.ForeColor = System.Drawing.Color.White;
            Button18.Location = new System.Drawing.Point(1201, 189);
            Button18.Name = "Button18";
            Button18.Size = new System.Drawing.Size(80, 22);
            Button18.TabIndex = 401;
            Button18.Text = "SaVAT %";
            Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button18.UseVisualStyleBackColor = false;
            // 
            // Button19
            // 
            Button19.BackColor = System.Drawing.Color.Teal;
            Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button19.FlatAppearance.BorderSize = 0;
            Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button19.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button19.ForeColor = System.Drawing.Color.White;
            Button19.Location = new System.Drawing.Point(1041, 219);
            Button19.Name = "Button19";
            Button19.Size = new System.Drawing.Size(80, 22);
            Button19.TabIndex = 403;
            Button19.Text = "SGST %";
            Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button19.UseVisualStyleBackColor = false;
            // 
            // Button20
            // 
            Button20.BackColor = System.Drawing.Color.Teal;
            Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button20.FlatAppearance.BorderSize = 0;
            Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button20.ForeColor = System.Drawing.Color.White;
            Button20.Location = new System.Drawing.Point(1201, 218);
            Button20.Name = "Button20";
            Button20.Size = new System.Drawing.Size(80, 22);
            Button20.TabIndex = 402;
            Button20.Text = "CGST %";
            Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button20.UseVisualStyleBackColor = false;
            // 
            // Button21
            // 
            Button21.BackColor = System.Drawing.Color.Teal;
            Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button21.FlatAppearance.BorderSize = 0;
            Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button21.ForeColor = System.Drawing.Color.White;
            Button21.Location = new System.Drawing.Point(1201, 247);
            Button21.Name = "Button21";
            Button21.Size = new System.Drawing.Size(80, 22);
            Button21.TabIndex = 405;
            Button21.Text = "CESS %";
            Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button21.UseVisualStyleBackColor = false;
            // 
            // Button22
            // 
            Button22.BackColor = System.Drawing.Color.Teal;
            Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button22.FlatAppearance.BorderSize = 0;
            Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button22.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button22.ForeColor = System.Drawing.Color.White;
            Button22.Location = new System.Drawing.Point(1041, 247);
            Button22.Name = "Button22";
            Button22.Size = new System.Drawing.Size(80, 22);
            Button22.TabIndex = 404;
            Button22.Text = "IGST %";
            Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button22.UseVisualStyleBackColor = false;
            // 
            // Panel1
            // 
            Panel1.BackColor = System.Drawing.Color.Gainsboro;
            Panel1.Location = new System.Drawing.Point(660, 49);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(6, 546);
            Panel1.TabIndex = 406;
            // 
            // RectangleShape2
            // 
            RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            RectangleShape2.BorderWidth = 6;
            RectangleShape2.Location = new System.Drawing.Point(1193, 357);
            RectangleShape2.Name = "RectangleShape2";
            RectangleShape2.Size = new System.Drawing.Size(57, 17);
            // 
            // ShapeContainer1
            // 
            ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { RectangleShape2 });
            ShapeContainer1.Size = new System.Drawing.Size(991, 638);
            ShapeContainer1.TabIndex = 407;
            ShapeContainer1.TabStop = false;
            // 
            // Button23
            // 
            Button23.BackColor = System.Drawing.Color.Teal;
            Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button23.FlatAppearance.BorderSize = 0;
            Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button23.ForeColor = System.Drawing.Color.White;
            Button23.Location = new System.Drawing.Point(18, 367);
            Button23.Name = "Button23";
            Button23.Size = new System.Drawing.Size(104, 23);
            Button23.TabIndex = 410;
            Button23.Text = "Unit";
            Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button23.UseVisualStyleBackColor = false;
            // 
            // Button26
            // 
            Button26.BackColor = System.Drawing.Color.Teal;
            Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button26.FlatAppearance.BorderSize = 0;
            Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button26.ForeColor = System.Drawing.Color.White;
            Button26.Location = new System.Drawing.Point(18, 247);
            Button26.Name = "Button26";
            Button26.Size = new System.Drawing.Size(104, 23);
            Button26.TabIndex = 411;
            Button26.Text = "Category";
            Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button26.UseVisualStyleBackColor = false;
            // 
            // Button29
            // 
            Button29.BackColor = System.Drawing.Color.Teal;
            Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button29.FlatAppearance.BorderSize = 0;
            Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button29.ForeColor = System.Drawing.Color.White;
            Button29.Location = new System.Drawing.Point(18, 218);
            Button29.Name = "Button29";
            Button29.Size = new System.Drawing.Size(104, 23);
            Button29.TabIndex = 412;
            Button29.Text = "Manufacturer";
            Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button29.UseVisualStyleBackColor = false;
            // 
            // Button30
            // 
            Button30.BackColor = System.Drawing.Color.Teal;
            Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button30.FlatAppearance.BorderSize = 0;
            Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button30.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button30.ForeColor = System.Drawing.Color.White;
            Button30.Location = new System.Drawing.Point(271, 277);
            Button30.Name = "Button30";
            Button30.Size = new System.Drawing.Size(39, 23);
            Button30.TabIndex = 413;
            Button30.Text = "New";
            Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button30.UseVisualStyleBackColor = false;
            // 
            // Button31
            // 
            Button31.BackColor = System.Drawing.Color.Teal;
            Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button31.FlatAppearance.BorderSize = 0;
            Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button31.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button31.ForeColor = System.Drawing.Color.White;
            Button31.Location = new System.Drawing.Point(612, 187);
            Button31.Name = "Button31";
            Button31.Size = new System.Drawing.Size(39, 23);
            Button31.TabIndex = 414;
            Button31.Text = "New";
            Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button31.UseVisualStyleBackColor = false;
            // 
            // SerialsTBLBindingSource
            // 
            SerialsTBLBindingSource.DataMember = "SerialsTBL";
            SerialsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // SerialsTBLTableAdapter
            // 
            SerialsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // ItemCodeStatusTextBox
            // 
            ItemCodeStatusTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "ItemCodeStatus", true));
            ItemCodeStatusTextBox.Location = new System.Drawing.Point(126, 26);
            ItemCodeStatusTextBox.Name = "ItemCodeStatusTextBox";
            ItemCodeStatusTextBox.Size = new System.Drawing.Size(100, 20);
            ItemCodeStatusTextBox.TabIndex = 1;
            // 
            // ItemCodePrefixTextBox
            // 
            ItemCodePrefixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "ItemCodePrefix", true));
            ItemCodePrefixTextBox.Location = new System.Drawing.Point(126, 52);
            ItemCodePrefixTextBox.Name = "ItemCodePrefixTextBox";
            ItemCodePrefixTextBox.Size = new System.Drawing.Size(100, 20);
            ItemCodePrefixTextBox.TabIndex = 1;
            // 
            // ItemCodeStartingTextBox
            // 
            ItemCodeStartingTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "ItemCodeStarting", true));
            ItemCodeStartingTextBox.Location = new System.Drawing.Point(126, 78);
            ItemCodeStartingTextBox.Name = "ItemCodeStartingTextBox";
            ItemCodeStartingTextBox.Size = new System.Drawing.Size(100, 20);
            ItemCodeStartingTextBox.TabIndex = 1;
            // 
            // BarcodeStatusTextBox
            // 
            BarcodeStatusTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "BarcodeStatus", true));
            BarcodeStatusTextBox.Location = new System.Drawing.Point(126, 125);
            BarcodeStatusTextBox.Name = "BarcodeStatusTextBox";
            BarcodeStatusTextBox.Size = new System.Drawing.Size(100, 20);
            BarcodeStatusTextBox.TabIndex = 1;
            // 
            // BarcodePrefixTextBox
            // 
            BarcodePrefixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "BarcodePrefix", true));
            BarcodePrefixTextBox.Location = new System.Drawing.Point(126, 151);
            BarcodePrefixTextBox.Name = "BarcodePrefixTextBox";
            BarcodePrefixTextBox.Size = new System.Drawing.Size(100, 20);
            BarcodePrefixTextBox.TabIndex = 1;
            // 
            // BarcodeStaringTextBox
            // 
            BarcodeStaringTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "BarcodeStaring", true));
            BarcodeStaringTextBox.Location = new System.Drawing.Point(126, 177);
            BarcodeStaringTextBox.Name = "BarcodeStaringTextBox";
            BarcodeStaringTextBox.Size = new System.Drawing.Size(100, 20);
            BarcodeStaringTextBox.TabIndex = 1;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(ItemCodeAvoidSpecialCharLabel);
            GroupBox1.Controls.Add(ItemCodeAvoidSpecialCharTextBox);
            GroupBox1.Controls.Add(BarcodeStaringLabel);
            GroupBox1.Controls.Add(BarcodeStaringTextBox);
            GroupBox1.Controls.Add(BarcodePrefixLabel);
            GroupBox1.Controls.Add(BarcodePrefixTextBox);
            GroupBox1.Controls.Add(BarcodeStatusLabel);
            GroupBox1.Controls.Add(BarcodeStatusTextBox);
            GroupBox1.Controls.Add(ItemCodeStartingLabel);
            GroupBox1.Controls.Add(ItemCodeStartingTextBox);
            GroupBox1.Controls.Add(ItemCodePrefixLabel);
            GroupBox1.Controls.Add(ItemCodePrefixTextBox);
            GroupBox1.Controls.Add(ItemCodeStatusLabel);
            GroupBox1.Controls.Add(ItemCodeStatusTextBox);
            GroupBox1.Location = new System.Drawing.Point(1077, 133);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(138, 13);
            GroupBox1.TabIndex = 417;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "GroupBox1";
            // 
            // ItemCodeAvoidSpecialCharTextBox
            // 
            ItemCodeAvoidSpecialCharTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", SerialsTBLBindingSource, "ItemCodeAvoidSpecialChar", true));
            ItemCodeAvoidSpecialCharTextBox.Location = new System.Drawing.Point(185, 230);
            ItemCodeAvoidSpecialCharTextBox.Name = "ItemCodeAvoidSpecialCharTextBox";
            ItemCodeAvoidSpecialCharTextBox.Size = new System.Drawing.Size(100, 20);
            ItemCodeAvoidSpecialCharTextBox.TabIndex = 13;
            // 
            // newpermission
            // 
            newpermission.Location = new System.Drawing.Point(1093, 400);
            newpermission.Name = "newpermission";
            newpermission.Size = new System.Drawing.Size(100, 20);
            newpermission.TabIndex = 418;
            // 
            // PermissionTimer
            // 
            PermissionTimer.Enabled = true;
            PermissionTimer.Interval = 500;
            // 
            // saveandnew
            // 
            saveandnew.BackColor = System.Drawing.Color.Teal;
            saveandnew.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            saveandnew.FlatAppearance.BorderSize = 0;
            saveandnew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            saveandnew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            saveandnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            saveandnew.ForeColor = System.Drawing.Color.White;
            saveandnew.Location = new System.Drawing.Point(674, 588);
            saveandnew.Name = "saveandnew";
            saveandnew.Size = new System.Drawing.Size(130, 31);
            saveandnew.TabIndex = 30;
            saveandnew.Text = "Save And New";
            saveandnew.UseVisualStyleBackColor = false;
            // 
            // Button34
            // 
            Button34.BackColor = System.Drawing.Color.Teal;
            Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button34.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Button34.FlatAppearance.BorderSize = 0;
            Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button34.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button34.ForeColor = System.Drawing.Color.White;
            Button34.Image = (System.Drawing.Image)resources.GetObject("Button34.Image");
            Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button34.Location = new System.Drawing.Point(931, 588);
            Button34.Name = "Button34";
            Button34.Size = new System.Drawing.Size(42, 31);
            Button34.TabIndex = 421;
            Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button34.UseVisualStyleBackColor = false;
            // 
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ItemHeadTblTableAdapter
            // 
            ItemHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // ItemHeadTblDataGridView1
            // 
            ItemHeadTblDataGridView1.AllowUserToAddRows = false;
            ItemHeadTblDataGridView1.AllowUserToDeleteRows = false;
            ItemHeadTblDataGridView1.AutoGenerateColumns = false;
            ItemHeadTblDataGridView1.BackgroundColor = System.Drawing.Color.Gainsboro;
            ItemHeadTblDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            ItemHeadTblDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            ItemHeadTblDataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            ItemHeadTblDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ItemHeadTblDataGridView1.ColumnHeadersVisible = false;
            ItemHeadTblDataGridView1.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { ItemNameDataGridViewTextBoxColumn, ItemNameOthLangDataGridViewTextBoxColumn, ItemCodeDataGridViewTextBoxColumn, ItemBarcodeDataGridViewTextBoxColumn });
            ItemHeadTblDataGridView1.DataSource = ItemHeadTblBindingSource;
            ItemHeadTblDataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            ItemHeadTblDataGridViewCellStyle.BackColor = System.Drawing.Color.Gainsboro;
            ItemHeadTblDataGridViewCellStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemHeadTblDataGridViewCellStyle.ForeColor = System.Drawing.SystemColors.ControlText;
            ItemHeadTblDataGridViewCellStyle.SelectionBackColor = System.Drawing.Color.Gainsboro;
            ItemHeadTblDataGridViewCellStyle.SelectionForeColor = System.Drawing.Color.Black;
            ItemHeadTblDataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            ItemHeadTblDataGridView1.DefaultCellStyle = ItemHeadTblDataGridViewCellStyle;
            ItemHeadTblDataGridView1.Location = new System.Drawing.Point(674, 46);
            ItemHeadTblDataGridView1.Name = "ItemHeadTblDataGridView1";
            ItemHeadTblDataGridView1.ReadOnly = true;
            ItemHeadTblDataGridView1.RowHeadersVisible = false;
            ItemHeadTblDataGridView1.RowHeadersWidth = 51;
            ItemHeadTblDataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None;
            ItemHeadTblDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            ItemHeadTblDataGridView1.Size = new System.Drawing.Size(299, 284);
            ItemHeadTblDataGridView1.TabIndex = 425;
            ItemHeadTblDataGridView1.Visible = false;
            // 
            // ItemNameDataGridViewTextBoxColumn
            // 
            ItemNameDataGridViewTextBoxColumn.DataPropertyName = "ItemName";
            ItemNameDataGridViewTextBoxColumn.HeaderText = "Item Name";
            ItemNameDataGridViewTextBoxColumn.Name = "ItemNameDataGridViewTextBoxColumn";
            ItemNameDataGridViewTextBoxColumn.ReadOnly = true;
            ItemNameDataGridViewTextBoxColumn.Visible = false;
            ItemNameDataGridViewTextBoxColumn.Width = 300;
            // 
            // ItemNameOthLangDataGridViewTextBoxColumn
            // 
            ItemNameOthLangDataGridViewTextBoxColumn.DataPropertyName = "ItemNameOthLang";
            ItemNameOthLangDataGridViewTextBoxColumn.HeaderText = "Item Other Language";
            ItemNameOthLangDataGridViewTextBoxColumn.Name = "ItemNameOthLangDataGridViewTextBoxColumn";
            ItemNameOthLangDataGridViewTextBoxColumn.ReadOnly = true;
            ItemNameOthLangDataGridViewTextBoxColumn.Visible = false;
            ItemNameOthLangDataGridViewTextBoxColumn.Width = 300;
            // 
            // ItemCodeDataGridViewTextBoxColumn
            // 
            ItemCodeDataGridViewTextBoxColumn.DataPropertyName = "ItemCode";
            ItemCodeDataGridViewTextBoxColumn.HeaderText = "Item Code";
            ItemCodeDataGridViewTextBoxColumn.Name = "ItemCodeDataGridViewTextBoxColumn";
            ItemCodeDataGridViewTextBoxColumn.ReadOnly = true;
            ItemCodeDataGridViewTextBoxColumn.Visible = false;
            ItemCodeDataGridViewTextBoxColumn.Width = 300;
            // 
            // ItemBarcodeDataGridViewTextBoxColumn
            // 
            ItemBarcodeDataGridViewTextBoxColumn.DataPropertyName = "ItemBarcode";
            ItemBarcodeDataGridViewTextBoxColumn.HeaderText = "Barcode";
            ItemBarcodeDataGridViewTextBoxColumn.Name = "ItemBarcodeDataGridViewTextBoxColumn";
            ItemBarcodeDataGridViewTextBoxColumn.ReadOnly = true;
            ItemBarcodeDataGridViewTextBoxColumn.Visible = false;
            ItemBarcodeDataGridViewTextBoxColumn.Width = 300;
            // 
            // ContextMenuStrip1
            // 
            ContextMenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { ItemCodePartNoSettingsToolStripMenuItem, BarcodeSettingsToolStripMenuItem, ItemProductListImportFromExcelToolStripMenuItem, AutoPricePercentageSettingsToolStripMenuItem, ShortKeysToolStripMenuItem });
            ContextMenuStrip1.Name = "ContextMenuStrip1";
            ContextMenuStrip1.Size = new System.Drawing.Size(273, 114);
            // 
            // ItemCodePartNoSettingsToolStripMenuItem
            // 
            ItemCodePartNoSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control;
            ItemCodePartNoSettingsToolStripMenuItem.Name = "ItemCodePartNoSettingsToolStripMenuItem";
            ItemCodePartNoSettingsToolStripMenuItem.Size = new System.Drawing.Size(272, 22);
            ItemCodePartNoSettingsToolStripMenuItem.Text = "Item Code / Part No Settings";
            // 
            // BarcodeSettingsToolStripMenuItem
            // 
            BarcodeSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control;
            BarcodeSettingsToolStripMenuItem.Name = "BarcodeSettingsToolStripMenuItem";
            BarcodeSettingsToolStripMenuItem.Size = new System.Drawing.Size(272, 22);
            BarcodeSettingsToolStripMenuItem.Text = "Barcode Settings";
            // 
            // ItemProductListImportFromExcelToolStripMenuItem
            // 
            ItemProductListImportFromExcelToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control;
            ItemProductListImportFromExcelToolStripMenuItem.Name = "ItemProductListImportFromExcelToolStripMenuItem";
            ItemProductListImportFromExcelToolStripMenuItem.Size = new System.Drawing.Size(272, 22);
            ItemProductListImportFromExcelToolStripMenuItem.Text = "Item / Product List Import From Excel";
            // 
            // AutoPricePercentageSettingsToolStripMenuItem
            // 
            AutoPricePercentageSettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control;
            AutoPricePercentageSettingsToolStripMenuItem.Name = "AutoPricePercentageSettingsToolStripMenuItem";
            AutoPricePercentageSettingsToolStripMenuItem.Size = new System.Drawing.Size(272, 22);
            AutoPricePercentageSettingsToolStripMenuItem.Text = "Auto Price Percentage Settings";
            // 
            // ShortKeysToolStripMenuItem
            // 
            ShortKeysToolStripMenuItem.Name = "ShortKeysToolStripMenuItem";
            ShortKeysToolStripMenuItem.Size = new System.Drawing.Size(272, 22);
            ShortKeysToolStripMenuItem.Text = "Short Keys";
            // 
            // OpenFileDialog1
            // 
            OpenFileDialog1.FileName = "OpenFileDialog1";
            // 
            // Button32
            // 
            Button32.BackColor = System.Drawing.Color.Teal;
            Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button32.FlatAppearance.BorderSize = 0;
            Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button32.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button32.ForeColor = System.Drawing.Color.White;
            Button32.Location = new System.Drawing.Point(179, 423);
            Button32.Name = "Button32";
            Button32.Size = new System.Drawing.Size(34, 23);
            Button32.TabIndex = 426;
            Button32.Text = "%";
            Button32.UseVisualStyleBackColor = false;
            // 
            // srpercentage
            // 
            srpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            srpercentage.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            srpercentage.Location = new System.Drawing.Point(179, 446);
            srpercentage.Name = "srpercentage";
            srpercentage.Size = new System.Drawing.Size(34, 22);
            srpercentage.TabIndex = 16;
            srpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Button33
            // 
            Button33.BackColor = System.Drawing.Color.Teal;
            Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button33.FlatAppearance.BorderSize = 0;
            Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button33.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button33.ForeColor = System.Drawing.Color.White;
            Button33.Location = new System.Drawing.Point(340, 423);
            Button33.Name = "Button33";
            Button33.Size = new System.Drawing.Size(34, 23);
            Button33.TabIndex = 428;
            Button33.Text = "%";
            Button33.UseVisualStyleBackColor = false;
            // 
            // Button35
            // 
            Button35.BackColor = System.Drawing.Color.Teal;
            Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button35.FlatAppearance.BorderSize = 0;
            Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button35.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button35.ForeColor = System.Drawing.Color.White;
            Button35.Location = new System.Drawing.Point(499, 423);
            Button35.Name = "Button35";
            Button35.Size = new System.Drawing.Size(34, 23);
            Button35.TabIndex = 429;
            Button35.Text = "%";
            Button35.UseVisualStyleBackColor = false;
            // 
            // Button36
            // 
            Button36.BackColor = System.Drawing.Color.Teal;
            Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button36.FlatAppearance.BorderSize = 0;
            Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button36.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button36.ForeColor = System.Drawing.Color.White;
            Button36.Location = new System.Drawing.Point(18, 488);
            Button36.Name = "Button36";
            Button36.Size = new System.Drawing.Size(34, 25);
            Button36.TabIndex = 430;
            Button36.Text = "%";
            Button36.UseVisualStyleBackColor = false;
            // 
            // Button37
            // 
            Button37.BackColor = System.Drawing.Color.Teal;
            Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button37.FlatAppearance.BorderSize = 0;
            Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button37.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button37.ForeColor = System.Drawing.Color.White;
            Button37.Location = new System.Drawing.Point(179, 488);
            Button37.Name = "Button37";
            Button37.Size = new System.Drawing.Size(34, 26);
            Button37.TabIndex = 431;
            Button37.Text = "%";
            Button37.UseVisualStyleBackColor = false;
            // 
            // wsrpercentage
            // 
            wsrpercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            wsrpercentage.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            wsrpercentage.Location = new System.Drawing.Point(340, 446);
            wsrpercentage.Name = "wsrpercentage";
            wsrpercentage.Size = new System.Drawing.Size(34, 22);
            wsrpercentage.TabIndex = 18;
            wsrpercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // mrppercentage
            // 
            mrppercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            mrppercentage.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            mrppercentage.Location = new System.Drawing.Point(499, 446);
            mrppercentage.Name = "mrppercentage";
            mrppercentage.Size = new System.Drawing.Size(34, 22);
            mrppercentage.TabIndex = 20;
            mrppercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // minratepercentage
            // 
            minratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            minratepercentage.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            minratepercentage.Location = new System.Drawing.Point(18, 513);
            minratepercentage.Name = "minratepercentage";
            minratepercentage.Size = new System.Drawing.Size(34, 22);
            minratepercentage.TabIndex = 22;
            minratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // maxratepercentage
            // 
            maxratepercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            maxratepercentage.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            maxratepercentage.Location = new System.Drawing.Point(179, 513);
            maxratepercentage.Name = "maxratepercentage";
            maxratepercentage.Size = new System.Drawing.Size(34, 22);
            maxratepercentage.TabIndex = 24;
            maxratepercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // ItemHeadSettingsBindingSource
            // 
            ItemHeadSettingsBindingSource.DataMember = "ItemHeadSettings";
            ItemHeadSettingsBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ItemHeadSettingsTableAdapter
            // 
            ItemHeadSettingsTableAdapter.ClearBeforeFill = true;
            // 
            // SalesRatePercentageTextBox
            // 
            SalesRatePercentageTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ItemHeadSettingsBindingSource, "SalesRatePercentage", true));
            SalesRatePercentageTextBox.Location = new System.Drawing.Point(174, 24);
            SalesRatePercentageTextBox.Name = "SalesRatePercentageTextBox";
            SalesRatePercentageTextBox.Size = new System.Drawing.Size(100, 20);
            SalesRatePercentageTextBox.TabIndex = 1;
            // 
            // WholeSaleRatePercentageTextBox
            // 
            WholeSaleRatePercentageTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ItemHeadSettingsBindingSource, "WholeSaleRatePercentage", true));
            WholeSaleRatePercentageTextBox.Location = new System.Drawing.Point(174, 53);
            WholeSaleRatePercentageTextBox.Name = "WholeSaleRatePercentageTextBox";
            WholeSaleRatePercentageTextBox.Size = new System.Drawing.Size(100, 20);
            WholeSaleRatePercentageTextBox.TabIndex = 1;
            // 
            // MRPRatePercentageTextBox
            // 
            MRPRatePercentageTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ItemHeadSettingsBindingSource, "MRPRatePercentage", true));
            MRPRatePercentageTextBox.Location = new System.Drawing.Point(174, 83);
            MRPRatePercentageTextBox.Name = "MRPRatePercentageTextBox";
            MRPRatePercentageTextBox.Size = new System.Drawing.Size(100, 20);
            MRPRatePercentageTextBox.TabIndex = 1;
            // 
            // MINRatePercentageTextBox
            // 
            MINRatePercentageTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ItemHeadSettingsBindingSource, "MINRatePercentage", true));
            MINRatePercentageTextBox.Location = new System.Drawing.Point(174, 109);
            MINRatePercentageTextBox.Name = "MINRatePercentageTextBox";
            MINRatePercentageTextBox.Size = new System.Drawing.Size(100, 20);
            MINRatePercentageTextBox.TabIndex = 1;
            // 
            // MAXRatePercentageTextBox
            // 
            MAXRatePercentageTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", ItemHeadSettingsBindingSource, "MAXRatePercentage", true));
            MAXRatePercentageTextBox.Location = new System.Drawing.Point(174, 135);
            MAXRatePercentageTextBox.Name = "MAXRatePercentageTextBox";
            MAXRatePercentageTextBox.Size = new System.Drawing.Size(100, 20);
            MAXRatePercentageTextBox.TabIndex = 1;
            // 
            // GroupBox2
            // 
            GroupBox2.Controls.Add(MAXRatePercentageLabel);
            GroupBox2.Controls.Add(MAXRatePercentageTextBox);
            GroupBox2.Controls.Add(MINRatePercentageLabel);
            GroupBox2.Controls.Add(MINRatePercentageTextBox);
            GroupBox2.Controls.Add(MRPRatePercentageLabel);
            GroupBox2.Controls.Add(MRPRatePercentageTextBox);
            GroupBox2.Controls.Add(WholeSaleRatePercentageLabel);
            GroupBox2.Controls.Add(WholeSaleRatePercentageTextBox);
            GroupBox2.Controls.Add(SalesRatePercentageLabel);
            GroupBox2.Controls.Add(SalesRatePercentageTextBox);
            GroupBox2.Location = new System.Drawing.Point(1079, 152);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new System.Drawing.Size(138, 17);
            GroupBox2.TabIndex = 436;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "GroupBox2";
            // 
            // DecimalPlaceBtn
            // 
            DecimalPlaceBtn.BackColor = System.Drawing.Color.Teal;
            DecimalPlaceBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            DecimalPlaceBtn.FlatAppearance.BorderSize = 0;
            DecimalPlaceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            DecimalPlaceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            DecimalPlaceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            DecimalPlaceBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            DecimalPlaceBtn.ForeColor = System.Drawing.Color.White;
            DecimalPlaceBtn.Location = new System.Drawing.Point(1139, 491);
            DecimalPlaceBtn.Name = "DecimalPlaceBtn";
            DecimalPlaceBtn.Size = new System.Drawing.Size(74, 23);
            DecimalPlaceBtn.TabIndex = 437;
            DecimalPlaceBtn.Text = "DesimalPlace";
            DecimalPlaceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            DecimalPlaceBtn.UseVisualStyleBackColor = false;
            // 
            // SaveLastValue
            // 
            SaveLastValue.BackColor = System.Drawing.Color.Teal;
            SaveLastValue.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            SaveLastValue.FlatAppearance.BorderSize = 0;
            SaveLastValue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            SaveLastValue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SaveLastValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SaveLastValue.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            SaveLastValue.ForeColor = System.Drawing.Color.White;
            SaveLastValue.Location = new System.Drawing.Point(1173, 453);
            SaveLastValue.Name = "SaveLastValue";
            SaveLastValue.Size = new System.Drawing.Size(74, 23);
            SaveLastValue.TabIndex = 439;
            SaveLastValue.Text = "SaveLastValues";
            SaveLastValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            SaveLastValue.UseVisualStyleBackColor = false;
            // 
            // OpenLastValue
            // 
            OpenLastValue.BackColor = System.Drawing.Color.Teal;
            OpenLastValue.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            OpenLastValue.FlatAppearance.BorderSize = 0;
            OpenLastValue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            OpenLastValue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            OpenLastValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            OpenLastValue.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            OpenLastValue.ForeColor = System.Drawing.Color.White;
            OpenLastValue.Location = new System.Drawing.Point(1093, 453);
            OpenLastValue.Name = "OpenLastValue";
            OpenLastValue.Size = new System.Drawing.Size(74, 23);
            OpenLastValue.TabIndex = 440;
            OpenLastValue.Text = "Open LastVal";
            OpenLastValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            OpenLastValue.UseVisualStyleBackColor = false;
            // 
            // MessageTxt
            // 
            MessageTxt.Location = new System.Drawing.Point(1100, 581);
            MessageTxt.Multiline = true;
            MessageTxt.Name = "MessageTxt";
            MessageTxt.Size = new System.Drawing.Size(206, 91);
            MessageTxt.TabIndex = 441;
            MessageTxt.Text = "Move Next Cell  :  Enter  Or  Tab\r\nMove Previous Cell  :  Shift+Enter  Or  Shift+Tab\r\nSave " +
    "And Close  :  F6\r\nSave And New  :  F5\r\nClose  :  Esc";
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = System.Drawing.Color.Teal;
            MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
            MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MoveLbl.ForeColor = System.Drawing.Color.White;
            MoveLbl.Location = new System.Drawing.Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new System.Drawing.Size(991, 33);
            MoveLbl.TabIndex = 442;
            MoveLbl.Text = "  New Product / Item";
            MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // CategoryDefTaxClassTextBox
            // 
            CategoryDefTaxClassTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", CategoryHeadBindingSource, "CategoryDefTaxClass", true));
            CategoryDefTaxClassTextBox.Location = new System.Drawing.Point(1077, 104);
            CategoryDefTaxClassTextBox.Name = "CategoryDefTaxClassTextBox";
            CategoryDefTaxClassTextBox.Size = new System.Drawing.Size(180, 20);
            CategoryDefTaxClassTextBox.TabIndex = 10000;
            // 
            // SectionsTBLBindingSource
            // 
            SectionsTBLBindingSource.DataMember = "SectionsTBL";
            SectionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // SectionsTBLTableAdapter
            // 
            SectionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // SectionCmb
            // 
            SectionCmb.DataSource = SectionsTBLBindingSource;
            SectionCmb.DisplayMember = "SectionName";
            SectionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            SectionCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F);
            SectionCmb.FormattingEnabled = true;
            SectionCmb.Location = new System.Drawing.Point(122, 307);
            SectionCmb.Name = "SectionCmb";
            SectionCmb.Size = new System.Drawing.Size(150, 23);
            SectionCmb.TabIndex = 8;
            // 
            // Button5
            // 
            Button5.BackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button5.FlatAppearance.BorderSize = 0;
            Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button5.ForeColor = System.Drawing.Color.White;
            Button5.Location = new System.Drawing.Point(18, 307);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(104, 23);
            Button5.TabIndex = 10002;
            Button5.Text = "Section";
            Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button5.UseVisualStyleBackColor = false;
            // 
            // NewSectionBtn
            // 
            NewSectionBtn.BackColor = System.Drawing.Color.Teal;
            NewSectionBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            NewSectionBtn.FlatAppearance.BorderSize = 0;
            NewSectionBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            NewSectionBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            NewSectionBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            NewSectionBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            NewSectionBtn.ForeColor = System.Drawing.Color.White;
            NewSectionBtn.Location = new System.Drawing.Point(271, 307);
            NewSectionBtn.Name = "NewSectionBtn";
            NewSectionBtn.Size = new System.Drawing.Size(39, 23);
            NewSectionBtn.TabIndex = 10003;
            NewSectionBtn.Text = "New";
            NewSectionBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            NewSectionBtn.UseVisualStyleBackColor = false;
            // 
            // SrvRemindercmb
            // 
            SrvRemindercmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            SrvRemindercmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            SrvRemindercmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            SrvRemindercmb.FormattingEnabled = true;
            SrvRemindercmb.ItemHeight = 15;
            SrvRemindercmb.Items.AddRange(new object[] { "Disabled", "Enabled" });
            SrvRemindercmb.Location = new System.Drawing.Point(1077, 45);
            SrvRemindercmb.Name = "SrvRemindercmb";
            SrvRemindercmb.Size = new System.Drawing.Size(111, 23);
            SrvRemindercmb.TabIndex = 10004;
            // 
            // Button38
            // 
            Button38.BackColor = System.Drawing.Color.Teal;
            Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button38.FlatAppearance.BorderSize = 0;
            Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button38.ForeColor = System.Drawing.Color.White;
            Button38.Location = new System.Drawing.Point(337, 248);
            Button38.Name = "Button38";
            Button38.Size = new System.Drawing.Size(37, 23);
            Button38.TabIndex = 10005;
            Button38.Text = "Due";
            Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button38.UseVisualStyleBackColor = false;
            // 
            // SrvReminderTxt
            // 
            SrvReminderTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            SrvReminderTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            SrvReminderTxt.Location = new System.Drawing.Point(516, 248);
            SrvReminderTxt.Name = "SrvReminderTxt";
            SrvReminderTxt.Size = new System.Drawing.Size(51, 22);
            SrvReminderTxt.TabIndex = 14;
            // 
            // DueTittleCmb
            // 
            DueTittleCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            DueTittleCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            DueTittleCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            DueTittleCmb.FormattingEnabled = true;
            DueTittleCmb.ItemHeight = 15;
            DueTittleCmb.Items.AddRange(new object[] { "Nill", "Next Service", "Warranty Till", "AMC Expiry", "Insurance Expiry" });
            DueTittleCmb.Location = new System.Drawing.Point(374, 248);
            DueTittleCmb.Name = "DueTittleCmb";
            DueTittleCmb.Size = new System.Drawing.Size(93, 23);
            DueTittleCmb.TabIndex = 13;
            // 
            // ReminderChk
            // 
            ReminderChk.BackColor = System.Drawing.Color.Teal;
            ReminderChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.White;
            ReminderChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White;
            ReminderChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White;
            ReminderChk.ForeColor = System.Drawing.Color.White;
            ReminderChk.Location = new System.Drawing.Point(571, 248);
            ReminderChk.Name = "ReminderChk";
            ReminderChk.Size = new System.Drawing.Size(80, 22);
            ReminderChk.TabIndex = 10008;
            ReminderChk.Text = "Reminder";
            ReminderChk.UseVisualStyleBackColor = false;
            // 
            // Button39
            // 
            Button39.BackColor = System.Drawing.Color.Teal;
            Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button39.FlatAppearance.BorderSize = 0;
            Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button39.ForeColor = System.Drawing.Color.White;
            Button39.Location = new System.Drawing.Point(473, 248);
            Button39.Name = "Button39";
            Button39.Size = new System.Drawing.Size(43, 22);
            Button39.TabIndex = 10009;
            Button39.Text = "Days";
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
            Button40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button40.ForeColor = System.Drawing.Color.White;
            Button40.Location = new System.Drawing.Point(567, 248);
            Button40.Name = "Button40";
            Button40.Size = new System.Drawing.Size(43, 22);
            Button40.TabIndex = 10010;
            Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button40.UseVisualStyleBackColor = false;
            // 
            // TCDiscriptionLabel1
            // 
            TCDiscriptionLabel1.AutoSize = true;
            TCDiscriptionLabel1.DataBindings.Add(new System.Windows.Forms.Binding("Text", TaxHeadTblBindingSource, "TCDiscription", true));
            TCDiscriptionLabel1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            TCDiscriptionLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark;
            TCDiscriptionLabel1.Location = new System.Drawing.Point(339, 171);
            TCDiscriptionLabel1.Name = "TCDiscriptionLabel1";
            TCDiscriptionLabel1.Size = new System.Drawing.Size(10, 13);
            TCDiscriptionLabel1.TabIndex = 1;
            TCDiscriptionLabel1.Text = ".";
            // 
            // Button41
            // 
            Button41.BackColor = System.Drawing.Color.Teal;
            Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button41.FlatAppearance.BorderSize = 0;
            Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button41.ForeColor = System.Drawing.Color.White;
            Button41.Location = new System.Drawing.Point(18, 337);
            Button41.Name = "Button41";
            Button41.Size = new System.Drawing.Size(104, 22);
            Button41.TabIndex = 10012;
            Button41.Text = "Country of Origin";
            Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button41.UseVisualStyleBackColor = false;
            // 
            // CountryofOrgintxt
            // 
            CountryofOrgintxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            CountryofOrgintxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            CountryofOrgintxt.Location = new System.Drawing.Point(122, 337);
            CountryofOrgintxt.Name = "CountryofOrgintxt";
            CountryofOrgintxt.Size = new System.Drawing.Size(187, 22);
            CountryofOrgintxt.TabIndex = 9;
            // 
            // ConversionPnl
            // 
            ConversionPnl.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            ConversionPnl.Controls.Add(MoreConverChk);
            ConversionPnl.Controls.Add(MoreConvPnl);
            ConversionPnl.Controls.Add(ItemName2nd);
            ConversionPnl.Controls.Add(Barcode2nd);
            ConversionPnl.Controls.Add(Label13);
            ConversionPnl.Controls.Add(Label12);
            ConversionPnl.Controls.Add(ItemNameBigger);
            ConversionPnl.Controls.Add(BarcodeBigger);
            ConversionPnl.Controls.Add(Label10);
            ConversionPnl.Controls.Add(Label11);
            ConversionPnl.Controls.Add(Label9);
            ConversionPnl.Controls.Add(Label8);
            ConversionPnl.Controls.Add(Button43);
            ConversionPnl.Controls.Add(MRPPrice2nd);
            ConversionPnl.Controls.Add(MRPBPer2nd);
            ConversionPnl.Controls.Add(WholeSale2nd);
            ConversionPnl.Controls.Add(WholePer2nd);
            ConversionPnl.Controls.Add(RetailAmt2nd);
            ConversionPnl.Controls.Add(RetailPer2nd);
            ConversionPnl.Controls.Add(Cost2nd);
            ConversionPnl.Controls.Add(UnitName2nd);
            ConversionPnl.Controls.Add(Qty2nd);
            ConversionPnl.Controls.Add(ConvUnit2nd);
            ConversionPnl.Controls.Add(Button42);
            ConversionPnl.Controls.Add(MRPPriceBigger);
            ConversionPnl.Controls.Add(MRPBPerBigger);
            ConversionPnl.Controls.Add(WholeSaleBigger);
            ConversionPnl.Controls.Add(WholePerBigger);
            ConversionPnl.Controls.Add(RetailAmtBigger);
            ConversionPnl.Controls.Add(RetailPerBigger);
            ConversionPnl.Controls.Add(CostBigger);
            ConversionPnl.Controls.Add(UnitNameBigger);
            ConversionPnl.Controls.Add(QtyBigger);
            ConversionPnl.Controls.Add(ConvUnitBigger);
            ConversionPnl.Controls.Add(Label7);
            ConversionPnl.Controls.Add(Label6);
            ConversionPnl.Controls.Add(Label5);
            ConversionPnl.Controls.Add(Label3);
            ConversionPnl.Controls.Add(Label2);
            ConversionPnl.Controls.Add(Label1);
            ConversionPnl.Location = new System.Drawing.Point(18, 396);
            ConversionPnl.Name = "ConversionPnl";
            ConversionPnl.Size = new System.Drawing.Size(955, 164);
            ConversionPnl.TabIndex = 10013;
            ConversionPnl.Visible = false;
            // 
            // MoreConverChk
            // 
            MoreConverChk.AutoSize = true;
            MoreConverChk.Location = new System.Drawing.Point(3, 4);
            MoreConverChk.Name = "MoreConverChk";
            MoreConverChk.Size = new System.Drawing.Size(50, 17);
            MoreConverChk.TabIndex = 541;
            MoreConverChk.Text = "More";
            MoreConverChk.UseVisualStyleBackColor = true;
            // 
            // MoreConvPnl
            // 
            MoreConvPnl.Controls.Add(ItemName4th);
            MoreConvPnl.Controls.Add(Barcode4th);
            MoreConvPnl.Controls.Add(ItemName3rd);
            MoreConvPnl.Controls.Add(Barcode3rd);
            MoreConvPnl.Controls.Add(Button46);
            MoreConvPnl.Controls.Add(MRPPrice4th);
            MoreConvPnl.Controls.Add(MRPBPer4th);
            MoreConvPnl.Controls.Add(WholeSale4th);
            MoreConvPnl.Controls.Add(WholePer4th);
            MoreConvPnl.Controls.Add(RetailAmt4th);
            MoreConvPnl.Controls.Add(RetailPer4th);
            MoreConvPnl.Controls.Add(Cost4th);
            MoreConvPnl.Controls.Add(UnitName4th);
            MoreConvPnl.Controls.Add(Qty4th);
            MoreConvPnl.Controls.Add(ConvUnit4th);
            MoreConvPnl.Controls.Add(Button44);
            MoreConvPnl.Controls.Add(MRPPrice3rd);
            MoreConvPnl.Controls.Add(MRPBPer3rd);
            MoreConvPnl.Controls.Add(WholeSale3rd);
            MoreConvPnl.Controls.Add(WholePer3rd);
            MoreConvPnl.Controls.Add(RetailAmt3rd);
            MoreConvPnl.Controls.Add(RetailPer3rd);
            MoreConvPnl.Controls.Add(Cost3rd);
            MoreConvPnl.Controls.Add(UnitName3rd);
            MoreConvPnl.Controls.Add(Qty3rd);
            MoreConvPnl.Controls.Add(ConvUnit3rd);
            MoreConvPnl.Dock = System.Windows.Forms.DockStyle.Bottom;
            MoreConvPnl.Location = new System.Drawing.Point(0, 92);
            MoreConvPnl.Name = "MoreConvPnl";
            MoreConvPnl.Size = new System.Drawing.Size(955, 72);
            MoreConvPnl.TabIndex = 540;
            MoreConvPnl.Visible = false;
            // 
            // ItemName4th
            // 
            ItemName4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemName4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemName4th.Location = new System.Drawing.Point(758, 32);
            ItemName4th.Name = "ItemName4th";
            ItemName4th.Size = new System.Drawing.Size(183, 24);
            ItemName4th.TabIndex = 547;
            // 
            // Barcode4th
            // 
            Barcode4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Barcode4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Barcode4th.Location = new System.Drawing.Point(606, 32);
            Barcode4th.Name = "Barcode4th";
            Barcode4th.Size = new System.Drawing.Size(153, 24);
            Barcode4th.TabIndex = 546;
            // 
            // ItemName3rd
            // 
            ItemName3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemName3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemName3rd.Location = new System.Drawing.Point(758, 5);
            ItemName3rd.Name = "ItemName3rd";
            ItemName3rd.Size = new System.Drawing.Size(183, 24);
            ItemName3rd.TabIndex = 535;
            // 
            // Barcode3rd
            // 
            Barcode3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Barcode3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Barcode3rd.Location = new System.Drawing.Point(606, 5);
            Barcode3rd.Name = "Barcode3rd";
            Barcode3rd.Size = new System.Drawing.Size(153, 24);
            Barcode3rd.TabIndex = 534;
            // 
            // Button46
            // 
            Button46.BackColor = System.Drawing.Color.Teal;
            Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button46.FlatAppearance.BorderSize = 0;
            Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button46.ForeColor = System.Drawing.Color.White;
            Button46.Location = new System.Drawing.Point(8, 32);
            Button46.Name = "Button46";
            Button46.Size = new System.Drawing.Size(74, 24);
            Button46.TabIndex = 567;
            Button46.Text = "4th Conv";
            Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button46.UseVisualStyleBackColor = false;
            // 
            // MRPPrice4th
            // 
            MRPPrice4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPPrice4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPPrice4th.Location = new System.Drawing.Point(550, 32);
            MRPPrice4th.Name = "MRPPrice4th";
            MRPPrice4th.Size = new System.Drawing.Size(50, 24);
            MRPPrice4th.TabIndex = 545;
            // 
            // MRPBPer4th
            // 
            MRPBPer4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPBPer4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPBPer4th.Location = new System.Drawing.Point(524, 32);
            MRPBPer4th.Name = "MRPBPer4th";
            MRPBPer4th.Size = new System.Drawing.Size(27, 24);
            MRPBPer4th.TabIndex = 544;
            // 
            // WholeSale4th
            // 
            WholeSale4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholeSale4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholeSale4th.Location = new System.Drawing.Point(467, 32);
            WholeSale4th.Name = "WholeSale4th";
            WholeSale4th.Size = new System.Drawing.Size(50, 24);
            WholeSale4th.TabIndex = 543;
            // 
            // WholePer4th
            // 
            WholePer4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholePer4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholePer4th.Location = new System.Drawing.Point(441, 32);
            WholePer4th.Name = "WholePer4th";
            WholePer4th.Size = new System.Drawing.Size(27, 24);
            WholePer4th.TabIndex = 542;
            // 
            // RetailAmt4th
            // 
            RetailAmt4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailAmt4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailAmt4th.Location = new System.Drawing.Point(385, 32);
            RetailAmt4th.Name = "RetailAmt4th";
            RetailAmt4th.Size = new System.Drawing.Size(50, 24);
            RetailAmt4th.TabIndex = 541;
            // 
            // RetailPer4th
            // 
            RetailPer4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailPer4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailPer4th.Location = new System.Drawing.Point(359, 32);
            RetailPer4th.Name = "RetailPer4th";
            RetailPer4th.Size = new System.Drawing.Size(27, 24);
            RetailPer4th.TabIndex = 540;
            // 
            // Cost4th
            // 
            Cost4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Cost4th.Enabled = false;
            Cost4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Cost4th.Location = new System.Drawing.Point(303, 31);
            Cost4th.Name = "Cost4th";
            Cost4th.Size = new System.Drawing.Size(50, 24);
            Cost4th.TabIndex = 539;
            // 
            // UnitName4th
            // 
            UnitName4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            UnitName4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            UnitName4th.Location = new System.Drawing.Point(81, 32);
            UnitName4th.Name = "UnitName4th";
            UnitName4th.Size = new System.Drawing.Size(86, 24);
            UnitName4th.TabIndex = 536;
            // 
            // Qty4th
            // 
            Qty4th.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Qty4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Qty4th.Location = new System.Drawing.Point(166, 32);
            Qty4th.Name = "Qty4th";
            Qty4th.Size = new System.Drawing.Size(49, 24);
            Qty4th.TabIndex = 537;
            // 
            // ConvUnit4th
            // 
            ConvUnit4th.DataSource = UnitTblBindingSource1;
            ConvUnit4th.DisplayMember = "UnitName";
            ConvUnit4th.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ConvUnit4th.Enabled = false;
            ConvUnit4th.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ConvUnit4th.FormattingEnabled = true;
            ConvUnit4th.Location = new System.Drawing.Point(215, 32);
            ConvUnit4th.Name = "ConvUnit4th";
            ConvUnit4th.Size = new System.Drawing.Size(80, 24);
            ConvUnit4th.TabIndex = 538;
            // 
            // UnitTblBindingSource1
            // 
            UnitTblBindingSource1.DataMember = "UnitTbl";
            UnitTblBindingSource1.DataSource = DordaFenDBDataSet;
            // 
            // Button44
            // 
            Button44.BackColor = System.Drawing.Color.Teal;
            Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button44.FlatAppearance.BorderSize = 0;
            Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button44.ForeColor = System.Drawing.Color.White;
            Button44.Location = new System.Drawing.Point(8, 5);
            Button44.Name = "Button44";
            Button44.Size = new System.Drawing.Size(74, 24);
            Button44.TabIndex = 555;
            Button44.Text = "3rd Conv";
            Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button44.UseVisualStyleBackColor = false;
            // 
            // MRPPrice3rd
            // 
            MRPPrice3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPPrice3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPPrice3rd.Location = new System.Drawing.Point(550, 5);
            MRPPrice3rd.Name = "MRPPrice3rd";
            MRPPrice3rd.Size = new System.Drawing.Size(50, 24);
            MRPPrice3rd.TabIndex = 533;
            // 
            // MRPBPer3rd
            // 
            MRPBPer3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPBPer3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPBPer3rd.Location = new System.Drawing.Point(524, 5);
            MRPBPer3rd.Name = "MRPBPer3rd";
            MRPBPer3rd.Size = new System.Drawing.Size(27, 24);
            MRPBPer3rd.TabIndex = 532;
            // 
            // WholeSale3rd
            // 
            WholeSale3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholeSale3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholeSale3rd.Location = new System.Drawing.Point(467, 5);
            WholeSale3rd.Name = "WholeSale3rd";
            WholeSale3rd.Size = new System.Drawing.Size(50, 24);
            WholeSale3rd.TabIndex = 531;
            // 
            // WholePer3rd
            // 
            WholePer3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholePer3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholePer3rd.Location = new System.Drawing.Point(441, 5);
            WholePer3rd.Name = "WholePer3rd";
            WholePer3rd.Size = new System.Drawing.Size(27, 24);
            WholePer3rd.TabIndex = 530;
            // 
            // RetailAmt3rd
            // 
            RetailAmt3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailAmt3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailAmt3rd.Location = new System.Drawing.Point(385, 5);
            RetailAmt3rd.Name = "RetailAmt3rd";
            RetailAmt3rd.Size = new System.Drawing.Size(50, 24);
            RetailAmt3rd.TabIndex = 529;
            // 
            // RetailPer3rd
            // 
            RetailPer3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailPer3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailPer3rd.Location = new System.Drawing.Point(359, 5);
            RetailPer3rd.Name = "RetailPer3rd";
            RetailPer3rd.Size = new System.Drawing.Size(27, 24);
            RetailPer3rd.TabIndex = 528;
            // 
            // Cost3rd
            // 
            Cost3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Cost3rd.Enabled = false;
            Cost3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Cost3rd.Location = new System.Drawing.Point(303, 4);
            Cost3rd.Name = "Cost3rd";
            Cost3rd.Size = new System.Drawing.Size(50, 24);
            Cost3rd.TabIndex = 527;
            // 
            // UnitName3rd
            // 
            UnitName3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            UnitName3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            UnitName3rd.Location = new System.Drawing.Point(81, 5);
            UnitName3rd.Name = "UnitName3rd";
            UnitName3rd.Size = new System.Drawing.Size(86, 24);
            UnitName3rd.TabIndex = 524;
            // 
            // Qty3rd
            // 
            Qty3rd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Qty3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Qty3rd.Location = new System.Drawing.Point(166, 5);
            Qty3rd.Name = "Qty3rd";
            Qty3rd.Size = new System.Drawing.Size(49, 24);
            Qty3rd.TabIndex = 525;
            // 
            // ConvUnit3rd
            // 
            ConvUnit3rd.DataSource = UnitTblBindingSource1;
            ConvUnit3rd.DisplayMember = "UnitName";
            ConvUnit3rd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ConvUnit3rd.Enabled = false;
            ConvUnit3rd.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ConvUnit3rd.FormattingEnabled = true;
            ConvUnit3rd.Location = new System.Drawing.Point(215, 5);
            ConvUnit3rd.Name = "ConvUnit3rd";
            ConvUnit3rd.Size = new System.Drawing.Size(80, 24);
            ConvUnit3rd.TabIndex = 526;
            // 
            // ItemName2nd
            // 
            ItemName2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemName2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemName2nd.Location = new System.Drawing.Point(758, 53);
            ItemName2nd.Name = "ItemName2nd";
            ItemName2nd.Size = new System.Drawing.Size(183, 24);
            ItemName2nd.TabIndex = 523;
            // 
            // Barcode2nd
            // 
            Barcode2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Barcode2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Barcode2nd.Location = new System.Drawing.Point(606, 53);
            Barcode2nd.Name = "Barcode2nd";
            Barcode2nd.Size = new System.Drawing.Size(153, 24);
            Barcode2nd.TabIndex = 522;
            // 
            // Label13
            // 
            Label13.AutoSize = true;
            Label13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label13.ForeColor = System.Drawing.Color.Black;
            Label13.Location = new System.Drawing.Point(755, 11);
            Label13.Name = "Label13";
            Label13.Size = new System.Drawing.Size(58, 13);
            Label13.TabIndex = 537;
            Label13.Text = "Item Name";
            // 
            // Label12
            // 
            Label12.AutoSize = true;
            Label12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label12.ForeColor = System.Drawing.Color.Black;
            Label12.Location = new System.Drawing.Point(603, 12);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(47, 13);
            Label12.TabIndex = 536;
            Label12.Text = "Barcode";
            // 
            // ItemNameBigger
            // 
            ItemNameBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            ItemNameBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ItemNameBigger.Location = new System.Drawing.Point(758, 25);
            ItemNameBigger.Name = "ItemNameBigger";
            ItemNameBigger.Size = new System.Drawing.Size(183, 24);
            ItemNameBigger.TabIndex = 511;
            // 
            // BarcodeBigger
            // 
            BarcodeBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            BarcodeBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            BarcodeBigger.Location = new System.Drawing.Point(606, 25);
            BarcodeBigger.Name = "BarcodeBigger";
            BarcodeBigger.Size = new System.Drawing.Size(153, 24);
            BarcodeBigger.TabIndex = 510;
            // 
            // Label10
            // 
            Label10.AutoSize = true;
            Label10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label10.ForeColor = System.Drawing.Color.Black;
            Label10.Location = new System.Drawing.Point(524, 13);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(15, 13);
            Label10.TabIndex = 533;
            Label10.Text = "%";
            // 
            // Label11
            // 
            Label11.AutoSize = true;
            Label11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label11.ForeColor = System.Drawing.Color.Black;
            Label11.Location = new System.Drawing.Point(547, 13);
            Label11.Name = "Label11";
            Label11.Size = new System.Drawing.Size(31, 13);
            Label11.TabIndex = 532;
            Label11.Text = "MRP";
            // 
            // Label9
            // 
            Label9.AutoSize = true;
            Label9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label9.ForeColor = System.Drawing.Color.Black;
            Label9.Location = new System.Drawing.Point(441, 13);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(15, 13);
            Label9.TabIndex = 531;
            Label9.Text = "%";
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label8.ForeColor = System.Drawing.Color.Black;
            Label8.Location = new System.Drawing.Point(359, 13);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(15, 13);
            Label8.TabIndex = 530;
            Label8.Text = "%";
            // 
            // Button43
            // 
            Button43.BackColor = System.Drawing.Color.Teal;
            Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button43.FlatAppearance.BorderSize = 0;
            Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button43.ForeColor = System.Drawing.Color.White;
            Button43.Location = new System.Drawing.Point(9, 52);
            Button43.Name = "Button43";
            Button43.Size = new System.Drawing.Size(74, 24);
            Button43.TabIndex = 5055;
            Button43.Text = "2nd Conv";
            Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button43.UseVisualStyleBackColor = false;
            // 
            // MRPPrice2nd
            // 
            MRPPrice2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPPrice2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPPrice2nd.Location = new System.Drawing.Point(550, 53);
            MRPPrice2nd.Name = "MRPPrice2nd";
            MRPPrice2nd.Size = new System.Drawing.Size(50, 24);
            MRPPrice2nd.TabIndex = 521;
            // 
            // MRPBPer2nd
            // 
            MRPBPer2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPBPer2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPBPer2nd.Location = new System.Drawing.Point(524, 53);
            MRPBPer2nd.Name = "MRPBPer2nd";
            MRPBPer2nd.Size = new System.Drawing.Size(27, 24);
            MRPBPer2nd.TabIndex = 520;
            // 
            // WholeSale2nd
            // 
            WholeSale2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholeSale2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholeSale2nd.Location = new System.Drawing.Point(467, 53);
            WholeSale2nd.Name = "WholeSale2nd";
            WholeSale2nd.Size = new System.Drawing.Size(50, 24);
            WholeSale2nd.TabIndex = 519;
            // 
            // WholePer2nd
            // 
            WholePer2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholePer2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholePer2nd.Location = new System.Drawing.Point(441, 53);
            WholePer2nd.Name = "WholePer2nd";
            WholePer2nd.Size = new System.Drawing.Size(27, 24);
            WholePer2nd.TabIndex = 518;
            // 
            // RetailAmt2nd
            // 
            RetailAmt2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailAmt2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailAmt2nd.Location = new System.Drawing.Point(385, 53);
            RetailAmt2nd.Name = "RetailAmt2nd";
            RetailAmt2nd.Size = new System.Drawing.Size(50, 24);
            RetailAmt2nd.TabIndex = 517;
            // 
            // RetailPer2nd
            // 
            RetailPer2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailPer2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailPer2nd.Location = new System.Drawing.Point(359, 53);
            RetailPer2nd.Name = "RetailPer2nd";
            RetailPer2nd.Size = new System.Drawing.Size(27, 24);
            RetailPer2nd.TabIndex = 516;
            // 
            // Cost2nd
            // 
            Cost2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Cost2nd.Enabled = false;
            Cost2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Cost2nd.Location = new System.Drawing.Point(303, 52);
            Cost2nd.Name = "Cost2nd";
            Cost2nd.Size = new System.Drawing.Size(50, 24);
            Cost2nd.TabIndex = 515;
            // 
            // UnitName2nd
            // 
            UnitName2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            UnitName2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            UnitName2nd.Location = new System.Drawing.Point(82, 52);
            UnitName2nd.Name = "UnitName2nd";
            UnitName2nd.Size = new System.Drawing.Size(86, 24);
            UnitName2nd.TabIndex = 512;
            // 
            // Qty2nd
            // 
            Qty2nd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Qty2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Qty2nd.Location = new System.Drawing.Point(167, 52);
            Qty2nd.Name = "Qty2nd";
            Qty2nd.Size = new System.Drawing.Size(49, 24);
            Qty2nd.TabIndex = 513;
            // 
            // ConvUnit2nd
            // 
            ConvUnit2nd.DataSource = UnitTblBindingSource1;
            ConvUnit2nd.DisplayMember = "UnitName";
            ConvUnit2nd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ConvUnit2nd.Enabled = false;
            ConvUnit2nd.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ConvUnit2nd.FormattingEnabled = true;
            ConvUnit2nd.Location = new System.Drawing.Point(216, 52);
            ConvUnit2nd.Name = "ConvUnit2nd";
            ConvUnit2nd.Size = new System.Drawing.Size(80, 24);
            ConvUnit2nd.TabIndex = 514;
            // 
            // Button42
            // 
            Button42.BackColor = System.Drawing.Color.Teal;
            Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button42.FlatAppearance.BorderSize = 0;
            Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button42.ForeColor = System.Drawing.Color.White;
            Button42.Location = new System.Drawing.Point(9, 25);
            Button42.Name = "Button42";
            Button42.Size = new System.Drawing.Size(74, 24);
            Button42.TabIndex = 493;
            Button42.Text = "Bigger Unit";
            Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button42.UseVisualStyleBackColor = false;
            // 
            // MRPPriceBigger
            // 
            MRPPriceBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPPriceBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPPriceBigger.Location = new System.Drawing.Point(550, 26);
            MRPPriceBigger.Name = "MRPPriceBigger";
            MRPPriceBigger.Size = new System.Drawing.Size(50, 24);
            MRPPriceBigger.TabIndex = 509;
            // 
            // MRPBPerBigger
            // 
            MRPBPerBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            MRPBPerBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            MRPBPerBigger.Location = new System.Drawing.Point(524, 26);
            MRPBPerBigger.Name = "MRPBPerBigger";
            MRPBPerBigger.Size = new System.Drawing.Size(27, 24);
            MRPBPerBigger.TabIndex = 508;
            // 
            // WholeSaleBigger
            // 
            WholeSaleBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholeSaleBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholeSaleBigger.Location = new System.Drawing.Point(467, 26);
            WholeSaleBigger.Name = "WholeSaleBigger";
            WholeSaleBigger.Size = new System.Drawing.Size(50, 24);
            WholeSaleBigger.TabIndex = 507;
            // 
            // WholePerBigger
            // 
            WholePerBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            WholePerBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            WholePerBigger.Location = new System.Drawing.Point(441, 26);
            WholePerBigger.Name = "WholePerBigger";
            WholePerBigger.Size = new System.Drawing.Size(27, 24);
            WholePerBigger.TabIndex = 506;
            // 
            // RetailAmtBigger
            // 
            RetailAmtBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailAmtBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailAmtBigger.Location = new System.Drawing.Point(385, 26);
            RetailAmtBigger.Name = "RetailAmtBigger";
            RetailAmtBigger.Size = new System.Drawing.Size(50, 24);
            RetailAmtBigger.TabIndex = 505;
            // 
            // RetailPerBigger
            // 
            RetailPerBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RetailPerBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RetailPerBigger.Location = new System.Drawing.Point(359, 26);
            RetailPerBigger.Name = "RetailPerBigger";
            RetailPerBigger.Size = new System.Drawing.Size(27, 24);
            RetailPerBigger.TabIndex = 504;
            // 
            // CostBigger
            // 
            CostBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            CostBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            CostBigger.Location = new System.Drawing.Point(303, 25);
            CostBigger.Name = "CostBigger";
            CostBigger.Size = new System.Drawing.Size(50, 24);
            CostBigger.TabIndex = 503;
            // 
            // UnitNameBigger
            // 
            UnitNameBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            UnitNameBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            UnitNameBigger.Location = new System.Drawing.Point(82, 25);
            UnitNameBigger.Name = "UnitNameBigger";
            UnitNameBigger.Size = new System.Drawing.Size(86, 24);
            UnitNameBigger.TabIndex = 500;
            // 
            // QtyBigger
            // 
            QtyBigger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            QtyBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            QtyBigger.Location = new System.Drawing.Point(167, 25);
            QtyBigger.Name = "QtyBigger";
            QtyBigger.Size = new System.Drawing.Size(49, 24);
            QtyBigger.TabIndex = 501;
            // 
            // ConvUnitBigger
            // 
            ConvUnitBigger.DataSource = UnitTblBindingSource1;
            ConvUnitBigger.DisplayMember = "UnitName";
            ConvUnitBigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            ConvUnitBigger.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ConvUnitBigger.FormattingEnabled = true;
            ConvUnitBigger.Location = new System.Drawing.Point(216, 25);
            ConvUnitBigger.Name = "ConvUnitBigger";
            ConvUnitBigger.Size = new System.Drawing.Size(80, 24);
            ConvUnitBigger.TabIndex = 502;
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label7.ForeColor = System.Drawing.Color.Black;
            Label7.Location = new System.Drawing.Point(464, 13);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(57, 13);
            Label7.TabIndex = 492;
            Label7.Text = "Wholesale";
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label6.ForeColor = System.Drawing.Color.Black;
            Label6.Location = new System.Drawing.Point(382, 13);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(34, 13);
            Label6.TabIndex = 491;
            Label6.Text = "Retail";
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label5.ForeColor = System.Drawing.Color.Black;
            Label5.Location = new System.Drawing.Point(301, 12);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(28, 13);
            Label5.TabIndex = 490;
            Label5.Text = "Cost";
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label3.ForeColor = System.Drawing.Color.Black;
            Label3.Location = new System.Drawing.Point(213, 11);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(26, 13);
            Label3.TabIndex = 480;
            Label3.Text = "Unit";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label2.ForeColor = System.Drawing.Color.Black;
            Label2.Location = new System.Drawing.Point(164, 11);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(23, 13);
            Label2.TabIndex = 479;
            Label2.Text = "Qty";
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            Label1.ForeColor = System.Drawing.Color.Black;
            Label1.Location = new System.Drawing.Point(82, 12);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(26, 13);
            Label1.TabIndex = 478;
            Label1.Text = "Unit";
            // 
            // RefreshBarcode
            // 
            RefreshBarcode.AutoSize = true;
            RefreshBarcode.BackColor = System.Drawing.Color.White;
            RefreshBarcode.Location = new System.Drawing.Point(597, 137);
            RefreshBarcode.Name = "RefreshBarcode";
            RefreshBarcode.Size = new System.Drawing.Size(44, 13);
            RefreshBarcode.TabIndex = 10014;
            RefreshBarcode.TabStop = true;
            RefreshBarcode.Text = "Refresh";
            RefreshBarcode.Visible = false;
            // 
            // SearchModeTxt
            // 
            SearchModeTxt.Enabled = false;
            SearchModeTxt.Location = new System.Drawing.Point(1093, 429);
            SearchModeTxt.Name = "SearchModeTxt";
            SearchModeTxt.Size = new System.Drawing.Size(145, 20);
            SearchModeTxt.TabIndex = 10015;
            // 
            // Button47
            // 
            Button47.BackColor = System.Drawing.Color.Teal;
            Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button47.FlatAppearance.BorderSize = 0;
            Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button47.ForeColor = System.Drawing.Color.White;
            Button47.Location = new System.Drawing.Point(337, 277);
            Button47.Name = "Button47";
            Button47.Size = new System.Drawing.Size(104, 23);
            Button47.TabIndex = 10016;
            Button47.Text = "Supplier";
            Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button47.UseVisualStyleBackColor = false;
            // 
            // SupplierCMB
            // 
            SupplierCMB.DataSource = LedgerHeadTblBindingSource;
            SupplierCMB.DisplayMember = "LedName";
            SupplierCMB.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F);
            SupplierCMB.FormattingEnabled = true;
            SupplierCMB.Location = new System.Drawing.Point(439, 277);
            SupplierCMB.Name = "SupplierCMB";
            SupplierCMB.Size = new System.Drawing.Size(212, 23);
            SupplierCMB.TabIndex = 10017;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // Button50
            // 
            Button50.BackColor = System.Drawing.Color.Teal;
            Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button50.FlatAppearance.BorderSize = 0;
            Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button50.ForeColor = System.Drawing.Color.White;
            Button50.Location = new System.Drawing.Point(499, 538);
            Button50.Name = "Button50";
            Button50.Size = new System.Drawing.Size(89, 22);
            Button50.TabIndex = 10019;
            Button50.Text = "Rebate %";
            Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button50.UseVisualStyleBackColor = false;
            // 
            // RebatePer
            // 
            RebatePer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            RebatePer.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RebatePer.Location = new System.Drawing.Point(588, 538);
            RebatePer.Name = "RebatePer";
            RebatePer.Size = new System.Drawing.Size(63, 22);
            RebatePer.TabIndex = 10018;
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // FillByLedLedgerTypeToolStrip
            // 
            FillByLedLedgerTypeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { LedLedgerTypeToolStripLabel, LedLedgerTypeToolStripTextBox, FillByLedLedgerTypeToolStripButton });
            FillByLedLedgerTypeToolStrip.Location = new System.Drawing.Point(0, 33);
            FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip";
            FillByLedLedgerTypeToolStrip.Size = new System.Drawing.Size(1375, 25);
            FillByLedLedgerTypeToolStrip.TabIndex = 10020;
            FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip";
            FillByLedLedgerTypeToolStrip.Visible = false;
            // 
            // LedLedgerTypeToolStripLabel
            // 
            LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel";
            LedLedgerTypeToolStripLabel.Size = new System.Drawing.Size(89, 22);
            LedLedgerTypeToolStripLabel.Text = "LedLedgerType:";
            // 
            // LedLedgerTypeToolStripTextBox
            // 
            LedLedgerTypeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox";
            LedLedgerTypeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByLedLedgerTypeToolStripButton
            // 
            FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton";
            FillByLedLedgerTypeToolStripButton.Size = new System.Drawing.Size(118, 22);
            FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType";
            // 
            // NewItemFrm
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.SystemColors.Control;
            ClientSize = new System.Drawing.Size(991, 638);
            Controls.Add(ConversionPnl);
            Controls.Add(FillByLedLedgerTypeToolStrip);
            Controls.Add(Button50);
            Controls.Add(RebatePer);
            Controls.Add(SupplierCMB);
            Controls.Add(Button47);
            Controls.Add(SearchModeTxt);
            Controls.Add(RefreshBarcode);
            Controls.Add(CountryofOrgintxt);
            Controls.Add(Button41);
            Controls.Add(ReminderChk);
            Controls.Add(DueTittleCmb);
            Controls.Add(SrvRemindercmb);
            Controls.Add(Button38);
            Controls.Add(NewSectionBtn);
            Controls.Add(Button5);
            Controls.Add(SectionCmb);
            Controls.Add(CategoryDefTaxClassLabel);
            Controls.Add(CategoryDefTaxClassTextBox);
            Controls.Add(Button4);
            Controls.Add(MoveLbl);
            Controls.Add(MessageTxt);
            Controls.Add(OpenLastValue);
            Controls.Add(SaveLastValue);
            Controls.Add(DecimalPlaceBtn);
            Controls.Add(GroupBox2);
            Controls.Add(maxratepercentage);
            Controls.Add(minratepercentage);
            Controls.Add(mrppercentage);
            Controls.Add(wsrpercentage);
            Controls.Add(Button37);
            Controls.Add(Button36);
            Controls.Add(Button35);
            Controls.Add(Button33);
            Controls.Add(srpercentage);
            Controls.Add(Button32);
            Controls.Add(ItemHeadTblDataGridView1);
            Controls.Add(Button34);
            Controls.Add(saveandnew);
            Controls.Add(newpermission);
            Controls.Add(GroupBox1);
            Controls.Add(Button31);
            Controls.Add(Button30);
            Controls.Add(Button29);
            Controls.Add(Button26);
            Controls.Add(Button23);
            Controls.Add(Panel1);
            Controls.Add(Button21);
            Controls.Add(Button22);
            Controls.Add(Button19);
            Controls.Add(Button20);
            Controls.Add(Button18);
            Controls.Add(Button17);
            Controls.Add(LinkLabel1);
            Controls.Add(ItemImagePictureBox1);
            Controls.Add(CessPerTextBox);
            Controls.Add(IGSTPerTextBox);
            Controls.Add(SGSTPerTextBox);
            Controls.Add(CGSTPerTextBox);
            Controls.Add(SalesVatPerTextBox);
            Controls.Add(PurchaseVATPerTextBox);
            Controls.Add(MinMaxStatusCmb);
            Controls.Add(Button45);
            Controls.Add(Button48);
            Controls.Add(Button49);
            Controls.Add(MaxRateTxt);
            Controls.Add(MinRateTxt);
            Controls.Add(NewImportImg);
            Controls.Add(ExpiryCmb);
            Controls.Add(Button28);
            Controls.Add(Button27);
            Controls.Add(DescriptionTxt);
            Controls.Add(Button25);
            Controls.Add(DiscountPerTxt);
            Controls.Add(Button24);
            Controls.Add(ReOrderLevelTxt);
            Controls.Add(Button16);
            Controls.Add(TaxClassCmb);
            Controls.Add(MRPTxt);
            Controls.Add(Button15);
            Controls.Add(WholeSaleRateTxt);
            Controls.Add(Button14);
            Controls.Add(SalesRateTxt);
            Controls.Add(Button13);
            Controls.Add(CostRateTxt);
            Controls.Add(Button12);
            Controls.Add(Button11);
            Controls.Add(RackCmb);
            Controls.Add(Button10);
            Controls.Add(ManufactCmb);
            Controls.Add(Button9);
            Controls.Add(CategoryCmb);
            Controls.Add(Button8);
            Controls.Add(UnitCmb);
            Controls.Add(Button7);
            Controls.Add(ItemModeCmb);
            Controls.Add(Button6);
            Controls.Add(BarCodeTxt);
            Controls.Add(Button3);
            Controls.Add(ItemCodeTxt);
            Controls.Add(Button2);
            Controls.Add(ItemNameDefLangTxt);
            Controls.Add(Button1);
            Controls.Add(ItemNameTxt);
            Controls.Add(SaveBtn2);
            Controls.Add(Button39);
            Controls.Add(Button40);
            Controls.Add(SrvReminderTxt);
            Controls.Add(TCDiscriptionLabel1);
            Controls.Add(ShapeContainer1);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            KeyPreview = true;
            Name = "NewItemFrm";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "NewItemFrm";
            ((System.ComponentModel.ISupportInitialize)TaxHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            ((System.ComponentModel.ISupportInitialize)RackHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)ManufacturerTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)CategoryHeadBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)UnitTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)ItemImagePictureBox1).EndInit();
            ((System.ComponentModel.ISupportInitialize)SerialsTBLBindingSource).EndInit();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView1).EndInit();
            ContextMenuStrip1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)ItemHeadSettingsBindingSource).EndInit();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)SectionsTBLBindingSource).EndInit();
            ConversionPnl.ResumeLayout(false);
            ConversionPnl.PerformLayout();
            MoreConvPnl.ResumeLayout(false);
            MoreConvPnl.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)UnitTblBindingSource1).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            FillByLedLedgerTypeToolStrip.ResumeLayout(false);
            FillByLedLedgerTypeToolStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
