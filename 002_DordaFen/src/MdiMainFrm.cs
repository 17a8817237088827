/*
 * Opens voucher windows from the main menu of this MDI frame. Most handlers share one gate: if
 * CompolsoryTenderTxt reads "Allow", ShiftTXT is empty and ZReportPOS is hidden, ZReportPOS is
 * shown modally and nothing else opens. Otherwise, if MainTransaction2 is already visible, the
 * click is refused with a message. If not, that form is opened as a sized MDI child or maximized,
 * depending on Uinterface, and its TittleHead caption names the voucher type. Journal and Contra
 * use Journalfrm3 with only a visibility check. Every handler reaches its forms through
 * My.MyProject.Forms default instances, so all of them drive the same window of each form type.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class MdiMainFrm : Form
    {
        /// <summary>
        /// Opens MainTransaction2 as a Service Register voucher. The same four-way choice, in the
        /// same order, is repeated in every MainTransaction2 handler below, so a change to the gate
        /// or layout has to be made in each copy.
        /// </summary>
        private void ServiceRegisterToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // CompareString with false compares ordinally and case-sensitively and returns 0 on a
            // match, so "allow" does not open the Z report. It treats a null Text as empty. The
            // non-short-circuit & evaluates all three operands, including reading
            // ZReportPOS.Visible, which creates the default instance if none exists.
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                // Nothing is changed on this path; the open voucher keeps its caption and state.
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                // The wait cursor is reset at the end of the branch with no try/finally. If a step
                // in between throws, the reset is skipped and the wait cursor stays on this form.
                this.Cursor = Cursors.WaitCursor;
                // Setting MdiParent before Show places the voucher inside this frame's client area
                // rather than as a separate top-level window.
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                // The child is sized from the frame's outer size, and checked raises
                // OverflowException if the subtraction overflows. For a frame 1024 by 768 the
                // voucher gets 949 by 643, leaving room for the frame's borders, menu and strip.
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                // StartPosition is applied when the form is shown, so it is set before Show.
                // Setting it after the window appears would not move it.
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The caption is written after Show, so anything that runs during Show, such as a
                // first Load, still sees the caption left from before.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Service Register";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                // This branch neither sets MdiParent nor sizes the form. The window keeps any
                // MdiParent it already had, or is top-level if it never got one, and maximizing
                // overrides the position and size.
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Service Register";
                this.Cursor = Cursors.Default;
            }
        }
        /// <summary>
        /// Same gate and layout as the Service Register handler; only the caption "POS" differs,
        /// and that caption is the only thing telling the shared window which voucher it is.
        /// </summary>
        private void POSToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // When the tender setting demands it and no shift is entered, POS is blocked by the Z
            // report dialog, like every other MainTransaction2 voucher here.
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                // The frame is the parent on every call through this branch, so reopening after a
                // close keeps the voucher inside the frame.
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The text must match exactly what the voucher form expects, since the caption is
                // the only value passed to it.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "POS";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                // Maximized mode skips the width, height and start position steps entirely.
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "POS";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens the shared MainTransaction2 window as a Sales Return, using the same gate as the
        /// other vouchers.
        /// </summary>
        private void SalesReturnToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                // The check is on the window, not the voucher type, so even a Sales Return already
                // open is refused rather than brought forward.
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                // Width and height are recomputed on each open, so resizing the frame between
                // opens changes the next voucher's size but not an open one.
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // Setting the caption is the last step before the cursor reset; if Show throws,
                // the caption is left unchanged.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Return";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Return";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Local Purchase voucher; the flow matches the sales handlers
        /// above.
        /// </summary>
        private void LocalPurchaseToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The Z report gate applies to purchase vouchers as well as sales ones, so a missing
            // shift blocks purchasing too.
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                // As a worked case, a frame 1280 wide and 1024 high yields a 1205 by 899 voucher.
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Local Purchase";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                // Nothing restores the window state afterwards, so the shared instance stays
                // maximized until changed elsewhere.
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Local Purchase";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Purchase Return; identical to the other MainTransaction2
        /// handlers except for the caption.
        /// </summary>
        private void PurchaseReturnToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                // The refusal leaves the visible voucher untouched, so unsaved work in it is not
                // lost.
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                // Centering is relative to the screen, not to the frame, even though the window is
                // an MDI child.
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The caption string must be spelled exactly as the voucher form compares it.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Return";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Return";
                this.Cursor = Cursors.Default;
            }
        }

        private void ReceiptToolStripMenuItem_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Opens Journalfrm3 as a Journal voucher. Unlike the MainTransaction2 handlers, there is
        /// no tender or shift gate and no Uinterface layout choice.
        /// </summary>
        private void JournalToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Only Journalfrm3 is checked, so a Journal can open while a MainTransaction2 voucher
            // is already visible.
            if (DordaFen.My.MyProject.Forms.Journalfrm3.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                // No width, height or start position is set, so the form opens at whatever size
                // and placement it already has.
                DordaFen.My.MyProject.Forms.Journalfrm3.MdiParent = this;
                DordaFen.My.MyProject.Forms.Journalfrm3.Show();
                // The caption is set after Show, as in the other handlers, so logic run during
                // Show sees the earlier caption.
                DordaFen.My.MyProject.Forms.Journalfrm3.TittleHead.Text = "Journal";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens Journalfrm3 as a Contra voucher. It shares the single Journalfrm3 instance with
        /// the Journal handler, so only one of the two can be open at a time.
        /// </summary>
        private void ContraToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // An open Journal blocks Contra as well, because both use the same window.
            if (DordaFen.My.MyProject.Forms.Journalfrm3.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.Journalfrm3.MdiParent = this;
                DordaFen.My.MyProject.Forms.Journalfrm3.Show();
                DordaFen.My.MyProject.Forms.Journalfrm3.TittleHead.Text = "Contra";
                // Only Contra writes TransaMade; the Journal handler never sets it, so a Journal
                // opened on an instance that still holds "ContraCash" keeps that value.
                DordaFen.My.MyProject.Forms.Journalfrm3.TransaMade.Text = "ContraCash";
                this.Cursor = Cursors.Default;
            }
        }

        private void OpeningBalanceToolStripMenuItem_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Opens MainTransaction2 as a Quotation under the same gate as the transaction vouchers.
        /// </summary>
        private void QuotationToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // A Quotation is blocked by the Z report check in the same way as a POS sale.
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                // Sets the frame as the MDI parent before sizing and showing, the same order as
                // the other handlers.
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // "Quotation" is the only value that separates this handler from the other
                // MainTransaction2 handlers.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Quotation";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Quotation";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Delivery Note; the flow is the shared gate followed by one
        /// of the two layouts.
        /// </summary>
        private void DeliveryNoteToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                // Any open voucher, of whatever type, blocks the Delivery Note.
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The caption selects Delivery Note behaviour in the shared window.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Receipt Note, mirroring the Delivery Note handler.
        /// </summary>
        private void ReceiptNoteToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                // The 75 and 125 pixel margins are the same in every copy and must stay in step if
                // changed.
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // Caption written after Show; the window is already visible with its previous
                // caption for that moment.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Receipt Note";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Receipt Note";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Job Card under the common gate.
        /// </summary>
        private void JobCardToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The shift and tender check runs first, before the open-window check, so the Z report
            // can appear even while a voucher is open.
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The Job Card caption is applied to the shared window only after Show returns.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Sales Order; only the caption differs from the other
        /// handlers.
        /// </summary>
        private void SalesOrderToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The caption must match what the voucher form looks for.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Order";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Order";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as a Purchase Order with the same gate and layout choice.
        /// </summary>
        private void PurchaseOrderToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // The Purchase Order caption is written last, so the window shows its previous
                // caption until Show returns.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Order";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Order";
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// Opens MainTransaction2 as an Opening Stock voucher. Even this entry goes through the Z
        /// report gate, so it cannot open while the tender setting is "Allow" and no shift is
        /// entered.
        /// </summary>
        private void OpeningStockToolStripMenuItem_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(ShiftTXT.Text, "", false) == 0 & !DordaFen.My.MyProject.Forms.ZReportPOS.Visible)
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            else if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly);
            }
            else if (Operators.CompareString(Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(Uinterface.Text, "", false) == 0)
            {
                this.Cursor = Cursors.WaitCursor;
                DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = this;
                DordaFen.My.MyProject.Forms.MainTransaction2.Width = checked(this.Width - 75);
                DordaFen.My.MyProject.Forms.MainTransaction2.Height = checked(this.Height - 125);
                DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                // Opening Stock reuses the same window and caption mechanism as the trading
                // vouchers.
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Opening Stock";
                this.Cursor = Cursors.Default;
            }
            else
            {
                this.Cursor = Cursors.WaitCursor;
                // As in every maximized branch, the MDI parent and size from an earlier open are
                // left as they were.
                DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Opening Stock";
                this.Cursor = Cursors.Default;
            }
        }
    }
}
