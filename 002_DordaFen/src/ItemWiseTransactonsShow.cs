/*
 * Lets the user choose which columns of two item-wise transaction report grids are shown, and
 * stores each choice as the text "Show" or "Hide" in one row of the CLTraItmRpt settings table. On
 * load, the form points the table adapter at the connection string held on Form1, fills the table,
 * and sets every check box from the matching cell of the settings grid's current row. Each
 * CheckedChanged handler writes the new state back into that same cell and, for each report form
 * that is currently visible, shows or hides the grid column with the same index. The edits stay in
 * the in-memory data set until the navigator's save item is clicked, which pushes them to the
 * database.
 */
using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen;
using DordaFen.My;
using DordaFen.My.Resources;

namespace DordaFen
{
    public partial class ItemWiseTransactonsShow : Form
    {
        /// <summary>
        /// Each of these properties wraps its backing field. The setter is marked Synchronized, so
        /// assigning a column locks on the form instance, while reading takes no lock.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn28 { get { return _DataGridViewTextBoxColumn28; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn28 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn29 { get { return _DataGridViewTextBoxColumn29; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn29 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn30 { get { return _DataGridViewTextBoxColumn30; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn30 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn31 { get { return _DataGridViewTextBoxColumn31; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn31 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn32 { get { return _DataGridViewTextBoxColumn32; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn32 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn33 { get { return _DataGridViewTextBoxColumn33; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn33 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn34 { get { return _DataGridViewTextBoxColumn34; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn34 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn35 { get { return _DataGridViewTextBoxColumn35; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn35 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn36 { get { return _DataGridViewTextBoxColumn36; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn36 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn37 { get { return _DataGridViewTextBoxColumn37; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn37 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn38 { get { return _DataGridViewTextBoxColumn38; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn38 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn39 { get { return _DataGridViewTextBoxColumn39; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn39 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn40 { get { return _DataGridViewTextBoxColumn40; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn40 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn41 { get { return _DataGridViewTextBoxColumn41; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn41 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn42 { get { return _DataGridViewTextBoxColumn42; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn42 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn43 { get { return _DataGridViewTextBoxColumn43; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn43 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn44 { get { return _DataGridViewTextBoxColumn44; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn44 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn45 { get { return _DataGridViewTextBoxColumn45; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn45 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn46 { get { return _DataGridViewTextBoxColumn46; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn46 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn47 { get { return _DataGridViewTextBoxColumn47; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn47 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn48 { get { return _DataGridViewTextBoxColumn48; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn48 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn49 { get { return _DataGridViewTextBoxColumn49; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn49 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn50 { get { return _DataGridViewTextBoxColumn50; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn50 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn51 { get { return _DataGridViewTextBoxColumn51; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn51 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn52 { get { return _DataGridViewTextBoxColumn52; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn52 = value; } }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn53 { get { return _DataGridViewTextBoxColumn53; } [MethodImpl(MethodImplOptions.Synchronized)] set { _DataGridViewTextBoxColumn53 = value; } }

        /// <summary>
        /// These named columns follow the same pattern as the numbered ones. Their position in the
        /// settings grid decides which cell the extra check boxes in the load method read.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn iProfitPer { get { return _iProfitPer; } [MethodImpl(MethodImplOptions.Synchronized)] set { _iProfitPer = value; } }

        internal virtual DataGridViewTextBoxColumn iNonTaxableAmt { get { return _iNonTaxableAmt; } [MethodImpl(MethodImplOptions.Synchronized)] set { _iNonTaxableAmt = value; } }

        internal virtual DataGridViewTextBoxColumn iFreeQty { get { return _iFreeQty; } [MethodImpl(MethodImplOptions.Synchronized)] set { _iFreeQty = value; } }

        internal virtual DataGridViewTextBoxColumn iFreeAmt { get { return _iFreeAmt; } [MethodImpl(MethodImplOptions.Synchronized)] set { _iFreeAmt = value; } }

        internal virtual DataGridViewTextBoxColumn iStockInHand { get { return _iStockInHand; } [MethodImpl(MethodImplOptions.Synchronized)] set { _iStockInHand = value; } }

