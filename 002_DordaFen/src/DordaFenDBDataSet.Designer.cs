#pragma warning disable 1591

namespace DordaFen {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("DordaFenDBDataSet")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class DordaFenDBDataSet : global::System.Data.DataSet {
        
        private AccountGroupHeadDataTable tableAccountGroupHead;
        
        private AccountUndersTblDataTable tableAccountUndersTbl;
        
        private AccTBtblDataTable tableAccTBtbl;
        
        private AreaPartyTBLDataTable tableAreaPartyTBL;
        
        private AttachDocTblDataTable tableAttachDocTbl;
        
        private BatchHeadDataTable tableBatchHead;
        
        private BranchHeadTblDataTable tableBranchHeadTbl;
        
        private BudgetAssignDataTable tableBudgetAssign;
        
        private BudgetMainDataTable tableBudgetMain;
        
        private BVSettleDataTable tableBVSettle;
        
        private CategoryHeadDataTable tableCategoryHead;
        
        private CompanyTBLDataTable tableCompanyTBL;
        
        private CusTAndCDataTable tableCusTAndC;
        
        private DBverTBLDataTable tableDBverTBL;
        
        private ERGDataTable tableERG;
        
        private ItemDescriptionDataTable tableItemDescription;
        
        private ItemGroupTblDataTable tableItemGroupTbl;
        
        private ItemHeadTblDataTable tableItemHeadTbl;
        
        private LedgerHeadTblDataTable tableLedgerHeadTbl;
        
        private LedgerMainTBLDataTable tableLedgerMainTBL;
        
        private LedgerVoucherTBLDataTable tableLedgerVoucherTBL;
        
        private ManufacturerTblDataTable tableManufacturerTbl;
        
        private NotesTBLDataTable tableNotesTBL;
        
        private PayRollDataTable tablePayRoll;
        
        private ProjectHeadDataTable tableProjectHead;
        
        private RackHeadTblDataTable tableRackHeadTbl;
        
        private ReminderDataTable tableReminder;
        
        private ReportTittleDataTable tableReportTittle;
        
        private StockLocationHeadDataTable tableStockLocationHead;
        
        private TaxHeadTblDataTable tableTaxHeadTbl;
        
        private TransactionSingleTBLDataTable tableTransactionSingleTBL;
        
        private TransactionsTBLDataTable tableTransactionsTBL;
        
        private TransactioRpdWidthDataTable tableTransactioRpdWidth;
        
        private UnitConvertionHeadDataTable tableUnitConvertionHead;
        
        private UnitTblDataTable tableUnitTbl;
        
        private UserAcc2DataTable tableUserAcc2;
        
        private UsrPrmissDataTable tableUsrPrmiss;
        
        private VoucherSettingTBLDataTable tableVoucherSettingTBL;
        
        private DataEntryUpdDataTable tableDataEntryUpd;
        
        private SMSSettingsTBLDataTable tableSMSSettingsTBL;
        
        private SMSStoreTBLDataTable tableSMSStoreTBL;
        
        private TaxCategoryHeadDataTable tableTaxCategoryHead;
        
        private CurrencyHeadDataTable tableCurrencyHead;
        
        private ActivityMonitor2DataTable tableActivityMonitor2;
        
        private ProfitMarginTBLDataTable tableProfitMarginTBL;
        
        private BarcodeImageTblDataTable tableBarcodeImageTbl;
        
        private CountryListTBLDataTable tableCountryListTBL;
        
        private StateListTBLDataTable tableStateListTBL;
        
        private SerialsTBLDataTable tableSerialsTBL;
        
        private ItemHeadSettingsDataTable tableItemHeadSettings;
        
        private SerialsLedTBLDataTable tableSerialsLedTBL;
        
        private ProjectItemHeadDataTable tableProjectItemHead;
        
        private TaxSummaryTBLDataTable tableTaxSummaryTBL;
        
        private SMSTemplateTBLDataTable tableSMSTemplateTBL;
        
