namespace DordaFen.My
{
    using Microsoft.VisualBasic.ApplicationServices;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Collections;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;
    using System.Windows.Forms.VisualStyles;

    internal sealed partial class MyProject
    {
        // Properties
        internal sealed partial class MyForms
        {
            // Methods
            [DebuggerHidden]
            private static T Create__Instance__<T>(T Instance) where T: Form, new()
            {
                bool SetProjectError(Exception exception)
                {
                    ProjectData.SetProjectError(exception);
                    return true;
                }
                if ((Instance != null) && !Instance.IsDisposed)
                {
                    return Instance;
                }
                if (m_FormBeingCreated != null)
                {
                    if (m_FormBeingCreated.ContainsKey(typeof(T)))
                    {
                        throw new InvalidOperationException(Utils.GetResourceString("WinForms_RecursiveFormCreate", new string[0]));
                    }
                }
                else
                {
                    m_FormBeingCreated = new Hashtable();
                }
                m_FormBeingCreated.Add(typeof(T), null);
                try
                {
                    return Activator.CreateInstance<T>();
                }
                catch (TargetInvocationException exception) when (SetProjectError((Exception)exception) && (exception.InnerException != null))
                {
                    string text = Utils.GetResourceString("WinForms_SeeInnerException", new string[] { exception.InnerException.Message });
                    throw new InvalidOperationException(text, exception.InnerException);
                }
                finally
                {
                    m_FormBeingCreated.Remove(typeof(T));
                }
            }

            [DebuggerHidden]
            private void Dispose__Instance__<T>(ref T instance) where T: Form
            {
                instance.Dispose();
                instance = default(T);
            }

            [DebuggerHidden, EditorBrowsable(EditorBrowsableState.Never)]
            public MyForms()
            {
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override bool Equals(object o)
            {
                return base.Equals(RuntimeHelpers.GetObjectValue(o));
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override int GetHashCode()
            {
                return base.GetHashCode();
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            internal Type GetType()
            {
                return typeof(MyProject.MyForms);
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override string ToString()
            {
                return base.ToString();
            }

            // Properties
            public AccgroupList AccgroupList
            {
                [DebuggerHidden]
                get
                {
                    this.m_AccgroupList = Create__Instance__<AccgroupList>(this.m_AccgroupList);
                    return this.m_AccgroupList;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AccgroupList)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AccgroupList);
                    }
                }
            }

            public AccountCheck AccountCheck
            {
                [DebuggerHidden]
                get
                {
                    this.m_AccountCheck = Create__Instance__<AccountCheck>(this.m_AccountCheck);
                    return this.m_AccountCheck;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AccountCheck)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AccountCheck);
                    }
                }
            }

