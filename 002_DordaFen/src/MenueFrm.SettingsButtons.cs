/*
 * Click handlers for the menu form send each button to another form of the application, mostly as
 * MDI children of MdiMainFrm. They read that form's labels and text boxes (role, branch, shift,
 * tender rule, interface style) as shared state. Most voucher buttons pass one gate: when the
 * tender rule is "Allow", no shift is recorded and the Z report is not showing, the Z report opens
 * modally instead of the voucher. Otherwise MainTransaction2 opens, and the text written to its
 * TittleHead label names the voucher it shows. A search box filters the voucher settings grid by
 * branch and name, and the picked row opens the matching voucher form.
 */
using System;
using System.Linq;
using System.Text;

namespace DordaFen
{
    using System;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic;
    using System.Windows.Forms;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;

    public partial class MenueFrm : System.Windows.Forms.Form
    {

        private void BkpRstrBtn_Click(System.Object sender, System.EventArgs e)
        {
            // The path is built from the folder the running application was started from, so the
            // helper executable must sit beside the main program.
            string Path = My.MyProject.Application.Info.DirectoryPath;
            string filePath;
            // Plain concatenation with a leading backslash; DirectoryPath has no trailing
            // separator, so this gives folder\file.
            filePath = Path + @"\Backup_Manager_DordaFen.exe";
            ProcessStartInfo processInfo = new ProcessStartInfo();
            Process process = new Process();
            ProcessStartInfo argsstarfilePath = processInfo;
            argsstarfilePath.UseShellExecute = true;
            argsstarfilePath.WindowStyle = ProcessWindowStyle.Normal;
            argsstarfilePath.Verb = "runas";
            argsstarfilePath = null;
            // Only the path is passed to Process.Start, so the process is started from the file
            // name alone. If the file is missing, Process.Start throws and nothing here catches
            // it.
            process = Process.Start(filePath);
        }
        private void UserAccounts_Click(System.Object sender, System.EventArgs e)
        {
            // The role is read from the main form's role label. Only the exact text "User" is
            // refused; any other value, including an empty label, opens the accounts form.
            if (My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text == "User")
            {
                Interaction.MsgBox("Only Admin Can Access User Accounts", MsgBoxStyle.OkOnly);
            }
            else
            {
                // MdiParent is set before Show so the form opens inside the main window rather
                // than as a separate top-level window.
                My.MyProject.Forms.UserAccount2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.UserAccount2.Show();
            }
        }

        private void ApplicationSetBtn_Click(System.Object sender, System.EventArgs e)
        {
            My.MyProject.Forms.ApplicationSettingsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ApplicationSettingsFrm.Show();
        }

        private void Button5_Click(System.Object sender, System.EventArgs e)
        {
            // The & operators are non-short-circuit, so all three conditions are evaluated. With
            // rule "Allow", an empty shift box and the Z report hidden, the Z report opens modally
            // and blocks until it closes. The voucher is not opened afterwards, so the button has
            // to be clicked again.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
            {
                //----Open Single Form at a Time
                if (My.MyProject.Forms.MainTransaction2.Visible == true)
                {
                    // MainTransaction2 is the single default instance from My.Forms, so a visible
                    // one is refused rather than reopened with a different title.
                    Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                }
                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    // The classic interface (title "DordaFen ERP" or empty) shows the voucher as a
                    // child sized 75 pixels narrower and 125 shorter than the main form: a 1366 by
                    // 768 main form gives 1291 by 643. The title is set after Show and selects the
                    // Production voucher.
                    Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm; My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75; My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125; My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Production"; Cursor = Cursors.Default;
                }
                else
                {
                    // Any other interface text shows the form maximized without setting MdiParent
                    // here, and hides the sales submenu; the classic branch above leaves the
                    // submenu as it is.
                    Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Production"; SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }

            }

        }

        private void DashReceipt_Click(System.Object sender, System.EventArgs e)
        {
        }
        private void Button22_Click(System.Object sender, System.EventArgs e)
        {
            My.MyProject.Forms.Reminders.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.Reminders.Show();
            // Panel1 is hidden after each of its buttons acts, so it closes once a choice is made.
            Panel1.Visible = false;
        }


        private void Button36_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.NotesFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NotesFrm.Show();
            Panel1.Visible = false;
        }

        private void Button8_Click_1(object sender, EventArgs e)
        {
            // The address is handed to Process.Start, which opens it with the system's default
            // handler.
            System.Diagnostics.Process.Start("https://www.xe.com/");
            Panel1.Visible = false;
        }

        private void Button7_Click_1(object sender, EventArgs e)
        {
            System.Diagnostics.Process.Start("https://www.speedtest.net/");
            Panel1.Visible = false;
        }

