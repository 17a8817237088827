Partial Class VoucherDefault
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VoucherTypeLabel As System.Windows.Forms.Label
        Dim VoucherNameLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim DefaultSearchFocusLabel As System.Windows.Forms.Label
        Dim PriceListSelectionLabel As System.Windows.Forms.Label
        Dim HoldTransactionLabel As System.Windows.Forms.Label
        Dim ItemwisePrintSelectionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherDefault))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.WCustomize3TextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize2TextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize1TextBox = New System.Windows.Forms.TextBox()
        Me.WCountryOfOriginTextBox = New System.Windows.Forms.TextBox()
        Me.WWarrantyTextBox = New System.Windows.Forms.TextBox()
        Me.WPartyItemReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WImportingReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WBarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WDefLangTextBox = New System.Windows.Forms.TextBox()
        Me.WItemTextBox = New System.Windows.Forms.TextBox()
        Me.WSnoTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HoldTransactionTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDiscountPerTextBox = New System.Windows.Forms.TextBox()
        Me.ItemwisePrintSelectionTextBox = New System.Windows.Forms.TextBox()
        Me.MinMaxPriceVouchersTextBox = New System.Windows.Forms.TextBox()
        Me.BillDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NegativeStockProcessTextBox = New System.Windows.Forms.TextBox()
        Me.EditRateTextBox = New System.Windows.Forms.TextBox()
        Me.CostingTextBox = New System.Windows.Forms.TextBox()
        Me.ChaingeVCDateAndTimeTextBox = New System.Windows.Forms.TextBox()
        Me.ZeroValueVoucherProcessTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDiscountAmtTextBox = New System.Windows.Forms.TextBox()
        Me.LastVcNoBTextBox = New System.Windows.Forms.TextBox()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.TandCTextBox = New System.Windows.Forms.TextBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.VoucherHeadTextBox = New System.Windows.Forms.TextBox()
        Me.VCToHeadTextBox = New System.Windows.Forms.TextBox()
        Me.VCNoHeadTextBox = New System.Windows.Forms.TextBox()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PrintModeTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PriceListSelectionTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultSearchFocusTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DefTAXCatShortNoTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultStkLocationTextBox = New System.Windows.Forms.TextBox()
        Me.TaxCalcModeTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultItemSearchModeTextBox = New System.Windows.Forms.TextBox()
        Me.DefMOPTextBox = New System.Windows.Forms.TextBox()
        Me.DefEmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.DefPriceListTextBox = New System.Windows.Forms.TextBox()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.WSearchMRPTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchWholeSaleTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchRetailTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchCostTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchDefLangTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RestrictRePrintTextBox = New System.Windows.Forms.TextBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.BranchHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Voucher22 = New System.Windows.Forms.TextBox()
        Me.VCtype22 = New System.Windows.Forms.TextBox()
        Me.VCorJO = New System.Windows.Forms.TextBox()
        Me.branchtxt = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActionTypeTXT = New System.Windows.Forms.TextBox()
        Me.BranchBTN = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.VoucherBTN = New System.Windows.Forms.Button()
        VoucherTypeLabel = New System.Windows.Forms.Label()
        VoucherNameLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        DefaultSearchFocusLabel = New System.Windows.Forms.Label()
        PriceListSelectionLabel = New System.Windows.Forms.Label()
        HoldTransactionLabel = New System.Windows.Forms.Label()
        ItemwisePrintSelectionLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoucherSettingTBLBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'VoucherTypeLabel
        VoucherTypeLabel.AutoSize = True
        VoucherTypeLabel.Enabled = False
        VoucherTypeLabel.Location = New System.Drawing.Point(1010, 299)
        VoucherTypeLabel.Name = "VoucherTypeLabel"
        VoucherTypeLabel.Size = New System.Drawing.Size(74, 13)
        VoucherTypeLabel.TabIndex = 422
        VoucherTypeLabel.Text = "Voucher Type"
        'VoucherNameLabel
        VoucherNameLabel.AutoSize = True
        VoucherNameLabel.Enabled = False
        VoucherNameLabel.Location = New System.Drawing.Point(1010, 252)
        VoucherNameLabel.Name = "VoucherNameLabel"
        VoucherNameLabel.Size = New System.Drawing.Size(47, 13)
        VoucherNameLabel.TabIndex = 424
        VoucherNameLabel.Text = "Voucher"
        'Label7
        Label7.AutoSize = True
        Label7.Enabled = False
        Label7.Location = New System.Drawing.Point(1011, 337)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(83, 13)
        Label7.TabIndex = 427
        Label7.Text = "Voucher/journal"
        'Label8
        Label8.AutoSize = True
        Label8.Enabled = False
        Label8.Location = New System.Drawing.Point(576, 63)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(41, 13)
        Label8.TabIndex = 431
        Label8.Text = "Branch"
        'Label9
        Label9.AutoSize = True
        Label9.Enabled = False
        Label9.Location = New System.Drawing.Point(102, 302)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(61, 13)
        Label9.TabIndex = 434
        Label9.Text = "ActionType"
        'DefaultSearchFocusLabel
        DefaultSearchFocusLabel.AutoSize = True
        DefaultSearchFocusLabel.Location = New System.Drawing.Point(79, 230)
        DefaultSearchFocusLabel.Name = "DefaultSearchFocusLabel"
        DefaultSearchFocusLabel.Size = New System.Drawing.Size(113, 13)
        DefaultSearchFocusLabel.TabIndex = 434
        DefaultSearchFocusLabel.Text = "Default Search Focus:"
        'PriceListSelectionLabel
        PriceListSelectionLabel.AutoSize = True
        PriceListSelectionLabel.Location = New System.Drawing.Point(91, 256)
        PriceListSelectionLabel.Name = "PriceListSelectionLabel"
        PriceListSelectionLabel.Size = New System.Drawing.Size(100, 13)
        PriceListSelectionLabel.TabIndex = 435
        PriceListSelectionLabel.Text = "Price List Selection:"
        'HoldTransactionLabel
        HoldTransactionLabel.AutoSize = True
        HoldTransactionLabel.Location = New System.Drawing.Point(106, 279)
        HoldTransactionLabel.Name = "HoldTransactionLabel"
        HoldTransactionLabel.Size = New System.Drawing.Size(91, 13)
        HoldTransactionLabel.TabIndex = 437
        HoldTransactionLabel.Text = "Hold Transaction:"
        'ItemwisePrintSelectionLabel
        ItemwisePrintSelectionLabel.AutoSize = True
        ItemwisePrintSelectionLabel.Location = New System.Drawing.Point(75, 305)
        ItemwisePrintSelectionLabel.Name = "ItemwisePrintSelectionLabel"
        ItemwisePrintSelectionLabel.Size = New System.Drawing.Size(122, 13)
        ItemwisePrintSelectionLabel.TabIndex = 456
        ItemwisePrintSelectionLabel.Text = "Itemwise Print Selection:"
        'DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        'VoucherSettingTBLTableAdapter
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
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
        'VoucherSettingTBLBindingNavigator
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
        Me.VoucherSettingTBLBindingNavigator.Size = New System.Drawing.Size(1127, 25)
        Me.VoucherSettingTBLBindingNavigator.TabIndex = 0
        Me.VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1"
        Me.VoucherSettingTBLBindingNavigator.Visible = False
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'VoucherSettingTBLBindingNavigatorSaveItem
        Me.VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem"
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data"
        'Button73
        Me.Button73.BackColor = System.Drawing.Color.Teal
        Me.Button73.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button73.FlatAppearance.BorderSize = 0
        Me.Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(509, 359)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(128, 20)
        Me.Button73.TabIndex = 233
        Me.Button73.Text = "Customize 3"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button73.UseVisualStyleBackColor = False
        'Button72
        Me.Button72.BackColor = System.Drawing.Color.Teal
        Me.Button72.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button72.FlatAppearance.BorderSize = 0
        Me.Button72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(509, 333)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(128, 20)
        Me.Button72.TabIndex = 232
        Me.Button72.Text = "Customize 2"
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button72.UseVisualStyleBackColor = False
        'Button71
        Me.Button71.BackColor = System.Drawing.Color.Teal
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button71.FlatAppearance.BorderSize = 0
        Me.Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(509, 308)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(128, 20)
        Me.Button71.TabIndex = 231
        Me.Button71.Text = "Customize 1"
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button71.UseVisualStyleBackColor = False
        'Button70
        Me.Button70.BackColor = System.Drawing.Color.Teal
        Me.Button70.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button70.FlatAppearance.BorderSize = 0
        Me.Button70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ForeColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(509, 282)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(128, 20)
        Me.Button70.TabIndex = 230
        Me.Button70.Text = "Country Of Origin"
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button70.UseVisualStyleBackColor = False
        'Button69
        Me.Button69.BackColor = System.Drawing.Color.Teal
        Me.Button69.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button69.FlatAppearance.BorderSize = 0
        Me.Button69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(509, 256)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(128, 20)
        Me.Button69.TabIndex = 229
        Me.Button69.Text = "Warranty"
        Me.Button69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button69.UseVisualStyleBackColor = False
        'Button68
        Me.Button68.BackColor = System.Drawing.Color.Teal
        Me.Button68.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(509, 232)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(128, 20)
        Me.Button68.TabIndex = 228
        Me.Button68.Text = "Item Referance"
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button68.UseVisualStyleBackColor = False
        'Button67
        Me.Button67.BackColor = System.Drawing.Color.Teal
        Me.Button67.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button67.FlatAppearance.BorderSize = 0
        Me.Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(509, 206)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(128, 20)
        Me.Button67.TabIndex = 227
        Me.Button67.Text = "Importing Referance"
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button67.UseVisualStyleBackColor = False
        'Button66
        Me.Button66.BackColor = System.Drawing.Color.Teal
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button66.FlatAppearance.BorderSize = 0
        Me.Button66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(509, 180)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(128, 20)
        Me.Button66.TabIndex = 226
        Me.Button66.Text = "Item Description"
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button66.UseVisualStyleBackColor = False
        'WCustomize3TextBox
        Me.WCustomize3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize3", True))
        Me.WCustomize3TextBox.Location = New System.Drawing.Point(636, 359)
        Me.WCustomize3TextBox.Name = "WCustomize3TextBox"
        Me.WCustomize3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCustomize3TextBox.TabIndex = 225
        'WCustomize2TextBox
        Me.WCustomize2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize2", True))
        Me.WCustomize2TextBox.Location = New System.Drawing.Point(636, 333)
        Me.WCustomize2TextBox.Name = "WCustomize2TextBox"
        Me.WCustomize2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCustomize2TextBox.TabIndex = 224
        'WCustomize1TextBox
        Me.WCustomize1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize1", True))
        Me.WCustomize1TextBox.Location = New System.Drawing.Point(637, 308)
        Me.WCustomize1TextBox.Name = "WCustomize1TextBox"
        Me.WCustomize1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCustomize1TextBox.TabIndex = 223
        'WCountryOfOriginTextBox
        Me.WCountryOfOriginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCountryOfOrigin", True))
        Me.WCountryOfOriginTextBox.Location = New System.Drawing.Point(636, 282)
        Me.WCountryOfOriginTextBox.Name = "WCountryOfOriginTextBox"
        Me.WCountryOfOriginTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCountryOfOriginTextBox.TabIndex = 222
        'WWarrantyTextBox
        Me.WWarrantyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WWarranty", True))
        Me.WWarrantyTextBox.Location = New System.Drawing.Point(636, 256)
        Me.WWarrantyTextBox.Name = "WWarrantyTextBox"
        Me.WWarrantyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WWarrantyTextBox.TabIndex = 221
        'WPartyItemReferenceTextBox
        Me.WPartyItemReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WPartyItemReference", True))
        Me.WPartyItemReferenceTextBox.Location = New System.Drawing.Point(636, 232)
        Me.WPartyItemReferenceTextBox.Name = "WPartyItemReferenceTextBox"
        Me.WPartyItemReferenceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WPartyItemReferenceTextBox.TabIndex = 220
        'WImportingReferenceTextBox
        Me.WImportingReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WImportingReference", True))
        Me.WImportingReferenceTextBox.Location = New System.Drawing.Point(636, 206)
        Me.WImportingReferenceTextBox.Name = "WImportingReferenceTextBox"
        Me.WImportingReferenceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WImportingReferenceTextBox.TabIndex = 219
        'WItemDescriptionTextBox
        Me.WItemDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItemDescription", True))
        Me.WItemDescriptionTextBox.Location = New System.Drawing.Point(636, 180)
        Me.WItemDescriptionTextBox.Name = "WItemDescriptionTextBox"
        Me.WItemDescriptionTextBox.Size = New System.Drawing.Size(101, 20)
        Me.WItemDescriptionTextBox.TabIndex = 218
        'Button33
        Me.Button33.BackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(509, 154)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(128, 20)
        Me.Button33.TabIndex = 216
        Me.Button33.Text = "Net Amt"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = False
        'Button34
        Me.Button34.BackColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(509, 128)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(128, 20)
        Me.Button34.TabIndex = 215
        Me.Button34.Text = "Tax Total"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        'Button30
        Me.Button30.BackColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(509, 102)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(128, 20)
        Me.Button30.TabIndex = 214
        Me.Button30.Text = "Taxable Total"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        'Button31
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(509, 76)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(128, 20)
        Me.Button31.TabIndex = 213
        Me.Button31.Text = "Discount Total"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        'Button32
        Me.Button32.BackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(509, 50)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(128, 20)
        Me.Button32.TabIndex = 212
        Me.Button32.Text = "Grand Total"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        'Button29
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(509, 20)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(128, 20)
        Me.Button29.TabIndex = 211
        Me.Button29.Text = "CESS Amt"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        'Button23
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(258, 360)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(128, 20)
        Me.Button23.TabIndex = 210
        Me.Button23.Text = "CESS %"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        'Button24
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(258, 334)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(128, 20)
        Me.Button24.TabIndex = 209
        Me.Button24.Text = "IGST Amt"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        'Button25
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(258, 309)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(128, 20)
        Me.Button25.TabIndex = 208
        Me.Button25.Text = "IGST %"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        'Button26
        Me.Button26.BackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(258, 283)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(128, 20)
        Me.Button26.TabIndex = 207
        Me.Button26.Text = "CGST Amt"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        'Button27
        Me.Button27.BackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(258, 256)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(128, 20)
        Me.Button27.TabIndex = 206
        Me.Button27.Text = "CGST %"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        'Button28
        Me.Button28.BackColor = System.Drawing.Color.Teal
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(258, 231)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(128, 20)
        Me.Button28.TabIndex = 205
        Me.Button28.Text = "SGST Amt"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        'Button17
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(258, 205)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(128, 20)
        Me.Button17.TabIndex = 204
        Me.Button17.Text = "SGST %"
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
        Me.Button18.Location = New System.Drawing.Point(258, 179)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(128, 20)
        Me.Button18.TabIndex = 203
        Me.Button18.Text = "Rate+Tax Per Qty"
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
        Me.Button19.Location = New System.Drawing.Point(258, 152)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(128, 20)
        Me.Button19.TabIndex = 202
        Me.Button19.Text = "TAX Per Qty"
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
        Me.Button20.Location = New System.Drawing.Point(258, 124)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(128, 20)
        Me.Button20.TabIndex = 201
        Me.Button20.Text = "Taxable Amt Per Qty"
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
        Me.Button21.Location = New System.Drawing.Point(258, 98)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(128, 20)
        Me.Button21.TabIndex = 200
        Me.Button21.Text = "Discount Amt Per Qty"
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
        Me.Button22.Location = New System.Drawing.Point(258, 71)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(128, 20)
        Me.Button22.TabIndex = 199
        Me.Button22.Text = "Discount % Per Qty"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        'Button13
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(258, 44)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(128, 20)
        Me.Button13.TabIndex = 198
        Me.Button13.Text = "Rate"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        'Button14
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(258, 20)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(128, 20)
        Me.Button14.TabIndex = 197
        Me.Button14.Text = "Qty"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        'Button15
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(13, 361)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(128, 20)
        Me.Button15.TabIndex = 196
        Me.Button15.Text = "Tax %"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        'Button16
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(13, 336)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(128, 20)
        Me.Button16.TabIndex = 195
        Me.Button16.Text = "Tax Class / HSN"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(13, 312)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(128, 20)
        Me.Button7.TabIndex = 194
        Me.Button7.Text = "Expiry Date"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        'Button8
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(13, 286)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(128, 20)
        Me.Button8.TabIndex = 193
        Me.Button8.Text = "Batch Code"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        'Button9
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(13, 260)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(128, 20)
        Me.Button9.TabIndex = 192
        Me.Button9.Text = "Rack"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        'Button10
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(13, 232)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(128, 20)
        Me.Button10.TabIndex = 191
        Me.Button10.Text = "Manufacturer"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        'Button11
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(13, 206)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(128, 20)
        Me.Button11.TabIndex = 190
        Me.Button11.Text = "Category"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        'Button12
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(13, 179)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(128, 20)
        Me.Button12.TabIndex = 189
        Me.Button12.Text = "Unit"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(13, 153)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(128, 20)
        Me.Button4.TabIndex = 188
        Me.Button4.Text = "Mode"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(13, 127)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 20)
        Me.Button5.TabIndex = 187
        Me.Button5.Text = "Barcode"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(13, 100)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 20)
        Me.Button6.TabIndex = 186
        Me.Button6.Text = "Item Code"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(13, 72)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 20)
        Me.Button3.TabIndex = 185
        Me.Button3.Text = "Item Oth Language"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(13, 46)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 20)
        Me.Button2.TabIndex = 184
        Me.Button2.Text = "Item Name"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(13, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 20)
        Me.Button1.TabIndex = 183
        Me.Button1.Text = "Serial No"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        'WModeTextBox
        Me.WModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WMode", True))
        Me.WModeTextBox.Location = New System.Drawing.Point(141, 153)
        Me.WModeTextBox.Name = "WModeTextBox"
        Me.WModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WModeTextBox.TabIndex = 154
        'WUnitTextBox
        Me.WUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUnit", True))
        Me.WUnitTextBox.Location = New System.Drawing.Point(141, 179)
        Me.WUnitTextBox.Name = "WUnitTextBox"
        Me.WUnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WUnitTextBox.TabIndex = 155
        'WCategoryTextBox
        Me.WCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCategory", True))
        Me.WCategoryTextBox.Location = New System.Drawing.Point(141, 206)
        Me.WCategoryTextBox.Name = "WCategoryTextBox"
        Me.WCategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCategoryTextBox.TabIndex = 156
        'WManufacurerTextBox
        Me.WManufacurerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WManufacurer", True))
        Me.WManufacurerTextBox.Location = New System.Drawing.Point(141, 232)
        Me.WManufacurerTextBox.Name = "WManufacurerTextBox"
        Me.WManufacurerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WManufacurerTextBox.TabIndex = 157
        'WRackTextBox
        Me.WRackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WRack", True))
        Me.WRackTextBox.Location = New System.Drawing.Point(141, 260)
        Me.WRackTextBox.Name = "WRackTextBox"
        Me.WRackTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WRackTextBox.TabIndex = 158
        'WBatchCodeTextBox
        Me.WBatchCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WBatchCode", True))
        Me.WBatchCodeTextBox.Location = New System.Drawing.Point(141, 286)
        Me.WBatchCodeTextBox.Name = "WBatchCodeTextBox"
        Me.WBatchCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WBatchCodeTextBox.TabIndex = 159
        'WExpDateTextBox
        Me.WExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WExpDate", True))
        Me.WExpDateTextBox.Location = New System.Drawing.Point(141, 312)
        Me.WExpDateTextBox.Name = "WExpDateTextBox"
        Me.WExpDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WExpDateTextBox.TabIndex = 160
        'WTaxClassTextBox
        Me.WTaxClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxClass", True))
        Me.WTaxClassTextBox.Location = New System.Drawing.Point(141, 336)
        Me.WTaxClassTextBox.Name = "WTaxClassTextBox"
        Me.WTaxClassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WTaxClassTextBox.TabIndex = 161
        'WTaxPerTextBox
        Me.WTaxPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxPer", True))
        Me.WTaxPerTextBox.Location = New System.Drawing.Point(141, 361)
        Me.WTaxPerTextBox.Name = "WTaxPerTextBox"
        Me.WTaxPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WTaxPerTextBox.TabIndex = 162
        'WQtyTextBox
        Me.WQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WQty", True))
        Me.WQtyTextBox.Location = New System.Drawing.Point(386, 20)
        Me.WQtyTextBox.Name = "WQtyTextBox"
        Me.WQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WQtyTextBox.TabIndex = 163
        'WRateTextBox
        Me.WRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WRate", True))
        Me.WRateTextBox.Location = New System.Drawing.Point(386, 44)
        Me.WRateTextBox.Name = "WRateTextBox"
        Me.WRateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WRateTextBox.TabIndex = 164
        'WDiscPerPerQtyTextBox
        Me.WDiscPerPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscPerPerQty", True))
        Me.WDiscPerPerQtyTextBox.Location = New System.Drawing.Point(386, 71)
        Me.WDiscPerPerQtyTextBox.Name = "WDiscPerPerQtyTextBox"
        Me.WDiscPerPerQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WDiscPerPerQtyTextBox.TabIndex = 165
        'WDiscAmtPerQtyTextBox
        Me.WDiscAmtPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscAmtPerQty", True))
        Me.WDiscAmtPerQtyTextBox.Location = New System.Drawing.Point(386, 98)
        Me.WDiscAmtPerQtyTextBox.Name = "WDiscAmtPerQtyTextBox"
        Me.WDiscAmtPerQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WDiscAmtPerQtyTextBox.TabIndex = 166
        'WTaxablePerQtyTextBox
        Me.WTaxablePerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxablePerQty", True))
        Me.WTaxablePerQtyTextBox.Location = New System.Drawing.Point(386, 124)
        Me.WTaxablePerQtyTextBox.Name = "WTaxablePerQtyTextBox"
        Me.WTaxablePerQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WTaxablePerQtyTextBox.TabIndex = 167
        'WTaxPerQtyTextBox
        Me.WTaxPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxPerQty", True))
        Me.WTaxPerQtyTextBox.Location = New System.Drawing.Point(386, 152)
        Me.WTaxPerQtyTextBox.Name = "WTaxPerQtyTextBox"
        Me.WTaxPerQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WTaxPerQtyTextBox.TabIndex = 168
        'WWithTaxPerQtyTextBox
        Me.WWithTaxPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WWithTaxPerQty", True))
        Me.WWithTaxPerQtyTextBox.Location = New System.Drawing.Point(386, 179)
        Me.WWithTaxPerQtyTextBox.Name = "WWithTaxPerQtyTextBox"
        Me.WWithTaxPerQtyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WWithTaxPerQtyTextBox.TabIndex = 169
        'WSGSTPerTextBox
        Me.WSGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSGSTPer", True))
        Me.WSGSTPerTextBox.Location = New System.Drawing.Point(386, 205)
        Me.WSGSTPerTextBox.Name = "WSGSTPerTextBox"
        Me.WSGSTPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSGSTPerTextBox.TabIndex = 170
        'WSGSTAmtTextBox
        Me.WSGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSGSTAmt", True))
        Me.WSGSTAmtTextBox.Location = New System.Drawing.Point(386, 231)
        Me.WSGSTAmtTextBox.Name = "WSGSTAmtTextBox"
        Me.WSGSTAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSGSTAmtTextBox.TabIndex = 171
        'WCGSTPerTextBox
        Me.WCGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCGSTPer", True))
        Me.WCGSTPerTextBox.Location = New System.Drawing.Point(386, 256)
        Me.WCGSTPerTextBox.Name = "WCGSTPerTextBox"
        Me.WCGSTPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCGSTPerTextBox.TabIndex = 172
        'WCGSTAmtTextBox
        Me.WCGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCGSTAmt", True))
        Me.WCGSTAmtTextBox.Location = New System.Drawing.Point(386, 283)
        Me.WCGSTAmtTextBox.Name = "WCGSTAmtTextBox"
        Me.WCGSTAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCGSTAmtTextBox.TabIndex = 173
        'WIGSTPerTextBox
        Me.WIGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WIGSTPer", True))
        Me.WIGSTPerTextBox.Location = New System.Drawing.Point(386, 309)
        Me.WIGSTPerTextBox.Name = "WIGSTPerTextBox"
        Me.WIGSTPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WIGSTPerTextBox.TabIndex = 174
        'WIGSTAmtTextBox
        Me.WIGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WIGSTAmt", True))
        Me.WIGSTAmtTextBox.Location = New System.Drawing.Point(386, 334)
        Me.WIGSTAmtTextBox.Name = "WIGSTAmtTextBox"
        Me.WIGSTAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WIGSTAmtTextBox.TabIndex = 175
        'WCESSPerTextBox
        Me.WCESSPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCESSPer", True))
        Me.WCESSPerTextBox.Location = New System.Drawing.Point(386, 360)
        Me.WCESSPerTextBox.Name = "WCESSPerTextBox"
        Me.WCESSPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCESSPerTextBox.TabIndex = 176
        'WCESSAmtTextBox
        Me.WCESSAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCESSAmt", True))
        Me.WCESSAmtTextBox.Location = New System.Drawing.Point(637, 20)
        Me.WCESSAmtTextBox.Name = "WCESSAmtTextBox"
        Me.WCESSAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WCESSAmtTextBox.TabIndex = 177
        'WGrandTotalTextBox
        Me.WGrandTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WGrandTotal", True))
        Me.WGrandTotalTextBox.Location = New System.Drawing.Point(637, 50)
        Me.WGrandTotalTextBox.Name = "WGrandTotalTextBox"
        Me.WGrandTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WGrandTotalTextBox.TabIndex = 178
        'WDiscTotalTextBox
        Me.WDiscTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscTotal", True))
        Me.WDiscTotalTextBox.Location = New System.Drawing.Point(637, 76)
        Me.WDiscTotalTextBox.Name = "WDiscTotalTextBox"
        Me.WDiscTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WDiscTotalTextBox.TabIndex = 179
        'WTaxableTotalTextBox
        Me.WTaxableTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxableTotal", True))
        Me.WTaxableTotalTextBox.Location = New System.Drawing.Point(637, 102)
        Me.WTaxableTotalTextBox.Name = "WTaxableTotalTextBox"
        Me.WTaxableTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WTaxableTotalTextBox.TabIndex = 180
        'WTaxTotalTextBox
        Me.WTaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxTotal", True))
        Me.WTaxTotalTextBox.Location = New System.Drawing.Point(637, 128)
        Me.WTaxTotalTextBox.Name = "WTaxTotalTextBox"
        Me.WTaxTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WTaxTotalTextBox.TabIndex = 181
        'WNetAmtTextBox
        Me.WNetAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WNetAmt", True))
        Me.WNetAmtTextBox.Location = New System.Drawing.Point(637, 154)
        Me.WNetAmtTextBox.Name = "WNetAmtTextBox"
        Me.WNetAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WNetAmtTextBox.TabIndex = 182
        'Panel1
        Me.Panel1.Controls.Add(Me.WBarCodeTextBox)
        Me.Panel1.Controls.Add(Me.WItemCodeTextBox)
        Me.Panel1.Controls.Add(Me.WDefLangTextBox)
        Me.Panel1.Controls.Add(Me.WItemTextBox)
        Me.Panel1.Controls.Add(Me.WSnoTextBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button73)
        Me.Panel1.Controls.Add(Me.Button72)
        Me.Panel1.Controls.Add(Me.Button71)
        Me.Panel1.Controls.Add(Me.Button70)
        Me.Panel1.Controls.Add(Me.Button69)
        Me.Panel1.Controls.Add(Me.Button68)
        Me.Panel1.Controls.Add(Me.Button67)
        Me.Panel1.Controls.Add(Me.Button66)
        Me.Panel1.Controls.Add(Me.WCustomize3TextBox)
        Me.Panel1.Controls.Add(Me.WCustomize2TextBox)
        Me.Panel1.Controls.Add(Me.WCustomize1TextBox)
        Me.Panel1.Controls.Add(Me.WCountryOfOriginTextBox)
        Me.Panel1.Controls.Add(Me.WWarrantyTextBox)
        Me.Panel1.Controls.Add(Me.WPartyItemReferenceTextBox)
        Me.Panel1.Controls.Add(Me.WImportingReferenceTextBox)
        Me.Panel1.Controls.Add(Me.WItemDescriptionTextBox)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.WModeTextBox)
        Me.Panel1.Controls.Add(Me.WUnitTextBox)
        Me.Panel1.Controls.Add(Me.WCategoryTextBox)
        Me.Panel1.Controls.Add(Me.WManufacurerTextBox)
        Me.Panel1.Controls.Add(Me.WRackTextBox)
        Me.Panel1.Controls.Add(Me.WBatchCodeTextBox)
        Me.Panel1.Controls.Add(Me.WExpDateTextBox)
        Me.Panel1.Controls.Add(Me.WTaxClassTextBox)
        Me.Panel1.Controls.Add(Me.WTaxPerTextBox)
        Me.Panel1.Controls.Add(Me.WQtyTextBox)
        Me.Panel1.Controls.Add(Me.WRateTextBox)
        Me.Panel1.Controls.Add(Me.WDiscPerPerQtyTextBox)
        Me.Panel1.Controls.Add(Me.WDiscAmtPerQtyTextBox)
        Me.Panel1.Controls.Add(Me.WTaxablePerQtyTextBox)
        Me.Panel1.Controls.Add(Me.WTaxPerQtyTextBox)
        Me.Panel1.Controls.Add(Me.WWithTaxPerQtyTextBox)
        Me.Panel1.Controls.Add(Me.WSGSTPerTextBox)
        Me.Panel1.Controls.Add(Me.WSGSTAmtTextBox)
        Me.Panel1.Controls.Add(Me.WCGSTPerTextBox)
        Me.Panel1.Controls.Add(Me.WCGSTAmtTextBox)
        Me.Panel1.Controls.Add(Me.WIGSTPerTextBox)
        Me.Panel1.Controls.Add(Me.WIGSTAmtTextBox)
        Me.Panel1.Controls.Add(Me.WCESSPerTextBox)
        Me.Panel1.Controls.Add(Me.WCESSAmtTextBox)
        Me.Panel1.Controls.Add(Me.WGrandTotalTextBox)
        Me.Panel1.Controls.Add(Me.WDiscTotalTextBox)
        Me.Panel1.Controls.Add(Me.WTaxableTotalTextBox)
        Me.Panel1.Controls.Add(Me.WTaxTotalTextBox)
        Me.Panel1.Controls.Add(Me.WNetAmtTextBox)
        Me.Panel1.Location = New System.Drawing.Point(881, 314)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(91, 17)
        Me.Panel1.TabIndex = 234
        'WBarCodeTextBox
        Me.WBarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WBarCode", True))
        Me.WBarCodeTextBox.Location = New System.Drawing.Point(141, 127)
        Me.WBarCodeTextBox.Name = "WBarCodeTextBox"
        Me.WBarCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WBarCodeTextBox.TabIndex = 239
        'WItemCodeTextBox
        Me.WItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItemCode", True))
        Me.WItemCodeTextBox.Location = New System.Drawing.Point(141, 100)
        Me.WItemCodeTextBox.Name = "WItemCodeTextBox"
        Me.WItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WItemCodeTextBox.TabIndex = 238
        'WDefLangTextBox
        Me.WDefLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDefLang", True))
        Me.WDefLangTextBox.Location = New System.Drawing.Point(141, 73)
        Me.WDefLangTextBox.Name = "WDefLangTextBox"
        Me.WDefLangTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WDefLangTextBox.TabIndex = 237
        'WItemTextBox
        Me.WItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItem", True))
        Me.WItemTextBox.Location = New System.Drawing.Point(141, 46)
        Me.WItemTextBox.Name = "WItemTextBox"
        Me.WItemTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WItemTextBox.TabIndex = 236
        'WSnoTextBox
        Me.WSnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSno", True))
        Me.WSnoTextBox.Location = New System.Drawing.Point(141, 20)
        Me.WSnoTextBox.Name = "WSnoTextBox"
        Me.WSnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSnoTextBox.TabIndex = 235
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 234
        Me.Label1.Text = "Column Width"
        'Button76
        Me.Button76.BackColor = System.Drawing.Color.Teal
        Me.Button76.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button76.FlatAppearance.BorderSize = 0
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.White
        Me.Button76.Location = New System.Drawing.Point(19, 241)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(184, 21)
        Me.Button76.TabIndex = 252
        Me.Button76.Text = "Minimum And Maximum Rate"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button76.UseVisualStyleBackColor = False
        'Button42
        Me.Button42.BackColor = System.Drawing.Color.Teal
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(19, 214)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(184, 21)
        Me.Button42.TabIndex = 250
        Me.Button42.Text = "Negative Stock On Sale"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.UseVisualStyleBackColor = False
        'Button43
        Me.Button43.BackColor = System.Drawing.Color.Teal
        Me.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(19, 186)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(184, 21)
        Me.Button43.TabIndex = 249
        Me.Button43.Text = "Edit Rate"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.UseVisualStyleBackColor = False
        'Button39
        Me.Button39.BackColor = System.Drawing.Color.Teal
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(19, 159)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(184, 21)
        Me.Button39.TabIndex = 246
        Me.Button39.Text = "Item Costing"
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
        Me.Button40.Location = New System.Drawing.Point(19, 131)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(184, 21)
        Me.Button40.TabIndex = 245
        Me.Button40.Text = "Chainge Voucher Date And Time"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        'Button37
        Me.Button37.BackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(19, 103)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(184, 21)
        Me.Button37.TabIndex = 244
        Me.Button37.Text = "Zero Value Voucher Process"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.UseVisualStyleBackColor = False
        'Button38
        Me.Button38.BackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(19, 75)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(184, 21)
        Me.Button38.TabIndex = 243
        Me.Button38.Text = "Discount Amt"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        'Button36
        Me.Button36.BackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(19, 47)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(184, 21)
        Me.Button36.TabIndex = 242
        Me.Button36.Text = "Discount %"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.UseVisualStyleBackColor = False
        'Button35
        Me.Button35.BackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(19, 19)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(184, 21)
        Me.Button35.TabIndex = 241
        Me.Button35.Text = "Bill Discount"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        'Panel2
        Me.Panel2.Controls.Add(ItemwisePrintSelectionLabel)
        Me.Panel2.Controls.Add(HoldTransactionLabel)
        Me.Panel2.Controls.Add(Me.HoldTransactionTextBox)
        Me.Panel2.Controls.Add(Me.ItemDiscountPerTextBox)
        Me.Panel2.Controls.Add(Me.ItemwisePrintSelectionTextBox)
        Me.Panel2.Controls.Add(Me.MinMaxPriceVouchersTextBox)
        Me.Panel2.Controls.Add(Me.BillDiscountTextBox)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.NegativeStockProcessTextBox)
        Me.Panel2.Controls.Add(Me.Button76)
        Me.Panel2.Controls.Add(Me.Button42)
        Me.Panel2.Controls.Add(Me.EditRateTextBox)
        Me.Panel2.Controls.Add(Me.Button43)
        Me.Panel2.Controls.Add(Me.Button39)
        Me.Panel2.Controls.Add(Me.CostingTextBox)
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.Button37)
        Me.Panel2.Controls.Add(Me.ChaingeVCDateAndTimeTextBox)
        Me.Panel2.Controls.Add(Me.Button38)
        Me.Panel2.Controls.Add(Me.Button36)
        Me.Panel2.Controls.Add(Me.ZeroValueVoucherProcessTextBox)
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Controls.Add(Me.ItemDiscountAmtTextBox)
        Me.Panel2.Location = New System.Drawing.Point(841, 252)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(179, 20)
        Me.Panel2.TabIndex = 253
        'HoldTransactionTextBox
        Me.HoldTransactionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "HoldTransaction", True))
        Me.HoldTransactionTextBox.Location = New System.Drawing.Point(203, 276)
        Me.HoldTransactionTextBox.Name = "HoldTransactionTextBox"
        Me.HoldTransactionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HoldTransactionTextBox.TabIndex = 438
        'ItemDiscountPerTextBox
        Me.ItemDiscountPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountPer", True))
        Me.ItemDiscountPerTextBox.Location = New System.Drawing.Point(203, 48)
        Me.ItemDiscountPerTextBox.Name = "ItemDiscountPerTextBox"
        Me.ItemDiscountPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemDiscountPerTextBox.TabIndex = 255
        'ItemwisePrintSelectionTextBox
        Me.ItemwisePrintSelectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemwisePrintSelection", True))
        Me.ItemwisePrintSelectionTextBox.Location = New System.Drawing.Point(203, 302)
        Me.ItemwisePrintSelectionTextBox.Name = "ItemwisePrintSelectionTextBox"
        Me.ItemwisePrintSelectionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemwisePrintSelectionTextBox.TabIndex = 457
        'MinMaxPriceVouchersTextBox
        Me.MinMaxPriceVouchersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", True))
        Me.MinMaxPriceVouchersTextBox.Location = New System.Drawing.Point(203, 242)
        Me.MinMaxPriceVouchersTextBox.Name = "MinMaxPriceVouchersTextBox"
        Me.MinMaxPriceVouchersTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MinMaxPriceVouchersTextBox.TabIndex = 437
        'BillDiscountTextBox
        Me.BillDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "BillDiscount", True))
        Me.BillDiscountTextBox.Location = New System.Drawing.Point(203, 19)
        Me.BillDiscountTextBox.Name = "BillDiscountTextBox"
        Me.BillDiscountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BillDiscountTextBox.TabIndex = 254
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 253
        Me.Label2.Text = "VoucherSettings"
        'NegativeStockProcessTextBox
        Me.NegativeStockProcessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "NegativeStockProcess", True))
        Me.NegativeStockProcessTextBox.Location = New System.Drawing.Point(203, 215)
        Me.NegativeStockProcessTextBox.Name = "NegativeStockProcessTextBox"
        Me.NegativeStockProcessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NegativeStockProcessTextBox.TabIndex = 436
        'EditRateTextBox
        Me.EditRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "EditRate", True))
        Me.EditRateTextBox.Location = New System.Drawing.Point(203, 186)
        Me.EditRateTextBox.Name = "EditRateTextBox"
        Me.EditRateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EditRateTextBox.TabIndex = 435
        'CostingTextBox
        Me.CostingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Costing", True))
        Me.CostingTextBox.Location = New System.Drawing.Point(203, 158)
        Me.CostingTextBox.Name = "CostingTextBox"
        Me.CostingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CostingTextBox.TabIndex = 434
        'ChaingeVCDateAndTimeTextBox
        Me.ChaingeVCDateAndTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", True))
        Me.ChaingeVCDateAndTimeTextBox.Location = New System.Drawing.Point(203, 131)
        Me.ChaingeVCDateAndTimeTextBox.Name = "ChaingeVCDateAndTimeTextBox"
        Me.ChaingeVCDateAndTimeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChaingeVCDateAndTimeTextBox.TabIndex = 433
        'ZeroValueVoucherProcessTextBox
        Me.ZeroValueVoucherProcessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", True))
        Me.ZeroValueVoucherProcessTextBox.Location = New System.Drawing.Point(203, 103)
        Me.ZeroValueVoucherProcessTextBox.Name = "ZeroValueVoucherProcessTextBox"
        Me.ZeroValueVoucherProcessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZeroValueVoucherProcessTextBox.TabIndex = 432
        'ItemDiscountAmtTextBox
        Me.ItemDiscountAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountAmt", True))
        Me.ItemDiscountAmtTextBox.Location = New System.Drawing.Point(203, 74)
        Me.ItemDiscountAmtTextBox.Name = "ItemDiscountAmtTextBox"
        Me.ItemDiscountAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemDiscountAmtTextBox.TabIndex = 431
        'LastVcNoBTextBox
        Me.LastVcNoBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastVcNoB", True))
        Me.LastVcNoBTextBox.Location = New System.Drawing.Point(243, 171)
        Me.LastVcNoBTextBox.Name = "LastVcNoBTextBox"
        Me.LastVcNoBTextBox.Size = New System.Drawing.Size(90, 20)
        Me.LastVcNoBTextBox.TabIndex = 367
        'Button74
        Me.Button74.BackColor = System.Drawing.Color.Teal
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button74.FlatAppearance.BorderSize = 0
        Me.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(147, 171)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(96, 20)
        Me.Button74.TabIndex = 366
        Me.Button74.Text = "StartVC Number "
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button74.UseVisualStyleBackColor = False
        'Button64
        Me.Button64.BackColor = System.Drawing.Color.Teal
        Me.Button64.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(25, 200)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(428, 20)
        Me.Button64.TabIndex = 364
        Me.Button64.Text = "Terms And Conditions"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button64.UseVisualStyleBackColor = False
        'TandCTextBox
        Me.TandCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TandC", True))
        Me.TandCTextBox.Location = New System.Drawing.Point(25, 220)
        Me.TandCTextBox.Multiline = True
        Me.TandCTextBox.Name = "TandCTextBox"
        Me.TandCTextBox.Size = New System.Drawing.Size(428, 72)
        Me.TandCTextBox.TabIndex = 363
        'Button41
        Me.Button41.BackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(24, 33)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(174, 21)
        Me.Button41.TabIndex = 362
        Me.Button41.Text = "Default Print Mode"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        'Button47
        Me.Button47.BackColor = System.Drawing.Color.Teal
        Me.Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(337, 171)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(47, 20)
        Me.Button47.TabIndex = 360
        Me.Button47.Text = "After"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.UseVisualStyleBackColor = False
        'Button48
        Me.Button48.BackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(25, 171)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(47, 20)
        Me.Button48.TabIndex = 359
        Me.Button48.Text = "Before"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button49.Location = New System.Drawing.Point(25, 143)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(174, 20)
        Me.Button49.TabIndex = 358
        Me.Button49.Text = "Voucher No Head"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button49.UseVisualStyleBackColor = False
        'Button50
        Me.Button50.BackColor = System.Drawing.Color.Teal
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(25, 117)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(174, 20)
        Me.Button50.TabIndex = 357
        Me.Button50.Text = "To Head"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        'Button51
        Me.Button51.BackColor = System.Drawing.Color.Teal
        Me.Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(25, 90)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(174, 20)
        Me.Button51.TabIndex = 356
        Me.Button51.Text = "Voucher Head"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.UseVisualStyleBackColor = False
        'VoucherHeadTextBox
        Me.VoucherHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherHead", True))
        Me.VoucherHeadTextBox.Location = New System.Drawing.Point(198, 90)
        Me.VoucherHeadTextBox.Name = "VoucherHeadTextBox"
        Me.VoucherHeadTextBox.Size = New System.Drawing.Size(255, 20)
        Me.VoucherHeadTextBox.TabIndex = 349
        'VCToHeadTextBox
        Me.VCToHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCToHead", True))
        Me.VCToHeadTextBox.Location = New System.Drawing.Point(198, 117)
        Me.VCToHeadTextBox.Name = "VCToHeadTextBox"
        Me.VCToHeadTextBox.Size = New System.Drawing.Size(255, 20)
        Me.VCToHeadTextBox.TabIndex = 350
        'VCNoHeadTextBox
        Me.VCNoHeadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VCNoHead", True))
        Me.VCNoHeadTextBox.Location = New System.Drawing.Point(198, 143)
        Me.VCNoHeadTextBox.Name = "VCNoHeadTextBox"
        Me.VCNoHeadTextBox.Size = New System.Drawing.Size(255, 20)
        Me.VCNoHeadTextBox.TabIndex = 351
        'PrefixTextBox
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(72, 171)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(69, 20)
        Me.PrefixTextBox.TabIndex = 352
        'SuffixTextBox
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Suffix", True))
        Me.SuffixTextBox.Location = New System.Drawing.Point(384, 171)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(69, 20)
        Me.SuffixTextBox.TabIndex = 353
        'Panel3
        Me.Panel3.Controls.Add(Me.PrintModeTextBox)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.LastVcNoBTextBox)
        Me.Panel3.Controls.Add(Me.Button74)
        Me.Panel3.Controls.Add(Me.Button64)
        Me.Panel3.Controls.Add(Me.TandCTextBox)
        Me.Panel3.Controls.Add(Me.Button41)
        Me.Panel3.Controls.Add(Me.Button47)
        Me.Panel3.Controls.Add(Me.Button48)
        Me.Panel3.Controls.Add(Me.Button49)
        Me.Panel3.Controls.Add(Me.Button50)
        Me.Panel3.Controls.Add(Me.Button51)
        Me.Panel3.Controls.Add(Me.VoucherHeadTextBox)
        Me.Panel3.Controls.Add(Me.VCToHeadTextBox)
        Me.Panel3.Controls.Add(Me.VCNoHeadTextBox)
        Me.Panel3.Controls.Add(Me.PrefixTextBox)
        Me.Panel3.Controls.Add(Me.SuffixTextBox)
        Me.Panel3.Location = New System.Drawing.Point(872, 351)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(112, 33)
        Me.Panel3.TabIndex = 368
        'PrintModeTextBox
        Me.PrintModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.PrintModeTextBox.Location = New System.Drawing.Point(198, 34)
        Me.PrintModeTextBox.Name = "PrintModeTextBox"
        Me.PrintModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrintModeTextBox.TabIndex = 431
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 368
        Me.Label3.Text = "Print Settings"
        'Button81
        Me.Button81.BackColor = System.Drawing.Color.Teal
        Me.Button81.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(24, 200)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(174, 21)
        Me.Button81.TabIndex = 381
        Me.Button81.Text = "Default TAX Category"
        Me.Button81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button81.UseVisualStyleBackColor = False
        'Button44
        Me.Button44.BackColor = System.Drawing.Color.Teal
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(24, 172)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(174, 21)
        Me.Button44.TabIndex = 380
        Me.Button44.Text = "Default Item Search Mode"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.UseVisualStyleBackColor = False
        'Button75
        Me.Button75.BackColor = System.Drawing.Color.Teal
        Me.Button75.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button75.FlatAppearance.BorderSize = 0
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(24, 145)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(174, 21)
        Me.Button75.TabIndex = 378
        Me.Button75.Text = "Default Stock Location"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button75.UseVisualStyleBackColor = False
        'Button65
        Me.Button65.BackColor = System.Drawing.Color.Teal
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(24, 118)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(174, 21)
        Me.Button65.TabIndex = 375
        Me.Button65.Text = "Default Tax Calculation Mode"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button65.UseVisualStyleBackColor = False
        'Button53
        Me.Button53.BackColor = System.Drawing.Color.Teal
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(24, 91)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(174, 21)
        Me.Button53.TabIndex = 374
        Me.Button53.Text = "Default Mode Of Payment"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        'Button52
        Me.Button52.BackColor = System.Drawing.Color.Teal
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(24, 64)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(174, 21)
        Me.Button52.TabIndex = 373
        Me.Button52.Text = "Default Employee"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.UseVisualStyleBackColor = False
        'Button46
        Me.Button46.BackColor = System.Drawing.Color.Teal
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(24, 37)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(174, 21)
        Me.Button46.TabIndex = 372
        Me.Button46.Text = "Default Price List"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.UseVisualStyleBackColor = False
        'Panel4
        Me.Panel4.Controls.Add(PriceListSelectionLabel)
        Me.Panel4.Controls.Add(Me.PriceListSelectionTextBox)
        Me.Panel4.Controls.Add(DefaultSearchFocusLabel)
        Me.Panel4.Controls.Add(Me.DefaultSearchFocusTextBox)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.DefTAXCatShortNoTextBox)
        Me.Panel4.Controls.Add(Me.DefaultStkLocationTextBox)
        Me.Panel4.Controls.Add(Me.TaxCalcModeTextBox)
        Me.Panel4.Controls.Add(Me.DefaultItemSearchModeTextBox)
        Me.Panel4.Controls.Add(Me.DefMOPTextBox)
        Me.Panel4.Controls.Add(Me.Button81)
        Me.Panel4.Controls.Add(Me.Button44)
        Me.Panel4.Controls.Add(Me.DefEmployeeTextBox)
        Me.Panel4.Controls.Add(Me.Button75)
        Me.Panel4.Controls.Add(Me.DefPriceListTextBox)
        Me.Panel4.Controls.Add(Me.Button65)
        Me.Panel4.Controls.Add(Me.Button53)
        Me.Panel4.Controls.Add(Me.Button52)
        Me.Panel4.Controls.Add(Me.Button46)
        Me.Panel4.Location = New System.Drawing.Point(454, 202)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(108, 21)
        Me.Panel4.TabIndex = 383
        'PriceListSelectionTextBox
        Me.PriceListSelectionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PriceListSelection", True))
        Me.PriceListSelectionTextBox.Location = New System.Drawing.Point(197, 253)
        Me.PriceListSelectionTextBox.Name = "PriceListSelectionTextBox"
        Me.PriceListSelectionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PriceListSelectionTextBox.TabIndex = 436
        'DefaultSearchFocusTextBox
        Me.DefaultSearchFocusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultSearchFocus", True))
        Me.DefaultSearchFocusTextBox.Location = New System.Drawing.Point(198, 227)
        Me.DefaultSearchFocusTextBox.Name = "DefaultSearchFocusTextBox"
        Me.DefaultSearchFocusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefaultSearchFocusTextBox.TabIndex = 435
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 383
        Me.Label4.Text = "Defaults"
        'DefTAXCatShortNoTextBox
        Me.DefTAXCatShortNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefTAXCatShortNo", True))
        Me.DefTAXCatShortNoTextBox.Location = New System.Drawing.Point(198, 201)
        Me.DefTAXCatShortNoTextBox.Name = "DefTAXCatShortNoTextBox"
        Me.DefTAXCatShortNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefTAXCatShortNoTextBox.TabIndex = 431
        'DefaultStkLocationTextBox
        Me.DefaultStkLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultStkLocation", True))
        Me.DefaultStkLocationTextBox.Location = New System.Drawing.Point(198, 146)
        Me.DefaultStkLocationTextBox.Name = "DefaultStkLocationTextBox"
        Me.DefaultStkLocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefaultStkLocationTextBox.TabIndex = 431
        'TaxCalcModeTextBox
        Me.TaxCalcModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TaxCalcMode", True))
        Me.TaxCalcModeTextBox.Location = New System.Drawing.Point(198, 119)
        Me.TaxCalcModeTextBox.Name = "TaxCalcModeTextBox"
        Me.TaxCalcModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxCalcModeTextBox.TabIndex = 431
        'DefaultItemSearchModeTextBox
        Me.DefaultItemSearchModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultItemSearchMode", True))
        Me.DefaultItemSearchModeTextBox.Location = New System.Drawing.Point(198, 174)
        Me.DefaultItemSearchModeTextBox.Name = "DefaultItemSearchModeTextBox"
        Me.DefaultItemSearchModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefaultItemSearchModeTextBox.TabIndex = 434
        'DefMOPTextBox
        Me.DefMOPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefMOP", True))
        Me.DefMOPTextBox.Location = New System.Drawing.Point(197, 92)
        Me.DefMOPTextBox.Name = "DefMOPTextBox"
        Me.DefMOPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefMOPTextBox.TabIndex = 433
        'DefEmployeeTextBox
        Me.DefEmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefEmployee", True))
        Me.DefEmployeeTextBox.Location = New System.Drawing.Point(198, 65)
        Me.DefEmployeeTextBox.Name = "DefEmployeeTextBox"
        Me.DefEmployeeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefEmployeeTextBox.TabIndex = 432
        'DefPriceListTextBox
        Me.DefPriceListTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefPriceList", True))
        Me.DefPriceListTextBox.Location = New System.Drawing.Point(198, 38)
        Me.DefPriceListTextBox.Name = "DefPriceListTextBox"
        Me.DefPriceListTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DefPriceListTextBox.TabIndex = 431
        'Button54
        Me.Button54.BackColor = System.Drawing.Color.Teal
        Me.Button54.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(35, 218)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(128, 20)
        Me.Button54.TabIndex = 399
        Me.Button54.Text = "MRP"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.UseVisualStyleBackColor = False
        'Button55
        Me.Button55.BackColor = System.Drawing.Color.Teal
        Me.Button55.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(35, 191)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(128, 20)
        Me.Button55.TabIndex = 398
        Me.Button55.Text = "WholeSale Price"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.UseVisualStyleBackColor = False
        'Button56
        Me.Button56.BackColor = System.Drawing.Color.Teal
        Me.Button56.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(35, 165)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(128, 20)
        Me.Button56.TabIndex = 397
        Me.Button56.Text = "Retail Price"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button56.UseVisualStyleBackColor = False
        'Button57
        Me.Button57.BackColor = System.Drawing.Color.Teal
        Me.Button57.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(35, 139)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(128, 20)
        Me.Button57.TabIndex = 396
        Me.Button57.Text = "Cost Price"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button57.UseVisualStyleBackColor = False
        'Button58
        Me.Button58.BackColor = System.Drawing.Color.Teal
        Me.Button58.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(35, 112)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(128, 20)
        Me.Button58.TabIndex = 395
        Me.Button58.Text = "Barcode"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.UseVisualStyleBackColor = False
        'Button59
        Me.Button59.BackColor = System.Drawing.Color.Teal
        Me.Button59.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(35, 84)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(128, 20)
        Me.Button59.TabIndex = 394
        Me.Button59.Text = "Item Code"
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button59.UseVisualStyleBackColor = False
        'Button60
        Me.Button60.BackColor = System.Drawing.Color.Teal
        Me.Button60.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(35, 58)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(128, 20)
        Me.Button60.TabIndex = 393
        Me.Button60.Text = "Item Oth Language"
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button60.UseVisualStyleBackColor = False
        'Button61
        Me.Button61.BackColor = System.Drawing.Color.Teal
        Me.Button61.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(35, 31)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(128, 20)
        Me.Button61.TabIndex = 392
        Me.Button61.Text = "Item Name"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button61.UseVisualStyleBackColor = False
        'WSearchMRPTextBox
        Me.WSearchMRPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchMRP", True))
        Me.WSearchMRPTextBox.Location = New System.Drawing.Point(163, 218)
        Me.WSearchMRPTextBox.Name = "WSearchMRPTextBox"
        Me.WSearchMRPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchMRPTextBox.TabIndex = 391
        'WSearchWholeSaleTextBox
        Me.WSearchWholeSaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchWholeSale", True))
        Me.WSearchWholeSaleTextBox.Location = New System.Drawing.Point(163, 191)
        Me.WSearchWholeSaleTextBox.Name = "WSearchWholeSaleTextBox"
        Me.WSearchWholeSaleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchWholeSaleTextBox.TabIndex = 390
        'WSearchRetailTextBox
        Me.WSearchRetailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchRetail", True))
        Me.WSearchRetailTextBox.Location = New System.Drawing.Point(163, 165)
        Me.WSearchRetailTextBox.Name = "WSearchRetailTextBox"
        Me.WSearchRetailTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchRetailTextBox.TabIndex = 389
        'WSearchCostTextBox
        Me.WSearchCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchCost", True))
        Me.WSearchCostTextBox.Location = New System.Drawing.Point(163, 139)
        Me.WSearchCostTextBox.Name = "WSearchCostTextBox"
        Me.WSearchCostTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchCostTextBox.TabIndex = 388
        'WSearchBarcodeTextBox
        Me.WSearchBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchBarcode", True))
        Me.WSearchBarcodeTextBox.Location = New System.Drawing.Point(163, 112)
        Me.WSearchBarcodeTextBox.Name = "WSearchBarcodeTextBox"
        Me.WSearchBarcodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchBarcodeTextBox.TabIndex = 387
        'WSearchItemCodeTextBox
        Me.WSearchItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchItemCode", True))
        Me.WSearchItemCodeTextBox.Location = New System.Drawing.Point(163, 84)
        Me.WSearchItemCodeTextBox.Name = "WSearchItemCodeTextBox"
        Me.WSearchItemCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchItemCodeTextBox.TabIndex = 386
        'WSearchDefLangTextBox
        Me.WSearchDefLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchDefLang", True))
        Me.WSearchDefLangTextBox.Location = New System.Drawing.Point(163, 58)
        Me.WSearchDefLangTextBox.Name = "WSearchDefLangTextBox"
        Me.WSearchDefLangTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchDefLangTextBox.TabIndex = 385
        'WSearchItemNameTextBox
        Me.WSearchItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchItemName", True))
        Me.WSearchItemNameTextBox.Location = New System.Drawing.Point(163, 31)
        Me.WSearchItemNameTextBox.Name = "WSearchItemNameTextBox"
        Me.WSearchItemNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WSearchItemNameTextBox.TabIndex = 384
        'Panel5
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Button54)
        Me.Panel5.Controls.Add(Me.Button55)
        Me.Panel5.Controls.Add(Me.Button56)
        Me.Panel5.Controls.Add(Me.Button57)
        Me.Panel5.Controls.Add(Me.Button58)
        Me.Panel5.Controls.Add(Me.Button59)
        Me.Panel5.Controls.Add(Me.Button60)
        Me.Panel5.Controls.Add(Me.Button61)
        Me.Panel5.Controls.Add(Me.WSearchMRPTextBox)
        Me.Panel5.Controls.Add(Me.WSearchWholeSaleTextBox)
        Me.Panel5.Controls.Add(Me.WSearchRetailTextBox)
        Me.Panel5.Controls.Add(Me.WSearchCostTextBox)
        Me.Panel5.Controls.Add(Me.WSearchBarcodeTextBox)
        Me.Panel5.Controls.Add(Me.WSearchItemCodeTextBox)
        Me.Panel5.Controls.Add(Me.WSearchDefLangTextBox)
        Me.Panel5.Controls.Add(Me.WSearchItemNameTextBox)
        Me.Panel5.Location = New System.Drawing.Point(872, 450)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(90, 25)
        Me.Panel5.TabIndex = 400
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 400
        Me.Label5.Text = "Search Menue"
        'Button84
        Me.Button84.BackColor = System.Drawing.Color.Teal
        Me.Button84.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button84.FlatAppearance.BorderSize = 0
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(27, 72)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(128, 21)
        Me.Button84.TabIndex = 410
        Me.Button84.Text = "Restrict Re Print"
        Me.Button84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button84.UseVisualStyleBackColor = False
        'Panel6
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.RestrictRePrintTextBox)
        Me.Panel6.Controls.Add(Me.Button84)
        Me.Panel6.Location = New System.Drawing.Point(878, 420)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(94, 25)
        Me.Panel6.TabIndex = 421
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 421
        Me.Label6.Text = "Journals"
        'RestrictRePrintTextBox
        Me.RestrictRePrintTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "RestrictRePrint", True))
        Me.RestrictRePrintTextBox.Location = New System.Drawing.Point(148, 72)
        Me.RestrictRePrintTextBox.Name = "RestrictRePrintTextBox"
        Me.RestrictRePrintTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RestrictRePrintTextBox.TabIndex = 431
        'BranchHeadTblBindingSource
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'BranchHeadTblTableAdapter
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        'BranchHeadTblDataGridView
        Me.BranchHeadTblDataGridView.AllowUserToAddRows = False
        Me.BranchHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.BranchHeadTblDataGridView.AutoGenerateColumns = False
        Me.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranchHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn89})
        Me.BranchHeadTblDataGridView.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchHeadTblDataGridView.Location = New System.Drawing.Point(1012, 102)
        Me.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView"
        Me.BranchHeadTblDataGridView.ReadOnly = True
        Me.BranchHeadTblDataGridView.Size = New System.Drawing.Size(180, 121)
        Me.BranchHeadTblDataGridView.TabIndex = 425
        'DataGridViewTextBoxColumn89
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "BranchName"
        Me.DataGridViewTextBoxColumn89.HeaderText = "BranchName"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        'Voucher22
        Me.Voucher22.Location = New System.Drawing.Point(1013, 267)
        Me.Voucher22.Name = "Voucher22"
        Me.Voucher22.Size = New System.Drawing.Size(179, 20)
        Me.Voucher22.TabIndex = 428
        'VCtype22
        Me.VCtype22.Location = New System.Drawing.Point(1013, 314)
        Me.VCtype22.Name = "VCtype22"
        Me.VCtype22.Size = New System.Drawing.Size(179, 20)
        Me.VCtype22.TabIndex = 429
        'VCorJO
        Me.VCorJO.Location = New System.Drawing.Point(1013, 349)
        Me.VCorJO.Name = "VCorJO"
        Me.VCorJO.Size = New System.Drawing.Size(179, 20)
        Me.VCorJO.TabIndex = 430
        'branchtxt
        Me.branchtxt.Location = New System.Drawing.Point(579, 78)
        Me.branchtxt.Name = "branchtxt"
        Me.branchtxt.Size = New System.Drawing.Size(179, 20)
        Me.branchtxt.TabIndex = 432
        'VoucherSettingTBLDataGridView
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AllowUserToDeleteRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(579, 100)
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        Me.VoucherSettingTBLDataGridView.ReadOnly = True
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(378, 63)
        Me.VoucherSettingTBLDataGridView.TabIndex = 432
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "VoucherBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "VoucherBranch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VoucherType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "VoucherType"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "VoucherName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        'ActionTypeTXT
        Me.ActionTypeTXT.Location = New System.Drawing.Point(105, 317)
        Me.ActionTypeTXT.Name = "ActionTypeTXT"
        Me.ActionTypeTXT.Size = New System.Drawing.Size(179, 20)
        Me.ActionTypeTXT.TabIndex = 435
        'BranchBTN
        Me.BranchBTN.BackColor = System.Drawing.Color.Teal
        Me.BranchBTN.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BranchBTN.FlatAppearance.BorderSize = 0
        Me.BranchBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.BranchBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BranchBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BranchBTN.ForeColor = System.Drawing.Color.White
        Me.BranchBTN.Location = New System.Drawing.Point(34, 33)
        Me.BranchBTN.Name = "BranchBTN"
        Me.BranchBTN.Size = New System.Drawing.Size(205, 38)
        Me.BranchBTN.TabIndex = 454
        Me.BranchBTN.Text = "Re-Open"
        Me.BranchBTN.UseVisualStyleBackColor = False
        Me.BranchBTN.Visible = False
        'MoveLbl
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(267, 10)
        Me.MoveLbl.TabIndex = 453
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'VoucherBTN
        Me.VoucherBTN.BackColor = System.Drawing.Color.DarkSlateGray
        Me.VoucherBTN.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VoucherBTN.FlatAppearance.BorderSize = 0
        Me.VoucherBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.VoucherBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VoucherBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VoucherBTN.ForeColor = System.Drawing.Color.White
        Me.VoucherBTN.Location = New System.Drawing.Point(34, 33)
        Me.VoucherBTN.Name = "VoucherBTN"
        Me.VoucherBTN.Size = New System.Drawing.Size(205, 38)
        Me.VoucherBTN.TabIndex = 456
        Me.VoucherBTN.Text = "Close"
        Me.VoucherBTN.UseVisualStyleBackColor = False
        Me.VoucherBTN.Visible = False
        'VoucherDefault
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.ClientSize = New System.Drawing.Size(267, 96)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.VoucherBTN)
        Me.Controls.Add(Me.BranchBTN)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ActionTypeTXT)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.Controls.Add(Me.branchtxt)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.VCorJO)
        Me.Controls.Add(Me.VCtype22)
        Me.Controls.Add(Me.Voucher22)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.BranchHeadTblDataGridView)
        Me.Controls.Add(VoucherNameLabel)
        Me.Controls.Add(VoucherTypeLabel)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.VoucherSettingTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VoucherDefault"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VoucherDefault"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoucherSettingTBLBindingNavigator.ResumeLayout(False)
        Me.VoucherSettingTBLBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
