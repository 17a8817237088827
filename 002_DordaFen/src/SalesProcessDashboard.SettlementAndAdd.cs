/*
 * Drills a sales dashboard into partially imported delivery notes and into settled or non-settled
 * sales invoices, the latter also split into age bands, and opens shared voucher forms. Each
 * drill-down handler checks that its count label parses above zero and points a table adapter at
 * the connection text on Form1. It then fills a dataset table by a fixed status, MdiMainFrm's
 * branch label and a voucher type, swaps the transaction and journal panels, and totals one grid
 * column into a formatted label. Age-band handlers derive a date window from todaypic first. Add
 * and double-click handlers open MainTransaction2 or RecPayFrm as MDI children of MdiMainFrm.
 */
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen.My;

namespace DordaFen
{
    public partial class SalesProcessDashboard : Form
    {
        // Event Handlers
        private void partialdnbtn_Click(object sender, EventArgs e)
        {
            // Shows partially imported delivery notes for the current branch. Conversion.Val reads
            // only the leading number of partialdn's text, so an empty or non-numeric label counts
            // as zero and falls through to the no-data message; the label is not re-checked
            // against what the query returns.
            if (Conversion.Val(partialdn.Text) > 0d)
            {
                // The connection string is reassigned on every click so the fill uses whatever
                // connection text Form1.DTConText holds at that moment, which is why it must come
                // before the fill.
                TransactionSingleTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                TransactionSingleTBLTableAdapter.FillByMSProcessStatusMSBranchMSVoucherType(DordaFenDBDataSet.TransactionSingleTBL, "Partially Imported", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Delivery Note");
                // Only one of the two panels is visible at a time, and docking it to fill lets the
                // shown list take the whole form.
                transactionpnl.Visible = true;
                journalpnl.Visible = false;
                transactionpnl.Dock = DockStyle.Fill;
                // DarkRed marks the delivery-note view; the ledger views use DarkSlateGray or
                // Crimson, and Button7 is recolored to match each view.
                TittleLBL.BackColor = Color.DarkRed;
                TotalLBL2.BackColor = Color.DarkRed;
                BlankLBL.BackColor = Color.DarkRed;
                Button7.BackColor = Color.DarkRed;
                // The running total is kept as text. For numeric cell values Operators.AddObject
                // converts the string back to a number before adding, so it acts as a sum: with
                // column 5 holding 120.5 and 80, q goes from 0 to 120.5 to 200.5. With no rows q
                // stays 0.
                string q = Conversions.ToString(0);
                int loopStart = 0;
                // Column 5 is read by position, so reordering or inserting grid columns changes
                // which value is totalled.
                int loopEnd = TransactionSingleTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, TransactionSingleTBLDataGridView.Rows[I].Cells[5].Value));
                TotalLBL2.Text = q;
                // Builds a composite format string from the pattern in MdiMainFrm's decimal-places
                // box; if that box held N2, the result would be {0:N2} and 1234.5 would format as
                // 1,234.50.
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                TotalLBL2.Text = string.Format(formatString, Conversions.ToDouble(TotalLBL2.Text));
                // Strips group separators so the label shows 1234.50 rather than 1,234.50, while
                // the decimals are kept.
                TotalLBL2.Text = TotalLBL2.Text.Replace(",", string.Empty);
                TittleLBL.Text = "Partially Pending Delivery Notes";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void FillByLedStatusLedBranchLedVoucherTypeToolStripButton_Click(object sender, EventArgs e)
        {
            // Fills the ledger table straight from the three tool-strip text boxes; any exception
            // is shown as its message in a box instead of propagating.
            try
            {
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox.Text, LedBranchToolStripTextBox.Text, LedVoucherTypeToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                // SetProjectError and ClearProjectError keep the Visual Basic Err object in step
                // with the caught exception, then reset it once the message has been shown.
                ProjectData.SetProjectError(ex);
                Exception ex1 = ex;
                MessageBox.Show(ex1.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void settledview_Click(object sender, EventArgs e)
        {
            // Shows settled sales invoices for the branch in the journal panel. The count gate and
            // the totalling mirror partialdnbtn_Click, but they read the ledger grid's column 7.
            if (Conversion.Val(settledcount.Text) > 0d)
            {
                LedgerMainTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, "Settled", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales");
                transactionpnl.Visible = false;
                journalpnl.Visible = true;
                journalpnl.Dock = DockStyle.Fill;
                jontittle.BackColor = Color.DarkSlateGray;
                jontottal.BackColor = Color.DarkSlateGray;
                Button7.BackColor = Color.DarkSlateGray;
                // The same text-based running sum as in the delivery-note view, here over ledger
                // column 7; with no rows the label shows 0 in the configured format.
                string q = Conversions.ToString(0);
                int loopStart = 0;
                int loopEnd = LedgerMainTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, LedgerMainTBLDataGridView.Rows[I].Cells[7].Value));
                jontottal.Text = q;
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                jontottal.Text = string.Format(formatString, Conversions.ToDouble(jontottal.Text));
                jontottal.Text = jontottal.Text.Replace(",", string.Empty);
                jontittle.Text = "Settled Invoices";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void nonsettledview_Click(object sender, EventArgs e)
        {
            // Identical to settledview_Click except for the Non Settled status, its own count
            // label and the title, so changes to the totalling or layout need to be made in each
            // of these ledger handlers.
            if (Conversion.Val(nonsettlecount.Text) > 0d)
            {
                LedgerMainTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherType(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales");
                transactionpnl.Visible = false;
                journalpnl.Visible = true;
                journalpnl.Dock = DockStyle.Fill;
                jontittle.BackColor = Color.DarkSlateGray;
                jontottal.BackColor = Color.DarkSlateGray;
                Button7.BackColor = Color.DarkSlateGray;
                string q = Conversions.ToString(0);
                int loopStart = 0;
                int loopEnd = LedgerMainTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, LedgerMainTBLDataGridView.Rows[I].Cells[7].Value));
                jontottal.Text = q;
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                jontottal.Text = string.Format(formatString, Conversions.ToDouble(jontottal.Text));
                jontottal.Text = jontottal.Text.Replace(",", string.Empty);
                jontittle.Text = "Non Settled Invoices";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void FillByLedStatusLedBranchLedVoucherTypeLedDateToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // The two date bounds are passed as the raw text of the tool-strip boxes, without
                // any parsing or validation here; a failure is reported by the catch below.
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, LedStatusToolStripTextBox1.Text, LedBranchToolStripTextBox1.Text, LedVoucherTypeToolStripTextBox1.Text, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex1 = ex;
                MessageBox.Show(ex1.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void ninetyoneview_Click(object sender, EventArgs e)
        {
            // Lists non-settled sales invoices dated 91 or more days before todaypic.
            if (Conversion.Val(ninetyoneabove.Text) > 0d)
            {
                // Both pickers start from todaypic so each offset below is relative to the same
                // day; the offsets must follow these assignments because AddDays works on the
                // value just set.
                DateTimePicker1.Value = todaypic.Value;
                DateTimePicker2.Value = todaypic.Value;
                // The lower bound lies 50000 days back, roughly 137 years, which leaves the older
                // side of the window effectively open; the upper bound stops 91 days back, so if
                // todaypic is day 100 the window ends on day 9.
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-50000.0);
                DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-91.0);
                LedgerMainTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                // The bounds pass through Conversions.ToString, so any time of day held by
                // todaypic travels into both texts along with the date.
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                transactionpnl.Visible = false;
                journalpnl.Visible = true;
                journalpnl.Dock = DockStyle.Fill;
                // Crimson is shared by all four age-band views, setting them apart from the plain
                // settled and non-settled lists.
                jontittle.BackColor = Color.Crimson;
                jontottal.BackColor = Color.Crimson;
                Button7.BackColor = Color.Crimson;
                string q = Conversions.ToString(0);
                int loopStart = 0;
                int loopEnd = LedgerMainTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, LedgerMainTBLDataGridView.Rows[I].Cells[7].Value));
                jontottal.Text = q;
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                jontottal.Text = string.Format(formatString, Conversions.ToDouble(jontottal.Text));
                jontottal.Text = jontottal.Text.Replace(",", string.Empty);
                jontittle.Text = "Non Settled Invoices - 91 Days Above";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void sixtyonebtn_Click(object sender, EventArgs e)
        {
            // Lists non-settled invoices 61 to 90 days old. With todaypic at day 100 the window
            // spans days 10 to 39, meeting the 91-plus band, whose upper bound is day 9, with no
            // gap in whole days.
            if (Conversion.Val(sixtyonetoninety.Text) > 0d)
            {
                DateTimePicker1.Value = todaypic.Value;
                DateTimePicker2.Value = todaypic.Value;
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-90.0);
                DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-61.0);
                LedgerMainTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                transactionpnl.Visible = false;
                journalpnl.Visible = true;
                journalpnl.Dock = DockStyle.Fill;
                jontittle.BackColor = Color.Crimson;
                jontottal.BackColor = Color.Crimson;
                Button7.BackColor = Color.Crimson;
                string q = Conversions.ToString(0);
                int loopStart = 0;
                int loopEnd = LedgerMainTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, LedgerMainTBLDataGridView.Rows[I].Cells[7].Value));
                jontottal.Text = q;
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                jontottal.Text = string.Format(formatString, Conversions.ToDouble(jontottal.Text));
                jontottal.Text = jontottal.Text.Replace(",", string.Empty);
                jontittle.Text = "Non Settled Invoices - 61 to 90 Days";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void thirtyonebtn_Click(object sender, EventArgs e)
        {
            // Lists non-settled invoices 31 to 60 days old. With todaypic at day 100 the window
            // spans days 40 to 69, which begins the day after the 61 to 90 band ends.
            if (Conversion.Val(thirtyonetosixty.Text) > 0d)
            {
                DateTimePicker1.Value = todaypic.Value;
                DateTimePicker2.Value = todaypic.Value;
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-60.0);
                DateTimePicker2.Value = DateTimePicker2.Value.AddDays(-31.0);
                LedgerMainTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                transactionpnl.Visible = false;
                journalpnl.Visible = true;
                journalpnl.Dock = DockStyle.Fill;
                jontittle.BackColor = Color.Crimson;
                jontottal.BackColor = Color.Crimson;
                Button7.BackColor = Color.Crimson;
                string q = Conversions.ToString(0);
                int loopStart = 0;
                int loopEnd = LedgerMainTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, LedgerMainTBLDataGridView.Rows[I].Cells[7].Value));
                jontottal.Text = q;
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                jontottal.Text = string.Format(formatString, Conversions.ToDouble(jontottal.Text));
                jontottal.Text = jontottal.Text.Replace(",", string.Empty);
                jontittle.Text = "Non Settled Invoices - 31 to 60 Days";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void zerobtn_Click(object sender, EventArgs e)
        {
            // Lists non-settled invoices up to 30 days old. With todaypic at day 100 the window
            // spans days 70 to 100, continuing from the 31 to 60 band's upper bound of day 69.
            if (Conversion.Val(zerotothirty.Text) > 0d)
            {
                DateTimePicker1.Value = todaypic.Value;
                DateTimePicker2.Value = todaypic.Value;
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-30.0);
                // AddDays with zero leaves the upper bound on todaypic itself while keeping the
                // same set-then-offset pattern as the other bands.
                DateTimePicker2.Value = DateTimePicker2.Value.AddDays(0.0);
                LedgerMainTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                LedgerMainTBLTableAdapter.FillByLedStatusLedBranchLedVoucherTypeLedDate(DordaFenDBDataSet.LedgerMainTBL, "Non Settled", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Sales", Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                transactionpnl.Visible = false;
                journalpnl.Visible = true;
                journalpnl.Dock = DockStyle.Fill;
                jontittle.BackColor = Color.Crimson;
                jontottal.BackColor = Color.Crimson;
                Button7.BackColor = Color.Crimson;
                string q = Conversions.ToString(0);
                int loopStart = 0;
                int loopEnd = LedgerMainTBLDataGridView.RowCount - 1;
                for (int I = loopStart; I <= loopEnd; I++)
                    q = Conversions.ToString(Operators.AddObject(q, LedgerMainTBLDataGridView.Rows[I].Cells[7].Value));
                jontottal.Text = q;
                string formatString = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                jontottal.Text = string.Format(formatString, Conversions.ToDouble(jontottal.Text));
                jontottal.Text = jontottal.Text.Replace(",", string.Empty);
                jontittle.Text = "Non Settled Invoices - 0 to 30 Days";
            }
            else
            {
                Interaction.MsgBox("There is no data", MsgBoxStyle.OkOnly, null);
            }
        }

        private void FillByMVoucherNameMPartyMInvNoMBranchToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // ToInteger on the invoice-number box throws for non-numeric text. The catch below
                // shows that as a message, so the fill is skipped.
                TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MPartyToolStripTextBox.Text, new int?(Conversions.ToInteger(MInvNoToolStripTextBox.Text)), MBranchToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex1 = ex;
                MessageBox.Show(ex1.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void TransactionSingleTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void TransactionSingleTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            // Loads the detail lines of the voucher in the current header row whenever a cell
            // gains focus: cell 2 supplies the voucher name and cell 3 the number, filtered by
            // MdiMainFrm's branch.
            ProjectData.ClearProjectError();
            try
            {
                TransactionsTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
                // The unboxing cast to int? succeeds only for a boxed int or null. DBNull, another
                // cell type or a missing current row raises an exception before the fill runs,
                // which leaves the detail grid unchanged.
                TransactionsTBLTableAdapter.FillByMVoucherNameMInvNoMBranch(DordaFenDBDataSet.TransactionsTBL, Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value), (int?)TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value, DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            }
            catch (Exception ex)
            {
                // The exception is recorded in the Err object and cleared again at once, so
                // nothing is shown to the user.
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            // Closes this dashboard; Button7 is the button recolored to match each view.
            this.Close();
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            // Runs CalcBtn_Click once, forwarding the timer as sender, then disables the timer so
            // the calculation is not repeated on later ticks.
            CalcBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            Timer1.Enabled = false;
        }

        private void TotalLBL_Click(object sender, EventArgs e)
        {
        }

        private void qotadd_Click(object sender, EventArgs e)
        {
            // MainTransaction2 is the single default instance from My.Forms, so a new quotation is
            // refused while any voucher is showing in it.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else
            {
                // The wait cursor covers the time the voucher form takes to load and show, and it
                // is restored afterwards.
                this.Cursor = Cursors.WaitCursor;
                // The voucher form becomes an MDI child of MdiMainFrm, sized 75 pixels narrower
                // and 125 shorter than the frame; for example, a 1280 by 800 frame gives a 1205 by
                // 675 window.
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The title is set after Show, so on first show the form's Load handlers run
                // before TittleHead holds Quotation.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Quotation";
                this.Cursor = Cursors.Default;
            }
        }

        private void salesorderadd_Click(object sender, EventArgs e)
        {
            // Follows the same flow as qotadd_Click; only the title text, Sales Order, differs.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Order";
                this.Cursor = Cursors.Default;
            }
        }

        private void dnadd_Click(object sender, EventArgs e)
        {
            // Follows the same flow, titled Delivery Note, the voucher type that the partial
            // delivery-note view filters on.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                this.Cursor = Cursors.Default;
            }
        }