        private void ChtBtn_Click(object sender, EventArgs e)
        {
            Interaction.MsgBox("Coming Soon", MsgBoxStyle.OkOnly);
            Panel1.Visible = false;
        }

        /// <summary>
        /// Validate commits the cell being edited before EndEdit pushes the row into the dataset.
        /// UpdateAll then writes every changed table in DordaFenDBDataSet.
        /// </summary>
        private void VoucherSettingTBLBindingNavigatorSaveItem_Click(System.Object sender, System.EventArgs e)
        {
            this.Validate();
            this.VoucherSettingTBLBindingSource.EndEdit();
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
        }

        private void SearchText2_TextChanged(object sender, EventArgs e)
        {
            // An empty search box hides the grid, so the list shows only while something is being
            // searched.
            if (SearchText2.Text == "")
            {
                VoucherSettingTBLDataGridView.Visible = false;
            }
            else
            {
                VoucherSettingTBLDataGridView.Visible = true;
            }
            try
            {
                // Filters rows to the current branch and to names containing the search text
                // anywhere. The branch has its single quotes doubled, and the search text goes
                // through EscapeFilterLike. Branch "Main" and search "50%" give VoucherBranch =
                // 'Main'and VoucherName Like '%50[%]%'. Any exception from building or applying
                // the filter is discarded, so typing never raises an error.
                VoucherSettingTBLBindingSource.Filter = "VoucherBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text.Replace("'", "''") + "'and VoucherName Like '%" + EscapeFilterLike(SearchText2.Text) + "%'";
            }
            catch
            {
            }
        }

        /// <summary>
        /// Makes text literal inside a DataColumn expression LIKE pattern. The wildcards * and %
        /// and the bracket characters are wrapped in brackets, and single quotes are doubled so
        /// they cannot end the string literal. Input a*b'c becomes a[*]b''c; null is treated as
        /// empty and returns an empty string.
        /// </summary>
        private static string EscapeFilterLike(string value)
        {
            StringBuilder builder = new StringBuilder();
            foreach (char c in value ?? "")
            {
                if (c == '[' || c == ']' || c == '*' || c == '%') builder.Append('[').Append(c).Append(']');
                else if (c == '\'') builder.Append("''");
                else builder.Append(c);
            }
            return builder.ToString();
        }

