using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class PasteFrm : Form
    {
        internal virtual DataGridViewTextBoxColumn MOrderType
        {
            get => _MOrderType;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MOrderType = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn474
        {
            get => _DataGridViewTextBoxColumn474;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn474 = value;
        }
        internal virtual DataGridViewTextBoxColumn MProfitPer
        {
            get => _MProfitPer;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MProfitPer = value;
        }
        internal virtual DataGridViewTextBoxColumn MFreeQty
        {
            get => _MFreeQty;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MFreeQty = value;
        }
        internal virtual DataGridViewTextBoxColumn MFreeAmt
        {
            get => _MFreeAmt;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MFreeAmt = value;
        }
        internal virtual DataGridViewTextBoxColumn MFreePandL
        {
            get => _MFreePandL;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MFreePandL = value;
        }
        internal virtual DataGridViewTextBoxColumn MCountedQty
        {
            get => _MCountedQty;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MCountedQty = value;
        }
        internal virtual DataGridViewTextBoxColumn MNetCosting
        {
            get => _MNetCosting;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MNetCosting = value;
        }
        internal virtual DataGridViewTextBoxColumn MCoxtPlusTax
        {
            get => _MCoxtPlusTax;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MCoxtPlusTax = value;
        }
        internal virtual DataGridViewTextBoxColumn MOrderID
        {
            get => _MOrderID;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MOrderID = value;
        }
        internal virtual DataGridViewCheckBoxColumn MPrint
        {
            get => _MPrint;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MPrint = value;
        }
        internal virtual DataGridViewCheckBoxColumn MKOTPass
        {
            get => _MKOTPass;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MKOTPass = value;
        }
        internal virtual DataGridViewTextBoxColumn MRebatePer
        {
            get => _MRebatePer;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MRebatePer = value;
        }
        internal virtual DataGridViewTextBoxColumn MRebateAmt
        {
            get => _MRebateAmt;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MRebateAmt = value;
        }
        internal virtual DataGridViewTextBoxColumn MRebateSupplier
        {
            get => _MRebateSupplier;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MRebateSupplier = value;
        }
        internal virtual DataGridViewTextBoxColumn MLastCost
        {
            get => _MLastCost;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MLastCost = value;
        }
        internal virtual DataGridViewTextBoxColumn MLastCostTotal
        {
            get => _MLastCostTotal;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MLastCostTotal = value;
        }
        internal virtual DataGridViewTextBoxColumn MAverageCost
        {
            get => _MAverageCost;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MAverageCost = value;
        }
        internal virtual DataGridViewTextBoxColumn MAverageCostTotal
        {
            get => _MAverageCostTotal;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MAverageCostTotal = value;
        }
        internal virtual DataGridViewTextBoxColumn MlandingCost
        {
            get => _MlandingCost;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MlandingCost = value;
        }
        internal virtual DataGridViewTextBoxColumn MlandingCostTotal
        {
            get => _MlandingCostTotal;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MlandingCostTotal = value;
        }
        internal virtual DataGridViewButtonColumn MImageURL
        {
            get => _MImageURL;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MImageURL = value;
        }
        internal virtual DataGridViewImageColumn MImage
        {
            get => _MImage;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MImage = value;
        }
        internal virtual ToolStrip FillByMBranchMVoucherNameMInvNoToolStrip
        {
            get => _FillByMBranchMVoucherNameMInvNoToolStrip;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FillByMBranchMVoucherNameMInvNoToolStrip = value;
        }
        internal virtual ToolStripLabel MBranchToolStripLabel
        {
            get => _MBranchToolStripLabel;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MBranchToolStripLabel = value;
        }
        internal virtual ToolStripTextBox MBranchToolStripTextBox
        {
            get => _MBranchToolStripTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MBranchToolStripTextBox = value;
        }
        internal virtual ToolStripLabel MVoucherNameToolStripLabel
        {
            get => _MVoucherNameToolStripLabel;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MVoucherNameToolStripLabel = value;
        }
        internal virtual ToolStripTextBox MVoucherNameToolStripTextBox
        {
            get => _MVoucherNameToolStripTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MVoucherNameToolStripTextBox = value;
        }
        internal virtual ToolStripLabel MInvNoToolStripLabel
        {
            get => _MInvNoToolStripLabel;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MInvNoToolStripLabel = value;
        }
        internal virtual ToolStripTextBox MInvNoToolStripTextBox
        {
            get => _MInvNoToolStripTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MInvNoToolStripTextBox = value;
        }
        internal virtual ToolStripButton FillByMBranchMVoucherNameMInvNoToolStripButton
        {
            get => _FillByMBranchMVoucherNameMInvNoToolStripButton;

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(FillByMBranchMVoucherNameMInvNoToolStripButton_Click);
                if (_FillByMBranchMVoucherNameMInvNoToolStripButton != null)
                    _FillByMBranchMVoucherNameMInvNoToolStripButton.Click -= eventHandler;
                _FillByMBranchMVoucherNameMInvNoToolStripButton = value;
                if (_FillByMBranchMVoucherNameMInvNoToolStripButton != null)
                    _FillByMBranchMVoucherNameMInvNoToolStripButton.Click += eventHandler;
            }
        }
        internal virtual BindingSource TransactionSingleTBLBindingSource
        {
            get => _TransactionSingleTBLBindingSource;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _TransactionSingleTBLBindingSource = value;
        }
        internal virtual DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter TransactionSingleTBLTableAdapter
        {
            get => _TransactionSingleTBLTableAdapter;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _TransactionSingleTBLTableAdapter = value;
        }
        internal virtual ToolStrip FillByMSBranchMSVoucherNameMSInvNoToolStrip
        {
            get => _FillByMSBranchMSVoucherNameMSInvNoToolStrip;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FillByMSBranchMSVoucherNameMSInvNoToolStrip = value;
        }
        internal virtual ToolStripLabel MSBranchToolStripLabel
        {
            get => _MSBranchToolStripLabel;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MSBranchToolStripLabel = value;
        }
        internal virtual ToolStripTextBox MSBranchToolStripTextBox
        {
            get => _MSBranchToolStripTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MSBranchToolStripTextBox = value;
        }
        internal virtual ToolStripLabel MSVoucherNameToolStripLabel
        {
            get => _MSVoucherNameToolStripLabel;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MSVoucherNameToolStripLabel = value;
        }
        internal virtual ToolStripTextBox MSVoucherNameToolStripTextBox
        {
            get => _MSVoucherNameToolStripTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MSVoucherNameToolStripTextBox = value;
        }
        internal virtual ToolStripLabel MSInvNoToolStripLabel
        {
            get => _MSInvNoToolStripLabel;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MSInvNoToolStripLabel = value;
        }
        internal virtual ToolStripTextBox MSInvNoToolStripTextBox
        {
            get => _MSInvNoToolStripTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MSInvNoToolStripTextBox = value;
        }
        internal virtual ToolStripButton FillByMSBranchMSVoucherNameMSInvNoToolStripButton
        {
            get => _FillByMSBranchMSVoucherNameMSInvNoToolStripButton;

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(FillByMSBranchMSVoucherNameMSInvNoToolStripButton_Click);
                if (_FillByMSBranchMSVoucherNameMSInvNoToolStripButton != null)
                    _FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Click -= eventHandler;
                _FillByMSBranchMSVoucherNameMSInvNoToolStripButton = value;
                if (_FillByMSBranchMSVoucherNameMSInvNoToolStripButton != null)
                    _FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Click += eventHandler;
            }
        }
        internal virtual DataGridView TransactionSingleTBLDataGridView
        {
            get => _TransactionSingleTBLDataGridView;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _TransactionSingleTBLDataGridView = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn257
        {
            get => _DataGridViewTextBoxColumn257;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn257 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn258
        {
            get => _DataGridViewTextBoxColumn258;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn258 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn259
        {
            get => _DataGridViewTextBoxColumn259;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn259 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn260
        {
            get => _DataGridViewTextBoxColumn260;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn260 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn261
        {
            get => _DataGridViewTextBoxColumn261;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn261 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn262
        {
            get => _DataGridViewTextBoxColumn262;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn262 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn263
        {
            get => _DataGridViewTextBoxColumn263;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn263 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn264
        {
            get => _DataGridViewTextBoxColumn264;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn264 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn265
        {
            get => _DataGridViewTextBoxColumn265;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn265 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn266
        {
            get => _DataGridViewTextBoxColumn266;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn266 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn267
        {
            get => _DataGridViewTextBoxColumn267;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn267 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn268
        {
            get => _DataGridViewTextBoxColumn268;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn268 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn269
        {
            get => _DataGridViewTextBoxColumn269;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn269 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn270
        {
            get => _DataGridViewTextBoxColumn270;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn270 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn271
        {
            get => _DataGridViewTextBoxColumn271;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn271 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn272
        {
            get => _DataGridViewTextBoxColumn272;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn272 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn273
        {
            get => _DataGridViewTextBoxColumn273;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn273 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn274
        {
            get => _DataGridViewTextBoxColumn274;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn274 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn275
        {
            get => _DataGridViewTextBoxColumn275;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn275 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn276
        {
            get => _DataGridViewTextBoxColumn276;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn276 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn277
        {
            get => _DataGridViewTextBoxColumn277;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn277 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn278
        {
            get => _DataGridViewTextBoxColumn278;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn278 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn279
        {
            get => _DataGridViewTextBoxColumn279;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn279 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn280
        {
            get => _DataGridViewTextBoxColumn280;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn280 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn281
        {
            get => _DataGridViewTextBoxColumn281;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DataGridViewTextBoxColumn281 = value;
        }
    }
}
