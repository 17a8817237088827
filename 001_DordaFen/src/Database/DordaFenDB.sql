/* DordaFenDB.sql - the schema of the empty company database (DordaFen, SQL Server / T-SQL).

   The program ships with no database: the start command and the tests create the company database
   from this script where it does not exist yet. It stands in for the empty database the original
   copied for every new company.

   One CREATE TABLE per table of the typed DataSets DordaFenDBDataSet (the 109 DataTables of 001 and
   the tables of the newer 002 TableAdapters: E_Invoice_*_V1, UserGroup_TBL) and
   DordaFenTrainingDataSet (Trainin_TBL), plus E_Invoice_SampleArchive_V1, the one table the inline
   SQL names that no DataSet holds. Every DataTable here is written by its adapter's
   Insert/Update/Delete, so each is a table, not a view.
   Types are those the adapters declare: SqlDbType of their parameters (Decimal with its precision
   and scale), length from the DataTable MaxLength (2147483647 = MAX), IDENTITY where the column is
   AutoIncrement and the generated INSERT omits it and re-reads it with SCOPE_IDENTITY(),
   NOT NULL where AllowDBNull = False, PRIMARY KEY as the DataTable's key. Where an adapter lost its
   InitAdapter, or a column is used only by 002 code, the evidence used is noted above the table or
   beside the column. The DataSets define no relations, so there are no foreign keys.
   DEFAULT constraints only where the code's INSERT leaves out a NOT NULL column.

   Left out:
   - quarotixDataSet (RegData2018, LicenBank2018, BlockSysID, StoreTBL): those tables belong to the
     registration/licence server, which is not served here.
   - E_Invoice_Header, E_Invoice_Items, E_Invoice_VATBreakdown (without _V1): older 002 adapters
     that nothing uses, superseded by the _V1 tables.

   Rows: what a new company holds that no step of the program writes (see the INSERTs below the
   tables): the version row of DBverTBL (not yet updated), the account sections in AccountUndersTbl,
   the chart of accounts' titles and the accounts below them that ledger paths name, the first
   branch "Main Branch" with its company row (basic settings not yet done), the account groups and
   default ledgers the ledger screens, vouchers and statements read, and the first branch's voucher
   settings. The rest of a company's default data (voucher names, the settings the update adds per
   branch, stock location, report title row, more groups and ledgers, tax classes, currencies, the
   admin user and his rights, report layouts, ...) is written by the program itself: the first start
   opens the update screen (UpdateDB), whose Update2Frm writes it. Licence rows (ERG, keys,
   PaymentFileTBL) are deliberately absent. */

CREATE TABLE [dbo].[AccountGroupHead] (
    [AcGroupID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [GroupName] VARCHAR(50) NULL,
    [GrupUnder] VARCHAR(50) NULL,
    [GroupAct] VARCHAR(50) NULL
);

-- The account groups the ledger kinds lock their group on (NewLedgerFrm/EditLedgerFrm: Customer,
-- Supplier, Cash, Bank, Fixed Assets, Capital Account, Current Liabilities, Employee, Expenses,
-- Income) and the groups of the default ledgers Sales, Purchase Return (Direct Income) and Purchase,
-- Sales Return (Direct Expenses), which the statements list apart (PandL, TBFrm). Section and side
-- as the vouchers post them (LLedGroup/LLedUnder) and the party screens save them; Employee under
-- Indirect Expenses, as LedgerHead files employees under EXPENSES.
INSERT INTO [dbo].[AccountGroupHead] ([GroupName], [GrupUnder], [GroupAct]) VALUES ('Customer', 'Assets',
    'Dr'), ('Supplier', 'Liabilities', 'Cr'), ('Cash', 'Assets', 'Dr'), ('Bank', 'Assets', 'Dr'),
    ('Fixed Assets', 'Assets', 'Dr'), ('Capital Account', 'Capital', 'Cr'), ('Current Liabilities',
    'Liabilities', 'Cr'), ('Employee', 'Indirect Expenses', 'Dr'), ('Expenses', 'Indirect Expenses', 'Dr'),
    ('Income', 'Indirect Income', 'Cr'), ('Sales', 'Direct Income', 'Cr'), ('Purchase Return',
    'Direct Income', 'Cr'), ('Purchase', 'Direct Expenses', 'Dr'), ('Sales Return', 'Direct Expenses',
    'Dr');

CREATE TABLE [dbo].[AccountUndersTbl] (
    [UnderID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AccountUnderName] VARCHAR(50) NULL,
    [UnderAct] VARCHAR(50) NULL
);

-- The sections an account group is placed under (AccountGroupFrm lists only these rows; no code
-- inserts any). Names as the statements (TBFrm, AccountHeadRptFrm, FinanceReportFrm) read GrupUnder,
-- side as their Dr/Cr totals take LedAct.
INSERT INTO [dbo].[AccountUndersTbl] ([AccountUnderName], [UnderAct]) VALUES ('Assets', 'Dr'), ('Liabilities', 'Cr'), ('Capital', 'Cr'), ('Direct Expenses', 'Dr'), ('Indirect Expenses', 'Dr'), ('Direct Income', 'Cr'), ('Indirect Income', 'Cr');

CREATE TABLE [dbo].[AccTBtbl] (
    [TBId] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TBDate] DATE NULL,
    [TBParticulars] VARCHAR(250) NULL,
    [TBDr] MONEY NULL,
    [TBCr] MONEY NULL,
    [TBTotal] MONEY NULL,
    [LedGroup] VARCHAR(50) NULL,
    [AccLedgerName] VARCHAR(250) NULL,
    [PreviousPeriod] MONEY NULL,
    [CurrentPeriod] MONEY NULL
);

CREATE TABLE [dbo].[AreaPartyTBL] (
    [AriaID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PartyAreaName] VARCHAR(250) NULL,
    [PartyAreaDelDriver] VARCHAR(250) NULL,
    [AreaMaxAmt] MONEY NULL
);

CREATE TABLE [dbo].[AttachDocTbl] (
    [AttachID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AttachVoucher] VARCHAR(50) NULL,
    [AttachVoucherType] VARCHAR(50) NULL,
    [AttachVCNo] INT NULL,
    [AttachLedger] VARCHAR(50) NULL,
    [AttachImage] IMAGE NULL
);

CREATE TABLE [dbo].[BatchHead] (
    [BatchID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BatchCode] VARCHAR(50) NULL,
    [BatchPackingDate] DATE NULL,
    [BatchExpiry] DATE NULL,
    [BatchItemName] NVARCHAR(MAX) NULL,
    [BatchItemNameOlang] NVARCHAR(MAX) NULL,
    [BatchItemCode] VARCHAR(100) NULL,
    [BatchItemBarcode] VARCHAR(100) NULL,
    [BatchCost] MONEY NULL,
    [BatchRetail] MONEY NULL,
    [BatchWholsale] MONEY NULL,
    [BatchMRP] MONEY NULL,
    [BatchAvailableQty] MONEY NULL,
    [BatchStkIN] MONEY NULL,
    [BatchStkOUT] MONEY NULL,
    [BatchRetailPlusTax] MONEY NULL,
    [BatchSection] VARCHAR(50) NULL,
    [BatchLastCost] MONEY NULL,
    [BatchLandingCost] MONEY NULL
);

CREATE TABLE [dbo].[BranchHeadTbl] (
    [BranchID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BranchName] VARCHAR(50) NULL,
    [BranchQty] MONEY NULL,
    [BranchUnit] VARCHAR(50) NULL,
    [BranchBackColor] VARCHAR(50) NULL,
    [BranchStkIN] MONEY NULL,
    [BranchStkOUT] MONEY NULL,
    [TotalTr] MONEY NULL,
    [CashTr] MONEY NULL,
    [BankTr] MONEY NULL,
    [CreditTr] MONEY NULL,
    [ProfitTr] MONEY NULL,
    [BranchIsEnable] VARCHAR(50) NULL,
    [CustomsVATPercentage] MONEY NULL,
    [CustomsDutyPercentage] MONEY NULL
);

-- The company's first branch, "Main Branch" (the branch the update gives admin and the dashboards
-- read first), enabled with the colour NewBranch gives a new branch. Its stock location and report
-- title row are the update's.
INSERT INTO [dbo].[BranchHeadTbl] ([BranchName], [BranchBackColor], [BranchIsEnable]) VALUES ('Main Branch', 'Azure', 'Enable');

