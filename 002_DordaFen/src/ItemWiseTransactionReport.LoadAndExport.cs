/*
 * Runs the item-wise transaction report form: loading data, deferred setup and exporting the grid
 * to Excel. On load, four table adapters take their connection string from a text box on Form1 and
 * fill their dataset tables, template names are listed from a folder, and one decimal format from
 * the main frame is applied to fixed grid columns. Timer1 copies branch, voucher and condition
 * state from other forms and reads a saved template name, then turns itself off and may start
 * Timer2. The export copies the visible grid columns into one array, writes it to a hidden Excel
 * workbook and then releases the COM objects.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.Office.Interop.Excel;
using Microsoft.VisualBasic.CompilerServices;
using _Application = Microsoft.Office.Interop.Excel._Application;
using Application = Microsoft.Office.Interop.Excel.Application;
using FillError = System.Data.FillErrorEventArgs;
using Label = System.Windows.Forms.Label;
using Timer = System.Windows.Forms.Timer;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ItemWiseTransactionReport : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Builds an array with a header row followed by the data rows, using only visible columns,
        /// and writes it to Excel in a single assignment. For example, 3 grid rows with columns 0,
        /// 2 and 5 visible give a 4x3 array written to A1:C4. The workbook is closed and Excel
        /// quits in finally, whether or not the user saved.
        /// </summary>
        public void ExportVisibleColumnsToExcel(DataGridView dgv)
        {
            // These three calls sit outside the try, so a failure to start Excel or add a workbook
            // escapes to the caller instead of reaching the message box below.
            var xlApp = new Application();
            Workbook xlWorkbook = xlApp.Workbooks.Add(System.Reflection.Missing.Value);
            Worksheet xlWorksheet = (Worksheet)xlWorkbook.Sheets[1];

            try
            {
                xlApp.Visible = false;

                // 1. ✅ Get only visible column indices
                var visibleColumns = new List<int>();
                // Indexes are positions in dgv.Columns, not display order, so output column i
                // comes from grid column visibleColumns[i].
                for (int col = 0; col < dgv.Columns.Count; col++)
                {
                    if (dgv.Columns[col].Visible)
                        visibleColumns.Add(col);
                }

                // Rows.Count includes the grid's new-row placeholder when AllowUserToAddRows is
                // on, and that row would be exported as empty strings.
                int rowCount = dgv.Rows.Count;
                int colCount = visibleColumns.Count;

                // Row 0 holds the headers, hence rowCount + 1 rows; colCount + 1 - 1 is just
                // colCount, with zero-based indexes.
                object[,] visibleData = new object[rowCount + 1, colCount + 1 - 1];

                // 2. ✅ Write visible headers
                for (int i = 0; i < visibleColumns.Count; i++)
                {
                    visibleData[0, i] = dgv.Columns[visibleColumns[i]].HeaderText;
                }

                // 3. ✅ Write visible rows
                for (int row = 0; row < rowCount; row++)
                {
                    for (int i = 0; i < visibleColumns.Count; i++)
                    {
                        // A null cell value becomes an empty string, and every cell is passed to
                        // Excel as a string.
                        visibleData[row + 1, i] = dgv.Rows[row].Cells[visibleColumns[i]].Value?.ToString() ?? "";
                    }
                }

                // 4. ✅ Write to Excel
                Microsoft.Office.Interop.Excel.Range writeRange = xlWorksheet.get_Range(
                    (Microsoft.Office.Interop.Excel.Range)xlWorksheet.Cells[1, 1],
                    (Microsoft.Office.Interop.Excel.Range)xlWorksheet.Cells[rowCount + 1, visibleColumns.Count]);

                // The target range runs from A1 to row rowCount + 1 and column colCount, which
                // matches the array bounds. Assigning it in one call avoids a separate COM call
                // for each cell.
                writeRange.Value2 = visibleData;

                // AutoFit runs after the data is written, so column widths follow the content.
                xlWorksheet.Columns.AutoFit();

                // 5. Save file
                SaveFileDialog saveFileDialog = new SaveFileDialog();
                saveFileDialog.Filter = "Excel Files (*.xlsx)|*.xlsx";
                saveFileDialog.FileName = "Report.xlsx";

                // If the dialog is cancelled, nothing is saved and the workbook is discarded in
                // finally.
                if (saveFileDialog.ShowDialog() == DialogResult.OK)
                {
                    xlWorkbook.SaveAs(saveFileDialog.FileName);
                    MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information);
                }
            }
            catch (Exception ex)
            {
                // Any COM or file error from filling or saving is shown here and not rethrown.
                MessageBox.Show("Error: " + ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            finally
            {
                // Close(false) drops unsaved changes. Objects are released child first: worksheet,
                // then workbook, then application.
                xlWorkbook.Close(false);
                xlApp.Quit();
                ReleaseObject(xlWorksheet);
                ReleaseObject(xlWorkbook);
                ReleaseObject(xlApp);
            }
        }

        /// <summary>
        /// Decrements the COM wrapper's reference count. Setting obj to null changes only the
        /// parameter, not the caller's variable. GC.Collect runs in finally on every call, so each
        /// export forces three collections.
        /// </summary>
        private void ReleaseObject(object obj)
        {
            try
            {
                Marshal.ReleaseComObject(obj);
                obj = null;
            }
            catch (Exception ex)
            {
                obj = null;
            }
            finally
            {
                GC.Collect();
            }
        }

        /// <summary>
        /// Each adapter's connection string is set before its Fill, because Fill uses that
        /// connection. These fills sit outside the try, so a database error escapes Load.
        /// </summary>
        private void ItemWiseTransactionReport_Load(object sender, EventArgs e)
        {
            this.CLTraItmRptTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.CLTraItmRptTableAdapter.Fill(this.DordaFenDBDataSet.CLTraItmRpt);
            this.SectionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.SectionsTBLTableAdapter.Fill(this.DordaFenDBDataSet.SectionsTBL);
            this.BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.BranchHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.BranchHeadTbl);
            this.VoucherSettingTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            this.VoucherSettingTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherSettingTBL);
            try
            {
                // The list is cleared first, so loading again does not duplicate template names.
                pvtemplatescmb.Items.Clear();
                // The path is relative to the current working directory, not the executable
                // folder. A missing folder throws, and the catch still applies the column formats.
                var folder = Environment.CurrentDirectory + @"\Templates\Reports\MainItem";

                var files = System.IO.Directory.GetFiles(folder);
                foreach (var file in files)
                    pvtemplatescmb.Items.Add(System.IO.Path.GetFileNameWithoutExtension(file));
                {
                    // The foreach body is only the Add statement, so this braced block runs once
                    // after the loop, not once per file.
                    var withBlock = TransactionsTBLDataGridView;
                    // The main frame's text is used as a .NET format string for columns 27–46 and
                    // 49–52; columns 47 and 48 keep their own format. For example, "N2" would show
                    // 1234.5 as 1,234.50.
                    var Decim = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                    withBlock.Columns[27].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[28].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[29].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[30].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[31].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[32].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[33].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[34].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[35].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[36].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[37].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[38].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[39].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[40].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[41].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[42].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[43].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[44].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[45].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[46].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[49].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[50].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[51].DefaultCellStyle.Format = Decim;
                    withBlock.Columns[52].DefaultCellStyle.Format = Decim;
                }
            }
            catch (Exception ex)
            {
                // Repeats the formatting so that a template-folder error does not leave the
                // columns unformatted. An index error raised in the try would happen again here
                // and escape.
                string Decim = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                {
                    var withBlock1 = TransactionsTBLDataGridView;
                    withBlock1.Columns[27].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[28].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[29].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[30].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[31].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[32].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[33].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[34].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[35].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[36].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[37].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[38].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[39].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[40].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[41].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[42].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[43].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[44].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[45].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[46].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[49].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[50].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[51].DefaultCellStyle.Format = Decim;
                    withBlock1.Columns[52].DefaultCellStyle.Format = Decim;
                }
            }
        }

        private void FillByDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // The two tool-strip texts are passed straight to the adapter as the range bounds;
                // any failure is only shown in a message box.
                TransactionsTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
            finally
            {
            }
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            // The combo box mirrors the main frame's branch label. It and the all-branch checkbox
            // are usable only while that label is enabled, and the checkbox is unchecked either
            // way.
            ComboBox1.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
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
            ConditionCmb.Text = "Default Report";
            // Same visibility rule as VoucherCmb_SelectedIndexChanged, applied here because the
            // text is set in code.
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
                var pth = My.MyProject.Application.Info.DirectoryPath;
                // Only the first line of this file in the application folder is read, as the saved
                // template name. An empty file gives null, which leaves the combo box unchanged.
                string filename = pth + @"\TransactionItmRpt.dll";
                System.IO.StreamReader sr = My.MyProject.Computer.FileSystem.OpenTextFileReader(filename);
                string data = sr.ReadLine();
                string pvtmp = data;
                if (!string.IsNullOrEmpty(pvtmp))
                    pvtemplatescmb.Text = pvtmp;
                sr.Close();
                ConditionCmb.Text = My.MyProject.Forms.TransactionReportSelector.itemselecttxt.Text;
                this.Text = VoucherCmb.Text + " Report Item Wise";
                // Timer2 is started only when no template name was restored.
                if (string.IsNullOrEmpty(pvtemplatescmb.Text))
                    Timer2.Enabled = true;
                // Turning the timer off after one pass through either the try or the catch makes
                // this a one-time deferred setup.
                Timer1.Enabled = false;
            }
            catch (Exception ex)
            {
                // Repeats the end of the try so that a missing or unreadable file still finishes
                // the setup.
                ConditionCmb.Text = My.MyProject.Forms.TransactionReportSelector.itemselecttxt.Text;
                this.Text = VoucherCmb.Text + " Report Item Wise";
                if (string.IsNullOrEmpty(pvtemplatescmb.Text))
                    Timer2.Enabled = true;
                Timer1.Enabled = false;
            }
            finally
            {
            }
        }

        /// <summary>
        /// Shows Button12 and ComboBox4 only for the "Stock Transfer" voucher type.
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
