/*
 * Sets up a bill-wise transaction report form by loading three tables into the form's dataset with
 * the connection string from Form1, listing report template names from a
 * Templates\Reports\MainBill folder, and applying the main window's number format to the grid's
 * amount columns. Timer1 then copies branch, voucher type and report condition from other open
 * forms and reads a template name from the first line of TransactionBillRpt.dll in the application
 * directory. Timer1 then turns itself off, and it enables Timer2 when no template name has been
 * set. The Stock Transfer controls are shown or hidden from the voucher text, both on that tick
 * and when the voucher selection changes.
 */
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.IO;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace DordaFen
{
    public partial class BillWiseTransactionReport
    {

        /// <summary>
        /// Releases a COM reference with Marshal.ReleaseComObject and swallows any exception,
        /// recording it through ProjectData only to clear it again. GC.Collect runs in the finally
        /// block on every call, whether or not the release succeeded. Assigning null to obj changes
        /// only this method's parameter, not the caller's variable.
        /// </summary>
        private void ReleaseObject(object obj)
        {
            try
            {
                Marshal.ReleaseComObject(RuntimeHelpers.GetObjectValue(obj));
                obj = null;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                obj = null;
                ProjectData.ClearProjectError();
            }
            finally
            {
                GC.Collect();
            }
        }

        private void ItemWiseTransactionReport_Load(object sender, EventArgs e)
        {
            // Each adapter's connection string is set before its Fill, because Fill uses that
            // connection, so the three loads read whatever database Form1's DTConText currently
            // names.
            CLTraSingleRptTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            CLTraSingleRptTableAdapter.Fill(DordaFenDBDataSet.CLTraSingleRpt);
            BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            BranchHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.BranchHeadTbl);
            VoucherSettingTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            VoucherSettingTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherSettingTBL);

            try
            {
                pvtemplatescmb.Items.Clear();
                // The path is built from Environment.CurrentDirectory, the process working
                // directory, whereas Timer1 builds its file path from the application's install
                // directory, so the two can point to different places.
                var creditFolder = Environment.CurrentDirectory + "\\Templates\\Reports\\MainBill";
                // If the folder does not exist this throws. Control then skips the column
                // formatting below and goes to the catch block, which repeats it.
                string[] creditFiles = Directory.GetFiles(@creditFolder);

                foreach (var creditFile in creditFiles)
                {
                    // Only base names are listed, so two files differing only in extension show up
                    // as two identical entries.
                    pvtemplatescmb.Items.Add(Path.GetFileNameWithoutExtension(creditFile));
                }
                // All listed columns share one .NET format string taken from the main window's
                // decimal-places box. Columns are picked by position (12 to 19, 22, 24, 26, 29,
                // 30, 33 to 36), so adding or reordering grid columns changes which ones get
                // formatted.
                this.TransactionSingleTBLDataGridView.Columns[12].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[13].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[14].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[15].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[16].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[17].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[18].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[19].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[22].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[24].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[26].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[29].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[30].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[33].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[34].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[35].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[36].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;




            }


            catch (Exception ex)
            {
                // Repeats the formatting from the try block so the grid columns are formatted even
                // when the template folder could not be read.
                ProjectData.SetProjectError(ex);
                this.TransactionSingleTBLDataGridView.Columns[12].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[13].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[14].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[15].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[16].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[17].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[18].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[19].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[22].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[24].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[26].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[29].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[30].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[33].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[34].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[35].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                this.TransactionSingleTBLDataGridView.Columns[36].DefaultCellStyle.Format = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;

                ProjectData.ClearProjectError();
            }

        }

        /// <summary>
        /// Runs once per enabling, because both branches below end by disabling Timer1.
        /// </summary>
        private void Timer1_Tick(object sender, EventArgs e)
        {
            ComboBox1.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;

            // The branch combo is editable only while the main window's branch label is enabled.
            // The all-branch checkbox is unchecked on every tick and is shown only in that case.
            if (My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled == true)
            {
                ComboBox1.Enabled = true;
                allbranchcheck.Checked = false;
                allbranchcheck.Visible = true;
            }
            else
            {
                ComboBox1.Enabled = false;
                allbranchcheck.Checked = false;
                allbranchcheck.Visible = false;
            }


            VoucherCmb.Text = My.MyProject.Forms.TransactionReportSelector.Label1.Text;
            // Placeholder value; both the success and failure paths below replace it with the
            // selector's billwiseselectiontxt text.
            ConditionCmb.Text = "Default Report";


            // Same visibility rule as VoucherCmb_SelectedIndexChanged, applied here directly after
            // the voucher text is copied from the selector.
            if (VoucherCmb.Text == "Stock Transfer")
            {
                Button12.Visible = true;
                ComboBox4.Visible = true;
            }
            else
            {
                Button12.Visible = false;
                ComboBox4.Visible = false;
            }


            try
            {
                string folderPath = My.MyProject.Application.Info.DirectoryPath;
                string filePath = folderPath + "\\TransactionBillRpt.dll";
                    // The file is read as plain text and only its first line is used. If the file
                    // is missing or unreadable, the catch block runs the same closing steps.
                    StreamReader stxtemplates = My.MyProject.Computer.FileSystem.OpenTextFileReader(filePath);
                string readtemplates = stxtemplates.ReadLine();
                    string readstager = readtemplates;
                // An empty first line, or null from an empty file, leaves any template text
                // already in the combo unchanged.
                if (!string.IsNullOrEmpty(readstager))
                {
                    pvtemplatescmb.Text = readstager;
                }

                stxtemplates.Close();


                
                ConditionCmb.Text = My.MyProject.Forms.TransactionReportSelector.billwiseselectiontxt.Text;
                this.Text = VoucherCmb.Text + " Report Bill Wise";

                // Without braces this if covers only the Timer2 line, so Timer1 is disabled
                // whatever the template text is. For example, an empty combo turns Timer2 on and
                // Timer1 off, while a filled one turns only Timer1 off.
                if (pvtemplatescmb.Text == "")


                    Timer2.Enabled = true;
                Timer1.Enabled = false;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                
                // Mirrors the success path so the condition and window title are set even when the
                // template file cannot be read.
                ConditionCmb.Text = My.MyProject.Forms.TransactionReportSelector.billwiseselectiontxt.Text;
                this.Text = VoucherCmb.Text + " Report Bill Wise";

                
                // As on the success path, only Timer2.Enabled depends on this check, and Timer1 is
                // switched off unconditionally.
                if (pvtemplatescmb.Text == "")
                    
                    Timer2.Enabled = true;
                Timer1.Enabled = false;
                ProjectData.ClearProjectError();
            }

        }

        /// <summary>
        /// Shows Button12 and ComboBox4 only when the voucher text is exactly Stock Transfer,
        /// matching the rule applied on the Timer1 tick.
        /// </summary>
        private void VoucherCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (VoucherCmb.Text == "Stock Transfer")
            {
                Button12.Visible = true;
                ComboBox4.Visible = true;
            }
            else
            {
                Button12.Visible = false;
                ComboBox4.Visible = false;
            }

        }
    }
}
