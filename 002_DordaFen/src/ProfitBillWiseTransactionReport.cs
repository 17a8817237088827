/*
 * Drives a Windows Forms report that shows sale profit rows per bill in a grid and can export that
 * grid to Excel. On load, three table adapters take their connection string from the DTConText
 * text box on Form1 and fill their tables. The template combo box is then filled from file names
 * in a templates folder, and a fixed set of grid columns gets the decimal format from the main
 * window. A timer tick copies branch and voucher state from other open forms, restores a
 * remembered template name from a text file, sets a sales filter and the title, and then disables
 * itself. The export writes only visible columns through Office interop and then releases the COM
 * objects.
 */
using System;
using System.IO;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.Reflection;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;
using DordaFen;
using DordaFen.My;
using Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6;
using Microsoft.Office.Interop;


namespace DordaFen
{
    public partial class ProfitBillWiseTransactionReport : Form
    {
        /// <summary>
        /// Builds the whole sheet in memory as a 2D object array, with headers in row 0 and one row
        /// per grid row, then writes it to Excel in a single Value2 assignment rather than cell by
        /// cell.
        /// </summary>
        public void ExportVisibleColumnsToExcel(DataGridView dgv)
        {
            // These three objects are created before the try, so a failure starting Excel reaches
            // the caller without the error message box, while the finally block can count on all
            // three being assigned.
            Microsoft.Office.Interop.Excel.Application excelApp = new Microsoft.Office.Interop.Excel.Application();
            Microsoft.Office.Interop.Excel.Workbook excelWorkbook = excelApp.Workbooks.Add(System.Reflection.Missing.Value);
            Microsoft.Office.Interop.Excel.Worksheet excelWorksheet = (Microsoft.Office.Interop.Excel.Worksheet)excelWorkbook.Sheets[1];

            try
            {
                // Hide Excel App
                excelApp.Visible = false;

                // Collect visible columns
                List<int> visibleColumnIndices = new List<int>();
                // Columns are taken in collection index order, so the sheet follows Columns[i]
                // order, not the on-screen DisplayIndex order.
                for (int i = 0; i < dgv.Columns.Count; i++)
                {
                    if (dgv.Columns[i].Visible)
                    {
                        visibleColumnIndices.Add(i);
                    }
                }

                // Get rows and visible columns count
                int rowCount = dgv.Rows.Count;
                // The array below is colCount wide (colCount - 1 + 1), with one extra row for
                // headers; 10 grid rows and 4 visible columns give an 11 by 4 array.
                int colCount = visibleColumnIndices.Count;

                // Dimensions one more for header
                object[,] dataArray = new object[rowCount + 1, colCount - 1 + 1];

                // Set header row
                for (int i = 0; i <= visibleColumnIndices.Count - 1; i++)
                {
                    // visibleColumnIndices maps a sheet column back to its grid column.
                    dataArray[0, i] = dgv.Columns[visibleColumnIndices[i]].HeaderText;
                }

                // Set data rows
                for (int row = 0; row <= rowCount - 1; row++)
                {
                    for (int col = 0; col <= visibleColumnIndices.Count - 1; col++)
                    {
                        object value = dgv.Rows[row].Cells[visibleColumnIndices[col]].Value;
                        // Null cells become empty strings and every other value is written as its
                        // ToString text, so Excel gets text, and the grid's
                        // DefaultCellStyle.Format is not applied.
                        dataArray[row + 1, col] = value != null ? value.ToString() : "";
                    }
                }

                // Define Excel range
                Microsoft.Office.Interop.Excel.Range startCell = (Microsoft.Office.Interop.Excel.Range)excelWorksheet.Cells[1, 1];
                // Excel cells are 1-based, so array [0,0] lands in A1; for an 11 by 4 array the
                // end cell is Cells[11,4], which is D11, and the range matches the array exactly.
                Microsoft.Office.Interop.Excel.Range endCell = (Microsoft.Office.Interop.Excel.Range)excelWorksheet.Cells[rowCount + 1, colCount];
                Microsoft.Office.Interop.Excel.Range rangeData = excelWorksheet.Range[startCell, endCell];

                // Write to Excel
                rangeData.Value2 = dataArray;
                // AutoFit runs after the write so column widths follow the written text.
                excelWorksheet.Columns.AutoFit();

                // Save dialog
                SaveFileDialog saveDialog = new SaveFileDialog();
                saveDialog.Filter = "Excel Files (*.xlsx)|*.xlsx";
                saveDialog.FileName = "Report.xlsx";

                // Cancelling the dialog skips the save and the message, and the finally block
                // still closes the workbook.
                if (saveDialog.ShowDialog() == DialogResult.OK)
                {
                    // Only the file name and xlNoChange are passed; Missing.Value lets Excel use
                    // its defaults for the other SaveAs arguments.
                    excelWorkbook.SaveAs(saveDialog.FileName, Missing.Value, Missing.Value,
                        Missing.Value, Missing.Value, Missing.Value,
                        Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Missing.Value,
                        Missing.Value, Missing.Value, Missing.Value, Missing.Value);

                    MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information);
                }
            }
            catch (Exception ex)
            {
                // Errors from the build, write or save are shown to the user and not rethrown.
                MessageBox.Show("Error: " + ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            finally
            {
                // Clean up
                excelWorkbook.Close(false);
                // Close(false) drops unsaved changes, then Quit ends the hidden Excel process; the
                // releases go child first: worksheet, workbook, application.
                excelApp.Quit();
                ReleaseObject(excelWorksheet);
                ReleaseObject(excelWorkbook);
                ReleaseObject(excelApp);
            }
        }

        /// <summary>
        /// Lowers the runtime-callable wrapper count for one COM object; setting obj to null only
        /// clears the local parameter.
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
                // Runs on every call whether or not the release threw, so a single export forces
                // three collections.
                GC.Collect();
            }
        }
        private void ItemWiseTransactionReport_Load(object sender, EventArgs e)
        {
            // All three adapters read the same connection string from Form1, so Form1 must already
            // be created when this form loads.
            CLTraSingleRptTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.CLTraSingleRptTableAdapter.Fill(this.DordaFenDBDataSet.CLTraSingleRpt);
            BranchHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.BranchHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.BranchHeadTbl);
            VoucherSettingTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.VoucherSettingTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherSettingTBL);
            // Resets the Visual Basic Err state before the template scan.
            ProjectData.ClearProjectError();
            try
            {
                pvtemplatescmb.Items.Clear();
                // The path is built from the current directory, unlike the timer, which uses the
                // application directory.
                string mypath = Environment.CurrentDirectory + @"\Templates\Reports\SaleProfitBill";

                // If the folder is missing, GetFiles throws and the catch block below still
                // applies the column formats.
                var pvfiles = System.IO.Directory.GetFiles(mypath);
                foreach (var p in pvfiles)
                {
                    var pv = System.IO.Path.GetFileNameWithoutExtension(p);
                    pvtemplatescmb.Items.Add(pv);
                }

                // The main window's text is used as a .NET format string; columns are chosen by
                // position, so reordering grid columns changes which ones get it.
                string decpoint = DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;

                TransactionSingleTBLDataGridView.Columns[12].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[13].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[14].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[15].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[16].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[17].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[18].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[19].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[22].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[24].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[26].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[29].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[30].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[33].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[34].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[35].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[36].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[40].DefaultCellStyle.Format = decpoint;
            }
            catch
            {
                // Repeats the format assignments so a missing template folder does not leave the
                // columns unformatted.
                string decpoint = DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;

                TransactionSingleTBLDataGridView.Columns[12].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[13].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[14].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[15].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[16].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[17].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[18].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[19].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[22].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[24].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[26].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[29].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[30].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[33].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[34].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[35].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[36].DefaultCellStyle.Format = decpoint;
                TransactionSingleTBLDataGridView.Columns[40].DefaultCellStyle.Format = decpoint;
                ProjectData.ClearProjectError();
            }
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            // The branch combo mirrors the main window's branch label, and its Enabled state
            // decides whether the all-branches check box is shown; it is always left unchecked.
            ComboBox1.Text = DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
            if (DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled == true)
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
            // The voucher type comes from a label on TransactionReportSelector; the Stock Transfer
            // check uses the same case-sensitive comparison as VoucherCmb_SelectedIndexChanged.
            VoucherCmb.Text = DordaFen.My.MyProject.Forms.TransactionReportSelector.Label1.Text;
            ConditionCmb.Text = "Default Report";
            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
            {
                Button12.Visible = true;
                ComboBox4.Visible = true;
            }
            else
            {
                Button12.Visible = false;
                ComboBox4.Visible = false;
            }
            ProjectData.ClearProjectError();
            try
            {
                // Reads a text file named SaleProfitBill.dll from the application directory; its
                // first line is taken as the remembered template name.
                var mypath = DordaFen.My.MyProject.Application.Info.DirectoryPath;
                var pvpath = mypath + @"\SaleProfitBill.dll";
                var reader = DordaFen.My.MyProject.Computer.FileSystem.OpenTextFileReader(pvpath);
                var pva = reader.ReadLine();
                var pv = pva;
                // CompareString treats a null ReadLine result as empty, so an empty file leaves
                // the combo text unchanged.
                if (Operators.CompareString(pv, "", false) != 0)
                {
                    pvtemplatescmb.Text = pv;
                }
                reader.Close();

                // Limits the voucher settings binding to rows whose VoucherType is Sales.
                VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'";
                this.Text = VoucherCmb.Text + " Profit Analysis";
                // When no template name was restored, Timer2 is started.
                var pvbol = Operators.CompareString(pvtemplatescmb.Text, "", false) == 0;
                if (pvbol)
                {
                    Timer2.Enabled = true;
                }
                // Disabling Timer1 here makes the tick run only once.
                Timer1.Enabled = false;
            }
            catch
            {
                // Reached when the file cannot be read; runs the same steps without restoring a
                // template name.
                VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'";
                this.Text = VoucherCmb.Text + " Profit Analysis";
                var pvbol = Operators.CompareString(pvtemplatescmb.Text, "", false) == 0;
                if (pvbol == true)
                {
                    Timer2.Enabled = true;
                }
                Timer1.Enabled = false;
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// The Stock Transfer controls are shown only for an exact, case-sensitive match on the
        /// voucher text.
        /// </summary>
        private void VoucherCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0)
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
