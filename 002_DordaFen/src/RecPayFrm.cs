/*
 * Event handlers for a receipt or payment voucher form. They filter a ledger-head search grid by
 * voucher type, recompute base, tax and net amounts in the voucher grid as cells are edited,
 * handle Enter and arrow-key navigation, show a ledger balance and open related forms. CellEnter
 * writes the current column index into CellNoTxt, and both CellEndEdit and KeyDown branch on that
 * text, so the two depend on CellEnter having run first. Totals are sums over every grid row,
 * formatted with a pattern read from the main form. A non-empty voucher number arms loadclktimer,
 * which runs LoadBtn_Click once.
 */
using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class RecPayFrm : global::System.Windows.Forms.Form
    {

        /// <summary>
        /// Shows the ledger-head grid only while the search box has text, then sets a filter that
        /// depends on both the voucher type and the search mode.
        /// </summary>
        private void SearchText2_TextChanged(object sender, System.EventArgs e)
        {
            if (SearchText2.Text != "")
                LedgerHeadTblDataGridView.Visible = true;
            else
                LedgerHeadTblDataGridView.Visible = false;
            // Any exception raised while building or applying the filter is discarded without a
            // message.
            try
            {
                // Doubling single quotes keeps an apostrophe from ending the string literal in the
                // filter expression, so O'Neil becomes O''Neil.
                string searchText = (SearchText2.Text ?? "").Replace("'", "''");
                // For receipts, Supplier ledgers are hidden; for payments, Customer ledgers are
                // hidden. Both exclude CashOrBank accounts. If the mode text matches none of the
                // three options, the filter is left as it was.
                if ((VoucherTypeLabel1.Text ?? "") == "Receipt")
                {
                    if ((ItemSearchModeComboBox.Text ?? "") == "Search By Name")
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Supplier'and LedAccountSpecific <> 'CashOrBank'and LedName Like '%" + searchText + "%'";
                    if ((ItemSearchModeComboBox.Text ?? "") == "Search By ID")
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Supplier'and LedAccountSpecific <> 'CashOrBank'and LedgID Like '%" + searchText + "%'";
                    if ((ItemSearchModeComboBox.Text ?? "") == "Search By Mob")
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Supplier'and LedAccountSpecific <> 'CashOrBank'and LedMobNo Like '%" + searchText + "%'";

                }
                if ((VoucherTypeLabel1.Text ?? "") == "Payment")
                {
                    if ((ItemSearchModeComboBox.Text ?? "") == "Search By Name")
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Customer'and LedAccountSpecific <> 'CashOrBank'and LedName Like '%" + searchText + "%'";
                    if ((ItemSearchModeComboBox.Text ?? "") == "Search By ID")
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Customer'and LedAccountSpecific <> 'CashOrBank'and LedgID Like '%" + searchText + "%'";
                    if ((ItemSearchModeComboBox.Text ?? "") == "Search By Mob")
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType <> 'Customer'and LedAccountSpecific <> 'CashOrBank'and LedMobNo Like '%" + searchText + "%'";

                }

            }
            catch (Exception)
            {
            }


        }

        private void LedgerVoucherTBLDataGridView_CellContentClick(object sender, System.Windows.Forms.DataGridViewCellEventArgs e)
        {

        }

        /// <summary>
        /// Records which column the user entered, as text. CellEndEdit and KeyDown compare it with
        /// "13", "14" and "16".
        /// </summary>
        private void LedgerVoucherTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            CellNoTxt.Text = Convert.ToString(LedgerVoucherTBLDataGridView.CurrentCell.ColumnIndex);
        }

        private void LedgerVoucherTBLDataGridView_CellEndEdit(object sender, System.Windows.Forms.DataGridViewCellEventArgs e)
        {
            // After editing column 13 or 14, column 15 becomes 13 × 14 / 100 and column 16 becomes
            // 13 + 15. For example, 1000 and 18 give 180 and 1180.
            if ((CellNoTxt.Text ?? "") == "13" || (CellNoTxt.Text ?? "") == "14")
            {
                LedgerVoucherTBLDataGridView.CurrentRow.Cells[15].Value = Operators.DivideObject(Operators.MultiplyObject(LedgerVoucherTBLDataGridView.CurrentRow.Cells[13].Value, LedgerVoucherTBLDataGridView.CurrentRow.Cells[14].Value), 100);
                LedgerVoucherTBLDataGridView.CurrentRow.Cells[16].Value = Operators.AddObject(LedgerVoucherTBLDataGridView.CurrentRow.Cells[13].Value, LedgerVoucherTBLDataGridView.CurrentRow.Cells[15].Value);


                // The running sum is held as a string. AddObject with a string and a numeric cell
                // value converts the string to Double and adds, so this relies on the cells
                // holding numbers.
                string GrossCol = Convert.ToString(0);
                for (int GrossColumn = 0, loopTo = LedgerVoucherTBLDataGridView.RowCount - 1; GrossColumn <= loopTo; GrossColumn++)
                    GrossCol = Convert.ToString(Operators.AddObject(GrossCol, LedgerVoucherTBLDataGridView.Rows[GrossColumn].Cells[16].Value));
                // BillAmountNet is the sum of column 16 over every row.
                BillAmountNet.Text = GrossCol;

                // Builds a composite format from the main form's text box. If the box holds N2,
                // the format is {0:N2}.
                string ComDecimalString = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

                BillAmountNet.Text = string.Format(ComDecimalString, Convert.ToDouble(BillAmountNet.Text));
                // With N2, 1234.5 formats as 1,234.50, and removing the commas leaves 1234.50.
                // That text stays parseable as a plain number.
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", string.Empty);

                // TaxTotal is the sum of column 15, formatted the same way.
                string TaxCol = Convert.ToString(0);
                for (int TaxColumn = 0, loopTo1 = LedgerVoucherTBLDataGridView.RowCount - 1; TaxColumn <= loopTo1; TaxColumn++)
                    TaxCol = Convert.ToString(Operators.AddObject(TaxCol, LedgerVoucherTBLDataGridView.Rows[TaxColumn].Cells[15].Value));
                TaxTotal.Text = TaxCol;

                ComDecimalString = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

                TaxTotal.Text = string.Format(ComDecimalString, Convert.ToDouble(TaxTotal.Text));
                TaxTotal.Text = TaxTotal.Text.Replace(",", string.Empty);

                // GrossTot is the sum of column 13, formatted the same way.
                string GrossTotCal = Convert.ToString(0);
                for (int GrossTotRow = 0, loopTo2 = LedgerVoucherTBLDataGridView.RowCount - 1; GrossTotRow <= loopTo2; GrossTotRow++)
                    GrossTotCal = Convert.ToString(Operators.AddObject(GrossTotCal, LedgerVoucherTBLDataGridView.Rows[GrossTotRow].Cells[13].Value));
                GrossTot.Text = GrossTotCal;

                ComDecimalString = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

                GrossTot.Text = string.Format(ComDecimalString, Convert.ToDouble(GrossTot.Text));
                GrossTot.Text = GrossTot.Text.Replace(",", string.Empty);

            }
            // Editing column 16 works backwards from the net amount. The base is 16 / (14 + 100) ×
            // 100, so 1180 at 18 gives 1000.
            if ((CellNoTxt.Text ?? "") == "16")
            {
                string CA = Convert.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[16].Value);
                string CD = Convert.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[14].Value);
                // Val returns 0 for blank or non-numeric text. An empty rate therefore gives a
                // divisor of 100, and the base equals the entered amount.
                string GST = Convert.ToString((Conversion.Val(CD) + 100));
                string BASE = Convert.ToString((Conversion.Val(CA) / Conversion.Val(GST)) * 100);
                LedgerVoucherTBLDataGridView.CurrentRow.Cells[13].Value = Conversion.Val(BASE);

                // Tax is recomputed from the new base, so 1000 × 18 / 100 gives 180. Column 16
                // keeps the value the user typed.
                LedgerVoucherTBLDataGridView.CurrentRow.Cells[15].Value = Operators.DivideObject(Operators.MultiplyObject(LedgerVoucherTBLDataGridView.CurrentRow.Cells[13].Value, LedgerVoucherTBLDataGridView.CurrentRow.Cells[14].Value), 100);

                // These totals repeat the ones in the column 13/14 branch, and both blocks must be
                // kept in step.
                string GrossCol = Convert.ToString(0);
                for (int GrossColumn = 0, loopTo = LedgerVoucherTBLDataGridView.RowCount - 1; GrossColumn <= loopTo; GrossColumn++)
                    GrossCol = Convert.ToString(Operators.AddObject(GrossCol, LedgerVoucherTBLDataGridView.Rows[GrossColumn].Cells[16].Value));
                BillAmountNet.Text = GrossCol;

                string ComDecimalString = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

                BillAmountNet.Text = string.Format(ComDecimalString, Convert.ToDouble(BillAmountNet.Text));
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", string.Empty);

                string TaxCol = Convert.ToString(0);
                for (int TaxColumn = 0, loopTo1 = LedgerVoucherTBLDataGridView.RowCount - 1; TaxColumn <= loopTo1; TaxColumn++)
                    TaxCol = Convert.ToString(Operators.AddObject(TaxCol, LedgerVoucherTBLDataGridView.Rows[TaxColumn].Cells[15].Value));
                TaxTotal.Text = TaxCol;

                ComDecimalString = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

                TaxTotal.Text = string.Format(ComDecimalString, Convert.ToDouble(TaxTotal.Text));
                TaxTotal.Text = TaxTotal.Text.Replace(",", string.Empty);

                string GrossTotCal = Convert.ToString(0);
                for (int GrossTotRow = 0, loopTo2 = LedgerVoucherTBLDataGridView.RowCount - 1; GrossTotRow <= loopTo2; GrossTotRow++)
                    GrossTotCal = Convert.ToString(Operators.AddObject(GrossTotCal, LedgerVoucherTBLDataGridView.Rows[GrossTotRow].Cells[13].Value));
                GrossTot.Text = GrossTotCal;

                ComDecimalString = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";

                GrossTot.Text = string.Format(ComDecimalString, Convert.ToDouble(GrossTot.Text));
                GrossTot.Text = GrossTot.Text.Replace(",", string.Empty);


            }
        }

        /// <summary>
        /// Uses non-short-circuit &amp;, so every operand is evaluated. Enter outside column 16,
        /// with the search grid hidden, sends Tab to move to the next cell. Setting Handled stops
        /// the grid's own Enter handling.
        /// </summary>
        private void RecPayFrm_KeyDown(object sender, KeyEventArgs e)
        {
            if (!LedgerHeadTblDataGridView.Visible & e.KeyCode == Keys.Return & LedgerVoucherTBLDataGridView.Focused & (CellNoTxt.Text ?? "") != "16")
            {

                SendKeys.Send("{TAB}");
                e.Handled = true;
            }
            // Val("0") is 0, so pressing Enter while the search grid is visible and has rows adds
            // the selected ledger through AddBtn_Click.
            if (LedgerHeadTblDataGridView.Visible & LedgerHeadTblDataGridView.RowCount != Conversion.Val("0") & e.KeyCode == Keys.Return)
                AddBtn_Click(sender, e);

            // Enter in column 16 returns focus to the search box so the next ledger can be looked
            // up. SendKeys above only queues input, so CellNoTxt is unchanged between these
            // checks.
            if (!LedgerHeadTblDataGridView.Visible & e.KeyCode == Keys.Return & LedgerVoucherTBLDataGridView.Focused & (CellNoTxt.Text ?? "") == "16")
            {
                SearchText2.Focus();
            }

            if (e.Control && e.KeyCode == Keys.F)
            {
                SearchText2.Focus();
            }
            // Up and Down move focus to the ledger-head grid whichever control currently has
            // focus.
            if (e.KeyCode == Keys.Down)
            {
                LedgerHeadTblDataGridView.Focus();
            }
            if (e.KeyCode == Keys.Up)
            {
                LedgerHeadTblDataGridView.Focus();
            }
            // Escape runs the same handler as Button4.
            if (e.KeyCode == Keys.Escape)
                Button4_Click(sender, e);

        }

        private void LedgerMainTBLDataGridView_CellContentClick(object sender, System.Windows.Forms.DataGridViewCellEventArgs e)
        {

        }

        private void MOPClosBtn_Click(object sender, System.EventArgs e)
        {
            GroupBox2.Visible = false;
        }

        private void Button29_Click(object sender, System.EventArgs e)
        {
            SearchText2.Focus();
        }

        private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {

        }

        /// <summary>
        /// Before showing PartyHead as an MDI child, writes the party kind into the main form's
        /// VCTemp: Suppliers for payments, Customers for receipts.
        /// </summary>
        private void LinkLabel1_LinkClicked_1(object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            if ((VoucherTypeLabel1.Text ?? "") == "Payment")
            {
                this.Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.MdiMainFrm.VCTemp.Text = "Suppliers";
                My.MyProject.Forms.PartyHead.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.PartyHead.Show();
                this.Cursor = Cursors.Default;
            }
            if ((VoucherTypeLabel1.Text ?? "") == "Receipt")
            {
                this.Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.MdiMainFrm.VCTemp.Text = "Customers";
                My.MyProject.Forms.PartyHead.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.PartyHead.Show();
                this.Cursor = Cursors.Default;
            }
        }
        /// <summary>
        /// Loads the selected ledger's rows using the main form's connection string. It then
        /// narrows them to the date range, ledger name and branch. Because the grid shows only the
        /// filtered rows, the sums cover only those rows.
        /// </summary>
        private void BalanceBtn_Click(object sender, System.EventArgs e)
        {
            this.Cursor = Cursors.WaitCursor;
            LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            LedgerMainTBLTableAdapter.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, Accounts.Text);
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedLedgerName ='" + (Accounts.Text ?? "").Replace("'", "''") + "'and LedBranch ='" + (My.MyProject.Forms.MdiMainFrm.branchlbl.Text ?? "").Replace("'", "''") + "'";

            // Column 1 totals the debits and column 2 the credits. The balance is debit minus
            // credit, so 500 and 200 give 300, which is shown on Button13.
            string DebitCal = Convert.ToString(0);
            for (int DebitRow = 0, loopTo = LedgerMainTBLDataGridView1.RowCount - 1; DebitRow <= loopTo; DebitRow++)
                DebitCal = Convert.ToString(Operators.AddObject(DebitCal, LedgerMainTBLDataGridView1.Rows[DebitRow].Cells[1].Value));

            string CreditCal = Convert.ToString(0);
            for (int CreditRow = 0, loopTo1 = LedgerMainTBLDataGridView1.RowCount - 1; CreditRow <= loopTo1; CreditRow++)
                CreditCal = Convert.ToString(Operators.AddObject(CreditCal, LedgerMainTBLDataGridView1.Rows[CreditRow].Cells[2].Value));
            Button13.Text = Convert.ToString((Conversion.Val(DebitCal) - Conversion.Val(CreditCal)));
            this.Cursor = Cursors.Default;
        }

        /// <summary>
        /// The Party checkbox shows or hides Panel4 together with the three grid columns used in
        /// the tax calculation.
        /// </summary>
        private void Party_CheckedChanged(object sender, System.EventArgs e)
        {
            if (Party.Checked)
            {
                Panel4.Visible = true;
                LedgerVoucherTBLDataGridView.Columns[13].Visible = true;
                LedgerVoucherTBLDataGridView.Columns[14].Visible = true;
                LedgerVoucherTBLDataGridView.Columns[15].Visible = true;
            }
            else
            {
                Panel4.Visible = false;
                LedgerVoucherTBLDataGridView.Columns[13].Visible = false;
                LedgerVoucherTBLDataGridView.Columns[14].Visible = false;
                LedgerVoucherTBLDataGridView.Columns[15].Visible = false;
            }
        }

        /// <summary>
        /// Any fill failure is reported in a message box instead of propagating.
        /// </summary>
        private void FillByLedLedgerNameToolStripButton_Click(object sender, System.EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }



        /// <summary>
        /// Closes the form, then clears every SqlClient connection pool before re-enabling the menu
        /// form's timer.
        /// </summary>
        private void LinkLabel4_LinkClicked(object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            Close();
            System.Data.SqlClient.SqlConnection.ClearAllPools();
            My.MyProject.Forms.MenueFrm.Timer1.Enabled = true;
        }

        /// <summary>
        /// Each check compares with ==, so an error context made of several combined flags matches
        /// none of these message branches.
        /// </summary>
        private void LedgerVoucherTBLDataGridView_DataError(object sender, System.Windows.Forms.DataGridViewDataErrorEventArgs e)
        {
            if (e.Context == System.Windows.Forms.DataGridViewDataErrorContexts.Commit)
            {
                System.Windows.Forms.MessageBox.Show("Commit error");
            }

            if (e.Context == System.Windows.Forms.DataGridViewDataErrorContexts.CurrentCellChange)
            {
                System.Windows.Forms.MessageBox.Show("Cell change");
            }

            if (e.Context == System.Windows.Forms.DataGridViewDataErrorContexts.Parsing)
            {
                System.Windows.Forms.MessageBox.Show("parsing error");
            }

            if (e.Context == System.Windows.Forms.DataGridViewDataErrorContexts.LeaveControl)
            {
                System.Windows.Forms.MessageBox.Show("leave control error");
            }

            // For constraint violations, marks the row and cell with error text and sets
            // ThrowException to false so the grid does not rethrow.
            if ((e.Exception is System.Data.ConstraintException))
            {
                System.Windows.Forms.DataGridView view = (System.Windows.Forms.DataGridView)sender;
                view.Rows[e.RowIndex].ErrorText = "an error";
                view.Rows[e.RowIndex].Cells[e.ColumnIndex].ErrorText = "an error";

                Microsoft.VisualBasic.Interaction.MsgBox("error", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);

                e.ThrowException = false;
            }
        }

        /// <summary>
        /// Loading is deferred to the timer's next tick instead of running inside this event. An
        /// empty voucher number does not arm the timer.
        /// </summary>
        private void VcNoTxt_TextChanged(object sender, System.EventArgs e)
        {
            if (VcNoTxt.Text != "")
                loadclktimer.Enabled = true;
        }

        /// <summary>
        /// Disabling the timer after the load makes it fire once per arming.
        /// </summary>
        private void loadclktimer_Tick(object sender, System.EventArgs e)
        {
            LoadBtn_Click(sender, e);
            loadclktimer.Enabled = false;
        }

        private void VCActivity_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.VoucherActivity.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.VoucherActivity.Show();
        }

        private void WipSelectBtn_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.SelectWIP.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.SelectWIP.Show();
        }

        /// <summary>
        /// Passes the form title and voucher number into JV_Tracking's labels before showing it.
        /// TopMost keeps it above other windows.
        /// </summary>
        private void AccTracking_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.JV_Tracking.VoucherLBL.Text = TittleHead.Text;
            My.MyProject.Forms.JV_Tracking.VoucherNoLBL.Text = VcNoTxt.Text;
            My.MyProject.Forms.JV_Tracking.Show();
            My.MyProject.Forms.JV_Tracking.TopMost = true;
        }
    }
}