        /// <summary>
        /// Saves the checkbox choices stored in the settings rows. The three steps must run in this
        /// order: validate, then commit the row edit, then write to the database.
        /// </summary>
        private void CLTraItmRptBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            // Runs validation on the control that holds focus, so a grid cell still being edited
            // is checked before the edit is committed.
            Validate();
            // Commits the pending edit on the current row into the DataTable. Without this, the
            // Show/Hide values written by the handlers could stay uncommitted, and UpdateAll would
            // skip them.
            CLTraItmRptBindingSource.EndEdit();
            // Sends every changed row in the data set to the database through the manager's table
            // adapters.
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
        }

        /// <summary>
        /// Turns a stored cell value into a check state. The result is true only when the cell
        /// holds exactly the text "Show". DBNull, "Hide" or any other text all give false.
        /// </summary>
        private bool SafeCheck(object value)
        {
            // The DBNull test runs first, so an empty database value never reaches ToString. The
            // false argument makes the comparison binary and case-sensitive, so "show" or "SHOW"
            // read as unchecked.
            return !Information.IsDBNull(RuntimeHelpers.GetObjectValue(value)) && Operators.CompareString(value.ToString(), "Show", false) == 0;
        }

        /// <summary>
        /// Loads the settings, then mirrors the current row's cells onto the check boxes. The
        /// connection string must be set before Fill runs, and Fill must run before the current row
        /// can be read.
        /// </summary>
        private void ItemWiseTransactonsShow_Load(object sender, EventArgs e)
        {
            // The connection string is copied from the text of a control on Form1 each time this
            // form loads. Changing that text later does not affect an adapter that has already
            // been filled.
            CLTraItmRptTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // Fill loads the CLTraItmRpt rows into the data set. The grid reads its current row
            // from this data, so every cell read and write below depends on this call.
            CLTraItmRptTableAdapter.Fill(DordaFenDBDataSet.CLTraItmRpt);
            // The array order is the column mapping: position i in the array matches cell i of the
            // current row. Reordering this list would attach check boxes to the wrong report
            // columns.
            var checkBoxes = new[] { CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27, CheckBox28, CheckBox29, CheckBox30, CheckBox31, CheckBox32, CheckBox33, CheckBox34, CheckBox35, CheckBox36, CheckBox37, CheckBox38, CheckBox39, CheckBox40, CheckBox41, CheckBox42, CheckBox43, CheckBox44, CheckBox45, CheckBox46, CheckBox47, CheckBox48, CheckBox49, CheckBox50, CheckBox51, CheckBox52, CheckBox53 };
            // With 53 boxes, loopTo is 52, so i runs from 0 to 52 and reads cells 0 through 52.
            // The checked context makes the subtraction throw on overflow rather than wrap.
            for (int i = 0, loopTo = checked(checkBoxes.Length - 1); i <= loopTo; i++)
            {
                // For example, if cell 4 holds "Show", CheckBox5 is ticked, and if it holds "Hide"
                // or DBNull, the box is cleared. Setting Checked raises CheckedChanged only when
                // the value actually changes, and any such event writes back the value just read.
                checkBoxes[i].Checked = SafeCheck(CLTraItmRptDataGridView.CurrentRow.Cells[i].Value);
            }

            // The visibility is computed once, when the form loads. CheckBox50 to CheckBox53
            // (cells 49 to 52) appear only while ItemWiseTransactionReport is not visible, and
            // later changes to that form's visibility are not tracked.
            bool visible = !My.MyProject.Forms.ItemWiseTransactionReport.Visible;
            CheckBox50.Visible = visible;
            CheckBox51.Visible = visible;
            CheckBox52.Visible = visible;
            CheckBox53.Visible = visible;
            // The four extra check boxes read cells 53 to 56, directly after the 53 numbered
            // boxes. The current row therefore needs at least 57 cells, or this indexing throws.
            NonTaxableCmb.Checked = SafeCheck(CLTraItmRptDataGridView.CurrentRow.Cells[53].Value);
            FreeQtyChk.Checked = SafeCheck(CLTraItmRptDataGridView.CurrentRow.Cells[54].Value);
            FreeAmtChk.Checked = SafeCheck(CLTraItmRptDataGridView.CurrentRow.Cells[55].Value);
            StockinHandChk.Checked = SafeCheck(CLTraItmRptDataGridView.CurrentRow.Cells[56].Value);
            // Keeps this form above other windows, including the report whose columns it is
            // changing, while the user toggles boxes.
            TopMost = true;
        }