            public AccountGroupFrm AccountGroupFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AccountGroupFrm = Create__Instance__<AccountGroupFrm>(this.m_AccountGroupFrm);
                    return this.m_AccountGroupFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AccountGroupFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AccountGroupFrm);
                    }
                }
            }

            public AccountHeadRptFrm AccountHeadRptFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AccountHeadRptFrm = Create__Instance__<AccountHeadRptFrm>(this.m_AccountHeadRptFrm);
                    return this.m_AccountHeadRptFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AccountHeadRptFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AccountHeadRptFrm);
                    }
                }
            }

            public AccountsDashBoardFrm AccountsDashBoardFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AccountsDashBoardFrm = Create__Instance__<AccountsDashBoardFrm>(this.m_AccountsDashBoardFrm);
                    return this.m_AccountsDashBoardFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AccountsDashBoardFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AccountsDashBoardFrm);
                    }
                }
            }

            public AccountsSummaryFrm AccountsSummaryFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AccountsSummaryFrm = Create__Instance__<AccountsSummaryFrm>(this.m_AccountsSummaryFrm);
                    return this.m_AccountsSummaryFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AccountsSummaryFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AccountsSummaryFrm);
                    }
                }
            }

            public ActivityMonitorFrm ActivityMonitorFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_ActivityMonitorFrm = Create__Instance__<ActivityMonitorFrm>(this.m_ActivityMonitorFrm);
                    return this.m_ActivityMonitorFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_ActivityMonitorFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_ActivityMonitorFrm);
                    }
                }
            }

            public AdditionalVouchers AdditionalVouchers
            {
                [DebuggerHidden]
                get
                {
                    this.m_AdditionalVouchers = Create__Instance__<AdditionalVouchers>(this.m_AdditionalVouchers);
                    return this.m_AdditionalVouchers;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AdditionalVouchers)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AdditionalVouchers);
                    }
                }
            }

            public AddOns AddOns
            {
                [DebuggerHidden]
                get
                {
                    this.m_AddOns = Create__Instance__<AddOns>(this.m_AddOns);
                    return this.m_AddOns;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AddOns)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AddOns);
                    }
                }
            }

            public AdminMsgFrm AdminMsgFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AdminMsgFrm = Create__Instance__<AdminMsgFrm>(this.m_AdminMsgFrm);
                    return this.m_AdminMsgFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AdminMsgFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AdminMsgFrm);
                    }
                }
            }

            public AdvJournalTracking AdvJournalTracking
            {
                [DebuggerHidden]
                get
                {
                    this.m_AdvJournalTracking = Create__Instance__<AdvJournalTracking>(this.m_AdvJournalTracking);
                    return this.m_AdvJournalTracking;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AdvJournalTracking)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AdvJournalTracking);
                    }
                }
            }

            public AdvVoucherSearchFrm AdvVoucherSearchFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AdvVoucherSearchFrm = Create__Instance__<AdvVoucherSearchFrm>(this.m_AdvVoucherSearchFrm);
                    return this.m_AdvVoucherSearchFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AdvVoucherSearchFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AdvVoucherSearchFrm);
                    }
                }
            }

            public ApplicationSettingsFrm ApplicationSettingsFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_ApplicationSettingsFrm = Create__Instance__<ApplicationSettingsFrm>(this.m_ApplicationSettingsFrm);
                    return this.m_ApplicationSettingsFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_ApplicationSettingsFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_ApplicationSettingsFrm);
                    }
                }
            }

            public AreaList AreaList
            {
                [DebuggerHidden]
                get
                {
                    this.m_AreaList = Create__Instance__<AreaList>(this.m_AreaList);
                    return this.m_AreaList;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AreaList)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AreaList);
                    }
                }
            }

            public AssignAlternative AssignAlternative
            {
                [DebuggerHidden]
                get
                {
                    this.m_AssignAlternative = Create__Instance__<AssignAlternative>(this.m_AssignAlternative);
                    return this.m_AssignAlternative;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AssignAlternative)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AssignAlternative);
                    }
                }
            }

            public AssignRawMaterialsFrm AssignRawMaterialsFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AssignRawMaterialsFrm = Create__Instance__<AssignRawMaterialsFrm>(this.m_AssignRawMaterialsFrm);
                    return this.m_AssignRawMaterialsFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AssignRawMaterialsFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AssignRawMaterialsFrm);
                    }
                }
            }

            public AttachDocFrm AttachDocFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AttachDocFrm = Create__Instance__<AttachDocFrm>(this.m_AttachDocFrm);
                    return this.m_AttachDocFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AttachDocFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AttachDocFrm);
                    }
                }
            }

            public AutoBatchFrm AutoBatchFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_AutoBatchFrm = Create__Instance__<AutoBatchFrm>(this.m_AutoBatchFrm);
                    return this.m_AutoBatchFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_AutoBatchFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_AutoBatchFrm);
                    }
                }
            }

            public Barcode Barcode
            {
                [DebuggerHidden]
                get
                {
                    this.m_Barcode = Create__Instance__<Barcode>(this.m_Barcode);
                    return this.m_Barcode;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_Barcode)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_Barcode);
                    }
                }
            }

            public BarCodeAutoGenSettingsFrm BarCodeAutoGenSettingsFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BarCodeAutoGenSettingsFrm = Create__Instance__<BarCodeAutoGenSettingsFrm>(this.m_BarCodeAutoGenSettingsFrm);
                    return this.m_BarCodeAutoGenSettingsFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BarCodeAutoGenSettingsFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BarCodeAutoGenSettingsFrm);
                    }
                }
            }

            public BarcodeConversion BarcodeConversion
            {
                [DebuggerHidden]
                get
                {
                    this.m_BarcodeConversion = Create__Instance__<BarcodeConversion>(this.m_BarcodeConversion);
                    return this.m_BarcodeConversion;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BarcodeConversion)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BarcodeConversion);
                    }
                }
            }

            public BarcodeFrm3 BarcodeFrm3
            {
                [DebuggerHidden]
                get
                {
                    this.m_BarcodeFrm3 = Create__Instance__<BarcodeFrm3>(this.m_BarcodeFrm3);
                    return this.m_BarcodeFrm3;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BarcodeFrm3)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BarcodeFrm3);
                    }
                }
            }

            public BarcodeFrm4 BarcodeFrm4
            {
                [DebuggerHidden]
                get
                {
                    this.m_BarcodeFrm4 = Create__Instance__<BarcodeFrm4>(this.m_BarcodeFrm4);
                    return this.m_BarcodeFrm4;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BarcodeFrm4)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BarcodeFrm4);
                    }
                }
            }

            public BarcodeNew BarcodeNew
            {
                [DebuggerHidden]
                get
                {
                    this.m_BarcodeNew = Create__Instance__<BarcodeNew>(this.m_BarcodeNew);
                    return this.m_BarcodeNew;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BarcodeNew)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BarcodeNew);
                    }
                }
            }

            public BasicSettings BasicSettings
            {
                [DebuggerHidden]
                get
                {
                    this.m_BasicSettings = Create__Instance__<BasicSettings>(this.m_BasicSettings);
                    return this.m_BasicSettings;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BasicSettings)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BasicSettings);
                    }
                }
            }

            public BatchCodeFrm4 BatchCodeFrm4
            {
                [DebuggerHidden]
                get
                {
                    this.m_BatchCodeFrm4 = Create__Instance__<BatchCodeFrm4>(this.m_BatchCodeFrm4);
                    return this.m_BatchCodeFrm4;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BatchCodeFrm4)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BatchCodeFrm4);
                    }
                }
            }

            public BatchCostUpdater BatchCostUpdater
            {
                [DebuggerHidden]
                get
                {
                    this.m_BatchCostUpdater = Create__Instance__<BatchCostUpdater>(this.m_BatchCostUpdater);
                    return this.m_BatchCostUpdater;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BatchCostUpdater)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BatchCostUpdater);
                    }
                }
            }

            public BatchList BatchList
            {
                [DebuggerHidden]
                get
                {
                    this.m_BatchList = Create__Instance__<BatchList>(this.m_BatchList);
                    return this.m_BatchList;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BatchList)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BatchList);
                    }
                }
            }

            public BatchSelectionFrm BatchSelectionFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BatchSelectionFrm = Create__Instance__<BatchSelectionFrm>(this.m_BatchSelectionFrm);
                    return this.m_BatchSelectionFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BatchSelectionFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BatchSelectionFrm);
                    }
                }
            }

            public BillWisePrintForm BillWisePrintForm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BillWisePrintForm = Create__Instance__<BillWisePrintForm>(this.m_BillWisePrintForm);
                    return this.m_BillWisePrintForm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BillWisePrintForm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BillWisePrintForm);
                    }
                }
            }

            public BillWiseSettle02 BillWiseSettle02
            {
                [DebuggerHidden]
                get
                {
                    this.m_BillWiseSettle02 = Create__Instance__<BillWiseSettle02>(this.m_BillWiseSettle02);
                    return this.m_BillWiseSettle02;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BillWiseSettle02)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BillWiseSettle02);
                    }
                }
            }

            public BillWiseTransactionReport BillWiseTransactionReport
            {
                [DebuggerHidden]
                get
                {
                    this.m_BillWiseTransactionReport = Create__Instance__<BillWiseTransactionReport>(this.m_BillWiseTransactionReport);
                    return this.m_BillWiseTransactionReport;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BillWiseTransactionReport)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BillWiseTransactionReport);
                    }
                }
            }

            public BillWiseTransactionShow BillWiseTransactionShow
            {
                [DebuggerHidden]
                get
                {
                    this.m_BillWiseTransactionShow = Create__Instance__<BillWiseTransactionShow>(this.m_BillWiseTransactionShow);
                    return this.m_BillWiseTransactionShow;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BillWiseTransactionShow)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BillWiseTransactionShow);
                    }
                }
            }

            public BranchActiveFrm BranchActiveFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BranchActiveFrm = Create__Instance__<BranchActiveFrm>(this.m_BranchActiveFrm);
                    return this.m_BranchActiveFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BranchActiveFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BranchActiveFrm);
                    }
                }
            }

            public BranchesFrm BranchesFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BranchesFrm = Create__Instance__<BranchesFrm>(this.m_BranchesFrm);
                    return this.m_BranchesFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BranchesFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BranchesFrm);
                    }
                }
            }

            public BranchStockFrm BranchStockFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BranchStockFrm = Create__Instance__<BranchStockFrm>(this.m_BranchStockFrm);
                    return this.m_BranchStockFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BranchStockFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BranchStockFrm);
                    }
                }
            }

            public BudgetAssign BudgetAssign
            {
                [DebuggerHidden]
                get
                {
                    this.m_BudgetAssign = Create__Instance__<BudgetAssign>(this.m_BudgetAssign);
                    return this.m_BudgetAssign;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BudgetAssign)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BudgetAssign);
                    }
                }
            }

            public BudgetHead BudgetHead
            {
                [DebuggerHidden]
                get
                {
                    this.m_BudgetHead = Create__Instance__<BudgetHead>(this.m_BudgetHead);
                    return this.m_BudgetHead;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BudgetHead)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BudgetHead);
                    }
                }
            }

            public BudgetPrintFrm BudgetPrintFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BudgetPrintFrm = Create__Instance__<BudgetPrintFrm>(this.m_BudgetPrintFrm);
                    return this.m_BudgetPrintFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BudgetPrintFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BudgetPrintFrm);
                    }
                }
            }

            public BVsettileDisplayFrm BVsettileDisplayFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_BVsettileDisplayFrm = Create__Instance__<BVsettileDisplayFrm>(this.m_BVsettileDisplayFrm);
                    return this.m_BVsettileDisplayFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_BVsettileDisplayFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_BVsettileDisplayFrm);
                    }
                }
            }

            public CalenderFrm CalenderFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_CalenderFrm = Create__Instance__<CalenderFrm>(this.m_CalenderFrm);
                    return this.m_CalenderFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_CalenderFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_CalenderFrm);
                    }
                }
            }

            public CashClosingReport CashClosingReport
            {
                [DebuggerHidden]
                get
                {
                    this.m_CashClosingReport = Create__Instance__<CashClosingReport>(this.m_CashClosingReport);
                    return this.m_CashClosingReport;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_CashClosingReport)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_CashClosingReport);
                    }
                }
            }

            public CategoryList CategoryList
            {
                [DebuggerHidden]
                get
                {
                    this.m_CategoryList = Create__Instance__<CategoryList>(this.m_CategoryList);
                    return this.m_CategoryList;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_CategoryList)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_CategoryList);
                    }
                }
            }

            public CessUpdate CessUpdate
            {
                [DebuggerHidden]
                get
                {
                    this.m_CessUpdate = Create__Instance__<CessUpdate>(this.m_CessUpdate);
                    return this.m_CessUpdate;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_CessUpdate)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_CessUpdate);
                    }
                }
            }

            public ChartOfAccounts ChartOfAccounts
            {
                [DebuggerHidden]
                get
                {
                    this.m_ChartOfAccounts = Create__Instance__<ChartOfAccounts>(this.m_ChartOfAccounts);
                    return this.m_ChartOfAccounts;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_ChartOfAccounts)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_ChartOfAccounts);
                    }
                }
            }

            public ChatOfAccountsSelector ChatOfAccountsSelector
            {
                [DebuggerHidden]
                get
                {
                    this.m_ChatOfAccountsSelector = Create__Instance__<ChatOfAccountsSelector>(this.m_ChatOfAccountsSelector);
                    return this.m_ChatOfAccountsSelector;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_ChatOfAccountsSelector)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_ChatOfAccountsSelector);
                    }
                }
            }

            public ChequeRegisterFrm ChequeRegisterFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_ChequeRegisterFrm = Create__Instance__<ChequeRegisterFrm>(this.m_ChequeRegisterFrm);
                    return this.m_ChequeRegisterFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_ChequeRegisterFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_ChequeRegisterFrm);
                    }
                }
            }

            public ClearDataFrm ClearDataFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_ClearDataFrm = Create__Instance__<ClearDataFrm>(this.m_ClearDataFrm);
                    return this.m_ClearDataFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_ClearDataFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_ClearDataFrm);
                    }
                }
            }

            public CommandFrm CommandFrm
            {
                [DebuggerHidden]
                get
                {
                    this.m_CommandFrm = Create__Instance__<CommandFrm>(this.m_CommandFrm);
                    return this.m_CommandFrm;
                }
                [DebuggerHidden]
                set
                {
                    if (value != this.m_CommandFrm)
                    {
                        if (value != null)
                        {
                            throw new ArgumentException("Property can only be set to Nothing");
                        }
                        this.Dispose__Instance__(ref this.m_CommandFrm);
                    }
                }
            }
        }
    }
}