        private VoucherNamesTBLDataTable tableVoucherNamesTBL;
        
        private SectionsTBLDataTable tableSectionsTBL;
        
        private ProjectLabelsTBLDataTable tableProjectLabelsTBL;
        
        private CounterClossingDataTable tableCounterClossing;
        
        private CounterTrSummaryDataTable tableCounterTrSummary;
        
        private CounterUserLoginDataTable tableCounterUserLogin;
        
        private LedgerAllMainDataTable tableLedgerAllMain;
        
        private VCRefHeadDataTable tableVCRefHead;
        
        private CLTraItmRptDataTable tableCLTraItmRpt;
        
        private CLTraSingleRptDataTable tableCLTraSingleRpt;
        
        private StkRptWidthRpDataTable tableStkRptWidthRp;
        
        private PartyDataDataTable tablePartyData;
        
        private SummarisedTraItmRptDataTable tableSummarisedTraItmRpt;
        
        private SummariseSingleRptDataTable tableSummariseSingleRpt;
        
        private OrderMgmtDataTable tableOrderMgmt;
        
        private PandLAccountDataTable tablePandLAccount;
        
        private TradingAccountDataTable tableTradingAccount;
        
        private PhysicalInventoryRegisterDataTable tablePhysicalInventoryRegister;
        
        private BalanceSheetAssetsDataTable tableBalanceSheetAssets;
        
        private BalanceSheetLiabilitiesDataTable tableBalanceSheetLiabilities;
        
        private MOPSummaryDataTable tableMOPSummary;
        
        private MOPBankSummaryDataTable tableMOPBankSummary;
        
        private MOPCreditSummaryDataTable tableMOPCreditSummary;
        
        private MOPEmployeeSummaryDataTable tableMOPEmployeeSummary;
        
        private MOPUserSummaryDataTable tableMOPUserSummary;
        
        private ZPOSReportDataTable tableZPOSReport;
        
        private AlternativeItemsDataTable tableAlternativeItems;
        
        private InquiryListTblDataTable tableInquiryListTbl;
        
        private InquiryStatusTblDataTable tableInquiryStatusTbl;
        
        private ItemAddonsDataTable tableItemAddons;
        
        private BatchAutoGenDataTable tableBatchAutoGen;
        
        private KOTStatusTBLDataTable tableKOTStatusTBL;
        
        private PRAttendanceTBLDataTable tablePRAttendanceTBL;
        
        private PREmployeeTBLDataTable tablePREmployeeTBL;
        
        private StockOrderRequestDataTable tableStockOrderRequest;
        
        private DaySummaryCategoryDataTable tableDaySummaryCategory;
        
        private DaySummaryItemDataTable tableDaySummaryItem;
        
        private ChartOfAccountsDataTable tableChartOfAccounts;
        
        private ShiftsDataTable tableShifts;
        
        private OrderTBLDataTable tableOrderTBL;
        
        private YearEndBalanceTBLDataTable tableYearEndBalanceTBL;
        
        private FinancialYearTBLDataTable tableFinancialYearTBL;
        
        private FTP_TblDataTable tableFTP_Tbl;
        
        private WIPStagesDataTable tableWIPStages;
        
        private PandLVerticalTBLDataTable tablePandLVerticalTBL;
        
        private ShiftTenderTblDataTable tableShiftTenderTbl;
        
        private WIPCategoryHeadDataTable tableWIPCategoryHead;
        
        private BalanceSheetVerticalTBLDataTable tableBalanceSheetVerticalTBL;
        
        private AMCTBLDataTable tableAMCTBL;
        
        private PaymentFileTBLDataTable tablePaymentFileTBL;
        
        private global::System.Data.SchemaSerializationMode _schemaSerializationMode;
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        public DordaFenDBDataSet() {
            this._schemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            this.BeginInit();
            this.InitClass();
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler1 = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler1;
            base.Relations.CollectionChanged += schemaChangedHandler1;
            this.EndInit();
        }
    }
}

#pragma warning restore 1591