        /// <summary>
        /// Applies CheckBox1 to column 0: the cell stores the choice, and each visible report grid
        /// shows or hides its first column. The else branch mirrors this with "Hide" and false, so
        /// the stored text always agrees with the box.
        /// </summary>
        private void CheckBox1_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox1.Checked)
            {
                // The value goes into the bound current row only. It reaches the database after
                // the save item runs EndEdit and UpdateAll.
                CLTraItmRptDataGridView.CurrentRow.Cells[0].Value = "Show";
                // Each report form is changed only while it is visible. A report that is closed or
                // hidden keeps its current column layout.
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[0].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[0].Visible = true;
            }
            else
            {
                // Storing "Hide" makes SafeCheck read this cell as unchecked the next time the
                // form loads.
                CLTraItmRptDataGridView.CurrentRow.Cells[0].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[0].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[0].Visible = false;
            }
        }

        /// <summary>
        /// Same pattern with an offset of one: CheckBox2 drives cell 1 and column 1 of both report
        /// grids.
        /// </summary>
        private void CheckBox2_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox2.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[1].Value = "Show";
                // Both report grids are expected to share the same column order, because one index
                // is used for each of them.
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[1].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[1].Visible = true;
            }
            else
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[1].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[1].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[1].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox3 drives cell 2 and report column 2.
        /// </summary>
        private void CheckBox3_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox3.Checked)
            {
                // The stored text must be exactly "Show" for SafeCheck to tick the box again on
                // the next load.
                CLTraItmRptDataGridView.CurrentRow.Cells[2].Value = "Show";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[2].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[2].Visible = true;
            }
            else
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[2].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[2].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[2].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox4 drives cell 3 and report column 3.
        /// </summary>
        private void CheckBox4_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox4.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[3].Value = "Show";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[3].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[3].Visible = true;
            }
            else
            {
                // "Hide" is written even when a report form is not visible, so the stored choice
                // can differ from a report's current layout until that report is refreshed.
                CLTraItmRptDataGridView.CurrentRow.Cells[3].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[3].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[3].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox5 drives cell 4 and report column 4.
        /// </summary>
        private void CheckBox5_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox5.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[4].Value = "Show";
                // The indices must stay in step with the check box number minus one, or a box
                // would toggle a neighbouring column.
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[4].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[4].Visible = true;
            }
            else
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[4].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[4].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[4].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox6 drives cell 5 and report column 5.
        /// </summary>
        private void CheckBox6_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox6.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[5].Value = "Show";
                // Checking Visible first avoids changing the grid of a report the user cannot see.
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[5].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[5].Visible = true;
            }
            else
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[5].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[5].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[5].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox7 drives cell 6 and report column 6.
        /// </summary>
        private void CheckBox7_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox7.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[6].Value = "Show";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[6].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[6].Visible = true;
            }
            else
            {
                // Clearing the box writes "Hide" into cell 6 and, for each visible report, hides
                // column 6.
                CLTraItmRptDataGridView.CurrentRow.Cells[6].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[6].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[6].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox8 drives cell 7 and report column 7.
        /// </summary>
        private void CheckBox8_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox8.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[7].Value = "Show";
                // Column 7 is turned on only in the report forms that are visible at the moment of
                // the click.
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[7].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[7].Visible = true;
            }
            else
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[7].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[7].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[7].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox9 drives cell 8 and report column 8.
        /// </summary>
        private void CheckBox9_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox9.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[8].Value = "Show";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[8].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[8].Visible = true;
            }
            else
            {
                // "Hide" is stored in cell 8 of the current row, which is the same cell the load
                // method reads for CheckBox9.
                CLTraItmRptDataGridView.CurrentRow.Cells[8].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[8].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[8].Visible = false;
            }
        }

        /// <summary>
        /// CheckBox10 drives cell 9 and report column 9. This is the last handler in this part, and
        /// it follows the same Show/Hide and visible-report rules.
        /// </summary>
        private void CheckBox10_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox10.Checked)
            {
                CLTraItmRptDataGridView.CurrentRow.Cells[9].Value = "Show";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[9].Visible = true;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[9].Visible = true;
            }
            else
            {
                // After saving, the next load reads "Hide" from cell 9, so CheckBox10 opens
                // unchecked.
                CLTraItmRptDataGridView.CurrentRow.Cells[9].Value = "Hide";
                if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[9].Visible = false;
                if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[9].Visible = false;
            }
        }
    }
}