        private void invoiceadd_Click(object sender, EventArgs e)
        {
            // Follows the same flow, titled Sales, the voucher type that the ledger queries above
            // filter on.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales";
                this.Cursor = Cursors.Default;
            }
        }

        private void addreceipt_Click(object sender, EventArgs e)
        {
            // Receipts use the separate RecPayFrm default instance, so a receipt can open while
            // MainTransaction2 is showing; unlike the voucher forms, this one keeps its own size
            // and start position.
            if (DordaFen.My.MyProject.Forms.RecPayFrm.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.RecPayFrm.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.RecPayFrm.Show();
                DordaFen.My.MyProject.Forms.RecPayFrm.TittleHead.Text = "Receipt";
                this.Cursor = Cursors.Default;
            }
        }

        private void TransactionSingleTBLDataGridView_DoubleClick(object sender, EventArgs e)
        {
            // Reopens the selected header row in MainTransaction2, with cell 2 becoming the title
            // and cell 3 going to TempVcno, the same two cells CellEnter uses. Nothing happens on
            // an empty grid, since RowCount is compared with Val of "0", which is 0.
            if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else if (TransactionSingleTBLDataGridView.RowCount != Conversion.Val("0"))
            {
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value);
                // TempVcno is filled after the title, once the form is already showing.
                DordaFen.My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value);
            }
        }

        private void TransactionsTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void TransactionsTBLDataGridView_DoubleClick(object sender, EventArgs e)
        {
            // Reads the header grid's current row rather than this detail grid's, so
            // double-clicking any detail line opens the voucher selected in the header grid, whose
            // lines CellEnter loaded here.
            if (TransactionSingleTBLDataGridView.RowCount != Conversion.Val("0"))
            {
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value);
                DordaFen.My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value);
            }
        }

        private void PictureBox1_Click(object sender, EventArgs e)
        {
        }

        private void LedgerMainTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }
    }
}
