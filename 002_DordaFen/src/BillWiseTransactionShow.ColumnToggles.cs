/*
 * Keeps a row of "Show"/"Hide" text flags in the current row of CLTraSingleRptDataGridView in step
 * with a bank of checkboxes. Each checkbox's CheckedChanged handler writes the flag into one cell
 * of that row. It then sets the matching column's Visible on the report forms it targets, but only
 * on those forms that are currently on screen. The cell index is one higher than the report column
 * it drives, so cell 21 pairs with column 20 and cell 44 with column 43. The flags stay in the
 * bound grid and its dataset until Button35_Click validates, ends the binding-source edit, writes
 * DordaFenDBDataSet back through TableAdapterManager and closes the form.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class BillWiseTransactionShow : Form
    {
        /// <summary>
        /// Pairs CheckBox21 with cell 21 of the settings row and column 20 of both report grids.
        /// Ticking it stores "Show" and makes column 20 visible on each report form that is
        /// showing; unticking stores "Hide" and hides that column. CurrentRow is dereferenced with
        /// no check, so the settings grid must have a current row whenever Checked changes.
        /// </summary>
        private void CheckBox21_CheckedChanged(object sender, EventArgs e)
        {
            // CheckedChanged fires on every change of Checked, including one made from code, so
            // setting the box programmatically also rewrites cell 21.
            if (CheckBox21.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[21].Value = "Show";
                // The Visible guard limits the column change to a report form that is open on
                // screen. When neither form is showing, the only effect of the click is the stored
                // "Show" string.
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[20].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[20].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[21].Value = "Hide";
                // Each report form is tested on its own, so an open form is updated while a form
                // that is not showing is left untouched.
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[20].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[20].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox22 pairs cell 22 with report column 21. For example, unticking it writes "Hide"
        /// to cell 22 and sets Columns[21].Visible to false on each report form whose Visible is
        /// true.
        /// </summary>
        private void CheckBox22_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox22.Checked == true)
            {
                // The stored value is the literal text "Show" or "Hide", the same pair every
                // handler here writes, not a boolean.
                CLTraSingleRptDataGridView.CurrentRow.Cells[22].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[21].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[21].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[22].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[21].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[21].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox23 drives cell 23 and report column 22. The two If statements are independent,
        /// so when both report forms are open both grids change together, and when only one is open
        /// only that grid changes.
        /// </summary>
        private void CheckBox23_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox23.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[23].Value = "Show";
                // Columns[22] means the grid must have at least 23 columns; a shorter report grid
                // would raise an out-of-range exception here.
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[22].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[22].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[23].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[22].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[22].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox24 drives cell 24 and report column 23, following the same one-step offset: the
        /// settings cell index minus one gives the report column index.
        /// </summary>
        private void CheckBox24_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox24.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[24].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[23].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[23].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[24].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[23].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[23].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox25 drives cell 25 and report column 24. Traced for the case where only
        /// BillWiseTransactionReport is open and the box is ticked: cell 25 becomes "Show", that
        /// form's Columns[24] becomes visible, and the profit form's guard is false, so nothing
        /// else changes.
        /// </summary>
        private void CheckBox25_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox25.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[25].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[24].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[24].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[25].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[24].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[24].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox26 drives cell 26 and report column 25. Both branches use the same indices, so
        /// showing and hiding always act on the same pair of cell and column.
        /// </summary>
        private void CheckBox26_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox26.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[26].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[25].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[25].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[26].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[25].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[25].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox27 drives cell 27 and report column 26. The cell write comes before the report
        /// updates, so the flag is stored even when no report form is open.
        /// </summary>
        private void CheckBox27_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox27.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[27].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[26].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[26].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[27].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[26].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[26].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox28 drives cell 28 and report column 27. The new value goes into the bound grid
        /// cell only; it reaches the database only when Button35_Click saves.
        /// </summary>
        private void CheckBox28_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox28.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[28].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[27].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[27].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[28].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[27].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[27].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox29 drives cell 29 and report column 28, in the same show-or-hide pattern as the
        /// handlers above.
        /// </summary>
        private void CheckBox29_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox29.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[29].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[28].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[28].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[29].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[28].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[28].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox30 drives cell 30 and report column 29. Ticking it gives cell 30 = "Show" and
        /// Columns[29].Visible = true on each report form that is showing.
        /// </summary>
        private void CheckBox30_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox30.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[30].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[29].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[29].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[30].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[29].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[29].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox31 drives cell 31 and report column 30. The report forms are reached through
        /// My.MyProject.Forms, so the change applies to those shared form instances.
        /// </summary>
        private void CheckBox31_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox31.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[31].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[30].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[30].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[31].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[30].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[30].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox32 drives cell 32 and report column 31. Unticking it writes "Hide" and hides
        /// column 31 on each open report form.
        /// </summary>
        private void CheckBox32_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox32.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[32].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[31].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[31].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[32].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[31].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[31].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox33 drives cell 33 and report column 32, with the same independent visibility
        /// guard for each of the two report forms.
        /// </summary>
        private void CheckBox33_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox33.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[33].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[32].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[32].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[33].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[32].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[32].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox34 drives cell 34 and report column 33. As with every handler here, a click with
        /// no current row in the settings grid cannot store its flag.
        /// </summary>
        private void CheckBox34_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox34.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[34].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[33].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[33].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[34].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[33].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[33].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox35 drives cell 35 and report column 34. The report column is set straight from
        /// the checkbox state, not toggled, so repeated events with the same state leave it
        /// unchanged.
        /// </summary>
        private void CheckBox35_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox35.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[35].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[34].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[34].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[35].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[34].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[34].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox36 drives cell 36 and report column 35, following the one-step offset between
        /// the settings cell and the report column.
        /// </summary>
        private void CheckBox36_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox36.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[36].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[35].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[35].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[36].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[35].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[35].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox37 drives cell 37 and report column 36. Ticking it shows column 36 on whichever
        /// report forms are visible and records "Show" in cell 37.
        /// </summary>
        private void CheckBox37_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox37.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[37].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[36].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[36].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[37].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[36].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[36].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox38 drives cell 38 and report column 37, writing "Show" or "Hide" and updating
        /// the open report grids in the same pass.
        /// </summary>
        private void CheckBox38_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox38.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[38].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[37].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[37].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[38].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[37].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[37].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox39 drives cell 39 and report column 38. Both report grids are addressed through
        /// the same TransactionSingleTBLDataGridView member name on their forms.
        /// </summary>
        private void CheckBox39_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox39.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[39].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[38].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[38].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[39].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[38].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[38].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox40 drives cell 40 and report column 39, keeping the stored flag and the
        /// on-screen column in step.
        /// </summary>
        private void CheckBox40_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox40.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[40].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[39].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[39].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[40].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[39].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[39].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox41 drives cell 41 and report column 40, the last of the numbered checkboxes that
        /// update both report forms.
        /// </summary>
        private void CheckBox41_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox41.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[41].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[40].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[40].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[41].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[40].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[40].Visible = false;
            }
        }

        /// <summary>
        /// Saves the flags edited through the checkboxes and then closes this form. The order
        /// matters: the edit must be committed into the dataset before it is written out, and the
        /// form is closed only after the write returns.
        /// </summary>
        private void Button35_Click(object sender, EventArgs e)
        {
            // Validate commits and validates the control that has focus, so a cell edit still open
            // in the settings grid reaches the binding source.
            Validate();
            // EndEdit moves the current row's pending changes into the underlying table. Without
            // this step, UpdateAll would not see the most recently edited row.
            CLTraSingleRptBindingSource.EndEdit();
            // UpdateAll writes every changed row of DordaFenDBDataSet back through its table
            // adapters. If it throws, Close is never reached and the form stays open with the
            // edits still held in memory.
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
            Close();
        }

        private void Panel2_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Panel1_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Button1_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// CheckBox42 drives cell 42 and column 41, but only on ProfitBillWiseTransactionReport.
        /// The BillWiseTransactionReport grid is never touched by this handler, so that grid keeps
        /// column 41 as it is.
        /// </summary>
        private void CheckBox42_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox42.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[42].Value = "Show";
                // Only the profit form is guarded and updated, so ticking this box with only the
                // bill-wise report open changes nothing except the stored "Show" string.
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[41].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[42].Value = "Hide";
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[41].Visible = false;
            }
        }

        /// <summary>
        /// FreeQtyTotal continues the numbered sequence despite its different name, driving cell 43
        /// and report column 42 on both report forms.
        /// </summary>
        private void FreeQtyTotal_CheckedChanged(object sender, EventArgs e)
        {
            if (FreeQtyTotal.Checked == true)
            {
                // Cell 43 requires the settings grid to have at least 44 columns, and Columns[42]
                // requires each report grid to have at least 43.
                CLTraSingleRptDataGridView.CurrentRow.Cells[43].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[42].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[42].Visible = true;
            }
            else
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[43].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[42].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[42].Visible = false;
            }
        }

        /// <summary>
        /// FreeAmtTotal is the last pair in the sequence, driving cell 44 and report column 43 on
        /// both forms. It sets the highest indices used here, so the settings grid must have at
        /// least 45 columns and each report grid at least 44.
        /// </summary>
        private void FreeAmtTotal_CheckedChanged(object sender, EventArgs e)
        {
            if (FreeAmtTotal.Checked == true)
            {
                CLTraSingleRptDataGridView.CurrentRow.Cells[44].Value = "Show";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[43].Visible = true;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[43].Visible = true;
            }
            else
            {
                // Unticking stores "Hide" in cell 44 and hides column 43 on each report form that
                // is currently visible.
                CLTraSingleRptDataGridView.CurrentRow.Cells[44].Value = "Hide";
                if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true) My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[43].Visible = false;
                if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true) My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[43].Visible = false;
            }
        }
    }
}