CREATE TABLE [dbo].[BudgetAssign] (
    [BDAID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BudgetAssignName] VARCHAR(250) NULL,
    [BudgetAssiLedger] VARCHAR(250) NULL,
    [BudgetAssiAssignedAmt] MONEY NULL,
    [BudgetAssiConsumendAmt] MONEY NULL,
    [BudgetAssiBalanceAmt] MONEY NULL,
    [BudAssignBranch] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[BudgetMain] (
    [BDID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BudgetName] VARCHAR(250) NULL,
    [BudgetDescription] VARCHAR(MAX) NULL,
    [BudgetStartDT] DATE NULL,
    [BudgetEndDT] DATE NULL,
    [BudgetAmt] MONEY NULL,
    [BudgetConsumedAmt] MONEY NULL,
    [BudgetBalAmt] MONEY NULL,
    [BudMainBranch] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[BVSettle] (
    [BWID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MasterVoucher] VARCHAR(50) NULL,
    [MasterVCNo] VARCHAR(50) NULL,
    [SettledVCType] VARCHAR(50) NULL,
    [SettledVCNo] VARCHAR(50) NULL,
    [SettleAmount] MONEY NULL,
    [Branch] VARCHAR(50) NULL,
    [SettledVCName] VARCHAR(50) NULL,
    [SetleBillReference] VARCHAR(MAX) NULL,
    [SetleVCDate] DATE NULL
);

CREATE TABLE [dbo].[CategoryHead] (
    [CatID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoryName] VARCHAR(50) NULL,
    [CategoryPicture] IMAGE NULL,
    [CategoryDefTaxClass] VARCHAR(100) NULL,
    [CategorySection] VARCHAR(100) NULL,
    [CategorySort] MONEY NULL,
    [IsEnable] VARCHAR(100) NULL
);

-- The last 7 columns are not in the 001 DataTable: 002 binds and reads them (EditBranch/NewBranch, NbrStore); NVarChar/Char as 002 NewPartyHead sends them; lengths >= the 002 text boxes.
CREATE TABLE [dbo].[CompanyTBL] (
    [ComID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ComName] VARCHAR(250) NULL,
    [ComTaxNo] VARCHAR(50) NULL,
    [ComCountry] VARCHAR(50) NULL,
    [ComState] VARCHAR(50) NULL,
    [ComAddress] VARCHAR(MAX) NULL,
    [ComLogo] IMAGE NULL,
    [ComCurrencyMode] VARCHAR(50) NULL,
    [ComMajorCur] VARCHAR(50) NULL,
    [ComMinorCur] VARCHAR(50) NULL,
    [ComSymbol] VARCHAR(50) NULL,
    [ComFinancialYearStart] DATE NULL,
    [ComFinancialYearEnd] DATE NULL,
    [ComDesimalPls] VARCHAR(50) NULL,
    [ComBranch] VARCHAR(50) NULL,
    [ComTaxType] VARCHAR(50) NULL,
    [ComStockCalculationMode] VARCHAR(50) NULL,
    [ComBatchWiseCosting] VARCHAR(50) NULL,
    [ComTransactionQRcode] VARCHAR(50) NULL,
    [DutyAndTaxesPosting] VARCHAR(50) NULL,
    [CompContactNo] VARCHAR(100) NULL,
    [CompEmail] VARCHAR(100) NULL,
    [CompLocation] VARCHAR(100) NULL,
    [CompBasicSettings] VARCHAR(100) NULL,
    [CompNHRA] VARCHAR(100) NULL,
    [Zreport] VARCHAR(100) NULL,
    [CompKOT] VARCHAR(100) NULL,
    [WeighingScaleStatus] VARCHAR(50) NULL,
    [WScaleWeightIdendification] VARCHAR(50) NULL,
    [WScaleQtyIdendification] VARCHAR(50) NULL,
    [WScaleBarcodeDigits] VARCHAR(50) NULL,
    [WScaleWeightDigits] VARCHAR(50) NULL,
    [WScaleRateDigits] VARCHAR(50) NULL,
    [WScaleWeightFraction] VARCHAR(50) NULL,
    [CostingMethod] MONEY NULL,
    [BankPaymetnQR] IMAGE NULL,
    [BankName] VARCHAR(100) NULL,
    [BankAccountName] VARCHAR(100) NULL,
    [BankAccountNumber] VARCHAR(100) NULL,
    [BankTranferIDorIBAN] VARCHAR(100) NULL,
    [BankSWIFT] VARCHAR(100) NULL,
    [InventoryLedgerPosting] VARCHAR(100) NULL,
    [KotDailyOrderNo] MONEY NULL,
    [PaymentVatIsEnable] VARCHAR(50) NULL,
    [Block] NVARCHAR(100) NULL,
    [Building] NVARCHAR(100) NULL,
    [CRIdentifier] NVARCHAR(100) NULL,
    [City] NVARCHAR(100) NULL,
    [CountryCode] VARCHAR(2) NULL,
    [RoomUnit] NVARCHAR(100) NULL,
    [Street] NVARCHAR(200) NULL
);

-- The first branch's company row with its basic settings not yet done (CompBasicSettings NULL), so
-- the first login opens BasicSettings; the financial year is the calendar year the company starts in;
-- stock calculation, batch-wise costing and tax posting as NewBranch gives a branch's row.
INSERT INTO [dbo].[CompanyTBL] ([ComBranch], [ComFinancialYearStart], [ComFinancialYearEnd], [ComStockCalculationMode], [ComBatchWiseCosting], [DutyAndTaxesPosting])
    VALUES ('Main Branch', CAST(CAST(YEAR(GETDATE()) AS VARCHAR(4)) + '-01-01' AS DATE), CAST(CAST(YEAR(GETDATE()) AS VARCHAR(4)) + '-12-31' AS DATE), 'By Item Cost', 'Enabled', 'Enable');

-- No adapter in any file: types from the DataTable (AutoIncrement key, MaxLength).
CREATE TABLE [dbo].[CusTAndC] (
    [CTandCID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TandCName] VARCHAR(100) NULL,
    [CusTandC] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[DBverTBL] (
    [DBVid] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DBVer] VARCHAR(50) NULL,
    [DBLastUpd] VARCHAR(50) NULL,
    [DBUpdStatus] VARCHAR(50) NULL,
    [UpdatingNumber] VARCHAR(50) NULL
);

-- The one row the database holds. No code ever inserts into DBverTBL: UpdateDB and Update2Frm only
-- update the current row (UPDATE DBverTBL SET ... without WHERE, and the bound text boxes in
-- Update2Frm.EndBtn_Click). A new company's row is not yet updated (no version, no step done), so
-- Form1 opens UpdateDB at the first start; its update hands on to Update2Frm, which writes the
-- default data, stores DBVer 1265 / DBLastUpd 789 / Updated and restarts the program.
INSERT INTO [dbo].[DBverTBL] ([DBVer], [DBLastUpd], [DBUpdStatus]) VALUES (NULL, NULL, NULL);

CREATE TABLE [dbo].[ERG] (
    [SysErgID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SysErgSysID] TEXT NULL,
    [SysErgRegKey] TEXT NULL,
    [SysErgRegDate] DATE NULL,
    [SysErgEmail] TEXT NULL,
    [SysErgSoftwareName] TEXT NULL,
    [SysErgSoftwareType] TEXT NULL,
    [SysErgBusinessName] TEXT NULL,
    [SysErgBusinessAddress] TEXT NULL,
    [SysErgCountry] TEXT NULL,
    [SysErgPhone] TEXT NULL,
    [SysErgMobile] TEXT NULL,
    [SysErgWebsite] TEXT NULL,
    [SysErgLastLogingDate] DATE NULL,
    [SysErgTotalUseCount] TEXT NULL,
    [SysErgTotalLogin] TEXT NULL,
    [SysErgPermission] TEXT NULL,
    [SysErgPersonnelMsg] TEXT NULL,
    [SysErgPublicMsg] TEXT NULL,
    [SysErgServerConnectionCount] TEXT NULL,
    [SysErgExpDt] DATE NULL,
    [SysErgExpCount] TEXT NULL,
    [SysErgSerCon] MONEY NULL,
    [SysErgWarnSeconds] VARCHAR(50) NULL,
    [SysErgDistSeconds] VARCHAR(50) NULL,
    [SysErgNorranix] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[ItemDescription] (
    [DesID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DesTittle] VARCHAR(50) NULL,
    [DesTxt] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[ItemGroupTbl] (
    [GRPID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [GPItemName] VARCHAR(MAX) NULL,
    [GPItemCode] VARCHAR(100) NULL,
    [GPQty] MONEY NULL,
    [GPUnit] VARCHAR(50) NULL,
    [GPRate] MONEY NULL,
    [BPMainItemCode] VARCHAR(100) NULL,
    [TotalRate] MONEY NULL
);

-- InitAdapter is missing: strings take the DataTable MaxLength, Decimal columns MONEY (the inline SQL passes SqlDbType.Money), Byte() VARBINARY(MAX).
CREATE TABLE [dbo].[ItemHeadTbl] (
    [ItemID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ItemName] VARCHAR(MAX) NULL,
    [ItemNameOthLang] NVARCHAR(MAX) NULL,
    [ItemCode] VARCHAR(100) NULL,
    [ItemBarcode] VARCHAR(100) NULL,
    [ItemMode] VARCHAR(50) NULL,
    [ItemUnit] VARCHAR(50) NULL,
    [ItemUnitConv] VARCHAR(50) NULL,
    [ItemCategory] VARCHAR(50) NULL,
    [ItemManufacturer] VARCHAR(50) NULL,
    [ItemRack] VARCHAR(50) NULL,
    [ItemCostRate] MONEY NULL,
    [ItemSaleRate] MONEY NULL,
    [ItemWholesaleRate] MONEY NULL,
    [ItemMRPRate] MONEY NULL,
    [ItemTAXClass] VARCHAR(50) NULL,
    [ItemTotalVatPer] MONEY NULL,
    [ItemPurchaseVatPer] MONEY NULL,
    [ItemSalesVatPer] MONEY NULL,
    [ItemSGSTPer] MONEY NULL,
    [ItemCGSTPer] MONEY NULL,
    [ItemIGSTPer] MONEY NULL,
    [ItemCESSPer] MONEY NULL,
    [ItemImage] VARBINARY(MAX) NULL,
    [ItemDescription] VARCHAR(MAX) NULL,
    [ItemReOrderLevel] MONEY NULL,
    [ItemDeActive] VARCHAR(50) NULL,
    [ItemDiscountPer] MONEY NULL,
    [ItemFollowUp] VARCHAR(50) NULL,
    [ItemBatchStatus] VARCHAR(50) NULL,
    [ItemAvailableQty] MONEY NULL,
    [ItemStockValue] MONEY NULL,
    [ItemWarranty] VARCHAR(100) NULL,
    [ItemCountryOfOrigin] VARCHAR(100) NULL,
    [ItemMinMaxStatus] VARCHAR(50) NULL,
    [ItemMinRate] MONEY NULL,
    [ItemMaxRate] MONEY NULL,
    [ReOrderCalc] VARCHAR(100) NULL,
    [StockIN] MONEY NULL,
    [StockOUT] MONEY NULL,
    [ItemSection] VARCHAR(50) NULL,
    [ItemServiceReminder] VARCHAR(50) NULL,
    [ItemServiceRemindDays] VARCHAR(50) NULL,
    [ItemDueTittle] VARCHAR(50) NULL,
    [PriceList01] MONEY NULL,
    [PriceList02] MONEY NULL,
    [PriceList03] MONEY NULL,
    [PriceList04] MONEY NULL,
    [PriceList05] MONEY NULL,
    [ItemRetailPlusTax] MONEY NULL,
    [ItemContinuation] VARCHAR(50) NULL,
    [ProductionDate] DATE NULL, -- no SqlDbType anywhere; DATE like BatchHead.BatchPackingDate
    [ExpiryDate] DATE NULL, -- no SqlDbType anywhere; DATE like BatchHead.BatchExpiry
    [ItemAddons] VARCHAR(50) NULL,
    [ItemAnywareSearch] VARCHAR(MAX) NULL,
    [ItemSupplier] VARCHAR(250) NULL,
    [ItemRebatePer] MONEY NULL,
    [ItemLastCost] MONEY NULL,
    [ItemAverageCost] MONEY NULL,
    [ItemLandingCost] MONEY NULL,
    [FakeCost] MONEY NULL,
    [ItemSort] MONEY NULL,
    [OpeningInQty] MONEY NULL,
    [OpeningOutQty] MONEY NULL,
    [OpeningQty] MONEY NULL,
    [OpeningInValue] MONEY NULL,
    [OpeningOutValue] MONEY NULL,
    [OpeningValue] MONEY NULL,
    [CurrentPeriodInQty] MONEY NULL,
    [CurrentPeriodOutQty] MONEY NULL,
    [CurrentPeriodQty] MONEY NULL,
    [CurrentPeriodInValue] MONEY NULL,
    [CurrentPeriodOutValue] MONEY NULL,
    [CurrentPeriodValue] MONEY NULL,
    [TotalInQty] MONEY NULL,
    [TotalOutQty] MONEY NULL,
    [TotalQty] MONEY NULL,
    [TotalInValue] MONEY NULL,
    [TotalOutValue] MONEY NULL,
    [TotalValue] MONEY NULL,
    [OpeningPendingInQty] MONEY NULL,
    [OpeningPendingOutQty] MONEY NULL,
    [OpeningPendingQty] MONEY NULL,
    [OpeningPendingInValue] MONEY NULL,
    [OpeningPendingOutValue] MONEY NULL,
    [OpeningPendingValue] MONEY NULL,
    [CurrentPeriodPendingInQty] MONEY NULL,
    [CurrentPeriodPendingOutQty] MONEY NULL,
    [CurrentPeriodPendingQty] MONEY NULL,
    [CurrentPeriodPendingInValue] MONEY NULL,
    [CurrentPeriodPendingOutValue] MONEY NULL,
    [CurrentPeriodPendingValue] MONEY NULL,
    [TotalPendingInQty] MONEY NULL,
    [TotalPendingOutQty] MONEY NULL,
    [TotalPendingQty] MONEY NULL,
    [TotalPendingInValue] MONEY NULL,
    [TotalPendingOutValue] MONEY NULL,
    [TotalPendingValue] MONEY NULL,
    [PropertyAvailability] VARCHAR(100) NULL, -- not in the DataTable; NewProperty inline INSERT/UPDATE (VarChar, no size); length guessed
    [PropertyPayScheme] VARCHAR(100) NULL -- not in the DataTable; NewProperty inline INSERT/UPDATE (VarChar, no size); length guessed
);

-- The last 9 columns are not in the 001 DataTable: 002 New/EditPartyHead write them (NVarChar/Char/VarChar); PartyCountry/PartyCategory MaxLength 100 from that code; other lengths >= the text boxes.
CREATE TABLE [dbo].[LedgerHeadTbl] (
    [LedID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LedName] VARCHAR(250) NULL,
    [LedgID] VARCHAR(250) NULL,
    [LedTaxReg] VARCHAR(50) NULL,
    [LedMobNo] VARCHAR(50) NULL,
    [LedAddress] VARCHAR(MAX) NULL,
    [LedDescription] VARCHAR(MAX) NULL,
    [LedCreditLimitAmt] MONEY NULL,
    [LedCreditLimitAmtPermission] VARCHAR(50) NULL,
    [LedCreditDaysLimit] INT NULL,
    [LedCreditDaysPermission] VARCHAR(50) NULL,
    [LedLedgerType] VARCHAR(50) NULL,
    [LedgerUnder] VARCHAR(50) NULL,
    [LedAccountSpecific] VARCHAR(50) NULL,
    [LedDashboardDisplay] VARCHAR(50) NULL,
    [LedPicture] VARBINARY(MAX) NULL,
    [LedAct] VARCHAR(50) NULL,
    [LedState] VARCHAR(50) NULL,
    [LedStateID] VARCHAR(50) NULL,
    [LedStatementBalance] MONEY NULL,
    [LedDefaultPricelist] VARCHAR(50) NULL,
    [LedDefaultMOP] VARCHAR(50) NULL,
    [LedDefaultSalesMan] VARCHAR(50) NULL,
    [LedDefaultDiscPer] MONEY NULL,
    [LedEmail] VARCHAR(100) NULL,
    [LedArea] VARCHAR(100) NULL,
    [DefTAXCatShortNo] VARCHAR(100) NULL,
    [TotalDebit] MONEY NULL,
    [TotalCredit] MONEY NULL,
    [LedDisplayName] NVARCHAR(250) NULL,
    [LedStatementLockStatus] NVARCHAR(50) NULL,
    [LedStatementLockDate] DATE NULL,
    [LedFixedLine] VARCHAR(100) NULL,
    [LedDefTaxCalculation] VARCHAR(100) NULL,
    [PreviousPeriodDR] MONEY NULL,
    [PreviousPeriodCR] MONEY NULL,
    [PreviousPeriodTotal] MONEY NULL,
    [DisplayMOP] VARCHAR(50) NULL,
    [LedShelfRent] MONEY NULL,
    [LED_TITTLE] VARCHAR(250) NULL,
    [LED_MAINGROUP] VARCHAR(250) NULL,
    [LED_GROUP] VARCHAR(250) NULL,
    [LED_SUBGROUP] VARCHAR(250) NULL,
    [EmployeePIN] VARCHAR(50) NULL,
    [Over120Days] DECIMAL(18,3) NULL,
    [Days0to30] DECIMAL(18,3) NULL,
    [Days31to60] DECIMAL(18,3) NULL,
    [Days61to90] DECIMAL(18,3) NULL,
    [Days91to120] DECIMAL(18,3) NULL,
    [Block] NVARCHAR(100) NULL,
    [Building] NVARCHAR(100) NULL,
    [CRIdentifier] NVARCHAR(100) NULL,
    [City] NVARCHAR(100) NULL,
    [CountryCode] VARCHAR(2) NULL,
    [PartyCategory] VARCHAR(100) NULL,
    [PartyCountry] VARCHAR(100) NULL,
    [RoomUnit] NVARCHAR(100) NULL,
    [Street] NVARCHAR(200) NULL
);

-- The default ledgers (LedgerHead and ChartOfAccounts refuse to delete them, NewLedgerFrm to make a
-- second Cash): type, section and side as the vouchers post them, cash or bank and payment display as
-- the voucher payment panels list them, dashboard group as the ledger screens give it, and a path
-- of the chart accounts below. The update fills their display names.
INSERT INTO [dbo].[LedgerHeadTbl] ([LedName], [LedgID], [LedLedgerType], [LedgerUnder], [LedAct],
    [LedAccountSpecific], [LedDashboardDisplay], [DisplayMOP], [LED_TITTLE], [LED_MAINGROUP], [LED_GROUP],
    [LED_SUBGROUP]) VALUES
    ('Cash', 'Cash', 'Cash', 'Assets', 'Dr', 'CashOrBank', 'CASH ON HAND', 'Enable', 'ASSETS', 'Current Assets', '', ''),
    ('Bank', 'Bank', 'Bank', 'Assets', 'Dr', 'CashOrBank', 'CASH ON BANK', 'Enable', 'ASSETS', 'Current Assets', '', ''),
    ('Purchase', 'Purchase', 'Purchase', 'Direct Expenses', 'Dr', 'Normal', 'NONE', 'Disable', 'EXPENSES', 'Direct Cost / Cost of Sales', '', ''),
    ('Purchase Return', 'Purchase Return', 'Purchase Return', 'Direct Income', 'Cr', 'Normal', 'NONE', 'Disable', 'INCOME / REVENUE', 'Operating Revenue', '', ''),
    ('Sales', 'Sales', 'Sales', 'Direct Income', 'Cr', 'Normal', 'NONE', 'Disable', 'INCOME / REVENUE', 'Operating Revenue', '', ''),
    ('Sales Return', 'Sales Return', 'Sales Return', 'Direct Expenses', 'Dr', 'Normal', 'NONE', 'Disable', 'EXPENSES', 'Direct Cost / Cost of Sales', '', ''),
    ('Discount', 'Discount', 'Expenses', 'Indirect Expenses', 'Dr', 'Normal', 'NONE', 'Disable', 'EXPENSES', '', '', ''),
    ('Round Off', 'Round Off', 'Expenses', 'Indirect Expenses', 'Dr', 'Normal', 'NONE', 'Disable', 'EXPENSES', '', '', ''),
    ('Opening', 'Opening', 'Opening', 'Opening', 'Cr', 'Normal', 'NONE', 'Disable', 'EQUITY / CAPITAL', '', '', ''),
    ('Employee', 'Employee', 'Employee', 'Indirect Expenses', 'Dr', 'Normal', 'NONE', 'Disable', 'EXPENSES', '', '', ''),
    ('Customer', 'Customer', 'Customer', 'Assets', 'Dr', 'Normal', 'RECEIVABLES', 'Disable', 'ASSETS', 'Current Assets', 'Account Receivables', 'Trade Receivables'),
    ('Supplier', 'Supplier', 'Supplier', 'Liabilities', 'Cr', 'Normal', 'PAYABLES', 'Disable', 'LIABILITIES', 'Current Liabilities', 'Account Payables', 'Trade Payables'),
    ('Other Expenses', 'Other Expenses', 'Expenses', 'Indirect Expenses', 'Dr', 'Normal', 'NONE', 'Disable', 'EXPENSES', '', '', ''),
    ('Other Incomes', 'Other Incomes', 'Income', 'Indirect Income', 'Cr', 'Normal', 'NONE', 'Disable', 'INCOME / REVENUE', '', '', ''),
    ('DUTY AND TAXES', 'DUTY AND TAXES', 'Current Liabilities', 'Liabilities', 'Cr', 'Normal', 'PAYABLES', 'Disable', 'LIABILITIES', 'Current Liabilities', '', ''),
    ('PROFIT AND LOSS ACCOUNT', 'PROFIT AND LOSS ACCOUNT', 'Current Liabilities', 'Liabilities', 'Cr', 'Normal', 'PAYABLES', 'Disable', 'LIABILITIES', 'Current Liabilities', '', '');

CREATE TABLE [dbo].[LedgerMainTBL] (
    [LedID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LedVoucherName] VARCHAR(50) NULL,
    [LedVoucherType] VARCHAR(50) NULL,
    [LedBranch] VARCHAR(50) NULL,
    [LedDate] DATE NULL,
    [LedVoucherNumber] INT NULL,
    [LedSNo] INT NULL,
    [LedLedgerName] VARCHAR(250) NULL,
    [LedDr] MONEY NULL,
    [LedCr] MONEY NULL,
    [LedBalance] MONEY NULL,
    [LedNarration] VARCHAR(MAX) NULL,
    [LedInwords] VARCHAR(MAX) NULL,
    [LedGroup] VARCHAR(50) NULL,
    [LedUnder] VARCHAR(50) NULL,
    [LedSettledAmt] MONEY NULL,
    [LedBalanceAmt] MONEY NULL,
    [LedStatus] VARCHAR(50) NULL,
    [LedUser] VARCHAR(50) NULL,
    [LedBank] VARCHAR(50) NULL,
    [LedChqNo] VARCHAR(MAX) NULL,
    [LedChqDate] DATE NULL,
    [LedReconDate] DATE NULL,
    [LedReconStatus] VARCHAR(50) NULL,
    [LedReconDescription] VARCHAR(MAX) NULL,
    [LedIdendify] VARCHAR(50) NULL,
    [Ledger2] VARCHAR(250) NULL,
    [SettledVoucher] VARCHAR(150) NULL,
    [SettledVoucherNo] INT NULL,
    [LedEmployee] VARCHAR(250) NULL,
    [LedOverdueDays] INT NULL,
    [LedDueDate] DATE NULL,
    [SourceBranch] VARCHAR(50) NULL,
    [DestinationBranch] VARCHAR(50) NULL,
    [ProjectOrWIPRef] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[LedgerVoucherTBL] (
    [LedSinID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LedSinVoucherName] VARCHAR(50) NULL,
    [LedSinVoucherType] VARCHAR(50) NULL,
    [LedSinBranch] VARCHAR(50) NULL,
    [LedSinVoucherNo] INT NULL,
    [LedSinVoucherDate] DATE NULL,
    [LedSinPosingDate] DATE NULL,
    [LedSinSno] INT NULL,
    [LedSinDebitLedger] VARCHAR(250) NULL,
    [LedSinCreditLedger] VARCHAR(250) NULL,
    [LedSinGroup] VARCHAR(50) NULL,
    [LedSinUnder] VARCHAR(50) NULL,
    [LedSinNarration] VARCHAR(MAX) NULL,
    [LedSinAmount] MONEY NULL,
    [LedSinInwords] VARCHAR(MAX) NULL,
    [LedSinUser] VARCHAR(50) NULL,
    [LedSingGroupLed2] VARCHAR(50) NULL,
    [LedSingUnderLed2] VARCHAR(50) NULL,
    [LedSingChqNo] VARCHAR(50) NULL,
    [LedSingParty] VARCHAR(50) NULL,
    [LedSingTaxNo] VARCHAR(50) NULL,
    [LedSingGrandTotal] MONEY NULL,
    [LedSingTaxPer] MONEY NULL,
    [LedSingTaxAmount] MONEY NULL,
    [LedSingProjectRef] VARCHAR(100) NULL,
    [LedTAXCatShortNo] VARCHAR(100) NULL,
    [LedPaymentStatus] VARCHAR(100) NULL,
    [LedSinDateTime] VARCHAR(100) NULL,
    [LedSinEmployee] VARCHAR(250) NULL,
    [LedSinExtraAccCalc] VARCHAR(100) NULL,
    [LedSinAct] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[ManufacturerTbl] (
    [ManuID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ManufacturerName] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[NotesTBL] (
    [NoteID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [NoteBranch] VARCHAR(250) NULL,
    [NoteHead] VARCHAR(250) NULL,
    [NoteDescription] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[PayRoll] (
    [PayID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [EmpName] VARCHAR(50) NULL,
    [EmpID] VARCHAR(50) NULL,
    [EmpFingerID] VARCHAR(MAX) NULL,
    [EmpRetinaID] VARCHAR(MAX) NULL,
    [EmpDate] DATE NULL,
    [EmpCheckIN] TIME NULL,
    [EmpCheckOut] TIME NULL,
    [DutyTimeStart] TIME NULL,
    [DutyTimeEnd] TIME NULL,
    [DutyTime] VARCHAR(50) NULL,
    [SalaryAmt] MONEY NULL,
    [OverTimeAmt] MONEY NULL,
    [DiductionLate] MONEY NULL,
    [DiductionOff] MONEY NULL,
    [OffDay] VARCHAR(50) NULL,
    [VocationDateFrm] DATE NULL,
    [VocationDateTo] DATE NULL
);

CREATE TABLE [dbo].[ProjectHead] (
    [JobID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProjectDescription] VARCHAR(250) NULL,
    [ProjectCustomer] VARCHAR(250) NULL,
    [ProjectCustomerAddress] VARCHAR(MAX) NULL,
    [ProjectCustomerMobile] VARCHAR(50) NULL,
    [ProjectLocation] VARCHAR(MAX) NULL,
    [ProjectStartDate] DATE NULL,
    [ProjectEndDate] DATE NULL,
    [ProjectActulDate] DATE NULL,
    [ProjectStatus] VARCHAR(50) NULL,
    [ProjectEstimatedAmount] MONEY NULL,
    [ProjectActualAmount] MONEY NULL,
    [ProjectCost] MONEY NULL,
    [ProjectTaxClass] VARCHAR(50) NULL,
    [ProjectTaxPer] MONEY NULL,
    [ProjectCollectedAmount] MONEY NULL,
    [ProjectBalanceAmount] MONEY NULL,
    [ProjectSupervaisor] VARCHAR(250) NULL,
    [ProjectReference] VARCHAR(MAX) NULL,
    [ProjectDetails] VARCHAR(MAX) NULL,
    [ProjectFinishedInv] VARCHAR(100) NULL,
    [ProjectInvDate] DATE NULL,
    [ProjectProfit] MONEY NULL,
    [FinishedPer] VARCHAR(100) NULL,
    [ProjBranch] VARCHAR(100) NULL,
    [ProjVcNo] INT NULL,
    [ProjectAssignedPersons] VARCHAR(MAX) NULL,
    [ProjectCashINVAmt] MONEY NULL,
    [ProjectBankINVAmt] MONEY NULL,
    [ProjectReceiptAmt] MONEY NULL,
    [ProjectCustom1] VARCHAR(250) NULL,
    [ProjectCustom2] VARCHAR(250) NULL,
    [ProjectCustom3] VARCHAR(250) NULL,
    [ProjectCustom4] VARCHAR(250) NULL,
    [ProjectCustom5] VARCHAR(250) NULL,
    [ProjectRefNo] VARCHAR(50) NULL,
    [DateModified] VARCHAR(100) NULL,
    [ProjectWIPCategory] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[RackHeadTbl] (
    [RackID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [RackBranch] VARCHAR(50) NULL,
    [RackName] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[Reminder] (
    [RemID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [RemDate] DATE NULL,
    [RemStatus] VARCHAR(50) NULL,
    [RemNote] VARCHAR(MAX) NULL,
    [ReminderBranch] VARCHAR(50) NULL,
    [RemUser] VARCHAR(50) NULL,
    [RemBranch] VARCHAR(50) NULL,
    [RemDescription] VARCHAR(MAX) NULL,
    [RemVoucher] VARCHAR(50) NULL,
    [RemVoucherNumber] INT NULL,
    [RemParty] VARCHAR(250) NULL
);

CREATE TABLE [dbo].[ReportTittle] (
    [RptID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [RptBranch] VARCHAR(50) NULL,
    [RptTittle] VARCHAR(250) NULL,
    [RptDateFrmAndTo] VARCHAR(250) NULL,
    [ReportGeneratedAt] VARCHAR(250) NULL,
    [OpeningBalance] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[StockLocationHead] (
    [LocID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [StockLocBranch] VARCHAR(100) NULL,
    [StockLocationName] VARCHAR(150) NULL,
    [StockLocationQty] MONEY NULL,
    [LocationStkIN] MONEY NULL,
    [LocationStkOUT] MONEY NULL
);

CREATE TABLE [dbo].[TaxHeadTbl] (
    [TaxMnID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TaxSpecifcID] VARCHAR(50) NULL,
    [PurchaseVATPer] MONEY NULL,
    [SalesVatPer] MONEY NULL,
    [CGSTPer] MONEY NULL,
    [SGSTPer] MONEY NULL,
    [IGSTPer] MONEY NULL,
    [CessPer] MONEY NULL,
    [TCDiscription] VARCHAR(300) NULL
);

-- InitAdapter is missing: strings take the DataTable MaxLength, Decimal MONEY and Date DATE (the inline SQL passes SqlDbType.Money/Date), TimeSpan TIME, Byte() VARBINARY(MAX).
CREATE TABLE [dbo].[TransactionSingleTBL] (
    [MSID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MSVoucherName] VARCHAR(50) NULL,
    [MSVoucherType] VARCHAR(50) NULL,
    [MSInvNo] INT NULL,
    [MSParyt] VARCHAR(250) NULL,
    [MSTaxNo] VARCHAR(50) NULL,
    [MSReference] VARCHAR(MAX) NULL,
    [MSDate] DATE NULL,
    [MSTime] TIME NULL,
    [MSPriceList] VARCHAR(50) NULL,
    [MSEmployee] VARCHAR(50) NULL,
    [MSUser] VARCHAR(50) NULL,
    [MSBranch] VARCHAR(50) NULL,
    [MSTotalQty] MONEY NULL,
    [MSSgstTotal] MONEY NULL,
    [MSCgstTotal] MONEY NULL,
    [MSIgstTotal] MONEY NULL,
    [MSCessTotal] MONEY NULL,
    [MSGrandTotal] MONEY NULL,
    [MSDiscountTotal] MONEY NULL,
    [MSTaxableAmtTotal] MONEY NULL,
    [MSTaxTotal] MONEY NULL,
    [MSNetTotal] MONEY NULL,
    [MSProfitTotal] MONEY NULL,
    [MSModeOfPayment] VARCHAR(50) NULL,
    [MSMOPCashAccount] VARCHAR(250) NULL,
    [MSMOPCashAmt] MONEY NULL,
    [MSMOPBankAccount] VARCHAR(250) NULL,
    [MSMOPBankAmt] MONEY NULL,
    [MSMOPCreditAccount] VARCHAR(250) NULL,
    [MSMOPCreditAmt] MONEY NULL,
    [MSExtraAccounts] MONEY NULL,
    [MSExtraAccDetails] VARCHAR(MAX) NULL,
    [MSNarration] VARCHAR(MAX) NULL,
    [MSImportingStatus] VARCHAR(50) NULL,
    [MSAmtInwords] VARCHAR(MAX) NULL,
    [MSCollectedAmt] MONEY NULL,
    [MSBalanceAmt] MONEY NULL,
    [MSExtraAccAmt] MONEY NULL,
    [MSNetMinExtraAcc] MONEY NULL,
    [MSDestinationBranch] VARCHAR(50) NULL,
    [MSTransactionBranch] VARCHAR(50) NULL,
    [MSProcessStatus] VARCHAR(50) NULL,
    [MSStkLocation] VARCHAR(150) NULL,
    [MSStkDestLocation] VARCHAR(150) NULL,
    [MSRoud] MONEY NULL,
    [MSRoudSymbol] VARCHAR(50) NULL,
    [MSProjectRef] VARCHAR(100) NULL,
    [MSArea] VARCHAR(100) NULL,
    [MSTotalCost] MONEY NULL,
    [MSTAXCatShortNo] VARCHAR(100) NULL,
    [MSDateTime] VARCHAR(100) NULL,
    [MSPartyState] VARCHAR(100) NULL,
    [MSPartyStateCode] VARCHAR(100) NULL,
    [MSGSTTransactonType] VARCHAR(100) NULL,
    [MSGSTBusinessType] VARCHAR(100) NULL,
    [MSConvCurrencyNM] VARCHAR(100) NULL,
    [MSConvCurrencyRate] MONEY NULL,
    [MSConvPriceTotal] MONEY NULL,
    [MSConvDiscTotal] MONEY NULL,
    [MSConvNetPriceTotal] MONEY NULL,
    [MSConvTaxTotal] MONEY NULL,
    [MSConvNetTotal] MONEY NULL,
    [MSConvInwords] VARCHAR(MAX) NULL,
    [MDueDate] DATE NULL,
    [MSRef1] VARCHAR(MAX) NULL,
    [MSRef2] VARCHAR(MAX) NULL,
    [MSRef3] VARCHAR(250) NULL,
    [MSRef4] VARCHAR(250) NULL,
    [MSRef5] VARCHAR(250) NULL,
    [MSRef6] VARCHAR(250) NULL,
    [MSRef7] VARCHAR(250) NULL,
    [MSRef8] VARCHAR(250) NULL,
    [MSRef9] VARCHAR(250) NULL,
    [MSRef10] VARCHAR(250) NULL,
    [MSNonTaxableValue] MONEY NULL,
    [MSPartyMob] VARCHAR(50) NULL,
    [MSPartyAddress] VARCHAR(MAX) NULL,
    [MSOrderType] VARCHAR(50) NULL,
    [MSOrderRef] VARCHAR(250) NULL,
    [MSProfitPer] MONEY NULL,
    [MSShift] VARCHAR(100) NULL,
    [MSFreeQty] MONEY NULL,
    [MSFreeAmt] MONEY NULL,
    [MSOrderID] VARCHAR(50) NULL,
    [MSTaxCalculationMode] VARCHAR(100) NULL,
    [MSCustomsDate] DATE NULL,
    [MSCustomsDocNo] VARCHAR(100) NULL,
    [MSCustomsCurrency] VARCHAR(100) NULL,
    [MSCustomsBillAmt] MONEY NULL,
    [MSCustomsCIFValue] MONEY NULL,
    [MSCustomsDuty] MONEY NULL,
    [MSCustomsTaxable] MONEY NULL,
    [MSCustomsVAT] MONEY NULL,
    [MSCustomsOtherCharges] MONEY NULL,
    [MSCustomsDefinite] MONEY NULL,
    [MSCustomsMOP] VARCHAR(250) NULL,
    [MSTotalLastCost] MONEY NULL,
    [MSTotalAverageCost] MONEY NULL,
    [MSTotalLandingCost] MONEY NULL,
    [MSWIPRef] VARCHAR(100) NULL,
    [MSEmployeeMob] VARCHAR(50) NULL,
    [MSRefImageURL1] VARCHAR(250) NULL,
    [MSRefImage1] VARBINARY(MAX) NULL,
    [MSRefImageURL2] VARCHAR(250) NULL,
    [MSRefImage2] VARBINARY(MAX) NULL,
    [MSRefImageURL3] VARCHAR(250) NULL,
    [MSRefImage3] VARBINARY(MAX) NULL,
    [MSRefImageURL4] VARCHAR(250) NULL,
    [MSRefImage4] VARBINARY(MAX) NULL,
    [MSRefImageURL5] VARCHAR(250) NULL,
    [MSRefImage5] VARBINARY(MAX) NULL,
    [MSRefImageURL6] VARCHAR(250) NULL,
    [MSRefImage6] VARBINARY(MAX) NULL,
    [IsOpenVoucher] VARCHAR(100) NULL,
    [OpenVoucherPCName] VARCHAR(100) NULL,
    [MUUID] VARCHAR(50) NULL -- not in the DataTable; 002 NbrStore reads it as text and Guid.TryParse-s it; nothing writes it
);

-- InitAdapter is missing: strings take the DataTable MaxLength, Decimal MONEY and Date DATE (the inline SQL passes SqlDbType.Money/Date), TimeSpan TIME.
CREATE TABLE [dbo].[TransactionsTBL] (
    [MID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MVoucherName] VARCHAR(50) NULL,
    [MVoucherType] VARCHAR(50) NULL,
    [MInvNo] INT NULL,
    [MParty] VARCHAR(250) NULL,
    [MTaxNo] VARCHAR(50) NULL,
    [MReference] VARCHAR(MAX) NULL,
    [MDate] DATE NULL,
    [MTime] TIME NULL,
    [MPriceList] VARCHAR(50) NULL,
    [MEmployee] VARCHAR(50) NULL,
    [MMop] VARCHAR(50) NULL,
    [MUser] VARCHAR(50) NULL,
    [MBranch] VARCHAR(50) NULL,
    [MSlNo] INT NULL,
    [MItemName] VARCHAR(MAX) NULL,
    [MItemNameOthLang] NVARCHAR(MAX) NULL,
    [MItemCode] VARCHAR(100) NULL,
    [MBarcode] VARCHAR(100) NULL,
    [MModeOfItem] VARCHAR(50) NULL,
    [MUnit] VARCHAR(50) NULL,
    [MCategory] VARCHAR(50) NULL,
    [MManufacturer] VARCHAR(50) NULL,
    [MRack] VARCHAR(50) NULL,
    [MBatchCode] VARCHAR(50) NULL,
    [MBatchPackingDt] DATE NULL,
    [MBatchExpiry] DATE NULL,
    [MTaxClass] VARCHAR(50) NULL,
    [MTaxPer] MONEY NULL,
    [MQty] MONEY NULL,
    [MQtyIN] MONEY NULL,
    [MQtyOUT] MONEY NULL,
    [MRate] MONEY NULL,
    [MDiscountPercPerItem] MONEY NULL,
    [MDiscAmtPerItem] MONEY NULL,
    [MTaxableRatePerItem] MONEY NULL,
    [MTaxRatePerItem] MONEY NULL,
    [MTaxableRateWithTax] MONEY NULL,
    [MSgstPer] MONEY NULL,
    [MSgstAmtTotal] MONEY NULL,
    [MCgstPer] MONEY NULL,
    [MCgstAmtTotal] MONEY NULL,
    [MIGstPer] MONEY NULL,
    [MIgstAmtTotal] MONEY NULL,
    [MCessPer] MONEY NULL,
    [MCessAmtTotal] MONEY NULL,
    [MGrandTotal] MONEY NULL,
    [MDiscountTotal] MONEY NULL,
    [MTaxableTotal] MONEY NULL,
    [MTaxTotal] MONEY NULL,
    [MNetTotal] MONEY NULL,
    [MCostRate] MONEY NULL,
    [MSalesRate] MONEY NULL,
    [MWholeSaleRate] MONEY NULL,
    [MMrpRate] MONEY NULL,
    [MProfitPerQty] MONEY NULL,
    [MProfitTotal] MONEY NULL,
    [MLineDescription] VARCHAR(MAX) NULL,
    [MProcessingStatus] VARCHAR(50) NULL,
    [MBatchStatus] VARCHAR(50) NULL,
    [MUnitConvStatus] VARCHAR(50) NULL,
    [MQtyCombalance] MONEY NULL,
    [MDestinationBranch] VARCHAR(50) NULL,
    [MTransactionBranch] VARCHAR(50) NULL,
    [MProcessStatus] VARCHAR(50) NULL,
    [MItemDescription] VARCHAR(MAX) NULL,
    [MImportingReference] VARCHAR(MAX) NULL,
    [MPartyItemReference] VARCHAR(100) NULL,
    [MWarranty] VARCHAR(100) NULL,
    [MCountryOfOrigin] VARCHAR(100) NULL,
    [MCustomize1] VARCHAR(100) NULL,
    [MCustomize2] VARCHAR(100) NULL,
    [MCustomize3] VARCHAR(100) NULL,
    [MImportVoucher] VARCHAR(100) NULL,
    [MImportVoucherNo] VARCHAR(100) NULL,
    [MImportVoucherReference] VARCHAR(MAX) NULL,
    [MImportVoucherDate] DATE NULL,
    [MStkLocation] NVARCHAR(150) NULL,
    [MTransferVerify] VARCHAR(250) NULL,
    [MProjectRef] VARCHAR(100) NULL,
    [MArea] VARCHAR(100) NULL,
    [MTotalCost] MONEY NULL,
    [MTAXCatShortNo] VARCHAR(100) NULL,
    [MRateExtraAddDivided] MONEY NULL,
    [MTotalLandingCost] MONEY NULL,
    [MLandingCostPerUnit] MONEY NULL,
    [MPartyState] VARCHAR(100) NULL,
    [MPartyStateCode] VARCHAR(100) NULL,
    [MGSTTransactonType] VARCHAR(100) NULL,
    [MGSTBusinessType] VARCHAR(100) NULL,
    [MConvCurrencyNM] VARCHAR(100) NULL,
    [MConvCurrencyRate] MONEY NULL,
    [MConvItemRate] MONEY NULL,
    [MConvPriceTotal] MONEY NULL,
    [MConvDiscTotal] MONEY NULL,
    [MConvNetPrice] MONEY NULL,
    [MConvTaxTotal] MONEY NULL,
    [MConvNetTotal] MONEY NULL,
    [MUpdRetaiPricePer] MONEY NULL,
    [MUpdRetaiPriceAmt] MONEY NULL,
    [MUpdWholesalePricePer] MONEY NULL,
    [MUpdWholesalePriceAmt] MONEY NULL,
    [MUpdMRPPer] MONEY NULL,
    [MUpdMRPAmt] MONEY NULL,
    [MSection] VARCHAR(50) NULL,
    [MServiceReminder] VARCHAR(50) NULL,
    [MServiceRemindDays] VARCHAR(50) NULL,
    [MServiceDueDate] DATE NULL,
    [MDueTittle] VARCHAR(50) NULL,
    [MNonTaxableValue] MONEY NULL,
    [MOrderType] VARCHAR(50) NULL,
    [MSOrderRef] VARCHAR(250) NULL,
    [MProfitPer] MONEY NULL,
    [MFreeQty] MONEY NULL,
    [MFreeAmt] MONEY NULL,
    [MFreePandL] MONEY NULL,
    [MCountedQty] MONEY NULL,
    [MNetCosting] MONEY NULL,
    [MCoxtPlusTax] MONEY NULL,
    [MOrderID] VARCHAR(50) NULL,
    [MPrint] VARCHAR(50) NULL,
    [MUnitCostInclVAT] MONEY NULL,
    [MTotalCostInclVAT] MONEY NULL,
    [MUnitSalesinclVAT] MONEY NULL,
    [MTotalSalesinclVAT] MONEY NULL,
    [MUnitProfitAsInclVAT] MONEY NULL,
    [MTotalProfitAsInclVAT] MONEY NULL,
    [MKOTPass] VARCHAR(50) NULL,
    [MStockInHand] MONEY NULL,
    [MRebatePer] MONEY NULL,
    [MRebateAmt] MONEY NULL,
    [MRebateSupplier] VARCHAR(250) NULL,
    [MTotalAfterDisc] MONEY NULL,
    [MLastCost] MONEY NULL,
    [MLastCostTotal] MONEY NULL,
    [MAverageCost] MONEY NULL,
    [MAverageCostTotal] MONEY NULL,
    [MlandingCost] MONEY NULL,
    [MlandingCostTotal] MONEY NULL,
    [MShift] VARCHAR(50) NULL,
    [MImageURL] VARCHAR(250) NULL,
    [MImage] IMAGE NULL,
    [MUniqueLineIDVoucher] VARCHAR(100) NULL,
    [MUniqueLineIDTarget] VARCHAR(100) NULL,
    [MImportedQty] MONEY NULL,
    [MPendingQty] MONEY NULL,
    [MUniqueLineIDTargetVcType] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[TransactioRpdWidth] (
    [ID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ComonVcName] VARCHAR(50) NULL,
    [MDate] VARCHAR(50) NULL,
    [MBranch] VARCHAR(50) NULL,
    [MVoucher] VARCHAR(50) NULL,
    [MVoucherType] VARCHAR(50) NULL,
    [MInvNo] VARCHAR(50) NULL,
    [MParty] VARCHAR(50) NULL,
    [MTaxNo] VARCHAR(50) NULL,
    [MRef] VARCHAR(50) NULL,
    [MPriceList] VARCHAR(50) NULL,
    [MEmployee] VARCHAR(50) NULL,
    [MMop] VARCHAR(50) NULL,
    [MUser] VARCHAR(50) NULL,
    [MItem] VARCHAR(50) NULL,
    [MItemOthLang] VARCHAR(50) NULL,
    [MItemCode] VARCHAR(50) NULL,
    [MBarcode] VARCHAR(50) NULL,
    [MModeofitem] VARCHAR(50) NULL,
    [MUnit] VARCHAR(50) NULL,
    [MCategory] VARCHAR(50) NULL,
    [MManufacturer] VARCHAR(50) NULL,
    [MRack] VARCHAR(50) NULL,
    [MBatchCode] VARCHAR(50) NULL,
    [MExpDate] VARCHAR(50) NULL,
    [MTaxClass] VARCHAR(50) NULL,
    [MTaxPer] VARCHAR(50) NULL,
    [MQty] VARCHAR(50) NULL,
    [MRate] VARCHAR(50) NULL,
    [MDiscPerPerQty] VARCHAR(50) NULL,
    [MDiscAmtPerItem] VARCHAR(50) NULL,
    [MTaxableRatePerItem] VARCHAR(50) NULL,
    [MTaxRatePerItem] VARCHAR(50) NULL,
    [MTaxableRateWithTax] VARCHAR(50) NULL,
    [MGrandTotal] VARCHAR(50) NULL,
    [MDiscTotal] VARCHAR(50) NULL,
    [MTaxableTotal] VARCHAR(50) NULL,
    [MTaxTotal] VARCHAR(50) NULL,
    [MNetTotal] VARCHAR(50) NULL,
    [MCostRate] VARCHAR(50) NULL,
    [MProfitPerQty] VARCHAR(50) NULL,
    [MProfitTotal] VARCHAR(50) NULL,
    [MLineDescription] VARCHAR(50) NULL,
    [MImportStatus] VARCHAR(50) NULL,
    [MSDate] VARCHAR(50) NULL,
    [MSVC] VARCHAR(50) NULL,
    [MSType] VARCHAR(50) NULL,
    [MSBranch] VARCHAR(50) NULL,
    [MSInvNo] VARCHAR(50) NULL,
    [MSParty] VARCHAR(50) NULL,
    [MSTaxNo] VARCHAR(50) NULL,
    [MSRef] VARCHAR(50) NULL,
    [MSPriceList] VARCHAR(50) NULL,
    [MSEmployee] VARCHAR(50) NULL,
    [MSUser] VARCHAR(50) NULL,
    [MSTotQty] VARCHAR(50) NULL,
    [MSGrandTotal] VARCHAR(50) NULL,
    [MSDiscount] VARCHAR(50) NULL,
    [MSTaxable] VARCHAR(50) NULL,
    [MSTax] VARCHAR(50) NULL,
    [MSNetAmt] VARCHAR(50) NULL,
    [MSProfit] VARCHAR(50) NULL,
    [MSMOP] VARCHAR(50) NULL,
    [MSMOPCashAC] VARCHAR(50) NULL,
    [MSMOPCashAmt] VARCHAR(50) NULL,
    [MSMOPBankAc] VARCHAR(50) NULL,
    [MSMOPBankAmt] VARCHAR(50) NULL,
    [MSMOPCreditAc] VARCHAR(50) NULL,
    [MSMOPCreditAmt] VARCHAR(50) NULL,
    [MSExtraAcc] VARCHAR(50) NULL,
    [MSExtraAccDetails] VARCHAR(50) NULL,
    [MSExtraAccAmt] VARCHAR(50) NULL,
    [MSNarration] VARCHAR(50) NULL,
    [MSNetMinExtraAcc] VARCHAR(50) NULL,
    [MSDestBranch] VARCHAR(50) NULL,
    [MSImportingStatus] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[UnitConvertionHead] (
    [ConvID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ConvItemCode] VARCHAR(100) NULL,
    [ConvMainUnit] VARCHAR(50) NULL,
    [ConvtedUnit] MONEY NULL,
    [ConvUnitOfMessure] VARCHAR(50) NULL,
    [ConvCostPrice] MONEY NULL,
    [ConvRetailPrice] MONEY NULL,
    [ConvWholesalePrice] MONEY NULL,
    [ConvMRP] MONEY NULL,
    [ConvBarcode] VARCHAR(100) NULL,
    [ConvItemName] NVARCHAR(MAX) NULL,
    [ConvLastCost] MONEY NULL,
    [ConvAverageCost] MONEY NULL,
    [ConvLandingCost] MONEY NULL
);

CREATE TABLE [dbo].[UnitTbl] (
    [UnitID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UnitName] VARCHAR(50) NULL
);

-- UserAppAccess and UserGroup come from the newer 002 UserAcc2TableAdapter.
CREATE TABLE [dbo].[UserAcc2] (
    [UsrID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] VARCHAR(100) NULL,
    [Password] VARCHAR(100) NULL,
    [UserRoll] VARCHAR(50) NULL,
    [UsrBranch] VARCHAR(50) NULL,
    [AllowedPC] VARCHAR(100) NULL,
    [BranchAccess] VARCHAR(100) NULL,
    [UsrPin] VARCHAR(100) NULL,
    [CopyBranch] VARCHAR(100) NULL,
    [CopyVoucher] VARCHAR(100) NULL,
    [CopyVoucherNumber] MONEY NULL,
    [UserAppAccess] VARCHAR(100) NULL, -- 002 UserAcc2TableAdapter (VarChar); length guessed
    [UserGroup] VARCHAR(100) NULL -- 002 UserAcc2TableAdapter (VarChar); holds UserGroup_TBL.GroupName; length guessed
);

CREATE TABLE [dbo].[UsrPrmiss] (
    [PrmID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PerUserName] VARCHAR(100) NULL,
    [PVoucher] VARCHAR(100) NULL,
    [PView] VARCHAR(100) NULL,
    [PNew] VARCHAR(50) NULL,
    [PEdit] VARCHAR(50) NULL,
    [PDelete] VARCHAR(50) NULL,
    [PViewPrevious] VARCHAR(50) NULL,
    [PPrint] VARCHAR(50) NULL,
    [POptions] VARCHAR(50) NULL,
    [PImport] VARCHAR(50) NULL,
    [PAttach] VARCHAR(50) NULL,
    [PExtraAcc] VARCHAR(50) NULL,
    [PShowProfit] VARCHAR(50) NULL,
    [PBillWiseSettle] VARCHAR(50) NULL,
    [PDateEdit] VARCHAR(50) NULL,
    [PItemDiscPer] VARCHAR(50) NULL,
    [PItemDiscAmt] VARCHAR(50) NULL,
    [PBillDiscAmt] VARCHAR(50) NULL,
    [PBillDiscPer] VARCHAR(50) NULL,
    [PerType] VARCHAR(100) NULL
);

-- InitAdapter is missing: strings take the DataTable MaxLength (VARCHAR), Byte() VARBINARY(MAX).
CREATE TABLE [dbo].[VoucherSettingTBL] (
    [VcSetID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VoucherType] NVARCHAR(50) NULL,
    [VoucherName] VARCHAR(50) NULL,
    [VoucherBranch] VARCHAR(50) NULL,
    [WSno] VARCHAR(50) NULL,
    [WItem] VARCHAR(50) NULL,
    [WDefLang] VARCHAR(50) NULL,
    [WItemCode] VARCHAR(50) NULL,
    [WBarCode] VARCHAR(50) NULL,
    [WMode] VARCHAR(50) NULL,
    [WUnit] VARCHAR(50) NULL,
    [WCategory] VARCHAR(50) NULL,
    [WManufacurer] VARCHAR(50) NULL,
    [WRack] VARCHAR(50) NULL,
    [WBatchCode] VARCHAR(50) NULL,
    [WExpDate] VARCHAR(50) NULL,
    [WTaxClass] VARCHAR(50) NULL,
    [WTaxPer] VARCHAR(50) NULL,
    [WQty] VARCHAR(50) NULL,
    [WRate] VARCHAR(50) NULL,
    [WDiscPerPerQty] VARCHAR(50) NULL,
    [WDiscAmtPerQty] VARCHAR(50) NULL,
    [WTaxablePerQty] VARCHAR(50) NULL,
    [WTaxPerQty] VARCHAR(50) NULL,
    [WWithTaxPerQty] VARCHAR(50) NULL,
    [WSGSTPer] VARCHAR(50) NULL,
    [WSGSTAmt] VARCHAR(50) NULL,
    [WCGSTPer] VARCHAR(50) NULL,
    [WCGSTAmt] VARCHAR(50) NULL,
    [WIGSTPer] VARCHAR(50) NULL,
    [WIGSTAmt] VARCHAR(50) NULL,
    [WCESSPer] VARCHAR(50) NULL,
    [WCESSAmt] VARCHAR(50) NULL,
    [WGrandTotal] VARCHAR(50) NULL,
    [WDiscTotal] VARCHAR(50) NULL,
    [WTaxableTotal] VARCHAR(50) NULL,
    [WTaxTotal] VARCHAR(50) NULL,
    [WNetAmt] VARCHAR(50) NULL,
    [PrintMode] VARCHAR(50) NULL,
    [RestrictRePrint] VARCHAR(50) NULL,
    [BillDiscount] VARCHAR(50) NULL,
    [ItemDiscountPer] VARCHAR(50) NULL,
    [ItemDiscountAmt] VARCHAR(50) NULL,
    [ZeroValueVoucherProcess] VARCHAR(50) NULL,
    [ChaingeVCDateAndTime] VARCHAR(50) NULL,
    [Costing] VARCHAR(50) NULL,
    [SMSAction] VARCHAR(50) NULL,
    [SMSText] VARCHAR(MAX) NULL,
    [PartySelection] VARCHAR(50) NULL,
    [DefaultItemSearchMode] VARCHAR(50) NULL,
    [EditRate] VARCHAR(50) NULL,
    [ZeroValueItemEntry] VARCHAR(50) NULL,
    [NegativeStockProcess] VARCHAR(50) NULL,
    [DefaultPrintTemplate] VARCHAR(50) NULL,
    [VoucherHead] VARCHAR(50) NULL,
    [VCToHead] VARCHAR(50) NULL,
    [VCNoHead] VARCHAR(50) NULL,
    [Prefix] VARCHAR(50) NULL,
    [Suffix] VARCHAR(50) NULL,
    [LastINVNo] VARCHAR(50) NULL,
    [TandC] VARCHAR(MAX) NULL,
    [DefPriceList] VARCHAR(50) NULL,
    [DefEmployee] VARCHAR(50) NULL,
    [DefMOP] VARCHAR(50) NULL,
    [WSearchItemName] VARCHAR(50) NULL,
    [WSearchDefLang] VARCHAR(50) NULL,
    [WSearchItemCode] VARCHAR(50) NULL,
    [WSearchBarcode] VARCHAR(50) NULL,
    [WSearchCost] VARCHAR(50) NULL,
    [WSearchRetail] VARCHAR(50) NULL,
    [WSearchWholeSale] VARCHAR(50) NULL,
    [WSearchMRP] VARCHAR(50) NULL,
    [LastVcNoB] VARCHAR(50) NULL,
    [TaxCalcMode] VARCHAR(50) NULL,
    [WItemDescription] VARCHAR(50) NULL,
    [WImportingReference] VARCHAR(MAX) NULL,
    [WPartyItemReference] VARCHAR(50) NULL,
    [WWarranty] VARCHAR(50) NULL,
    [WCountryOfOrigin] VARCHAR(50) NULL,
    [WCustomize1] VARCHAR(50) NULL,
    [WCustomize2] VARCHAR(50) NULL,
    [WCustomize3] VARCHAR(50) NULL,
    [DefaultStkLocation] VARCHAR(50) NULL,
    [MinMaxPriceVouchers] VARCHAR(50) NULL,
    [SMSSendingMode] VARCHAR(100) NULL,
    [DefTAXCatShortNo] VARCHAR(100) NULL,
    [SMSTemplateID] VARCHAR(100) NULL,
    [WUpdRetailPricePer] VARCHAR(100) NULL,
    [WUpdRetailPriceAmt] VARCHAR(100) NULL,
    [WUpdWholesalePricePer] VARCHAR(100) NULL,
    [WUpdWholesalePriceAmt] VARCHAR(100) NULL,
    [WUpdMRPPer] VARCHAR(100) NULL,
    [WUpdMRPAmt] VARCHAR(100) NULL,
    [VoucherQRcode] VARBINARY(MAX) NULL,
    [DefaultSearchFocus] VARCHAR(100) NULL,
    [PrintPageSize] VARCHAR(50) NULL,
    [PageSizeTemplate] VARCHAR(100) NULL,
    [PrintWidth] VARCHAR(50) NULL,
    [PrintHeight] VARCHAR(50) NULL,
    [AutoSalesPriceUpdate] VARCHAR(50) NULL,
    [PriceListSelection] VARCHAR(50) NULL,
    [WCostRate] VARCHAR(50) NULL,
    [WFreeQty] VARCHAR(50) NULL,
    [WFreeAmt] VARCHAR(50) NULL,
    [HoldTransaction] VARCHAR(50) NULL,
    [WCostPlusTax] VARCHAR(50) NULL,
    [ItemwisePrintSelection] VARCHAR(50) NULL,
    [WEmployee] VARCHAR(50) NULL,
    [WLineDescription] VARCHAR(50) NULL,
    [SummarizeItemsOnBarcodeScan] VARCHAR(50) NULL,
    [WStockLocation] VARCHAR(50) NULL,
    [WPicture] VARCHAR(50) NULL,
    [WLandingCost] VARCHAR(50) NULL,
    [WAverageCost] VARCHAR(50) NULL,
    [WLastCost] VARCHAR(50) NULL,
    [CompulsoryEmployeeSelect] VARCHAR(50) NULL,
    [WSearchLastPCost] VARCHAR(50) NOT NULL,
    [WSearchAvgCost] VARCHAR(50) NOT NULL,
    [WSearchLandedCost] VARCHAR(50) NOT NULL
);

-- The first branch's voucher settings as NewBranch makes them for a branch (one row per voucher name
-- the update writes, with its type and the three search-cost widths 0) and VoucherDefault's branch
-- path then fills them (VoucherDefault.2.vb): the stock and trading vouchers take its column widths,
-- rules, headings and defaults (headings left empty there are NULL, as the bound boxes store them),
-- the accounting vouchers its print settings.
INSERT INTO [dbo].[VoucherSettingTBL] ([VoucherName], [VoucherType], [VoucherBranch], [WSno], [WItem],
    [WDefLang], [WItemCode], [WBarCode], [WMode], [WUnit], [WCategory], [WManufacurer], [WRack],
    [WBatchCode], [WExpDate], [WTaxClass], [WTaxPer], [WQty], [WRate], [WDiscPerPerQty], [WDiscAmtPerQty],
    [WTaxablePerQty], [WTaxPerQty], [WWithTaxPerQty], [WSGSTPer], [WSGSTAmt], [WCGSTPer], [WCGSTAmt],
    [WIGSTPer], [WIGSTAmt], [WCESSPer], [WCESSAmt], [WGrandTotal], [WDiscTotal], [WTaxableTotal],
    [WTaxTotal], [WNetAmt], [WItemDescription], [WImportingReference], [WPartyItemReference], [WWarranty],
    [WCountryOfOrigin], [WCustomize1], [WCustomize2], [WCustomize3], [BillDiscount], [ItemDiscountPer],
    [ItemDiscountAmt], [ZeroValueVoucherProcess], [ChaingeVCDateAndTime], [Costing], [EditRate],
    [NegativeStockProcess], [MinMaxPriceVouchers], [PriceListSelection], [HoldTransaction],
    [ItemwisePrintSelection], [PrintMode], [DefEmployee], [TaxCalcMode], [DefaultStkLocation],
    [DefaultItemSearchMode], [DefaultSearchFocus], [WSearchItemName], [WSearchDefLang], [WSearchItemCode],
    [WSearchBarcode], [WSearchCost], [WSearchRetail], [WSearchWholeSale], [WSearchMRP], [WSearchLastPCost],
    [WSearchAvgCost], [WSearchLandedCost], [VoucherHead], [VCToHead], [VCNoHead], [DefPriceList],
    [DefTAXCatShortNo], [DefMOP])
SELECT [Name], [Type], 'Main Branch', '40', '140', '0', '90', '0', '0', '40', '0', '0', '0', '0', '0', '0',
    '40', '60', '60', '45', '45', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '80', '80', '80',
    '80', '80', '0', '0', '0', '0', '0', '0', '0', '0', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow',
    'Auto Update As New Cost', 'Allow', 'Reject', 'Allow', 'Enable', 'Enable', 'Disable',
    'Show Print Preview', 'Employee', 'Rate Excluded Tax', '<Default>', 'Item Name Search', 'Item Search',
    '250', '0', '150', '100', '100', '100', '100', '100', '0', '0', '0', [VoucherHead], [VCToHead],
    [VCNoHead], [DefPriceList], [DefTAXCatShortNo], [DefMOP]
FROM (VALUES
    ('Sales', 'Sales', 'INVOICE', 'To : ', 'Invoice No : ', 'Retail Price', 'Standard Rated Sales', 'Cash'),
    ('Cash Memo', 'Sales', 'INVOICE', 'To : ', 'Invoice No : ', 'Retail Price', 'Standard Rated Sales', 'Cash'),
    ('Service Register', 'Sales', 'INVOICE', 'To : ', 'Invoice No : ', 'Retail Price', 'Standard Rated Sales', 'Cash'),
    ('POS', 'Sales', 'INVOICE', 'To : ', 'Invoice No : ', 'Retail Price', 'Standard Rated Sales', 'Cash'),
    ('Sales Return', 'Sales Return', 'SALES RETURN', 'From : ', 'Sales Return No : ', 'Retail Price', 'Standard Rated Sales', 'Cash'),
    ('Purchase', 'Purchase', 'PURCHASE', 'From : ', 'Purchase No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'Cash'),
    ('Local Purchase', 'Purchase', 'PURCHASE', 'From : ', 'Purchase No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'Cash'),
    ('Purchase Return', 'Purchase Return', 'PURCHASE RETURN', 'To : ', 'Purchase Return No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'Cash'),
    ('Stock Transfer', 'Stock Transfer', 'STOCK TRANSFER', NULL, 'Stock Transfer No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Quotation', 'Quotation', 'QUOTATION', 'To : ', 'Quotaion No : ', 'Retail Price', 'Standard Rated Sales', 'None'),
    ('Delivery Note', 'Delivery Note', 'DELIVERY NOTE', 'To : ', 'Delivery Note No : ', 'Retail Price', 'Standard Rated Sales', 'None'),
    ('Receipt Note', 'Receipt Note', 'RECEIPT NOTE', 'From : ', 'Receipt Note No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Job Card', 'Job Card', 'JOB CARD', NULL, 'Job Card No : ', 'Retail Price', 'Standard Rated Sales', 'None'),
    ('Sales Order', 'Sales Order', 'SALES ORDER', NULL, 'Sales Order No : ', 'Retail Price', 'Standard Rated Sales', 'None'),
    ('Purchase Order', 'Purchase Order', 'PURCHASE ORDER', NULL, 'Purchase Order No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Opening Stock', 'Opening Stock', 'OPENING STOCK', NULL, 'Opening Stock No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Stock Adjustment IN', 'Stock Adjustment IN', 'STOCK ADJUSTMENT IN', NULL, 'Stock IN No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Stock Adjustment OUT', 'Stock Adjustment OUT', 'STOCK ADJUSTMENT OUT', NULL, 'Stock OUT No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Production', 'Production', 'PRODUCTION', NULL, 'Production No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Physical Stock', 'Physical Stock', 'Physical Stock', NULL, 'Physical Stock No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Proforma Invoice', 'Proforma Invoice', 'PROFORMA INVOICE', 'To : ', 'Document No : ', 'Retail Price', 'Standard Rated Sales', 'None'),
    ('Project', 'Project', 'PROJECT', NULL, 'Project No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None'),
    ('Location Transfer', 'Location Transfer', 'LOCATION TRANSFER', NULL, 'Location Transfer No : ', 'Cost Price', 'Standard Rated Domestic Purchases', 'None')) AS [Defaults] ([Name], [Type], [VoucherHead], [VCToHead], [VCNoHead], [DefPriceList], [DefTAXCatShortNo], [DefMOP]);
INSERT INTO [dbo].[VoucherSettingTBL] ([VoucherName], [VoucherType], [VoucherBranch], [PrintMode], [RestrictRePrint], [VoucherHead], [VCToHead], [VCNoHead], [WSearchLastPCost], [WSearchAvgCost], [WSearchLandedCost]) VALUES
    ('Receipt', 'Receipt', 'Main Branch', 'Show Print Preview', 'Allow', 'Receipt', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('Payment', 'Payment', 'Main Branch', 'Show Print Preview', 'Allow', 'Payment', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('Journal', 'Journal', 'Main Branch', 'Show Print Preview', 'Allow', 'Journal', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('Contra', 'Contra', 'Main Branch', 'Show Print Preview', 'Allow', 'Contra', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('Opening', 'Opening', 'Main Branch', 'Show Print Preview', 'Allow', 'Opening', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('JournalAdv', 'JournalAdv', 'Main Branch', 'Show Print Preview', 'Allow', 'JournalAdv', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('Receipt (Customers)', 'Receipt (Customers)', 'Main Branch', 'Show Print Preview', 'Allow', 'Receipt (Customers)', 'To :', 'Voucher No. ', '0', '0', '0'),
    ('Payment (Suppliers)', 'Payment (Suppliers)', 'Main Branch', 'Show Print Preview', 'Allow', 'Payment (Suppliers)', 'To :', 'Voucher No. ', '0', '0', '0');

CREATE TABLE [dbo].[DataEntryUpd] (
    [DEntryID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UpdName] VARCHAR(250) NULL,
    [Status] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[SMSSettingsTBL] (
    [SMSSetID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SMSSetWebsite] VARCHAR(250) NULL,
    [SMSSetAPI1] VARCHAR(250) NULL,
    [SMSSetUserName] VARCHAR(250) NULL,
    [SMSSetAPI2] VARCHAR(250) NULL,
    [SMSSetPassword] VARCHAR(250) NULL,
    [SMSSetAPI3] VARCHAR(250) NULL,
    [SMSSetSMSTxt] VARCHAR(MAX) NULL,
    [SMSSetAPI4] VARCHAR(250) NULL,
    [SMSSetMobNo] VARCHAR(100) NULL,
    [SMSSetAPI5] VARCHAR(250) NULL,
    [SMSSettCountryCode] VARCHAR(50) NULL,
    [SMSSender] VARCHAR(50) NULL,
    [SMSSenderCode] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[SMSStoreTBL] (
    [SMSStrID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SMSStrDate] DATE NULL,
    [SMSStrUser] VARCHAR(100) NULL,
    [SMSStrBranch] VARCHAR(50) NULL,
    [SMSStrCompany] VARCHAR(250) NULL,
    [SMSStrVoucher] VARCHAR(50) NULL,
    [SMSStrMobno] VARCHAR(50) NULL,
    [SMSStrToName] VARCHAR(250) NULL,
    [SMSStrSMSTxt] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[TaxCategoryHead] (
    [TAXCatID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TAXCatShorName] VARCHAR(100) NULL,
    [TAXCatDiscription] VARCHAR(150) NULL,
    [TAXCatShortNo] VARCHAR(50) NULL,
    [TAXCatCountry] VARCHAR(100) NULL,
    [TAXCATAmount] MONEY NULL,
    [TAXCATAdjustment] MONEY NULL,
    [TAXCATVatAmt] MONEY NULL,
    [TAXCatSorting] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[CurrencyHead] (
    [CurrencyID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Currency] VARCHAR(50) NULL,
    [CurrAmount] VARCHAR(50) NULL,
    [CurrInwMajor] VARCHAR(100) NULL,
    [CurrInwMinor] VARCHAR(100) NULL,
    [CurrDecimalPlace] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[ActivityMonitor2] (
    [AMID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AMDate] DATE NULL,
    [AMDateTime] VARCHAR(100) NULL,
    [AMPCName] VARCHAR(150) NULL,
    [AMUser] VARCHAR(100) NULL,
    [AMAction] VARCHAR(100) NULL,
    [AMBranch] VARCHAR(50) NULL,
    [AMVCType] VARCHAR(100) NULL,
    [AMVCName] VARCHAR(100) NULL,
    [AMVCNo] VARCHAR(50) NULL,
    [AMNotes] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[ProfitMarginTBL] (
    [PMID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PMDate] DATE NULL,
    [PMVCType] VARCHAR(50) NULL,
    [PMVcName] VARCHAR(50) NULL,
    [PMVcNo] INT NULL,
    [PMBranch] VARCHAR(50) NULL,
    [PMParty] VARCHAR(250) NULL,
    [PMTaxNo] VARCHAR(50) NULL,
    [PMRef] VARCHAR(MAX) NULL,
    [PMProductName] VARCHAR(MAX) NULL,
    [PMProductCode] VARCHAR(100) NULL,
    [PMQty] MONEY NULL,
    [PMProductCostRate] MONEY NULL,
    [PMProductSalesPrice] MONEY NULL,
    [PMProfit] MONEY NULL,
    [PMEXCLVat] MONEY NULL,
    [PMVAT] MONEY NULL,
    [PMLineDescription] VARCHAR(MAX) NULL,
    [PMNarraton] VARCHAR(MAX) NULL,
    [PMFromula] VARCHAR(150) NULL
);

-- No adapter in any file: types from the DataTable (AutoIncrement key) and the inline @BarcodePIC VarBinary.
CREATE TABLE [dbo].[BarcodeImageTbl] (
    [IMGID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BarcodePIC] VARBINARY(MAX) NULL
);

CREATE TABLE [dbo].[CountryListTBL] (
    [CLID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ConCountry] VARCHAR(100) NULL,
    [ConCurrencyMode] VARCHAR(100) NULL,
    [CurMajorCurrency] VARCHAR(50) NULL,
    [CurMinorCurr] VARCHAR(50) NULL,
    [CurDecimalPlace] VARCHAR(50) NULL,
    [CurSymbol] VARCHAR(50) NULL,
    [CurDefTaxType] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[StateListTBL] (
    [STATEID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [StateCountry] VARCHAR(100) NULL,
    [StState] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[SerialsTBL] (
    [SLID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ItemCodeStatus] VARCHAR(100) NULL,
    [ItemCodePrefix] VARCHAR(100) NULL,
    [ItemCodeStarting] VARCHAR(100) NULL,
    [BarcodeStatus] VARCHAR(100) NULL,
    [BarcodePrefix] VARCHAR(100) NULL,
    [BarcodeStaring] VARCHAR(100) NULL,
    [ItemCodeAvoidSpecialChar] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[ItemHeadSettings] (
    [ISID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SalesRatePercentage] MONEY NULL,
    [WholeSaleRatePercentage] MONEY NULL,
    [MRPRatePercentage] MONEY NULL,
    [MINRatePercentage] MONEY NULL,
    [MAXRatePercentage] MONEY NULL
);

CREATE TABLE [dbo].[SerialsLedTBL] (
    [SLLedID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LedGenStatus] VARCHAR(100) NULL,
    [LedPrefix] VARCHAR(100) NULL,
    [LedStarting] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[ProjectItemHead] (
    [PJID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProjectDescription] VARCHAR(250) NULL,
    [ProjectDays] VARCHAR(100) NULL,
    [ProjectSupervisor] VARCHAR(250) NULL,
    [ProjectAssignedPersons] VARCHAR(MAX) NULL,
    [ProjectEstimatedAmt] MONEY NULL,
    [ProjectNotes] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[TaxSummaryTBL] (
    [TSID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TSBranch] VARCHAR(50) NULL,
    [TSVoucherName] VARCHAR(50) NULL,
    [TSVoucherType] VARCHAR(50) NULL,
    [TSVoucherNo] INT NULL,
    [TSParty] VARCHAR(250) NULL,
    [TSTaxNo] VARCHAR(50) NULL,
    [TSState] VARCHAR(100) NULL,
    [TSReference] VARCHAR(MAX) NULL,
    [TSTaxClass] VARCHAR(50) NULL,
    [TSGrossAmt] MONEY NULL,
    [TSDiscount] MONEY NULL,
    [TSTaxable] MONEY NULL,
    [TSVatPer] MONEY NULL,
    [TSVatAmt] MONEY NULL,
    [TSSGSTPer] MONEY NULL,
    [TSSGSTAmt] MONEY NULL,
    [TSCGSTPer] MONEY NULL,
    [TSCGSTAmt] MONEY NULL,
    [TSIGSTPer] MONEY NULL,
    [TSIGSTAmt] MONEY NULL,
    [TSCEssPer] MONEY NULL,
    [TSCessAmt] MONEY NULL,
    [TSProfitMargin] MONEY NULL,
    [TSProfitMarginVAT] MONEY NULL,
    [TSTAXTotal] MONEY NULL,
    [TSTransactionType] VARCHAR(100) NULL,
    [TSBusinessType] VARCHAR(100) NULL,
    [TSDate] DATE NULL,
    [TSTaxRate] MONEY NULL,
    [TSQty] MONEY NULL,
    [TSUnit] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[SMSTemplateTBL] (
    [SMSTMID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SMSTemplateID] VARCHAR(100) NULL,
    [SMSTemplate] VARCHAR(500) NULL
);

CREATE TABLE [dbo].[VoucherNamesTBL] (
    [SMSVCID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [VoucherName] VARCHAR(100) NULL,
    [VcType] VARCHAR(100) NULL,
    [VoucherTypeVC] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[SectionsTBL] (
    [SectID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SectionName] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[ProjectLabelsTBL] (
    [PrCsID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PrSerialNumber] VARCHAR(50) NULL,
    [PrDescription] VARCHAR(50) NULL,
    [PrCustomerName] VARCHAR(50) NULL,
    [PrCustomerContact] VARCHAR(50) NULL,
    [PrCustomerAddress] VARCHAR(50) NULL,
    [PrJobLocation] VARCHAR(50) NULL,
    [PrStartDate] VARCHAR(50) NULL,
    [PrEndDate] VARCHAR(50) NULL,
    [PrReferance] VARCHAR(50) NULL,
    [PrSupervisor] VARCHAR(50) NULL,
    [PrAssignedPerson] VARCHAR(50) NULL,
    [PrEstAmt] VARCHAR(50) NULL,
    [PrNotes] VARCHAR(50) NULL,
    [PrCustom1] VARCHAR(50) NULL,
    [PrCustom2] VARCHAR(50) NULL,
    [PrCustom3] VARCHAR(50) NULL,
    [PrCustom4] VARCHAR(50) NULL,
    [PrCustom5] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[CounterClossing] (
    [ConID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ConVoucher] VARCHAR(50) NULL,
    [ConDescription] VARCHAR(MAX) NULL,
    [ConDr] MONEY NULL,
    [ConCR] MONEY NULL
);

CREATE TABLE [dbo].[CounterTrSummary] (
    [CTRID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ConTRVoucher] VARCHAR(50) NULL,
    [ConTRDescription] VARCHAR(MAX) NULL,
    [ConTRTotal] MONEY NULL,
    [ConTRCash] MONEY NULL,
    [ConTRBank] MONEY NULL,
    [ConTRCredit] MONEY NULL,
    [ConTRProfit] MONEY NULL
);

CREATE TABLE [dbo].[CounterUserLogin] (
    [CTRusrID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ConUser] VARCHAR(50) NULL,
    [ConUsrDate] DATE NULL,
    [ConSysDt] VARCHAR(250) NULL,
    [ConUsrOpeningBalance] MONEY NULL,
    [ConUsrClossingBalance] MONEY NULL,
    [ConUsrBalance] MONEY NULL,
    [ConUsrBranch] VARCHAR(50) NULL,
    [ConUsrLedger] VARCHAR(250) NULL
);

CREATE TABLE [dbo].[LedgerAllMain] (
    [LedAllID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LedAllDate] DATE NULL,
    [LedAllVoucherName] VARCHAR(50) NULL,
    [LedAllUnder] VARCHAR(50) NULL,
    [LedAllBranch] VARCHAR(50) NULL,
    [LedAllVoucherNumber] INT NULL,
    [LedAllLedgerName] VARCHAR(250) NULL,
    [Ledger2All] VARCHAR(250) NULL,
    [LedAllNarration] VARCHAR(MAX) NULL,
    [LedAllDr] MONEY NULL,
    [LedAllCr] MONEY NULL,
    [LedAllBalance] MONEY NULL,
    [LedAllSettledAmt] MONEY NULL,
    [LedAllBalanceAmt] MONEY NULL,
    [LedAllStatus] VARCHAR(50) NULL,
    [LedAllRefer] VARCHAR(MAX) NULL,
    [LedAllEmployee] VARCHAR(250) NULL,
    [LedAllOverdueDays] INT NULL
);

CREATE TABLE [dbo].[VCRefHead] (
    [VRID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [HRef1] VARCHAR(100) NULL,
    [HRef2] VARCHAR(100) NULL,
    [HRef3] VARCHAR(100) NULL,
    [HRef4] VARCHAR(100) NULL,
    [HRef5] VARCHAR(100) NULL,
    [HRef6] VARCHAR(100) NULL,
    [HRef7] VARCHAR(100) NULL,
    [HRef8] VARCHAR(100) NULL,
    [HRef9] VARCHAR(100) NULL,
    [HRef10] VARCHAR(100) NULL,
    [RefVoucher] VARCHAR(250) NULL
);

CREATE TABLE [dbo].[CLTraItmRpt] (
    [CLTID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [iDate] VARCHAR(50) NULL,
    [iBranch] VARCHAR(50) NULL,
    [iVoucher] VARCHAR(50) NULL,
    [iVoucherType] VARCHAR(50) NULL,
    [iInvNo] VARCHAR(50) NULL,
    [iParty] VARCHAR(50) NULL,
    [iTaxNo] VARCHAR(50) NULL,
    [iReference] VARCHAR(50) NULL,
    [iPriceList] VARCHAR(50) NULL,
    [iEmployee] VARCHAR(50) NULL,
    [iMOP] VARCHAR(50) NULL,
    [iUser] VARCHAR(50) NULL,
    [iItemName] VARCHAR(50) NULL,
    [iItemOthLang] VARCHAR(50) NULL,
    [iItemCode] VARCHAR(50) NULL,
    [iBarcode] VARCHAR(50) NULL,
    [iModeOfItem] VARCHAR(50) NULL,
    [iUnit] VARCHAR(50) NULL,
    [iCategory] VARCHAR(50) NULL,
    [iManufacturer] VARCHAR(50) NULL,
    [iRack] VARCHAR(50) NULL,
    [iSection] VARCHAR(50) NULL,
    [iCountryOfOrigin] VARCHAR(50) NULL,
    [iBatchCode] VARCHAR(50) NULL,
    [iExpiryDate] VARCHAR(50) NULL,
    [iTaxClass] VARCHAR(50) NULL,
    [iTaxPer] VARCHAR(50) NULL,
    [iQty] VARCHAR(50) NULL,
    [iRate] VARCHAR(50) NULL,
    [iDiscountPerPerItem] VARCHAR(50) NULL,
    [iDiscountAmtPerItem] VARCHAR(50) NULL,
    [iTaxableRatePerItem] VARCHAR(50) NULL,
    [iTaxRatePerItem] VARCHAR(50) NULL,
    [iTaxableRateWithTax] VARCHAR(50) NULL,
    [iSGSTPer] VARCHAR(50) NULL,
    [iSGSTAmt] VARCHAR(50) NULL,
    [iCGSTPer] VARCHAR(50) NULL,
    [iCGSTAmt] VARCHAR(50) NULL,
    [iIGSTPer] VARCHAR(50) NULL,
    [iIGSTAmt] VARCHAR(50) NULL,
    [iCessPer] VARCHAR(50) NULL,
    [iCessAmt] VARCHAR(50) NULL,
    [iGrandTotal] VARCHAR(50) NULL,
    [iDiscountTotal] VARCHAR(50) NULL,
    [iTaxableTotal] VARCHAR(50) NULL,
    [iTaxTotal] VARCHAR(50) NULL,
    [iNetTotal] VARCHAR(50) NULL,
    [iLineDescription] VARCHAR(50) NULL,
    [iImportingStatus] VARCHAR(50) NULL,
    [iCostRate] VARCHAR(50) NULL,
    [iProfitPerqty] VARCHAR(50) NULL,
    [iProfitTotal] VARCHAR(50) NULL,
    [iProfitPer] VARCHAR(50) NULL,
    [iFreeQty] VARCHAR(50) NULL,
    [iFreeAmt] VARCHAR(50) NULL,
    [iNonTaxableAmt] VARCHAR(50) NULL,
    [iStockInHand] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[CLTraSingleRpt] (
    [CLSRID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SDate] VARCHAR(50) NULL,
    [SVoucher] VARCHAR(50) NULL,
    [SVoucherType] VARCHAR(50) NULL,
    [SBranch] VARCHAR(50) NULL,
    [SDestBranch] VARCHAR(50) NULL,
    [SInvNo] VARCHAR(50) NULL,
    [SParty] VARCHAR(50) NULL,
    [STaxNo] VARCHAR(50) NULL,
    [SReference] VARCHAR(50) NULL,
    [SPriceList] VARCHAR(50) NULL,
    [SEmployee] VARCHAR(50) NULL,
    [SUser] VARCHAR(50) NULL,
    [STotalQty] VARCHAR(50) NULL,
    [SGrandTotal] VARCHAR(50) NULL,
    [SDiscount] VARCHAR(50) NULL,
    [STaxableAmt] VARCHAR(50) NULL,
    [SNonTaxableAmt] VARCHAR(50) NULL,
    [STax] VARCHAR(50) NULL,
    [SNetAmount] VARCHAR(50) NULL,
    [SMOP] VARCHAR(50) NULL,
    [SMOPCashAC] VARCHAR(50) NULL,
    [SMOPCashAmt] VARCHAR(50) NULL,
    [SMOPBankAC] VARCHAR(50) NULL,
    [SMOPBankAmt] VARCHAR(50) NULL,
    [SMOPCreditAC] VARCHAR(50) NULL,
    [SMOPCreditAmt] VARCHAR(50) NULL,
    [SExtraAccount] VARCHAR(50) NULL,
    [SExtraACDetails] VARCHAR(50) NULL,
    [SExtraAccAmt] VARCHAR(50) NULL,
    [SNetMinExtraAcc] VARCHAR(50) NULL,
    [SNarration] VARCHAR(50) NULL,
    [SImportingStatus] VARCHAR(50) NULL,
    [SSGST] VARCHAR(50) NULL,
    [SCGST] VARCHAR(50) NULL,
    [SIGST] VARCHAR(50) NULL,
    [SCess] VARCHAR(50) NULL,
    [SPartyState] VARCHAR(50) NULL,
    [SStateCode] VARCHAR(50) NULL,
    [STransactionType] VARCHAR(50) NULL,
    [SBusinessType] VARCHAR(50) NULL,
    [SPrifit] VARCHAR(50) NULL,
    [iSProfitPer] VARCHAR(50) NULL,
    [iSFreeQty] VARCHAR(50) NULL,
    [iSFreeAmt] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[StkRptWidthRp] (
    [srwrID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ItemName] VARCHAR(50) NULL,
    [ItemCode] VARCHAR(50) NULL,
    [ItemBarcode] VARCHAR(50) NULL,
    [Qty] VARCHAR(50) NULL,
    [Unit] VARCHAR(50) NULL,
    [CostRate] VARCHAR(50) NULL,
    [SaleRate] VARCHAR(50) NULL,
    [WhRate] VARCHAR(50) NULL,
    [Pricelist1] VARCHAR(50) NULL,
    [Pricelist2] VARCHAR(50) NULL,
    [Pricelist3] VARCHAR(50) NULL,
    [Pricelist4] VARCHAR(50) NULL,
    [Pricelist5] VARCHAR(50) NULL,
    [Category] VARCHAR(50) NULL,
    [Manufacturer] VARCHAR(50) NULL,
    [Rack] VARCHAR(50) NULL,
    [Section] VARCHAR(50) NULL,
    [StockValue] VARCHAR(50) NULL,
    [ReOrderLevel] VARCHAR(50) NULL,
    [TaxClass] VARCHAR(50) NULL,
    [Mode] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[PartyData] (
    [PDID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PartyName] VARCHAR(250) NULL,
    [PartyTAXNo] VARCHAR(100) NULL,
    [PartyContactNo] VARCHAR(50) NULL,
    [PartyAddress] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[SummarisedTraItmRpt] (
    [SMTID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SummDate] DATE NULL,
    [SummBranch] VARCHAR(50) NULL,
    [SummVoucher] VARCHAR(50) NULL,
    [SummVoucherType] VARCHAR(50) NULL,
    [SummInvNo] INT NULL,
    [SummParty] VARCHAR(250) NULL,
    [SummTaxNo] VARCHAR(50) NULL,
    [SummReference] VARCHAR(MAX) NULL,
    [SummPriceList] VARCHAR(50) NULL,
    [SummEmployee] VARCHAR(50) NULL,
    [SummMOP] VARCHAR(50) NULL,
    [SummUser] VARCHAR(50) NULL,
    [SummItemName] VARCHAR(100) NULL,
    [SummItemOthLang] VARCHAR(100) NULL,
    [SummItemCode] VARCHAR(100) NULL,
    [SummBarcode] VARCHAR(100) NULL,
    [SummModeOfItem] VARCHAR(50) NULL,
    [SummUnit] VARCHAR(50) NULL,
    [SummCategory] VARCHAR(50) NULL,
    [SummManufacturer] VARCHAR(50) NULL,
    [SummRack] VARCHAR(50) NULL,
    [SummSection] VARCHAR(50) NULL,
    [SummSummCountryOfOrigin] VARCHAR(100) NULL,
    [SummBatchCode] VARCHAR(50) NULL,
    [SummExpiryDate] DATE NULL,
    [SummTaxClass] VARCHAR(50) NULL,
    [SummTaxPer] MONEY NULL,
    [SummQty] MONEY NULL,
    [SummRate] MONEY NULL,
    [SummDiscountPerPerItem] MONEY NULL,
    [SummDiscountAmtPerItem] MONEY NULL,
    [SummTaxableRatePerItem] MONEY NULL,
    [SummTaxRatePerItem] MONEY NULL,
    [SummTaxableRateWithTax] MONEY NULL,
    [SummSGSTPer] MONEY NULL,
    [SummSGSTAmt] MONEY NULL,
    [SummCGSTPer] MONEY NULL,
    [SummCGSTAmt] MONEY NULL,
    [SummIGSTPer] MONEY NULL,
    [SummIGSTAmt] MONEY NULL,
    [SummCessPer] MONEY NULL,
    [SummCessAmt] MONEY NULL,
    [SummGrandTotal] MONEY NULL,
    [SummDiscountTotal] MONEY NULL,
    [SummTaxableTotal] MONEY NULL,
    [SummTaxTotal] MONEY NULL,
    [SummNetTotal] MONEY NULL,
    [SummLineDescription] VARCHAR(MAX) NULL,
    [SummImportingStatus] VARCHAR(50) NULL,
    [SummCostRate] MONEY NULL,
    [SummProfitPerqty] MONEY NULL,
    [SummProfitTotal] MONEY NULL
);

CREATE TABLE [dbo].[SummariseSingleRpt] (
    [SMSRID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SumDate] DATE NULL,
    [SumVoucher] VARCHAR(50) NULL,
    [SumVoucherType] VARCHAR(50) NULL,
    [SumBranch] VARCHAR(50) NULL,
    [SumDestBranch] VARCHAR(50) NULL,
    [SumInvNo] INT NULL,
    [SumParty] VARCHAR(250) NULL,
    [SumTaxNo] VARCHAR(50) NULL,
    [SumReference] VARCHAR(MAX) NULL,
    [SumPriceList] VARCHAR(50) NULL,
    [SumEmployee] VARCHAR(50) NULL,
    [SumUser] VARCHAR(50) NULL,
    [SumTotalQty] MONEY NULL,
    [SumGrandTotal] MONEY NULL,
    [SumDiscount] MONEY NULL,
    [SumTaxableAmt] MONEY NULL,
    [SumNonTaxableAmt] MONEY NULL,
    [SumTax] MONEY NULL,
    [SumNetAmount] MONEY NULL,
    [SumMOP] VARCHAR(50) NULL,
    [SumMOPCashAC] VARCHAR(250) NULL,
    [SumMOPCashAmt] MONEY NULL,
    [SumMOPBankAC] VARCHAR(250) NULL,
    [SumMOPBankAmt] MONEY NULL,
    [SumMOPCreditAC] VARCHAR(250) NULL,
    [SumMOPCreditAmt] MONEY NULL,
    [SumExtraAccount] MONEY NULL,
    [SumExtraACDetails] VARCHAR(MAX) NULL,
    [SumExtraAccAmt] MONEY NULL,
    [SumNetMinExtraAcc] MONEY NULL,
    [SumNarration] VARCHAR(MAX) NULL,
    [SumImportingStatus] VARCHAR(50) NULL,
    [SumSGST] MONEY NULL,
    [SumCGST] MONEY NULL,
    [SumIGST] MONEY NULL,
    [SumCess] MONEY NULL,
    [SumPartyState] VARCHAR(100) NULL,
    [SumStateCode] VARCHAR(100) NULL,
    [SumTransactionType] VARCHAR(100) NULL,
    [SumBusinessType] VARCHAR(100) NULL,
    [SumPrifit] MONEY NULL
);

CREATE TABLE [dbo].[OrderMgmt] (
    [ORDID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderName] VARCHAR(250) NULL,
    [OrderAttender] VARCHAR(250) NULL,
    [OrderAmt] MONEY NULL,
    [OrderStatus] VARCHAR(50) NULL,
    [OrderType] VARCHAR(50) NULL,
    [SumTaxNo] VARCHAR(50) NULL,
    [OrderPhoneNo] VARCHAR(50) NULL,
    [OrderTAXNo] VARCHAR(100) NULL,
    [OrderAddress] VARCHAR(MAX) NULL,
    [OrderBranch] VARCHAR(100) NULL,
    [OrderDeliveyDate] DATE NULL,
    [OrderNotes] VARCHAR(MAX) NULL,
    [OrderFloor] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[PandLAccount] (
    [PandLID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DrParticularsP] VARCHAR(250) NULL,
    [DrAdjustAmtP] MONEY NULL,
    [DrAmtP] MONEY NULL,
    [CrParticularsP] VARCHAR(250) NULL,
    [CrAdjustAmtP] MONEY NULL,
    [CrAmtP] MONEY NULL
);

CREATE TABLE [dbo].[TradingAccount] (
    [TrdID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DrParticularsT] VARCHAR(250) NULL,
    [DrAdjustAmtT] MONEY NULL,
    [DrAmtT] MONEY NULL,
    [CrParticularsT] VARCHAR(250) NULL,
    [CrAdjustAmtT] MONEY NULL,
    [CrAmtT] MONEY NULL
);

CREATE TABLE [dbo].[PhysicalInventoryRegister] (
    [PRegID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Tittle] VARCHAR(250) NULL,
    [Description] VARCHAR(500) NULL,
    [OpeningStockAmount] MONEY NULL,
    [ClossingStockAmount] MONEY NULL,
    [Branch] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[BalanceSheetAssets] (
    [BLAsID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BLParticularsAs] VARCHAR(250) NULL,
    [BLOpeningAs] MONEY NULL,
    [BLcurrentAs] MONEY NULL,
    [BLTotalAs] MONEY NULL,
    [BLNetTotalAs] MONEY NULL
);

CREATE TABLE [dbo].[BalanceSheetLiabilities] (
    [BLLiID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BLParticularsLi] VARCHAR(250) NULL,
    [BLOpeningLi] MONEY NULL,
    [BLcurrentLi] MONEY NULL,
    [BLTotalLi] MONEY NULL,
    [BLNetTotalLi] MONEY NULL
);

CREATE TABLE [dbo].[MOPSummary] (
    [MOPsID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MOPaccount] VARCHAR(250) NULL,
    [MOPAmt] MONEY NULL,
    [MOPSalesRtn] MONEY NULL,
    [MOPPurchase] MONEY NULL,
    [MOPPurchaseReturn] MONEY NULL
);

CREATE TABLE [dbo].[MOPBankSummary] (
    [MOPBankID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MOPBankaccount] VARCHAR(250) NULL,
    [MOPBankSalesAmt] MONEY NULL,
    [MOPBankSalesReturnAmt] MONEY NULL,
    [MOPBankPurchsaeAmt] MONEY NULL,
    [MOPBankPurchRtnAmt] MONEY NULL
);

CREATE TABLE [dbo].[MOPCreditSummary] (
    [MOPCreditID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MOPCreditaccount] VARCHAR(250) NULL,
    [MOPCreditSalesAmt] MONEY NULL,
    [MOPCreditSalesReturnAmt] MONEY NULL,
    [MOPCreditPurchsaeAmt] MONEY NULL,
    [MOPCreditPurchRtnAmt] MONEY NULL
);

CREATE TABLE [dbo].[MOPEmployeeSummary] (
    [MOPEmployeeID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MOPEmployeeaccount] VARCHAR(250) NULL,
    [MOPEmployeeSalesAmt] MONEY NULL,
    [MOPEmployeeSalesReturnAmt] MONEY NULL,
    [MOPEmployeePurchsaeAmt] MONEY NULL,
    [MOPEmployeePurchRtnAmt] MONEY NULL
);

CREATE TABLE [dbo].[MOPUserSummary] (
    [MOPUserID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MOPUseraccount] VARCHAR(250) NULL,
    [MOPUserSalesAmt] MONEY NULL,
    [MOPUserSalesReturnAmt] MONEY NULL,
    [MOPUserPurchsaeAmt] MONEY NULL,
    [MOPUserPurchRtnAmt] MONEY NULL
);

CREATE TABLE [dbo].[ZPOSReport] (
    [ZID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Zdate] DATE NULL,
    [ZUser] VARCHAR(100) NULL,
    [ZShift] VARCHAR(100) NULL,
    [ZOpeningCash] MONEY NULL,
    [ZOpeningBank] MONEY NULL,
    [ZOpeningSave] VARCHAR(100) NULL,
    [ZClosingCash] MONEY NULL,
    [ZClosingBank] MONEY NULL,
    [ZClosingSave] VARCHAR(100) NULL,
    [ZCashSales] MONEY NULL,
    [ZCashReturn] MONEY NULL,
    [ZNetCashSales] MONEY NULL,
    [ZNetCash] MONEY NULL,
    [ZBankSales] MONEY NULL,
    [ZBankReturn] MONEY NULL,
    [ZNetBankSales] MONEY NULL,
    [ZNetBank] MONEY NULL,
    [ZCollectionSys] MONEY NULL,
    [ZCollectionCounted] MONEY NULL,
    [ZVariations] MONEY NULL,
    [ZBranch] VARCHAR(100) NULL,
    [ZOpeningTime] VARCHAR(100) NULL,
    [ZClosingTime] VARCHAR(100) NULL,
    [ZClosingdate] DATE NULL
);

CREATE TABLE [dbo].[AlternativeItems] (
    [AlID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AlMasterItemCode] VARCHAR(100) NULL,
    [AlItemCode] VARCHAR(100) NULL,
    [AlItemName] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[InquiryListTbl] (
    [inqListID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [inqDate] DATE NULL,
    [inqAgent] VARCHAR(100) NULL,
    [inqSalesMan] VARCHAR(100) NULL,
    [inqStatus] VARCHAR(100) NULL,
    [inqCustomer] VARCHAR(100) NULL,
    [inqMobile] VARCHAR(100) NULL,
    [inqNotes] VARCHAR(MAX) NULL,
    [inqBranch] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[InquiryStatusTbl] (
    [inqID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [inqTittle] VARCHAR(100) NULL,
    [inqCount] MONEY NULL
);

CREATE TABLE [dbo].[ItemAddons] (
    [AdonID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AddItemCode] VARCHAR(100) NULL,
    [AddAddons] VARCHAR(100) NULL,
    [AddAddonsPrice] MONEY NULL,
    [AddAddonsSelection] VARCHAR(50) NULL,
    [AddonsSort] MONEY NULL,
    [AddonsWholesale] MONEY NULL,
    [AddonsMRP] MONEY NULL
);

CREATE TABLE [dbo].[BatchAutoGen] (
    [BatchAutoID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AutoBatENorDis] VARCHAR(100) NULL,
    [AutoBatchPrefix] VARCHAR(100) NULL,
    [AutoBatchStatNo] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[KOTStatusTBL] (
    [KSTID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [KOTStatus] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[PRAttendanceTBL] (
    [AttID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AtDate] DATE NULL,
    [AtEmployeeName] VARCHAR(250) NULL,
    [AtBranch] VARCHAR(50) NULL,
    [AtTittle] VARCHAR(100) NULL,
    [AtSibTittle] VARCHAR(100) NULL,
    [AtCheckIN] TIME NULL,
    [AtinSave] VARCHAR(50) NULL,
    [AtCheckOut] TIME NULL,
    [AtoutSave] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[PREmployeeTBL] (
    [PRID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PREmployeeName] VARCHAR(250) NULL,
    [PRLogin] VARCHAR(MAX) NULL,
    [PRWorkHours] VARCHAR(50) NULL,
    [PRBreakHrs] VARCHAR(50) NULL
);

CREATE TABLE [dbo].[StockOrderRequest] (
    [ORID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ORDate] DATE NULL,
    [ORTime] VARCHAR(100) NULL,
    [ORUser] VARCHAR(50) NULL,
    [OREmployee] VARCHAR(50) NULL,
    [ORBranch] VARCHAR(50) NULL,
    [ORLocation] VARCHAR(50) NULL,
    [ORToBranch] VARCHAR(50) NULL,
    [ORToLocation] VARCHAR(50) NULL,
    [ORToSupplier] VARCHAR(250) NULL,
    [OrItmName] VARCHAR(MAX) NULL,
    [ORItemCode] VARCHAR(100) NULL,
    [ORBarcode] VARCHAR(100) NULL,
    [ORReqQty] MONEY NULL,
    [ORStatus] VARCHAR(50) NULL,
    [ORNotes] VARCHAR(MAX) NULL,
    [ORSelected] VARCHAR(50) NULL,
    [ORAvailableQty] MONEY NULL,
    [ORTransferredQty] MONEY NULL
);

CREATE TABLE [dbo].[DaySummaryCategory] (
    [CDyID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CDyCategory] VARCHAR(100) NULL,
    [CDyQty] MONEY NULL,
    [CDyTotalExcl] MONEY NULL,
    [CDyTAX] MONEY NULL,
    [CDyTotalIncl] MONEY NULL
);

CREATE TABLE [dbo].[DaySummaryItem] (
    [DyID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [DyItmName] VARCHAR(MAX) NULL,
    [DyItemCode] VARCHAR(100) NULL,
    [DyBarcode] VARCHAR(100) NULL,
    [DyQty] MONEY NULL,
    [DyTotalExcl] MONEY NULL,
    [DyTAX] MONEY NULL,
    [DyTotalIncl] MONEY NULL
);

CREATE TABLE [dbo].[ChartOfAccounts] (
    [COAID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [COASerial] MONEY NULL,
    [COAType] VARCHAR(100) NULL,
    [COAParantSerial] MONEY NULL,
    [COAAccount] VARCHAR(250) NULL,
    [COAAct] VARCHAR(50) NULL
);

-- The title accounts, the roots of the chart (parent 0): ChartOfAccounts adds every other account
-- under a selected node and does not let a title be renamed, and no code inserts a title. Names as
-- the financial statements (FinanceReportFrm) and the ledger defaults (ChartOfAccounts_Load) read
-- LED_TITTLE; side as the statements take it (OTHER ACCOUNTS: Dr).
INSERT INTO [dbo].[ChartOfAccounts] ([COASerial], [COAType], [COAParantSerial], [COAAccount], [COAAct]) VALUES (1, 'TITLE', 0, 'ASSETS', 'Dr'), (2, 'TITLE', 0, 'LIABILITIES', 'Cr'), (3, 'TITLE', 0, 'EQUITY / CAPITAL', 'Cr'), (4, 'TITLE', 0, 'INCOME / REVENUE', 'Cr'), (5, 'TITLE', 0, 'EXPENSES', 'Dr'), (6, 'TITLE', 0, 'OTHER ACCOUNTS', 'Dr');
-- The accounts below the titles that the code names in a ledger's path: the party screens file
-- customers under Current Assets / Account Receivables / Trade Receivables and suppliers under Current
-- Liabilities / Account Payables / Trade Payables (NewPartyHead, EditPartyHead, PartyExcelImport),
-- ChartOfAccounts files a ledger without a path under Other Accounts / Ungrouped Ledgers, and the new
-- statements (FinanceReportFrm) take Operating Revenue and Direct Cost / Cost of Sales as the direct
-- incomes and expenses.
INSERT INTO [dbo].[ChartOfAccounts] ([COASerial], [COAType], [COAParantSerial], [COAAccount],
    [COAAct]) VALUES (7, 'MAIN GROUP', 1, 'Current Assets', 'Dr'), (8, 'GROUP', 7, 'Account Receivables',
    'Dr'), (9, 'SUB GROUP', 8, 'Trade Receivables', 'Dr'), (10, 'MAIN GROUP', 2, 'Current Liabilities',
    'Cr'), (11, 'GROUP', 10, 'Account Payables', 'Cr'), (12, 'SUB GROUP', 11, 'Trade Payables', 'Cr'), (13,
    'MAIN GROUP', 4, 'Operating Revenue', 'Cr'), (14, 'MAIN GROUP', 5, 'Direct Cost / Cost of Sales', 'Dr'),
    (15, 'MAIN GROUP', 6, 'Other Accounts', 'Dr'), (16, 'GROUP', 15, 'Ungrouped Ledgers', 'Dr');

CREATE TABLE [dbo].[Shifts] (
    [ShiftID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] VARCHAR(100) NOT NULL,
    [OpeningDate] DATETIME NOT NULL,
    [ClosingDate] DATETIME NULL,
    [Status] VARCHAR(20) NOT NULL
);

CREATE TABLE [dbo].[OrderTBL] (
    [OrderID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderBranch] VARCHAR(50) NOT NULL,
    [OrderGroup] VARCHAR(100) NOT NULL,
    [OrderArea] VARCHAR(100) NOT NULL,
    [OrderType] VARCHAR(100) NOT NULL,
    [OrderSection] VARCHAR(100) NOT NULL,
    [OrderStatus] VARCHAR(50) NOT NULL,
    [OrderWaiter] VARCHAR(100) NOT NULL,
    [OrderDescription] VARCHAR(255) NULL,
    [OrderDateandtime] DATETIME NOT NULL,
    [OrderBilledDateandtime] DATETIME NULL,
    [OrderItemCode] VARCHAR(100) NOT NULL,
    [OrderItemName] VARCHAR(MAX) NOT NULL,
    [OrderNotes] VARCHAR(255) NULL,
    [OrderQty] INT NOT NULL,
    [OrderKOTPrint] BIT NOT NULL
);

CREATE TABLE [dbo].[YearEndBalanceTBL] (
    [YEBID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FYID] INT NOT NULL,
    [Branch] VARCHAR(50) NOT NULL,
    [Ledger] VARCHAR(250) NOT NULL,
    [BalanceType] VARCHAR(50) NOT NULL,
    [ClosingBalance] MONEY NOT NULL
);

CREATE TABLE [dbo].[FinancialYearTBL] (
    [FYID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Branch] VARCHAR(50) NOT NULL,
    [StartDate] DATE NOT NULL,
    [EndDate] DATE NOT NULL,
    [IsClosed] VARCHAR(50) NULL,
    [ClosedOn] DATETIME NULL,
    [ClosedBy] VARCHAR(100) NULL,
    [ClosedNote] VARCHAR(MAX) NULL,
    [NextFyYearStartDate] DATE NULL,
    [NextFyYearEndDate] DATE NULL,
    [PreviousFyYearStartDate] DATE NULL,
    [PreviousFyYearEndDate] DATE NULL
);

CREATE TABLE [dbo].[FTP_Tbl] (
    [FTPID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FTPHost] VARCHAR(200) NOT NULL,
    [FTPPort] INT NOT NULL,
    [FTPUsername] VARCHAR(100) NOT NULL,
    [FTPPassword] VARCHAR(200) NOT NULL,
    [BaseFolder] VARCHAR(300) NOT NULL
);
INSERT INTO [dbo].[FTP_Tbl] ([FTPHost], [FTPPort], [FTPUsername], [FTPPassword], [BaseFolder]) VALUES ('', 21, '', '', '');

CREATE TABLE [dbo].[WIPStages] (
    [WIPID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [WIPStage] VARCHAR(100) NOT NULL,
    [SortOrder] INT NOT NULL,
    [WIPCategory] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[PandLVerticalTBL] (
    [PnlTBId] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PnlTBDate] DATE NULL,
    [PnlTBParticulars] VARCHAR(250) NULL,
    [PnlTBDr] MONEY NULL,
    [PnlTBCr] MONEY NULL,
    [PnlTBTotal] MONEY NULL,
    [PnlLedGroup] VARCHAR(50) NULL,
    [PnlAccLedgerName] VARCHAR(250) NULL,
    [PnlPreviousPeriod] MONEY NULL,
    [PnlCurrentPeriod] MONEY NULL
);

CREATE TABLE [dbo].[ShiftTenderTbl] (
    [TenderID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [TShiftID] INT NULL,
    [TShiftUser] VARCHAR(50) NULL,
    [TMopAccounts] VARCHAR(250) NULL,
    [TOpening] MONEY NULL,
    [TSales] MONEY NULL,
    [TSalesRtn] MONEY NULL,
    [TPurchase] MONEY NULL,
    [TPurchaseTrn] MONEY NULL,
    [TCashinHand] MONEY NULL,
    [TCounted] MONEY NULL,
    [TVariation] MONEY NULL
);

CREATE TABLE [dbo].[WIPCategoryHead] (
    [WIPCATID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [WIPCategory] VARCHAR(100) NOT NULL
);

CREATE TABLE [dbo].[BalanceSheetVerticalTBL] (
    [BSTBId] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BSTBDate] DATE NULL,
    [BSTBParticulars] VARCHAR(250) NULL,
    [BSTBDr] MONEY NULL,
    [BSTBCr] MONEY NULL,
    [BSTBTotal] MONEY NULL,
    [BSLedGroup] VARCHAR(50) NULL,
    [BSAccLedgerName] VARCHAR(250) NULL,
    [BSPreviousPeriod] MONEY NULL,
    [BSCurrentPeriod] MONEY NULL
);

CREATE TABLE [dbo].[AMCTBL] (
    [AMCId] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AMCClientId] VARCHAR(255) NULL,
    [AMCPyTitle] VARCHAR(255) NULL,
    [AMCNotificationDate] DATETIME NULL,
    [AMCNotificationMessage] VARCHAR(500) NULL,
    [AMCWarningDate] DATETIME NULL,
    [AMCWarningMessage] VARCHAR(500) NULL,
    [AMCExpiryDate] DATETIME NULL,
    [AMCExpiryMessage] VARCHAR(500) NULL,
    [AMCStatus] VARCHAR(50) NULL,
    [AMCNotes] VARCHAR(500) NULL,
    [AMCAmount] MONEY NULL
);

CREATE TABLE [dbo].[PaymentFileTBL] (
    [Id] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ClientId] VARCHAR(255) NULL,
    [PyTitle] VARCHAR(255) NULL,
    [NotificationDate] DATETIME NULL,
    [NotificationMessage] VARCHAR(500) NULL,
    [WarningDate] DATETIME NULL,
    [WarningMessage] VARCHAR(500) NULL,
    [ExpiryDate] DATETIME NULL,
    [ExpiryMessage] VARCHAR(500) NULL,
    [PaymentStatus] VARCHAR(50) NULL,
    [Notes] VARCHAR(500) NULL,
    [PendingAmount] MONEY NULL
);

CREATE TABLE [dbo].[WIPNotes] (
    [WIPNoteID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [WIPNoteNo] VARCHAR(100) NOT NULL,
    [WIPNoteBranch] VARCHAR(100) NOT NULL,
    [WIPNoteDatetime] VARCHAR(100) NOT NULL,
    [WIPNoteUser] VARCHAR(50) NOT NULL,
    [WIPNoteAction] VARCHAR(50) NOT NULL,
    [WIPNoteDetails] VARCHAR(MAX) NOT NULL
);

CREATE TABLE [dbo].[KOT_OrderSectionHead] (
    [SN] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderType] VARCHAR(100) NOT NULL,
    [Location] VARCHAR(100) NOT NULL,
    [Idendifier] VARCHAR(100) NOT NULL,
    [PriceList] VARCHAR(100) NOT NULL,
    [Branch] VARCHAR(100) NOT NULL,
    [Employee] VARCHAR(100) NULL,
    [Status] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[KOT_OrdersV2] (
    [SN] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderNo] VARCHAR(50) NOT NULL,
    [Branch] VARCHAR(100) NULL,
    [OrderType] VARCHAR(100) NULL,
    [PriceList] VARCHAR(100) NULL,
    [Location] VARCHAR(100) NULL,
    [TablePlatform] VARCHAR(100) NULL,
    [Customer] VARCHAR(500) NULL,
    [MobileNo] VARCHAR(100) NULL,
    [DeliveryAddress] VARCHAR(MAX) NULL,
    [CheckInTime] DATETIME NOT NULL,
    [ElapsedTime] VARCHAR(100) NULL,
    [CheckoutTime] DATETIME NULL,
    [ReferenceNo] VARCHAR(100) NULL,
    [OrderStatus] VARCHAR(100) NULL,
    [Waiter] VARCHAR(100) NULL,
    [Amount] MONEY NOT NULL,
    [PaymentStatus] VARCHAR(100) NULL,
    [KitchenStatus] VARCHAR(100) NULL,
    [OrderMainNo] VARCHAR(50) NOT NULL,
    [UserOR] VARCHAR(100) NULL
);

CREATE TABLE [dbo].[KOT_Items] (
    [SN] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Branch] VARCHAR(100) NOT NULL,
    [Dateandtime] DATETIME NOT NULL,
    [OrderNo] VARCHAR(50) NOT NULL,
    [OrderMainNo] VARCHAR(50) NOT NULL,
    [OrderType] VARCHAR(100) NOT NULL,
    [Location] VARCHAR(100) NOT NULL,
    [Idendifier] VARCHAR(100) NOT NULL,
    [Waiter] VARCHAR(250) NULL,
    [Status] VARCHAR(100) NULL,
    [ItemCode] VARCHAR(500) NOT NULL,
    [ItemName] VARCHAR(500) NOT NULL,
    [Barcode] VARCHAR(500) NULL,
    [Category] VARCHAR(100) NULL,
    [Section] VARCHAR(100) NULL,
    [Addons] VARCHAR(50) NULL,
    [Qty] MONEY NOT NULL,
    [Unit] VARCHAR(50) NULL,
    [Rate] MONEY NOT NULL,
    [VatPercentage] MONEY NOT NULL,
    [Total] MONEY NOT NULL,
    [UserNM] VARCHAR(100) NULL,
    [Customer] VARCHAR(250) NULL,
    [Address] VARCHAR(500) NULL,
    [Note] VARCHAR(MAX) NULL
);

CREATE TABLE [dbo].[ItemMasterEnable] (
    [SN] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ItemName] VARCHAR(20) NOT NULL,
    [ItemNameOthLang] VARCHAR(20) NOT NULL,
    [ItemCode] VARCHAR(20) NOT NULL,
    [ItemBarcode] VARCHAR(20) NOT NULL,
    [ItemMode] VARCHAR(20) NOT NULL,
    [ItemUnit] VARCHAR(20) NOT NULL,
    [ItemCategory] VARCHAR(20) NOT NULL,
    [ItemManufacturer] VARCHAR(20) NOT NULL,
    [ItemRack] VARCHAR(20) NOT NULL,
    [ItemCostRate] VARCHAR(20) NOT NULL,
    [ItemSaleRate] VARCHAR(20) NOT NULL,
    [ItemWholesaleRate] VARCHAR(20) NOT NULL,
    [ItemMRPRate] VARCHAR(20) NOT NULL,
    [ItemTAXClass] VARCHAR(20) NOT NULL,
    [ItemDescription] VARCHAR(20) NOT NULL,
    [ItemReOrderLevel] VARCHAR(20) NOT NULL,
    [ItemBatchStatus] VARCHAR(20) NOT NULL,
    [ItemCountryOfOrigin] VARCHAR(20) NOT NULL,
    [ItemMinMaxStatus] VARCHAR(20) NOT NULL,
    [ItemMinRate] VARCHAR(20) NOT NULL,
    [ItemMaxRate] VARCHAR(20) NOT NULL,
    [ItemSection] VARCHAR(20) NOT NULL,
    [PriceList01] VARCHAR(20) NOT NULL,
    [PriceList02] VARCHAR(20) NOT NULL,
    [PriceList03] VARCHAR(20) NOT NULL,
    [PriceList04] VARCHAR(20) NOT NULL,
    [PriceList05] VARCHAR(20) NOT NULL,
    [ItemRetailPlusTax] VARCHAR(20) NOT NULL,
    [ItemAddons] VARCHAR(20) NOT NULL,
    [ItemSupplier] VARCHAR(20) NOT NULL,
    [ItemRebatePer] VARCHAR(20) NOT NULL,
    [ItemLastCost] VARCHAR(20) NOT NULL,
    [ItemAverageCost] VARCHAR(20) NOT NULL,
    [ItemLandingCost] VARCHAR(20) NOT NULL
);

-- 002 adapter only (no InitAdapter, no DataTable): column list and NOT NULL from its SELECT and Insert(); types follow the legacy E_Invoice_Header adapter; string lengths guessed. SELECT * results are merged with MissingSchemaAction.Error, so no extra columns.
CREATE TABLE [dbo].[E_Invoice_Header_V1] (
    [InvoiceUUID] UNIQUEIDENTIFIER NOT NULL,
    [RevisionNo] INT NOT NULL,
    [SourceCompanyKey] NVARCHAR(100) NOT NULL,
    [SourceBranchKey] NVARCHAR(100) NOT NULL,
    [SourceDocumentType] VARCHAR(100) NOT NULL,
    [SourceInvoiceKey] NVARCHAR(100) NOT NULL,
    [ERP_Branch] NVARCHAR(50) NOT NULL,
    [ERP_VoucherType] NVARCHAR(50) NOT NULL,
    [ERP_Voucher] NVARCHAR(50) NOT NULL,
    [ERP_VcNumber] INT NOT NULL,
    [CreatedUtc] DATETIME2 NOT NULL,
    [InvoiceNumber] NVARCHAR(100) NOT NULL,
    [IssueDate] DATE NOT NULL,
    [IssueTime] TIME NOT NULL,
    [SupplyDate] DATE NULL,
    [InvoiceTypeCode] VARCHAR(50) NOT NULL,
    [TransactionTypeCode] VARCHAR(50) NOT NULL,
    [DocumentCurrencyCode] VARCHAR(50) NOT NULL, -- adapter: Char; VARCHAR so the code is not space-padded
    [CustomizationID] NVARCHAR(100) NOT NULL,
    [ProfileID] NVARCHAR(100) NOT NULL,
    [TaxScheme] VARCHAR(50) NOT NULL,
    [PaymentMeansCode] VARCHAR(50) NULL,
    [SupplierLegalName] NVARCHAR(200) NOT NULL,
    [SupplierVATNumber] VARCHAR(50) NULL,
    [SupplierIdentifier] NVARCHAR(50) NOT NULL,
    [SupplierIdentifierScheme] VARCHAR(100) NOT NULL,
    [SupplierStreet] NVARCHAR(200) NOT NULL,
    [SupplierBlock] NVARCHAR(100) NOT NULL,
    [SupplierBuilding] NVARCHAR(100) NOT NULL,
    [SupplierRoom] NVARCHAR(100) NOT NULL,
    [SupplierCity] NVARCHAR(200) NOT NULL,
    [SupplierCountryCode] VARCHAR(2) NOT NULL,
    [CustomerLegalName] NVARCHAR(200) NULL,
    [CustomerVATNumber] VARCHAR(50) NULL,
    [CustomerStreet] NVARCHAR(200) NULL,
    [CustomerBlock] NVARCHAR(100) NULL,
    [CustomerBuilding] NVARCHAR(100) NULL,
    [CustomerRoom] NVARCHAR(100) NULL,
    [CustomerCity] NVARCHAR(200) NULL,
    [CustomerCountryCode] VARCHAR(2) NULL,
    [DocumentDiscountAmount] DECIMAL(19,3) NOT NULL,
    [DocumentDiscountReason] NVARCHAR(200) NULL,
    [DocumentDiscountVATCategory] VARCHAR(100) NULL,
    [DocumentDiscountVATRate] DECIMAL(7,2) NULL,
    [DocumentDiscountVATReasonCode] VARCHAR(50) NULL,
    [DocumentDiscountVATReason] NVARCHAR(200) NULL,
    [DocumentChargeAmount] DECIMAL(19,3) NOT NULL,
    [DocumentChargeReasonCode] VARCHAR(50) NULL,
    [DocumentChargeReason] NVARCHAR(200) NULL,
    [DocumentChargeVATCategory] VARCHAR(100) NULL,
    [DocumentChargeVATRate] DECIMAL(7,2) NULL,
    [DocumentChargeVATReasonCode] VARCHAR(50) NULL,
    [DocumentChargeVATReason] NVARCHAR(200) NULL,
    [LineNetTotal] DECIMAL(19,3) NOT NULL,
    [TaxExclusiveTotal] DECIMAL(19,3) NOT NULL,
    [VATTotal] DECIMAL(19,3) NOT NULL,
    [TaxInclusiveTotal] DECIMAL(19,3) NOT NULL,
    [PrepaidAmount] DECIMAL(19,3) NOT NULL,
    [PayableRoundingAmount] DECIMAL(19,3) NOT NULL,
    [PayableAmount] DECIMAL(19,3) NOT NULL,
    [OriginalInvoiceNumber] NVARCHAR(100) NULL,
    [OriginalInvoiceUUID] UNIQUEIDENTIFIER NULL,
    [OriginalInvoiceIssueDate] DATE NULL,
    [AdjustmentReasonCode] VARCHAR(50) NULL,
    [PrepaymentDocumentNumber] NVARCHAR(100) NULL,
    [PrepaymentInvoiceUUID] UNIQUEIDENTIFIER NULL,
    [PrepaymentIssueDate] DATE NULL,
    [PrepaymentIssueTime] TIME NULL,
    [PrepaymentDocumentTypeCode] VARCHAR(50) NULL,
    [PrepaymentTaxableAmount] DECIMAL(19,3) NULL,
    [PrepaymentVATAmount] DECIMAL(19,3) NULL,
    [PrepaymentVATCategory] VARCHAR(100) NULL,
    [PrepaymentVATRate] DECIMAL(7,2) NULL,
    [IssueUtcOffsetMinutes] INT NOT NULL, -- Insert() takes Short; INT (no SMALLINT in the replacement)
    [PrepaymentIssueUtcOffsetMinutes] INT NULL, -- Insert() takes Short; INT (no SMALLINT in the replacement)
    [CustomerIdentifier] VARCHAR(50) NULL,
    [CustomerIdentifierScheme] VARCHAR(100) NULL,
    [PaymentDate] DATE NULL,
    [InvoicePeriodStartDate] DATE NULL,
    [InvoicePeriodEndDate] DATE NULL,
    [TaxCurrencyCode] VARCHAR(50) NULL,
    [CurrencyExchangeRate] DECIMAL(18,6) NULL,
    [VATTotalBHD] DECIMAL(19,3) NULL,
    [TaxInclusiveTotalBHD] DECIMAL(19,3) NULL,
    [ThirdPartyName] NVARCHAR(200) NULL,
    [ThirdPartyVATNumber] VARCHAR(50) NULL,
    [ThirdPartyTIN] VARCHAR(100) NULL,
    [ThirdPartyIdentifierScheme] VARCHAR(100) NULL,
    [ThirdPartyStreet] NVARCHAR(200) NULL,
    [ThirdPartyBlock] NVARCHAR(100) NULL,
    [ThirdPartyBuilding] NVARCHAR(100) NULL,
    [ThirdPartyRoom] NVARCHAR(100) NULL,
    [ThirdPartyCity] NVARCHAR(200) NULL,
    [ThirdPartyCountryCode] VARCHAR(2) NULL,
    [CustomerCategory] VARCHAR(100) NULL,
    PRIMARY KEY ([InvoiceUUID], [RevisionNo])
);

-- 002 adapter (SqlDbTypes); string lengths guessed (ERP_* as NbrStore sends them).
CREATE TABLE [dbo].[E_Invoice_Items_V1] (
    [InvoiceUUID] UNIQUEIDENTIFIER NOT NULL,
    [RevisionNo] INT NOT NULL,
    [ERP_Branch] NVARCHAR(50) NOT NULL,
    [ERP_VoucherType] NVARCHAR(50) NOT NULL,
    [ERP_Voucher] NVARCHAR(50) NOT NULL,
    [ERP_VcNumber] INT NOT NULL,
    [SourceLineUUID] UNIQUEIDENTIFIER NULL,
    [LineID] NVARCHAR(100) NOT NULL,
    [LineNumber] INT NOT NULL,
    [ItemName] NVARCHAR(200) NOT NULL,
    [Quantity] DECIMAL(19,3) NOT NULL,
    [UnitCode] VARCHAR(50) NOT NULL,
    [UnitPrice] DECIMAL(19,3) NOT NULL,
    [DiscountAmount] DECIMAL(19,3) NOT NULL,
    [DiscountReason] NVARCHAR(200) NULL,
    [ChargeAmount] DECIMAL(19,3) NOT NULL,
    [ChargeReasonCode] VARCHAR(50) NULL,
    [ChargeReason] NVARCHAR(200) NULL,
    [VATCategory] VARCHAR(100) NOT NULL,
    [VATRate] DECIMAL(7,2) NULL,
    [TaxExemptionReasonCode] VARCHAR(50) NULL,
    [TaxExemptionReason] NVARCHAR(200) NULL,
    [NetAmount] DECIMAL(19,3) NOT NULL,
    [VATAmount] DECIMAL(19,3) NOT NULL,
    [GrossAmount] DECIMAL(19,3) NOT NULL,
    PRIMARY KEY ([InvoiceUUID], [RevisionNo], [LineID])
);

-- 002 adapter (SqlDbTypes); lengths from the NbrStore INSERT parameters.
CREATE TABLE [dbo].[E_Invoice_VATBreakdown_V1] (
    [VATBreakdownID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [InvoiceUUID] UNIQUEIDENTIFIER NOT NULL,
    [RevisionNo] INT NOT NULL,
    [VATCategory] VARCHAR(10) NOT NULL,
    [VATRate] DECIMAL(7,2) NULL,
    [TaxableAmount] DECIMAL(19,3) NOT NULL,
    [VATAmount] DECIMAL(19,3) NOT NULL,
    [TaxExemptionReasonCode] VARCHAR(50) NULL,
    [TaxExemptionReason] NVARCHAR(MAX) NULL
);

-- 002 adapter (SqlDbTypes); lengths from the NbrStore parameters. RowVersion is a rowversion in the adapter; here a plain nullable VARBINARY(MAX) (only the unused adapter Update/Delete compare it).
CREATE TABLE [dbo].[E_Invoice_Document_V1] (
    [DocumentID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [InvoiceUUID] UNIQUEIDENTIFIER NOT NULL,
    [RevisionNo] INT NOT NULL,
    [Environment] VARCHAR(50) NOT NULL,
    [CustomerCategory] VARCHAR(12) NULL,
    [DeviceID] UNIQUEIDENTIFIER NULL,
    [XmlBytes] VARBINARY(MAX) NOT NULL,
    [FileSHA256] VARCHAR(64) NOT NULL,
    [InvoiceHash] VARCHAR(44) NOT NULL,
    [ApiRequest] NVARCHAR(MAX) NOT NULL,
    [ValidationReport] NVARCHAR(MAX) NOT NULL,
    [State] VARCHAR(32) NOT NULL,
    [CreatedUtc] DATETIME2 NOT NULL DEFAULT SYSUTCDATETIME(), -- NbrStore INSERT omits it
    [SubmittedUtc] DATETIME2 NULL,
    [CompletedUtc] DATETIME2 NULL,
    [ReturnedXml] VARBINARY(MAX) NULL,
    [ReturnedSHA256] VARCHAR(64) NULL,
    [QRCode] NVARCHAR(MAX) NULL,
    [RowVersion] VARBINARY(MAX) NULL
);

-- 002 adapter (SqlDbTypes); lengths from the NbrStore parameters. RowVersion: see E_Invoice_Document_V1.
CREATE TABLE [dbo].[E_Invoice_Device_V1] (
    [DeviceID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [CompanyKey] NVARCHAR(50) NOT NULL,
    [BranchKey] NVARCHAR(50) NOT NULL,
    [DeviceName] NVARCHAR(100) NOT NULL,
    [Environment] VARCHAR(50) NOT NULL,
    [SupplierVATNumber] VARCHAR(15) NOT NULL,
    [CredentialKind] VARCHAR(12) NOT NULL,
    [ProtectedCredentials] VARBINARY(MAX) NOT NULL,
    [CredentialOwner] NVARCHAR(200) NOT NULL,
    [UpdatedUtc] DATETIME2 NOT NULL DEFAULT SYSUTCDATETIME(), -- NbrStore INSERTs omit it
    [RowVersion] VARBINARY(MAX) NULL
);

-- 002 adapter (SqlDbTypes); lengths from the NbrStore parameters.
CREATE TABLE [dbo].[E_Invoice_Attempt_V1] (
    [AttemptID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [DocumentID] UNIQUEIDENTIFIER NOT NULL,
    [DeviceID] UNIQUEIDENTIFIER NOT NULL,
    [Operation] VARCHAR(20) NOT NULL,
    [StartedUtc] DATETIME2 NOT NULL DEFAULT SYSUTCDATETIME(), -- NbrStore INSERT omits it
    [FinishedUtc] DATETIME2 NULL,
    [HttpStatus] INT NULL,
    [ResponseBody] NVARCHAR(MAX) NULL,
    [ResponseSHA256] VARCHAR(64) NULL,
    [Outcome] VARCHAR(32) NOT NULL DEFAULT 'Sending' -- NbrStore INSERT omits it until the reply UPDATE; "Sending" = pending, as NbrModels/NbrOnboardingSession
);

-- Not in any DataSet: 002 NbrStore.History reads it (after an OBJECT_ID probe); its creating script NbrSampleArchive.sql is not in the repository, so only the columns read are known; types as E_Invoice_Document_V1.
CREATE TABLE [dbo].[E_Invoice_SampleArchive_V1] (
    [DocumentID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [InvoiceUUID] UNIQUEIDENTIFIER NOT NULL,
    [RevisionNo] INT NOT NULL,
    [CreatedUtc] DATETIME2 NOT NULL,
    [FileSHA256] VARCHAR(64) NOT NULL
);

-- 002 UserGroup_TBLTableAdapter only.
CREATE TABLE [dbo].[UserGroup_TBL] (
    [GroupID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [GroupName] VARCHAR(100) NOT NULL -- 002 adapter VarChar; length guessed (= UsrPrmiss.PerUserName)
);

-- DordaFenTrainingDataSet. The original kept it in a separate DordaFenTraining database (FullTraining names its own server); here it is created in the company database.
CREATE TABLE [dbo].[Trainin_TBL] (
    [TrID] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Application] NVARCHAR(50) NULL,
    [Module] NVARCHAR(50) NULL,
    [Heading] NVARCHAR(500) NULL,
    [VideoLink] NVARCHAR(500) NULL
);
