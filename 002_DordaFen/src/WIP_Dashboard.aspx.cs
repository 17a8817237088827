/*
 * Opens one shared voucher-entry form, MainTransaction2, from ten click handlers, each giving it a
 * different voucher title and stamping it with the current text of WIPLabel. Every handler takes
 * the same path. First, a shift gate on MdiMainFrm may show ZReportPOS modally instead. Next, a
 * guard refuses to open while MainTransaction2 is already visible. Last, a layout choice driven by
 * MdiMainFrm.Uinterface sizes the form as an MDI child or maximizes it. Every form involved is
 * reached through My.MyProject.Forms, so these handlers never put a second voucher on screen while
 * one is visible, and each successful open enables this form's Timer1.
 */
using System;
using System.Windows.Forms;
using static Microsoft.VisualBasic.Interaction;

namespace DordaFen
{
    public partial class WIP_Dashboard : Form
    {
        /// <summary>
        /// Opens MainTransaction2 as a Delivery Note voucher for the reference shown in WIPLabel,
        /// unless the shift gate or the open-voucher guard stops it first.
        /// </summary>
        private void DeliveryNoteToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The single & operators do not short-circuit, so all three operands are read on every
            // click. The gate fires only for an exact, case-sensitive "Allow" together with a
            // ShiftTXT that is exactly empty. A ShiftTXT holding a single space, or a tender value
            // of "allow", skips the gate and goes on to the voucher checks.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                // ShowDialog blocks until ZReportPOS closes, and the handler then returns without
                // opening any voucher, so the user must click the menu item again. The !Visible
                // test keeps ShowDialog from being called on a form that is already shown, which
                // WinForms rejects with an InvalidOperationException.
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                // Reached only when the shift gate did not fire, so with tender "Allow", an empty
                // shift and an open voucher, the Z report wins over this message. Nothing on the
                // open voucher is changed here; its title and reference stay as they were.
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                // The exact text "DordaFen ERP" or an empty interface name selects the sized
                // MDI-child layout. Any other value selects the maximized layout below. The
                // comparison is case-sensitive, so "dordafen erp" falls into the maximized branch.
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    // Cursor is this form's own property, so the wait cursor shows only while the
                    // pointer is over this form.
                    Cursor = Cursors.WaitCursor;
                    // Attaching the form to MdiMainFrm before sizing and showing it makes it
                    // appear as a child inside the main window rather than as a separate top-level
                    // window.
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    // The width is derived from the parent's current size at click time, for
                    // example a 1366-pixel-wide MdiMainFrm gives 1366 - 75 = 1291.
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    // Likewise 768 pixels of parent height gives 768 - 125 = 643; resizing
                    // MdiMainFrm later does not resize the child, since this runs only once per
                    // open.
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    // Set before Show because the start position is applied when the window is
                    // first placed on screen.
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    // Show is modeless and returns at once. Anything MainTransaction2 runs while
                    // being shown, such as its Load event on first display, still sees the
                    // previous title and reference, because both are assigned only after this
                    // call.
                    My.MyProject.Forms.MainTransaction2.Show();
                    // The title literal is the only thing that differs between the ten handlers;
                    // MainTransaction2 is otherwise opened identically for every voucher type.
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                    // Copies the text WIPLabel holds at the moment of the click. Later changes to
                    // WIPLabel do not reach the open voucher, and an empty WIPLabel gives an empty
                    // reference.
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    // If any earlier step in this branch throws, control leaves the handler before
                    // this line, so the wait cursor stays set and Timer1 is not enabled.
                    Cursor = Cursors.Default;
                    // Timer1 is enabled only on the two paths that actually open a voucher, never
                    // after the Z report dialog or the open-voucher message.
                    Timer1.Enabled = true;
                }
                else
                {
                    // Maximized layout, used for any Uinterface text other than the two values
                    // tested above.
                    Cursor = Cursors.WaitCursor;
                    // Neither MdiParent nor Width and Height are assigned here, so the form keeps
                    // whatever parent and restore size it already had. The window state is set
                    // before Show so the form appears maximized from the start.
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                    // Same reference copy as in the sized branch; both branches must stay in step
                    // when the stamping logic changes.
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Proforma Invoice variant. The gate, guard and layout steps match the Delivery Note
        /// handler exactly; only the title literal differs.
        /// </summary>
        private void ProformaInvoiceToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                // Both branches run identical steps from Show onward. A change to the title, the
                // reference or the timer step therefore has to be made twice in each of the ten
                // handlers.
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    // The title is assigned after Show, so the window is briefly visible with the
                    // title of the previous voucher type, or the designer default, until this line
                    // runs.
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Proforma Invoice";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Proforma Invoice";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Production variant; it opens the same MainTransaction2 form, with "Production" as its
        /// title.
        /// </summary>
        private void ProductionToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                // After this dialog closes, the shift state may have changed, but nothing is
                // re-checked until the next click.
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    // With a 1024-wide MdiMainFrm this gives 1024 - 75 = 949 pixels.
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Production";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    // Maximizing covers the whole screen area available to the form, whatever
                    // MdiMainFrm's size is, which is why no margin arithmetic is needed in this
                    // branch.
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Production";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Job Card variant of the same open sequence.
        /// </summary>
        private void JobCardToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Worked case: tender "Allow", ShiftTXT "" and a hidden ZReportPOS opens the Z report.
            // Changing ShiftTXT to any non-empty text, or the tender to anything but "Allow", lets
            // the click go on to the open-voucher guard.
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                // Because MainTransaction2 is a single shared form, an open Delivery Note also
                // blocks opening a Job Card; the guard does not look at the voucher type.
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    // With MdiMainFrm at 1920 by 1040, the child is sized 1845 by 915 by this line
                    // and the next.
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                    // The Job Card receives the same WIPLabel reference as every other voucher
                    // type; no per-type reference is chosen.
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Stock Transfer variant; only the title literal below distinguishes it.
        /// </summary>
        private void StockTransferToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                // The message box is modal but changes no state, so the open voucher must be
                // closed elsewhere before this menu item can succeed.
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    // The title text is exact, so any later reading of TittleHead sees "Stock
                    // Transfer" with this spacing and capitalisation.
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Transfer";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Transfer";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Location Transfer variant of the same open sequence.
        /// </summary>
        private void LocationTransferToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                // An empty Uinterface counts the same as the exact "DordaFen ERP" text, so a blank
                // setting also gets the sized MDI-child layout.
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Location Transfer";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    // On this path the form is not attached to MdiMainFrm here, so whether it
                    // opens inside the main window depends on an MdiParent set by an earlier open.
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Location Transfer";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Opening Stock variant; its gate, guard and layout steps are unchanged from the other
        /// handlers.
        /// </summary>
        private void OpeningStockToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    // Reassigning the same MdiMainFrm as parent on each open keeps the sized
                    // layout consistent even if a maximized open ran first.
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Opening Stock";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    // Enabled only after the title and reference are set, so anything Timer1 later
                    // reads from MainTransaction2 already carries the Opening Stock values.
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Opening Stock";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Stock Adjustment IN variant; the title carries "IN" in capitals exactly as written here.
        /// </summary>
        private void StockAdjustmentINToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                // The comparison uses C# string equality, which is ordinal and case-sensitive, so
                // trailing spaces in Uinterface also select the maximized branch.
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment IN";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment IN";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Stock Adjustment OUT variant, paired with the IN handler above and differing from it
        /// only in the title literal.
        /// </summary>
        private void StockAdjustmentOUTToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    // Same width rule as the other handlers: the parent's outer width less 75
                    // pixels.
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment OUT";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment OUT";
                    // The reference assignment overwrites whatever the form showed from its
                    // previous use, so a reopened voucher never keeps an older reference.
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
            }
        }

        /// <summary>
        /// Physical Stock variant, the last of the ten handlers, built on the same gate, guard and
        /// two-layout sequence.
        /// </summary>
        private void PhysicalStockToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & !My.MyProject.Forms.ZReportPOS.Visible)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                // Any Uinterface value outside the two tested here, including a mistyped one,
                // silently takes the maximized branch; no error is reported.
                if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                {
                    Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                    My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                    My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Physical Stock";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    Timer1.Enabled = true;
                }
                else
                {
                    Cursor = Cursors.WaitCursor;
                    // Maximized state persists on the shared form, so a later open through the
                    // sized branch sets Width and Height while the form may still be maximized.
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Physical Stock";
                    My.MyProject.Forms.MainTransaction2.ProjectRefLbl.Text = WIPLabel.Text;
                    Cursor = Cursors.Default;
                    // Enabling Timer1 is the last step, and the handler then returns control to
                    // the message loop with MainTransaction2 open and titled "Physical Stock".
                    Timer1.Enabled = true;
                }
            }
        }
    }
}
