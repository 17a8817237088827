Partial Class VoucherOptionsFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer 
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VcSetIDLabel As System.Windows.Forms.Label
        Dim VoucherTypeLabel As System.Windows.Forms.Label
        Dim VoucherNameLabel As System.Windows.Forms.Label
        Dim ZeroValueItemEntryLabel As System.Windows.Forms.Label
        Dim RestrictRePrintLabel As System.Windows.Forms.Label
        Dim SMSActionLabel As System.Windows.Forms.Label
        Dim SMSTextLabel As System.Windows.Forms.Label
        Dim PartySelectionLabel As System.Windows.Forms.Label
        Dim VoucherBranchLabel1 As System.Windows.Forms.Label
        Dim SMSTemplateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherOptionsFrm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SummarizeItemsOnBarcodeScanComboBox = New System.Windows.Forms.ComboBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ItemwisePrintSelectionComboBox = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.HoldTransactionComboBox = New System.Windows.Forms.ComboBox()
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
        Me.Button35 = New System.Windows.Forms.Button()
        Me.CostingComboBox = New System.Windows.Forms.ComboBox()
        Me.ChaingeVCDateAndTimeComboBox = New System.Windows.Forms.ComboBox()
        Me.ZeroValueVoucherProcessComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemDiscountAmtComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemDiscountPerComboBox = New System.Windows.Forms.ComboBox()
        Me.BillDiscountComboBox = New System.Windows.Forms.ComboBox()
        Me.RestrictRePrintTextBox = New System.Windows.Forms.TextBox()
        Me.SMSActionTextBox = New System.Windows.Forms.TextBox()
        Me.SMSTextTextBox = New System.Windows.Forms.TextBox()
        Me.PartySelectionTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LastVcNoBTextBox = New System.Windows.Forms.TextBox()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.PrintSaveBtn = New System.Windows.Forms.Button()
        Me.PrintDefaultBtn = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.TandCTextBox = New System.Windows.Forms.TextBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.PrintModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button47 = New System.Windows.Forms.Button()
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
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.ZeroValueItemEntryTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PriceListSelectionComboBox = New System.Windows.Forms.ComboBox()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.DefaultSearchFocusComboBox = New System.Windows.Forms.ComboBox()
        Me.DefTAXCatShortNoComboBox = New System.Windows.Forms.ComboBox()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button81 = New System.Windows.Forms.Button()
        Me.VcDefSaveBtn = New System.Windows.Forms.Button()
        Me.VcDefDefBtn = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.DefaultItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.DefaultStkLocationComboBox = New System.Windows.Forms.ComboBox()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxCalcModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.DefMOPComboBox = New System.Windows.Forms.ComboBox()
        Me.DefEmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DefPriceListComboBox = New System.Windows.Forms.ComboBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SMSTemplateIDComboBox = New System.Windows.Forms.ComboBox()
        Me.SMSTemplateTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.SMSTextTextBox1 = New System.Windows.Forms.TextBox()
        Me.SMSActionComboBox = New System.Windows.Forms.ComboBox()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.SMSSendingModeComboBox = New System.Windows.Forms.ComboBox()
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
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.VoucherBranchTextBox = New System.Windows.Forms.TextBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.SmsSettingsBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.DefaultBtn = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.TaxCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter()
        Me.SMSTemplateTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter()
        Me.SMSTemplateTextBox = New System.Windows.Forms.TextBox()
        Me.CompulsoryEmployeeSelectComboBox = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        VcSetIDLabel = New System.Windows.Forms.Label()
        VoucherTypeLabel = New System.Windows.Forms.Label()
        VoucherNameLabel = New System.Windows.Forms.Label()
        ZeroValueItemEntryLabel = New System.Windows.Forms.Label()
        RestrictRePrintLabel = New System.Windows.Forms.Label()
        SMSActionLabel = New System.Windows.Forms.Label()
        SMSTextLabel = New System.Windows.Forms.Label()
        PartySelectionLabel = New System.Windows.Forms.Label()
        VoucherBranchLabel1 = New System.Windows.Forms.Label()
        SMSTemplateLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.SMSTemplateTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoucherSettingTBLBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'VcSetIDLabel
        '
        VcSetIDLabel.AutoSize = True
        VcSetIDLabel.Enabled = False
        VcSetIDLabel.Location = New System.Drawing.Point(1189, 520)
        VcSetIDLabel.Name = "VcSetIDLabel"
        VcSetIDLabel.Size = New System.Drawing.Size(18, 13)
        VcSetIDLabel.TabIndex = 0
        VcSetIDLabel.Text = "ID"
        '
        'VoucherTypeLabel
        '
        VoucherTypeLabel.AutoSize = True
        VoucherTypeLabel.Enabled = False
        VoucherTypeLabel.Location = New System.Drawing.Point(1133, 546)
        VoucherTypeLabel.Name = "VoucherTypeLabel"
        VoucherTypeLabel.Size = New System.Drawing.Size(74, 13)
        VoucherTypeLabel.TabIndex = 2
        VoucherTypeLabel.Text = "Voucher Type"
        '
        'VoucherNameLabel
        '
        VoucherNameLabel.AutoSize = True
        VoucherNameLabel.Enabled = False
        VoucherNameLabel.Location = New System.Drawing.Point(1160, 572)
        VoucherNameLabel.Name = "VoucherNameLabel"
        VoucherNameLabel.Size = New System.Drawing.Size(47, 13)
        VoucherNameLabel.TabIndex = 4
        VoucherNameLabel.Text = "Voucher"
        '
        'ZeroValueItemEntryLabel
        '
        ZeroValueItemEntryLabel.AutoSize = True
        ZeroValueItemEntryLabel.Location = New System.Drawing.Point(830, 47)
        ZeroValueItemEntryLabel.Name = "ZeroValueItemEntryLabel"
        ZeroValueItemEntryLabel.Size = New System.Drawing.Size(112, 13)
        ZeroValueItemEntryLabel.TabIndex = 108
        ZeroValueItemEntryLabel.Text = "Zero Value Item Entry:"
        '
        'RestrictRePrintLabel
        '
        RestrictRePrintLabel.AutoSize = True
        RestrictRePrintLabel.Location = New System.Drawing.Point(526, 109)
        RestrictRePrintLabel.Name = "RestrictRePrintLabel"
        RestrictRePrintLabel.Size = New System.Drawing.Size(87, 13)
        RestrictRePrintLabel.TabIndex = 98
        RestrictRePrintLabel.Text = "Restrict Re Print:"
        '
        'SMSActionLabel
        '
        SMSActionLabel.AutoSize = True
        SMSActionLabel.Location = New System.Drawing.Point(526, 135)
        SMSActionLabel.Name = "SMSActionLabel"
        SMSActionLabel.Size = New System.Drawing.Size(63, 13)
        SMSActionLabel.TabIndex = 112
        SMSActionLabel.Text = "SMSAction:"
        '
        'SMSTextLabel
        '
        SMSTextLabel.AutoSize = True
        SMSTextLabel.Location = New System.Drawing.Point(526, 161)
        SMSTextLabel.Name = "SMSTextLabel"
        SMSTextLabel.Size = New System.Drawing.Size(54, 13)
        SMSTextLabel.TabIndex = 114
        SMSTextLabel.Text = "SMSText:"
        '
        'PartySelectionLabel
        '
        PartySelectionLabel.AutoSize = True
        PartySelectionLabel.Location = New System.Drawing.Point(526, 187)
        PartySelectionLabel.Name = "PartySelectionLabel"
        PartySelectionLabel.Size = New System.Drawing.Size(81, 13)
        PartySelectionLabel.TabIndex = 116
        PartySelectionLabel.Text = "Party Selection:"
        '
        'VoucherBranchLabel1
        '
        VoucherBranchLabel1.AutoSize = True
        VoucherBranchLabel1.Enabled = False
        VoucherBranchLabel1.Location = New System.Drawing.Point(1166, 598)
        VoucherBranchLabel1.Name = "VoucherBranchLabel"
        VoucherBranchLabel1.Size = New System.Drawing.Size(41, 13)
        VoucherBranchLabel1.TabIndex = 8
        VoucherBranchLabel1.Text = "Branch"
        '
        'SMSTemplateLabel
        '
        SMSTemplateLabel.AutoSize = True
        SMSTemplateLabel.Location = New System.Drawing.Point(1064, 410)
        SMSTemplateLabel.Name = "SMSTemplateLabel"
        SMSTemplateLabel.Size = New System.Drawing.Size(77, 13)
        SMSTemplateLabel.TabIndex = 0
        SMSTemplateLabel.Text = "SMSTemplate:"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(166, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(470, 560)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.CompulsoryEmployeeSelectComboBox)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.SummarizeItemsOnBarcodeScanComboBox)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.ItemwisePrintSelectionComboBox)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.HoldTransactionComboBox)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.AutoSalesPriceUpdateComboBox)
        Me.TabPage2.Controls.Add(Me.VcSettingSave)
        Me.TabPage2.Controls.Add(Me.VcSettingDefault)
        Me.TabPage2.Controls.Add(Me.Button76)
        Me.TabPage2.Controls.Add(Me.MinMaxPriceVouchersComboBox)
        Me.TabPage2.Controls.Add(Me.Button42)
        Me.TabPage2.Controls.Add(Me.Button43)
        Me.TabPage2.Controls.Add(Me.NegativeStockProcessComboBox)
        Me.TabPage2.Controls.Add(Me.EditRateComboBox)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Button39)
        Me.TabPage2.Controls.Add(Me.Button40)
        Me.TabPage2.Controls.Add(Me.Button37)
        Me.TabPage2.Controls.Add(Me.Button38)
        Me.TabPage2.Controls.Add(Me.Button36)
        Me.TabPage2.Controls.Add(Me.Button35)
        Me.TabPage2.Controls.Add(Me.CostingComboBox)
        Me.TabPage2.Controls.Add(Me.ChaingeVCDateAndTimeComboBox)
        Me.TabPage2.Controls.Add(Me.ZeroValueVoucherProcessComboBox)
        Me.TabPage2.Controls.Add(Me.ItemDiscountAmtComboBox)
        Me.TabPage2.Controls.Add(Me.ItemDiscountPerComboBox)
        Me.TabPage2.Controls.Add(Me.BillDiscountComboBox)
        Me.TabPage2.Controls.Add(RestrictRePrintLabel)
        Me.TabPage2.Controls.Add(Me.RestrictRePrintTextBox)
        Me.TabPage2.Controls.Add(SMSActionLabel)
        Me.TabPage2.Controls.Add(Me.SMSActionTextBox)
        Me.TabPage2.Controls.Add(SMSTextLabel)
        Me.TabPage2.Controls.Add(Me.SMSTextTextBox)
        Me.TabPage2.Controls.Add(PartySelectionLabel)
        Me.TabPage2.Controls.Add(Me.PartySelectionTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(462, 531)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Voucher Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.Button5.Location = New System.Drawing.Point(27, 397)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(184, 21)
        Me.Button5.TabIndex = 351
        Me.Button5.Text = "Summarize Items (Barcode Scan)"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'SummarizeItemsOnBarcodeScanComboBox
        '
        Me.SummarizeItemsOnBarcodeScanComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SummarizeItemsOnBarcodeScan", True))
        Me.SummarizeItemsOnBarcodeScanComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SummarizeItemsOnBarcodeScanComboBox.FormattingEnabled = True
        Me.SummarizeItemsOnBarcodeScanComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.SummarizeItemsOnBarcodeScanComboBox.Location = New System.Drawing.Point(211, 397)
        Me.SummarizeItemsOnBarcodeScanComboBox.Name = "SummarizeItemsOnBarcodeScanComboBox"
        Me.SummarizeItemsOnBarcodeScanComboBox.Size = New System.Drawing.Size(221, 21)
        Me.SummarizeItemsOnBarcodeScanComboBox.TabIndex = 1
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
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(27, 370)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(184, 21)
        Me.Button4.TabIndex = 350
        Me.Button4.Text = "Itemwise Print Selection"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ItemwisePrintSelectionComboBox
        '
        Me.ItemwisePrintSelectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemwisePrintSelection", True))
        Me.ItemwisePrintSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemwisePrintSelectionComboBox.FormattingEnabled = True
        Me.ItemwisePrintSelectionComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.ItemwisePrintSelectionComboBox.Location = New System.Drawing.Point(211, 370)
        Me.ItemwisePrintSelectionComboBox.Name = "ItemwisePrintSelectionComboBox"
        Me.ItemwisePrintSelectionComboBox.Size = New System.Drawing.Size(221, 21)
        Me.ItemwisePrintSelectionComboBox.TabIndex = 349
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
        Me.Button3.Location = New System.Drawing.Point(27, 343)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(184, 21)
        Me.Button3.TabIndex = 348
        Me.Button3.Text = "Hold Transactions"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'HoldTransactionComboBox
        '
        Me.HoldTransactionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "HoldTransaction", True))
        Me.HoldTransactionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HoldTransactionComboBox.FormattingEnabled = True
        Me.HoldTransactionComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.HoldTransactionComboBox.Location = New System.Drawing.Point(211, 343)
        Me.HoldTransactionComboBox.Name = "HoldTransactionComboBox"
        Me.HoldTransactionComboBox.Size = New System.Drawing.Size(221, 21)
        Me.HoldTransactionComboBox.TabIndex = 347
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
        Me.Button1.Location = New System.Drawing.Point(27, 234)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 21)
        Me.Button1.TabIndex = 346
        Me.Button1.Text = "Auto Update Sales Rate"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'AutoSalesPriceUpdateComboBox
        '
        Me.AutoSalesPriceUpdateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "AutoSalesPriceUpdate", True))
        Me.AutoSalesPriceUpdateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AutoSalesPriceUpdateComboBox.FormattingEnabled = True
        Me.AutoSalesPriceUpdateComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.AutoSalesPriceUpdateComboBox.Location = New System.Drawing.Point(211, 234)
        Me.AutoSalesPriceUpdateComboBox.Name = "AutoSalesPriceUpdateComboBox"
        Me.AutoSalesPriceUpdateComboBox.Size = New System.Drawing.Size(221, 21)
        Me.AutoSalesPriceUpdateComboBox.TabIndex = 345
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
        Me.VcSettingSave.Location = New System.Drawing.Point(126, 466)
        Me.VcSettingSave.Name = "VcSettingSave"
        Me.VcSettingSave.Size = New System.Drawing.Size(306, 26)
        Me.VcSettingSave.TabIndex = 344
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
        Me.VcSettingDefault.Location = New System.Drawing.Point(27, 466)
        Me.VcSettingDefault.Name = "VcSettingDefault"
        Me.VcSettingDefault.Size = New System.Drawing.Size(98, 26)
        Me.VcSettingDefault.TabIndex = 343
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
        Me.Button76.Location = New System.Drawing.Point(27, 316)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(184, 21)
        Me.Button76.TabIndex = 143
        Me.Button76.Text = "Minimum And Maximum Rate"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button76.UseVisualStyleBackColor = False
        '
        'MinMaxPriceVouchersComboBox
        '
        Me.MinMaxPriceVouchersComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", True))
        Me.MinMaxPriceVouchersComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinMaxPriceVouchersComboBox.FormattingEnabled = True
        Me.MinMaxPriceVouchersComboBox.Items.AddRange(New Object() {"Allow", "Reject", "Warn"})
        Me.MinMaxPriceVouchersComboBox.Location = New System.Drawing.Point(211, 316)
        Me.MinMaxPriceVouchersComboBox.Name = "MinMaxPriceVouchersComboBox"
        Me.MinMaxPriceVouchersComboBox.Size = New System.Drawing.Size(221, 21)
        Me.MinMaxPriceVouchersComboBox.TabIndex = 142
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
        Me.Button42.Location = New System.Drawing.Point(27, 289)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(184, 21)
        Me.Button42.TabIndex = 139
        Me.Button42.Text = "Negative Stock Process"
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
        Me.Button43.Location = New System.Drawing.Point(27, 261)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(184, 21)
        Me.Button43.TabIndex = 138
        Me.Button43.Text = "Edit Rate"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.UseVisualStyleBackColor = False
        '
        'NegativeStockProcessComboBox
        '
        Me.NegativeStockProcessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "NegativeStockProcess", True))
        Me.NegativeStockProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NegativeStockProcessComboBox.FormattingEnabled = True
        Me.NegativeStockProcessComboBox.Items.AddRange(New Object() {"Allow", "Reject", "Warn"})
        Me.NegativeStockProcessComboBox.Location = New System.Drawing.Point(211, 289)
        Me.NegativeStockProcessComboBox.Name = "NegativeStockProcessComboBox"
        Me.NegativeStockProcessComboBox.Size = New System.Drawing.Size(221, 21)
        Me.NegativeStockProcessComboBox.TabIndex = 136
        '
        'EditRateComboBox
        '
        Me.EditRateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "EditRate", True))
        Me.EditRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EditRateComboBox.FormattingEnabled = True
        Me.EditRateComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.EditRateComboBox.Location = New System.Drawing.Point(211, 261)
        Me.EditRateComboBox.Name = "EditRateComboBox"
        Me.EditRateComboBox.Size = New System.Drawing.Size(221, 21)
        Me.EditRateComboBox.TabIndex = 135
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(154, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 24)
        Me.Label2.TabIndex = 133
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
        Me.Button39.Location = New System.Drawing.Point(27, 206)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(184, 21)
        Me.Button39.TabIndex = 130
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
        Me.Button40.Location = New System.Drawing.Point(27, 178)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(184, 21)
        Me.Button40.TabIndex = 129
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
        Me.Button37.Location = New System.Drawing.Point(27, 150)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(184, 21)
        Me.Button37.TabIndex = 128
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
        Me.Button38.Location = New System.Drawing.Point(27, 122)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(184, 21)
        Me.Button38.TabIndex = 127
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
        Me.Button36.Location = New System.Drawing.Point(27, 94)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(184, 21)
        Me.Button36.TabIndex = 126
        Me.Button36.Text = "Discount %"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(27, 66)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(184, 21)
        Me.Button35.TabIndex = 125
        Me.Button35.Text = "Bill Discount"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        '
        'CostingComboBox
        '
        Me.CostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Costing", True))
        Me.CostingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CostingComboBox.FormattingEnabled = True
        Me.CostingComboBox.Items.AddRange(New Object() {"Manual Costing", "Auto Update As New Cost", "Average Costing"})
        Me.CostingComboBox.Location = New System.Drawing.Point(211, 206)
        Me.CostingComboBox.Name = "CostingComboBox"
        Me.CostingComboBox.Size = New System.Drawing.Size(221, 21)
        Me.CostingComboBox.TabIndex = 123
        '
        'ChaingeVCDateAndTimeComboBox
        '
        Me.ChaingeVCDateAndTimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", True))
        Me.ChaingeVCDateAndTimeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChaingeVCDateAndTimeComboBox.FormattingEnabled = True
        Me.ChaingeVCDateAndTimeComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ChaingeVCDateAndTimeComboBox.Location = New System.Drawing.Point(211, 178)
        Me.ChaingeVCDateAndTimeComboBox.Name = "ChaingeVCDateAndTimeComboBox"
        Me.ChaingeVCDateAndTimeComboBox.Size = New System.Drawing.Size(221, 21)
        Me.ChaingeVCDateAndTimeComboBox.TabIndex = 122
        '
        'ZeroValueVoucherProcessComboBox
        '
        Me.ZeroValueVoucherProcessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", True))
        Me.ZeroValueVoucherProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZeroValueVoucherProcessComboBox.FormattingEnabled = True
        Me.ZeroValueVoucherProcessComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ZeroValueVoucherProcessComboBox.Location = New System.Drawing.Point(211, 150)
        Me.ZeroValueVoucherProcessComboBox.Name = "ZeroValueVoucherProcessComboBox"
        Me.ZeroValueVoucherProcessComboBox.Size = New System.Drawing.Size(221, 21)
        Me.ZeroValueVoucherProcessComboBox.TabIndex = 121
        '
        'ItemDiscountAmtComboBox
        '
        Me.ItemDiscountAmtComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountAmt", True))
        Me.ItemDiscountAmtComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemDiscountAmtComboBox.FormattingEnabled = True
        Me.ItemDiscountAmtComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ItemDiscountAmtComboBox.Location = New System.Drawing.Point(211, 122)
        Me.ItemDiscountAmtComboBox.Name = "ItemDiscountAmtComboBox"
        Me.ItemDiscountAmtComboBox.Size = New System.Drawing.Size(221, 21)
        Me.ItemDiscountAmtComboBox.TabIndex = 120
        '
        'ItemDiscountPerComboBox
        '
        Me.ItemDiscountPerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountPer", True))
        Me.ItemDiscountPerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemDiscountPerComboBox.FormattingEnabled = True
        Me.ItemDiscountPerComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.ItemDiscountPerComboBox.Location = New System.Drawing.Point(211, 94)
        Me.ItemDiscountPerComboBox.Name = "ItemDiscountPerComboBox"
        Me.ItemDiscountPerComboBox.Size = New System.Drawing.Size(221, 21)
        Me.ItemDiscountPerComboBox.TabIndex = 119
        '
        'BillDiscountComboBox
        '
        Me.BillDiscountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "BillDiscount", True))
        Me.BillDiscountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BillDiscountComboBox.FormattingEnabled = True
        Me.BillDiscountComboBox.Items.AddRange(New Object() {"Allow", "Block"})
        Me.BillDiscountComboBox.Location = New System.Drawing.Point(211, 66)
        Me.BillDiscountComboBox.Name = "BillDiscountComboBox"
        Me.BillDiscountComboBox.Size = New System.Drawing.Size(221, 21)
        Me.BillDiscountComboBox.TabIndex = 118
        '
        'RestrictRePrintTextBox
        '
        Me.RestrictRePrintTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "RestrictRePrint", True))
        Me.RestrictRePrintTextBox.Location = New System.Drawing.Point(678, 106)
        Me.RestrictRePrintTextBox.Name = "RestrictRePrintTextBox"
        Me.RestrictRePrintTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RestrictRePrintTextBox.TabIndex = 99
        '
        'SMSActionTextBox
        '
        Me.SMSActionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSAction", True))
        Me.SMSActionTextBox.Location = New System.Drawing.Point(678, 132)
        Me.SMSActionTextBox.Name = "SMSActionTextBox"
        Me.SMSActionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SMSActionTextBox.TabIndex = 113
        '
        'SMSTextTextBox
        '
        Me.SMSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSText", True))
        Me.SMSTextTextBox.Location = New System.Drawing.Point(678, 158)
        Me.SMSTextTextBox.Name = "SMSTextTextBox"
        Me.SMSTextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SMSTextTextBox.TabIndex = 115
        '
        'PartySelectionTextBox
        '
        Me.PartySelectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PartySelection", True))
        Me.PartySelectionTextBox.Location = New System.Drawing.Point(678, 184)
        Me.PartySelectionTextBox.Name = "PartySelectionTextBox"
        Me.PartySelectionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PartySelectionTextBox.TabIndex = 117
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LastVcNoBTextBox)
        Me.TabPage3.Controls.Add(Me.Button74)
        Me.TabPage3.Controls.Add(Me.PrintSaveBtn)
        Me.TabPage3.Controls.Add(Me.PrintDefaultBtn)
        Me.TabPage3.Controls.Add(Me.LinkLabel1)
        Me.TabPage3.Controls.Add(Me.Button64)
        Me.TabPage3.Controls.Add(Me.TandCTextBox)
        Me.TabPage3.Controls.Add(Me.Button41)
        Me.TabPage3.Controls.Add(Me.PrintModeComboBox)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Button47)
        Me.TabPage3.Controls.Add(Me.Button48)
        Me.TabPage3.Controls.Add(Me.Button49)
        Me.TabPage3.Controls.Add(Me.Button50)
        Me.TabPage3.Controls.Add(Me.Button51)
        Me.TabPage3.Controls.Add(Me.Button45)
        Me.TabPage3.Controls.Add(Me.DefaultPrintTemplateComboBox)
        Me.TabPage3.Controls.Add(Me.VoucherHeadTextBox)
        Me.TabPage3.Controls.Add(Me.VCToHeadTextBox)
        Me.TabPage3.Controls.Add(Me.VCNoHeadTextBox)
        Me.TabPage3.Controls.Add(Me.PrefixTextBox)
        Me.TabPage3.Controls.Add(Me.SuffixTextBox)
        Me.TabPage3.Controls.Add(ZeroValueItemEntryLabel)
        Me.TabPage3.Controls.Add(Me.ZeroValueItemEntryTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(462, 531)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Print Settings"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LastVcNoBTextBox
        '
        Me.LastVcNoBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastVcNoB", True))
        Me.LastVcNoBTextBox.Location = New System.Drawing.Point(233, 259)
        Me.LastVcNoBTextBox.Name = "LastVcNoBTextBox"
        Me.LastVcNoBTextBox.Size = New System.Drawing.Size(90, 20)
        Me.LastVcNoBTextBox.TabIndex = 348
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
        Me.Button74.Location = New System.Drawing.Point(137, 259)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(96, 20)
        Me.Button74.TabIndex = 347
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
        Me.PrintSaveBtn.Location = New System.Drawing.Point(116, 386)
        Me.PrintSaveBtn.Name = "PrintSaveBtn"
        Me.PrintSaveBtn.Size = New System.Drawing.Size(327, 26)
        Me.PrintSaveBtn.TabIndex = 346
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
        Me.PrintDefaultBtn.Location = New System.Drawing.Point(14, 386)
        Me.PrintDefaultBtn.Name = "PrintDefaultBtn"
        Me.PrintDefaultBtn.Size = New System.Drawing.Size(101, 26)
        Me.PrintDefaultBtn.TabIndex = 345
        Me.PrintDefaultBtn.Text = "Default"
        Me.PrintDefaultBtn.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(359, 105)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(84, 13)
        Me.LinkLabel1.TabIndex = 152
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Printer Selection"
        Me.LinkLabel1.Visible = False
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
        Me.Button64.Location = New System.Drawing.Point(15, 288)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(428, 20)
        Me.Button64.TabIndex = 151
        Me.Button64.Text = "Terms And Conditions"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button64.UseVisualStyleBackColor = False
        '
        'TandCTextBox
        '
        Me.TandCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TandC", True))
        Me.TandCTextBox.Location = New System.Drawing.Point(15, 308)
        Me.TandCTextBox.Multiline = True
        Me.TandCTextBox.Name = "TandCTextBox"
        Me.TandCTextBox.Size = New System.Drawing.Size(428, 72)
        Me.TandCTextBox.TabIndex = 150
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
        Me.Button41.Location = New System.Drawing.Point(14, 121)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(174, 21)
        Me.Button41.TabIndex = 149
        Me.Button41.Text = "Default Print Mode"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        '
        'PrintModeComboBox
        '
        Me.PrintModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.PrintModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintModeComboBox.FormattingEnabled = True
        Me.PrintModeComboBox.Items.AddRange(New Object() {"Show Print Preview", "Save Without Print", "Quick Window Print", "Quick Roll Invoice 01", "Quick Roll Invoice BH"})
        Me.PrintModeComboBox.Location = New System.Drawing.Point(188, 121)
        Me.PrintModeComboBox.Name = "PrintModeComboBox"
        Me.PrintModeComboBox.Size = New System.Drawing.Size(255, 21)
        Me.PrintModeComboBox.TabIndex = 148
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(160, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 24)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "Print Settings"
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Teal
        Me.Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(327, 259)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(47, 20)
        Me.Button47.TabIndex = 146
        Me.Button47.Text = "After"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.UseVisualStyleBackColor = False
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
        Me.Button48.Location = New System.Drawing.Point(15, 259)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(47, 20)
        Me.Button48.TabIndex = 145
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
        Me.Button49.Location = New System.Drawing.Point(15, 231)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(174, 20)
        Me.Button49.TabIndex = 144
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
        Me.Button50.Location = New System.Drawing.Point(15, 205)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(174, 20)
        Me.Button50.TabIndex = 143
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
        Me.Button51.Location = New System.Drawing.Point(15, 178)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(174, 20)
        Me.Button51.TabIndex = 142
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
        Me.Button45.Location = New System.Drawing.Point(15, 149)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(174, 21)
        Me.Button45.TabIndex = 141
        Me.Button45.Text = "Default Print Template"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.UseVisualStyleBackColor = False
        '
        'DefaultPrintTemplateComboBox
        '
        Me.DefaultPrintTemplateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultPrintTemplate", True))
        Me.DefaultPrintTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultPrintTemplateComboBox.FormattingEnabled = True
        Me.DefaultPrintTemplateComboBox.Location = New System.Drawing.Point(188, 149)
        Me.DefaultPrintTemplateComboBox.Name = "DefaultPrintTemplateComboBox"
        Me.DefaultPrintTemplateComboBox.Size = New System.Drawing.Size(255, 21)
        Me.DefaultPrintTemplateComboBox.TabIndex = 140
        '
        'VoucherHeadTextBox
        '
        Me.VoucherHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherHead", True))
        Me.VoucherHeadTextBox.Location = New System.Drawing.Point(188, 178)
        Me.VoucherHeadTextBox.Name = "VoucherHeadTextBox"
        Me.VoucherHeadTextBox.Size = New System.Drawing.Size(255, 20)
        Me.VoucherHeadTextBox.TabIndex = 135
        '
        'VCToHeadTextBox
        '
        Me.VCToHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCToHead", True))
        Me.VCToHeadTextBox.Location = New System.Drawing.Point(188, 205)
        Me.VCToHeadTextBox.Name = "VCToHeadTextBox"
        Me.VCToHeadTextBox.Size = New System.Drawing.Size(255, 20)
        Me.VCToHeadTextBox.TabIndex = 136
        '
        'VCNoHeadTextBox
        '
        Me.VCNoHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCNoHead", True))
        Me.VCNoHeadTextBox.Location = New System.Drawing.Point(188, 231)
        Me.VCNoHeadTextBox.Name = "VCNoHeadTextBox"
        Me.VCNoHeadTextBox.Size = New System.Drawing.Size(255, 20)
        Me.VCNoHeadTextBox.TabIndex = 137
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(62, 259)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(69, 20)
        Me.PrefixTextBox.TabIndex = 138
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Suffix", True))
        Me.SuffixTextBox.Location = New System.Drawing.Point(374, 259)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(69, 20)
        Me.SuffixTextBox.TabIndex = 139
        '
        'ZeroValueItemEntryTextBox
        '
        Me.ZeroValueItemEntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ZeroValueItemEntry", True))
        Me.ZeroValueItemEntryTextBox.Location = New System.Drawing.Point(982, 44)
        Me.ZeroValueItemEntryTextBox.Name = "ZeroValueItemEntryTextBox"
        Me.ZeroValueItemEntryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZeroValueItemEntryTextBox.TabIndex = 109
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.PriceListSelectionComboBox)
        Me.TabPage4.Controls.Add(Me.Button89)
        Me.TabPage4.Controls.Add(Me.DefaultSearchFocusComboBox)
        Me.TabPage4.Controls.Add(Me.DefTAXCatShortNoComboBox)
        Me.TabPage4.Controls.Add(Me.Button81)
        Me.TabPage4.Controls.Add(Me.VcDefSaveBtn)
        Me.TabPage4.Controls.Add(Me.VcDefDefBtn)
        Me.TabPage4.Controls.Add(Me.Button44)
        Me.TabPage4.Controls.Add(Me.DefaultItemSearchModeComboBox)
        Me.TabPage4.Controls.Add(Me.Button75)
        Me.TabPage4.Controls.Add(Me.DefaultStkLocationComboBox)
        Me.TabPage4.Controls.Add(Me.TaxCalcModeComboBox)
        Me.TabPage4.Controls.Add(Me.Button65)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.Button53)
        Me.TabPage4.Controls.Add(Me.Button52)
        Me.TabPage4.Controls.Add(Me.Button46)
        Me.TabPage4.Controls.Add(Me.DefMOPComboBox)
        Me.TabPage4.Controls.Add(Me.DefEmployeeComboBox)
        Me.TabPage4.Controls.Add(Me.DefPriceListComboBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(462, 531)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Defaults"
        Me.TabPage4.UseVisualStyleBackColor = True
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
        Me.Button2.Location = New System.Drawing.Point(27, 156)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 21)
        Me.Button2.TabIndex = 353
        Me.Button2.Text = "Price List Selection"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PriceListSelectionComboBox
        '
        Me.PriceListSelectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PriceListSelection", True))
        Me.PriceListSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriceListSelectionComboBox.FormattingEnabled = True
        Me.PriceListSelectionComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.PriceListSelectionComboBox.Location = New System.Drawing.Point(201, 156)
        Me.PriceListSelectionComboBox.Name = "PriceListSelectionComboBox"
        Me.PriceListSelectionComboBox.Size = New System.Drawing.Size(231, 21)
        Me.PriceListSelectionComboBox.TabIndex = 1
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
        Me.Button89.Location = New System.Drawing.Point(27, 345)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(174, 21)
        Me.Button89.TabIndex = 352
        Me.Button89.Text = "Default Search Focus"
        Me.Button89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button89.UseVisualStyleBackColor = False
        '
        'DefaultSearchFocusComboBox
        '
        Me.DefaultSearchFocusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultSearchFocus", True))
        Me.DefaultSearchFocusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultSearchFocusComboBox.FormattingEnabled = True
        Me.DefaultSearchFocusComboBox.Items.AddRange(New Object() {"Item Search", "Party Search"})
        Me.DefaultSearchFocusComboBox.Location = New System.Drawing.Point(201, 345)
        Me.DefaultSearchFocusComboBox.Name = "DefaultSearchFocusComboBox"
        Me.DefaultSearchFocusComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefaultSearchFocusComboBox.TabIndex = 351
        '
        'DefTAXCatShortNoComboBox
        '
        Me.DefTAXCatShortNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefTAXCatShortNo", True))
        Me.DefTAXCatShortNoComboBox.DataSource = Me.TaxCategoryHeadBindingSource
        Me.DefTAXCatShortNoComboBox.DisplayMember = "TAXCatShorName"
        Me.DefTAXCatShortNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefTAXCatShortNoComboBox.FormattingEnabled = True
        Me.DefTAXCatShortNoComboBox.Location = New System.Drawing.Point(201, 318)
        Me.DefTAXCatShortNoComboBox.Name = "DefTAXCatShortNoComboBox"
        Me.DefTAXCatShortNoComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefTAXCatShortNoComboBox.TabIndex = 350
        '
        'TaxCategoryHeadBindingSource
        '
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button81.Location = New System.Drawing.Point(27, 318)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(174, 21)
        Me.Button81.TabIndex = 349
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
        Me.VcDefSaveBtn.Location = New System.Drawing.Point(126, 372)
        Me.VcDefSaveBtn.Name = "VcDefSaveBtn"
        Me.VcDefSaveBtn.Size = New System.Drawing.Size(306, 26)
        Me.VcDefSaveBtn.TabIndex = 348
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
        Me.VcDefDefBtn.Location = New System.Drawing.Point(27, 372)
        Me.VcDefDefBtn.Name = "VcDefDefBtn"
        Me.VcDefDefBtn.Size = New System.Drawing.Size(98, 26)
        Me.VcDefDefBtn.TabIndex = 347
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
        Me.Button44.Location = New System.Drawing.Point(27, 290)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(174, 21)
        Me.Button44.TabIndex = 154
        Me.Button44.Text = "Default Item Search Mode"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.UseVisualStyleBackColor = False
        '
        'DefaultItemSearchModeComboBox
        '
        Me.DefaultItemSearchModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultItemSearchMode", True))
        Me.DefaultItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultItemSearchModeComboBox.FormattingEnabled = True
        Me.DefaultItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Anywhere Search", "Item Code Smart Search", "Item Code Search", "Barcode Scan", "Tax Class / HSN Search", "Def Language Search", "Batch Code Scan", "Description Search"})
        Me.DefaultItemSearchModeComboBox.Location = New System.Drawing.Point(201, 290)
        Me.DefaultItemSearchModeComboBox.Name = "DefaultItemSearchModeComboBox"
        Me.DefaultItemSearchModeComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefaultItemSearchModeComboBox.TabIndex = 153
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
        Me.Button75.Location = New System.Drawing.Point(27, 263)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(174, 21)
        Me.Button75.TabIndex = 152
        Me.Button75.Text = "Default Stock Location"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button75.UseVisualStyleBackColor = False
        '
        'DefaultStkLocationComboBox
        '
        Me.DefaultStkLocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultStkLocation", True))
        Me.DefaultStkLocationComboBox.DataSource = Me.StockLocationHeadBindingSource
        Me.DefaultStkLocationComboBox.DisplayMember = "StockLocationName"
        Me.DefaultStkLocationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultStkLocationComboBox.FormattingEnabled = True
        Me.DefaultStkLocationComboBox.Location = New System.Drawing.Point(201, 263)
        Me.DefaultStkLocationComboBox.Name = "DefaultStkLocationComboBox"
        Me.DefaultStkLocationComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefaultStkLocationComboBox.TabIndex = 151
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TaxCalcModeComboBox
        '
        Me.TaxCalcModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TaxCalcMode", True))
        Me.TaxCalcModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TaxCalcModeComboBox.FormattingEnabled = True
        Me.TaxCalcModeComboBox.Items.AddRange(New Object() {"Rate Excluded Tax", "Rate Included Tax", "Without Tax"})
        Me.TaxCalcModeComboBox.Location = New System.Drawing.Point(201, 236)
        Me.TaxCalcModeComboBox.Name = "TaxCalcModeComboBox"
        Me.TaxCalcModeComboBox.Size = New System.Drawing.Size(231, 21)
        Me.TaxCalcModeComboBox.TabIndex = 150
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
        Me.Button65.Location = New System.Drawing.Point(27, 236)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(174, 21)
        Me.Button65.TabIndex = 149
        Me.Button65.Text = "Default Tax Calculation Mode"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(193, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 24)
        Me.Label4.TabIndex = 148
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
        Me.Button53.Location = New System.Drawing.Point(27, 209)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(174, 21)
        Me.Button53.TabIndex = 138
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
        Me.Button52.Location = New System.Drawing.Point(27, 182)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(174, 21)
        Me.Button52.TabIndex = 137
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
        Me.Button46.Location = New System.Drawing.Point(27, 130)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(174, 21)
        Me.Button46.TabIndex = 136
        Me.Button46.Text = "Default Price List"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.UseVisualStyleBackColor = False
        '
        'DefMOPComboBox
        '
        Me.DefMOPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefMOP", True))
        Me.DefMOPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefMOPComboBox.FormattingEnabled = True
        Me.DefMOPComboBox.Items.AddRange(New Object() {"Cash", "Credit", "Bank", "Mixed", "None"})
        Me.DefMOPComboBox.Location = New System.Drawing.Point(201, 209)
        Me.DefMOPComboBox.Name = "DefMOPComboBox"
        Me.DefMOPComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefMOPComboBox.TabIndex = 135
        '
        'DefEmployeeComboBox
        '
        Me.DefEmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefEmployee", True))
        Me.DefEmployeeComboBox.DataSource = Me.LedgerHeadTblBindingSource
        Me.DefEmployeeComboBox.DisplayMember = "LedName"
        Me.DefEmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefEmployeeComboBox.FormattingEnabled = True
        Me.DefEmployeeComboBox.Location = New System.Drawing.Point(201, 182)
        Me.DefEmployeeComboBox.Name = "DefEmployeeComboBox"
        Me.DefEmployeeComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefEmployeeComboBox.TabIndex = 134
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DefPriceListComboBox
        '
        Me.DefPriceListComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefPriceList", True))
        Me.DefPriceListComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefPriceListComboBox.FormattingEnabled = True
        Me.DefPriceListComboBox.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        Me.DefPriceListComboBox.Location = New System.Drawing.Point(201, 130)
        Me.DefPriceListComboBox.Name = "DefPriceListComboBox"
        Me.DefPriceListComboBox.Size = New System.Drawing.Size(231, 21)
        Me.DefPriceListComboBox.TabIndex = 133
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.LinkLabel2)
        Me.TabPage6.Controls.Add(Me.SMSTemplateIDComboBox)
        Me.TabPage6.Controls.Add(Me.Button82)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.Button80)
        Me.TabPage6.Controls.Add(Me.Button79)
        Me.TabPage6.Controls.Add(Me.Button77)
        Me.TabPage6.Controls.Add(Me.SMSTextTextBox1)
        Me.TabPage6.Controls.Add(Me.SMSActionComboBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(462, 531)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "SMSSettings"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel2.Location = New System.Drawing.Point(383, 182)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel2.TabIndex = 454
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "New"
        '
        'SMSTemplateIDComboBox
        '
        Me.SMSTemplateIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSTemplateID", True))
        Me.SMSTemplateIDComboBox.DataSource = Me.SMSTemplateTBLBindingSource
        Me.SMSTemplateIDComboBox.DisplayMember = "SMSTemplateID"
        Me.SMSTemplateIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SMSTemplateIDComboBox.FormattingEnabled = True
        Me.SMSTemplateIDComboBox.Location = New System.Drawing.Point(155, 197)
        Me.SMSTemplateIDComboBox.Name = "SMSTemplateIDComboBox"
        Me.SMSTemplateIDComboBox.Size = New System.Drawing.Size(274, 21)
        Me.SMSTemplateIDComboBox.TabIndex = 455
        '
        'SMSTemplateTBLBindingSource
        '
        Me.SMSTemplateTBLBindingSource.DataMember = "SMSTemplateTBL"
        Me.SMSTemplateTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Teal
        Me.Button82.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button82.FlatAppearance.BorderSize = 0
        Me.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.White
        Me.Button82.Location = New System.Drawing.Point(27, 197)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(128, 21)
        Me.Button82.TabIndex = 354
        Me.Button82.Text = "Template"
        Me.Button82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(166, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 24)
        Me.Label6.TabIndex = 352
        Me.Label6.Text = "SMS Settings"
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Teal
        Me.Button80.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button80.FlatAppearance.BorderSize = 0
        Me.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.ForeColor = System.Drawing.Color.White
        Me.Button80.Location = New System.Drawing.Point(27, 364)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(402, 26)
        Me.Button80.TabIndex = 351
        Me.Button80.Text = "Save"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Teal
        Me.Button79.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.White
        Me.Button79.Location = New System.Drawing.Point(27, 227)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(402, 21)
        Me.Button79.TabIndex = 125
        Me.Button79.Text = "SMS Text"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Teal
        Me.Button77.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.White
        Me.Button77.Location = New System.Drawing.Point(27, 167)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(128, 21)
        Me.Button77.TabIndex = 123
        Me.Button77.Text = "Action"
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button77.UseVisualStyleBackColor = False
        '
        'SMSTextTextBox1
        '
        Me.SMSTextTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SMSTextTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSText", True))
        Me.SMSTextTextBox1.Location = New System.Drawing.Point(27, 248)
        Me.SMSTextTextBox1.Multiline = True
        Me.SMSTextTextBox1.Name = "SMSTextTextBox1"
        Me.SMSTextTextBox1.Size = New System.Drawing.Size(402, 110)
        Me.SMSTextTextBox1.TabIndex = 5
        '
        'SMSActionComboBox
        '
        Me.SMSActionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSAction", True))
        Me.SMSActionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SMSActionComboBox.FormattingEnabled = True
        Me.SMSActionComboBox.Items.AddRange(New Object() {"Dont Send", "Automatically Send SMS", "Confirm Before Sending SMS"})
        Me.SMSActionComboBox.Location = New System.Drawing.Point(155, 167)
        Me.SMSActionComboBox.Name = "SMSActionComboBox"
        Me.SMSActionComboBox.Size = New System.Drawing.Size(274, 21)
        Me.SMSActionComboBox.TabIndex = 3
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Teal
        Me.Button78.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.White
        Me.Button78.Location = New System.Drawing.Point(212, 650)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(128, 21)
        Me.Button78.TabIndex = 124
        Me.Button78.Text = "Sending Mode"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button78.UseVisualStyleBackColor = False
        '
        'SMSSendingModeComboBox
        '
        Me.SMSSendingModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "SMSSendingMode", True))
        Me.SMSSendingModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SMSSendingModeComboBox.FormattingEnabled = True
        Me.SMSSendingModeComboBox.Items.AddRange(New Object() {"Pre Set SMS Only", "Pre Set SMS With Voucher Details"})
        Me.SMSSendingModeComboBox.Location = New System.Drawing.Point(340, 650)
        Me.SMSSendingModeComboBox.Name = "SMSSendingModeComboBox"
        Me.SMSSendingModeComboBox.Size = New System.Drawing.Size(274, 21)
        Me.SMSSendingModeComboBox.TabIndex = 1
        '
        'VcSetIDTextBox
        '
        Me.VcSetIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VcSetIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VcSetID", True))
        Me.VcSetIDTextBox.Enabled = False
        Me.VcSetIDTextBox.Location = New System.Drawing.Point(1033, 517)
        Me.VcSetIDTextBox.Name = "VcSetIDTextBox"
        Me.VcSetIDTextBox.Size = New System.Drawing.Size(176, 20)
        Me.VcSetIDTextBox.TabIndex = 1
        '
        'VoucherTypeTextBox
        '
        Me.VoucherTypeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VoucherTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherType", True))
        Me.VoucherTypeTextBox.Enabled = False
        Me.VoucherTypeTextBox.Location = New System.Drawing.Point(1033, 543)
        Me.VoucherTypeTextBox.Name = "VoucherTypeTextBox"
        Me.VoucherTypeTextBox.Size = New System.Drawing.Size(176, 20)
        Me.VoucherTypeTextBox.TabIndex = 3
        '
        'VoucherNameTextBox
        '
        Me.VoucherNameTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VoucherNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.VoucherNameTextBox.Enabled = False
        Me.VoucherNameTextBox.Location = New System.Drawing.Point(1055, 569)
        Me.VoucherNameTextBox.Name = "VoucherNameTextBox"
        Me.VoucherNameTextBox.Size = New System.Drawing.Size(154, 20)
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'VoucherSettingTBLBindingNavigator
        '
        Me.VoucherSettingTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VoucherSettingTBLBindingNavigator.BindingSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VoucherSettingTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VoucherSettingTBLBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.VoucherSettingTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VoucherSettingTBLBindingNavigatorSaveItem})
        Me.VoucherSettingTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VoucherSettingTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VoucherSettingTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VoucherSettingTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VoucherSettingTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator"
        Me.VoucherSettingTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VoucherSettingTBLBindingNavigator.Size = New System.Drawing.Size(1223, 25)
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
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 22)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 22)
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
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 22)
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
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 22)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'VoucherBranchTextBox
        '
        Me.VoucherBranchTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.VoucherBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherBranch", True))
        Me.VoucherBranchTextBox.Enabled = False
        Me.VoucherBranchTextBox.Location = New System.Drawing.Point(1055, 595)
        Me.VoucherBranchTextBox.Name = "VoucherBranchTextBox"
        Me.VoucherBranchTextBox.Size = New System.Drawing.Size(154, 20)
        Me.VoucherBranchTextBox.TabIndex = 9
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(1185, 238)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(171, 46)
        Me.SaveBtn.TabIndex = 338
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button63)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(641, 34)
        Me.Panel2.TabIndex = 339
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Teal
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button63.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button63.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(547, 0)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(94, 34)
        Me.Button63.TabIndex = 41
        Me.Button63.Text = "X"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'SmsSettingsBtn
        '
        Me.SmsSettingsBtn.BackColor = System.Drawing.Color.Teal
        Me.SmsSettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SmsSettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SmsSettingsBtn.FlatAppearance.BorderSize = 0
        Me.SmsSettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SmsSettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SmsSettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SmsSettingsBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsSettingsBtn.ForeColor = System.Drawing.Color.White
        Me.SmsSettingsBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SmsSettingsBtn.Location = New System.Drawing.Point(22, 307)
        Me.SmsSettingsBtn.Name = "SmsSettingsBtn"
        Me.SmsSettingsBtn.Size = New System.Drawing.Size(137, 30)
        Me.SmsSettingsBtn.TabIndex = 332
        Me.SmsSettingsBtn.Text = "SMS Settings"
        Me.SmsSettingsBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SmsSettingsBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Teal
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBtn.Location = New System.Drawing.Point(22, 276)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(137, 30)
        Me.DeleteBtn.TabIndex = 330
        Me.DeleteBtn.Text = "Voucher Defaults"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Teal
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.Location = New System.Drawing.Point(22, 245)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(137, 30)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "Print Options"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.Teal
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.Location = New System.Drawing.Point(22, 214)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(137, 30)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "Voucher Options"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'DefaultBtn
        '
        Me.DefaultBtn.BackColor = System.Drawing.Color.Teal
        Me.DefaultBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DefaultBtn.FlatAppearance.BorderSize = 0
        Me.DefaultBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DefaultBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DefaultBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DefaultBtn.ForeColor = System.Drawing.Color.White
        Me.DefaultBtn.Location = New System.Drawing.Point(1252, 317)
        Me.DefaultBtn.Name = "DefaultBtn"
        Me.DefaultBtn.Size = New System.Drawing.Size(82, 46)
        Me.DefaultBtn.TabIndex = 339
        Me.DefaultBtn.Text = "Default"
        Me.DefaultBtn.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1093, 89)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(110, 47)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(641, 576)
        Me.ShapeContainer1.TabIndex = 341
        Me.ShapeContainer1.TabStop = False
        '
        'StockLocationHeadTableAdapter
        '
        Me.StockLocationHeadTableAdapter.ClearBeforeFill = True
        '
        'TaxCategoryHeadTableAdapter
        '
        Me.TaxCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'SMSTemplateTBLTableAdapter
        '
        Me.SMSTemplateTBLTableAdapter.ClearBeforeFill = True
        '
        'SMSTemplateTextBox
        '
        Me.SMSTemplateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSTemplateTBLBindingSource, "SMSTemplate", True))
        Me.SMSTemplateTextBox.Location = New System.Drawing.Point(1067, 426)
        Me.SMSTemplateTextBox.Multiline = True
        Me.SMSTemplateTextBox.Name = "SMSTemplateTextBox"
        Me.SMSTemplateTextBox.Size = New System.Drawing.Size(181, 73)
        Me.SMSTemplateTextBox.TabIndex = 1
        '
        'CompulsoryEmployeeSelectComboBox
        '
        Me.CompulsoryEmployeeSelectComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "CompulsoryEmployeeSelect", True))
        Me.CompulsoryEmployeeSelectComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CompulsoryEmployeeSelectComboBox.FormattingEnabled = True
        Me.CompulsoryEmployeeSelectComboBox.Items.AddRange(New Object() {"No", "Yes"})
        Me.CompulsoryEmployeeSelectComboBox.Location = New System.Drawing.Point(211, 424)
        Me.CompulsoryEmployeeSelectComboBox.Name = "CompulsoryEmployeeSelectComboBox"
        Me.CompulsoryEmployeeSelectComboBox.Size = New System.Drawing.Size(221, 21)
        Me.CompulsoryEmployeeSelectComboBox.TabIndex = 352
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
        Me.Button6.Location = New System.Drawing.Point(27, 424)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(184, 21)
        Me.Button6.TabIndex = 353
        Me.Button6.Text = "Cumpulsory Employee Selection"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'VoucherOptionsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 576)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.SMSSendingModeComboBox)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.NewBtn)
        Me.Controls.Add(Me.SmsSettingsBtn)
        Me.Controls.Add(Me.DeleteBtn)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(SMSTemplateLabel)
        Me.Controls.Add(Me.SMSTemplateTextBox)
        Me.Controls.Add(Me.DefaultBtn)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(VoucherBranchLabel1)
        Me.Controls.Add(Me.VoucherBranchTextBox)
        Me.Controls.Add(VoucherNameLabel)
        Me.Controls.Add(VoucherTypeLabel)
        Me.Controls.Add(Me.VoucherNameTextBox)
        Me.Controls.Add(VcSetIDLabel)
        Me.Controls.Add(Me.VoucherTypeTextBox)
        Me.Controls.Add(Me.VcSetIDTextBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.VoucherSettingTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VoucherOptionsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VoucherSettingsFrm"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.SMSTemplateTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoucherSettingTBLBindingNavigator.ResumeLayout(False)
        Me.VoucherSettingTBLBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
