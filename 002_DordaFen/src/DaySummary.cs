/*
 * Builds two summary grids from the rows of the transactions grid: one grouped by the key in cell
 * 1 and one grouped by the key in cell 7. Each summary routine first empties its own binding
 * source, then copies every non-new transaction row into it. It then deletes rows whose key
 * repeats an earlier row's key, and finally re-totals cells 3 to 6 of the transactions for each
 * remaining key. The transactions grid must already be filled before either routine runs. A
 * separate save handler commits the edits and writes the data set back through the table adapter
 * manager.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class DaySummary : Form
    {
        /// <summary>
        /// These column properties and the five after it share one pattern: the getter returns the
        /// backing field, and the setter is marked Synchronized, so each assignment runs under a
        /// lock on this form instance.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn TSalesRtn
        {
            get
            {
                return _TSalesRtn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TSalesRtn = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn TPurchase
        {
            get
            {
                return _TPurchase;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TPurchase = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn TPurchaseTrn
        {
            get
            {
                return _TPurchaseTrn;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TPurchaseTrn = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn TCashinHand
        {
            get
            {
                return _TCashinHand;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TCashinHand = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn TCounted
        {
            get
            {
                return _TCounted;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TCounted = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn TVariation
        {
            get
            {
                return _TVariation;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TVariation = value;
            }
        }

        /// <summary>
        /// Rebuilds the item summary grid: one row per distinct cell 1 value, with cells 3 to 6
        /// holding the totals of the matching transaction rows, sorted descending on column 3.
        /// Returns the unassigned default, which is null.
        /// </summary>
        private string SummarizeItems()
        {
            string functionReturnValue = default;
            int n, i;
            // Empties the binding source first, so running this again does not stack new rows onto
            // the previous summary.
            if (DaySummaryItemDataGridView.RowCount != Conversion.Val("0"))
            {
                // With n = RowCount + 1, the loop runs RowCount times; for example, 4 rows give n
                // = 5 and i = 1..4, which means four RemoveCurrent calls.
                n = DaySummaryItemDataGridView.RowCount + 1;
                DaySummaryItemBindingSource.MoveFirst();
                for (i = 1; i < Conversion.Val(n); i++)
                {
                    DaySummaryItemBindingSource.RemoveCurrent();
                    DaySummaryItemBindingSource.MoveNext();
                }
            }

            // Copies cells 0 to 6 of every real transaction row into a fresh summary row. AddNew
            // makes that row current, so CurrentRow is the row that has just been added.
            foreach (DataGridViewRow dr in (IEnumerable)TransactionsTBLDataGridView.Rows)
            {
                if (dr.IsNewRow == false)
                {
                    DaySummaryItemBindingSource.AddNew();
                    DaySummaryItemDataGridView.CurrentRow.Cells[0].Value = dr.Cells[0].Value;
                    DaySummaryItemDataGridView.CurrentRow.Cells[1].Value = dr.Cells[1].Value;
                    DaySummaryItemDataGridView.CurrentRow.Cells[2].Value = dr.Cells[2].Value;
                    DaySummaryItemDataGridView.CurrentRow.Cells[3].Value = dr.Cells[3].Value;
                    DaySummaryItemDataGridView.CurrentRow.Cells[4].Value = dr.Cells[4].Value;
                    DaySummaryItemDataGridView.CurrentRow.Cells[5].Value = dr.Cells[5].Value;
                    DaySummaryItemDataGridView.CurrentRow.Cells[6].Value = dr.Cells[6].Value;
                }
            }

            {
                // Walks from the last row up to the first and drops row i when any earlier row x <
                // i has the same key. The first occurrence of each key survives; counting down
                // keeps the indices of rows not yet visited valid after RemoveAt.
                var withBlock = DaySummaryItemDataGridView;
                var loopTo = withBlock.Rows.Count - 1;
                for (i = loopTo; i >= 0; i -= 1)
                {
                    int x;
                    var loopTo1 = i - 1;
                    for (x = loopTo1; x >= 0; x -= 1)
                    {
                        // The comparison on cell 1 is a binary (case-sensitive) object comparison,
                        // because the text-compare flag is false.
                        if (Operators.ConditionalCompareObjectEqual(DaySummaryItemDataGridView.Rows[i].Cells[1].Value, DaySummaryItemDataGridView.Rows[x].Cells[1].Value, false))
                        {
                            withBlock.Rows.RemoveAt(i);
                            break;
                        }
                    }
                }
            }

            // Replaces the copied values with totals; for example, if code A appears with
            // quantities 2 and 3, then A's cell 3 becomes 5. The keys are matched as strings
            // produced by ToString.
            foreach (DataGridViewRow dr in (IEnumerable)DaySummaryItemDataGridView.Rows)
            {
                var itemCode = dr.Cells[1].Value.ToString();
                decimal qty = 0m, credit = 0m, disc = 0m, ext = 0m;
                foreach (DataGridViewRow src in (IEnumerable)TransactionsTBLDataGridView.Rows)
                {
                    if (!src.IsNewRow && src.Cells[1].Value.ToString() == itemCode)
                    {
                        // DBNull cells add 0, so a blank amount does not stop the sum.
                        qty += Information.IsDBNull(src.Cells[3].Value) ? 0m : Convert.ToDecimal(src.Cells[3].Value);
                        credit += Information.IsDBNull(src.Cells[4].Value) ? 0m : Convert.ToDecimal(src.Cells[4].Value);
                        disc += Information.IsDBNull(src.Cells[5].Value) ? 0m : Convert.ToDecimal(src.Cells[5].Value);
                        ext += Information.IsDBNull(src.Cells[6].Value) ? 0m : Convert.ToDecimal(src.Cells[6].Value);
                    }
                }

                dr.Cells[3].Value = qty;
                dr.Cells[4].Value = credit;
                dr.Cells[5].Value = disc;
                dr.Cells[6].Value = ext;
            }

            // Sorts the summary by column 3, which holds the summed cell 3 of the transactions, so
            // the largest total comes first.
            DaySummaryItemDataGridView.Sort(DaySummaryItemDataGridView.Columns[3], System.ComponentModel.ListSortDirection.Descending);
            return functionReturnValue;
        }

        /// <summary>
        /// Builds the category summary the same way as SummarizeItems, keyed on cell 7 of the
        /// transactions instead of cell 1. Returns null.
        /// </summary>
        private string SummarizeCategory()
        {
            string functionReturnValue = default;
            int n, i;
            if (DaySummaryCategoryDataGridView.RowCount != Conversion.Val("0"))
            {
                n = DaySummaryCategoryDataGridView.RowCount + 1;
                DaySummaryCategoryBindingSource.MoveFirst();
                for (i = 1; i < Conversion.Val(n); i++)
                {
                    DaySummaryCategoryBindingSource.RemoveCurrent();
                    DaySummaryCategoryBindingSource.MoveNext();
                }
            }

            foreach (DataGridViewRow dr in (IEnumerable)TransactionsTBLDataGridView.Rows)
            {
                if (dr.IsNewRow == false)
                {
                    DaySummaryCategoryBindingSource.AddNew();
                    // The category grid is narrower: the key goes to cell 0, and transaction cells
                    // 3 to 6 shift into cells 1 to 4.
                    DaySummaryCategoryDataGridView.CurrentRow.Cells[0].Value = dr.Cells[7].Value;
                    DaySummaryCategoryDataGridView.CurrentRow.Cells[1].Value = dr.Cells[3].Value;
                    DaySummaryCategoryDataGridView.CurrentRow.Cells[2].Value = dr.Cells[4].Value;
                    DaySummaryCategoryDataGridView.CurrentRow.Cells[3].Value = dr.Cells[5].Value;
                    DaySummaryCategoryDataGridView.CurrentRow.Cells[4].Value = dr.Cells[6].Value;
                }
            }

            {
                var withBlock = DaySummaryCategoryDataGridView;
                var loopTo = withBlock.Rows.Count - 1;
                for (i = loopTo; i >= 0; i -= 1)
                {
                    int x;
                    var loopTo1 = i - 1;
                    for (x = loopTo1; x >= 0; x -= 1)
                    {
                        // The duplicate test uses cell 0, the copied category key, with the same
                        // last-to-first removal that keeps the first occurrence.
                        if (Operators.ConditionalCompareObjectEqual(DaySummaryCategoryDataGridView.Rows[i].Cells[0].Value, DaySummaryCategoryDataGridView.Rows[x].Cells[0].Value, false))
                        {
                            withBlock.Rows.RemoveAt(i);
                            break;
                        }
                    }
                }
            }

            // Each category's cells 1 to 4 receive the sums of transaction cells 3 to 6 over the
            // rows whose cell 7 string equals the key.
            foreach (DataGridViewRow dr in (IEnumerable)DaySummaryCategoryDataGridView.Rows)
            {
                var itemCategory = dr.Cells[0].Value.ToString();
                decimal qty = 0m, credit = 0m, disc = 0m, ext = 0m;
                foreach (DataGridViewRow src in (IEnumerable)TransactionsTBLDataGridView.Rows)
                {
                    if (!src.IsNewRow && src.Cells[7].Value.ToString() == itemCategory)
                    {
                        qty += Information.IsDBNull(src.Cells[3].Value) ? 0m : Convert.ToDecimal(src.Cells[3].Value);
                        credit += Information.IsDBNull(src.Cells[4].Value) ? 0m : Convert.ToDecimal(src.Cells[4].Value);
                        disc += Information.IsDBNull(src.Cells[5].Value) ? 0m : Convert.ToDecimal(src.Cells[5].Value);
                        ext += Information.IsDBNull(src.Cells[6].Value) ? 0m : Convert.ToDecimal(src.Cells[6].Value);
                    }
                }

                dr.Cells[1].Value = qty;
                dr.Cells[2].Value = credit;
                dr.Cells[3].Value = disc;
                dr.Cells[4].Value = ext;
            }

            // Column 3 here holds the summed transaction cell 5, not the quantity column that the
            // item grid sorts on, so the two grids are ordered by different totals.
            DaySummaryCategoryDataGridView.Sort(DaySummaryCategoryDataGridView.Columns[3], System.ComponentModel.ListSortDirection.Descending);
            return functionReturnValue;
        }

        /// <summary>
        /// Saves the pending edits on the single-transaction binding source to the database.
        /// </summary>
        private void TransactionSingleTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            // The order matters: Validate and EndEdit push the control and grid edits into the
            // data set before UpdateAll writes the data set's changes through the adapters.
            Validate();
            TransactionSingleTBLBindingSource.EndEdit();
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
        }
    }
}
