using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;
namespace DordaFen.My {
    internal partial class MyProject {
        internal partial class MyForms {
            public StockTransferRequestDashboardFrm StockTransferRequestDashboardFrm {
                [DebuggerHidden]
                get {
                    this.m_StockTransferRequestDashboardFrm = Create__Instance__(this.m_StockTransferRequestDashboardFrm);
                    return this.m_StockTransferRequestDashboardFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_StockTransferRequestDashboardFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_StockTransferRequestDashboardFrm);
                }
            }
            public StockTransferRequestForm StockTransferRequestForm {
                [DebuggerHidden]
                get {
                    this.m_StockTransferRequestForm = Create__Instance__(this.m_StockTransferRequestForm);
                    return this.m_StockTransferRequestForm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_StockTransferRequestForm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_StockTransferRequestForm);
                }
            }
            public StockValueDetailsFrm StockValueDetailsFrm {
                [DebuggerHidden]
                get {
                    this.m_StockValueDetailsFrm = Create__Instance__(this.m_StockValueDetailsFrm);
                    return this.m_StockValueDetailsFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_StockValueDetailsFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_StockValueDetailsFrm);
                }
            }
            public StockValueFrm StockValueFrm {
                [DebuggerHidden]
                get {
                    this.m_StockValueFrm = Create__Instance__(this.m_StockValueFrm);
                    return this.m_StockValueFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_StockValueFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_StockValueFrm);
                }
            }
            public SummariseItemWiseTransactions SummariseItemWiseTransactions {
                [DebuggerHidden]
                get {
                    this.m_SummariseItemWiseTransactions = Create__Instance__(this.m_SummariseItemWiseTransactions);
                    return this.m_SummariseItemWiseTransactions;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_SummariseItemWiseTransactions)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_SummariseItemWiseTransactions);
                }
            }
            public TaxClassListFrm TaxClassListFrm {
                [DebuggerHidden]
                get {
                    this.m_TaxClassListFrm = Create__Instance__(this.m_TaxClassListFrm);
                    return this.m_TaxClassListFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TaxClassListFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TaxClassListFrm);
                }
            }
            public TaxFrm TaxFrm {
                [DebuggerHidden]
                get {
                    this.m_TaxFrm = Create__Instance__(this.m_TaxFrm);
                    return this.m_TaxFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TaxFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TaxFrm);
                }
            }
            public TBFrm TBFrm {
                [DebuggerHidden]
                get {
                    this.m_TBFrm = Create__Instance__(this.m_TBFrm);
                    return this.m_TBFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TBFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TBFrm);
                }
            }
            public TearmsAndConditionsCustomFrm TearmsAndConditionsCustomFrm {
                [DebuggerHidden]
                get {
                    this.m_TearmsAndConditionsCustomFrm = Create__Instance__(this.m_TearmsAndConditionsCustomFrm);
                    return this.m_TearmsAndConditionsCustomFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TearmsAndConditionsCustomFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TearmsAndConditionsCustomFrm);
                }
            }
            public TemplateCopyFrm TemplateCopyFrm {
                [DebuggerHidden]
                get {
                    this.m_TemplateCopyFrm = Create__Instance__(this.m_TemplateCopyFrm);
                    return this.m_TemplateCopyFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TemplateCopyFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TemplateCopyFrm);
                }
            }
            public TemplateImportFrm TemplateImportFrm {
                [DebuggerHidden]
                get {
                    this.m_TemplateImportFrm = Create__Instance__(this.m_TemplateImportFrm);
                    return this.m_TemplateImportFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TemplateImportFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TemplateImportFrm);
                }
            }
            public TouchItemsFrm TouchItemsFrm {
                [DebuggerHidden]
                get {
                    this.m_TouchItemsFrm = Create__Instance__(this.m_TouchItemsFrm);
                    return this.m_TouchItemsFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TouchItemsFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TouchItemsFrm);
                }
            }
            public TrackingFrm TrackingFrm {
                [DebuggerHidden]
                get {
                    this.m_TrackingFrm = Create__Instance__(this.m_TrackingFrm);
                    return this.m_TrackingFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TrackingFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TrackingFrm);
                }
            }
            public Training Training {
                [DebuggerHidden]
                get {
                    this.m_Training = Create__Instance__(this.m_Training);
                    return this.m_Training;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_Training)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_Training);
                }
            }
            public TransactionReportSelector TransactionReportSelector {
                [DebuggerHidden]
                get {
                    this.m_TransactionReportSelector = Create__Instance__(this.m_TransactionReportSelector);
                    return this.m_TransactionReportSelector;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TransactionReportSelector)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TransactionReportSelector);
                }
            }
            public TransactionsAllBranchesDashboard TransactionsAllBranchesDashboard {
                [DebuggerHidden]
                get {
                    this.m_TransactionsAllBranchesDashboard = Create__Instance__(this.m_TransactionsAllBranchesDashboard);
                    return this.m_TransactionsAllBranchesDashboard;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TransactionsAllBranchesDashboard)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TransactionsAllBranchesDashboard);
                }
            }
            public TransactionsColumnWidthSettings TransactionsColumnWidthSettings {
                [DebuggerHidden]
                get {
                    this.m_TransactionsColumnWidthSettings = Create__Instance__(this.m_TransactionsColumnWidthSettings);
                    return this.m_TransactionsColumnWidthSettings;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TransactionsColumnWidthSettings)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TransactionsColumnWidthSettings);
                }
            }
            public TransactionsDashboard TransactionsDashboard {
                [DebuggerHidden]
                get {
                    this.m_TransactionsDashboard = Create__Instance__(this.m_TransactionsDashboard);
                    return this.m_TransactionsDashboard;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TransactionsDashboard)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TransactionsDashboard);
                }
            }
            public TransactionsPrintSettings TransactionsPrintSettings {
                [DebuggerHidden]
                get {
                    this.m_TransactionsPrintSettings = Create__Instance__(this.m_TransactionsPrintSettings);
                    return this.m_TransactionsPrintSettings;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TransactionsPrintSettings)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TransactionsPrintSettings);
                }
            }
            public TrialBalanceFrm TrialBalanceFrm {
                [DebuggerHidden]
                get {
                    this.m_TrialBalanceFrm = Create__Instance__(this.m_TrialBalanceFrm);
                    return this.m_TrialBalanceFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_TrialBalanceFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_TrialBalanceFrm);
                }
            }
            public UnHoldFrm UnHoldFrm {
                [DebuggerHidden]
                get {
                    this.m_UnHoldFrm = Create__Instance__(this.m_UnHoldFrm);
                    return this.m_UnHoldFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UnHoldFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UnHoldFrm);
                }
            }
            public UnitConversionHead UnitConversionHead {
                [DebuggerHidden]
                get {
                    this.m_UnitConversionHead = Create__Instance__(this.m_UnitConversionHead);
                    return this.m_UnitConversionHead;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UnitConversionHead)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UnitConversionHead);
                }
            }
            public UnitConversionList UnitConversionList {
                [DebuggerHidden]
                get {
                    this.m_UnitConversionList = Create__Instance__(this.m_UnitConversionList);
                    return this.m_UnitConversionList;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UnitConversionList)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UnitConversionList);
                }
            }
            public UnitOfMeasurementFrm UnitOfMeasurementFrm {
                [DebuggerHidden]
                get {
                    this.m_UnitOfMeasurementFrm = Create__Instance__(this.m_UnitOfMeasurementFrm);
                    return this.m_UnitOfMeasurementFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UnitOfMeasurementFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UnitOfMeasurementFrm);
                }
            }
            public Update2Frm Update2Frm {
                [DebuggerHidden]
                get {
                    this.m_Update2Frm = Create__Instance__(this.m_Update2Frm);
                    return this.m_Update2Frm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_Update2Frm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_Update2Frm);
                }
            }
            public UpdateAnywhereSearch UpdateAnywhereSearch {
                [DebuggerHidden]
                get {
                    this.m_UpdateAnywhereSearch = Create__Instance__(this.m_UpdateAnywhereSearch);
                    return this.m_UpdateAnywhereSearch;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateAnywhereSearch)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateAnywhereSearch);
                }
            }
            public UpdateCountryListFrm UpdateCountryListFrm {
                [DebuggerHidden]
                get {
                    this.m_UpdateCountryListFrm = Create__Instance__(this.m_UpdateCountryListFrm);
                    return this.m_UpdateCountryListFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateCountryListFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateCountryListFrm);
                }
            }
            public UpdateDB UpdateDB {
                [DebuggerHidden]
                get {
                    this.m_UpdateDB = Create__Instance__(this.m_UpdateDB);
                    return this.m_UpdateDB;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateDB)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateDB);
                }
            }
            public UpdateInventoryLedger UpdateInventoryLedger {
                [DebuggerHidden]
                get {
                    this.m_UpdateInventoryLedger = Create__Instance__(this.m_UpdateInventoryLedger);
                    return this.m_UpdateInventoryLedger;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateInventoryLedger)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateInventoryLedger);
                }
            }
            public UpdateReferFrm UpdateReferFrm {
                [DebuggerHidden]
                get {
                    this.m_UpdateReferFrm = Create__Instance__(this.m_UpdateReferFrm);
                    return this.m_UpdateReferFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateReferFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateReferFrm);
                }
            }
            public UpdateReminder UpdateReminder {
                [DebuggerHidden]
                get {
                    this.m_UpdateReminder = Create__Instance__(this.m_UpdateReminder);
                    return this.m_UpdateReminder;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateReminder)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateReminder);
                }
            }
            public UpdateTotalCostValue UpdateTotalCostValue {
                [DebuggerHidden]
                get {
                    this.m_UpdateTotalCostValue = Create__Instance__(this.m_UpdateTotalCostValue);
                    return this.m_UpdateTotalCostValue;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UpdateTotalCostValue)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UpdateTotalCostValue);
                }
            }
            public UserAccount2 UserAccount2 {
                [DebuggerHidden]
                get {
                    this.m_UserAccount2 = Create__Instance__(this.m_UserAccount2);
                    return this.m_UserAccount2;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_UserAccount2)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_UserAccount2);
                }
            }
            public ViewAlternatives ViewAlternatives {
                [DebuggerHidden]
                get {
                    this.m_ViewAlternatives = Create__Instance__(this.m_ViewAlternatives);
                    return this.m_ViewAlternatives;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_ViewAlternatives)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_ViewAlternatives);
                }
            }
            public ViewJournals ViewJournals {
                [DebuggerHidden]
                get {
                    this.m_ViewJournals = Create__Instance__(this.m_ViewJournals);
                    return this.m_ViewJournals;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_ViewJournals)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_ViewJournals);
                }
            }
            public ViewTransactions ViewTransactions {
                [DebuggerHidden]
                get {
                    this.m_ViewTransactions = Create__Instance__(this.m_ViewTransactions);
                    return this.m_ViewTransactions;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_ViewTransactions)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_ViewTransactions);
                }
            }
            public VoucherActivity VoucherActivity {
                [DebuggerHidden]
                get {
                    this.m_VoucherActivity = Create__Instance__(this.m_VoucherActivity);
                    return this.m_VoucherActivity;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_VoucherActivity)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_VoucherActivity);
                }
            }
            public VoucherDefault VoucherDefault {
                [DebuggerHidden]
                get {
                    this.m_VoucherDefault = Create__Instance__(this.m_VoucherDefault);
                    return this.m_VoucherDefault;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_VoucherDefault)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_VoucherDefault);
                }
            }
            public VoucherOptionsFrm VoucherOptionsFrm {
                [DebuggerHidden]
                get {
                    this.m_VoucherOptionsFrm = Create__Instance__(this.m_VoucherOptionsFrm);
                    return this.m_VoucherOptionsFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_VoucherOptionsFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_VoucherOptionsFrm);
                }
            }
            public WeighingScaleUpdater WeighingScaleUpdater {
                [DebuggerHidden]
                get {
                    this.m_WeighingScaleUpdater = Create__Instance__(this.m_WeighingScaleUpdater);
                    return this.m_WeighingScaleUpdater;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_WeighingScaleUpdater)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_WeighingScaleUpdater);
                }
            }
            public WIP_Dashboard WIP_Dashboard {
                [DebuggerHidden]
                get {
                    this.m_WIP_Dashboard = Create__Instance__(this.m_WIP_Dashboard);
                    return this.m_WIP_Dashboard;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_WIP_Dashboard)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_WIP_Dashboard);
                }
            }
            public WIP_Edit_Stage WIP_Edit_Stage {
                [DebuggerHidden]
                get {
                    this.m_WIP_Edit_Stage = Create__Instance__(this.m_WIP_Edit_Stage);
                    return this.m_WIP_Edit_Stage;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_WIP_Edit_Stage)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_WIP_Edit_Stage);
                }
            }
            public WIP_New_Stage WIP_New_Stage {
                [DebuggerHidden]
                get {
                    this.m_WIP_New_Stage = Create__Instance__(this.m_WIP_New_Stage);
                    return this.m_WIP_New_Stage;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_WIP_New_Stage)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_WIP_New_Stage);
                }
            }
            public WIP_NewCategory WIP_NewCategory {
                [DebuggerHidden]
                get {
                    this.m_WIP_NewCategory = Create__Instance__(this.m_WIP_NewCategory);
                    return this.m_WIP_NewCategory;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_WIP_NewCategory)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_WIP_NewCategory);
                }
            }
            public Wip_Stage_Update Wip_Stage_Update {
                [DebuggerHidden]
                get {
                    this.m_Wip_Stage_Update = Create__Instance__(this.m_Wip_Stage_Update);
                    return this.m_Wip_Stage_Update;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_Wip_Stage_Update)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_Wip_Stage_Update);
                }
            }
            public ZReportFrm ZReportFrm {
                [DebuggerHidden]
                get {
                    this.m_ZReportFrm = Create__Instance__(this.m_ZReportFrm);
                    return this.m_ZReportFrm;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_ZReportFrm)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_ZReportFrm);
                }
            }
            public ZReportPOS ZReportPOS {
                [DebuggerHidden]
                get {
                    this.m_ZReportPOS = Create__Instance__(this.m_ZReportPOS);
                    return this.m_ZReportPOS;
                }
                [DebuggerHidden]
                set {
                    if (ReferenceEquals(value, this.m_ZReportPOS)) return;
                    if (value != null) throw new System.ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_ZReportPOS);
                }
            }
        }
        [EditorBrowsable(EditorBrowsableState.Never)]
        [MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
        internal sealed class MyWebServices {
            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden]
            public override bool Equals(object o) {
                return base.Equals(RuntimeHelpers.GetObjectValue(o));
            }
            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden]
            public override int GetHashCode() {
                return base.GetHashCode();
            }
            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden]
            internal new Type GetType() {
                return typeof(MyProject.MyWebServices);
            }
            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden]
            public override string ToString() {
                return base.ToString();
            }
            [DebuggerHidden]
            private static T Create__Instance__<T>(T instance) where T : new() {
                if (instance == null) return new T();
                else {
                    return instance;
                }
            }
            [DebuggerHidden]
            private void Dispose__Instance__<T>(ref T instance) {
                instance = default(T);
            }
            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden]
            public MyWebServices() {
            }
        }
        [EditorBrowsable(EditorBrowsableState.Never), ComVisible(false)]
        internal sealed class ThreadSafeObjectProvider<T> where T : new() {
            [ThreadStatic()]
            private static T m_ThreadStaticValue;
            internal T GetInstance {
                [DebuggerHidden]
                get {
                    if (m_ThreadStaticValue == null)
                        m_ThreadStaticValue = new T();
                    return m_ThreadStaticValue;
                }
            }
            [DebuggerHidden]
            [EditorBrowsable(EditorBrowsableState.Never)]
            public ThreadSafeObjectProvider() {
            }
        }
    }
}