        private void VoucherSettingTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void Button18_Click(System.Object sender, System.EventArgs e)
        {
            Cursor = Cursors.WaitCursor;
            // Acts only when a search is active and the grid has a current row. Cell 0 holds the
            // voucher type used to choose the form, and cell 1 holds the text written into that
            // form's title.
            if (SearchText2.Text != "" && VoucherSettingTBLDataGridView.CurrentRow != null)
            {
                // Receipt and Payment share RecPayFrm. The comparison is binary (case-sensitive),
                // so "receipt" falls through to the generic voucher branch at the end.
                if (Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value, "Receipt", false) | Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value, "Payment", false))
                {
                    if (My.MyProject.Forms.RecPayFrm.Visible)
                    {
                        Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                    }
                    else
                    {
                        // Show runs before the title is set, the same order the other voucher
                        // branches use.
                        My.MyProject.Forms.RecPayFrm.MdiParent = My.MyProject.Forms.MdiMainFrm; My.MyProject.Forms.RecPayFrm.Show(); My.MyProject.Forms.RecPayFrm.TittleHead.Text = Conversions.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value);
                    }

                }
                else if (Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value, "Contra", false) | Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value, "Journal", false) | Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value, "Opening", false))
                {
                    if (My.MyProject.Forms.Journalfrm3.Visible)
                    {
                        Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                    }
                    else
                    {
                        My.MyProject.Forms.Journalfrm3.MdiParent = My.MyProject.Forms.MdiMainFrm; My.MyProject.Forms.Journalfrm3.Show(); My.MyProject.Forms.Journalfrm3.TittleHead.Text = Conversions.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value);
                    }

                }
                else if (Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value, "JournalAdv", false))
                {
                    if (My.MyProject.Forms.JournalAdvFrm.Visible)
                    {
                        Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                    }
                    else
                    {
                        My.MyProject.Forms.JournalAdvFrm.MdiParent = My.MyProject.Forms.MdiMainFrm; My.MyProject.Forms.JournalAdvFrm.Show(); My.MyProject.Forms.JournalAdvFrm.TittleHead.Text = Conversions.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value);
                    }
                }
                else
                {
                    // Any type not matched above goes through the same Z report gate and
                    // MainTransaction2 layout as the menu buttons, but takes its title from the
                    // row instead of a fixed string.
                    if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
                    {
                        My.MyProject.Forms.ZReportPOS.ShowDialog();
                    }
                    else
                    {
                        //----Open Single Form at a Time
                        if (My.MyProject.Forms.MainTransaction2.Visible == true)
                        {
                            Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                        }
                        else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                        {
                            Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm; My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75; My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125; My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value); Cursor = Cursors.Default;
                        }
                        else
                        {
                            Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value); Cursor = Cursors.Default;
                        }

                    }
                }


            }
            // Clearing the search fires SearchText2_TextChanged, which hides the grid again. This
            // runs whether or not a form was opened.
            SearchText2.Text = "";
            // Restores the cursor set at the start on every path, including the refusals and the
            // modal Z report.
            Cursor = Cursors.Default;
        }

        private void Timer1_Tick(System.Object sender, System.EventArgs e)
        {
            // Calls the open handler with the timer's own sender and arguments. The timer is
            // disabled only after the call returns, so one enabling gives a single run.
            VCTempOpenBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            Timer1.Enabled = false;
        }

        private void OpenVcBtn_DoubleClick(System.Object sender, System.EventArgs e)
        {
        }
        private void Button20_Click(System.Object sender, System.EventArgs e)
        {
        }

        private void Button12_Click_1(System.Object sender, System.EventArgs e)
        {
        }


        private void LocationTransferBtn_Click(object sender, EventArgs e)
        {
            // Same gate and layout as the Production button, with the Location Transfer title. The
            // sales submenu is hidden only in the maximized branch.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
            {
                //----Open Single Form at a Time
                if (My.MyProject.Forms.MainTransaction2.Visible == true)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                }
                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm; My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75; My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125; My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Location Transfer"; Cursor = Cursors.Default;
                }
                else
                {
                    Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Location Transfer"; SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }

            }
        }
        private void CashMemoBtn_Click(object sender, EventArgs e)
        {
            // Cash Memo follows the same gate; unlike the Production and Location Transfer
            // buttons, it hides the sales submenu in both layouts.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
            {
                //----Open Single Form at a Time
                if (My.MyProject.Forms.MainTransaction2.Visible == true)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                }
                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Cash Memo"; SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }
                else
                {
                    Cursor = Cursors.WaitCursor; My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized; My.MyProject.Forms.MainTransaction2.Show(); My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Cash Memo"; SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }

            }
        }
        private void ServiceBtn_Click(object sender, EventArgs e)
        {
            // Service Register uses the same gate and layouts as the other voucher buttons, and
            // hides the sales submenu in both layouts.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
            {
                //----Open Single Form at a Time
                if (My.MyProject.Forms.MainTransaction2.Visible == true)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                }
                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Service Register";
                    SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Service Register";
                    SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }
            }
        }
        private void PosBtn_Click(object sender, EventArgs e)
        {
            // POS opens as a MainTransaction2 voucher like the others. The gate runs first, so
            // with rule "Allow" and no shift, the Z report appears before any sale can start.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
            {
                //----Open Single Form at a Time
                if (My.MyProject.Forms.MainTransaction2.Visible == true)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                }
                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "POS";
                    SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "POS";
                    SalesSubMenue.Visible = false; Cursor = Cursors.Default;
                }

            }
        }


        private void Button14_Click_1(object sender, EventArgs e)
        {
            // Toggles the sales submenu; the voucher buttons above hide it again after opening a
            // form.
            if (SalesSubMenue.Visible == false)
            {
                SalesSubMenue.Visible = true;
            }
            else
            {
                SalesSubMenue.Visible = false;
            }
        }

        private void LocalPurchaseBtn_Click(object sender, EventArgs e)
        {
            // Local Purchase belongs to the purchase submenu, so both layouts hide
            // PurchaseSubMenue instead of the sales one.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
            {
                //----Open Single Form at a Time
                if (My.MyProject.Forms.MainTransaction2.Visible == true)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
                }
                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Local Purchase";
                    PurchaseSubMenue.Visible = false; Cursor = Cursors.Default;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Local Purchase";
                    PurchaseSubMenue.Visible = false; Cursor = Cursors.Default;
                }

            }
        }
        private void Button23_Click(object sender, EventArgs e)
        {
            // Toggles the purchase submenu; LocalPurchaseBtn_Click closes it after opening the
            // voucher.
            if (PurchaseSubMenue.Visible == false)
            {
                PurchaseSubMenue.Visible = true;
            }
            else
            {
                PurchaseSubMenue.Visible = false;
            }
        }

        private void JournalAdvancedBtn_Click(object sender, EventArgs e)
        {
            // This button skips the Z report gate and the interface check; only an already visible
            // JournalAdvFrm blocks it.
            if (My.MyProject.Forms.JournalAdvFrm.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else
            {
                Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.JournalAdvFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.JournalAdvFrm.Show();
                // Conversions.ToString returns the literal unchanged, so the title matches the
                // "JournalAdv" type used by the search grid's routing.
                My.MyProject.Forms.JournalAdvFrm.TittleHead.Text = Conversions.ToString("JournalAdv");
                Cursor = Cursors.Default;
            }
        }
    }

}
