/*
 * Runs the voucher form's one-shot setup and its action buttons. When Timer1 ticks, it sets the
 * voucher number from TempVcno, or from the stored last number plus one. It then filters the
 * ledger lists by voucher type, applies the user's permission row to the buttons, calls
 * LoadBtn_Click and disables itself. Delete and billwise settlement need a voucher loaded for
 * alteration (Alter checked). Each voucher is keyed by TittleHead, VcNoTxt and the main form's
 * branch label. Closing the form empties TempVcno, so the next tick reads a fresh number from
 * VoucherSettingTBL.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class Journalfrm3 : Form
    {
        /// <summary>
        /// Does its work once per enabling, because Timer1 is switched off near the end. The order
        /// matters: the voucher number and filters must be set before LoadBtn_Click runs with them.
        /// </summary>
        private void Timer1_Tick(object sender, EventArgs e)
        {
            VcNote.Text = "Branch : " + My.MyProject.Forms.MdiMainFrm.branchlbl.Text;

            // An empty TempVcno means no number was handed in, so the next free number is taken
            // from the voucher's settings row for this branch.
            if (Operators.CompareString(TempVcno.Text, "", false) == 0)
            {
                string getVNo = null;
                SqlDataReader vnoReader;
                con23.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con23.State == ConnectionState.Open) con23.Close();
                con23.Open();
                cmd23 = con23.CreateCommand();
                cmd23.CommandType = CommandType.Text;
                cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = @VoucherName and VoucherBranch = @VoucherBranch";
                cmd23.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                cmd23.Parameters.AddWithValue("@VoucherBranch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                cmd23.ExecuteNonQuery();
                vnoReader = cmd23.ExecuteReader();
                // Only the first row is read. If no settings row matches, getVNo stays null.
                if (vnoReader.Read()) getVNo = vnoReader[0].ToString();
                con23.Close();
                // Conversion.Val turns the stored text into a number, so "57" becomes 58. A
                // missing row gives Val of null, which is 0, so numbering starts at 1.
                VcNoTxt.Text = Conversions.ToString(Conversion.Val(getVNo) + 1.0);
            }
            // A number handed in through TempVcno overrides the computed one, so a specific
            // voucher can be opened.
            if (Operators.CompareString(TempVcno.Text, "", false) != 0)
                VcNoTxt.Text = TempVcno.Text;

            // Narrows the settings grid to this voucher name and branch. Its current row's second
            // cell is read below and in the delete log.
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + TittleHead.Text + "'and VoucherBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";

            // Payment: the first ledger list offers only cash or bank accounts and the second
            // offers every other account. Receipt swaps these, and Contra limits both lists to
            // cash or bank.
            if (Operators.CompareString(VoucherTypeLabel1.Text, "Payment", false) == 0)
            {
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific = 'CashOrBank'";
                LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific <> 'CashOrBank'";
            }

            if (Operators.CompareString(VoucherTypeLabel1.Text, "Receipt", false) == 0)
            {
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific <> 'CashOrBank'";
                LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'";
            }

            if (Operators.CompareString(VoucherTypeLabel1.Text, "Contra", false) == 0)
            {
                LedgerHeadTblBindingSource.Filter = "LedAccountSpecific = 'CashOrBank'";
                LedgerHeadTblBindingSource1.Filter = "LedAccountSpecific = 'CashOrBank'";
            }

            // Journal vouchers leave both ledger filters as they were.
            if (Operators.CompareString(VoucherTypeLabel1.Text, "Journal", false) == 0) { }

            // Each TransaMade code presets one combo to "Cash" or "Bank". Both combos are cleared
            // first, so only the preset side stays filled. Payment and Contra fill PayFromCombo,
            // and Receipt fills LedgerCombo.
            if (Operators.CompareString(TransaMade.Text, "PaymentCash", false) == 0) { PayFromCombo.Text = ""; LedgerCombo.Text = ""; PayFromCombo.Text = "Cash"; }
            if (Operators.CompareString(TransaMade.Text, "ReceiptCash", false) == 0) { PayFromCombo.Text = ""; LedgerCombo.Text = ""; LedgerCombo.Text = "Cash"; }
            if (Operators.CompareString(TransaMade.Text, "ContraCash", false) == 0) { PayFromCombo.Text = ""; LedgerCombo.Text = ""; PayFromCombo.Text = "Cash"; }
            if (Operators.CompareString(TransaMade.Text, "PaymentBank", false) == 0) { PayFromCombo.Text = ""; LedgerCombo.Text = ""; PayFromCombo.Text = "Bank"; }
            if (Operators.CompareString(TransaMade.Text, "ReceiptBank", false) == 0) { PayFromCombo.Text = ""; LedgerCombo.Text = ""; LedgerCombo.Text = "Bank"; }
            if (Operators.CompareString(TransaMade.Text, "ContraBank", false) == 0) { PayFromCombo.Text = ""; LedgerCombo.Text = ""; PayFromCombo.Text = "Bank"; }

            PayFromCombo.Focus();
            My.MyProject.Forms.MenueFrm.VouvhrTemp.Text = TittleHead.Text;
            // The check guards against an empty filtered settings grid before its second cell is
            // copied to the menu form.
            if (VoucherSettingTBLDataGridView.CurrentRow != null)
                My.MyProject.Forms.MenueFrm.VCTypeTemp.Text = Conversions.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value);

            // Narrows the permission grid to this user and voucher. Each column read below holds
            // "Block" when the matching action is denied.
            UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'and PVoucher ='" + TittleHead.Text + "'";

            // Column 2 blocks the voucher as a whole. The form closes, the pools are cleared, the
            // timer stops and a message is shown.
            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", false))
            { Close(); SqlConnection.ClearAllPools(); Timer1.Enabled = false; Interaction.MsgBox("User Permission Blocked"); }

            // Columns 6, 5, 7, 8, 10 and 13 map to Load, Delete, Button9, Button10, Attach
            // Document and Bill Settle. Any value other than "Block" enables the control.
            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[6].Value, "Block", false))
                LoadBtn.Enabled = false;
            else
                LoadBtn.Enabled = true;

            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[5].Value, "Block", false)) DeleteInv.Enabled = false; else { DeleteInv.Enabled = true; }
            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[7].Value, "Block", false)) Button9.Enabled = false; else { Button9.Enabled = true; }
            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[8].Value, "Block", false)) Button10.Enabled = false; else { Button10.Enabled = true; }
            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[10].Value, "Block", false)) AttachDocBtn.Enabled = false; else { AttachDocBtn.Enabled = true; }
            if (Operators.ConditionalCompareObjectEqual(UsrPrmissDataGridView.CurrentRow.Cells[13].Value, "Block", false)) BllSettleBtn.Enabled = false; else { BllSettleBtn.Enabled = true; }

            // Loads the voucher for the number chosen above. Timer1 is then disabled, so the tick
            // does not repeat.
            LoadBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            Timer1.Enabled = false;

            string transCount = null; SqlDataReader transReader;
            string ledgerCount = null; SqlDataReader ledgerReader;
            // The daily limit check runs only when the main form's permission label reads "Free".
            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PermissionLBL.Text, "Free", false) == 0)
            {
                cndcon.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                if (cndcon.State == ConnectionState.Open) cndcon.Close();
                cndcon.Open();
                if (cndcon.State == ConnectionState.Open) cndcon.Close();
                cndcon.Open();
                cndcmd = cndcon.CreateCommand();
                cndcmd.CommandType = CommandType.Text;
                // Both ends of the BETWEEN use VCDate's day in MM/dd/yyyy form, so this counts
                // transaction rows dated that day.
                cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between '" + VCDate.Value.ToString("MM/dd/yyyy") + "' And '" + VCDate.Value.ToString("MM/dd/yyyy") + "'";
                cndcmd.ExecuteNonQuery();
                transReader = cndcmd.ExecuteReader();
                if (transReader.Read()) transCount = transReader[0].ToString();
                cndcon.Close();

                cndcon.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                if (cndcon.State == ConnectionState.Open) cndcon.Close();
                cndcon.Open();
                if (cndcon.State == ConnectionState.Open) cndcon.Close();
                cndcon.Open();
                cndcmd = cndcon.CreateCommand();
                cndcmd.CommandType = CommandType.Text;
                // Uses the same one-day range to count ledger voucher rows for that day.
                cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between '" + VCDate.Value.ToString("MM/dd/yyyy") + "' And '" + VCDate.Value.ToString("MM/dd/yyyy") + "'";
                cndcmd.ExecuteNonQuery();
                ledgerReader = cndcmd.ExecuteReader();
                if (ledgerReader.Read()) ledgerCount = ledgerReader[0].ToString();
                cndcon.Close();

                // Adds the two counts. For example, 12 transactions and 9 ledger rows give 21,
                // which is over 20 and closes the form. A total of exactly 20 still passes.
                string tgf = Conversions.ToString(Conversion.Val(transCount) + Conversion.Val(ledgerCount));
                if (Conversion.Val(tgf) > 20.0)
                {
                    Interaction.MsgBox("DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers on : " + VCDate.Text, MsgBoxStyle.OkOnly);
                    Close();
                }
            }

            // When the WIP dashboard is showing, its label is copied in as the project reference.
            if (My.MyProject.Forms.WIP_Dashboard.Visible)
                ProjectRefLbl.Text = My.MyProject.Forms.WIP_Dashboard.WIPLabel.Text;
        }

        /// <summary>
        /// Stretches RectangleShape2 to cover the whole form each time the form is activated.
        /// </summary>
        private void Journalfrm3_Activated(object sender, EventArgs e)
        {
            ((SimpleShape)RectangleShape2).Width = Width;
            ((SimpleShape)RectangleShape2).Height = Height;
            ((SimpleShape)RectangleShape2).Left = 0;
            ((SimpleShape)RectangleShape2).Top = 0;
            // The main form's decimal-places text is used directly as the .NET format string for
            // the amount column (column 13).
            string Decformat = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
            LedgerVoucherTBLDataGridView.Columns[13].DefaultCellStyle.Format = Decformat;
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            // Only Yes acts. It records the voucher name on the menu form, closes, and clears the
            // connection pools. No and Cancel leave the form open.
            MsgBoxResult msg = Interaction.MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel, "Message");
            switch (msg)
            {
                case MsgBoxResult.Yes:
                    My.MyProject.Forms.MenueFrm.VouvhrTemp.Text = TittleHead.Text;
                    Close();
                    SqlConnection.ClearAllPools();
                    break;
                case MsgBoxResult.Cancel:
                    break;
                case MsgBoxResult.No:
                    break;
            }
        }

        /// <summary>
        /// Enter acts as Tab in every field except AmountTxt, where it adds the line instead.
        /// Escape routes through the close prompt.
        /// </summary>
        private void Journalfrm3_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Return & !AmountTxt.Focused) { System.Windows.Forms.SendKeys.Send("{TAB}"); e.Handled = true; }
            if (AmountTxt.Focused & e.KeyCode == Keys.Return) AddBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (e.KeyCode == Keys.Escape) Button4_Click(RuntimeHelpers.GetObjectValue(sender), e);
            // F6 and the Alt+Delete and F11 shortcuts respect the Enabled state set from
            // permissions. Ctrl+Delete and F5 are not gated here.
            if (SaveBtn2.Enabled)
                if (e.KeyCode == Keys.F6) SaveBtn2_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (e.Control && e.KeyCode == Keys.Delete) DeleteInv_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (Button9.Enabled)
                if (e.Alt && e.KeyCode == Keys.Delete) Button9_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (e.KeyCode == Keys.F5) RefreshBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (Button9.Enabled)
                if (e.KeyCode == Keys.F11) Button9_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void MenuBtn_Click(object sender, EventArgs e)
        {
            // Toggles the visibility of the options strip.
            if (FormStrip.Visible) FormStrip.Visible = false; else { FormStrip.Visible = true; }
        }

        private void NewHeadBtn_Click(object sender, EventArgs e)
        {
            // Sets VCTemp to "Ledgers" before opening the chart of accounts as an MDI child.
            My.MyProject.Forms.MdiMainFrm.VCTemp.Text = "Ledgers";
            My.MyProject.Forms.ChartOfAccounts.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ChartOfAccounts.Show();
            FormStrip.Visible = false;
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.JournalOptionsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.JournalOptionsFrm.Show();
            FormStrip.Visible = false;
        }

        /// <summary>
        /// Closes this form, clears the pools, and re-enables the menu form's timer.
        /// </summary>
        private void RefreshBtn_Click(object sender, EventArgs e)
        {
            Close();
            SqlConnection.ClearAllPools();
            My.MyProject.Forms.MenueFrm.Timer1.Enabled = true;
        }

        /// <summary>
        /// Prints the current voucher.
        /// </summary>
        private void Button9_Click(object sender, EventArgs e)
        {
            // Only a loaded (altered) voucher writes its number into LastVcNoB for this name and
            // branch.
            if (Alter.Checked)
            {
                con15.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con15.State == ConnectionState.Open) con15.Close();
                con15.Open();
                cmd15 = con15.CreateCommand();
                cmd15.CommandType = CommandType.Text;
                cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch";
                cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text);
                cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                cmd15.Parameters.AddWithValue("@VoucherBranch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                cmd15.ExecuteNonQuery();
                con15.Close();
            }
            My.MyProject.Forms.JournalPrintFrm.VcNameTxt.Text = TittleHead.Text;
            My.MyProject.Forms.JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text;
            // Clearing TempVcno before closing means a reopened form takes its number from the
            // settings row again.
            TempVcno.Text = "";
            // The print form is modal, so this form closes only after printing is dismissed.
            My.MyProject.Forms.JournalPrintFrm.ShowDialog();
            Close();
            FormStrip.Visible = false;
        }

        /// <summary>
        /// Refuses to delete while bill settlements exist. It checks both the BVSettle table and
        /// Label1.
        /// </summary>
        private void DeleteInv_Click(object sender, EventArgs e)
        {
            // The settled total is recomputed only when the voucher is loaded for alteration.
            // Otherwise Label9 keeps whatever value it already holds.
            if (Alter.Checked)
            {
                con6.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                if (con6.State == ConnectionState.Open) con6.Close();
                con6.Open();
                cmd6 = con6.CreateCommand();
                cmd6.CommandType = CommandType.Text;
                cmd6.CommandText = "SELECT * FROM BVSettle where SettledVCName = @SettledVCName and SettledVCNo = @SettledVCNo and Branch = @Branch";
                cmd6.Parameters.AddWithValue("@SettledVCName", TittleHead.Text);
                cmd6.Parameters.AddWithValue("@SettledVCNo", VcNoTxt.Text);
                cmd6.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                cmd6.ExecuteNonQuery();
                // The settlements for this voucher are loaded into DataGridView2 so column 5 can
                // be summed from the grid.
                DataTable dt = new DataTable();
                SqlDataAdapter qqsa = new SqlDataAdapter(cmd6);
                qqsa.Fill(dt);
                DataGridView2.DataSource = dt;
                con6.Close();

                string jsh = Conversions.ToString(0);
                string Decformat2;
                var loopTo = DataGridView2.RowCount - 1;
                // Sums column 5 with late-bound Visual Basic addition, starting from "0". For
                // numeric cells of 100 and 50.5, jsh ends as 150.5.
                for (int aaaa = 0; aaaa <= loopTo; aaaa++)
                    jsh = Conversions.ToString(Operators.AddObject(jsh, DataGridView2.Rows[aaaa].Cells[5].Value));
                Label9.Text = jsh;
                // With a decimal format of N2, for example, 1234.5 becomes "1,234.50". The commas
                // are then removed, leaving "1234.50" so that Val can read it.
                Decformat2 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                Label9.Text = string.Format(Decformat2, Conversions.ToDouble(Label9.Text));
                Label9.Text = Label9.Text.Replace(",", string.Empty);
            }

            // Any non-zero settled total stops the delete and shows the settlement panel.
            if (!(Conversion.Val(Label9.Text) == 0.0))
            { Interaction.MsgBox("This is BillWise Settled Voucher. Please Remove All Settlements Before Delete."); BillAsignedPNL.Visible = true; }
            else
            {
                // A voucher with no lines, or one not loaded for alteration, cannot be deleted.
                if (LedgerVoucherTBLDataGridView.RowCount == Conversions.ToDouble("0") | !Alter.Checked)
                    Interaction.MsgBox("Cant Delete Empty Voucher.");
                else
                {
                    if (!(Conversion.Val(Label1.Text) == 0.0))
                        Interaction.MsgBox("Please Remove All Settlement From This Voucher Before Delete.");
                    else
                    {
                        MsgBoxResult msg = Interaction.MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message");
                        switch (msg)
                        {
                            case MsgBoxResult.Yes:
                                // The main form's date and time pickers are stamped with the
                                // current moment. Their text then forms AMDateTime in the activity
                                // log.
                                My.MyProject.Forms.MdiMainFrm.MainDate.Value = DateTime.Now;
                                My.MyProject.Forms.MdiMainFrm.MainTime.Value = DateTime.Now;
                                SqlCommand cmdiop = new SqlCommand("insert into ActivityMonitor2\r\n" +
                                    "(AMDate,\r\n" +
                                    "AMDateTime,\r\n" +
                                    "AMPCName,\r\n" +
                                    "AMUser,\r\n" +
                                    "AMAction,\r\n" +
                                    "AMBranch,\r\n" +
                                    "AMVCType,\r\n" +
                                    "AMVCName,\r\n" +
                                    "AMVCNo,\r\n" +
                                    "AMNotes)\r\n\r\n\r\n\r\n" +
                                    "values(\r\n\r\n\r\n\r\n" +
                                    "@AAMDate,\r\n" +
                                    "@AAMDateTime,\r\n" +
                                    "@AAMPCName,\r\n" +
                                    "@AAMUser,\r\n" +
                                    "@AAMAction,\r\n" +
                                    "@AAMBranch,\r\n" +
                                    "@AAMVCType,\r\n" +
                                    "@AAMVCName,\r\n" +
                                    "@AAMVCNo,\r\n" +
                                    "@AAMNotes)", connectionAM);
                                // The log row stores the voucher date, the user, PC and branch,
                                // the voucher type taken from the settings grid, and the net
                                // amount in the notes.
                                cmdiop.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value;
                                cmdiop.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.MainDate.Text + " - " + My.MyProject.Forms.MdiMainFrm.MainTime.Text;
                                cmdiop.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.PCNameTxt.Text;
                                cmdiop.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.UserLBL.Text;
                                cmdiop.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete";
                                cmdiop.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
                                cmdiop.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = RuntimeHelpers.GetObjectValue(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value);
                                cmdiop.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text;
                                cmdiop.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text;
                                cmdiop.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Total Amount : " + BillAmountNet.Text;
                                if (connectionAM.State == ConnectionState.Open) connectionAM.Close();
                                connectionAM.Open();
                                // The log insert runs before either delete. A failed insert only
                                // shows "Error" and does not stop the deletion.
                                if (cmdiop.ExecuteNonQuery() == 1)
                                { }
                                else { Interaction.MsgBox("Error"); }
                                connectionAM.Close();

                                // Removes the voucher's line rows from LedgerVoucherTBL. The rows
                                // are matched on number, branch and voucher name.
                                con2.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                                if (con2.State == ConnectionState.Open) con2.Close();
                                con2.Open();
                                cmd2 = con2.CreateCommand();
                                cmd2.CommandType = CommandType.Text;
                                cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VoucherNo and LedSinBranch = @Branch and LedSinVoucherName = @VoucherName";
                                cmd2.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text);
                                cmd2.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                                cmd2.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                                cmd2.ExecuteNonQuery();
                                con2.Close();

                                // Removes the matching posting rows from LedgerMainTBL, using the
                                // same three keys.
                                con3.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                                if (con3.State == ConnectionState.Open) con3.Close();
                                con3.Open();
                                cmd3 = con3.CreateCommand();
                                cmd3.CommandType = CommandType.Text;
                                cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VoucherNo and LedBranch = @Branch and LedVoucherName = @VoucherName";
                                cmd3.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text);
                                cmd3.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                                cmd3.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                                cmd3.ExecuteNonQuery();
                                con3.Close();

                                Close();
                                SqlConnection.ClearAllPools();
                                break;
                            case MsgBoxResult.Cancel:
                                break;
                            case MsgBoxResult.No:
                                break;
                        }
                    }
                }
            }
        }

        private void RemoveSelectedBtn_Click(object sender, EventArgs e)
        {
            // Refuses to remove a line when the grid is empty.
            if (LedgerVoucherTBLDataGridView.RowCount == Conversions.ToDouble("0"))
                Interaction.MsgBox("Cant Rermove without entries.");
            else
            {
                // Removes the selected line, then renumbers column 7 as 1, 2, 3 and so on, so the
                // line numbers stay consecutive.
                LedgerVoucherTBLBindingSource.RemoveCurrent();
                int i = 0;
                var loopTo = LedgerVoucherTBLDataGridView.RowCount - 1;
                for (i = 0; i <= loopTo; i++)
                    LedgerVoucherTBLDataGridView.Rows[i].Cells[7].Value = i + 1;
                string jsh = Conversions.ToString(0);
                var loopTo1 = LedgerVoucherTBLDataGridView.RowCount - 1;
                // Re-sums the amount column (column 13) into BillAmountNet. It uses the same
                // late-bound addition and comma-free formatting as the settled total in
                // DeleteInv_Click.
                for (int aaaa = 0; aaaa <= loopTo1; aaaa++)
                    jsh = Conversions.ToString(Operators.AddObject(jsh, LedgerVoucherTBLDataGridView.Rows[aaaa].Cells[13].Value));
                BillAmountNet.Text = jsh;
                string Decformat2 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                BillAmountNet.Text = string.Format(Decformat2, Conversions.ToDouble(BillAmountNet.Text));
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", string.Empty);
            }
            FormStrip.Visible = false;
        }

        private void AttachDocBtn_Click(object sender, EventArgs e)
        {
            // Opens the attachment form under the "Transactions" heading, keyed by this voucher's
            // name and number.
            My.MyProject.Forms.AttachDocFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.AttachDocFrm.HeadTxt.Text = "Transactions";
            My.MyProject.Forms.AttachDocFrm.DocNameTxt.Text = TittleHead.Text;
            My.MyProject.Forms.AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text;
            My.MyProject.Forms.AttachDocFrm.Show();
            FormStrip.Visible = false;
        }

        /// <summary>
        /// Hands a saved single-line voucher to the billwise settlement form.
        /// </summary>
        private void BllSettleBtn_Click(object sender, EventArgs e)
        {
            if (Alter.Checked)
                if (LedgerVoucherTBLDataGridView.RowCount == Conversions.ToDouble("1"))
                {
                    // Goes ahead when column 10 reads "Customer" or column 16 reads "Supplier".
                    // Any other line does nothing apart from hiding the strip.
                    if (Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(LedgerVoucherTBLDataGridView.CurrentRow.Cells[10].Value, "Customer", false), Operators.CompareObjectEqual(LedgerVoucherTBLDataGridView.CurrentRow.Cells[16].Value, "Supplier", false))))
                    {
                        My.MyProject.Forms.BillWiseSettle02.VcNameTxt.Text = TittleHead.Text;
                        My.MyProject.Forms.BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text;
                        // Passes the credit ledger (column 8) and the debit ledger (column 9),
                        // along with the voucher's name, number, print mode and net amount.
                        My.MyProject.Forms.BillWiseSettle02.crledtext.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[8].Value);
                        My.MyProject.Forms.BillWiseSettle02.drledtxt.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[9].Value);
                        My.MyProject.Forms.BillWiseSettle02.backvouchername.Text = TittleHead.Text;
                        My.MyProject.Forms.BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text;
                        My.MyProject.Forms.BillWiseSettle02.printpermission.Text = PrintModeTextBox.Text;
                        My.MyProject.Forms.BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text;
                        My.MyProject.Forms.BillWiseSettle02.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.BillWiseSettle02.Show();
                        Close();
                    }
                }
                else
                {
                    Interaction.MsgBox("Billwise settlement accept single line entry only.");
                }
            else
            {
                Interaction.MsgBox("Please save the voucher");
            }
            FormStrip.Visible = false;
        }

        /// <summary>
        /// Steps the number down by one, so "58" becomes "57". Clearing Alter marks the form as no
        /// longer holding a loaded voucher before loadclicktimer is started.
        /// </summary>
        private void MoveBackBtn_Click(object sender, EventArgs e)
        {
            VcNoTxt.Text = Conversions.ToString(Conversion.Val(VcNoTxt.Text) - 1.0);
            Alter.Checked = false;
            loadclicktimer.Enabled = true;
        }

        /// <summary>
        /// Steps the number up by one, so "58" becomes "59". It clears Alter and starts
        /// loadclicktimer in the same way as MoveBackBtn_Click.
        /// </summary>
        private void MoveForwordBtn_Click(object sender, EventArgs e)
        {
            VcNoTxt.Text = Conversions.ToString(Conversion.Val(VcNoTxt.Text) + 1.0);
            Alter.Checked = false;
            loadclicktimer.Enabled = true;
        }

        private void VCDate_ValueChanged(object sender, EventArgs e) { }

        /// <summary>
        /// Copies the voucher date's display text into the posting date when the date picker loses
        /// focus.
        /// </summary>
        private void VCDate_LostFocus(object sender, EventArgs e)
        {
            PostingDate.Text = VCDate.Text;
        }

        /// <summary>
        /// Emptying TempVcno on close makes Timer1_Tick read the next number from VoucherSettingTBL
        /// when the form is reused.
        /// </summary>
        private void Journalfrm3_Closed(object sender, EventArgs e)
        {
            TempVcno.Text = "";
            SqlConnection.ClearAllPools();
        }
    }
}
