Namespace Global.DordaFen
Partial Class MdiMainFrm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.E_InvoiceIsEnableTextBox = New System.Windows.Forms.TextBox()
        Me.SideHomeButton = New System.Windows.Forms.Button()
        Me.SideHeaderPanel = New System.Windows.Forms.Panel()
        Me.SideToggleButton = New System.Windows.Forms.Button()
        Me.SideNavigationViewport = New System.Windows.Forms.Panel()
        Me.SideNavigationPanel = New System.Windows.Forms.Panel()
        Me.ModernViewButton = New System.Windows.Forms.ToolStripButton()
        Me.SideLogoutRow = New System.Windows.Forms.Panel()
        Me.ClassicViewButton = New System.Windows.Forms.Button()
        Me.SideFooterPanel = New System.Windows.Forms.Panel()
        Me.SideFooterRule = New System.Windows.Forms.Label()
        Me.SideSwitchButton = New System.Windows.Forms.Button()
        Me.SideLogoutButton = New System.Windows.Forms.Button()
        Me.SideMenuePannel = New System.Windows.Forms.Panel()
        Me.SideSettingsButton = New System.Windows.Forms.Button()
        Me.SideHeadCreationButton = New System.Windows.Forms.Button()
        Me.SideTransactionsButton = New System.Windows.Forms.Button()
        Me.SideReportsButton = New System.Windows.Forms.Button()
        Me.SideDashBoardButton = New System.Windows.Forms.Button()
        Me.SideAnalysisButton = New System.Windows.Forms.Button()
        Me.SideTAXButton = New System.Windows.Forms.Button()
        Me.SideToolsButton = New System.Windows.Forms.Button()
        Me.SideAccountsButton = New System.Windows.Forms.Button()
        Me.SideAdministrationButton = New System.Windows.Forms.Button()
        Me.SideSupportButton = New System.Windows.Forms.Button()
        Me.SideRegistrationButton = New System.Windows.Forms.Button()
        Me.SideSysarexStoreButton = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.UsergroupLBL = New System.Windows.Forms.Label()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoryHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManufacturerHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RackHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupplierHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAXClassificationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountGroupsHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ApplicationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveryNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocalPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpeningStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockAdjustmentINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.branchlbl = New System.Windows.Forms.Label()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountHeadReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashMemoReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POSReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReturnReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocalPurchaseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReturnReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockTransferRepoertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuotationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeliveryNoteReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptNoteReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobcardReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesOrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseOrderReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpeningStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockAdjustmentINReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockAdjustmentOUTReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesProfitAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetProfitAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAXReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PriceUpdaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttachDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataBackupRestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SMSConfigurationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemindersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EndOfTheYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PassLBL = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UserLBL = New System.Windows.Forms.Label()
        Me.ServerLink = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UpdateDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyLbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExpiryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelImpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemGroupingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarcodeManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.inwordsseperatetimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CostingTextBox = New System.Windows.Forms.TextBox()
        Me.NegativeStockProcessTextBox = New System.Windows.Forms.TextBox()
        Me.EditRateTextBox = New System.Windows.Forms.TextBox()
        Me.DefaultItemSearchModeTextBox = New System.Windows.Forms.TextBox()
        Me.ChaingeVCDateAndTimeTextBox = New System.Windows.Forms.TextBox()
        Me.ZeroValueVoucherProcessTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDiscountAmtTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDiscountPerTextBox = New System.Windows.Forms.TextBox()
        Me.BillDiscountTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LastINVNoTextBox = New System.Windows.Forms.TextBox()
        Me.PrintModeTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherBranchTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchMRPTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchWholeSaleTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchRetailTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchCostTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchDefLangTextBox = New System.Windows.Forms.TextBox()
        Me.WSearchItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.DefMOPTextBox = New System.Windows.Forms.TextBox()
        Me.DefEmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.DefPriceListTextBox = New System.Windows.Forms.TextBox()
        Me.WNetAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxableTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WDiscTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WGrandTotalTextBox = New System.Windows.Forms.TextBox()
        Me.WCESSAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WCESSPerTextBox = New System.Windows.Forms.TextBox()
        Me.WIGSTAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WIGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.WCGSTAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WCGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.WSGSTAmtTextBox = New System.Windows.Forms.TextBox()
        Me.WSGSTPerTextBox = New System.Windows.Forms.TextBox()
        Me.WWithTaxPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxablePerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WDiscAmtPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WDiscPerPerQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WRateTextBox = New System.Windows.Forms.TextBox()
        Me.WQtyTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxPerTextBox = New System.Windows.Forms.TextBox()
        Me.WTaxClassTextBox = New System.Windows.Forms.TextBox()
        Me.WExpDateTextBox = New System.Windows.Forms.TextBox()
        Me.WBatchCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WRackTextBox = New System.Windows.Forms.TextBox()
        Me.WManufacurerTextBox = New System.Windows.Forms.TextBox()
        Me.WCategoryTextBox = New System.Windows.Forms.TextBox()
        Me.WUnitTextBox = New System.Windows.Forms.TextBox()
        Me.WModeTextBox = New System.Windows.Forms.TextBox()
        Me.WBarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.WDefLangTextBox = New System.Windows.Forms.TextBox()
        Me.WItemTextBox = New System.Windows.Forms.TextBox()
        Me.WSnoTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherNameTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherTypeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CompanyBranch = New System.Windows.Forms.ComboBox()
        Me.ComDesimalPlsTextBox = New System.Windows.Forms.TextBox()
        Me.ComIDTextBox = New System.Windows.Forms.TextBox()
        Me.ComNameTextBox = New System.Windows.Forms.TextBox()
        Me.ComTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.ComCountryTextBox = New System.Windows.Forms.TextBox()
        Me.ComStateTextBox = New System.Windows.Forms.TextBox()
        Me.ComAddressTextBox = New System.Windows.Forms.TextBox()
        Me.ComLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.ComCurrencyModeTextBox = New System.Windows.Forms.TextBox()
        Me.ComMajorCurTextBox = New System.Windows.Forms.TextBox()
        Me.ComMinorCurTextBox = New System.Windows.Forms.TextBox()
        Me.ComSymbolTextBox = New System.Windows.Forms.TextBox()
        Me.ComFinancialYearStartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ComFinancialYearEndDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TodaPicker = New System.Windows.Forms.DateTimePicker()
        Me.VCTemp = New System.Windows.Forms.TextBox()
        Me.LastVcNoBTextBox = New System.Windows.Forms.TextBox()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtraReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollectionReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SysarexStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxCalcModeTextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize3TextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize2TextBox = New System.Windows.Forms.TextBox()
        Me.WCustomize1TextBox = New System.Windows.Forms.TextBox()
        Me.WCountryOfOriginTextBox = New System.Windows.Forms.TextBox()
        Me.WWarrantyTextBox = New System.Windows.Forms.TextBox()
        Me.WPartyItemReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WImportingReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WItemDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.OpeningAmountPayableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningAmountReceivableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningAmountCashBankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningBalanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsrPrmissBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.UsrPrmissDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn181 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn182 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn184 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn185 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn186 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.SQLCommandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PathTxt = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.UserRollLbl = New System.Windows.Forms.Label()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.BusinessNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningBalanceAssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsQureyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockLocationHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocationTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickVoucherSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalsSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalAdvacedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContraReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.InWords = New System.Windows.Forms.TextBox()
        Me.InWordsMinor = New System.Windows.Forms.TextBox()
        Me.InWordsMajorTxt = New System.Windows.Forms.TextBox()
        Me.MinorTxt = New System.Windows.Forms.TextBox()
        Me.finddot = New System.Windows.Forms.TextBox()
        Me.RightTextBox = New System.Windows.Forms.TextBox()
        Me.LenTextBox = New System.Windows.Forms.TextBox()
        Me.InwordsGenerateBtn = New System.Windows.Forms.Button()
        Me.MajorTxt = New System.Windows.Forms.TextBox()
        Me.LoadLetterTxt = New System.Windows.Forms.TextBox()
        Me.FullAmtTxt = New System.Windows.Forms.TextBox()
        Me.AssignRawMaterialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetAndControllingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTransferConfermationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AreaOfPartyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackColorTxt = New System.Windows.Forms.TextBox()
        Me.BackcolorTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CashBtn = New System.Windows.Forms.Button()
        Me.UpdateDataEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatateCostValueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateStatementReferToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataEntryUpdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataEntryUpdTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DataEntryUpdTableAdapter()
        Me.UpdNameTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.UpdateAccountSpecificToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.AutoBackupTxt = New System.Windows.Forms.TextBox()
        Me.AutoBackupBtn = New System.Windows.Forms.Button()
        Me.TransactionUpdV2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequeRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DTConText = New System.Windows.Forms.TextBox()
        Me.PCNameTxt = New System.Windows.Forms.TextBox()
        Me.MainDate = New System.Windows.Forms.DateTimePicker()
        Me.MainTime = New System.Windows.Forms.DateTimePicker()
        Me.LoginAcivitySaveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ActivityMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterFaceTxt = New System.Windows.Forms.TextBox()
        Me.ReConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComCountryLabel2 = New System.Windows.Forms.Label()
        Me.ComStateLabel2 = New System.Windows.Forms.Label()
        Me.ComTaxTypeLabel1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TransactionsDate = New System.Windows.Forms.DateTimePicker()
        Me.AutoloadDashTXT = New System.Windows.Forms.TextBox()
        Me.DashBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinancialStatusDashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsDashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementLockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComStockCalculationModeTextBox = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.serchbtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.PackageLBL = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LedgersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncomesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgersToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CapitalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FixedAssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanReceivablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanPayablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msglbl = New System.Windows.Forms.Label()
        Me.distseclbl = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ManagementToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceCenterManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMCAnnualMaintanceManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GSTAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrdtSelectTXT = New System.Windows.Forms.TextBox()
        Me.BranchSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutstandingBillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComTransactionQRcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ComBatchWiseCostingTextBox = New System.Windows.Forms.TextBox()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.UpcomingCount = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.BatchCodeRateUpdaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dailysummarybtn = New System.Windows.Forms.Button()
        Me.DutyAndTaxesPostingTextBox = New System.Windows.Forms.TextBox()
        Me.PermissionLBL = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CompBasicSettingsTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Uinterface = New System.Windows.Forms.TextBox()
        Me.SalesOrderShiftTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SalesShiftTimer = New System.Windows.Forms.Timer(Me.components)
        Me.POSLogo = New System.Windows.Forms.PictureBox()
        Me.DaySummaryPOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShiftTXT = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CompNHRATextBox = New System.Windows.Forms.TextBox()
        Me.ZreportTextBox = New System.Windows.Forms.TextBox()
        Me.ShiftTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ZrptBtn = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.RepairDordaFenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhysicalStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompKOTTextBox = New System.Windows.Forms.TextBox()
        Me.OrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CompolsoryTenderTxt = New System.Windows.Forms.TextBox()
        Me.TendersZReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForceDeleteTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateAnywhereSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProformaInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpiryTrackingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptFromCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountAllowedToCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountReceivedFromSuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteOffUnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsSummaryBtn = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NorranixTxt = New System.Windows.Forms.TextBox()
        Me.StockTransferRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.WScaleWeightFractionTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleRateDigitsTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleWeightDigitsTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleBarcodeDigitsTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleQtyIdendificationTextBox = New System.Windows.Forms.TextBox()
        Me.WScaleWeightIdendificationTextBox = New System.Windows.Forms.TextBox()
        Me.WeighingScaleStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.WeighingScalePriceUpdaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RebateAnalysisReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateInventoryLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceNewBetaReleaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CompolsoryShiftTxt = New System.Windows.Forms.TextBox()
        Me.ShiftBtn = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.BankTranferIDorIBANTextBox = New System.Windows.Forms.TextBox()
        Me.BankPaymetnQRPictureBox = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.FTP_TblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FTP_TblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.FTP_TblTableAdapter()
        Me.BaseFolderTextBox = New System.Windows.Forms.TextBox()
        Me.FTPPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.FTPUsernameTextBox = New System.Windows.Forms.TextBox()
        Me.FTPHostTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CompolsoryWIPTxt = New System.Windows.Forms.TextBox()
        Me.EmployeePINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscontinuedModulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitAndLossAccountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorizontalToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerticalToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorizontalToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerticalToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientIDLBL = New System.Windows.Forms.Label()
        Me.PaymentFileTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentFileTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.PaymentFileTBLTableAdapter()
        Me.PaymentFileTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayMessageLBL = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SwitchUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryLedgerPostingTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentVatIsEnableTextBox = New System.Windows.Forms.TextBox()
        Me.StockReportInternalQtyAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryValueReportForAuditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgingAnalysisStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryReconciliationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllOpenedVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountryCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.RoomUnitTextBox = New System.Windows.Forms.TextBox()
        Me.BuildingTextBox = New System.Windows.Forms.TextBox()
        Me.BlockTextBox = New System.Windows.Forms.TextBox()
        Me.StreetTextBox = New System.Windows.Forms.TextBox()
        Me.CRIdentifierTextBox = New System.Windows.Forms.TextBox()
        Me.SideHeaderPanel.SuspendLayout()
        Me.SideNavigationViewport.SuspendLayout()
        Me.SideNavigationPanel.SuspendLayout()
        Me.SideLogoutRow.SuspendLayout()
        Me.SideFooterPanel.SuspendLayout()
        Me.SideMenuePannel.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.PaymentFileTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataEntryUpdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FTP_TblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentFileTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.HeadCreationToolStripMenuItem, Me.TransactionsToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.DashBoardToolStripMenuItem, Me.AnalysisToolStripMenuItem, Me.TAXToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.AdministrationToolStripMenuItem, Me.SupportToolStripMenuItem, Me.RegistrationToolStripMenuItem, Me.SysarexStoreToolStripMenuItem, Me.ModernViewButton})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1366, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationSettingsToolStripMenuItem, Me.SMSConfigurationsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ApplicationSettingsToolStripMenuItem
        '
        Me.ApplicationSettingsToolStripMenuItem.Name = "ApplicationSettingsToolStripMenuItem"
        Me.ApplicationSettingsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ApplicationSettingsToolStripMenuItem.Text = "Application Settings"
        '
        'SMSConfigurationsToolStripMenuItem
        '
        Me.SMSConfigurationsToolStripMenuItem.Name = "SMSConfigurationsToolStripMenuItem"
        Me.SMSConfigurationsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SMSConfigurationsToolStripMenuItem.Text = "SMS Configurations"
        '
        'HeadCreationToolStripMenuItem
        '
        Me.HeadCreationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemHeadToolStripMenuItem, Me.CategoryHeadToolStripMenuItem, Me.UnitHeadToolStripMenuItem, Me.UnitConversionToolStripMenuItem, Me.ManufacturerHeadToolStripMenuItem, Me.RackHeadToolStripMenuItem, Me.BatchHeadToolStripMenuItem, Me.TAXClassificationsToolStripMenuItem, Me.ToolStripSeparator7, Me.CustomerHeadToolStripMenuItem, Me.SupplierHeadToolStripMenuItem, Me.AreaOfPartyToolStripMenuItem, Me.ToolStripSeparator6, Me.AccountGroupsHeadToolStripMenuItem, Me.BranchHeadToolStripMenuItem, Me.StockLocationHeadToolStripMenuItem, Me.VoucherHeadToolStripMenuItem, Me.ToolStripSeparator8, Me.LedgersToolStripMenuItem1})
        Me.HeadCreationToolStripMenuItem.Name = "HeadCreationToolStripMenuItem"
        Me.HeadCreationToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.HeadCreationToolStripMenuItem.Text = "Head Creation"
        '
        'ItemHeadToolStripMenuItem
        '
        Me.ItemHeadToolStripMenuItem.Name = "ItemHeadToolStripMenuItem"
        Me.ItemHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ItemHeadToolStripMenuItem.Text = "Item Head"
        '
        'CategoryHeadToolStripMenuItem
        '
        Me.CategoryHeadToolStripMenuItem.Name = "CategoryHeadToolStripMenuItem"
        Me.CategoryHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CategoryHeadToolStripMenuItem.Text = "Category Head"
        '
        'UnitHeadToolStripMenuItem
        '
        Me.UnitHeadToolStripMenuItem.Name = "UnitHeadToolStripMenuItem"
        Me.UnitHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UnitHeadToolStripMenuItem.Text = "Unit Head"
        '
        'UnitConversionToolStripMenuItem
        '
        Me.UnitConversionToolStripMenuItem.Name = "UnitConversionToolStripMenuItem"
        Me.UnitConversionToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UnitConversionToolStripMenuItem.Text = "Unit Conversion"
        '
        'ManufacturerHeadToolStripMenuItem
        '
        Me.ManufacturerHeadToolStripMenuItem.Name = "ManufacturerHeadToolStripMenuItem"
        Me.ManufacturerHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ManufacturerHeadToolStripMenuItem.Text = "Manufacturer Head"
        '
        'RackHeadToolStripMenuItem
        '
        Me.RackHeadToolStripMenuItem.Name = "RackHeadToolStripMenuItem"
        Me.RackHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RackHeadToolStripMenuItem.Text = "Rack Head"
        '
        'BatchHeadToolStripMenuItem
        '
        Me.BatchHeadToolStripMenuItem.Name = "BatchHeadToolStripMenuItem"
        Me.BatchHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BatchHeadToolStripMenuItem.Text = "Batch Head"
        '
        'TAXClassificationsToolStripMenuItem
        '
        Me.TAXClassificationsToolStripMenuItem.Name = "TAXClassificationsToolStripMenuItem"
        Me.TAXClassificationsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TAXClassificationsToolStripMenuItem.Text = "TAX Classifications"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(250, 6)
        '
        'CustomerHeadToolStripMenuItem
        '
        Me.CustomerHeadToolStripMenuItem.Name = "CustomerHeadToolStripMenuItem"
        Me.CustomerHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CustomerHeadToolStripMenuItem.Text = "Customer Head"
        '
        'SupplierHeadToolStripMenuItem
        '
        Me.SupplierHeadToolStripMenuItem.Name = "SupplierHeadToolStripMenuItem"
        Me.SupplierHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SupplierHeadToolStripMenuItem.Text = "Supplier Head"
        '
        'AreaOfPartyToolStripMenuItem
        '
        Me.AreaOfPartyToolStripMenuItem.Name = "AreaOfPartyToolStripMenuItem"
        Me.AreaOfPartyToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AreaOfPartyToolStripMenuItem.Text = "Area Of Party"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(250, 6)
        '
        'AccountGroupsHeadToolStripMenuItem
        '
        Me.AccountGroupsHeadToolStripMenuItem.Name = "AccountGroupsHeadToolStripMenuItem"
        Me.AccountGroupsHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AccountGroupsHeadToolStripMenuItem.Text = "Account Groups Head"
        '
        'BranchHeadToolStripMenuItem
        '
        Me.BranchHeadToolStripMenuItem.Name = "BranchHeadToolStripMenuItem"
        Me.BranchHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BranchHeadToolStripMenuItem.Text = "Branch Head"
        '
        'StockLocationHeadToolStripMenuItem
        '
        Me.StockLocationHeadToolStripMenuItem.Name = "StockLocationHeadToolStripMenuItem"
        Me.StockLocationHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockLocationHeadToolStripMenuItem.Text = "Stock Location Head"
        '
        'VoucherHeadToolStripMenuItem
        '
        Me.VoucherHeadToolStripMenuItem.Name = "VoucherHeadToolStripMenuItem"
        Me.VoucherHeadToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.VoucherHeadToolStripMenuItem.Text = "Voucher Head"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(250, 6)
        '
        'LedgersToolStripMenuItem1
        '
        Me.LedgersToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomersToolStripMenuItem, Me.SuppliersToolStripMenuItem, Me.EmployeesToolStripMenuItem, Me.BankAccountsToolStripMenuItem, Me.CashAccountsToolStripMenuItem, Me.ExpensesToolStripMenuItem, Me.IncomesToolStripMenuItem, Me.LedgersToolStripMenuItem2, Me.CapitalToolStripMenuItem, Me.FixedAssetsToolStripMenuItem, Me.LoanReceivablesToolStripMenuItem, Me.LoanPayablesToolStripMenuItem})
        Me.LedgersToolStripMenuItem1.Name = "LedgersToolStripMenuItem1"
        Me.LedgersToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.LedgersToolStripMenuItem1.Text = "Ledgers"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CustomersToolStripMenuItem.Text = "Customers"
        '
        'SuppliersToolStripMenuItem
        '
        Me.SuppliersToolStripMenuItem.Name = "SuppliersToolStripMenuItem"
        Me.SuppliersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SuppliersToolStripMenuItem.Text = "Suppliers"
        '
        'EmployeesToolStripMenuItem
        '
        Me.EmployeesToolStripMenuItem.Name = "EmployeesToolStripMenuItem"
        Me.EmployeesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.EmployeesToolStripMenuItem.Text = "Employees"
        '
        'BankAccountsToolStripMenuItem
        '
        Me.BankAccountsToolStripMenuItem.Name = "BankAccountsToolStripMenuItem"
        Me.BankAccountsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BankAccountsToolStripMenuItem.Text = "Bank Accounts"
        '
        'CashAccountsToolStripMenuItem
        '
        Me.CashAccountsToolStripMenuItem.Name = "CashAccountsToolStripMenuItem"
        Me.CashAccountsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CashAccountsToolStripMenuItem.Text = "Cash Accounts"
        '
        'ExpensesToolStripMenuItem
        '
        Me.ExpensesToolStripMenuItem.Name = "ExpensesToolStripMenuItem"
        Me.ExpensesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ExpensesToolStripMenuItem.Text = "Expenses"
        '
        'IncomesToolStripMenuItem
        '
        Me.IncomesToolStripMenuItem.Name = "IncomesToolStripMenuItem"
        Me.IncomesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.IncomesToolStripMenuItem.Text = "Incomes"
        '
        'LedgersToolStripMenuItem2
        '
        Me.LedgersToolStripMenuItem2.Name = "LedgersToolStripMenuItem2"
        Me.LedgersToolStripMenuItem2.Size = New System.Drawing.Size(250, 22)
        Me.LedgersToolStripMenuItem2.Text = "Ledgers"
        '
        'CapitalToolStripMenuItem
        '
        Me.CapitalToolStripMenuItem.Name = "CapitalToolStripMenuItem"
        Me.CapitalToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CapitalToolStripMenuItem.Text = "Capital"
        '
        'FixedAssetsToolStripMenuItem
        '
        Me.FixedAssetsToolStripMenuItem.Name = "FixedAssetsToolStripMenuItem"
        Me.FixedAssetsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.FixedAssetsToolStripMenuItem.Text = "Fixed Assets"
        '
        'LoanReceivablesToolStripMenuItem
        '
        Me.LoanReceivablesToolStripMenuItem.Name = "LoanReceivablesToolStripMenuItem"
        Me.LoanReceivablesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LoanReceivablesToolStripMenuItem.Text = "Loan Receivables"
        '
        'LoanPayablesToolStripMenuItem
        '
        Me.LoanPayablesToolStripMenuItem.Name = "LoanPayablesToolStripMenuItem"
        Me.LoanPayablesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LoanPayablesToolStripMenuItem.Text = "Loan Payables"
        '
        'TransactionsToolStripMenuItem
        '
        Me.TransactionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesToolStripMenuItem, Me.POSToolStripMenuItem, Me.CashMemoToolStripMenuItem, Me.ServiceRegisterToolStripMenuItem, Me.SalesReturnToolStripMenuItem, Me.QuotationToolStripMenuItem, Me.ProformaInvoiceToolStripMenuItem, Me.SalesOrderToolStripMenuItem, Me.DeliveryNoteToolStripMenuItem, Me.JobCardToolStripMenuItem, Me.ToolStripSeparator1, Me.PurchaseToolStripMenuItem, Me.LocalPurchaseToolStripMenuItem, Me.PurchaseReturnToolStripMenuItem, Me.PurchaseOrderToolStripMenuItem, Me.ReceiptNoteToolStripMenuItem, Me.ToolStripSeparator2, Me.OpeningStockToolStripMenuItem, Me.StockAdjustmentINToolStripMenuItem, Me.StockAdjustmentOUTToolStripMenuItem, Me.PhysicalStockToolStripMenuItem, Me.ProductionToolStripMenuItem, Me.StockTransferToolStripMenuItem, Me.StockTransferConfermationToolStripMenuItem, Me.StockTransferRequestToolStripMenuItem, Me.LocationTransferToolStripMenuItem, Me.ToolStripSeparator3, Me.ReceiptToolStripMenuItem, Me.PaymentToolStripMenuItem, Me.JournalToolStripMenuItem, Me.ContraToolStripMenuItem, Me.JournalAdvacedToolStripMenuItem, Me.OpeningBalanceToolStripMenuItem, Me.ToolStripSeparator5, Me.OrdersToolStripMenuItem, Me.ItemsearchToolStripMenuItem})
        Me.TransactionsToolStripMenuItem.Name = "TransactionsToolStripMenuItem"
        Me.TransactionsToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.TransactionsToolStripMenuItem.Text = "Transactions"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesToolStripMenuItem.Text = "Sales"
        '
        'POSToolStripMenuItem
        '
        Me.POSToolStripMenuItem.Name = "POSToolStripMenuItem"
        Me.POSToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.POSToolStripMenuItem.Text = "POS"
        '
        'CashMemoToolStripMenuItem
        '
        Me.CashMemoToolStripMenuItem.Name = "CashMemoToolStripMenuItem"
        Me.CashMemoToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CashMemoToolStripMenuItem.Text = "Cash Memo"
        '
        'ServiceRegisterToolStripMenuItem
        '
        Me.ServiceRegisterToolStripMenuItem.Name = "ServiceRegisterToolStripMenuItem"
        Me.ServiceRegisterToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ServiceRegisterToolStripMenuItem.Text = "Service Register"
        '
        'SalesReturnToolStripMenuItem
        '
        Me.SalesReturnToolStripMenuItem.Name = "SalesReturnToolStripMenuItem"
        Me.SalesReturnToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesReturnToolStripMenuItem.Text = "Sales Return"
        '
        'QuotationToolStripMenuItem
        '
        Me.QuotationToolStripMenuItem.Name = "QuotationToolStripMenuItem"
        Me.QuotationToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.QuotationToolStripMenuItem.Text = "Quotation"
        '
        'ProformaInvoiceToolStripMenuItem
        '
        Me.ProformaInvoiceToolStripMenuItem.Name = "ProformaInvoiceToolStripMenuItem"
        Me.ProformaInvoiceToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ProformaInvoiceToolStripMenuItem.Text = "Proforma Invoice"
        '
        'SalesOrderToolStripMenuItem
        '
        Me.SalesOrderToolStripMenuItem.Name = "SalesOrderToolStripMenuItem"
        Me.SalesOrderToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesOrderToolStripMenuItem.Text = "Sales Order"
        '
        'DeliveryNoteToolStripMenuItem
        '
        Me.DeliveryNoteToolStripMenuItem.Name = "DeliveryNoteToolStripMenuItem"
        Me.DeliveryNoteToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DeliveryNoteToolStripMenuItem.Text = "Delivery Note"
        '
        'JobCardToolStripMenuItem
        '
        Me.JobCardToolStripMenuItem.Name = "JobCardToolStripMenuItem"
        Me.JobCardToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.JobCardToolStripMenuItem.Text = "Job Card"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(250, 6)
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'LocalPurchaseToolStripMenuItem
        '
        Me.LocalPurchaseToolStripMenuItem.Name = "LocalPurchaseToolStripMenuItem"
        Me.LocalPurchaseToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LocalPurchaseToolStripMenuItem.Text = "Local Purchase"
        '
        'PurchaseReturnToolStripMenuItem
        '
        Me.PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem"
        Me.PurchaseReturnToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseReturnToolStripMenuItem.Text = "Purchase Return"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Order"
        '
        'ReceiptNoteToolStripMenuItem
        '
        Me.ReceiptNoteToolStripMenuItem.Name = "ReceiptNoteToolStripMenuItem"
        Me.ReceiptNoteToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ReceiptNoteToolStripMenuItem.Text = "Receipt Note"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(250, 6)
        '
        'OpeningStockToolStripMenuItem
        '
        Me.OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem"
        Me.OpeningStockToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        '
        'StockAdjustmentINToolStripMenuItem
        '
        Me.StockAdjustmentINToolStripMenuItem.Name = "StockAdjustmentINToolStripMenuItem"
        Me.StockAdjustmentINToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockAdjustmentINToolStripMenuItem.Text = "Stock Adjustment IN"
        '
        'StockAdjustmentOUTToolStripMenuItem
        '
        Me.StockAdjustmentOUTToolStripMenuItem.Name = "StockAdjustmentOUTToolStripMenuItem"
        Me.StockAdjustmentOUTToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockAdjustmentOUTToolStripMenuItem.Text = "Stock Adjustment OUT"
        '
        'PhysicalStockToolStripMenuItem
        '
        Me.PhysicalStockToolStripMenuItem.Name = "PhysicalStockToolStripMenuItem"
        Me.PhysicalStockToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PhysicalStockToolStripMenuItem.Text = "Physical Stock"
        '
        'ProductionToolStripMenuItem
        '
        Me.ProductionToolStripMenuItem.Name = "ProductionToolStripMenuItem"
        Me.ProductionToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ProductionToolStripMenuItem.Text = "Production"
        '
        'StockTransferToolStripMenuItem
        '
        Me.StockTransferToolStripMenuItem.Name = "StockTransferToolStripMenuItem"
        Me.StockTransferToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockTransferToolStripMenuItem.Text = "Stock Transfer"
        '
        'StockTransferConfermationToolStripMenuItem
        '
        Me.StockTransferConfermationToolStripMenuItem.Name = "StockTransferConfermationToolStripMenuItem"
        Me.StockTransferConfermationToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockTransferConfermationToolStripMenuItem.Text = "Stock Transfer Confirmation"
        '
        'StockTransferRequestToolStripMenuItem
        '
        Me.StockTransferRequestToolStripMenuItem.Name = "StockTransferRequestToolStripMenuItem"
        Me.StockTransferRequestToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockTransferRequestToolStripMenuItem.Text = "Stock Transfer Request"
        '
        'LocationTransferToolStripMenuItem
        '
        Me.LocationTransferToolStripMenuItem.Name = "LocationTransferToolStripMenuItem"
        Me.LocationTransferToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LocationTransferToolStripMenuItem.Text = "Location Transfer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(250, 6)
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem1, Me.ReceiptFromCustomersToolStripMenuItem, Me.DiscountAllowedToCustomersToolStripMenuItem, Me.WriteOffUnToolStripMenuItem})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'ReceiptToolStripMenuItem1
        '
        Me.ReceiptToolStripMenuItem1.Name = "ReceiptToolStripMenuItem1"
        Me.ReceiptToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.ReceiptToolStripMenuItem1.Text = "Receipt"
        '
        'ReceiptFromCustomersToolStripMenuItem
        '
        Me.ReceiptFromCustomersToolStripMenuItem.Name = "ReceiptFromCustomersToolStripMenuItem"
        Me.ReceiptFromCustomersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ReceiptFromCustomersToolStripMenuItem.Text = "Receipt From Customers"
        '
        'DiscountAllowedToCustomersToolStripMenuItem
        '
        Me.DiscountAllowedToCustomersToolStripMenuItem.Name = "DiscountAllowedToCustomersToolStripMenuItem"
        Me.DiscountAllowedToCustomersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DiscountAllowedToCustomersToolStripMenuItem.Text = "Discount Allowed To Customers"
        '
        'WriteOffUnToolStripMenuItem
        '
        Me.WriteOffUnToolStripMenuItem.Name = "WriteOffUnToolStripMenuItem"
        Me.WriteOffUnToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.WriteOffUnToolStripMenuItem.Text = "Write Off Uncollectable Bills"
        '
        'PaymentToolStripMenuItem
        '
        Me.PaymentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentToolStripMenuItem1, Me.PaymentToSuppliersToolStripMenuItem, Me.DiscountReceivedFromSuppliersToolStripMenuItem})
        Me.PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem"
        Me.PaymentToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PaymentToolStripMenuItem.Text = "Payment"
        '
        'PaymentToolStripMenuItem1
        '
        Me.PaymentToolStripMenuItem1.Name = "PaymentToolStripMenuItem1"
        Me.PaymentToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.PaymentToolStripMenuItem1.Text = "Payment"
        '
        'PaymentToSuppliersToolStripMenuItem
        '
        Me.PaymentToSuppliersToolStripMenuItem.Name = "PaymentToSuppliersToolStripMenuItem"
        Me.PaymentToSuppliersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PaymentToSuppliersToolStripMenuItem.Text = "Payment To Suppliers"
        '
        'DiscountReceivedFromSuppliersToolStripMenuItem
        '
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Name = "DiscountReceivedFromSuppliersToolStripMenuItem"
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DiscountReceivedFromSuppliersToolStripMenuItem.Text = "Discount Received From Suppliers"
        '
        'JournalToolStripMenuItem
        '
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.JournalToolStripMenuItem.Text = "Journal"
        '
        'ContraToolStripMenuItem
        '
        Me.ContraToolStripMenuItem.Name = "ContraToolStripMenuItem"
        Me.ContraToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ContraToolStripMenuItem.Text = "Contra"
        '
        'JournalAdvacedToolStripMenuItem
        '
        Me.JournalAdvacedToolStripMenuItem.Name = "JournalAdvacedToolStripMenuItem"
        Me.JournalAdvacedToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.JournalAdvacedToolStripMenuItem.Text = "Journal Advanced"
        '
        'OpeningBalanceToolStripMenuItem
        '
        Me.OpeningBalanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpeningBalanceToolStripMenuItem1, Me.OpeningBalanceAssetsToolStripMenuItem, Me.OpeningAmountCashBankToolStripMenuItem, Me.OpeningAmountReceivableToolStripMenuItem, Me.OpeningAmountPayableToolStripMenuItem})
        Me.OpeningBalanceToolStripMenuItem.Name = "OpeningBalanceToolStripMenuItem"
        Me.OpeningBalanceToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningBalanceToolStripMenuItem.Text = "Opening Balance"
        '
        'OpeningBalanceToolStripMenuItem1
        '
        Me.OpeningBalanceToolStripMenuItem1.Name = "OpeningBalanceToolStripMenuItem1"
        Me.OpeningBalanceToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.OpeningBalanceToolStripMenuItem1.Text = "Opening Balance"
        '
        'OpeningBalanceAssetsToolStripMenuItem
        '
        Me.OpeningBalanceAssetsToolStripMenuItem.Name = "OpeningBalanceAssetsToolStripMenuItem"
        Me.OpeningBalanceAssetsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningBalanceAssetsToolStripMenuItem.Text = "Opening Balance Assets"
        '
        'OpeningAmountCashBankToolStripMenuItem
        '
        Me.OpeningAmountCashBankToolStripMenuItem.Name = "OpeningAmountCashBankToolStripMenuItem"
        Me.OpeningAmountCashBankToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningAmountCashBankToolStripMenuItem.Text = "Opening Amount Cash Bank"
        '
        'OpeningAmountReceivableToolStripMenuItem
        '
        Me.OpeningAmountReceivableToolStripMenuItem.Name = "OpeningAmountReceivableToolStripMenuItem"
        Me.OpeningAmountReceivableToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningAmountReceivableToolStripMenuItem.Text = "Opening Amount Receivable"
        '
        'OpeningAmountPayableToolStripMenuItem
        '
        Me.OpeningAmountPayableToolStripMenuItem.Name = "OpeningAmountPayableToolStripMenuItem"
        Me.OpeningAmountPayableToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningAmountPayableToolStripMenuItem.Text = "Opening Amount Payable"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(250, 6)
        '
        'OrdersToolStripMenuItem
        '
        Me.OrdersToolStripMenuItem.Name = "OrdersToolStripMenuItem"
        Me.OrdersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OrdersToolStripMenuItem.Text = "Orders"
        '
        'ItemsearchToolStripMenuItem
        '
        Me.ItemsearchToolStripMenuItem.Name = "ItemsearchToolStripMenuItem"
        Me.ItemsearchToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ItemsearchToolStripMenuItem.Text = "Itemsearch"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesReportToolStripMenuItem, Me.CashMemoReportToolStripMenuItem, Me.ServiceReportToolStripMenuItem, Me.POSReportToolStripMenuItem, Me.SalesReturnReportToolStripMenuItem, Me.ToolStripSeparator13, Me.PurchaseReportToolStripMenuItem, Me.LocalPurchaseReportToolStripMenuItem, Me.PurchaseReturnReportToolStripMenuItem, Me.ToolStripSeparator14, Me.StockTransferRepoertToolStripMenuItem, Me.ToolStripSeparator15, Me.QuotationReportToolStripMenuItem, Me.ToolStripSeparator16, Me.DeliveryNoteReportToolStripMenuItem, Me.ReceiptNoteReportToolStripMenuItem, Me.JobcardReportToolStripMenuItem, Me.SalesOrderReportToolStripMenuItem, Me.PurchaseOrderReportToolStripMenuItem, Me.ToolStripSeparator17, Me.OpeningStockReportToolStripMenuItem, Me.ToolStripSeparator18, Me.StockAdjustmentINReportToolStripMenuItem, Me.StockAdjustmentOUTReportToolStripMenuItem, Me.ToolStripSeparator19, Me.ReceiptReportToolStripMenuItem, Me.PaymentReportToolStripMenuItem, Me.ContraReportToolStripMenuItem, Me.JournalReportToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator25, Me.AccountHeadReportToolStripMenuItem, Me.AccountsSummaryToolStripMenuItem, Me.StockReportToolStripMenuItem, Me.StockReportInternalQtyAnalysisToolStripMenuItem, Me.InventoryValueReportForAuditToolStripMenuItem, Me.InventoryReconciliationToolStripMenuItem, Me.ExpiryReportToolStripMenuItem, Me.DaySummaryPOSToolStripMenuItem, Me.TendersZReportToolStripMenuItem, Me.DayBookToolStripMenuItem, Me.AgingAnalysisStatementToolStripMenuItem, Me.RebateAnalysisReportToolStripMenuItem, Me.ExtraReportsToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'SalesReportToolStripMenuItem
        '
        Me.SalesReportToolStripMenuItem.Name = "SalesReportToolStripMenuItem"
        Me.SalesReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesReportToolStripMenuItem.Text = "Sales Report"
        '
        'CashMemoReportToolStripMenuItem
        '
        Me.CashMemoReportToolStripMenuItem.Name = "CashMemoReportToolStripMenuItem"
        Me.CashMemoReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CashMemoReportToolStripMenuItem.Text = "Cash Memo Report"
        '
        'ServiceReportToolStripMenuItem
        '
        Me.ServiceReportToolStripMenuItem.Name = "ServiceReportToolStripMenuItem"
        Me.ServiceReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ServiceReportToolStripMenuItem.Text = "Service Report"
        '
        'POSReportToolStripMenuItem
        '
        Me.POSReportToolStripMenuItem.Name = "POSReportToolStripMenuItem"
        Me.POSReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.POSReportToolStripMenuItem.Text = "POS Report"
        '
        'SalesReturnReportToolStripMenuItem
        '
        Me.SalesReturnReportToolStripMenuItem.Name = "SalesReturnReportToolStripMenuItem"
        Me.SalesReturnReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesReturnReportToolStripMenuItem.Text = "Sales Return Report"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(250, 6)
        '
        'PurchaseReportToolStripMenuItem
        '
        Me.PurchaseReportToolStripMenuItem.Name = "PurchaseReportToolStripMenuItem"
        Me.PurchaseReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseReportToolStripMenuItem.Text = "Purchase Report"
        '
        'LocalPurchaseReportToolStripMenuItem
        '
        Me.LocalPurchaseReportToolStripMenuItem.Name = "LocalPurchaseReportToolStripMenuItem"
        Me.LocalPurchaseReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LocalPurchaseReportToolStripMenuItem.Text = "Local Purchase Report"
        '
        'PurchaseReturnReportToolStripMenuItem
        '
        Me.PurchaseReturnReportToolStripMenuItem.Name = "PurchaseReturnReportToolStripMenuItem"
        Me.PurchaseReturnReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseReturnReportToolStripMenuItem.Text = "Purchase Return Report"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(250, 6)
        '
        'StockTransferRepoertToolStripMenuItem
        '
        Me.StockTransferRepoertToolStripMenuItem.Name = "StockTransferRepoertToolStripMenuItem"
        Me.StockTransferRepoertToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockTransferRepoertToolStripMenuItem.Text = "Stock Transfer Report"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(250, 6)
        '
        'QuotationReportToolStripMenuItem
        '
        Me.QuotationReportToolStripMenuItem.Name = "QuotationReportToolStripMenuItem"
        Me.QuotationReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.QuotationReportToolStripMenuItem.Text = "Quotation Report"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(250, 6)
        '
        'DeliveryNoteReportToolStripMenuItem
        '
        Me.DeliveryNoteReportToolStripMenuItem.Name = "DeliveryNoteReportToolStripMenuItem"
        Me.DeliveryNoteReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DeliveryNoteReportToolStripMenuItem.Text = "Delivery Note Report"
        '
        'ReceiptNoteReportToolStripMenuItem
        '
        Me.ReceiptNoteReportToolStripMenuItem.Name = "ReceiptNoteReportToolStripMenuItem"
        Me.ReceiptNoteReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ReceiptNoteReportToolStripMenuItem.Text = "Receipt Note Report"
        '
        'JobcardReportToolStripMenuItem
        '
        Me.JobcardReportToolStripMenuItem.Name = "JobcardReportToolStripMenuItem"
        Me.JobcardReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.JobcardReportToolStripMenuItem.Text = "Job Card Report"
        '
        'SalesOrderReportToolStripMenuItem
        '
        Me.SalesOrderReportToolStripMenuItem.Name = "SalesOrderReportToolStripMenuItem"
        Me.SalesOrderReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesOrderReportToolStripMenuItem.Text = "Sales Order Report"
        '
        'PurchaseOrderReportToolStripMenuItem
        '
        Me.PurchaseOrderReportToolStripMenuItem.Name = "PurchaseOrderReportToolStripMenuItem"
        Me.PurchaseOrderReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseOrderReportToolStripMenuItem.Text = "Purchase Order Report"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(250, 6)
        '
        'OpeningStockReportToolStripMenuItem
        '
        Me.OpeningStockReportToolStripMenuItem.Name = "OpeningStockReportToolStripMenuItem"
        Me.OpeningStockReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OpeningStockReportToolStripMenuItem.Text = "Opening Stock Report"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(250, 6)
        '
        'StockAdjustmentINReportToolStripMenuItem
        '
        Me.StockAdjustmentINReportToolStripMenuItem.Name = "StockAdjustmentINReportToolStripMenuItem"
        Me.StockAdjustmentINReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockAdjustmentINReportToolStripMenuItem.Text = "Stock Adjustment IN Report"
        '
        'StockAdjustmentOUTReportToolStripMenuItem
        '
        Me.StockAdjustmentOUTReportToolStripMenuItem.Name = "StockAdjustmentOUTReportToolStripMenuItem"
        Me.StockAdjustmentOUTReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockAdjustmentOUTReportToolStripMenuItem.Text = "Stock Adjustment OUT Report"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(250, 6)
        '
        'ReceiptReportToolStripMenuItem
        '
        Me.ReceiptReportToolStripMenuItem.Name = "ReceiptReportToolStripMenuItem"
        Me.ReceiptReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ReceiptReportToolStripMenuItem.Text = "Receipt Report"
        '
        'PaymentReportToolStripMenuItem
        '
        Me.PaymentReportToolStripMenuItem.Name = "PaymentReportToolStripMenuItem"
        Me.PaymentReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PaymentReportToolStripMenuItem.Text = "Payment Report"
        '
        'ContraReportToolStripMenuItem
        '
        Me.ContraReportToolStripMenuItem.Name = "ContraReportToolStripMenuItem"
        Me.ContraReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ContraReportToolStripMenuItem.Text = "Contra Report"
        '
        'JournalReportToolStripMenuItem
        '
        Me.JournalReportToolStripMenuItem.Name = "JournalReportToolStripMenuItem"
        Me.JournalReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.JournalReportToolStripMenuItem.Text = "Journal Report"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem1.Text = "Opening Report"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem2.Text = "Journal Advanced Report"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(250, 6)
        '
        'AccountHeadReportToolStripMenuItem
        '
        Me.AccountHeadReportToolStripMenuItem.Name = "AccountHeadReportToolStripMenuItem"
        Me.AccountHeadReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AccountHeadReportToolStripMenuItem.Text = "Statement Of Accounts"
        '
        'AccountsSummaryToolStripMenuItem
        '
        Me.AccountsSummaryToolStripMenuItem.Name = "AccountsSummaryToolStripMenuItem"
        Me.AccountsSummaryToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AccountsSummaryToolStripMenuItem.Text = "Accounts Summary"
        '
        'StockReportToolStripMenuItem
        '
        Me.StockReportToolStripMenuItem.Name = "StockReportToolStripMenuItem"
        Me.StockReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockReportToolStripMenuItem.Text = "Stock Report"
        '
        'StockReportInternalQtyAnalysisToolStripMenuItem
        '
        Me.StockReportInternalQtyAnalysisToolStripMenuItem.Name = "StockReportInternalQtyAnalysisToolStripMenuItem"
        Me.StockReportInternalQtyAnalysisToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StockReportInternalQtyAnalysisToolStripMenuItem.Text = "Stock Report (Internal Qty Analysis)"
        '
        'InventoryValueReportForAuditToolStripMenuItem
        '
        Me.InventoryValueReportForAuditToolStripMenuItem.Name = "InventoryValueReportForAuditToolStripMenuItem"
        Me.InventoryValueReportForAuditToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.InventoryValueReportForAuditToolStripMenuItem.Text = "Inventory Value Report (for Audit)"
        '
        'InventoryReconciliationToolStripMenuItem
        '
        Me.InventoryReconciliationToolStripMenuItem.Name = "InventoryReconciliationToolStripMenuItem"
        Me.InventoryReconciliationToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.InventoryReconciliationToolStripMenuItem.Text = "Inventory Reconciliation"
        '
        'ExpiryReportToolStripMenuItem
        '
        Me.ExpiryReportToolStripMenuItem.Name = "ExpiryReportToolStripMenuItem"
        Me.ExpiryReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ExpiryReportToolStripMenuItem.Text = "Expiry Report"
        '
        'DaySummaryPOSToolStripMenuItem
        '
        Me.DaySummaryPOSToolStripMenuItem.Name = "DaySummaryPOSToolStripMenuItem"
        Me.DaySummaryPOSToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DaySummaryPOSToolStripMenuItem.Text = "Day Summary (POS)"
        '
        'TendersZReportToolStripMenuItem
        '
        Me.TendersZReportToolStripMenuItem.Name = "TendersZReportToolStripMenuItem"
        Me.TendersZReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TendersZReportToolStripMenuItem.Text = "Tenders && Z-Report"
        '
        'DayBookToolStripMenuItem
        '
        Me.DayBookToolStripMenuItem.Name = "DayBookToolStripMenuItem"
        Me.DayBookToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DayBookToolStripMenuItem.Text = "Day Book"
        '
        'AgingAnalysisStatementToolStripMenuItem
        '
        Me.AgingAnalysisStatementToolStripMenuItem.Name = "AgingAnalysisStatementToolStripMenuItem"
        Me.AgingAnalysisStatementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AgingAnalysisStatementToolStripMenuItem.Text = "Aging Analysis Statement"
        '
        'RebateAnalysisReportToolStripMenuItem
        '
        Me.RebateAnalysisReportToolStripMenuItem.Name = "RebateAnalysisReportToolStripMenuItem"
        Me.RebateAnalysisReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RebateAnalysisReportToolStripMenuItem.Text = "Rebate Analysis Report"
        '
        'ExtraReportsToolStripMenuItem
        '
        Me.ExtraReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CollectionReportToolStripMenuItem})
        Me.ExtraReportsToolStripMenuItem.Name = "ExtraReportsToolStripMenuItem"
        Me.ExtraReportsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ExtraReportsToolStripMenuItem.Text = "Extra Reports"
        '
        'CollectionReportToolStripMenuItem
        '
        Me.CollectionReportToolStripMenuItem.Name = "CollectionReportToolStripMenuItem"
        Me.CollectionReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CollectionReportToolStripMenuItem.Text = "Collection Report"
        '
        'DashBoardToolStripMenuItem
        '
        Me.DashBoardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FinancialStatusDashboardToolStripMenuItem, Me.TransactionsDashboardToolStripMenuItem, Me.BranchSummaryToolStripMenuItem, Me.OutstandingBillsToolStripMenuItem, Me.ExpiryTrackingToolStripMenuItem})
        Me.DashBoardToolStripMenuItem.Name = "DashBoardToolStripMenuItem"
        Me.DashBoardToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.DashBoardToolStripMenuItem.Text = "DashBoard"
        '
        'FinancialStatusDashboardToolStripMenuItem
        '
        Me.FinancialStatusDashboardToolStripMenuItem.Name = "FinancialStatusDashboardToolStripMenuItem"
        Me.FinancialStatusDashboardToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.FinancialStatusDashboardToolStripMenuItem.Text = "Financial Status"
        '
        'TransactionsDashboardToolStripMenuItem
        '
        Me.TransactionsDashboardToolStripMenuItem.Name = "TransactionsDashboardToolStripMenuItem"
        Me.TransactionsDashboardToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TransactionsDashboardToolStripMenuItem.Text = "Transactions Dashboard"
        '
        'BranchSummaryToolStripMenuItem
        '
        Me.BranchSummaryToolStripMenuItem.Name = "BranchSummaryToolStripMenuItem"
        Me.BranchSummaryToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BranchSummaryToolStripMenuItem.Text = "Branch Summary"
        '
        'OutstandingBillsToolStripMenuItem
        '
        Me.OutstandingBillsToolStripMenuItem.Name = "OutstandingBillsToolStripMenuItem"
        Me.OutstandingBillsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OutstandingBillsToolStripMenuItem.Text = "Outstanding Bills"
        '
        'ExpiryTrackingToolStripMenuItem
        '
        Me.ExpiryTrackingToolStripMenuItem.Name = "ExpiryTrackingToolStripMenuItem"
        Me.ExpiryTrackingToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ExpiryTrackingToolStripMenuItem.Text = "Expiry Tracking"
        '
        'AnalysisToolStripMenuItem
        '
        Me.AnalysisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesProfitAnalysisToolStripMenuItem, Me.NetProfitAnalysisToolStripMenuItem})
        Me.AnalysisToolStripMenuItem.Name = "AnalysisToolStripMenuItem"
        Me.AnalysisToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.AnalysisToolStripMenuItem.Text = "Analysis"
        '
        'SalesProfitAnalysisToolStripMenuItem
        '
        Me.SalesProfitAnalysisToolStripMenuItem.Name = "SalesProfitAnalysisToolStripMenuItem"
        Me.SalesProfitAnalysisToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesProfitAnalysisToolStripMenuItem.Text = "Sales Profit Analysis"
        '
        'NetProfitAnalysisToolStripMenuItem
        '
        Me.NetProfitAnalysisToolStripMenuItem.Name = "NetProfitAnalysisToolStripMenuItem"
        Me.NetProfitAnalysisToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.NetProfitAnalysisToolStripMenuItem.Text = "Net Profit Analysis"
        '
        'TAXToolStripMenuItem
        '
        Me.TAXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TAXReportToolStripMenuItem, Me.GSTAnalysisToolStripMenuItem, Me.ToolStripMenuItem4})
        Me.TAXToolStripMenuItem.Name = "TAXToolStripMenuItem"
        Me.TAXToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.TAXToolStripMenuItem.Text = "TAX"
        '
        'TAXReportToolStripMenuItem
        '
        Me.TAXReportToolStripMenuItem.Name = "TAXReportToolStripMenuItem"
        Me.TAXReportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TAXReportToolStripMenuItem.Text = "TAX Report"
        '
        'GSTAnalysisToolStripMenuItem
        '
        Me.GSTAnalysisToolStripMenuItem.Name = "GSTAnalysisToolStripMenuItem"
        Me.GSTAnalysisToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.GSTAnalysisToolStripMenuItem.Text = "GST Analysis"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem4.Text = "E-Invoice"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PriceUpdaterToolStripMenuItem, Me.BatchCodeRateUpdaterToolStripMenuItem, Me.WeighingScalePriceUpdaterToolStripMenuItem, Me.BarcodeManagerToolStripMenuItem, Me.ToolStripSeparator9, Me.ItemGroupingToolStripMenuItem, Me.AssignRawMaterialsToolStripMenuItem, Me.ToolStripSeparator10, Me.ItemsQureyToolStripMenuItem, Me.TransactionsSearchToolStripMenuItem, Me.JournalsSearchToolStripMenuItem, Me.QuickVoucherSearchToolStripMenuItem, Me.AttachDocumentToolStripMenuItem, Me.ExcelImpToolStripMenuItem, Me.ToolStripSeparator11, Me.RemindersToolStripMenuItem, Me.BusinessNotesToolStripMenuItem, Me.BudgetAndControllingToolStripMenuItem, Me.DataBackupRestoreToolStripMenuItem, Me.ToolStripSeparator12, Me.ManagementToolsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'PriceUpdaterToolStripMenuItem
        '
        Me.PriceUpdaterToolStripMenuItem.Name = "PriceUpdaterToolStripMenuItem"
        Me.PriceUpdaterToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PriceUpdaterToolStripMenuItem.Text = "Price Updater"
        '
        'BatchCodeRateUpdaterToolStripMenuItem
        '
        Me.BatchCodeRateUpdaterToolStripMenuItem.Name = "BatchCodeRateUpdaterToolStripMenuItem"
        Me.BatchCodeRateUpdaterToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BatchCodeRateUpdaterToolStripMenuItem.Text = "Batch Code Rate Updater"
        '
        'WeighingScalePriceUpdaterToolStripMenuItem
        '
        Me.WeighingScalePriceUpdaterToolStripMenuItem.Name = "WeighingScalePriceUpdaterToolStripMenuItem"
        Me.WeighingScalePriceUpdaterToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.WeighingScalePriceUpdaterToolStripMenuItem.Text = "Weighing Scale Price Updater"
        '
        'BarcodeManagerToolStripMenuItem
        '
        Me.BarcodeManagerToolStripMenuItem.Name = "BarcodeManagerToolStripMenuItem"
        Me.BarcodeManagerToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BarcodeManagerToolStripMenuItem.Text = "Barcode Manager"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(250, 6)
        '
        'ItemGroupingToolStripMenuItem
        '
        Me.ItemGroupingToolStripMenuItem.Name = "ItemGroupingToolStripMenuItem"
        Me.ItemGroupingToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ItemGroupingToolStripMenuItem.Text = "Item Grouping"
        '
        'AssignRawMaterialsToolStripMenuItem
        '
        Me.AssignRawMaterialsToolStripMenuItem.Name = "AssignRawMaterialsToolStripMenuItem"
        Me.AssignRawMaterialsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AssignRawMaterialsToolStripMenuItem.Text = "Assign Raw Materials"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(250, 6)
        '
        'ItemsQureyToolStripMenuItem
        '
        Me.ItemsQureyToolStripMenuItem.Name = "ItemsQureyToolStripMenuItem"
        Me.ItemsQureyToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ItemsQureyToolStripMenuItem.Text = "Items Query"
        '
        'TransactionsSearchToolStripMenuItem
        '
        Me.TransactionsSearchToolStripMenuItem.Name = "TransactionsSearchToolStripMenuItem"
        Me.TransactionsSearchToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TransactionsSearchToolStripMenuItem.Text = "Transactions Search"
        '
        'JournalsSearchToolStripMenuItem
        '
        Me.JournalsSearchToolStripMenuItem.Name = "JournalsSearchToolStripMenuItem"
        Me.JournalsSearchToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.JournalsSearchToolStripMenuItem.Text = "Journals Search"
        '
        'QuickVoucherSearchToolStripMenuItem
        '
        Me.QuickVoucherSearchToolStripMenuItem.Name = "QuickVoucherSearchToolStripMenuItem"
        Me.QuickVoucherSearchToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.QuickVoucherSearchToolStripMenuItem.Text = "Quick Voucher Search"
        '
        'AttachDocumentToolStripMenuItem
        '
        Me.AttachDocumentToolStripMenuItem.Name = "AttachDocumentToolStripMenuItem"
        Me.AttachDocumentToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AttachDocumentToolStripMenuItem.Text = "Attach Document"
        '
        'ExcelImpToolStripMenuItem
        '
        Me.ExcelImpToolStripMenuItem.Name = "ExcelImpToolStripMenuItem"
        Me.ExcelImpToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ExcelImpToolStripMenuItem.Text = "Excel Import"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(250, 6)
        '
        'RemindersToolStripMenuItem
        '
        Me.RemindersToolStripMenuItem.Name = "RemindersToolStripMenuItem"
        Me.RemindersToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RemindersToolStripMenuItem.Text = "Reminders"
        '
        'BusinessNotesToolStripMenuItem
        '
        Me.BusinessNotesToolStripMenuItem.Name = "BusinessNotesToolStripMenuItem"
        Me.BusinessNotesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BusinessNotesToolStripMenuItem.Text = "Business Notes"
        '
        'BudgetAndControllingToolStripMenuItem
        '
        Me.BudgetAndControllingToolStripMenuItem.Name = "BudgetAndControllingToolStripMenuItem"
        Me.BudgetAndControllingToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BudgetAndControllingToolStripMenuItem.Text = "Budget And Controlling"
        '
        'DataBackupRestoreToolStripMenuItem
        '
        Me.DataBackupRestoreToolStripMenuItem.Name = "DataBackupRestoreToolStripMenuItem"
        Me.DataBackupRestoreToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DataBackupRestoreToolStripMenuItem.Text = "Data Backup / Restore"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(250, 6)
        '
        'ManagementToolsToolStripMenuItem
        '
        Me.ManagementToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectManagementToolStripMenuItem, Me.ServiceCenterManagementToolStripMenuItem, Me.AMCAnnualMaintanceManagementToolStripMenuItem, Me.SalesManagementToolStripMenuItem, Me.PurchaseManagementToolStripMenuItem})
        Me.ManagementToolsToolStripMenuItem.Name = "ManagementToolsToolStripMenuItem"
        Me.ManagementToolsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ManagementToolsToolStripMenuItem.Text = "Management Tools"
        '
        'ProjectManagementToolStripMenuItem
        '
        Me.ProjectManagementToolStripMenuItem.Name = "ProjectManagementToolStripMenuItem"
        Me.ProjectManagementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ProjectManagementToolStripMenuItem.Text = "Project Management"
        '
        'ServiceCenterManagementToolStripMenuItem
        '
        Me.ServiceCenterManagementToolStripMenuItem.Name = "ServiceCenterManagementToolStripMenuItem"
        Me.ServiceCenterManagementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ServiceCenterManagementToolStripMenuItem.Text = "Service Center Management"
        '
        'AMCAnnualMaintanceManagementToolStripMenuItem
        '
        Me.AMCAnnualMaintanceManagementToolStripMenuItem.Name = "AMCAnnualMaintanceManagementToolStripMenuItem"
        Me.AMCAnnualMaintanceManagementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AMCAnnualMaintanceManagementToolStripMenuItem.Text = "AMC (Annual Maintenance) Management"
        '
        'SalesManagementToolStripMenuItem
        '
        Me.SalesManagementToolStripMenuItem.Name = "SalesManagementToolStripMenuItem"
        Me.SalesManagementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SalesManagementToolStripMenuItem.Text = "Sales Management"
        '
        'PurchaseManagementToolStripMenuItem
        '
        Me.PurchaseManagementToolStripMenuItem.Name = "PurchaseManagementToolStripMenuItem"
        Me.PurchaseManagementToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.PurchaseManagementToolStripMenuItem.Text = "Purchase Management"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrialBalanceToolStripMenuItem1, Me.ProfitAndLossAccountToolStripMenuItem1, Me.BalanceSheetToolStripMenuItem1, Me.TrialBalanceNewBetaReleaseToolStripMenuItem, Me.ToolStripSeparator4, Me.ChequeRegisterToolStripMenuItem, Me.StatementLockToolStripMenuItem, Me.EndOfTheYearToolStripMenuItem, Me.DiscontinuedModulesToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'TrialBalanceToolStripMenuItem1
        '
        Me.TrialBalanceToolStripMenuItem1.Name = "TrialBalanceToolStripMenuItem1"
        Me.TrialBalanceToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.TrialBalanceToolStripMenuItem1.Text = "Trial Balance"
        '
        'ProfitAndLossAccountToolStripMenuItem1
        '
        Me.ProfitAndLossAccountToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HorizontalToolStripMenuItem2, Me.VerticalToolStripMenuItem2})
        Me.ProfitAndLossAccountToolStripMenuItem1.Name = "ProfitAndLossAccountToolStripMenuItem1"
        Me.ProfitAndLossAccountToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.ProfitAndLossAccountToolStripMenuItem1.Text = "Profit And Loss Account"
        '
        'HorizontalToolStripMenuItem2
        '
        Me.HorizontalToolStripMenuItem2.Name = "HorizontalToolStripMenuItem2"
        Me.HorizontalToolStripMenuItem2.Size = New System.Drawing.Size(250, 22)
        Me.HorizontalToolStripMenuItem2.Text = "Horizontal"
        '
        'VerticalToolStripMenuItem2
        '
        Me.VerticalToolStripMenuItem2.Name = "VerticalToolStripMenuItem2"
        Me.VerticalToolStripMenuItem2.Size = New System.Drawing.Size(250, 22)
        Me.VerticalToolStripMenuItem2.Text = "Vertical"
        '
        'BalanceSheetToolStripMenuItem1
        '
        Me.BalanceSheetToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HorizontalToolStripMenuItem3, Me.VerticalToolStripMenuItem3})
        Me.BalanceSheetToolStripMenuItem1.Name = "BalanceSheetToolStripMenuItem1"
        Me.BalanceSheetToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.BalanceSheetToolStripMenuItem1.Text = "Balance Sheet"
        '
        'HorizontalToolStripMenuItem3
        '
        Me.HorizontalToolStripMenuItem3.Name = "HorizontalToolStripMenuItem3"
        Me.HorizontalToolStripMenuItem3.Size = New System.Drawing.Size(250, 22)
        Me.HorizontalToolStripMenuItem3.Text = "Horizontal"
        '
        'VerticalToolStripMenuItem3
        '
        Me.VerticalToolStripMenuItem3.Name = "VerticalToolStripMenuItem3"
        Me.VerticalToolStripMenuItem3.Size = New System.Drawing.Size(250, 22)
        Me.VerticalToolStripMenuItem3.Text = "Vertical"
        '
        'TrialBalanceNewBetaReleaseToolStripMenuItem
        '
        Me.TrialBalanceNewBetaReleaseToolStripMenuItem.Name = "TrialBalanceNewBetaReleaseToolStripMenuItem"
        Me.TrialBalanceNewBetaReleaseToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TrialBalanceNewBetaReleaseToolStripMenuItem.Text = "Trial Balance New (Beta Release)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(250, 6)
        '
        'ChequeRegisterToolStripMenuItem
        '
        Me.ChequeRegisterToolStripMenuItem.Name = "ChequeRegisterToolStripMenuItem"
        Me.ChequeRegisterToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ChequeRegisterToolStripMenuItem.Text = "Cheque Register"
        '
        'StatementLockToolStripMenuItem
        '
        Me.StatementLockToolStripMenuItem.Name = "StatementLockToolStripMenuItem"
        Me.StatementLockToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.StatementLockToolStripMenuItem.Text = "Statement Lock"
        '
        'EndOfTheYearToolStripMenuItem
        '
        Me.EndOfTheYearToolStripMenuItem.Name = "EndOfTheYearToolStripMenuItem"
        Me.EndOfTheYearToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.EndOfTheYearToolStripMenuItem.Text = "End Of The Year"
        '
        'DiscontinuedModulesToolStripMenuItem
        '
        Me.DiscontinuedModulesToolStripMenuItem.Name = "DiscontinuedModulesToolStripMenuItem"
        Me.DiscontinuedModulesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DiscontinuedModulesToolStripMenuItem.Text = "Discontinued Modules"
        '
        'AdministrationToolStripMenuItem
        '
        Me.AdministrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserAccountsToolStripMenuItem, Me.EmployeePINToolStripMenuItem, Me.ActivityMonitorToolStripMenuItem, Me.ClearTransactionsToolStripMenuItem, Me.ForceDeleteTransactionsToolStripMenuItem, Me.ToolStripSeparator21, Me.CloseAllOpenedVoucherToolStripMenuItem, Me.UpdateDBToolStripMenuItem, Me.RepairDordaFenToolStripMenuItem, Me.ReConnectToolStripMenuItem, Me.SQLCommandToolStripMenuItem, Me.UpdateAnywhereSearchToolStripMenuItem, Me.ToolStripSeparator22, Me.UpdateInventoryLedgerToolStripMenuItem, Me.UpdateDataEntryToolStripMenuItem})
        Me.AdministrationToolStripMenuItem.Name = "AdministrationToolStripMenuItem"
        Me.AdministrationToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.AdministrationToolStripMenuItem.Text = "Administration"
        '
        'UserAccountsToolStripMenuItem
        '
        Me.UserAccountsToolStripMenuItem.Name = "UserAccountsToolStripMenuItem"
        Me.UserAccountsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UserAccountsToolStripMenuItem.Text = "User Accounts"
        '
        'EmployeePINToolStripMenuItem
        '
        Me.EmployeePINToolStripMenuItem.Name = "EmployeePINToolStripMenuItem"
        Me.EmployeePINToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.EmployeePINToolStripMenuItem.Text = "Employee PIN"
        '
        'ActivityMonitorToolStripMenuItem
        '
        Me.ActivityMonitorToolStripMenuItem.Name = "ActivityMonitorToolStripMenuItem"
        Me.ActivityMonitorToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ActivityMonitorToolStripMenuItem.Text = "Activity Monitor"
        '
        'ClearTransactionsToolStripMenuItem
        '
        Me.ClearTransactionsToolStripMenuItem.Name = "ClearTransactionsToolStripMenuItem"
        Me.ClearTransactionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ClearTransactionsToolStripMenuItem.Text = "Clear Transactions"
        '
        'ForceDeleteTransactionsToolStripMenuItem
        '
        Me.ForceDeleteTransactionsToolStripMenuItem.Name = "ForceDeleteTransactionsToolStripMenuItem"
        Me.ForceDeleteTransactionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ForceDeleteTransactionsToolStripMenuItem.Text = "Force Delete Transactions"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(250, 6)
        '
        'CloseAllOpenedVoucherToolStripMenuItem
        '
        Me.CloseAllOpenedVoucherToolStripMenuItem.Name = "CloseAllOpenedVoucherToolStripMenuItem"
        Me.CloseAllOpenedVoucherToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CloseAllOpenedVoucherToolStripMenuItem.Text = "Close All Opened Voucher"
        '
        'UpdateDBToolStripMenuItem
        '
        Me.UpdateDBToolStripMenuItem.Name = "UpdateDBToolStripMenuItem"
        Me.UpdateDBToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UpdateDBToolStripMenuItem.Text = "Update DB"
        '
        'RepairDordaFenToolStripMenuItem
        '
        Me.RepairDordaFenToolStripMenuItem.Name = "RepairDordaFenToolStripMenuItem"
        Me.RepairDordaFenToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RepairDordaFenToolStripMenuItem.Text = "Repair DordaFen"
        '
        'ReConnectToolStripMenuItem
        '
        Me.ReConnectToolStripMenuItem.Name = "ReConnectToolStripMenuItem"
        Me.ReConnectToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ReConnectToolStripMenuItem.Text = "Re-Connect"
        '
        'SQLCommandToolStripMenuItem
        '
        Me.SQLCommandToolStripMenuItem.Name = "SQLCommandToolStripMenuItem"
        Me.SQLCommandToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SQLCommandToolStripMenuItem.Text = "SQL Command"
        '
        'UpdateAnywhereSearchToolStripMenuItem
        '
        Me.UpdateAnywhereSearchToolStripMenuItem.Name = "UpdateAnywhereSearchToolStripMenuItem"
        Me.UpdateAnywhereSearchToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UpdateAnywhereSearchToolStripMenuItem.Text = "Update Anywhere Search"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(250, 6)
        '
        'UpdateInventoryLedgerToolStripMenuItem
        '
        Me.UpdateInventoryLedgerToolStripMenuItem.Name = "UpdateInventoryLedgerToolStripMenuItem"
        Me.UpdateInventoryLedgerToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UpdateInventoryLedgerToolStripMenuItem.Text = "Update Inventory Ledger"
        '
        'UpdateDataEntryToolStripMenuItem
        '
        Me.UpdateDataEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdatateCostValueToolStripMenuItem, Me.UpdateStatementReferToolStripMenuItem1, Me.UpdateAccountSpecificToolStripMenuItem, Me.TransactionUpdV2ToolStripMenuItem})
        Me.UpdateDataEntryToolStripMenuItem.Name = "UpdateDataEntryToolStripMenuItem"
        Me.UpdateDataEntryToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UpdateDataEntryToolStripMenuItem.Text = "Update Data Entry"
        '
        'UpdatateCostValueToolStripMenuItem
        '
        Me.UpdatateCostValueToolStripMenuItem.Name = "UpdatateCostValueToolStripMenuItem"
        Me.UpdatateCostValueToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UpdatateCostValueToolStripMenuItem.Text = "Update Cost Value"
        '
        'UpdateStatementReferToolStripMenuItem1
        '
        Me.UpdateStatementReferToolStripMenuItem1.Name = "UpdateStatementReferToolStripMenuItem1"
        Me.UpdateStatementReferToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.UpdateStatementReferToolStripMenuItem1.Text = "Update Statement Refer"
        '
        'UpdateAccountSpecificToolStripMenuItem
        '
        Me.UpdateAccountSpecificToolStripMenuItem.Name = "UpdateAccountSpecificToolStripMenuItem"
        Me.UpdateAccountSpecificToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UpdateAccountSpecificToolStripMenuItem.Text = "Update Account Specific"
        '
        'TransactionUpdV2ToolStripMenuItem
        '
        Me.TransactionUpdV2ToolStripMenuItem.Name = "TransactionUpdV2ToolStripMenuItem"
        Me.TransactionUpdV2ToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TransactionUpdV2ToolStripMenuItem.Text = "Transaction Upd V2"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoteSupportToolStripMenuItem, Me.ToolStripSeparator23, Me.ContactUsToolStripMenuItem})
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.SupportToolStripMenuItem.Text = "Support"
        '
        'RemoteSupportToolStripMenuItem
        '
        Me.RemoteSupportToolStripMenuItem.Name = "RemoteSupportToolStripMenuItem"
        Me.RemoteSupportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RemoteSupportToolStripMenuItem.Text = "Remote Support"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(250, 6)
        '
        'ContactUsToolStripMenuItem
        '
        Me.ContactUsToolStripMenuItem.Name = "ContactUsToolStripMenuItem"
        Me.ContactUsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ContactUsToolStripMenuItem.Text = "Contact Us"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterApplicationToolStripMenuItem})
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'RegisterApplicationToolStripMenuItem
        '
        Me.RegisterApplicationToolStripMenuItem.Name = "RegisterApplicationToolStripMenuItem"
        Me.RegisterApplicationToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RegisterApplicationToolStripMenuItem.Text = "Register Application"
        '
        'SysarexStoreToolStripMenuItem
        '
        Me.SysarexStoreToolStripMenuItem.Name = "SysarexStoreToolStripMenuItem"
        Me.SysarexStoreToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.SysarexStoreToolStripMenuItem.Text = "Sysarex Store"
        '
        'ModernViewButton
        '
        Me.ModernViewButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ModernViewButton.AccessibleName = "Switch to modern view"
        Me.ModernViewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ModernViewButton.Name = "ModernViewButton"
        Me.ModernViewButton.Size = New System.Drawing.Size(86, 20)
        Me.ModernViewButton.Text = "Modern View"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SwitchUserToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(138, 48)
        '
        'SwitchUserToolStripMenuItem
        '
        Me.SwitchUserToolStripMenuItem.Name = "SwitchUserToolStripMenuItem"
        Me.SwitchUserToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SwitchUserToolStripMenuItem.Text = "Switch User"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UsrPrmissBindingSource
        '
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DataEntryUpdBindingSource
        '
        Me.DataEntryUpdBindingSource.DataMember = "DataEntryUpd"
        Me.DataEntryUpdBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FTP_TblBindingSource
        '
        Me.FTP_TblBindingSource.DataMember = "FTP_Tbl"
        Me.FTP_TblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PaymentFileTBLBindingSource
        '
        Me.PaymentFileTBLBindingSource.DataMember = "PaymentFileTBL"
        Me.PaymentFileTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'UsrPrmissTableAdapter
        '
        Me.UsrPrmissTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
        '
        'DataEntryUpdTableAdapter
        '
        Me.DataEntryUpdTableAdapter.ClearBeforeFill = True
        '
        'FTP_TblTableAdapter
        '
        Me.FTP_TblTableAdapter.ClearBeforeFill = True
        '
        'PaymentFileTBLTableAdapter
        '
        Me.PaymentFileTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Me.DataEntryUpdTableAdapter
        Me.TableAdapterManager.FTP_TblTableAdapter = Me.FTP_TblTableAdapter
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Me.LedgerMainTBLTableAdapter
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Me.LedgerVoucherTBLTableAdapter
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Me.PaymentFileTBLTableAdapter
        Me.TableAdapterManager.UsrPrmissTableAdapter = Me.UsrPrmissTableAdapter
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'inwordsseperatetimer
        '
        Me.inwordsseperatetimer.Interval = 1
        '
        'BackcolorTimer
        '
        Me.BackcolorTimer.Interval = 100
        '
        'LoginAcivitySaveTimer
        '
        Me.LoginAcivitySaveTimer.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'SalesOrderShiftTimer
        '
        Me.SalesOrderShiftTimer.Interval = 100
        '
        'SalesShiftTimer
        '
        Me.SalesShiftTimer.Interval = 100
        '
        'ShiftTimer
        '
        Me.ShiftTimer.Enabled = True
        Me.ShiftTimer.Interval = 1000
        '
        'E_InvoiceIsEnableTextBox
        '
        Me.E_InvoiceIsEnableTextBox.Location = New System.Drawing.Point(6, 19)
        Me.E_InvoiceIsEnableTextBox.Size = New System.Drawing.Size(180, 20)
        Me.E_InvoiceIsEnableTextBox.Name = "E_InvoiceIsEnableTextBox"
        Me.E_InvoiceIsEnableTextBox.TabIndex = 0
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GroupBox11)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox13.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "GroupBox13"
        Me.GroupBox13.Location = New System.Drawing.Point(-3000, -3000)
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CostingTextBox)
        Me.GroupBox11.Controls.Add(Me.NegativeStockProcessTextBox)
        Me.GroupBox11.Controls.Add(Me.EditRateTextBox)
        Me.GroupBox11.Controls.Add(Me.DefaultItemSearchModeTextBox)
        Me.GroupBox11.Controls.Add(Me.ChaingeVCDateAndTimeTextBox)
        Me.GroupBox11.Controls.Add(Me.ZeroValueVoucherProcessTextBox)
        Me.GroupBox11.Controls.Add(Me.ItemDiscountAmtTextBox)
        Me.GroupBox11.Controls.Add(Me.ItemDiscountPerTextBox)
        Me.GroupBox11.Controls.Add(Me.BillDiscountTextBox)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox11.Size = New System.Drawing.Size(180, 20)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GroupBox11"
        '
        'CostingTextBox
        '
        Me.CostingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Costing", True))
        Me.CostingTextBox.Location = New System.Drawing.Point(6, 19)
        Me.CostingTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CostingTextBox.Name = "CostingTextBox"
        Me.CostingTextBox.TabIndex = 2
        '
        'NegativeStockProcessTextBox
        '
        Me.NegativeStockProcessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "NegativeStockProcess", True))
        Me.NegativeStockProcessTextBox.Location = New System.Drawing.Point(6, 41)
        Me.NegativeStockProcessTextBox.Size = New System.Drawing.Size(180, 20)
        Me.NegativeStockProcessTextBox.Name = "NegativeStockProcessTextBox"
        Me.NegativeStockProcessTextBox.TabIndex = 3
        '
        'EditRateTextBox
        '
        Me.EditRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "EditRate", True))
        Me.EditRateTextBox.Location = New System.Drawing.Point(6, 63)
        Me.EditRateTextBox.Size = New System.Drawing.Size(180, 20)
        Me.EditRateTextBox.Name = "EditRateTextBox"
        Me.EditRateTextBox.TabIndex = 4
        '
        'DefaultItemSearchModeTextBox
        '
        Me.DefaultItemSearchModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefaultItemSearchMode", True))
        Me.DefaultItemSearchModeTextBox.Location = New System.Drawing.Point(6, 85)
        Me.DefaultItemSearchModeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.DefaultItemSearchModeTextBox.Name = "DefaultItemSearchModeTextBox"
        Me.DefaultItemSearchModeTextBox.TabIndex = 5
        '
        'ChaingeVCDateAndTimeTextBox
        '
        Me.ChaingeVCDateAndTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", True))
        Me.ChaingeVCDateAndTimeTextBox.Location = New System.Drawing.Point(6, 107)
        Me.ChaingeVCDateAndTimeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ChaingeVCDateAndTimeTextBox.Name = "ChaingeVCDateAndTimeTextBox"
        Me.ChaingeVCDateAndTimeTextBox.TabIndex = 6
        '
        'ZeroValueVoucherProcessTextBox
        '
        Me.ZeroValueVoucherProcessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", True))
        Me.ZeroValueVoucherProcessTextBox.Location = New System.Drawing.Point(6, 129)
        Me.ZeroValueVoucherProcessTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ZeroValueVoucherProcessTextBox.Name = "ZeroValueVoucherProcessTextBox"
        Me.ZeroValueVoucherProcessTextBox.TabIndex = 7
        '
        'ItemDiscountAmtTextBox
        '
        Me.ItemDiscountAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountAmt", True))
        Me.ItemDiscountAmtTextBox.Location = New System.Drawing.Point(6, 151)
        Me.ItemDiscountAmtTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ItemDiscountAmtTextBox.Name = "ItemDiscountAmtTextBox"
        Me.ItemDiscountAmtTextBox.TabIndex = 8
        '
        'ItemDiscountPerTextBox
        '
        Me.ItemDiscountPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "ItemDiscountPer", True))
        Me.ItemDiscountPerTextBox.Location = New System.Drawing.Point(6, 173)
        Me.ItemDiscountPerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ItemDiscountPerTextBox.Name = "ItemDiscountPerTextBox"
        Me.ItemDiscountPerTextBox.TabIndex = 9
        '
        'BillDiscountTextBox
        '
        Me.BillDiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "BillDiscount", True))
        Me.BillDiscountTextBox.Location = New System.Drawing.Point(6, 195)
        Me.BillDiscountTextBox.Size = New System.Drawing.Size(180, 20)
        Me.BillDiscountTextBox.Name = "BillDiscountTextBox"
        Me.BillDiscountTextBox.TabIndex = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LastINVNoTextBox)
        Me.GroupBox3.Controls.Add(Me.PrintModeTextBox)
        Me.GroupBox3.Controls.Add(Me.VoucherBranchTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchMRPTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchWholeSaleTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchRetailTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchCostTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchBarcodeTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchItemCodeTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchDefLangTextBox)
        Me.GroupBox3.Controls.Add(Me.WSearchItemNameTextBox)
        Me.GroupBox3.Controls.Add(Me.DefMOPTextBox)
        Me.GroupBox3.Controls.Add(Me.DefEmployeeTextBox)
        Me.GroupBox3.Controls.Add(Me.DefPriceListTextBox)
        Me.GroupBox3.Controls.Add(Me.WNetAmtTextBox)
        Me.GroupBox3.Controls.Add(Me.WTaxTotalTextBox)
        Me.GroupBox3.Controls.Add(Me.WTaxableTotalTextBox)
        Me.GroupBox3.Controls.Add(Me.WDiscTotalTextBox)
        Me.GroupBox3.Controls.Add(Me.WGrandTotalTextBox)
        Me.GroupBox3.Controls.Add(Me.WCESSAmtTextBox)
        Me.GroupBox3.Controls.Add(Me.WCESSPerTextBox)
        Me.GroupBox3.Controls.Add(Me.WIGSTAmtTextBox)
        Me.GroupBox3.Controls.Add(Me.WIGSTPerTextBox)
        Me.GroupBox3.Controls.Add(Me.WCGSTAmtTextBox)
        Me.GroupBox3.Controls.Add(Me.WCGSTPerTextBox)
        Me.GroupBox3.Controls.Add(Me.WSGSTAmtTextBox)
        Me.GroupBox3.Controls.Add(Me.WSGSTPerTextBox)
        Me.GroupBox3.Controls.Add(Me.WWithTaxPerQtyTextBox)
        Me.GroupBox3.Controls.Add(Me.WTaxPerQtyTextBox)
        Me.GroupBox3.Controls.Add(Me.WTaxablePerQtyTextBox)
        Me.GroupBox3.Controls.Add(Me.WDiscAmtPerQtyTextBox)
        Me.GroupBox3.Controls.Add(Me.WDiscPerPerQtyTextBox)
        Me.GroupBox3.Controls.Add(Me.WRateTextBox)
        Me.GroupBox3.Controls.Add(Me.WQtyTextBox)
        Me.GroupBox3.Controls.Add(Me.WTaxPerTextBox)
        Me.GroupBox3.Controls.Add(Me.WTaxClassTextBox)
        Me.GroupBox3.Controls.Add(Me.WExpDateTextBox)
        Me.GroupBox3.Controls.Add(Me.WBatchCodeTextBox)
        Me.GroupBox3.Controls.Add(Me.WRackTextBox)
        Me.GroupBox3.Controls.Add(Me.WManufacurerTextBox)
        Me.GroupBox3.Controls.Add(Me.WCategoryTextBox)
        Me.GroupBox3.Controls.Add(Me.WUnitTextBox)
        Me.GroupBox3.Controls.Add(Me.WModeTextBox)
        Me.GroupBox3.Controls.Add(Me.WBarCodeTextBox)
        Me.GroupBox3.Controls.Add(Me.WItemCodeTextBox)
        Me.GroupBox3.Controls.Add(Me.WDefLangTextBox)
        Me.GroupBox3.Controls.Add(Me.WItemTextBox)
        Me.GroupBox3.Controls.Add(Me.WSnoTextBox)
        Me.GroupBox3.Controls.Add(Me.VoucherNameTextBox)
        Me.GroupBox3.Controls.Add(Me.VoucherTypeTextBox)
        Me.GroupBox3.Controls.Add(Me.LastVcNoBTextBox)
        Me.GroupBox3.Controls.Add(Me.TaxCalcModeTextBox)
        Me.GroupBox3.Controls.Add(Me.WCustomize3TextBox)
        Me.GroupBox3.Controls.Add(Me.WCustomize2TextBox)
        Me.GroupBox3.Controls.Add(Me.WCustomize1TextBox)
        Me.GroupBox3.Controls.Add(Me.WCountryOfOriginTextBox)
        Me.GroupBox3.Controls.Add(Me.WWarrantyTextBox)
        Me.GroupBox3.Controls.Add(Me.WPartyItemReferenceTextBox)
        Me.GroupBox3.Controls.Add(Me.WImportingReferenceTextBox)
        Me.GroupBox3.Controls.Add(Me.WItemDescriptionTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(222, 60)
        Me.GroupBox3.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.Location = New System.Drawing.Point(-3000, -3000)
        '
        'LastINVNoTextBox
        '
        Me.LastINVNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastINVNo", True))
        Me.LastINVNoTextBox.Location = New System.Drawing.Point(6, 19)
        Me.LastINVNoTextBox.Size = New System.Drawing.Size(180, 20)
        Me.LastINVNoTextBox.Name = "LastINVNoTextBox"
        Me.LastINVNoTextBox.TabIndex = 12
        '
        'PrintModeTextBox
        '
        Me.PrintModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.PrintModeTextBox.Location = New System.Drawing.Point(6, 41)
        Me.PrintModeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.PrintModeTextBox.Name = "PrintModeTextBox"
        Me.PrintModeTextBox.TabIndex = 13
        '
        'VoucherBranchTextBox
        '
        Me.VoucherBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherBranch", True))
        Me.VoucherBranchTextBox.Location = New System.Drawing.Point(6, 63)
        Me.VoucherBranchTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VoucherBranchTextBox.Name = "VoucherBranchTextBox"
        Me.VoucherBranchTextBox.TabIndex = 14
        '
        'WSearchMRPTextBox
        '
        Me.WSearchMRPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchMRP", True))
        Me.WSearchMRPTextBox.Location = New System.Drawing.Point(6, 85)
        Me.WSearchMRPTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchMRPTextBox.Name = "WSearchMRPTextBox"
        Me.WSearchMRPTextBox.TabIndex = 15
        '
        'WSearchWholeSaleTextBox
        '
        Me.WSearchWholeSaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchWholeSale", True))
        Me.WSearchWholeSaleTextBox.Location = New System.Drawing.Point(6, 107)
        Me.WSearchWholeSaleTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchWholeSaleTextBox.Name = "WSearchWholeSaleTextBox"
        Me.WSearchWholeSaleTextBox.TabIndex = 16
        '
        'WSearchRetailTextBox
        '
        Me.WSearchRetailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchRetail", True))
        Me.WSearchRetailTextBox.Location = New System.Drawing.Point(6, 129)
        Me.WSearchRetailTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchRetailTextBox.Name = "WSearchRetailTextBox"
        Me.WSearchRetailTextBox.TabIndex = 17
        '
        'WSearchCostTextBox
        '
        Me.WSearchCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchCost", True))
        Me.WSearchCostTextBox.Location = New System.Drawing.Point(6, 151)
        Me.WSearchCostTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchCostTextBox.Name = "WSearchCostTextBox"
        Me.WSearchCostTextBox.TabIndex = 18
        '
        'WSearchBarcodeTextBox
        '
        Me.WSearchBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchBarcode", True))
        Me.WSearchBarcodeTextBox.Location = New System.Drawing.Point(6, 173)
        Me.WSearchBarcodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchBarcodeTextBox.Name = "WSearchBarcodeTextBox"
        Me.WSearchBarcodeTextBox.TabIndex = 19
        '
        'WSearchItemCodeTextBox
        '
        Me.WSearchItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchItemCode", True))
        Me.WSearchItemCodeTextBox.Location = New System.Drawing.Point(6, 195)
        Me.WSearchItemCodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchItemCodeTextBox.Name = "WSearchItemCodeTextBox"
        Me.WSearchItemCodeTextBox.TabIndex = 20
        '
        'WSearchDefLangTextBox
        '
        Me.WSearchDefLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchDefLang", True))
        Me.WSearchDefLangTextBox.Location = New System.Drawing.Point(6, 217)
        Me.WSearchDefLangTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchDefLangTextBox.Name = "WSearchDefLangTextBox"
        Me.WSearchDefLangTextBox.TabIndex = 21
        '
        'WSearchItemNameTextBox
        '
        Me.WSearchItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSearchItemName", True))
        Me.WSearchItemNameTextBox.Location = New System.Drawing.Point(6, 239)
        Me.WSearchItemNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSearchItemNameTextBox.Name = "WSearchItemNameTextBox"
        Me.WSearchItemNameTextBox.TabIndex = 22
        '
        'DefMOPTextBox
        '
        Me.DefMOPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefMOP", True))
        Me.DefMOPTextBox.Location = New System.Drawing.Point(6, 261)
        Me.DefMOPTextBox.Size = New System.Drawing.Size(180, 20)
        Me.DefMOPTextBox.Name = "DefMOPTextBox"
        Me.DefMOPTextBox.TabIndex = 23
        '
        'DefEmployeeTextBox
        '
        Me.DefEmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefEmployee", True))
        Me.DefEmployeeTextBox.Location = New System.Drawing.Point(6, 283)
        Me.DefEmployeeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.DefEmployeeTextBox.Name = "DefEmployeeTextBox"
        Me.DefEmployeeTextBox.TabIndex = 24
        '
        'DefPriceListTextBox
        '
        Me.DefPriceListTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "DefPriceList", True))
        Me.DefPriceListTextBox.Location = New System.Drawing.Point(6, 305)
        Me.DefPriceListTextBox.Size = New System.Drawing.Size(180, 20)
        Me.DefPriceListTextBox.Name = "DefPriceListTextBox"
        Me.DefPriceListTextBox.TabIndex = 25
        '
        'WNetAmtTextBox
        '
        Me.WNetAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WNetAmt", True))
        Me.WNetAmtTextBox.Location = New System.Drawing.Point(6, 327)
        Me.WNetAmtTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WNetAmtTextBox.Name = "WNetAmtTextBox"
        Me.WNetAmtTextBox.TabIndex = 26
        '
        'WTaxTotalTextBox
        '
        Me.WTaxTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxTotal", True))
        Me.WTaxTotalTextBox.Location = New System.Drawing.Point(6, 349)
        Me.WTaxTotalTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WTaxTotalTextBox.Name = "WTaxTotalTextBox"
        Me.WTaxTotalTextBox.TabIndex = 27
        '
        'WTaxableTotalTextBox
        '
        Me.WTaxableTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxableTotal", True))
        Me.WTaxableTotalTextBox.Location = New System.Drawing.Point(6, 371)
        Me.WTaxableTotalTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WTaxableTotalTextBox.Name = "WTaxableTotalTextBox"
        Me.WTaxableTotalTextBox.TabIndex = 28
        '
        'WDiscTotalTextBox
        '
        Me.WDiscTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscTotal", True))
        Me.WDiscTotalTextBox.Location = New System.Drawing.Point(6, 393)
        Me.WDiscTotalTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WDiscTotalTextBox.Name = "WDiscTotalTextBox"
        Me.WDiscTotalTextBox.TabIndex = 29
        '
        'WGrandTotalTextBox
        '
        Me.WGrandTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WGrandTotal", True))
        Me.WGrandTotalTextBox.Location = New System.Drawing.Point(6, 415)
        Me.WGrandTotalTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WGrandTotalTextBox.Name = "WGrandTotalTextBox"
        Me.WGrandTotalTextBox.TabIndex = 30
        '
        'WCESSAmtTextBox
        '
        Me.WCESSAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCESSAmt", True))
        Me.WCESSAmtTextBox.Location = New System.Drawing.Point(6, 437)
        Me.WCESSAmtTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCESSAmtTextBox.Name = "WCESSAmtTextBox"
        Me.WCESSAmtTextBox.TabIndex = 31
        '
        'WCESSPerTextBox
        '
        Me.WCESSPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCESSPer", True))
        Me.WCESSPerTextBox.Location = New System.Drawing.Point(6, 459)
        Me.WCESSPerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCESSPerTextBox.Name = "WCESSPerTextBox"
        Me.WCESSPerTextBox.TabIndex = 32
        '
        'WIGSTAmtTextBox
        '
        Me.WIGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WIGSTAmt", True))
        Me.WIGSTAmtTextBox.Location = New System.Drawing.Point(6, 481)
        Me.WIGSTAmtTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WIGSTAmtTextBox.Name = "WIGSTAmtTextBox"
        Me.WIGSTAmtTextBox.TabIndex = 33
        '
        'WIGSTPerTextBox
        '
        Me.WIGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WIGSTPer", True))
        Me.WIGSTPerTextBox.Location = New System.Drawing.Point(6, 503)
        Me.WIGSTPerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WIGSTPerTextBox.Name = "WIGSTPerTextBox"
        Me.WIGSTPerTextBox.TabIndex = 34
        '
        'WCGSTAmtTextBox
        '
        Me.WCGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCGSTAmt", True))
        Me.WCGSTAmtTextBox.Location = New System.Drawing.Point(6, 525)
        Me.WCGSTAmtTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCGSTAmtTextBox.Name = "WCGSTAmtTextBox"
        Me.WCGSTAmtTextBox.TabIndex = 35
        '
        'WCGSTPerTextBox
        '
        Me.WCGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCGSTPer", True))
        Me.WCGSTPerTextBox.Location = New System.Drawing.Point(6, 547)
        Me.WCGSTPerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCGSTPerTextBox.Name = "WCGSTPerTextBox"
        Me.WCGSTPerTextBox.TabIndex = 36
        '
        'WSGSTAmtTextBox
        '
        Me.WSGSTAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSGSTAmt", True))
        Me.WSGSTAmtTextBox.Location = New System.Drawing.Point(6, 569)
        Me.WSGSTAmtTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSGSTAmtTextBox.Name = "WSGSTAmtTextBox"
        Me.WSGSTAmtTextBox.TabIndex = 37
        '
        'WSGSTPerTextBox
        '
        Me.WSGSTPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSGSTPer", True))
        Me.WSGSTPerTextBox.Location = New System.Drawing.Point(6, 591)
        Me.WSGSTPerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSGSTPerTextBox.Name = "WSGSTPerTextBox"
        Me.WSGSTPerTextBox.TabIndex = 38
        '
        'WWithTaxPerQtyTextBox
        '
        Me.WWithTaxPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WWithTaxPerQty", True))
        Me.WWithTaxPerQtyTextBox.Location = New System.Drawing.Point(6, 613)
        Me.WWithTaxPerQtyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WWithTaxPerQtyTextBox.Name = "WWithTaxPerQtyTextBox"
        Me.WWithTaxPerQtyTextBox.TabIndex = 39
        '
        'WTaxPerQtyTextBox
        '
        Me.WTaxPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxPerQty", True))
        Me.WTaxPerQtyTextBox.Location = New System.Drawing.Point(6, 635)
        Me.WTaxPerQtyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WTaxPerQtyTextBox.Name = "WTaxPerQtyTextBox"
        Me.WTaxPerQtyTextBox.TabIndex = 40
        '
        'WTaxablePerQtyTextBox
        '
        Me.WTaxablePerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxablePerQty", True))
        Me.WTaxablePerQtyTextBox.Location = New System.Drawing.Point(6, 657)
        Me.WTaxablePerQtyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WTaxablePerQtyTextBox.Name = "WTaxablePerQtyTextBox"
        Me.WTaxablePerQtyTextBox.TabIndex = 41
        '
        'WDiscAmtPerQtyTextBox
        '
        Me.WDiscAmtPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscAmtPerQty", True))
        Me.WDiscAmtPerQtyTextBox.Location = New System.Drawing.Point(6, 679)
        Me.WDiscAmtPerQtyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WDiscAmtPerQtyTextBox.Name = "WDiscAmtPerQtyTextBox"
        Me.WDiscAmtPerQtyTextBox.TabIndex = 42
        '
        'WDiscPerPerQtyTextBox
        '
        Me.WDiscPerPerQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDiscPerPerQty", True))
        Me.WDiscPerPerQtyTextBox.Location = New System.Drawing.Point(6, 701)
        Me.WDiscPerPerQtyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WDiscPerPerQtyTextBox.Name = "WDiscPerPerQtyTextBox"
        Me.WDiscPerPerQtyTextBox.TabIndex = 43
        '
        'WRateTextBox
        '
        Me.WRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WRate", True))
        Me.WRateTextBox.Location = New System.Drawing.Point(6, 723)
        Me.WRateTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WRateTextBox.Name = "WRateTextBox"
        Me.WRateTextBox.TabIndex = 44
        '
        'WQtyTextBox
        '
        Me.WQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WQty", True))
        Me.WQtyTextBox.Location = New System.Drawing.Point(6, 745)
        Me.WQtyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WQtyTextBox.Name = "WQtyTextBox"
        Me.WQtyTextBox.TabIndex = 45
        '
        'WTaxPerTextBox
        '
        Me.WTaxPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxPer", True))
        Me.WTaxPerTextBox.Location = New System.Drawing.Point(6, 767)
        Me.WTaxPerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WTaxPerTextBox.Name = "WTaxPerTextBox"
        Me.WTaxPerTextBox.TabIndex = 46
        '
        'WTaxClassTextBox
        '
        Me.WTaxClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WTaxClass", True))
        Me.WTaxClassTextBox.Location = New System.Drawing.Point(6, 789)
        Me.WTaxClassTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WTaxClassTextBox.Name = "WTaxClassTextBox"
        Me.WTaxClassTextBox.TabIndex = 47
        '
        'WExpDateTextBox
        '
        Me.WExpDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WExpDate", True))
        Me.WExpDateTextBox.Location = New System.Drawing.Point(6, 811)
        Me.WExpDateTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WExpDateTextBox.Name = "WExpDateTextBox"
        Me.WExpDateTextBox.TabIndex = 48
        '
        'WBatchCodeTextBox
        '
        Me.WBatchCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WBatchCode", True))
        Me.WBatchCodeTextBox.Location = New System.Drawing.Point(6, 833)
        Me.WBatchCodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WBatchCodeTextBox.Name = "WBatchCodeTextBox"
        Me.WBatchCodeTextBox.TabIndex = 49
        '
        'WRackTextBox
        '
        Me.WRackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WRack", True))
        Me.WRackTextBox.Location = New System.Drawing.Point(6, 855)
        Me.WRackTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WRackTextBox.Name = "WRackTextBox"
        Me.WRackTextBox.TabIndex = 50
        '
        'WManufacurerTextBox
        '
        Me.WManufacurerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WManufacurer", True))
        Me.WManufacurerTextBox.Location = New System.Drawing.Point(6, 877)
        Me.WManufacurerTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WManufacurerTextBox.Name = "WManufacurerTextBox"
        Me.WManufacurerTextBox.TabIndex = 51
        '
        'WCategoryTextBox
        '
        Me.WCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCategory", True))
        Me.WCategoryTextBox.Location = New System.Drawing.Point(6, 899)
        Me.WCategoryTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCategoryTextBox.Name = "WCategoryTextBox"
        Me.WCategoryTextBox.TabIndex = 52
        '
        'WUnitTextBox
        '
        Me.WUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WUnit", True))
        Me.WUnitTextBox.Location = New System.Drawing.Point(6, 921)
        Me.WUnitTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WUnitTextBox.Name = "WUnitTextBox"
        Me.WUnitTextBox.TabIndex = 53
        '
        'WModeTextBox
        '
        Me.WModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WMode", True))
        Me.WModeTextBox.Location = New System.Drawing.Point(6, 943)
        Me.WModeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WModeTextBox.Name = "WModeTextBox"
        Me.WModeTextBox.TabIndex = 54
        '
        'WBarCodeTextBox
        '
        Me.WBarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WBarCode", True))
        Me.WBarCodeTextBox.Location = New System.Drawing.Point(6, 965)
        Me.WBarCodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WBarCodeTextBox.Name = "WBarCodeTextBox"
        Me.WBarCodeTextBox.TabIndex = 55
        '
        'WItemCodeTextBox
        '
        Me.WItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItemCode", True))
        Me.WItemCodeTextBox.Location = New System.Drawing.Point(6, 987)
        Me.WItemCodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WItemCodeTextBox.Name = "WItemCodeTextBox"
        Me.WItemCodeTextBox.TabIndex = 56
        '
        'WDefLangTextBox
        '
        Me.WDefLangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WDefLang", True))
        Me.WDefLangTextBox.Location = New System.Drawing.Point(6, 1009)
        Me.WDefLangTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WDefLangTextBox.Name = "WDefLangTextBox"
        Me.WDefLangTextBox.TabIndex = 57
        '
        'WItemTextBox
        '
        Me.WItemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItem", True))
        Me.WItemTextBox.Location = New System.Drawing.Point(6, 1031)
        Me.WItemTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WItemTextBox.Name = "WItemTextBox"
        Me.WItemTextBox.TabIndex = 58
        '
        'WSnoTextBox
        '
        Me.WSnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WSno", True))
        Me.WSnoTextBox.Location = New System.Drawing.Point(6, 1053)
        Me.WSnoTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WSnoTextBox.Name = "WSnoTextBox"
        Me.WSnoTextBox.TabIndex = 59
        '
        'VoucherNameTextBox
        '
        Me.VoucherNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherName", True))
        Me.VoucherNameTextBox.Location = New System.Drawing.Point(6, 1075)
        Me.VoucherNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VoucherNameTextBox.Name = "VoucherNameTextBox"
        Me.VoucherNameTextBox.TabIndex = 60
        '
        'VoucherTypeTextBox
        '
        Me.VoucherTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherType", True))
        Me.VoucherTypeTextBox.Location = New System.Drawing.Point(6, 1097)
        Me.VoucherTypeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.VoucherTypeTextBox.Name = "VoucherTypeTextBox"
        Me.VoucherTypeTextBox.TabIndex = 61
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CompanyBranch)
        Me.GroupBox1.Controls.Add(Me.ComDesimalPlsTextBox)
        Me.GroupBox1.Controls.Add(Me.ComIDTextBox)
        Me.GroupBox1.Controls.Add(Me.ComNameTextBox)
        Me.GroupBox1.Controls.Add(Me.ComTaxNoTextBox)
        Me.GroupBox1.Controls.Add(Me.ComCountryTextBox)
        Me.GroupBox1.Controls.Add(Me.ComStateTextBox)
        Me.GroupBox1.Controls.Add(Me.ComAddressTextBox)
        Me.GroupBox1.Controls.Add(Me.ComLogoPictureBox)
        Me.GroupBox1.Controls.Add(Me.ComCurrencyModeTextBox)
        Me.GroupBox1.Controls.Add(Me.ComMajorCurTextBox)
        Me.GroupBox1.Controls.Add(Me.ComMinorCurTextBox)
        Me.GroupBox1.Controls.Add(Me.ComSymbolTextBox)
        Me.GroupBox1.Controls.Add(Me.ComFinancialYearStartDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.ComFinancialYearEndDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.ComCountryLabel2)
        Me.GroupBox1.Controls.Add(Me.ComStateLabel2)
        Me.GroupBox1.Controls.Add(Me.ComTaxTypeLabel1)
        Me.GroupBox1.Controls.Add(Me.ComStockCalculationModeTextBox)
        Me.GroupBox1.Controls.Add(Me.ComTransactionQRcodeTextBox)
        Me.GroupBox1.Controls.Add(Me.ComBatchWiseCostingTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(432, 60)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(-3000, -3000)
        '
        'CompanyBranch
        '
        Me.CompanyBranch.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComBranch", True))
        Me.CompanyBranch.Location = New System.Drawing.Point(6, 19)
        Me.CompanyBranch.Size = New System.Drawing.Size(180, 20)
        Me.CompanyBranch.Name = "CompanyBranch"
        Me.CompanyBranch.TabIndex = 63
        '
        'ComDesimalPlsTextBox
        '
        Me.ComDesimalPlsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComDesimalPls", True))
        Me.ComDesimalPlsTextBox.Location = New System.Drawing.Point(6, 41)
        Me.ComDesimalPlsTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComDesimalPlsTextBox.Name = "ComDesimalPlsTextBox"
        Me.ComDesimalPlsTextBox.TabIndex = 64
        '
        'ComIDTextBox
        '
        Me.ComIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComID", True))
        Me.ComIDTextBox.Location = New System.Drawing.Point(6, 63)
        Me.ComIDTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComIDTextBox.Name = "ComIDTextBox"
        Me.ComIDTextBox.TabIndex = 65
        '
        'ComNameTextBox
        '
        Me.ComNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComName", True))
        Me.ComNameTextBox.Location = New System.Drawing.Point(6, 85)
        Me.ComNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComNameTextBox.Name = "ComNameTextBox"
        Me.ComNameTextBox.TabIndex = 66
        '
        'ComTaxNoTextBox
        '
        Me.ComTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxNo", True))
        Me.ComTaxNoTextBox.Location = New System.Drawing.Point(6, 107)
        Me.ComTaxNoTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComTaxNoTextBox.Name = "ComTaxNoTextBox"
        Me.ComTaxNoTextBox.TabIndex = 67
        '
        'ComCountryTextBox
        '
        Me.ComCountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCountry", True))
        Me.ComCountryTextBox.Location = New System.Drawing.Point(6, 129)
        Me.ComCountryTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComCountryTextBox.Name = "ComCountryTextBox"
        Me.ComCountryTextBox.TabIndex = 68
        '
        'ComStateTextBox
        '
        Me.ComStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComState", True))
        Me.ComStateTextBox.Location = New System.Drawing.Point(6, 151)
        Me.ComStateTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComStateTextBox.Name = "ComStateTextBox"
        Me.ComStateTextBox.TabIndex = 69
        '
        'ComAddressTextBox
        '
        Me.ComAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComAddress", True))
        Me.ComAddressTextBox.Location = New System.Drawing.Point(6, 173)
        Me.ComAddressTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComAddressTextBox.Name = "ComAddressTextBox"
        Me.ComAddressTextBox.TabIndex = 70
        '
        'ComLogoPictureBox
        '
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL logo, QR code or date
        ' is skipped for this control instead of stopping the push to every CompanyTBL control.
        Me.ComLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTBLBindingSource, "ComLogo", True) With {.FormattingEnabled = True})
        Me.ComLogoPictureBox.Location = New System.Drawing.Point(6, 195)
        Me.ComLogoPictureBox.Size = New System.Drawing.Size(60, 40)
        Me.ComLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ComLogoPictureBox.Name = "ComLogoPictureBox"
        Me.ComLogoPictureBox.TabIndex = 71
        '
        'ComCurrencyModeTextBox
        '
        Me.ComCurrencyModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCurrencyMode", True))
        Me.ComCurrencyModeTextBox.Location = New System.Drawing.Point(6, 217)
        Me.ComCurrencyModeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComCurrencyModeTextBox.Name = "ComCurrencyModeTextBox"
        Me.ComCurrencyModeTextBox.TabIndex = 72
        '
        'ComMajorCurTextBox
        '
        Me.ComMajorCurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComMajorCur", True))
        Me.ComMajorCurTextBox.Location = New System.Drawing.Point(6, 239)
        Me.ComMajorCurTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComMajorCurTextBox.Name = "ComMajorCurTextBox"
        Me.ComMajorCurTextBox.TabIndex = 73
        '
        'ComMinorCurTextBox
        '
        Me.ComMinorCurTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComMinorCur", True))
        Me.ComMinorCurTextBox.Location = New System.Drawing.Point(6, 261)
        Me.ComMinorCurTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComMinorCurTextBox.Name = "ComMinorCurTextBox"
        Me.ComMinorCurTextBox.TabIndex = 74
        '
        'ComSymbolTextBox
        '
        Me.ComSymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComSymbol", True))
        Me.ComSymbolTextBox.Location = New System.Drawing.Point(6, 283)
        Me.ComSymbolTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComSymbolTextBox.Name = "ComSymbolTextBox"
        Me.ComSymbolTextBox.TabIndex = 75
        '
        'ComFinancialYearStartDateTimePicker
        '
        Me.ComFinancialYearStartDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CompanyTBLBindingSource, "ComFinancialYearStart", True) With {.FormattingEnabled = True})
        Me.ComFinancialYearStartDateTimePicker.Location = New System.Drawing.Point(6, 305)
        Me.ComFinancialYearStartDateTimePicker.Size = New System.Drawing.Size(180, 20)
        Me.ComFinancialYearStartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.ComFinancialYearStartDateTimePicker.Name = "ComFinancialYearStartDateTimePicker"
        Me.ComFinancialYearStartDateTimePicker.TabIndex = 76
        '
        'ComFinancialYearEndDateTimePicker
        '
        Me.ComFinancialYearEndDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CompanyTBLBindingSource, "ComFinancialYearEnd", True) With {.FormattingEnabled = True})
        Me.ComFinancialYearEndDateTimePicker.Location = New System.Drawing.Point(6, 327)
        Me.ComFinancialYearEndDateTimePicker.Size = New System.Drawing.Size(180, 20)
        Me.ComFinancialYearEndDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.ComFinancialYearEndDateTimePicker.Name = "ComFinancialYearEndDateTimePicker"
        Me.ComFinancialYearEndDateTimePicker.TabIndex = 77
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TodaPicker)
        Me.GroupBox8.Controls.Add(Me.VCTemp)
        Me.GroupBox8.Controls.Add(Me.UsrPrmissDataGridView)
        Me.GroupBox8.Controls.Add(Me.MainDate)
        Me.GroupBox8.Controls.Add(Me.MainTime)
        Me.GroupBox8.Controls.Add(Me.TransactionsDate)
        Me.GroupBox8.Controls.Add(Me.StartDate)
        Me.GroupBox8.Controls.Add(Me.EndDate)
        Me.GroupBox8.Location = New System.Drawing.Point(642, 60)
        Me.GroupBox8.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabIndex = 78
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        Me.GroupBox8.Location = New System.Drawing.Point(-3000, -3000)
        '
        'TodaPicker
        '
        Me.TodaPicker.Location = New System.Drawing.Point(6, 19)
        Me.TodaPicker.Size = New System.Drawing.Size(180, 20)
        Me.TodaPicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TodaPicker.Name = "TodaPicker"
        Me.TodaPicker.TabIndex = 79
        '
        'VCTemp
        '
        Me.VCTemp.Location = New System.Drawing.Point(6, 41)
        Me.VCTemp.Size = New System.Drawing.Size(180, 20)
        Me.VCTemp.Name = "VCTemp"
        Me.VCTemp.TabIndex = 80
        '
        'LastVcNoBTextBox
        '
        Me.LastVcNoBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastVcNoB", True))
        Me.LastVcNoBTextBox.Location = New System.Drawing.Point(6, 1119)
        Me.LastVcNoBTextBox.Size = New System.Drawing.Size(180, 20)
        Me.LastVcNoBTextBox.Name = "LastVcNoBTextBox"
        Me.LastVcNoBTextBox.TabIndex = 81
        '
        'TaxCalcModeTextBox
        '
        Me.TaxCalcModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "TaxCalcMode", True))
        Me.TaxCalcModeTextBox.Location = New System.Drawing.Point(6, 1141)
        Me.TaxCalcModeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.TaxCalcModeTextBox.Name = "TaxCalcModeTextBox"
        Me.TaxCalcModeTextBox.TabIndex = 82
        '
        'WCustomize3TextBox
        '
        Me.WCustomize3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize3", True))
        Me.WCustomize3TextBox.Location = New System.Drawing.Point(6, 1163)
        Me.WCustomize3TextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCustomize3TextBox.Name = "WCustomize3TextBox"
        Me.WCustomize3TextBox.TabIndex = 83
        '
        'WCustomize2TextBox
        '
        Me.WCustomize2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize2", True))
        Me.WCustomize2TextBox.Location = New System.Drawing.Point(6, 1185)
        Me.WCustomize2TextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCustomize2TextBox.Name = "WCustomize2TextBox"
        Me.WCustomize2TextBox.TabIndex = 84
        '
        'WCustomize1TextBox
        '
        Me.WCustomize1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCustomize1", True))
        Me.WCustomize1TextBox.Location = New System.Drawing.Point(6, 1207)
        Me.WCustomize1TextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCustomize1TextBox.Name = "WCustomize1TextBox"
        Me.WCustomize1TextBox.TabIndex = 85
        '
        'WCountryOfOriginTextBox
        '
        Me.WCountryOfOriginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WCountryOfOrigin", True))
        Me.WCountryOfOriginTextBox.Location = New System.Drawing.Point(6, 1229)
        Me.WCountryOfOriginTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WCountryOfOriginTextBox.Name = "WCountryOfOriginTextBox"
        Me.WCountryOfOriginTextBox.TabIndex = 86
        '
        'WWarrantyTextBox
        '
        Me.WWarrantyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WWarranty", True))
        Me.WWarrantyTextBox.Location = New System.Drawing.Point(6, 1251)
        Me.WWarrantyTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WWarrantyTextBox.Name = "WWarrantyTextBox"
        Me.WWarrantyTextBox.TabIndex = 87
        '
        'WPartyItemReferenceTextBox
        '
        Me.WPartyItemReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WPartyItemReference", True))
        Me.WPartyItemReferenceTextBox.Location = New System.Drawing.Point(6, 1273)
        Me.WPartyItemReferenceTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WPartyItemReferenceTextBox.Name = "WPartyItemReferenceTextBox"
        Me.WPartyItemReferenceTextBox.TabIndex = 88
        '
        'WImportingReferenceTextBox
        '
        Me.WImportingReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WImportingReference", True))
        Me.WImportingReferenceTextBox.Location = New System.Drawing.Point(6, 1295)
        Me.WImportingReferenceTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WImportingReferenceTextBox.Name = "WImportingReferenceTextBox"
        Me.WImportingReferenceTextBox.TabIndex = 89
        '
        'WItemDescriptionTextBox
        '
        Me.WItemDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "WItemDescription", True))
        Me.WItemDescriptionTextBox.Location = New System.Drawing.Point(6, 1317)
        Me.WItemDescriptionTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WItemDescriptionTextBox.Name = "WItemDescriptionTextBox"
        Me.WItemDescriptionTextBox.TabIndex = 90
        '
        'UsrPrmissDataGridView
        '
        Me.UsrPrmissDataGridView.AllowUserToAddRows = False
        Me.UsrPrmissDataGridView.AutoGenerateColumns = False
        Me.UsrPrmissDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsrPrmissDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.DataGridViewTextBoxColumn181, Me.DataGridViewTextBoxColumn182, Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn184, Me.DataGridViewTextBoxColumn185, Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192})
        Me.UsrPrmissDataGridView.DataSource = Me.UsrPrmissBindingSource
        Me.UsrPrmissDataGridView.Location = New System.Drawing.Point(6, 63)
        Me.UsrPrmissDataGridView.Size = New System.Drawing.Size(180, 150)
        Me.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView"
        Me.UsrPrmissDataGridView.TabIndex = 91
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PathTxt)
        Me.GroupBox12.Location = New System.Drawing.Point(852, 60)
        Me.GroupBox12.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabIndex = 92
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "GroupBox12"
        Me.GroupBox12.Location = New System.Drawing.Point(-3000, -3000)
        '
        'PathTxt
        '
        Me.PathTxt.Location = New System.Drawing.Point(6, 19)
        Me.PathTxt.Size = New System.Drawing.Size(180, 20)
        Me.PathTxt.Name = "PathTxt"
        Me.PathTxt.TabIndex = 93
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.GroupBox14.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.GroupBox14.Location = New System.Drawing.Point(1062, 60)
        Me.GroupBox14.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabIndex = 94
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "GroupBox14"
        Me.GroupBox14.Location = New System.Drawing.Point(-3000, -3000)
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = True
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(180, 150)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.TabIndex = 95
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = True
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(6, 41)
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(180, 150)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.TabIndex = 96
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 270)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        Me.GroupBox2.Location = New System.Drawing.Point(-3000, -3000)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.InWords)
        Me.GroupBox6.Controls.Add(Me.InWordsMinor)
        Me.GroupBox6.Controls.Add(Me.InWordsMajorTxt)
        Me.GroupBox6.Controls.Add(Me.MinorTxt)
        Me.GroupBox6.Controls.Add(Me.finddot)
        Me.GroupBox6.Controls.Add(Me.RightTextBox)
        Me.GroupBox6.Controls.Add(Me.LenTextBox)
        Me.GroupBox6.Controls.Add(Me.InwordsGenerateBtn)
        Me.GroupBox6.Controls.Add(Me.MajorTxt)
        Me.GroupBox6.Controls.Add(Me.LoadLetterTxt)
        Me.GroupBox6.Controls.Add(Me.FullAmtTxt)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox6.Size = New System.Drawing.Size(180, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        '
        'InWords
        '
        Me.InWords.Location = New System.Drawing.Point(6, 19)
        Me.InWords.Size = New System.Drawing.Size(180, 20)
        Me.InWords.Name = "InWords"
        Me.InWords.TabIndex = 98
        '
        'InWordsMinor
        '
        Me.InWordsMinor.Location = New System.Drawing.Point(6, 41)
        Me.InWordsMinor.Size = New System.Drawing.Size(180, 20)
        Me.InWordsMinor.Name = "InWordsMinor"
        Me.InWordsMinor.TabIndex = 99
        '
        'InWordsMajorTxt
        '
        Me.InWordsMajorTxt.Location = New System.Drawing.Point(6, 63)
        Me.InWordsMajorTxt.Size = New System.Drawing.Size(180, 20)
        Me.InWordsMajorTxt.Name = "InWordsMajorTxt"
        Me.InWordsMajorTxt.TabIndex = 100
        '
        'MinorTxt
        '
        Me.MinorTxt.Location = New System.Drawing.Point(6, 85)
        Me.MinorTxt.Size = New System.Drawing.Size(180, 20)
        Me.MinorTxt.Name = "MinorTxt"
        Me.MinorTxt.TabIndex = 101
        '
        'finddot
        '
        Me.finddot.Location = New System.Drawing.Point(6, 107)
        Me.finddot.Size = New System.Drawing.Size(180, 20)
        Me.finddot.Name = "finddot"
        Me.finddot.TabIndex = 102
        '
        'RightTextBox
        '
        Me.RightTextBox.Location = New System.Drawing.Point(6, 129)
        Me.RightTextBox.Size = New System.Drawing.Size(180, 20)
        Me.RightTextBox.Name = "RightTextBox"
        Me.RightTextBox.TabIndex = 103
        '
        'LenTextBox
        '
        Me.LenTextBox.Location = New System.Drawing.Point(6, 151)
        Me.LenTextBox.Size = New System.Drawing.Size(180, 20)
        Me.LenTextBox.Name = "LenTextBox"
        Me.LenTextBox.TabIndex = 104
        '
        'InwordsGenerateBtn
        '
        Me.InwordsGenerateBtn.Location = New System.Drawing.Point(6, 173)
        Me.InwordsGenerateBtn.Size = New System.Drawing.Size(180, 20)
        Me.InwordsGenerateBtn.Name = "InwordsGenerateBtn"
        Me.InwordsGenerateBtn.TabIndex = 105
        Me.InwordsGenerateBtn.Text = "InwordsGenerateBtn"
        '
        'MajorTxt
        '
        Me.MajorTxt.Location = New System.Drawing.Point(6, 195)
        Me.MajorTxt.Size = New System.Drawing.Size(180, 20)
        Me.MajorTxt.Name = "MajorTxt"
        Me.MajorTxt.TabIndex = 106
        '
        'LoadLetterTxt
        '
        Me.LoadLetterTxt.Location = New System.Drawing.Point(6, 217)
        Me.LoadLetterTxt.Size = New System.Drawing.Size(180, 20)
        Me.LoadLetterTxt.Name = "LoadLetterTxt"
        Me.LoadLetterTxt.TabIndex = 107
        '
        'FullAmtTxt
        '
        Me.FullAmtTxt.Location = New System.Drawing.Point(6, 239)
        Me.FullAmtTxt.Size = New System.Drawing.Size(180, 20)
        Me.FullAmtTxt.Name = "FullAmtTxt"
        Me.FullAmtTxt.TabIndex = 108
        '
        'BackColorTxt
        '
        Me.BackColorTxt.Location = New System.Drawing.Point(6, 19)
        Me.BackColorTxt.Size = New System.Drawing.Size(180, 20)
        Me.BackColorTxt.Name = "BackColorTxt"
        Me.BackColorTxt.TabIndex = 109
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BackColorTxt)
        Me.GroupBox4.Controls.Add(Me.UpdNameTextBox)
        Me.GroupBox4.Controls.Add(Me.StatusTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(222, 270)
        Me.GroupBox4.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 110
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        Me.GroupBox4.Location = New System.Drawing.Point(-3000, -3000)
        '
        'UpdNameTextBox
        '
        Me.UpdNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataEntryUpdBindingSource, "UpdName", True))
        Me.UpdNameTextBox.Location = New System.Drawing.Point(6, 41)
        Me.UpdNameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.UpdNameTextBox.Name = "UpdNameTextBox"
        Me.UpdNameTextBox.TabIndex = 111
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataEntryUpdBindingSource, "Status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(6, 63)
        Me.StatusTextBox.Size = New System.Drawing.Size(180, 20)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.TabIndex = 112
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(432, 270)
        Me.GroupBox5.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabIndex = 113
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Location = New System.Drawing.Point(-3000, -3000)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.AutoBackupTxt)
        Me.GroupBox7.Controls.Add(Me.AutoBackupBtn)
        Me.GroupBox7.Controls.Add(Me.DTConText)
        Me.GroupBox7.Controls.Add(Me.PCNameTxt)
        Me.GroupBox7.Location = New System.Drawing.Point(642, 270)
        Me.GroupBox7.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabIndex = 114
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GroupBox7"
        Me.GroupBox7.Location = New System.Drawing.Point(-3000, -3000)
        '
        'AutoBackupTxt
        '
        Me.AutoBackupTxt.Location = New System.Drawing.Point(6, 19)
        Me.AutoBackupTxt.Size = New System.Drawing.Size(180, 20)
        Me.AutoBackupTxt.Name = "AutoBackupTxt"
        Me.AutoBackupTxt.TabIndex = 115
        '
        'AutoBackupBtn
        '
        Me.AutoBackupBtn.Location = New System.Drawing.Point(6, 41)
        Me.AutoBackupBtn.Size = New System.Drawing.Size(180, 20)
        Me.AutoBackupBtn.Name = "AutoBackupBtn"
        Me.AutoBackupBtn.TabIndex = 116
        Me.AutoBackupBtn.Text = "AutoBackupBtn"
        '
        'DTConText
        '
        Me.DTConText.Location = New System.Drawing.Point(6, 63)
        Me.DTConText.Size = New System.Drawing.Size(180, 20)
        Me.DTConText.Name = "DTConText"
        Me.DTConText.TabIndex = 117
        '
        'PCNameTxt
        '
        Me.PCNameTxt.Location = New System.Drawing.Point(6, 85)
        Me.PCNameTxt.Size = New System.Drawing.Size(180, 20)
        Me.PCNameTxt.Name = "PCNameTxt"
        Me.PCNameTxt.TabIndex = 118
        '
        'MainDate
        '
        Me.MainDate.Location = New System.Drawing.Point(6, 85)
        Me.MainDate.Size = New System.Drawing.Size(180, 20)
        Me.MainDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.MainDate.Name = "MainDate"
        Me.MainDate.TabIndex = 119
        '
        'MainTime
        '
        Me.MainTime.Location = New System.Drawing.Point(6, 107)
        Me.MainTime.Size = New System.Drawing.Size(180, 20)
        Me.MainTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.MainTime.Name = "MainTime"
        Me.MainTime.TabIndex = 120
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.InterFaceTxt)
        Me.GroupBox9.Controls.Add(Me.Button9)
        Me.GroupBox9.Controls.Add(Me.AutoloadDashTXT)
        Me.GroupBox9.Location = New System.Drawing.Point(852, 270)
        Me.GroupBox9.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabIndex = 121
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        Me.GroupBox9.Location = New System.Drawing.Point(-3000, -3000)
        '
        'InterFaceTxt
        '
        Me.InterFaceTxt.Location = New System.Drawing.Point(6, 19)
        Me.InterFaceTxt.Size = New System.Drawing.Size(180, 20)
        Me.InterFaceTxt.Name = "InterFaceTxt"
        Me.InterFaceTxt.TabIndex = 122
        '
        'ComCountryLabel2
        '
        Me.ComCountryLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComCountry", True))
        Me.ComCountryLabel2.Location = New System.Drawing.Point(6, 349)
        Me.ComCountryLabel2.Size = New System.Drawing.Size(180, 20)
        Me.ComCountryLabel2.Name = "ComCountryLabel2"
        Me.ComCountryLabel2.TabIndex = 123
        Me.ComCountryLabel2.Text = "ComCountryLabel2"
        '
        'ComStateLabel2
        '
        Me.ComStateLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComState", True))
        Me.ComStateLabel2.Location = New System.Drawing.Point(6, 371)
        Me.ComStateLabel2.Size = New System.Drawing.Size(180, 20)
        Me.ComStateLabel2.Name = "ComStateLabel2"
        Me.ComStateLabel2.TabIndex = 124
        Me.ComStateLabel2.Text = "ComStateLabel2"
        '
        'ComTaxTypeLabel1
        '
        Me.ComTaxTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxType", True))
        Me.ComTaxTypeLabel1.Location = New System.Drawing.Point(6, 393)
        Me.ComTaxTypeLabel1.Size = New System.Drawing.Size(180, 20)
        Me.ComTaxTypeLabel1.Name = "ComTaxTypeLabel1"
        Me.ComTaxTypeLabel1.TabIndex = 125
        Me.ComTaxTypeLabel1.Text = "ComTaxTypeLabel1"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 41)
        Me.Button9.Size = New System.Drawing.Size(180, 20)
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 126
        Me.Button9.Text = "Button9"
        '
        'TransactionsDate
        '
        Me.TransactionsDate.Location = New System.Drawing.Point(6, 129)
        Me.TransactionsDate.Size = New System.Drawing.Size(180, 20)
        Me.TransactionsDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TransactionsDate.Name = "TransactionsDate"
        Me.TransactionsDate.TabIndex = 127
        '
        'AutoloadDashTXT
        '
        Me.AutoloadDashTXT.Location = New System.Drawing.Point(6, 63)
        Me.AutoloadDashTXT.Size = New System.Drawing.Size(180, 20)
        Me.AutoloadDashTXT.Name = "AutoloadDashTXT"
        Me.AutoloadDashTXT.TabIndex = 128
        '
        'ComStockCalculationModeTextBox
        '
        Me.ComStockCalculationModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComStockCalculationMode", True))
        Me.ComStockCalculationModeTextBox.Location = New System.Drawing.Point(6, 415)
        Me.ComStockCalculationModeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComStockCalculationModeTextBox.Name = "ComStockCalculationModeTextBox"
        Me.ComStockCalculationModeTextBox.TabIndex = 129
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TrdtSelectTXT)
        Me.GroupBox10.Location = New System.Drawing.Point(1062, 270)
        Me.GroupBox10.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabIndex = 130
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "GroupBox10"
        Me.GroupBox10.Location = New System.Drawing.Point(-3000, -3000)
        '
        'TrdtSelectTXT
        '
        Me.TrdtSelectTXT.Location = New System.Drawing.Point(6, 19)
        Me.TrdtSelectTXT.Size = New System.Drawing.Size(180, 20)
        Me.TrdtSelectTXT.Name = "TrdtSelectTXT"
        Me.TrdtSelectTXT.TabIndex = 131
        '
        'ComTransactionQRcodeTextBox
        '
        Me.ComTransactionQRcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTransactionQRcode", True))
        Me.ComTransactionQRcodeTextBox.Location = New System.Drawing.Point(6, 437)
        Me.ComTransactionQRcodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComTransactionQRcodeTextBox.Name = "ComTransactionQRcodeTextBox"
        Me.ComTransactionQRcodeTextBox.TabIndex = 132
        '
        'ComBatchWiseCostingTextBox
        '
        Me.ComBatchWiseCostingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComBatchWiseCosting", True))
        Me.ComBatchWiseCostingTextBox.Location = New System.Drawing.Point(6, 459)
        Me.ComBatchWiseCostingTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ComBatchWiseCostingTextBox.Name = "ComBatchWiseCostingTextBox"
        Me.ComBatchWiseCostingTextBox.TabIndex = 133
        '
        'StartDate
        '
        Me.StartDate.Location = New System.Drawing.Point(6, 151)
        Me.StartDate.Size = New System.Drawing.Size(180, 20)
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StartDate.Name = "StartDate"
        Me.StartDate.TabIndex = 134
        '
        'EndDate
        '
        Me.EndDate.Location = New System.Drawing.Point(6, 173)
        Me.EndDate.Size = New System.Drawing.Size(180, 20)
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EndDate.Name = "EndDate"
        Me.EndDate.TabIndex = 135
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.DutyAndTaxesPostingTextBox)
        Me.GroupBox15.Controls.Add(Me.PermissionLBL)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Controls.Add(Me.CompBasicSettingsTextBox)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Controls.Add(Me.Uinterface)
        Me.GroupBox15.Controls.Add(Me.POSLogo)
        Me.GroupBox15.Controls.Add(Me.ShiftTXT)
        Me.GroupBox15.Controls.Add(Me.Label9)
        Me.GroupBox15.Controls.Add(Me.CompNHRATextBox)
        Me.GroupBox15.Controls.Add(Me.ZreportTextBox)
        Me.GroupBox15.Controls.Add(Me.CompKOTTextBox)
        Me.GroupBox15.Controls.Add(Me.Label10)
        Me.GroupBox15.Controls.Add(Me.CompolsoryTenderTxt)
        Me.GroupBox15.Controls.Add(Me.Label11)
        Me.GroupBox15.Controls.Add(Me.NorranixTxt)
        Me.GroupBox15.Location = New System.Drawing.Point(12, 480)
        Me.GroupBox15.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabIndex = 136
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "GroupBox15"
        Me.GroupBox15.Location = New System.Drawing.Point(-3000, -3000)
        '
        'DutyAndTaxesPostingTextBox
        '
        Me.DutyAndTaxesPostingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "DutyAndTaxesPosting", True))
        Me.DutyAndTaxesPostingTextBox.Location = New System.Drawing.Point(6, 19)
        Me.DutyAndTaxesPostingTextBox.Size = New System.Drawing.Size(180, 20)
        Me.DutyAndTaxesPostingTextBox.Name = "DutyAndTaxesPostingTextBox"
        Me.DutyAndTaxesPostingTextBox.TabIndex = 137
        '
        'PermissionLBL
        '
        Me.PermissionLBL.Location = New System.Drawing.Point(6, 41)
        Me.PermissionLBL.Size = New System.Drawing.Size(180, 20)
        Me.PermissionLBL.Name = "PermissionLBL"
        Me.PermissionLBL.TabIndex = 138
        Me.PermissionLBL.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 63)
        Me.Label20.Size = New System.Drawing.Size(180, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "Label20"
        '
        'CompBasicSettingsTextBox
        '
        Me.CompBasicSettingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompBasicSettings", True))
        Me.CompBasicSettingsTextBox.Location = New System.Drawing.Point(6, 85)
        Me.CompBasicSettingsTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CompBasicSettingsTextBox.Name = "CompBasicSettingsTextBox"
        Me.CompBasicSettingsTextBox.TabIndex = 140
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 107)
        Me.Label8.Size = New System.Drawing.Size(180, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 141
        Me.Label8.Text = "Label8"
        '
        'Uinterface
        '
        Me.Uinterface.Location = New System.Drawing.Point(6, 129)
        Me.Uinterface.Size = New System.Drawing.Size(180, 20)
        Me.Uinterface.Name = "Uinterface"
        Me.Uinterface.TabIndex = 142
        '
        'POSLogo
        '
        Me.POSLogo.Location = New System.Drawing.Point(6, 151)
        Me.POSLogo.Size = New System.Drawing.Size(60, 40)
        Me.POSLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.POSLogo.Name = "POSLogo"
        Me.POSLogo.TabIndex = 143
        '
        'ShiftTXT
        '
        Me.ShiftTXT.Location = New System.Drawing.Point(6, 173)
        Me.ShiftTXT.Size = New System.Drawing.Size(180, 20)
        Me.ShiftTXT.Name = "ShiftTXT"
        Me.ShiftTXT.TabIndex = 144
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 195)
        Me.Label9.Size = New System.Drawing.Size(180, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 145
        Me.Label9.Text = "Label9"
        '
        'CompNHRATextBox
        '
        Me.CompNHRATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompNHRA", True))
        Me.CompNHRATextBox.Location = New System.Drawing.Point(6, 217)
        Me.CompNHRATextBox.Size = New System.Drawing.Size(180, 20)
        Me.CompNHRATextBox.Name = "CompNHRATextBox"
        Me.CompNHRATextBox.TabIndex = 146
        '
        'ZreportTextBox
        '
        Me.ZreportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "Zreport", True))
        Me.ZreportTextBox.Location = New System.Drawing.Point(6, 239)
        Me.ZreportTextBox.Size = New System.Drawing.Size(180, 20)
        Me.ZreportTextBox.Name = "ZreportTextBox"
        Me.ZreportTextBox.TabIndex = 147
        '
        'CompKOTTextBox
        '
        Me.CompKOTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CompKOT", True))
        Me.CompKOTTextBox.Location = New System.Drawing.Point(6, 261)
        Me.CompKOTTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CompKOTTextBox.Name = "CompKOTTextBox"
        Me.CompKOTTextBox.TabIndex = 148
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 283)
        Me.Label10.Size = New System.Drawing.Size(180, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 149
        Me.Label10.Text = "Label10"
        '
        'CompolsoryTenderTxt
        '
        Me.CompolsoryTenderTxt.Location = New System.Drawing.Point(6, 305)
        Me.CompolsoryTenderTxt.Size = New System.Drawing.Size(180, 20)
        Me.CompolsoryTenderTxt.Name = "CompolsoryTenderTxt"
        Me.CompolsoryTenderTxt.TabIndex = 150
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 327)
        Me.Label11.Size = New System.Drawing.Size(180, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "Label11"
        '
        'NorranixTxt
        '
        Me.NorranixTxt.Location = New System.Drawing.Point(6, 349)
        Me.NorranixTxt.Size = New System.Drawing.Size(180, 20)
        Me.NorranixTxt.Name = "NorranixTxt"
        Me.NorranixTxt.TabIndex = 152
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.WScaleWeightFractionTextBox)
        Me.GroupBox16.Controls.Add(Me.WScaleRateDigitsTextBox)
        Me.GroupBox16.Controls.Add(Me.WScaleWeightDigitsTextBox)
        Me.GroupBox16.Controls.Add(Me.WScaleBarcodeDigitsTextBox)
        Me.GroupBox16.Controls.Add(Me.WScaleQtyIdendificationTextBox)
        Me.GroupBox16.Controls.Add(Me.WScaleWeightIdendificationTextBox)
        Me.GroupBox16.Controls.Add(Me.WeighingScaleStatusComboBox)
        Me.GroupBox16.Controls.Add(Me.Label12)
        Me.GroupBox16.Controls.Add(Me.CompolsoryShiftTxt)
        Me.GroupBox16.Location = New System.Drawing.Point(222, 480)
        Me.GroupBox16.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabIndex = 153
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "GroupBox16"
        Me.GroupBox16.Location = New System.Drawing.Point(-3000, -3000)
        '
        'WScaleWeightFractionTextBox
        '
        Me.WScaleWeightFractionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleWeightFraction", True))
        Me.WScaleWeightFractionTextBox.Location = New System.Drawing.Point(6, 19)
        Me.WScaleWeightFractionTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WScaleWeightFractionTextBox.Name = "WScaleWeightFractionTextBox"
        Me.WScaleWeightFractionTextBox.TabIndex = 154
        '
        'WScaleRateDigitsTextBox
        '
        Me.WScaleRateDigitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleRateDigits", True))
        Me.WScaleRateDigitsTextBox.Location = New System.Drawing.Point(6, 41)
        Me.WScaleRateDigitsTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WScaleRateDigitsTextBox.Name = "WScaleRateDigitsTextBox"
        Me.WScaleRateDigitsTextBox.TabIndex = 155
        '
        'WScaleWeightDigitsTextBox
        '
        Me.WScaleWeightDigitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleWeightDigits", True))
        Me.WScaleWeightDigitsTextBox.Location = New System.Drawing.Point(6, 63)
        Me.WScaleWeightDigitsTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WScaleWeightDigitsTextBox.Name = "WScaleWeightDigitsTextBox"
        Me.WScaleWeightDigitsTextBox.TabIndex = 156
        '
        'WScaleBarcodeDigitsTextBox
        '
        Me.WScaleBarcodeDigitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleBarcodeDigits", True))
        Me.WScaleBarcodeDigitsTextBox.Location = New System.Drawing.Point(6, 85)
        Me.WScaleBarcodeDigitsTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WScaleBarcodeDigitsTextBox.Name = "WScaleBarcodeDigitsTextBox"
        Me.WScaleBarcodeDigitsTextBox.TabIndex = 157
        '
        'WScaleQtyIdendificationTextBox
        '
        Me.WScaleQtyIdendificationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleQtyIdendification", True))
        Me.WScaleQtyIdendificationTextBox.Location = New System.Drawing.Point(6, 107)
        Me.WScaleQtyIdendificationTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WScaleQtyIdendificationTextBox.Name = "WScaleQtyIdendificationTextBox"
        Me.WScaleQtyIdendificationTextBox.TabIndex = 158
        '
        'WScaleWeightIdendificationTextBox
        '
        Me.WScaleWeightIdendificationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WScaleWeightIdendification", True))
        Me.WScaleWeightIdendificationTextBox.Location = New System.Drawing.Point(6, 129)
        Me.WScaleWeightIdendificationTextBox.Size = New System.Drawing.Size(180, 20)
        Me.WScaleWeightIdendificationTextBox.Name = "WScaleWeightIdendificationTextBox"
        Me.WScaleWeightIdendificationTextBox.TabIndex = 159
        '
        'WeighingScaleStatusComboBox
        '
        Me.WeighingScaleStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "WeighingScaleStatus", True))
        Me.WeighingScaleStatusComboBox.Location = New System.Drawing.Point(6, 151)
        Me.WeighingScaleStatusComboBox.Size = New System.Drawing.Size(180, 20)
        Me.WeighingScaleStatusComboBox.FormattingEnabled = True
        Me.WeighingScaleStatusComboBox.Name = "WeighingScaleStatusComboBox"
        Me.WeighingScaleStatusComboBox.TabIndex = 160
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 173)
        Me.Label12.Size = New System.Drawing.Size(180, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 161
        Me.Label12.Text = "Label12"
        '
        'CompolsoryShiftTxt
        '
        Me.CompolsoryShiftTxt.Location = New System.Drawing.Point(6, 195)
        Me.CompolsoryShiftTxt.Size = New System.Drawing.Size(180, 20)
        Me.CompolsoryShiftTxt.Name = "CompolsoryShiftTxt"
        Me.CompolsoryShiftTxt.TabIndex = 162
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.BankTranferIDorIBANTextBox)
        Me.GroupBox17.Controls.Add(Me.BankPaymetnQRPictureBox)
        Me.GroupBox17.Location = New System.Drawing.Point(432, 480)
        Me.GroupBox17.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabIndex = 163
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "GroupBox17"
        Me.GroupBox17.Location = New System.Drawing.Point(-3000, -3000)
        '
        'BankTranferIDorIBANTextBox
        '
        Me.BankTranferIDorIBANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "BankTranferIDorIBAN", True))
        Me.BankTranferIDorIBANTextBox.Location = New System.Drawing.Point(6, 19)
        Me.BankTranferIDorIBANTextBox.Size = New System.Drawing.Size(180, 20)
        Me.BankTranferIDorIBANTextBox.Name = "BankTranferIDorIBANTextBox"
        Me.BankTranferIDorIBANTextBox.TabIndex = 164
        '
        'BankPaymetnQRPictureBox
        '
        Me.BankPaymetnQRPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTBLBindingSource, "BankPaymetnQR", True) With {.FormattingEnabled = True})
        Me.BankPaymetnQRPictureBox.Location = New System.Drawing.Point(6, 41)
        Me.BankPaymetnQRPictureBox.Size = New System.Drawing.Size(60, 40)
        Me.BankPaymetnQRPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BankPaymetnQRPictureBox.Name = "BankPaymetnQRPictureBox"
        Me.BankPaymetnQRPictureBox.TabIndex = 165
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.BaseFolderTextBox)
        Me.GroupBox18.Controls.Add(Me.FTPPasswordTextBox)
        Me.GroupBox18.Controls.Add(Me.FTPUsernameTextBox)
        Me.GroupBox18.Controls.Add(Me.FTPHostTextBox)
        Me.GroupBox18.Controls.Add(Me.Label13)
        Me.GroupBox18.Controls.Add(Me.CompolsoryWIPTxt)
        Me.GroupBox18.Controls.Add(Me.ClientIDLBL)
        Me.GroupBox18.Controls.Add(Me.PaymentFileTBLDataGridView)
        Me.GroupBox18.Controls.Add(Me.PayMessageLBL)
        Me.GroupBox18.Location = New System.Drawing.Point(642, 480)
        Me.GroupBox18.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabIndex = 166
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "GroupBox18"
        Me.GroupBox18.Location = New System.Drawing.Point(-3000, -3000)
        '
        'BaseFolderTextBox
        '
        Me.BaseFolderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "BaseFolder", True))
        Me.BaseFolderTextBox.Location = New System.Drawing.Point(6, 19)
        Me.BaseFolderTextBox.Size = New System.Drawing.Size(180, 20)
        Me.BaseFolderTextBox.Name = "BaseFolderTextBox"
        Me.BaseFolderTextBox.TabIndex = 167
        '
        'FTPPasswordTextBox
        '
        Me.FTPPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPPassword", True))
        Me.FTPPasswordTextBox.Location = New System.Drawing.Point(6, 41)
        Me.FTPPasswordTextBox.Size = New System.Drawing.Size(180, 20)
        Me.FTPPasswordTextBox.Name = "FTPPasswordTextBox"
        Me.FTPPasswordTextBox.TabIndex = 168
        '
        'FTPUsernameTextBox
        '
        Me.FTPUsernameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPUsername", True))
        Me.FTPUsernameTextBox.Location = New System.Drawing.Point(6, 63)
        Me.FTPUsernameTextBox.Size = New System.Drawing.Size(180, 20)
        Me.FTPUsernameTextBox.Name = "FTPUsernameTextBox"
        Me.FTPUsernameTextBox.TabIndex = 169
        '
        'FTPHostTextBox
        '
        Me.FTPHostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FTP_TblBindingSource, "FTPHost", True))
        Me.FTPHostTextBox.Location = New System.Drawing.Point(6, 85)
        Me.FTPHostTextBox.Size = New System.Drawing.Size(180, 20)
        Me.FTPHostTextBox.Name = "FTPHostTextBox"
        Me.FTPHostTextBox.TabIndex = 170
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 107)
        Me.Label13.Size = New System.Drawing.Size(180, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 171
        Me.Label13.Text = "Label13"
        '
        'CompolsoryWIPTxt
        '
        Me.CompolsoryWIPTxt.Location = New System.Drawing.Point(6, 129)
        Me.CompolsoryWIPTxt.Size = New System.Drawing.Size(180, 20)
        Me.CompolsoryWIPTxt.Name = "CompolsoryWIPTxt"
        Me.CompolsoryWIPTxt.TabIndex = 172
        '
        'ClientIDLBL
        '
        Me.ClientIDLBL.Location = New System.Drawing.Point(6, 151)
        Me.ClientIDLBL.Size = New System.Drawing.Size(180, 20)
        Me.ClientIDLBL.Name = "ClientIDLBL"
        Me.ClientIDLBL.TabIndex = 173
        Me.ClientIDLBL.Text = ""
        '
        'PaymentFileTBLDataGridView
        '
        Me.PaymentFileTBLDataGridView.AllowUserToAddRows = False
        Me.PaymentFileTBLDataGridView.AutoGenerateColumns = False
        Me.PaymentFileTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PaymentFileTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65})
        Me.PaymentFileTBLDataGridView.DataSource = Me.PaymentFileTBLBindingSource
        Me.PaymentFileTBLDataGridView.Location = New System.Drawing.Point(6, 173)
        Me.PaymentFileTBLDataGridView.Size = New System.Drawing.Size(180, 150)
        Me.PaymentFileTBLDataGridView.Name = "PaymentFileTBLDataGridView"
        Me.PaymentFileTBLDataGridView.TabIndex = 174
        '
        'PayMessageLBL
        '
        Me.PayMessageLBL.Location = New System.Drawing.Point(6, 195)
        Me.PayMessageLBL.Size = New System.Drawing.Size(180, 20)
        Me.PayMessageLBL.Name = "PayMessageLBL"
        Me.PayMessageLBL.TabIndex = 175
        Me.PayMessageLBL.Text = ""
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.E_InvoiceIsEnableTextBox)
        Me.GroupBox19.Controls.Add(Me.InventoryLedgerPostingTextBox)
        Me.GroupBox19.Controls.Add(Me.PaymentVatIsEnableTextBox)
        Me.GroupBox19.Controls.Add(Me.CountryCodeTextBox)
        Me.GroupBox19.Controls.Add(Me.CityTextBox)
        Me.GroupBox19.Controls.Add(Me.RoomUnitTextBox)
        Me.GroupBox19.Controls.Add(Me.BuildingTextBox)
        Me.GroupBox19.Controls.Add(Me.BlockTextBox)
        Me.GroupBox19.Controls.Add(Me.StreetTextBox)
        Me.GroupBox19.Controls.Add(Me.CRIdentifierTextBox)
        Me.GroupBox19.Location = New System.Drawing.Point(852, 480)
        Me.GroupBox19.Size = New System.Drawing.Size(200, 200)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabIndex = 176
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "GroupBox19"
        Me.GroupBox19.Location = New System.Drawing.Point(-3000, -3000)
        '
        'InventoryLedgerPostingTextBox
        '
        Me.InventoryLedgerPostingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "InventoryLedgerPosting", True))
        Me.InventoryLedgerPostingTextBox.Location = New System.Drawing.Point(6, 41)
        Me.InventoryLedgerPostingTextBox.Size = New System.Drawing.Size(180, 20)
        Me.InventoryLedgerPostingTextBox.Name = "InventoryLedgerPostingTextBox"
        Me.InventoryLedgerPostingTextBox.TabIndex = 177
        '
        'PaymentVatIsEnableTextBox
        '
        Me.PaymentVatIsEnableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "PaymentVatIsEnable", True))
        Me.PaymentVatIsEnableTextBox.Location = New System.Drawing.Point(6, 63)
        Me.PaymentVatIsEnableTextBox.Size = New System.Drawing.Size(180, 20)
        Me.PaymentVatIsEnableTextBox.Name = "PaymentVatIsEnableTextBox"
        Me.PaymentVatIsEnableTextBox.TabIndex = 178
        '
        'CountryCodeTextBox
        '
        Me.CountryCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CountryCode", True))
        Me.CountryCodeTextBox.Location = New System.Drawing.Point(6, 85)
        Me.CountryCodeTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CountryCodeTextBox.Name = "CountryCodeTextBox"
        Me.CountryCodeTextBox.TabIndex = 179
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(6, 107)
        Me.CityTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.TabIndex = 180
        '
        'RoomUnitTextBox
        '
        Me.RoomUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "RoomUnit", True))
        Me.RoomUnitTextBox.Location = New System.Drawing.Point(6, 129)
        Me.RoomUnitTextBox.Size = New System.Drawing.Size(180, 20)
        Me.RoomUnitTextBox.Name = "RoomUnitTextBox"
        Me.RoomUnitTextBox.TabIndex = 181
        '
        'BuildingTextBox
        '
        Me.BuildingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "Building", True))
        Me.BuildingTextBox.Location = New System.Drawing.Point(6, 151)
        Me.BuildingTextBox.Size = New System.Drawing.Size(180, 20)
        Me.BuildingTextBox.Name = "BuildingTextBox"
        Me.BuildingTextBox.TabIndex = 182
        '
        'BlockTextBox
        '
        Me.BlockTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "Block", True))
        Me.BlockTextBox.Location = New System.Drawing.Point(6, 173)
        Me.BlockTextBox.Size = New System.Drawing.Size(180, 20)
        Me.BlockTextBox.Name = "BlockTextBox"
        Me.BlockTextBox.TabIndex = 183
        '
        'StreetTextBox
        '
        Me.StreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "Street", True))
        Me.StreetTextBox.Location = New System.Drawing.Point(6, 195)
        Me.StreetTextBox.Size = New System.Drawing.Size(180, 20)
        Me.StreetTextBox.Name = "StreetTextBox"
        Me.StreetTextBox.TabIndex = 184
        '
        'CRIdentifierTextBox
        '
        Me.CRIdentifierTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "CRIdentifier", True))
        Me.CRIdentifierTextBox.Location = New System.Drawing.Point(6, 217)
        Me.CRIdentifierTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CRIdentifierTextBox.Name = "CRIdentifierTextBox"
        Me.CRIdentifierTextBox.TabIndex = 185
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "PerUserName"
        Me.DataGridViewTextBoxColumn175.HeaderText = "PerUserName"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn193.HeaderText = "PVoucher"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "PView"
        Me.DataGridViewTextBoxColumn176.HeaderText = "PView"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "PNew"
        Me.DataGridViewTextBoxColumn177.HeaderText = "PNew"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "PEdit"
        Me.DataGridViewTextBoxColumn178.HeaderText = "PEdit"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "PDelete"
        Me.DataGridViewTextBoxColumn179.HeaderText = "PDelete"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "PViewPrevious"
        Me.DataGridViewTextBoxColumn180.HeaderText = "PViewPrevious"
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "PPrint"
        Me.DataGridViewTextBoxColumn181.HeaderText = "PPrint"
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "POptions"
        Me.DataGridViewTextBoxColumn182.HeaderText = "POptions"
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "PImport"
        Me.DataGridViewTextBoxColumn183.HeaderText = "PImport"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.DataPropertyName = "PAttach"
        Me.DataGridViewTextBoxColumn184.HeaderText = "PAttach"
        Me.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.DataPropertyName = "PExtraAcc"
        Me.DataGridViewTextBoxColumn185.HeaderText = "PExtraAcc"
        Me.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.DataPropertyName = "PShowProfit"
        Me.DataGridViewTextBoxColumn186.HeaderText = "PShowProfit"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn187.HeaderText = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "PDateEdit"
        Me.DataGridViewTextBoxColumn188.HeaderText = "PDateEdit"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn189.HeaderText = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn190.HeaderText = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn191.HeaderText = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn192.HeaderText = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedVoucherName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedVoucherType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedVoucherType"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LedBranch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedSNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedSNo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "LedLedgerName"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedDr"
        Me.DataGridViewTextBoxColumn9.HeaderText = "LedDr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedCr"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LedCr"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedGroup"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedGroup"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedUnder"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LedUnder"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedSettledAmt"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LedSettledAmt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LedBalanceAmt"
        Me.DataGridViewTextBoxColumn17.HeaderText = "LedBalanceAmt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedStatus"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedStatus"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedBank"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedBank"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LedChqNo"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LedChqDate"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LedReconDate"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LedReconStatus"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LedReconDescription"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "LedIdendify"
        Me.DataGridViewTextBoxColumn26.HeaderText = "LedIdendify"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Ledger2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Ledger2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SettledVoucher"
        Me.DataGridViewTextBoxColumn28.HeaderText = "SettledVoucher"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SettledVoucherNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "SettledVoucherNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn31.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn32.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn33.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn34.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn35.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn36.HeaderText = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "LedSinSno"
        Me.DataGridViewTextBoxColumn37.HeaderText = "LedSinSno"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn38.HeaderText = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn39.HeaderText = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn40.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn41.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn42.HeaderText = "LedSinNarration"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "LedSinAmount"
        Me.DataGridViewTextBoxColumn43.HeaderText = "LedSinAmount"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn44.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn45.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn46.HeaderText = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn47.HeaderText = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn48.HeaderText = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "LedSingParty"
        Me.DataGridViewTextBoxColumn49.HeaderText = "LedSingParty"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "LedSingTaxNo"
        Me.DataGridViewTextBoxColumn50.HeaderText = "LedSingTaxNo"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "LedSingGrandTotal"
        Me.DataGridViewTextBoxColumn51.HeaderText = "LedSingGrandTotal"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "LedSingTaxPer"
        Me.DataGridViewTextBoxColumn52.HeaderText = "LedSingTaxPer"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "LedSingTaxAmount"
        Me.DataGridViewTextBoxColumn53.HeaderText = "LedSingTaxAmount"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "ClientId"
        Me.DataGridViewTextBoxColumn55.HeaderText = "ClientId"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PyTitle"
        Me.DataGridViewTextBoxColumn56.HeaderText = "PyTitle"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "NotificationDate"
        Me.DataGridViewTextBoxColumn57.HeaderText = "NotificationDate"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "NotificationMessage"
        Me.DataGridViewTextBoxColumn58.HeaderText = "NotificationMessage"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "WarningDate"
        Me.DataGridViewTextBoxColumn59.HeaderText = "WarningDate"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "WarningMessage"
        Me.DataGridViewTextBoxColumn60.HeaderText = "WarningMessage"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "ExpiryDate"
        Me.DataGridViewTextBoxColumn61.HeaderText = "ExpiryDate"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ExpiryMessage"
        Me.DataGridViewTextBoxColumn62.HeaderText = "ExpiryMessage"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "PaymentStatus"
        Me.DataGridViewTextBoxColumn63.HeaderText = "PaymentStatus"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Notes"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "PendingAmount"
        Me.DataGridViewTextBoxColumn65.HeaderText = "PendingAmount"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.distseclbl)
        Me.Panel1.Controls.Add(Me.msglbl)
        Me.Panel1.Controls.Add(Me.PassLBL)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PackageLBL)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ServerLink)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.CompanyLbl)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.UserRollLbl)
        Me.Panel1.Controls.Add(Me.UsergroupLBL)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.UserLBL)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.branchlbl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 681)
        Me.Panel1.Size = New System.Drawing.Size(1366, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Branch :"
        '
        'branchlbl
        '
        Me.branchlbl.AutoSize = True
        Me.branchlbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.branchlbl.ForeColor = System.Drawing.Color.White
        Me.branchlbl.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.branchlbl.Name = "branchlbl"
        Me.branchlbl.TabIndex = 1
        Me.branchlbl.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "User :"
        '
        'UserLBL
        '
        Me.UserLBL.AutoSize = True
        Me.UserLBL.Dock = System.Windows.Forms.DockStyle.Left
        Me.UserLBL.ForeColor = System.Drawing.Color.White
        Me.UserLBL.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.UserLBL.Name = "UserLBL"
        Me.UserLBL.TabIndex = 3
        Me.UserLBL.Text = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Group :"
        '
        'UsergroupLBL
        '
        Me.UsergroupLBL.AutoSize = True
        Me.UsergroupLBL.Dock = System.Windows.Forms.DockStyle.Left
        Me.UsergroupLBL.ForeColor = System.Drawing.Color.White
        Me.UsergroupLBL.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.UsergroupLBL.Name = "UsergroupLBL"
        Me.UsergroupLBL.TabIndex = 5
        Me.UsergroupLBL.Text = ""
        '
        'UserRollLbl
        '
        Me.UserRollLbl.AutoSize = True
        Me.UserRollLbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.UserRollLbl.ForeColor = System.Drawing.Color.White
        Me.UserRollLbl.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.UserRollLbl.Name = "UserRollLbl"
        Me.UserRollLbl.TabIndex = 6
        Me.UserRollLbl.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Company :"
        '
        'CompanyLbl
        '
        Me.CompanyLbl.AutoSize = True
        Me.CompanyLbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.CompanyLbl.ForeColor = System.Drawing.Color.White
        Me.CompanyLbl.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.CompanyLbl.Name = "CompanyLbl"
        Me.CompanyLbl.TabIndex = 8
        Me.CompanyLbl.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Server :"
        '
        'ServerLink
        '
        Me.ServerLink.AutoSize = True
        Me.ServerLink.Dock = System.Windows.Forms.DockStyle.Left
        Me.ServerLink.ForeColor = System.Drawing.Color.White
        Me.ServerLink.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.ServerLink.Name = "ServerLink"
        Me.ServerLink.TabIndex = 10
        Me.ServerLink.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Package :"
        '
        'PackageLBL
        '
        Me.PackageLBL.AutoSize = True
        Me.PackageLBL.Dock = System.Windows.Forms.DockStyle.Left
        Me.PackageLBL.ForeColor = System.Drawing.Color.White
        Me.PackageLBL.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.PackageLBL.Name = "PackageLBL"
        Me.PackageLBL.TabIndex = 12
        Me.PackageLBL.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Padding = New System.Windows.Forms.Padding(12, 5, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Pass :"
        Me.Label3.Visible = False
        '
        'PassLBL
        '
        Me.PassLBL.AutoSize = True
        Me.PassLBL.Dock = System.Windows.Forms.DockStyle.Left
        Me.PassLBL.ForeColor = System.Drawing.Color.White
        Me.PassLBL.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.PassLBL.Name = "PassLBL"
        Me.PassLBL.TabIndex = 14
        Me.PassLBL.Text = ""
        Me.PassLBL.Visible = False
        '
        'msglbl
        '
        Me.msglbl.AutoSize = True
        Me.msglbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.msglbl.ForeColor = System.Drawing.Color.White
        Me.msglbl.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.msglbl.Name = "msglbl"
        Me.msglbl.TabIndex = 15
        Me.msglbl.Text = ""
        Me.msglbl.Visible = False
        '
        'distseclbl
        '
        Me.distseclbl.AutoSize = True
        Me.distseclbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.distseclbl.ForeColor = System.Drawing.Color.White
        Me.distseclbl.Padding = New System.Windows.Forms.Padding(2, 5, 0, 0)
        Me.distseclbl.Name = "distseclbl"
        Me.distseclbl.TabIndex = 16
        Me.distseclbl.Text = ""
        Me.distseclbl.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.dailysummarybtn)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.ZrptBtn)
        Me.Panel2.Controls.Add(Me.AccountsSummaryBtn)
        Me.Panel2.Controls.Add(Me.ShiftBtn)
        Me.Panel2.Controls.Add(Me.CashBtn)
        Me.Panel2.Controls.Add(Me.UpcomingCount)
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.AutoSize = True
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.Location = New System.Drawing.Point(0, 60)
        Me.Panel2.Size = New System.Drawing.Size(13, 330)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.TabIndex = 2
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(0, 0)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Size = New System.Drawing.Size(13, 28)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "i"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(0, 30)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Size = New System.Drawing.Size(13, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "L"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(0, 60)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Size = New System.Drawing.Size(13, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "S"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'dailysummarybtn
        '
        Me.dailysummarybtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dailysummarybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dailysummarybtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.dailysummarybtn.ForeColor = System.Drawing.Color.White
        Me.dailysummarybtn.Location = New System.Drawing.Point(0, 90)
        Me.dailysummarybtn.Margin = New System.Windows.Forms.Padding(0)
        Me.dailysummarybtn.Size = New System.Drawing.Size(13, 28)
        Me.dailysummarybtn.Name = "dailysummarybtn"
        Me.dailysummarybtn.TabIndex = 3
        Me.dailysummarybtn.Text = "D"
        Me.dailysummarybtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dailysummarybtn.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(0, 120)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Size = New System.Drawing.Size(13, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "C"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ZrptBtn
        '
        Me.ZrptBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ZrptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ZrptBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.ZrptBtn.ForeColor = System.Drawing.Color.White
        Me.ZrptBtn.Location = New System.Drawing.Point(0, 150)
        Me.ZrptBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.ZrptBtn.Size = New System.Drawing.Size(13, 28)
        Me.ZrptBtn.Name = "ZrptBtn"
        Me.ZrptBtn.TabIndex = 5
        Me.ZrptBtn.Text = "Z"
        Me.ZrptBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZrptBtn.UseVisualStyleBackColor = False
        '
        'AccountsSummaryBtn
        '
        Me.AccountsSummaryBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.AccountsSummaryBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccountsSummaryBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.AccountsSummaryBtn.ForeColor = System.Drawing.Color.White
        Me.AccountsSummaryBtn.Location = New System.Drawing.Point(0, 180)
        Me.AccountsSummaryBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.AccountsSummaryBtn.Size = New System.Drawing.Size(13, 28)
        Me.AccountsSummaryBtn.Name = "AccountsSummaryBtn"
        Me.AccountsSummaryBtn.TabIndex = 6
        Me.AccountsSummaryBtn.Text = "A"
        Me.AccountsSummaryBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountsSummaryBtn.UseVisualStyleBackColor = False
        '
        'ShiftBtn
        '
        Me.ShiftBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShiftBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.ShiftBtn.ForeColor = System.Drawing.Color.White
        Me.ShiftBtn.Location = New System.Drawing.Point(0, 210)
        Me.ShiftBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.ShiftBtn.Size = New System.Drawing.Size(13, 28)
        Me.ShiftBtn.Name = "ShiftBtn"
        Me.ShiftBtn.TabIndex = 7
        Me.ShiftBtn.Text = "S"
        Me.ShiftBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShiftBtn.UseVisualStyleBackColor = False
        '
        'CashBtn
        '
        Me.CashBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.CashBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CashBtn.ForeColor = System.Drawing.Color.White
        Me.CashBtn.Location = New System.Drawing.Point(0, 240)
        Me.CashBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.CashBtn.Size = New System.Drawing.Size(13, 28)
        Me.CashBtn.Name = "CashBtn"
        Me.CashBtn.TabIndex = 8
        Me.CashBtn.Text = "X"
        Me.CashBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CashBtn.UseVisualStyleBackColor = False
        '
        'UpcomingCount
        '
        Me.UpcomingCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.UpcomingCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpcomingCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.UpcomingCount.ForeColor = System.Drawing.Color.White
        Me.UpcomingCount.Location = New System.Drawing.Point(0, 270)
        Me.UpcomingCount.Margin = New System.Windows.Forms.Padding(0)
        Me.UpcomingCount.Size = New System.Drawing.Size(13, 28)
        Me.UpcomingCount.Name = "UpcomingCount"
        Me.UpcomingCount.TabIndex = 9
        Me.UpcomingCount.Text = "0"
        Me.UpcomingCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UpcomingCount.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(0, 300)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Size = New System.Drawing.Size(13, 28)
        Me.Button29.Name = "Button29"
        Me.Button29.TabIndex = 10
        Me.Button29.Text = ""
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        Me.Button29.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Panel3.Controls.Add(Me.SearchText2)
        Me.Panel3.Controls.Add(Me.serchbtn)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(20, 60)
        Me.Panel3.Size = New System.Drawing.Size(620, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 3
        Me.Panel3.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(4, 4)
        Me.Button1.Size = New System.Drawing.Size(110, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Stock Enquiry"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Anywhere Search", "Item Code Search", "Barcode Scan", "Tax Class / HSN Search", "Def Language Search", "Description Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(118, 7)
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(150, 21)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.TabIndex = 1
        '
        'SearchText2
        '
        Me.SearchText2.Location = New System.Drawing.Point(272, 7)
        Me.SearchText2.Size = New System.Drawing.Size(240, 20)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.TabIndex = 2
        '
        'serchbtn
        '
        Me.serchbtn.Location = New System.Drawing.Point(516, 4)
        Me.serchbtn.Size = New System.Drawing.Size(60, 26)
        Me.serchbtn.Name = "serchbtn"
        Me.serchbtn.TabIndex = 3
        Me.serchbtn.Text = "Search"
        Me.serchbtn.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(580, 4)
        Me.Button2.Size = New System.Drawing.Size(32, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SideMenuePannel
        '
        Me.SideMenuePannel.Controls.Add(Me.SideNavigationViewport)
        Me.SideMenuePannel.Controls.Add(Me.SideFooterPanel)
        Me.SideMenuePannel.Controls.Add(Me.SideHeaderPanel)
        Me.SideMenuePannel.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SideMenuePannel.Dock = System.Windows.Forms.DockStyle.Left
        Me.SideMenuePannel.Location = New System.Drawing.Point(0, 24)
        Me.SideMenuePannel.Size = New System.Drawing.Size(274, 657)
        Me.SideMenuePannel.Name = "SideMenuePannel"
        Me.SideMenuePannel.TabIndex = 4
        Me.SideMenuePannel.Visible = False
        '
        'SideHeaderPanel
        '
        Me.SideHeaderPanel.Controls.Add(Me.ClassicViewButton)
        Me.SideHeaderPanel.Controls.Add(Me.SideHomeButton)
        Me.SideHeaderPanel.Controls.Add(Me.SideToggleButton)
        Me.SideHeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideHeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.SideHeaderPanel.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SideHeaderPanel.Size = New System.Drawing.Size(274, 52)
        Me.SideHeaderPanel.Name = "SideHeaderPanel"
        Me.SideHeaderPanel.TabIndex = 0
        '
        'SideToggleButton
        '
        Me.SideToggleButton.FlatAppearance.BorderSize = 0
        Me.SideToggleButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideToggleButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideToggleButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideToggleButton.ForeColor = System.Drawing.Color.White
        Me.SideToggleButton.UseVisualStyleBackColor = False
        Me.SideToggleButton.BackColor = System.Drawing.Color.Transparent
        Me.SideToggleButton.AccessibleName = "Collapse sidebar"
        Me.SideToggleButton.Dock = System.Windows.Forms.DockStyle.Left
        Me.SideToggleButton.Size = New System.Drawing.Size(40, 40)
        Me.SideToggleButton.Name = "SideToggleButton"
        Me.SideToggleButton.TabIndex = 0
        Me.SideToggleButton.Text = "≡"
        '
        'SideHomeButton
        '
        Me.SideHomeButton.FlatAppearance.BorderSize = 0
        Me.SideHomeButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideHomeButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideHomeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideHomeButton.ForeColor = System.Drawing.Color.White
        Me.SideHomeButton.UseVisualStyleBackColor = False
        Me.SideHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.SideHomeButton.AccessibleName = "Home"
        Me.SideHomeButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.SideHomeButton.Size = New System.Drawing.Size(64, 40)
        Me.SideHomeButton.Name = "SideHomeButton"
        Me.SideHomeButton.TabIndex = 2
        Me.SideHomeButton.Text = "Home"
        '
        'ClassicViewButton
        '
        Me.ClassicViewButton.FlatAppearance.BorderSize = 0
        Me.ClassicViewButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.ClassicViewButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClassicViewButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClassicViewButton.ForeColor = System.Drawing.Color.White
        Me.ClassicViewButton.UseVisualStyleBackColor = False
        Me.ClassicViewButton.BackColor = System.Drawing.Color.Transparent
        Me.ClassicViewButton.AccessibleName = "Switch to classic view"
        Me.ClassicViewButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.ClassicViewButton.Size = New System.Drawing.Size(90, 40)
        Me.ClassicViewButton.Name = "ClassicViewButton"
        Me.ClassicViewButton.TabIndex = 1
        Me.ClassicViewButton.Text = "Classic"
        '
        'SideNavigationViewport
        '
        Me.SideNavigationViewport.Controls.Add(Me.SideNavigationPanel)
        Me.SideNavigationViewport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavigationViewport.Location = New System.Drawing.Point(0, 52)
        Me.SideNavigationViewport.Size = New System.Drawing.Size(274, 523)
        Me.SideNavigationViewport.Name = "SideNavigationViewport"
        Me.SideNavigationViewport.TabIndex = 1
        '
        'SideNavigationPanel
        '
        Me.SideNavigationPanel.Controls.Add(Me.SideSysarexStoreButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideRegistrationButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideSupportButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideAdministrationButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideAccountsButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideToolsButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideTAXButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideAnalysisButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideDashBoardButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideReportsButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideTransactionsButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideHeadCreationButton)
        Me.SideNavigationPanel.Controls.Add(Me.SideSettingsButton)
        Me.SideNavigationPanel.AutoSize = True
        Me.SideNavigationPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SideNavigationPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideNavigationPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.SideNavigationPanel.Location = New System.Drawing.Point(0, 0)
        Me.SideNavigationPanel.Size = New System.Drawing.Size(274, 611)
        Me.SideNavigationPanel.Name = "SideNavigationPanel"
        Me.SideNavigationPanel.TabIndex = 0
        '
        'SideSettingsButton
        '
        Me.SideSettingsButton.FlatAppearance.BorderSize = 0
        Me.SideSettingsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideSettingsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideSettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideSettingsButton.ForeColor = System.Drawing.Color.White
        Me.SideSettingsButton.UseVisualStyleBackColor = False
        Me.SideSettingsButton.BackColor = System.Drawing.Color.Transparent
        Me.SideSettingsButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideSettingsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideSettingsButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideSettingsButton.Size = New System.Drawing.Size(274, 47)
        Me.SideSettingsButton.Name = "SideSettingsButton"
        Me.SideSettingsButton.TabIndex = 0
        Me.SideSettingsButton.Tag = "SettingsToolStripMenuItem"
        Me.SideSettingsButton.Text = "Settings"
        Me.SideSettingsButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideSettingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideHeadCreationButton
        '
        Me.SideHeadCreationButton.FlatAppearance.BorderSize = 0
        Me.SideHeadCreationButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideHeadCreationButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideHeadCreationButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideHeadCreationButton.ForeColor = System.Drawing.Color.White
        Me.SideHeadCreationButton.UseVisualStyleBackColor = False
        Me.SideHeadCreationButton.BackColor = System.Drawing.Color.Transparent
        Me.SideHeadCreationButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideHeadCreationButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideHeadCreationButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideHeadCreationButton.Size = New System.Drawing.Size(274, 47)
        Me.SideHeadCreationButton.Name = "SideHeadCreationButton"
        Me.SideHeadCreationButton.TabIndex = 2
        Me.SideHeadCreationButton.Tag = "HeadCreationToolStripMenuItem"
        Me.SideHeadCreationButton.Text = "Head Creation"
        Me.SideHeadCreationButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideHeadCreationButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideTransactionsButton
        '
        Me.SideTransactionsButton.FlatAppearance.BorderSize = 0
        Me.SideTransactionsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideTransactionsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideTransactionsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideTransactionsButton.ForeColor = System.Drawing.Color.White
        Me.SideTransactionsButton.UseVisualStyleBackColor = False
        Me.SideTransactionsButton.BackColor = System.Drawing.Color.Transparent
        Me.SideTransactionsButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideTransactionsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideTransactionsButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideTransactionsButton.Size = New System.Drawing.Size(274, 47)
        Me.SideTransactionsButton.Name = "SideTransactionsButton"
        Me.SideTransactionsButton.TabIndex = 4
        Me.SideTransactionsButton.Tag = "TransactionsToolStripMenuItem"
        Me.SideTransactionsButton.Text = "Transactions"
        Me.SideTransactionsButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideTransactionsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideReportsButton
        '
        Me.SideReportsButton.FlatAppearance.BorderSize = 0
        Me.SideReportsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideReportsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideReportsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideReportsButton.ForeColor = System.Drawing.Color.White
        Me.SideReportsButton.UseVisualStyleBackColor = False
        Me.SideReportsButton.BackColor = System.Drawing.Color.Transparent
        Me.SideReportsButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideReportsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideReportsButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideReportsButton.Size = New System.Drawing.Size(274, 47)
        Me.SideReportsButton.Name = "SideReportsButton"
        Me.SideReportsButton.TabIndex = 6
        Me.SideReportsButton.Tag = "ReportsToolStripMenuItem"
        Me.SideReportsButton.Text = "Reports"
        Me.SideReportsButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideReportsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideDashBoardButton
        '
        Me.SideDashBoardButton.FlatAppearance.BorderSize = 0
        Me.SideDashBoardButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideDashBoardButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideDashBoardButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideDashBoardButton.ForeColor = System.Drawing.Color.White
        Me.SideDashBoardButton.UseVisualStyleBackColor = False
        Me.SideDashBoardButton.BackColor = System.Drawing.Color.Transparent
        Me.SideDashBoardButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideDashBoardButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideDashBoardButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideDashBoardButton.Size = New System.Drawing.Size(274, 47)
        Me.SideDashBoardButton.Name = "SideDashBoardButton"
        Me.SideDashBoardButton.TabIndex = 8
        Me.SideDashBoardButton.Tag = "DashBoardToolStripMenuItem"
        Me.SideDashBoardButton.Text = "DashBoard"
        Me.SideDashBoardButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideDashBoardButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideAnalysisButton
        '
        Me.SideAnalysisButton.FlatAppearance.BorderSize = 0
        Me.SideAnalysisButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideAnalysisButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideAnalysisButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideAnalysisButton.ForeColor = System.Drawing.Color.White
        Me.SideAnalysisButton.UseVisualStyleBackColor = False
        Me.SideAnalysisButton.BackColor = System.Drawing.Color.Transparent
        Me.SideAnalysisButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideAnalysisButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideAnalysisButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideAnalysisButton.Size = New System.Drawing.Size(274, 47)
        Me.SideAnalysisButton.Name = "SideAnalysisButton"
        Me.SideAnalysisButton.TabIndex = 10
        Me.SideAnalysisButton.Tag = "AnalysisToolStripMenuItem"
        Me.SideAnalysisButton.Text = "Analysis"
        Me.SideAnalysisButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideAnalysisButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideTAXButton
        '
        Me.SideTAXButton.FlatAppearance.BorderSize = 0
        Me.SideTAXButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideTAXButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideTAXButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideTAXButton.ForeColor = System.Drawing.Color.White
        Me.SideTAXButton.UseVisualStyleBackColor = False
        Me.SideTAXButton.BackColor = System.Drawing.Color.Transparent
        Me.SideTAXButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideTAXButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideTAXButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideTAXButton.Size = New System.Drawing.Size(274, 47)
        Me.SideTAXButton.Name = "SideTAXButton"
        Me.SideTAXButton.TabIndex = 12
        Me.SideTAXButton.Tag = "TAXToolStripMenuItem"
        Me.SideTAXButton.Text = "TAX"
        Me.SideTAXButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideTAXButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideToolsButton
        '
        Me.SideToolsButton.FlatAppearance.BorderSize = 0
        Me.SideToolsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideToolsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideToolsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideToolsButton.ForeColor = System.Drawing.Color.White
        Me.SideToolsButton.UseVisualStyleBackColor = False
        Me.SideToolsButton.BackColor = System.Drawing.Color.Transparent
        Me.SideToolsButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideToolsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideToolsButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideToolsButton.Size = New System.Drawing.Size(274, 47)
        Me.SideToolsButton.Name = "SideToolsButton"
        Me.SideToolsButton.TabIndex = 14
        Me.SideToolsButton.Tag = "ToolsToolStripMenuItem"
        Me.SideToolsButton.Text = "Tools"
        Me.SideToolsButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideToolsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideAccountsButton
        '
        Me.SideAccountsButton.FlatAppearance.BorderSize = 0
        Me.SideAccountsButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideAccountsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideAccountsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideAccountsButton.ForeColor = System.Drawing.Color.White
        Me.SideAccountsButton.UseVisualStyleBackColor = False
        Me.SideAccountsButton.BackColor = System.Drawing.Color.Transparent
        Me.SideAccountsButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideAccountsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideAccountsButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideAccountsButton.Size = New System.Drawing.Size(274, 47)
        Me.SideAccountsButton.Name = "SideAccountsButton"
        Me.SideAccountsButton.TabIndex = 16
        Me.SideAccountsButton.Tag = "AccountsToolStripMenuItem"
        Me.SideAccountsButton.Text = "Accounts"
        Me.SideAccountsButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideAccountsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideAdministrationButton
        '
        Me.SideAdministrationButton.FlatAppearance.BorderSize = 0
        Me.SideAdministrationButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideAdministrationButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideAdministrationButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideAdministrationButton.ForeColor = System.Drawing.Color.White
        Me.SideAdministrationButton.UseVisualStyleBackColor = False
        Me.SideAdministrationButton.BackColor = System.Drawing.Color.Transparent
        Me.SideAdministrationButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideAdministrationButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideAdministrationButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideAdministrationButton.Size = New System.Drawing.Size(274, 47)
        Me.SideAdministrationButton.Name = "SideAdministrationButton"
        Me.SideAdministrationButton.TabIndex = 18
        Me.SideAdministrationButton.Tag = "AdministrationToolStripMenuItem"
        Me.SideAdministrationButton.Text = "Administration"
        Me.SideAdministrationButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideAdministrationButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideSupportButton
        '
        Me.SideSupportButton.FlatAppearance.BorderSize = 0
        Me.SideSupportButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideSupportButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideSupportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideSupportButton.ForeColor = System.Drawing.Color.White
        Me.SideSupportButton.UseVisualStyleBackColor = False
        Me.SideSupportButton.BackColor = System.Drawing.Color.Transparent
        Me.SideSupportButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideSupportButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideSupportButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideSupportButton.Size = New System.Drawing.Size(274, 47)
        Me.SideSupportButton.Name = "SideSupportButton"
        Me.SideSupportButton.TabIndex = 20
        Me.SideSupportButton.Tag = "SupportToolStripMenuItem"
        Me.SideSupportButton.Text = "Support"
        Me.SideSupportButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideSupportButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideRegistrationButton
        '
        Me.SideRegistrationButton.FlatAppearance.BorderSize = 0
        Me.SideRegistrationButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideRegistrationButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideRegistrationButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideRegistrationButton.ForeColor = System.Drawing.Color.White
        Me.SideRegistrationButton.UseVisualStyleBackColor = False
        Me.SideRegistrationButton.BackColor = System.Drawing.Color.Transparent
        Me.SideRegistrationButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideRegistrationButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideRegistrationButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideRegistrationButton.Size = New System.Drawing.Size(274, 47)
        Me.SideRegistrationButton.Name = "SideRegistrationButton"
        Me.SideRegistrationButton.TabIndex = 22
        Me.SideRegistrationButton.Tag = "RegistrationToolStripMenuItem"
        Me.SideRegistrationButton.Text = "Registration"
        Me.SideRegistrationButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideRegistrationButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideSysarexStoreButton
        '
        Me.SideSysarexStoreButton.FlatAppearance.BorderSize = 0
        Me.SideSysarexStoreButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideSysarexStoreButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideSysarexStoreButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideSysarexStoreButton.ForeColor = System.Drawing.Color.White
        Me.SideSysarexStoreButton.UseVisualStyleBackColor = False
        Me.SideSysarexStoreButton.BackColor = System.Drawing.Color.Transparent
        Me.SideSysarexStoreButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideSysarexStoreButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideSysarexStoreButton.Padding = New System.Windows.Forms.Padding(14, 0, 8, 0)
        Me.SideSysarexStoreButton.Size = New System.Drawing.Size(274, 47)
        Me.SideSysarexStoreButton.Name = "SideSysarexStoreButton"
        Me.SideSysarexStoreButton.TabIndex = 24
        Me.SideSysarexStoreButton.Tag = "SysarexStoreToolStripMenuItem"
        Me.SideSysarexStoreButton.Text = "Sysarex Store"
        Me.SideSysarexStoreButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SideSysarexStoreButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SideFooterPanel
        '
        Me.SideFooterPanel.Controls.Add(Me.SideLogoutRow)
        Me.SideFooterPanel.Controls.Add(Me.SideSwitchButton)
        Me.SideFooterPanel.Controls.Add(Me.SideFooterRule)
        Me.SideFooterPanel.AutoSize = True
        Me.SideFooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SideFooterPanel.Location = New System.Drawing.Point(0, 575)
        Me.SideFooterPanel.Size = New System.Drawing.Size(274, 82)
        Me.SideFooterPanel.Name = "SideFooterPanel"
        Me.SideFooterPanel.TabIndex = 2
        '
        'SideFooterRule
        '
        Me.SideFooterRule.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideFooterRule.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideFooterRule.Size = New System.Drawing.Size(274, 2)
        Me.SideFooterRule.Name = "SideFooterRule"
        Me.SideFooterRule.TabIndex = 0
        '
        'SideSwitchButton
        '
        Me.SideSwitchButton.FlatAppearance.BorderSize = 0
        Me.SideSwitchButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideSwitchButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideSwitchButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideSwitchButton.ForeColor = System.Drawing.Color.White
        Me.SideSwitchButton.UseVisualStyleBackColor = False
        Me.SideSwitchButton.BackColor = System.Drawing.Color.Transparent
        Me.SideSwitchButton.AccessibleName = "Switch user"
        Me.SideSwitchButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideSwitchButton.Size = New System.Drawing.Size(274, 40)
        Me.SideSwitchButton.Name = "SideSwitchButton"
        Me.SideSwitchButton.TabIndex = 1
        Me.SideSwitchButton.Text = "Switch user"
        Me.SideSwitchButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SideLogoutRow
        '
        Me.SideLogoutRow.Controls.Add(Me.SideLogoutButton)
        Me.SideLogoutRow.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideLogoutRow.Size = New System.Drawing.Size(274, 40)
        Me.SideLogoutRow.Name = "SideLogoutRow"
        Me.SideLogoutRow.TabIndex = 2
        '
        'SideLogoutButton
        '
        Me.SideLogoutButton.FlatAppearance.BorderSize = 0
        Me.SideLogoutButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.SideLogoutButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.SideLogoutButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideLogoutButton.ForeColor = System.Drawing.Color.White
        Me.SideLogoutButton.UseVisualStyleBackColor = False
        Me.SideLogoutButton.BackColor = System.Drawing.Color.Transparent
        Me.SideLogoutButton.AccessibleName = "Log out"
        Me.SideLogoutButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideLogoutButton.Size = New System.Drawing.Size(274, 40)
        Me.SideLogoutButton.Name = "SideLogoutButton"
        Me.SideLogoutButton.TabIndex = 0
        Me.SideLogoutButton.Text = "Log out"
        Me.SideLogoutButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MdiMainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1366, 705)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.SideMenuePannel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MdiMainFrm"
        Me.Text = "DordaFen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PaymentFileTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FTP_TblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataEntryUpdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PaymentFileTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SideMenuePannel.ResumeLayout(False)
        Me.SideMenuePannel.PerformLayout()
        Me.SideFooterPanel.ResumeLayout(False)
        Me.SideFooterPanel.PerformLayout()
        Me.SideLogoutRow.ResumeLayout(False)
        Me.SideLogoutRow.PerformLayout()
        Me.SideNavigationPanel.ResumeLayout(False)
        Me.SideNavigationPanel.PerformLayout()
        Me.SideNavigationViewport.ResumeLayout(False)
        Me.SideNavigationViewport.PerformLayout()
        Me.SideHeaderPanel.ResumeLayout(False)
        Me.SideHeaderPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
