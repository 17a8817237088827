/*
 * Holds part of the ItemWiseTransactionReport form: a set of grid text-box column properties and
 * two control properties whose setters keep a click handler attached to whichever control is
 * currently assigned. Each wired property keeps its control in a private backing field. On
 * assignment the setter unhooks the handler from the previous control, replaces the field, then
 * hooks the handler onto the new control. As a result a replaced control stops raising the handler
 * and the current one raises it exactly once.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Plain auto-properties that only store column objects, with no logic or event wiring;
        /// being virtual, a derived form can override them.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn26 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn27 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn28 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn29 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn30 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn32 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn33 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn34 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn36 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn37 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn38 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn39 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn40 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn41 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn42 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn43 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn44 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn52 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn58 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn73 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn74 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn81 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn82 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn83 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn84 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn85 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn86 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn87 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn88 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn95 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn96 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn97 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn101 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn102 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn103 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn104 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn105 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn106 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn108 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn109 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn110 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn111 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn112 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn113 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn114 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn115 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn116 { get; set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn117 { get; set; }
        /// <summary>
        /// These named columns are stored the same way as the numbered ones above, with no handlers
        /// or validation attached.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn iProfitPer { get; set; }
        internal virtual DataGridViewTextBoxColumn iNonTaxableAmt { get; set; }
        internal virtual DataGridViewTextBoxColumn iFreeQty { get; set; }
        internal virtual DataGridViewTextBoxColumn iFreeAmt { get; set; }
        internal virtual DataGridViewTextBoxColumn iStockInHand { get; set; }

        /// <summary>
        /// Backing field for ToExcel; it is changed only through the property setter, so the Click
        /// subscription always matches whatever it holds.
        /// </summary>
        private Button _ToExcel;
        internal virtual Button ToExcel
        {
            get => _ToExcel;
            // On an instance member, Synchronized makes the setter lock on the form instance, so
            // two concurrent assignments cannot interleave their unhook, swap and hook steps.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate object is built on each call, but delegates for the same method
                // on the same instance compare equal, so the -= below still removes the earlier
                // subscription.
                EventHandler handler = ToExcel_Click;
                // The null check covers the first assignment, when no control is held yet;
                // unhooking here stops a discarded button from still invoking the handler.
                if (_ToExcel != null) _ToExcel.Click -= handler;
                _ToExcel = value;
                // Assigning null leaves the field empty with nothing subscribed. Assigning the
                // same button twice unhooks and then rehooks it, leaving one subscription, not
                // two.
                if (_ToExcel != null) _ToExcel.Click += handler;
            }
        }

        /// <summary>
        /// Backing field for the menu item, kept in step with its Click subscription by the setter
        /// below.
        /// </summary>
        private ToolStripMenuItem _ByDateSummarizedToolStripMenuItem;
        internal virtual ToolStripMenuItem ByDateSummarizedToolStripMenuItem
        {
            get => _ByDateSummarizedToolStripMenuItem;
            // The same instance-level lock as the ToExcel setter, so swaps of this item are
            // serialized against any other Synchronized member of the form.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The steps match the ToExcel setter: unhook from the old item, store the new one,
                // hook it. The order matters, because hooking before unhooking would drop the
                // subscription when the same item is reassigned.
                EventHandler handler = ByDateSummarizedToolStripMenuItem_Click;
                if (_ByDateSummarizedToolStripMenuItem != null) _ByDateSummarizedToolStripMenuItem.Click -= handler;
                _ByDateSummarizedToolStripMenuItem = value;
                // A null value skips the hook, leaving no menu item wired to the handler.
                if (_ByDateSummarizedToolStripMenuItem != null) _ByDateSummarizedToolStripMenuItem.Click += handler;
            }
        }
    }
}
