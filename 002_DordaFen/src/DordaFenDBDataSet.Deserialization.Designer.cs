namespace DordaFen {
    
    
    public partial class DordaFenDBDataSet : global::System.Data.DataSet {

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        protected DordaFenDBDataSet(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : 
                base(info, context, false) {
            this._schemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            if ((this.IsBinarySerialized(info, context) == true)) {
                this.InitVars(false);
                System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler1 = new System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
                this.Tables.CollectionChanged += schemaChangedHandler1;
                this.Relations.CollectionChanged += schemaChangedHandler1;
            }
            else {
                string strSchema = ((string)(info.GetValue("XmlSchema", typeof(string))));
                if ((this.DetermineSchemaSerializationMode(info, context) == global::System.Data.SchemaSerializationMode.IncludeSchema)) {
                    global::System.Data.DataSet ds = new global::System.Data.DataSet();
                    ds.ReadXmlSchema(new global::System.Xml.XmlTextReader(new global::System.IO.StringReader(strSchema)));
                    if ((ds.Tables["AccountGroupHead"] != null)) {
                        base.Tables.Add(new AccountGroupHeadDataTable(ds.Tables["AccountGroupHead"]));
                    }
                    if ((ds.Tables["AccountUndersTbl"] != null)) {
                        base.Tables.Add(new AccountUndersTblDataTable(ds.Tables["AccountUndersTbl"]));
                    }
                    if ((ds.Tables["AccTBtbl"] != null)) {
                        base.Tables.Add(new AccTBtblDataTable(ds.Tables["AccTBtbl"]));
                    }
                    if ((ds.Tables["AreaPartyTBL"] != null)) {
                        base.Tables.Add(new AreaPartyTBLDataTable(ds.Tables["AreaPartyTBL"]));
                    }
                    if ((ds.Tables["AttachDocTbl"] != null)) {
                        base.Tables.Add(new AttachDocTblDataTable(ds.Tables["AttachDocTbl"]));
                    }
                    if ((ds.Tables["BatchHead"] != null)) {
                        base.Tables.Add(new BatchHeadDataTable(ds.Tables["BatchHead"]));
                    }
                    if ((ds.Tables["BranchHeadTbl"] != null)) {
                        base.Tables.Add(new BranchHeadTblDataTable(ds.Tables["BranchHeadTbl"]));
                    }
                    if ((ds.Tables["BudgetAssign"] != null)) {
                        base.Tables.Add(new BudgetAssignDataTable(ds.Tables["BudgetAssign"]));
                    }
                    if ((ds.Tables["BudgetMain"] != null)) {
                        base.Tables.Add(new BudgetMainDataTable(ds.Tables["BudgetMain"]));
                    }
                    if ((ds.Tables["BVSettle"] != null)) {
                        base.Tables.Add(new BVSettleDataTable(ds.Tables["BVSettle"]));
                    }
                    if ((ds.Tables["CategoryHead"] != null)) {
                        base.Tables.Add(new CategoryHeadDataTable(ds.Tables["CategoryHead"]));
                    }
                    if ((ds.Tables["CompanyTBL"] != null)) {
                        base.Tables.Add(new CompanyTBLDataTable(ds.Tables["CompanyTBL"]));
                    }
                    if ((ds.Tables["CusTAndC"] != null)) {
                        base.Tables.Add(new CusTAndCDataTable(ds.Tables["CusTAndC"]));
                    }
                    if ((ds.Tables["DBverTBL"] != null)) {
                        base.Tables.Add(new DBverTBLDataTable(ds.Tables["DBverTBL"]));
                    }
                    if ((ds.Tables["ERG"] != null)) {
                        base.Tables.Add(new ERGDataTable(ds.Tables["ERG"]));
                    }
                    if ((ds.Tables["ItemDescription"] != null)) {
                        base.Tables.Add(new ItemDescriptionDataTable(ds.Tables["ItemDescription"]));
                    }
                    if ((ds.Tables["ItemGroupTbl"] != null)) {
                        base.Tables.Add(new ItemGroupTblDataTable(ds.Tables["ItemGroupTbl"]));
                    }
                    if ((ds.Tables["ItemHeadTbl"] != null)) {
                        base.Tables.Add(new ItemHeadTblDataTable(ds.Tables["ItemHeadTbl"]));
                    }
                    if ((ds.Tables["LedgerHeadTbl"] != null)) {
                        base.Tables.Add(new LedgerHeadTblDataTable(ds.Tables["LedgerHeadTbl"]));
                    }
                    if ((ds.Tables["LedgerMainTBL"] != null)) {
                        base.Tables.Add(new LedgerMainTBLDataTable(ds.Tables["LedgerMainTBL"]));
                    }
                    if ((ds.Tables["LedgerVoucherTBL"] != null)) {
                        base.Tables.Add(new LedgerVoucherTBLDataTable(ds.Tables["LedgerVoucherTBL"]));
                    }
                    if ((ds.Tables["ManufacturerTbl"] != null)) {
                        base.Tables.Add(new ManufacturerTblDataTable(ds.Tables["ManufacturerTbl"]));
                    }
                    if ((ds.Tables["NotesTBL"] != null)) {
                        base.Tables.Add(new NotesTBLDataTable(ds.Tables["NotesTBL"]));
                    }
                    if ((ds.Tables["PayRoll"] != null)) {
                        base.Tables.Add(new PayRollDataTable(ds.Tables["PayRoll"]));
                    }
                    if ((ds.Tables["ProjectHead"] != null)) {
                        base.Tables.Add(new ProjectHeadDataTable(ds.Tables["ProjectHead"]));
                    }
                    if ((ds.Tables["RackHeadTbl"] != null)) {
                        base.Tables.Add(new RackHeadTblDataTable(ds.Tables["RackHeadTbl"]));
                    }
                    if ((ds.Tables["Reminder"] != null)) {
                        base.Tables.Add(new ReminderDataTable(ds.Tables["Reminder"]));
                    }
                    if ((ds.Tables["ReportTittle"] != null)) {
                        base.Tables.Add(new ReportTittleDataTable(ds.Tables["ReportTittle"]));
                    }
                    if ((ds.Tables["StockLocationHead"] != null)) {
                        base.Tables.Add(new StockLocationHeadDataTable(ds.Tables["StockLocationHead"]));
                    }
                    if ((ds.Tables["TaxHeadTbl"] != null)) {
                        base.Tables.Add(new TaxHeadTblDataTable(ds.Tables["TaxHeadTbl"]));
                    }
                    if ((ds.Tables["TransactionSingleTBL"] != null)) {
                        base.Tables.Add(new TransactionSingleTBLDataTable(ds.Tables["TransactionSingleTBL"]));
                    }
                    if ((ds.Tables["TransactionsTBL"] != null)) {
                        base.Tables.Add(new TransactionsTBLDataTable(ds.Tables["TransactionsTBL"]));
                    }
                    if ((ds.Tables["TransactioRpdWidth"] != null)) {
                        base.Tables.Add(new TransactioRpdWidthDataTable(ds.Tables["TransactioRpdWidth"]));
                    }
                    if ((ds.Tables["UnitConvertionHead"] != null)) {
                        base.Tables.Add(new UnitConvertionHeadDataTable(ds.Tables["UnitConvertionHead"]));
                    }
                    if ((ds.Tables["UnitTbl"] != null)) {
                        base.Tables.Add(new UnitTblDataTable(ds.Tables["UnitTbl"]));
                    }
                    if ((ds.Tables["UserAcc2"] != null)) {
                        base.Tables.Add(new UserAcc2DataTable(ds.Tables["UserAcc2"]));
                    }
                    if ((ds.Tables["UsrPrmiss"] != null)) {
                        base.Tables.Add(new UsrPrmissDataTable(ds.Tables["UsrPrmiss"]));
                    }
                    if ((ds.Tables["VoucherSettingTBL"] != null)) {
                        base.Tables.Add(new VoucherSettingTBLDataTable(ds.Tables["VoucherSettingTBL"]));
                    }
                    if ((ds.Tables["DataEntryUpd"] != null)) {
                        base.Tables.Add(new DataEntryUpdDataTable(ds.Tables["DataEntryUpd"]));
                    }
                    if ((ds.Tables["SMSSettingsTBL"] != null)) {
                        base.Tables.Add(new SMSSettingsTBLDataTable(ds.Tables["SMSSettingsTBL"]));
                    }
                    if ((ds.Tables["SMSStoreTBL"] != null)) {
                        base.Tables.Add(new SMSStoreTBLDataTable(ds.Tables["SMSStoreTBL"]));
                    }
                    if ((ds.Tables["TaxCategoryHead"] != null)) {
                        base.Tables.Add(new TaxCategoryHeadDataTable(ds.Tables["TaxCategoryHead"]));
                    }
                    if ((ds.Tables["CurrencyHead"] != null)) {
                        base.Tables.Add(new CurrencyHeadDataTable(ds.Tables["CurrencyHead"]));
                    }
                    if ((ds.Tables["ActivityMonitor2"] != null)) {
                        base.Tables.Add(new ActivityMonitor2DataTable(ds.Tables["ActivityMonitor2"]));
                    }
                    if ((ds.Tables["ProfitMarginTBL"] != null)) {
                        base.Tables.Add(new ProfitMarginTBLDataTable(ds.Tables["ProfitMarginTBL"]));
                    }
                    if ((ds.Tables["BarcodeImageTbl"] != null)) {
                        base.Tables.Add(new BarcodeImageTblDataTable(ds.Tables["BarcodeImageTbl"]));
                    }
                    if ((ds.Tables["CountryListTBL"] != null)) {
                        base.Tables.Add(new CountryListTBLDataTable(ds.Tables["CountryListTBL"]));
                    }
                    if ((ds.Tables["StateListTBL"] != null)) {
                        base.Tables.Add(new StateListTBLDataTable(ds.Tables["StateListTBL"]));
                    }
                    if ((ds.Tables["SerialsTBL"] != null)) {
                        base.Tables.Add(new SerialsTBLDataTable(ds.Tables["SerialsTBL"]));
                    }
                    if ((ds.Tables["ItemHeadSettings"] != null)) {
                        base.Tables.Add(new ItemHeadSettingsDataTable(ds.Tables["ItemHeadSettings"]));
                    }
                    if ((ds.Tables["SerialsLedTBL"] != null)) {
                        base.Tables.Add(new SerialsLedTBLDataTable(ds.Tables["SerialsLedTBL"]));
                    }
                    if ((ds.Tables["ProjectItemHead"] != null)) {
                        base.Tables.Add(new ProjectItemHeadDataTable(ds.Tables["ProjectItemHead"]));
                    }
                    if ((ds.Tables["TaxSummaryTBL"] != null)) {
                        base.Tables.Add(new TaxSummaryTBLDataTable(ds.Tables["TaxSummaryTBL"]));
                    }
                    if ((ds.Tables["SMSTemplateTBL"] != null)) {
                        base.Tables.Add(new SMSTemplateTBLDataTable(ds.Tables["SMSTemplateTBL"]));
                    }
                    if ((ds.Tables["VoucherNamesTBL"] != null)) {
                        base.Tables.Add(new VoucherNamesTBLDataTable(ds.Tables["VoucherNamesTBL"]));
                    }
                    if ((ds.Tables["SectionsTBL"] != null)) {
                        base.Tables.Add(new SectionsTBLDataTable(ds.Tables["SectionsTBL"]));
                    }
                    if ((ds.Tables["ProjectLabelsTBL"] != null)) {
                        base.Tables.Add(new ProjectLabelsTBLDataTable(ds.Tables["ProjectLabelsTBL"]));
                    }
                    if ((ds.Tables["CounterClossing"] != null)) {
                        base.Tables.Add(new CounterClossingDataTable(ds.Tables["CounterClossing"]));
                    }
                    if ((ds.Tables["CounterTrSummary"] != null)) {
                        base.Tables.Add(new CounterTrSummaryDataTable(ds.Tables["CounterTrSummary"]));
                    }
                    if ((ds.Tables["CounterUserLogin"] != null)) {
                        base.Tables.Add(new CounterUserLoginDataTable(ds.Tables["CounterUserLogin"]));
                    }
                    if ((ds.Tables["LedgerAllMain"] != null)) {
                        base.Tables.Add(new LedgerAllMainDataTable(ds.Tables["LedgerAllMain"]));
                    }
                    if ((ds.Tables["VCRefHead"] != null)) {
                        base.Tables.Add(new VCRefHeadDataTable(ds.Tables["VCRefHead"]));
                    }
                    if ((ds.Tables["CLTraItmRpt"] != null)) {
                        base.Tables.Add(new CLTraItmRptDataTable(ds.Tables["CLTraItmRpt"]));
                    }
                    if ((ds.Tables["CLTraSingleRpt"] != null)) {
                        base.Tables.Add(new CLTraSingleRptDataTable(ds.Tables["CLTraSingleRpt"]));
                    }
                    if ((ds.Tables["StkRptWidthRp"] != null)) {
                        base.Tables.Add(new StkRptWidthRpDataTable(ds.Tables["StkRptWidthRp"]));
                    }
                    if ((ds.Tables["PartyData"] != null)) {
                        base.Tables.Add(new PartyDataDataTable(ds.Tables["PartyData"]));
                    }
                    if ((ds.Tables["SummarisedTraItmRpt"] != null)) {
                        base.Tables.Add(new SummarisedTraItmRptDataTable(ds.Tables["SummarisedTraItmRpt"]));
                    }
                    if ((ds.Tables["SummariseSingleRpt"] != null)) {
                        base.Tables.Add(new SummariseSingleRptDataTable(ds.Tables["SummariseSingleRpt"]));
                    }
                    if ((ds.Tables["OrderMgmt"] != null)) {
                        base.Tables.Add(new OrderMgmtDataTable(ds.Tables["OrderMgmt"]));
                    }
                    if ((ds.Tables["PandLAccount"] != null)) {
                        base.Tables.Add(new PandLAccountDataTable(ds.Tables["PandLAccount"]));
                    }
                    if ((ds.Tables["TradingAccount"] != null)) {
                        base.Tables.Add(new TradingAccountDataTable(ds.Tables["TradingAccount"]));
                    }
                    if ((ds.Tables["PhysicalInventoryRegister"] != null)) {
                        base.Tables.Add(new PhysicalInventoryRegisterDataTable(ds.Tables["PhysicalInventoryRegister"]));
                    }
                    if ((ds.Tables["BalanceSheetAssets"] != null)) {
                        base.Tables.Add(new BalanceSheetAssetsDataTable(ds.Tables["BalanceSheetAssets"]));
                    }
                    if ((ds.Tables["BalanceSheetLiabilities"] != null)) {
                        base.Tables.Add(new BalanceSheetLiabilitiesDataTable(ds.Tables["BalanceSheetLiabilities"]));
                    }
                    if ((ds.Tables["MOPSummary"] != null)) {
                        base.Tables.Add(new MOPSummaryDataTable(ds.Tables["MOPSummary"]));
                    }
                    if ((ds.Tables["MOPBankSummary"] != null)) {
                        base.Tables.Add(new MOPBankSummaryDataTable(ds.Tables["MOPBankSummary"]));
                    }
                    if ((ds.Tables["MOPCreditSummary"] != null)) {
                        base.Tables.Add(new MOPCreditSummaryDataTable(ds.Tables["MOPCreditSummary"]));
                    }
                    if ((ds.Tables["MOPEmployeeSummary"] != null)) {
                        base.Tables.Add(new MOPEmployeeSummaryDataTable(ds.Tables["MOPEmployeeSummary"]));
                    }
                    if ((ds.Tables["MOPUserSummary"] != null)) {
                        base.Tables.Add(new MOPUserSummaryDataTable(ds.Tables["MOPUserSummary"]));
                    }
                    if ((ds.Tables["ZPOSReport"] != null)) {
                        base.Tables.Add(new ZPOSReportDataTable(ds.Tables["ZPOSReport"]));
                    }
                    if ((ds.Tables["AlternativeItems"] != null)) {
                        base.Tables.Add(new AlternativeItemsDataTable(ds.Tables["AlternativeItems"]));
                    }
                    if ((ds.Tables["InquiryListTbl"] != null)) {
                        base.Tables.Add(new InquiryListTblDataTable(ds.Tables["InquiryListTbl"]));
                    }
                    if ((ds.Tables["InquiryStatusTbl"] != null)) {
                        base.Tables.Add(new InquiryStatusTblDataTable(ds.Tables["InquiryStatusTbl"]));
                    }
                    if ((ds.Tables["ItemAddons"] != null)) {
                        base.Tables.Add(new ItemAddonsDataTable(ds.Tables["ItemAddons"]));
                    }
                    if ((ds.Tables["BatchAutoGen"] != null)) {
                        base.Tables.Add(new BatchAutoGenDataTable(ds.Tables["BatchAutoGen"]));
                    }
                    if ((ds.Tables["KOTStatusTBL"] != null)) {
                        base.Tables.Add(new KOTStatusTBLDataTable(ds.Tables["KOTStatusTBL"]));
                    }
                    if ((ds.Tables["PRAttendanceTBL"] != null)) {
                        base.Tables.Add(new PRAttendanceTBLDataTable(ds.Tables["PRAttendanceTBL"]));
                    }
                    if ((ds.Tables["PREmployeeTBL"] != null)) {
                        base.Tables.Add(new PREmployeeTBLDataTable(ds.Tables["PREmployeeTBL"]));
                    }
                    if ((ds.Tables["StockOrderRequest"] != null)) {
                        base.Tables.Add(new StockOrderRequestDataTable(ds.Tables["StockOrderRequest"]));
                    }
                    if ((ds.Tables["DaySummaryCategory"] != null)) {
                        base.Tables.Add(new DaySummaryCategoryDataTable(ds.Tables["DaySummaryCategory"]));
                    }
                    if ((ds.Tables["DaySummaryItem"] != null)) {
                        base.Tables.Add(new DaySummaryItemDataTable(ds.Tables["DaySummaryItem"]));
                    }
                    if ((ds.Tables["ChartOfAccounts"] != null)) {
                        base.Tables.Add(new ChartOfAccountsDataTable(ds.Tables["ChartOfAccounts"]));
                    }
                    if ((ds.Tables["Shifts"] != null)) {
                        base.Tables.Add(new ShiftsDataTable(ds.Tables["Shifts"]));
                    }
                    if ((ds.Tables["OrderTBL"] != null)) {
                        base.Tables.Add(new OrderTBLDataTable(ds.Tables["OrderTBL"]));
                    }
                    if ((ds.Tables["YearEndBalanceTBL"] != null)) {
                        base.Tables.Add(new YearEndBalanceTBLDataTable(ds.Tables["YearEndBalanceTBL"]));
                    }
                    if ((ds.Tables["FinancialYearTBL"] != null)) {
                        base.Tables.Add(new FinancialYearTBLDataTable(ds.Tables["FinancialYearTBL"]));
                    }
                    if ((ds.Tables["FTP_Tbl"] != null)) {
                        base.Tables.Add(new FTP_TblDataTable(ds.Tables["FTP_Tbl"]));
                    }
                    if ((ds.Tables["WIPStages"] != null)) {
                        base.Tables.Add(new WIPStagesDataTable(ds.Tables["WIPStages"]));
                    }
                    if ((ds.Tables["PandLVerticalTBL"] != null)) {
                        base.Tables.Add(new PandLVerticalTBLDataTable(ds.Tables["PandLVerticalTBL"]));
                    }
                    if ((ds.Tables["ShiftTenderTbl"] != null)) {
                        base.Tables.Add(new ShiftTenderTblDataTable(ds.Tables["ShiftTenderTbl"]));
                    }
                    if ((ds.Tables["WIPCategoryHead"] != null)) {
                        base.Tables.Add(new WIPCategoryHeadDataTable(ds.Tables["WIPCategoryHead"]));
                    }
                    if ((ds.Tables["BalanceSheetVerticalTBL"] != null)) {
                        base.Tables.Add(new BalanceSheetVerticalTBLDataTable(ds.Tables["BalanceSheetVerticalTBL"]));
                    }
                    if ((ds.Tables["AMCTBL"] != null)) {
                        base.Tables.Add(new AMCTBLDataTable(ds.Tables["AMCTBL"]));
                    }
                    if ((ds.Tables["PaymentFileTBL"] != null)) {
                        base.Tables.Add(new PaymentFileTBLDataTable(ds.Tables["PaymentFileTBL"]));
                    }
                    this.DataSetName = ds.DataSetName;
                    this.Prefix = ds.Prefix;
                    this.Namespace = ds.Namespace;
                    this.Locale = ds.Locale;
                    this.CaseSensitive = ds.CaseSensitive;
                    this.EnforceConstraints = ds.EnforceConstraints;
                    this.Merge(ds, false, global::System.Data.MissingSchemaAction.Add);
                    this.InitVars();
                }
                else {
                    this.ReadXmlSchema(new global::System.Xml.XmlTextReader(new global::System.IO.StringReader(strSchema)));
                }
                this.GetSerializationData(info, context);
                System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
                this.Tables.CollectionChanged += schemaChangedHandler;
                this.Relations.CollectionChanged += schemaChangedHandler;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AccountGroupHeadDataTable AccountGroupHead {
            get {
                return this.tableAccountGroupHead;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AccountUndersTblDataTable AccountUndersTbl {
            get {
                return this.tableAccountUndersTbl;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AccTBtblDataTable AccTBtbl {
            get {
                return this.tableAccTBtbl;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AreaPartyTBLDataTable AreaPartyTBL {
            get {
                return this.tableAreaPartyTBL;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public AttachDocTblDataTable AttachDocTbl {
            get {
                return this.tableAttachDocTbl;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BatchHeadDataTable BatchHead {
            get {
                return this.tableBatchHead;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BranchHeadTblDataTable BranchHeadTbl {
            get {
                return this.tableBranchHeadTbl;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BudgetAssignDataTable BudgetAssign {
            get {
                return this.tableBudgetAssign;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BudgetMainDataTable BudgetMain {
            get {
                return this.tableBudgetMain;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public BVSettleDataTable BVSettle {
            get {
                return this.tableBVSettle;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CategoryHeadDataTable CategoryHead {
            get {
                return this.tableCategoryHead;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CompanyTBLDataTable CompanyTBL {
            get {
                return this.tableCompanyTBL;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CusTAndCDataTable CusTAndC {
            get {
                return this.tableCusTAndC;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public DBverTBLDataTable DBverTBL {
            get {
                return this.tableDBverTBL;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ERGDataTable ERG {
            get {
                return this.tableERG;
            }
        }
    }
}
