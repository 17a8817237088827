namespace DordaFen.My {
    using System;
    
    
    /// <summary>
    /// Provides strong-typed access to auto-generated form instances.
    /// </summary>
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0")]
    internal sealed partial class MyProject {
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::Microsoft.VisualBasic.MyGroupCollectionAttribute("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
        internal sealed partial class MyForms {
            #region Singleton management for auto-generated form instances
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CompanyLocalDBFrm CompanyLocalDBFrm {
                get {
                    this.m_CompanyLocalDBFrm = Create__Instance__(this.m_CompanyLocalDBFrm);
                    return this.m_CompanyLocalDBFrm;
                }
                set {
                    if ((value == this.m_CompanyLocalDBFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CompanyLocalDBFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public copy copy {
                get {
                    this.m_copy = Create__Instance__(this.m_copy);
                    return this.m_copy;
                }
                set {
                    if ((value == this.m_copy)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_copy);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CounterClossingFrm CounterClossingFrm {
                get {
                    this.m_CounterClossingFrm = Create__Instance__(this.m_CounterClossingFrm);
                    return this.m_CounterClossingFrm;
                }
                set {
                    if ((value == this.m_CounterClossingFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CounterClossingFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CurrencyHead2 CurrencyHead2 {
                get {
                    this.m_CurrencyHead2 = Create__Instance__(this.m_CurrencyHead2);
                    return this.m_CurrencyHead2;
                }
                set {
                    if ((value == this.m_CurrencyHead2)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CurrencyHead2);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CustomDueDate CustomDueDate {
                get {
                    this.m_CustomDueDate = Create__Instance__(this.m_CustomDueDate);
                    return this.m_CustomDueDate;
                }
                set {
                    if ((value == this.m_CustomDueDate)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CustomDueDate);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CustomerDisplayForm CustomerDisplayForm {
                get {
                    this.m_CustomerDisplayForm = Create__Instance__(this.m_CustomerDisplayForm);
                    return this.m_CustomerDisplayForm;
                }
                set {
                    if ((value == this.m_CustomerDisplayForm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CustomerDisplayForm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CustomRefTR CustomRefTR {
                get {
                    this.m_CustomRefTR = Create__Instance__(this.m_CustomRefTR);
                    return this.m_CustomRefTR;
                }
                set {
                    if ((value == this.m_CustomRefTR)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CustomRefTR);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public CustomsDeclaratonFrm CustomsDeclaratonFrm {
                get {
                    this.m_CustomsDeclaratonFrm = Create__Instance__(this.m_CustomsDeclaratonFrm);
                    return this.m_CustomsDeclaratonFrm;
                }
                set {
                    if ((value == this.m_CustomsDeclaratonFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_CustomsDeclaratonFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public DayBookFrm DayBookFrm {
                get {
                    this.m_DayBookFrm = Create__Instance__(this.m_DayBookFrm);
                    return this.m_DayBookFrm;
                }
                set {
                    if ((value == this.m_DayBookFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_DayBookFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public DaySummary DaySummary {
                get {
                    this.m_DaySummary = Create__Instance__(this.m_DaySummary);
                    return this.m_DaySummary;
                }
                set {
                    if ((value == this.m_DaySummary)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_DaySummary);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public Delete_Batch Delete_Batch {
                get {
                    this.m_Delete_Batch = Create__Instance__(this.m_Delete_Batch);
                    return this.m_Delete_Batch;
                }
                set {
                    if ((value == this.m_Delete_Batch)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_Delete_Batch);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public Delete_Item Delete_Item {
                get {
                    this.m_Delete_Item = Create__Instance__(this.m_Delete_Item);
                    return this.m_Delete_Item;
                }
                set {
                    if ((value == this.m_Delete_Item)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_Delete_Item);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public Delete_Ledger Delete_Ledger {
                get {
                    this.m_Delete_Ledger = Create__Instance__(this.m_Delete_Ledger);
                    return this.m_Delete_Ledger;
                }
                set {
                    if ((value == this.m_Delete_Ledger)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_Delete_Ledger);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public DescriptionsFrm DescriptionsFrm {
                get {
                    this.m_DescriptionsFrm = Create__Instance__(this.m_DescriptionsFrm);
                    return this.m_DescriptionsFrm;
                }
                set {
                    if ((value == this.m_DescriptionsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_DescriptionsFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public DiscountCalcFrm DiscountCalcFrm {
                get {
                    this.m_DiscountCalcFrm = Create__Instance__(this.m_DiscountCalcFrm);
                    return this.m_DiscountCalcFrm;
                }
                set {
                    if ((value == this.m_DiscountCalcFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_DiscountCalcFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public DontClose DontClose {
                get {
                    this.m_DontClose = Create__Instance__(this.m_DontClose);
                    return this.m_DontClose;
                }
                set {
                    if ((value == this.m_DontClose)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_DontClose);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditArea EditArea {
                get {
                    this.m_EditArea = Create__Instance__(this.m_EditArea);
                    return this.m_EditArea;
                }
                set {
                    if ((value == this.m_EditArea)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditArea);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditBatch2 EditBatch2 {
                get {
                    this.m_EditBatch2 = Create__Instance__(this.m_EditBatch2);
                    return this.m_EditBatch2;
                }
                set {
                    if ((value == this.m_EditBatch2)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditBatch2);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditBranch EditBranch {
                get {
                    this.m_EditBranch = Create__Instance__(this.m_EditBranch);
                    return this.m_EditBranch;
                }
                set {
                    if ((value == this.m_EditBranch)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditBranch);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditCategory EditCategory {
                get {
                    this.m_EditCategory = Create__Instance__(this.m_EditCategory);
                    return this.m_EditCategory;
                }
                set {
                    if ((value == this.m_EditCategory)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditCategory);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditInquiry EditInquiry {
                get {
                    this.m_EditInquiry = Create__Instance__(this.m_EditInquiry);
                    return this.m_EditInquiry;
                }
                set {
                    if ((value == this.m_EditInquiry)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditInquiry);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditItemFrm EditItemFrm {
                get {
                    this.m_EditItemFrm = Create__Instance__(this.m_EditItemFrm);
                    return this.m_EditItemFrm;
                }
                set {
                    if ((value == this.m_EditItemFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditItemFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditLedgerFrm EditLedgerFrm {
                get {
                    this.m_EditLedgerFrm = Create__Instance__(this.m_EditLedgerFrm);
                    return this.m_EditLedgerFrm;
                }
                set {
                    if ((value == this.m_EditLedgerFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditLedgerFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditManufacturer EditManufacturer {
                get {
                    this.m_EditManufacturer = Create__Instance__(this.m_EditManufacturer);
                    return this.m_EditManufacturer;
                }
                set {
                    if ((value == this.m_EditManufacturer)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditManufacturer);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditPartyHead EditPartyHead {
                get {
                    this.m_EditPartyHead = Create__Instance__(this.m_EditPartyHead);
                    return this.m_EditPartyHead;
                }
                set {
                    if ((value == this.m_EditPartyHead)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditPartyHead);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditProductNameFrm EditProductNameFrm {
                get {
                    this.m_EditProductNameFrm = Create__Instance__(this.m_EditProductNameFrm);
                    return this.m_EditProductNameFrm;
                }
                set {
                    if ((value == this.m_EditProductNameFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditProductNameFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditProject EditProject {
                get {
                    this.m_EditProject = Create__Instance__(this.m_EditProject);
                    return this.m_EditProject;
                }
                set {
                    if ((value == this.m_EditProject)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditProject);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditRack EditRack {
                get {
                    this.m_EditRack = Create__Instance__(this.m_EditRack);
                    return this.m_EditRack;
                }
                set {
                    if ((value == this.m_EditRack)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditRack);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditStatus EditStatus {
                get {
                    this.m_EditStatus = Create__Instance__(this.m_EditStatus);
                    return this.m_EditStatus;
                }
                set {
                    if ((value == this.m_EditStatus)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditStatus);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditTaxclass EditTaxclass {
                get {
                    this.m_EditTaxclass = Create__Instance__(this.m_EditTaxclass);
                    return this.m_EditTaxclass;
                }
                set {
                    if ((value == this.m_EditTaxclass)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditTaxclass);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditTerms EditTerms {
                get {
                    this.m_EditTerms = Create__Instance__(this.m_EditTerms);
                    return this.m_EditTerms;
                }
                set {
                    if ((value == this.m_EditTerms)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditTerms);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditUnit EditUnit {
                get {
                    this.m_EditUnit = Create__Instance__(this.m_EditUnit);
                    return this.m_EditUnit;
                }
                set {
                    if ((value == this.m_EditUnit)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditUnit);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EditUnitConversion EditUnitConversion {
                get {
                    this.m_EditUnitConversion = Create__Instance__(this.m_EditUnitConversion);
                    return this.m_EditUnitConversion;
                }
                set {
                    if ((value == this.m_EditUnitConversion)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EditUnitConversion);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EmployeePIN EmployeePIN {
                get {
                    this.m_EmployeePIN = Create__Instance__(this.m_EmployeePIN);
                    return this.m_EmployeePIN;
                }
                set {
                    if ((value == this.m_EmployeePIN)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EmployeePIN);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EmployeeSelection EmployeeSelection {
                get {
                    this.m_EmployeeSelection = Create__Instance__(this.m_EmployeeSelection);
                    return this.m_EmployeeSelection;
                }
                set {
                    if ((value == this.m_EmployeeSelection)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EmployeeSelection);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EncryptFrm EncryptFrm {
                get {
                    this.m_EncryptFrm = Create__Instance__(this.m_EncryptFrm);
                    return this.m_EncryptFrm;
                }
                set {
                    if ((value == this.m_EncryptFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EncryptFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public EndOfTheYear EndOfTheYear {
                get {
                    this.m_EndOfTheYear = Create__Instance__(this.m_EndOfTheYear);
                    return this.m_EndOfTheYear;
                }
                set {
                    if ((value == this.m_EndOfTheYear)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_EndOfTheYear);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ErrorUnwantedSpaces ErrorUnwantedSpaces {
                get {
                    this.m_ErrorUnwantedSpaces = Create__Instance__(this.m_ErrorUnwantedSpaces);
                    return this.m_ErrorUnwantedSpaces;
                }
                set {
                    if ((value == this.m_ErrorUnwantedSpaces)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ErrorUnwantedSpaces);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ExcelImportFrm ExcelImportFrm {
                get {
                    this.m_ExcelImportFrm = Create__Instance__(this.m_ExcelImportFrm);
                    return this.m_ExcelImportFrm;
                }
                set {
                    if ((value == this.m_ExcelImportFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ExcelImportFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ExpiryDashboard ExpiryDashboard {
                get {
                    this.m_ExpiryDashboard = Create__Instance__(this.m_ExpiryDashboard);
                    return this.m_ExpiryDashboard;
                }
                set {
                    if ((value == this.m_ExpiryDashboard)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ExpiryDashboard);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ExpiryReportFrm ExpiryReportFrm {
                get {
                    this.m_ExpiryReportFrm = Create__Instance__(this.m_ExpiryReportFrm);
                    return this.m_ExpiryReportFrm;
                }
                set {
                    if ((value == this.m_ExpiryReportFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ExpiryReportFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ExtraAccounts ExtraAccounts {
                get {
                    this.m_ExtraAccounts = Create__Instance__(this.m_ExtraAccounts);
                    return this.m_ExtraAccounts;
                }
                set {
                    if ((value == this.m_ExtraAccounts)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ExtraAccounts);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public FinalAccountsFrm FinalAccountsFrm {
                get {
                    this.m_FinalAccountsFrm = Create__Instance__(this.m_FinalAccountsFrm);
                    return this.m_FinalAccountsFrm;
                }
                set {
                    if ((value == this.m_FinalAccountsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_FinalAccountsFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public FinanceReportFrm FinanceReportFrm {
                get {
                    this.m_FinanceReportFrm = Create__Instance__(this.m_FinanceReportFrm);
                    return this.m_FinanceReportFrm;
                }
                set {
                    if ((value == this.m_FinanceReportFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_FinanceReportFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public FinishedGoodsFrm FinishedGoodsFrm {
                get {
                    this.m_FinishedGoodsFrm = Create__Instance__(this.m_FinishedGoodsFrm);
                    return this.m_FinishedGoodsFrm;
                }
                set {
                    if ((value == this.m_FinishedGoodsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_FinishedGoodsFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public Form1 Form1 {
                get {
                    this.m_Form1 = Create__Instance__(this.m_Form1);
                    return this.m_Form1;
                }
                set {
                    if ((value == this.m_Form1)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_Form1);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public FourceDeleteTransactions FourceDeleteTransactions {
                get {
                    this.m_FourceDeleteTransactions = Create__Instance__(this.m_FourceDeleteTransactions);
                    return this.m_FourceDeleteTransactions;
                }
                set {
                    if ((value == this.m_FourceDeleteTransactions)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_FourceDeleteTransactions);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public FTP_MainFrm FTP_MainFrm {
                get {
                    this.m_FTP_MainFrm = Create__Instance__(this.m_FTP_MainFrm);
                    return this.m_FTP_MainFrm;
                }
                set {
                    if ((value == this.m_FTP_MainFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_FTP_MainFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public FtpConnectFrm FtpConnectFrm {
                get {
                    this.m_FtpConnectFrm = Create__Instance__(this.m_FtpConnectFrm);
                    return this.m_FtpConnectFrm;
                }
                set {
                    if ((value == this.m_FtpConnectFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_FtpConnectFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public GroupItemFrm GroupItemFrm {
                get {
                    this.m_GroupItemFrm = Create__Instance__(this.m_GroupItemFrm);
                    return this.m_GroupItemFrm;
                }
                set {
                    if ((value == this.m_GroupItemFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_GroupItemFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public GroupItemsFrm GroupItemsFrm {
                get {
                    this.m_GroupItemsFrm = Create__Instance__(this.m_GroupItemsFrm);
                    return this.m_GroupItemsFrm;
                }
                set {
                    if ((value == this.m_GroupItemsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_GroupItemsFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public GSTanalysisFrm GSTanalysisFrm {
                get {
                    this.m_GSTanalysisFrm = Create__Instance__(this.m_GSTanalysisFrm);
                    return this.m_GSTanalysisFrm;
                }
                set {
                    if ((value == this.m_GSTanalysisFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_GSTanalysisFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ImportingFrm ImportingFrm {
                get {
                    this.m_ImportingFrm = Create__Instance__(this.m_ImportingFrm);
                    return this.m_ImportingFrm;
                }
                set {
                    if ((value == this.m_ImportingFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ImportingFrm);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public ImportingFrmV3 ImportingFrmV3 {
                get {
                    this.m_ImportingFrmV3 = Create__Instance__(this.m_ImportingFrmV3);
                    return this.m_ImportingFrmV3;
                }
                set {
                    if ((value == this.m_ImportingFrmV3)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_ImportingFrmV3);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public InquiryMgmt InquiryMgmt {
                get {
                    this.m_InquiryMgmt = Create__Instance__(this.m_InquiryMgmt);
                    return this.m_InquiryMgmt;
                }
                set {
                    if ((value == this.m_InquiryMgmt)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_InquiryMgmt);
                }
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            public InvoiceFrm InvoiceFrm {
                get {
                    this.m_InvoiceFrm = Create__Instance__(this.m_InvoiceFrm);
                    return this.m_InvoiceFrm;
                }
                set {
                    if ((value == this.m_InvoiceFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_InvoiceFrm);
                }
            }
            #endregion
        }
        
    }
}
