#pragma warning disable 1591

namespace DordaFen.My {
    
    
    internal sealed partial class MyProject {
        
        internal sealed partial class MyForms {
            
            public global::DordaFen.InvoiceQPFrm InvoiceQPFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_InvoiceQPFrm = Create__Instance__<global::DordaFen.InvoiceQPFrm>(m_InvoiceQPFrm);
                    return m_InvoiceQPFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_InvoiceQPFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.InvoiceQPFrm>(ref m_InvoiceQPFrm);
                }
            }
            
            public global::DordaFen.INVPrintSettingsFrm INVPrintSettingsFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_INVPrintSettingsFrm = Create__Instance__<global::DordaFen.INVPrintSettingsFrm>(m_INVPrintSettingsFrm);
                    return m_INVPrintSettingsFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_INVPrintSettingsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.INVPrintSettingsFrm>(ref m_INVPrintSettingsFrm);
                }
            }
            
            public global::DordaFen.InvQuickPrintFrm InvQuickPrintFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_InvQuickPrintFrm = Create__Instance__<global::DordaFen.InvQuickPrintFrm>(m_InvQuickPrintFrm);
                    return m_InvQuickPrintFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_InvQuickPrintFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.InvQuickPrintFrm>(ref m_InvQuickPrintFrm);
                }
            }
            
            public global::DordaFen.ItemCodeAutoGenSettingsFrm ItemCodeAutoGenSettingsFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_ItemCodeAutoGenSettingsFrm = Create__Instance__<global::DordaFen.ItemCodeAutoGenSettingsFrm>(m_ItemCodeAutoGenSettingsFrm);
                    return m_ItemCodeAutoGenSettingsFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_ItemCodeAutoGenSettingsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.ItemCodeAutoGenSettingsFrm>(ref m_ItemCodeAutoGenSettingsFrm);
                }
            }
            
            public global::DordaFen.ItemSearchFrm ItemSearchFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_ItemSearchFrm = Create__Instance__<global::DordaFen.ItemSearchFrm>(m_ItemSearchFrm);
                    return m_ItemSearchFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_ItemSearchFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.ItemSearchFrm>(ref m_ItemSearchFrm);
                }
            }
            
            public global::DordaFen.ItemWiseTransactionReport ItemWiseTransactionReport {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_ItemWiseTransactionReport = Create__Instance__<global::DordaFen.ItemWiseTransactionReport>(m_ItemWiseTransactionReport);
                    return m_ItemWiseTransactionReport;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_ItemWiseTransactionReport)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.ItemWiseTransactionReport>(ref m_ItemWiseTransactionReport);
                }
            }
            
            public global::DordaFen.ItemWiseTransactonsShow ItemWiseTransactonsShow {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_ItemWiseTransactonsShow = Create__Instance__<global::DordaFen.ItemWiseTransactonsShow>(m_ItemWiseTransactonsShow);
                    return m_ItemWiseTransactonsShow;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_ItemWiseTransactonsShow)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.ItemWiseTransactonsShow>(ref m_ItemWiseTransactonsShow);
                }
            }
            
            public global::DordaFen.JournalAdvFrm JournalAdvFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_JournalAdvFrm = Create__Instance__<global::DordaFen.JournalAdvFrm>(m_JournalAdvFrm);
                    return m_JournalAdvFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_JournalAdvFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.JournalAdvFrm>(ref m_JournalAdvFrm);
                }
            }
            
            public global::DordaFen.JournalEditFrm JournalEditFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_JournalEditFrm = Create__Instance__<global::DordaFen.JournalEditFrm>(m_JournalEditFrm);
                    return m_JournalEditFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_JournalEditFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.JournalEditFrm>(ref m_JournalEditFrm);
                }
            }
            
            public global::DordaFen.Journalfrm3 Journalfrm3 {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_Journalfrm3 = Create__Instance__<global::DordaFen.Journalfrm3>(m_Journalfrm3);
                    return m_Journalfrm3;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_Journalfrm3)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.Journalfrm3>(ref m_Journalfrm3);
                }
            }
            
            public global::DordaFen.JournalOptionsFrm JournalOptionsFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_JournalOptionsFrm = Create__Instance__<global::DordaFen.JournalOptionsFrm>(m_JournalOptionsFrm);
                    return m_JournalOptionsFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_JournalOptionsFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.JournalOptionsFrm>(ref m_JournalOptionsFrm);
                }
            }
            
            public global::DordaFen.JournalPrintFrm JournalPrintFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_JournalPrintFrm = Create__Instance__<global::DordaFen.JournalPrintFrm>(m_JournalPrintFrm);
                    return m_JournalPrintFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_JournalPrintFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.JournalPrintFrm>(ref m_JournalPrintFrm);
                }
            }
            
            public global::DordaFen.JournalReportFrm JournalReportFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_JournalReportFrm = Create__Instance__<global::DordaFen.JournalReportFrm>(m_JournalReportFrm);
                    return m_JournalReportFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_JournalReportFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.JournalReportFrm>(ref m_JournalReportFrm);
                }
            }
            
            public global::DordaFen.JV_Tracking JV_Tracking {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_JV_Tracking = Create__Instance__<global::DordaFen.JV_Tracking>(m_JV_Tracking);
                    return m_JV_Tracking;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_JV_Tracking)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.JV_Tracking>(ref m_JV_Tracking);
                }
            }
            
            public global::DordaFen.KOTChaingeStatusFrm KOTChaingeStatusFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KOTChaingeStatusFrm = Create__Instance__<global::DordaFen.KOTChaingeStatusFrm>(m_KOTChaingeStatusFrm);
                    return m_KOTChaingeStatusFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KOTChaingeStatusFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KOTChaingeStatusFrm>(ref m_KOTChaingeStatusFrm);
                }
            }
            
            public global::DordaFen.KOTfrm KOTfrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KOTfrm = Create__Instance__<global::DordaFen.KOTfrm>(m_KOTfrm);
                    return m_KOTfrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KOTfrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KOTfrm>(ref m_KOTfrm);
                }
            }
            
            public global::DordaFen.KotNewTable KotNewTable {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KotNewTable = Create__Instance__<global::DordaFen.KotNewTable>(m_KotNewTable);
                    return m_KotNewTable;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KotNewTable)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KotNewTable>(ref m_KotNewTable);
                }
            }
            
            public global::DordaFen.KOTPrint KOTPrint {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KOTPrint = Create__Instance__<global::DordaFen.KOTPrint>(m_KOTPrint);
                    return m_KOTPrint;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KOTPrint)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KOTPrint>(ref m_KOTPrint);
                }
            }
            
            public global::DordaFen.KOTStatus KOTStatus {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KOTStatus = Create__Instance__<global::DordaFen.KOTStatus>(m_KOTStatus);
                    return m_KOTStatus;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KOTStatus)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KOTStatus>(ref m_KOTStatus);
                }
            }
            
            public global::DordaFen.KSAQr KSAQr {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KSAQr = Create__Instance__<global::DordaFen.KSAQr>(m_KSAQr);
                    return m_KSAQr;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KSAQr)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KSAQr>(ref m_KSAQr);
                }
            }
            
            public global::DordaFen.KSAQRFrm KSAQRFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_KSAQRFrm = Create__Instance__<global::DordaFen.KSAQRFrm>(m_KSAQRFrm);
                    return m_KSAQRFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_KSAQRFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.KSAQRFrm>(ref m_KSAQRFrm);
                }
            }
            
            public global::DordaFen.LabelEditFrm LabelEditFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LabelEditFrm = Create__Instance__<global::DordaFen.LabelEditFrm>(m_LabelEditFrm);
                    return m_LabelEditFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LabelEditFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LabelEditFrm>(ref m_LabelEditFrm);
                }
            }
            
            public global::DordaFen.LedgerHead LedgerHead {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LedgerHead = Create__Instance__<global::DordaFen.LedgerHead>(m_LedgerHead);
                    return m_LedgerHead;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LedgerHead)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LedgerHead>(ref m_LedgerHead);
                }
            }
            
            public global::DordaFen.LedgerIDAutoGenFrm LedgerIDAutoGenFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LedgerIDAutoGenFrm = Create__Instance__<global::DordaFen.LedgerIDAutoGenFrm>(m_LedgerIDAutoGenFrm);
                    return m_LedgerIDAutoGenFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LedgerIDAutoGenFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LedgerIDAutoGenFrm>(ref m_LedgerIDAutoGenFrm);
                }
            }
            
            public global::DordaFen.LedgerSelectorFrm LedgerSelectorFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LedgerSelectorFrm = Create__Instance__<global::DordaFen.LedgerSelectorFrm>(m_LedgerSelectorFrm);
                    return m_LedgerSelectorFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LedgerSelectorFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LedgerSelectorFrm>(ref m_LedgerSelectorFrm);
                }
            }
            
            public global::DordaFen.LedgerVCTrackingFrm LedgerVCTrackingFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LedgerVCTrackingFrm = Create__Instance__<global::DordaFen.LedgerVCTrackingFrm>(m_LedgerVCTrackingFrm);
                    return m_LedgerVCTrackingFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LedgerVCTrackingFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LedgerVCTrackingFrm>(ref m_LedgerVCTrackingFrm);
                }
            }
            
            public global::DordaFen.LocationSelectorFrm LocationSelectorFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LocationSelectorFrm = Create__Instance__<global::DordaFen.LocationSelectorFrm>(m_LocationSelectorFrm);
                    return m_LocationSelectorFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LocationSelectorFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LocationSelectorFrm>(ref m_LocationSelectorFrm);
                }
            }
            
            public global::DordaFen.LocationStockFrm LocationStockFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_LocationStockFrm = Create__Instance__<global::DordaFen.LocationStockFrm>(m_LocationStockFrm);
                    return m_LocationStockFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_LocationStockFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.LocationStockFrm>(ref m_LocationStockFrm);
                }
            }
            
            public global::DordaFen.Login02 Login02 {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_Login02 = Create__Instance__<global::DordaFen.Login02>(m_Login02);
                    return m_Login02;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_Login02)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.Login02>(ref m_Login02);
                }
            }
            
            public global::DordaFen.MainTransaction2 MainTransaction2 {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_MainTransaction2 = Create__Instance__<global::DordaFen.MainTransaction2>(m_MainTransaction2);
                    return m_MainTransaction2;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_MainTransaction2)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.MainTransaction2>(ref m_MainTransaction2);
                }
            }
            
            public global::DordaFen.ManufacturerList ManufacturerList {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_ManufacturerList = Create__Instance__<global::DordaFen.ManufacturerList>(m_ManufacturerList);
                    return m_ManufacturerList;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_ManufacturerList)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.ManufacturerList>(ref m_ManufacturerList);
                }
            }
            
            public global::DordaFen.MdiMainFrm MdiMainFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_MdiMainFrm = Create__Instance__<global::DordaFen.MdiMainFrm>(m_MdiMainFrm);
                    return m_MdiMainFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_MdiMainFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.MdiMainFrm>(ref m_MdiMainFrm);
                }
            }
            
            public global::DordaFen.MenueFrm MenueFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_MenueFrm = Create__Instance__<global::DordaFen.MenueFrm>(m_MenueFrm);
                    return m_MenueFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_MenueFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.MenueFrm>(ref m_MenueFrm);
                }
            }
            
            public global::DordaFen.NetProfitAnalysisFrm NetProfitAnalysisFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NetProfitAnalysisFrm = Create__Instance__<global::DordaFen.NetProfitAnalysisFrm>(m_NetProfitAnalysisFrm);
                    return m_NetProfitAnalysisFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NetProfitAnalysisFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NetProfitAnalysisFrm>(ref m_NetProfitAnalysisFrm);
                }
            }
            
            public global::DordaFen.NewArea NewArea {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewArea = Create__Instance__<global::DordaFen.NewArea>(m_NewArea);
                    return m_NewArea;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewArea)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewArea>(ref m_NewArea);
                }
            }
            
            public global::DordaFen.NewBatch NewBatch {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewBatch = Create__Instance__<global::DordaFen.NewBatch>(m_NewBatch);
                    return m_NewBatch;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewBatch)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewBatch>(ref m_NewBatch);
                }
            }
            
            public global::DordaFen.NewBranch NewBranch {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewBranch = Create__Instance__<global::DordaFen.NewBranch>(m_NewBranch);
                    return m_NewBranch;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewBranch)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewBranch>(ref m_NewBranch);
                }
            }
            
            public global::DordaFen.NewCategoryFrm2 NewCategoryFrm2 {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewCategoryFrm2 = Create__Instance__<global::DordaFen.NewCategoryFrm2>(m_NewCategoryFrm2);
                    return m_NewCategoryFrm2;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewCategoryFrm2)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewCategoryFrm2>(ref m_NewCategoryFrm2);
                }
            }
            
            public global::DordaFen.NewInquiry NewInquiry {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewInquiry = Create__Instance__<global::DordaFen.NewInquiry>(m_NewInquiry);
                    return m_NewInquiry;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewInquiry)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewInquiry>(ref m_NewInquiry);
                }
            }
            
            public global::DordaFen.NewItemFrm NewItemFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewItemFrm = Create__Instance__<global::DordaFen.NewItemFrm>(m_NewItemFrm);
                    return m_NewItemFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewItemFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewItemFrm>(ref m_NewItemFrm);
                }
            }
            
            public global::DordaFen.NewLedgerFrm NewLedgerFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewLedgerFrm = Create__Instance__<global::DordaFen.NewLedgerFrm>(m_NewLedgerFrm);
                    return m_NewLedgerFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewLedgerFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewLedgerFrm>(ref m_NewLedgerFrm);
                }
            }
            
            public global::DordaFen.NewManufactrurer NewManufactrurer {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewManufactrurer = Create__Instance__<global::DordaFen.NewManufactrurer>(m_NewManufactrurer);
                    return m_NewManufactrurer;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewManufactrurer)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewManufactrurer>(ref m_NewManufactrurer);
                }
            }
            
            public global::DordaFen.NewPartyHead NewPartyHead {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewPartyHead = Create__Instance__<global::DordaFen.NewPartyHead>(m_NewPartyHead);
                    return m_NewPartyHead;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewPartyHead)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewPartyHead>(ref m_NewPartyHead);
                }
            }
            
            public global::DordaFen.NewPartyList NewPartyList {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewPartyList = Create__Instance__<global::DordaFen.NewPartyList>(m_NewPartyList);
                    return m_NewPartyList;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewPartyList)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewPartyList>(ref m_NewPartyList);
                }
            }
            
            public global::DordaFen.NewProject NewProject {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewProject = Create__Instance__<global::DordaFen.NewProject>(m_NewProject);
                    return m_NewProject;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewProject)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewProject>(ref m_NewProject);
                }
            }
            
            public global::DordaFen.NewProperty NewProperty {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewProperty = Create__Instance__<global::DordaFen.NewProperty>(m_NewProperty);
                    return m_NewProperty;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewProperty)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewProperty>(ref m_NewProperty);
                }
            }
            
            public global::DordaFen.NewRackFrm NewRackFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewRackFrm = Create__Instance__<global::DordaFen.NewRackFrm>(m_NewRackFrm);
                    return m_NewRackFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewRackFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewRackFrm>(ref m_NewRackFrm);
                }
            }
            
            public global::DordaFen.NewReminder NewReminder {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewReminder = Create__Instance__<global::DordaFen.NewReminder>(m_NewReminder);
                    return m_NewReminder;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewReminder)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewReminder>(ref m_NewReminder);
                }
            }
            
            public global::DordaFen.NewSection NewSection {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewSection = Create__Instance__<global::DordaFen.NewSection>(m_NewSection);
                    return m_NewSection;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewSection)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewSection>(ref m_NewSection);
                }
            }
            
            public global::DordaFen.NewStatus NewStatus {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewStatus = Create__Instance__<global::DordaFen.NewStatus>(m_NewStatus);
                    return m_NewStatus;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewStatus)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewStatus>(ref m_NewStatus);
                }
            }
            
            public global::DordaFen.NewTaxClassFrm NewTaxClassFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewTaxClassFrm = Create__Instance__<global::DordaFen.NewTaxClassFrm>(m_NewTaxClassFrm);
                    return m_NewTaxClassFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewTaxClassFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewTaxClassFrm>(ref m_NewTaxClassFrm);
                }
            }
            
            public global::DordaFen.NewTerms NewTerms {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewTerms = Create__Instance__<global::DordaFen.NewTerms>(m_NewTerms);
                    return m_NewTerms;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewTerms)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewTerms>(ref m_NewTerms);
                }
            }
            
            public global::DordaFen.NewUnit NewUnit {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewUnit = Create__Instance__<global::DordaFen.NewUnit>(m_NewUnit);
                    return m_NewUnit;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewUnit)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewUnit>(ref m_NewUnit);
                }
            }
            
            public global::DordaFen.NewUnitConversion NewUnitConversion {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NewUnitConversion = Create__Instance__<global::DordaFen.NewUnitConversion>(m_NewUnitConversion);
                    return m_NewUnitConversion;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NewUnitConversion)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NewUnitConversion>(ref m_NewUnitConversion);
                }
            }
            
            public global::DordaFen.NotesFrm NotesFrm {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    m_NotesFrm = Create__Instance__<global::DordaFen.NotesFrm>(m_NotesFrm);
                    return m_NotesFrm;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == m_NotesFrm)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__<global::DordaFen.NotesFrm>(ref m_NotesFrm);
                }
            }
        }
    }
}

#pragma warning restore 1591
