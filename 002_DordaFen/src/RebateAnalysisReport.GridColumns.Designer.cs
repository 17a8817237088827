using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace DordaFen
{
    public partial class RebateAnalysisReport : System.Windows.Forms.Form
    {

        internal virtual System.Windows.Forms.ToolStripMenuItem ByRackSummarizedToolStripMenuItem
        {
            get { return _ByRackSummarizedToolStripMenuItem; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = ByRackSummarizedToolStripMenuItem_Click;
                if (_ByRackSummarizedToolStripMenuItem != null)
                    _ByRackSummarizedToolStripMenuItem.Click -= handler;
                _ByRackSummarizedToolStripMenuItem = value;
                if (_ByRackSummarizedToolStripMenuItem != null)
                    _ByRackSummarizedToolStripMenuItem.Click += handler;
            }
        }

        internal virtual System.Windows.Forms.ToolStripMenuItem ByTaxClassSummarizedToolStripMenuItem
        {
            get { return _ByTaxClassSummarizedToolStripMenuItem; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = ByTaxClassSummarizedToolStripMenuItem_Click;
                if (_ByTaxClassSummarizedToolStripMenuItem != null)
                    _ByTaxClassSummarizedToolStripMenuItem.Click -= handler;
                _ByTaxClassSummarizedToolStripMenuItem = value;
                if (_ByTaxClassSummarizedToolStripMenuItem != null)
                    _ByTaxClassSummarizedToolStripMenuItem.Click += handler;
            }
        }

        internal virtual System.Windows.Forms.Button StockBtn
        {
            get { return _StockBtn; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = StockBtn_Click;
                if (_StockBtn != null)
                    _StockBtn.Click -= handler;
                _StockBtn = value;
                if (_StockBtn != null)
                    _StockBtn.Click += handler;
            }
        }

        internal virtual System.Windows.Forms.DateTimePicker OldDt
        {
            get { return _OldDt; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _OldDt = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
        {
            get { return _DataGridViewTextBoxColumn24; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn24 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
        {
            get { return _DataGridViewTextBoxColumn25; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn25 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
        {
            get { return _DataGridViewTextBoxColumn26; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn26 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            get { return _DataGridViewTextBoxColumn27; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn27 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
        {
            get { return _DataGridViewTextBoxColumn28; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn28 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
        {
            get { return _DataGridViewTextBoxColumn29; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn29 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn30
        {
            get { return _DataGridViewTextBoxColumn30; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn30 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn31
        {
            get { return _DataGridViewTextBoxColumn31; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn31 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn32
        {
            get { return _DataGridViewTextBoxColumn32; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn32 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn33
        {
            get { return _DataGridViewTextBoxColumn33; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn33 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn34
        {
            get { return _DataGridViewTextBoxColumn34; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn34 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn35
        {
            get { return _DataGridViewTextBoxColumn35; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn35 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn36
        {
            get { return _DataGridViewTextBoxColumn36; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn36 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn37
        {
            get { return _DataGridViewTextBoxColumn37; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn37 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn38
        {
            get { return _DataGridViewTextBoxColumn38; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn38 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn39
        {
            get { return _DataGridViewTextBoxColumn39; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn39 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn40
        {
            get { return _DataGridViewTextBoxColumn40; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn40 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn41
        {
            get { return _DataGridViewTextBoxColumn41; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn41 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn42
        {
            get { return _DataGridViewTextBoxColumn42; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn42 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn43
        {
            get { return _DataGridViewTextBoxColumn43; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn43 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn44
        {
            get { return _DataGridViewTextBoxColumn44; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn44 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn52
        {
            get { return _DataGridViewTextBoxColumn52; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn52 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn58
        {
            get { return _DataGridViewTextBoxColumn58; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn58 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn73
        {
            get { return _DataGridViewTextBoxColumn73; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn73 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn74
        {
            get { return _DataGridViewTextBoxColumn74; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn74 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn81
        {
            get { return _DataGridViewTextBoxColumn81; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn81 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn82
        {
            get { return _DataGridViewTextBoxColumn82; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn82 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn83
        {
            get { return _DataGridViewTextBoxColumn83; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn83 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn84
        {
            get { return _DataGridViewTextBoxColumn84; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn84 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn85
        {
            get { return _DataGridViewTextBoxColumn85; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn85 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn86
        {
            get { return _DataGridViewTextBoxColumn86; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn86 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn87
        {
            get { return _DataGridViewTextBoxColumn87; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn87 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn88
        {
            get { return _DataGridViewTextBoxColumn88; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn88 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn95
        {
            get { return _DataGridViewTextBoxColumn95; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn95 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn96
        {
            get { return _DataGridViewTextBoxColumn96; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn96 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn97
        {
            get { return _DataGridViewTextBoxColumn97; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn97 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn101
        {
            get { return _DataGridViewTextBoxColumn101; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn101 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn102
        {
            get { return _DataGridViewTextBoxColumn102; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn102 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn103
        {
            get { return _DataGridViewTextBoxColumn103; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn103 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn104
        {
            get { return _DataGridViewTextBoxColumn104; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn104 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn105
        {
            get { return _DataGridViewTextBoxColumn105; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn105 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn106
        {
            get { return _DataGridViewTextBoxColumn106; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn106 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn108
        {
            get { return _DataGridViewTextBoxColumn108; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn108 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn109
        {
            get { return _DataGridViewTextBoxColumn109; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn109 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn110
        {
            get { return _DataGridViewTextBoxColumn110; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn110 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn111
        {
            get { return _DataGridViewTextBoxColumn111; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn111 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn112
        {
            get { return _DataGridViewTextBoxColumn112; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn112 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn113
        {
            get { return _DataGridViewTextBoxColumn113; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn113 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn114
        {
            get { return _DataGridViewTextBoxColumn114; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn114 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn115
        {
            get { return _DataGridViewTextBoxColumn115; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn115 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn116
        {
            get { return _DataGridViewTextBoxColumn116; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn116 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn DataGridViewTextBoxColumn117
        {
            get { return _DataGridViewTextBoxColumn117; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DataGridViewTextBoxColumn117 = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iProfitPer
        {
            get { return _iProfitPer; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iProfitPer = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iNonTaxableAmt
        {
            get { return _iNonTaxableAmt; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iNonTaxableAmt = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iFreeQty
        {
            get { return _iFreeQty; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iFreeQty = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iFreeAmt
        {
            get { return _iFreeAmt; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iFreeAmt = value; }
        }

        internal virtual System.Windows.Forms.DataGridViewTextBoxColumn iStockInHand
        {
            get { return _iStockInHand; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _iStockInHand = value; }
        }

        internal virtual System.Windows.Forms.Button ToExcel
        {
            get { return _ToExcel; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = ToExcel_Click;
                if (_ToExcel != null)
                    _ToExcel.Click -= handler;
                _ToExcel = value;
                if (_ToExcel != null)
                    _ToExcel.Click += handler;
            }
        }

        internal virtual System.Windows.Forms.DataGridView LedgerHeadTblDataGridView
        {
            get { return _LedgerHeadTblDataGridView; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _LedgerHeadTblDataGridView = value; }
        }
    }
}
