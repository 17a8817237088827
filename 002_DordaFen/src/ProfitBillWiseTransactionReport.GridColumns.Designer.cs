using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ProfitBillWiseTransactionReport : Form
    {
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn88
        {
            get { return _DataGridViewTextBoxColumn88; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn88 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
        {
            get { return _DataGridViewTextBoxColumn89; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn89 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
        {
            get { return _DataGridViewTextBoxColumn90; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn90 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
        {
            get { return _DataGridViewTextBoxColumn91; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn91 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
        {
            get { return _DataGridViewTextBoxColumn92; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn92 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
        {
            get { return _DataGridViewTextBoxColumn93; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn93 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
        {
            get { return _DataGridViewTextBoxColumn94; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn94 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
        {
            get { return _DataGridViewTextBoxColumn95; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn95 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
        {
            get { return _DataGridViewTextBoxColumn96; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn96 = value; }
        }

        internal virtual DataGridViewTextBoxColumn iSProfitPer
        {
            get { return _iSProfitPer; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iSProfitPer = value; }
        }

        internal virtual DataGridViewTextBoxColumn iSFreeQty
        {
            get { return _iSFreeQty; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iSFreeQty = value; }
        }

        internal virtual DataGridViewTextBoxColumn iSFreeAmt
        {
            get { return _iSFreeAmt; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iSFreeAmt = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
        {
            get { return _DataGridViewTextBoxColumn23; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn23 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
        {
            get { return _DataGridViewTextBoxColumn24; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn24 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
        {
            get { return _DataGridViewTextBoxColumn25; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn25 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
        {
            get { return _DataGridViewTextBoxColumn26; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn26 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
        {
            get { return _DataGridViewTextBoxColumn85; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn85 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            get { return _DataGridViewTextBoxColumn27; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn27 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
        {
            get { return _DataGridViewTextBoxColumn28; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn28 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
        {
            get { return _DataGridViewTextBoxColumn29; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn29 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
        {
            get { return _DataGridViewTextBoxColumn30; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn30 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
        {
            get { return _DataGridViewTextBoxColumn31; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn31 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
        {
            get { return _DataGridViewTextBoxColumn32; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn32 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
        {
            get { return _DataGridViewTextBoxColumn33; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn33 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
        {
            get { return _DataGridViewTextBoxColumn34; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn34 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            get { return _DataGridViewTextBoxColumn35; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn35 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
        {
            get { return _DataGridViewTextBoxColumn36; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn36 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
        {
            get { return _DataGridViewTextBoxColumn37; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn37 = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSNonTaxableValue
        {
            get { return _MSNonTaxableValue; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSNonTaxableValue = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
        {
            get { return _DataGridViewTextBoxColumn38; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn38 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            get { return _DataGridViewTextBoxColumn39; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn39 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            get { return _DataGridViewTextBoxColumn41; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn41 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
        {
            get { return _DataGridViewTextBoxColumn42; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn42 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
        {
            get { return _DataGridViewTextBoxColumn43; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn43 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
        {
            get { return _DataGridViewTextBoxColumn44; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn44 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
        {
            get { return _DataGridViewTextBoxColumn52; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn52 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            get { return _DataGridViewTextBoxColumn58; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn58 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
        {
            get { return _DataGridViewTextBoxColumn73; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn73 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
        {
            get { return _DataGridViewTextBoxColumn74; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn74 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
        {
            get { return _DataGridViewTextBoxColumn81; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn81 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
        {
            get { return _DataGridViewTextBoxColumn82; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn82 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
        {
            get { return _DataGridViewTextBoxColumn84; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn84 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
        {
            get { return _DataGridViewTextBoxColumn83; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn83 = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
        {
            get { return _DataGridViewTextBoxColumn86; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn86 = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSSgstTotal
        {
            get { return _MSSgstTotal; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSSgstTotal = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSCgstTotal
        {
            get { return _MSCgstTotal; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSCgstTotal = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSIgstTotal
        {
            get { return _MSIgstTotal; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSIgstTotal = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSCessTotal
        {
            get { return _MSCessTotal; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSCessTotal = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSPartyState
        {
            get { return _MSPartyState; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSPartyState = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSPartyStateCode
        {
            get { return _MSPartyStateCode; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSPartyStateCode = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSGSTTransactonType
        {
            get { return _MSGSTTransactonType; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSGSTTransactonType = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSGSTBusinessType
        {
            get { return _MSGSTBusinessType; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSGSTBusinessType = value; }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            get { return _DataGridViewTextBoxColumn40; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn40 = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSProfitPer
        {
            get { return _MSProfitPer; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSProfitPer = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSFreeQty
        {
            get { return _MSFreeQty; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSFreeQty = value; }
        }

        internal virtual DataGridViewTextBoxColumn MSFreeAmt
        {
            get { return _MSFreeAmt; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSFreeAmt = value; }
        }

        internal virtual Button ToExcel
        {
            get
            {
                return _ToExcel;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_ToExcel = _ToExcel;
                if (withEventsField_ToExcel != null)
                {
                    withEventsField_ToExcel.Click -= ToExcel_Click;
                }

                _ToExcel = value;
                if (_ToExcel != null)
                {
                    _ToExcel.Click += ToExcel_Click;
                }
            }
        }
    }
}
