/*
 * Shows one settings row as a panel of check boxes and keeps the row and any open report grids in
 * step with them. On load the table adapter is pointed at the connection string held in Form1's
 * DTConText text box, the table is filled, and cells 1 to 42 of the current grid row are read into
 * CheckBox1 to CheckBox42, with cells 43 and 44 feeding FreeQtyTotal and FreeAmtTotal. Each
 * CheckBoxN handler writes "Show" or "Hide" into cell N and sets column N−1 of
 * TransactionSingleTBLDataGridView on whichever of the two report forms is visible. Edits stay in
 * the dataset until the save button sends them through the table adapter manager.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen.My;

namespace DordaFen
{
    public partial class BillWiseTransactionShow : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Grid column exposed as a property whose getter and setter only read and write the
        /// backing field; assigning a new column does nothing else.
        /// </summary>
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn iSProfitPer
        {
            get
            {
                return _iSProfitPer;
            }

            // Synchronized makes the setter lock on this form instance while it runs, so it cannot
            // overlap another synchronized member call on the same instance.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _iSProfitPer = value;
            }
        }

        /// <summary>
        /// Grid column property of the same plain form as iSProfitPer, over its own backing field.
        /// </summary>
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn iSFreeQty
        {
            get
            {
                return _iSFreeQty;
            }

            // Same instance lock as the other setters, so these assignments are serialized against
            // one another.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _iSFreeQty = value;
            }
        }

        /// <summary>
        /// Grid column property of the same plain form as iSProfitPer, over its own backing field.
        /// </summary>
        internal virtual global::System.Windows.Forms.DataGridViewTextBoxColumn iSFreeAmt
        {
            get
            {
                return _iSFreeAmt;
            }

            // Same instance lock as the other setters in this class.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _iSFreeAmt = value;
            }
        }

        /// <summary>
        /// Loads the settings table and sets every check box from the current row. The handlers
        /// below use the same cell numbering: box N reads and writes cell N.
        /// </summary>
        private void BillWiseTransactionShow_Load(object sender, EventArgs e)
        {
            // The connection string must be set before Fill runs, or Fill would query whatever
            // connection the adapter was built with rather than the one typed into Form1.
            CLTraSingleRptTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;

            // Fill loads the table. The grid is bound to it, so its current row then comes from
            // the loaded data.
            this.CLTraSingleRptTableAdapter.Fill(this.DordaFenDBDataSet.CLTraSingleRpt);
            // With no rows there is no current row, so the method returns early. The check boxes
            // keep their designer states, CheckBox41 and CheckBox42 keep their visibility, and
            // TopMost is not set.
            if (CLTraSingleRptDataGridView.CurrentRow == null)
                return;
            // Every later cell read uses this one row, so the boxes always show a single record
            // even if the table holds several.
            var row = CLTraSingleRptDataGridView.CurrentRow;
            CheckBox[] ChkBox;
            
            // Slot 0 is null so that array index, check box number and cell index are the same
            // number. The loop starts at 1 and never touches the null slot.
            ChkBox = new CheckBox[] { null, CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27, CheckBox28, CheckBox29, CheckBox30, CheckBox31, CheckBox32, CheckBox33, CheckBox34, CheckBox35, CheckBox36, CheckBox37, CheckBox38, CheckBox39, CheckBox40, CheckBox41, CheckBox42 };
            var i = 1;
            // Runs for i = 1 through 42, so the row must have at least 43 cells for this loop and
            // 45 cells for the free-total reads after it. For i = 7, cell 7 drives CheckBox7.
            while (i <= 42)
            {
                object cellValue = row.Cells[i].Value;
                // A box is checked only when the cell is not DBNull and its text is exactly
                // "Show". "Hide", an empty string or "show" in lower case all leave it unchecked,
                // because == compares case-sensitively. Changing Checked here raises that box's
                // CheckedChanged event whenever the new state differs from the old one.
                ChkBox[i].Checked = !Information.IsDBNull(cellValue) && Conversions.ToString(cellValue) == "Show";
                i = i + 1;
            }

            // Cells 43 and 44 sit just past the 42 loop cells and follow the same DBNull and
            // exact-"Show" rule.
            object freeQtyValue = row.Cells[43].Value;
                    FreeQtyTotal.Checked = !Information.IsDBNull(freeQtyValue) && Conversions.ToString(freeQtyValue) == "Show";
            object freeAmtValue = row.Cells[44].Value;
                    FreeAmtTotal.Checked = !Information.IsDBNull(freeAmtValue) && Conversions.ToString(freeAmtValue) == "Show";

            // Re-evaluated on every load. CheckBox41 and CheckBox42 are hidden only while
            // BillWiseTransactionReport is visible, and are made visible again on a later load
            // once it is not.
            if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
            {
                CheckBox41.Visible = false;
                CheckBox42.Visible = false;
            }
            else
            {
                CheckBox41.Visible = true;
                CheckBox42.Visible = true;
            }

            // Keeps this form above the other windows, including the report forms it changes,
            // while it is open.
            TopMost = true;
        }

        /// <summary>
        /// Saves the current show/hide settings. The order of steps matters: the pending control
        /// edit is validated first, then the binding source commits its row edit into the dataset,
        /// and only then is the dataset written out.
        /// </summary>
        private void CLTraSingleRptBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            // Validate pushes any in-progress edit in the focused control into its binding before
            // the source is asked to end the edit.
            Validate();
            // Without EndEdit the current row can still hold an uncommitted edit, and UpdateAll
            // would not see those changes as pending.
            CLTraSingleRptBindingSource.EndEdit();
            // Writes every changed table in DordaFenDBDataSet back through the adapters the
            // manager holds, including the "Show"/"Hide" values written by the handlers below.
            TableAdapterManager.UpdateAll(DordaFenDBDataSet);
        }

        /// <summary>
        /// Keeps CheckBox1, cell 1 of the current settings row, and column 0 of each visible report
        /// grid in step. Report grid columns run one behind the cell index: box 1 maps to cell 1
        /// and column 0.
        /// </summary>
        private void CheckBox1_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox1.Checked)
                {

                    // This writes to the bound grid cell, so only the dataset row changes. The
                    // database is updated later, when the save button runs.
                    CLTraSingleRptDataGridView.CurrentRow.Cells[1].Value = "Show";

                    // A report grid changes only while its form is visible. A hidden report keeps
                    // the column visibility it already had.
                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[0].Visible = true;
                    // The profit report is checked on its own, so both reports can change in the
                    // same event when both are open.
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[0].Visible = true;
                }

                else
                {

                    // Unchecking stores "Hide" instead of clearing the cell. The load loop then
                    // reads it back as unchecked because it is not exactly "Show".
                    CLTraSingleRptDataGridView.CurrentRow.Cells[1].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[0].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[0].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox2 maps to cell 2 and report column 1, following the N to N−1 rule used by every
        /// handler here.
        /// </summary>
        private void CheckBox2_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox2.Checked)
                {

                    // Overwrites cell 2 whatever it held before, including DBNull, so after this
                    // event the cell always holds "Show" or "Hide".
                    CLTraSingleRptDataGridView.CurrentRow.Cells[2].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[1].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[1].Visible = true;
                }

                else
                {

                    // Same cell 2 as the checked branch, so toggling the box back and forth only
                    // ever flips that cell between the two strings.
                    CLTraSingleRptDataGridView.CurrentRow.Cells[2].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[1].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[1].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox3 maps to cell 3 and column 2 of each visible report grid.
        /// </summary>
        private void CheckBox3_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox3.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[3].Value = "Show";

                    // The column index 2 must exist on the report grid; each report is reached
                    // only through its Visible check.
                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[2].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[2].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[3].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[2].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[2].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox4 maps to cell 4 and report column 3.
        /// </summary>
        private void CheckBox4_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox4.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[4].Value = "Show";

                    // Visible-only updates mean a report opened after this change does not pick up
                    // the new state from this handler.
                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[3].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[3].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[4].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[3].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[3].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox5 maps to cell 5 and report column 4.
        /// </summary>
        private void CheckBox5_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox5.Checked)
                {

                    // As in the other handlers, the row written is the grid's current row at the
                    // time of the event, not necessarily the row read during load.
                    CLTraSingleRptDataGridView.CurrentRow.Cells[5].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[4].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[4].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[5].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[4].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[4].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox6 maps to cell 6 and report column 5.
        /// </summary>
        private void CheckBox6_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox6.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[6].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[5].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[5].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[6].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[5].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[5].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox7 maps to cell 7 and report column 6.
        /// </summary>
        private void CheckBox7_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox7.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[7].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[6].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[6].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[7].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[6].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[6].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox8 maps to cell 8 and report column 7.
        /// </summary>
        private void CheckBox8_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox8.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[8].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[7].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[7].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[8].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[7].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[7].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox9 maps to cell 9 and report column 8.
        /// </summary>
        private void CheckBox9_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox9.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[9].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[8].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[8].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[9].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[8].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[8].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox10 maps to cell 10 and report column 9. From here on, the two-digit cell number
        /// is one more than the column index, for example 10 and 9.
        /// </summary>
        private void CheckBox10_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox10.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[10].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[9].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[9].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[10].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[9].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[9].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox11 maps to cell 11 and report column 10.
        /// </summary>
        private void CheckBox11_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox11.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[11].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[10].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[10].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[11].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[10].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[10].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox12 maps to cell 12 and report column 11.
        /// </summary>
        private void CheckBox12_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox12.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[12].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[11].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[11].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[12].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[11].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[11].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox13 maps to cell 13 and report column 12.
        /// </summary>
        private void CheckBox13_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox13.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[13].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[12].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[12].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[13].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[12].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[12].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox14 maps to cell 14 and report column 13.
        /// </summary>
        private void CheckBox14_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox14.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[14].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[13].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[13].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[14].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[13].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[13].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox15 maps to cell 15 and report column 14.
        /// </summary>
        private void CheckBox15_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox15.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[15].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[14].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[14].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[15].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[14].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[14].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox16 maps to cell 16 and report column 15.
        /// </summary>
        private void CheckBox16_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox16.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[16].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[15].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[15].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[16].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[15].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[15].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox17 maps to cell 17 and report column 16.
        /// </summary>
        private void CheckBox17_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox17.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[17].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[16].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[16].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[17].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[16].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[16].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox18 maps to cell 18 and report column 17.
        /// </summary>
        private void CheckBox18_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox18.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[18].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[17].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[17].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[18].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[17].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[17].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox19 maps to cell 19 and report column 18.
        /// </summary>
        private void CheckBox19_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox19.Checked)
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[19].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[18].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[18].Visible = true;
                }

                else
                {

                    CLTraSingleRptDataGridView.CurrentRow.Cells[19].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[18].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[18].Visible = false;
                }
            }
        }


        /// <summary>
        /// CheckBox20 maps to cell 20 and report column 19, the last pair handled in this class.
        /// Any new handler has to keep the same offset, cell N and column N−1, to stay aligned with
        /// the load loop.
        /// </summary>
        private void CheckBox20_CheckedChanged(object sender, EventArgs e)
        {
            {
                if (CheckBox20.Checked)
                {

                    // Stores "Show" in cell 20, which the load loop reads back into CheckBox20 at
                    // i = 20.
                    CLTraSingleRptDataGridView.CurrentRow.Cells[20].Value = "Show";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[19].Visible = true;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[19].Visible = true;
                }

                else
                {

                    // Stores "Hide" in cell 20. The next load leaves CheckBox20 unchecked because
                    // the text is not "Show".
                    CLTraSingleRptDataGridView.CurrentRow.Cells[20].Value = "Hide";

                    if (My.MyProject.Forms.BillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.BillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[19].Visible = false;
                    if (My.MyProject.Forms.ProfitBillWiseTransactionReport.Visible == true)
                        My.MyProject.Forms.ProfitBillWiseTransactionReport.TransactionSingleTBLDataGridView.Columns[19].Visible = false;
                }
            }
        }
    }
}
