/*
 * Saves the form's voucher print settings, fills in page-size presets, and restricts the
 * print-settings dialog to users whose role label reads "Admin". Two timers each run one handler
 * once and then switch themselves off. The report shown in ReportViewer1 is rendered to a PDF
 * under the application folder, and WhatsApp is then opened with a prefilled message. The PDF path
 * is copied to the clipboard so the user can attach the file by hand.
 */
using System;
using System.IO;
using System.IO.Compression;
using System.Security.Cryptography;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class JournalPrintFrm : System.Windows.Forms.Form
    {
        private void savebttn_Click(object sender, System.EventArgs e)
        {
            // Validate commits pending control edits before EndEdit pushes them into the dataset;
            // the adapter then writes the dataset to the database, so reordering these steps could
            // drop the last edit.
            Validate();
            VoucherSettingTBLBindingSource.EndEdit();
            VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
            Button3_Click(sender, e);
        }

        private void PageSizeTemplateComboBox_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            // The comparisons are exact and case-sensitive. Sizes are in inches, and text matching
            // no preset leaves both boxes as they were.
            if (Operators.CompareString(PageSizeTemplateComboBox.Text, "A4", false) == 0)
            {
                PrintWidthTextBox.Text = "8.27";
                PrintHeightTextBox.Text = "11.69";
            }

            if (Operators.CompareString(PageSizeTemplateComboBox.Text, "Letter", false) == 0)
            {
                PrintWidthTextBox.Text = "8.5";
                PrintHeightTextBox.Text = "11";
            }

            if (Operators.CompareString(PageSizeTemplateComboBox.Text, "A5", false) == 0)
            {
                PrintWidthTextBox.Text = "8.27";
                PrintHeightTextBox.Text = "5.83";
            }

            if (Operators.CompareString(PageSizeTemplateComboBox.Text, "ThermalRoll", false) == 0)
            {
                // The thermal roll preset uses a 3-inch width with the same 11-inch height as
                // Letter.
                PrintWidthTextBox.Text = "3";
                PrintHeightTextBox.Text = "11";
            }
        }

        private void PageSize_CheckedChanged(object sender, System.EventArgs e)
        {
            // The settings panel is shown at 150 pixels tall when checked and collapsed to a
            // 5-pixel strip otherwise.
            if (PageSize.Checked)
                Panel8.Height = 150;
            else
            {
                Panel8.Height = 5;
            }
        }

        private void Button1_Click(object sender, System.EventArgs e)
        {
            // The role is read from the main form's label text, so only the exact string "Admin"
            // opens the dialog.
            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text, "Admin", false) == 0)
                My.MyProject.Forms.TransactionsPrintSettings.ShowDialog();
            else
            {
                Interaction.MsgBox("Admin Only", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
            }
        }

        private void RefreshTimer_Tick(object sender, System.EventArgs e)
        {
            // Runs the load handler once and then disables the timer, so each enabling of the
            // timer gives a single reload.
            JournalPrintFrm_Load(e, e);
            RefreshTimer.Enabled = false;
        }

        private void PageSizeSettingToolStripMenuItem_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.INVPrintSettingsFrm.ShowDialog();
        }

        private void EditContentsToolStripMenuItem_Click(object sender, System.EventArgs e)
        {
            // Uses the same admin check and dialog as Button1_Click.
            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text, "Admin", false) == 0)
                My.MyProject.Forms.TransactionsPrintSettings.ShowDialog();
            else
            {
                Interaction.MsgBox("Admin Only", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
            }
        }

        private void previewtimer_Tick(object sender, System.EventArgs e)
        {
            // Performs one save through savebttn_Click, then stops the timer so it fires only
            // once.
            savebttn_Click(sender, e);
            previewtimer.Enabled = false;
        }

        // ReportViewer'ın Render metoduyla rapor içeriğini PDF verisine dönüştür
        private void ExportReportToPDF(Microsoft.Reporting.WinForms.ReportViewer reportViewer, string outputPath)
        {
            try
            {
                Microsoft.Reporting.WinForms.Warning[] warnings = null;
                string[] streamIds = null;
                string mimeType = "";
                string encoding = "";
                string extension = "pdf";

                // Renders the local report to PDF with no device info; the out parameters replace
                // their initial values.
                byte[] pdfBytes = reportViewer.LocalReport.Render(
                    "PDF",
                    null,
                    out mimeType,
                    out encoding,
                    out extension,
                    out streamIds,
                    out warnings
                );

                // Any existing file at the path is overwritten.
                File.WriteAllBytes(outputPath, pdfBytes);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception exception2 = ex;
                Interaction.MsgBox(exception2.Message, MsgBoxStyle.Critical, "PDF");
                ProjectData.ClearProjectError();
                // After showing the error, the exception is rethrown so that the caller can
                // abandon its remaining steps.
                throw;
            }
        }

        private void OpenWhatsAppWithFile(string savePath)
        {
            try
            {
                Clipboard.SetText(savePath);
                var _webBrowser = new WebBrowser();
                string phoneNumber = "973";
                string message = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience.";

                // Only spaces are replaced, with '+'; other characters in the message are placed
                // in the URL unencoded.
                _webBrowser.Navigate($"whatsapp://send?phone={phoneNumber}&text=" + message.Replace(" ", "+") + "");
            }
            catch (Exception ex)
            {
                // Failures here are swallowed without any message to the user.
                ProjectData.SetProjectError(ex);
                Exception exception = ex;
                ProjectData.ClearProjectError();
            }
        }

        private void SentWhatsAppLink_LinkClicked(object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
            // Output goes to Documents\Rebate Analysis under the startup folder, and both levels
            // are created if they are missing.
            string startupPath = Application.StartupPath;

            string folderPath = "Documents";
            var fullPath = Path.Combine(startupPath, folderPath);
            if (!Directory.Exists(fullPath)) Directory.CreateDirectory(fullPath);

            string folderPath2 = "Rebate Analysis";
            var fullPath2 = Path.Combine(fullPath, folderPath2);
            if (!Directory.Exists(fullPath2)) Directory.CreateDirectory(fullPath2);

            if (Environment.Is64BitOperatingSystem)
            {
                string vcName = VcNameTxt.Text;
                string vcIndex = VcNoTxt.Text;

                // For example, a name of "Sales" with number "12" gives "Sales 12.pdf".
                string fileName = vcName + " " + vcIndex + ".pdf";
                string savePath = Path.Combine(fullPath2, fileName);

                // Raporu PDF olarak kaydet
                try
                {
                    ExportReportToPDF(ReportViewer1, savePath);
                }
                catch (Exception)
                {
                    // The export has already shown the error, so this returns without opening
                    // WhatsApp.
                    return;
                }

                // WhatsApp'ı aç ve dosya bilgisini kullanıcıya bildir
                OpenWhatsAppWithFile(savePath);
            }
            else
            {
                Interaction.MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported");
            }
        }
    }
}
