/*
 * Part of a Windows Forms rebate report form. It holds wrapper properties for grid columns, a send
 * button and a mobile-number text box. It exports the visible columns of a grid to a new Excel
 * workbook through COM interop, then releases the COM objects. The Load handler sets each table
 * adapter's connection string from a text box on the main form, fills the dataset tables, lists
 * the template files and applies a decimal format to fixed grid column indexes. A one-shot timer
 * copies the branch, voucher and condition choices from other open forms, and FillByDateRange
 * reloads transactions for the typed dates.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.IO;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic.CompilerServices;
using Excel = Microsoft.Office.Interop.Excel;

namespace DordaFen
{
    public partial class RebateAnalysisReport : Form
    {
        /// <summary>
        /// Each of these column wrappers only stores and returns its backing field. Its setter is
        /// marked Synchronized, so an assignment takes a lock on the form instance while it runs.
        /// </summary>
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn99
        {
            get
            {
                return this._DataGridViewTextBoxColumn99;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DataGridViewTextBoxColumn99 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MProfitPer
        {
            get
            {
                return this._MProfitPer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MProfitPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MNonTaxableValue
        {
            get
            {
                return this._MNonTaxableValue;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MNonTaxableValue = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MFreeQty
        {
            get
            {
                return this._MFreeQty;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MFreeQty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MFreeAmt
        {
            get
            {
                return this._MFreeAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MFreeAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MStockInHand
        {
            get
            {
                return this._MStockInHand;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MStockInHand = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MRebatePer
        {
            get
            {
                return this._MRebatePer;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MRebatePer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MRebateAmt
        {
            get
            {
                return this._MRebateAmt;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MRebateAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTotalAfterDisc
        {
            get
            {
                return this._MTotalAfterDisc;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._MTotalAfterDisc = value;
            }
        }

        internal virtual Button send
        {
            get
            {
                return this._send;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Detaching send_Click from the old button before storing the new one keeps a
                // replaced button from still raising the handler. A null on either side is
                // skipped, so assigning null only detaches.
                System.EventHandler value2 = this.send_Click;
                Button send = this._send;
                if (send != null)
                {
                    send.Click -= value2;
                }
                this._send = value;
                send = this._send;
                if (send != null)
                {
                    send.Click += value2;
                }
            }
        }

        internal virtual TextBox LedMobNoTextBox
        {
            get
            {
                return this._LedMobNoTextBox;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedMobNoTextBox = value;
            }
        }

        /// <summary>
        /// Builds the whole sheet as one object array and writes it with a single Value2
        /// assignment, not one COM call per cell. For example, 10 grid rows and 3 visible columns
        /// give an 11 by 3 array written to A1:C11.
        /// </summary>
        public void ExportVisibleColumnsToExcel(DataGridView dgv)
        {
            Excel.Application app = new Excel.Application();
            Excel.Workbook workbook = app.Workbooks.Add(Missing.Value);
            Excel.Worksheet worksheet = (Excel.Worksheet)workbook.Sheets[1];

            try
            {
                // Excel stays hidden; the user only sees the save dialog and the result message.
                app.Visible = false;

                // Collect visible columns
                List<int> visibleCols = new List<int>();
                // Visible columns are gathered by their index in the Columns collection, so the
                // sheet follows that order, not the DisplayIndex order.
                for (int col = 0; col < dgv.Columns.Count; col++)
                {
                    if (dgv.Columns[col].Visible)
                        visibleCols.Add(col);
                }

                int totalRows = dgv.Rows.Count;
                int totalCols = visibleCols.Count;
                // Row 0 of the array holds the headers, so grid row r lands in array row r + 1. A
                // grid with no rows still produces a header-only sheet.
                object[,] data = new object[totalRows + 1, totalCols]; // +1 for header

                // Add headers
                for (int i = 0; i < visibleCols.Count; i++)
                    data[0, i] = dgv.Columns[visibleCols[i]].HeaderText;

                // Add rows
                for (int row = 0; row < totalRows; row++)
                {
                    for (int i = 0; i < visibleCols.Count; i++)
                    {
                        var cellValue = dgv.Rows[row].Cells[visibleCols[i]].Value;
                        // Values pass through ToString and null becomes an empty string, so the
                        // grid's DefaultCellStyle formats are not applied to the exported text.
                        data[row + 1, i] = cellValue != null ? cellValue.ToString() : "";
                    }
                }

                // The range runs from A1 to row totalRows + 1 and column totalCols, which matches
                // the array's bounds exactly, as Value2 needs the same shape as the array.
                Excel.Range startCell = (Excel.Range)worksheet.Cells[1, 1];
                Excel.Range endCell = (Excel.Range)worksheet.Cells[totalRows + 1, totalCols];
                Excel.Range writeRange = worksheet.get_Range(startCell, endCell);
                writeRange.Value2 = data;

                // AutoFit runs after the data is written, so column widths fit the actual
                // contents.
                worksheet.Columns.AutoFit();

                // Save with dialog
                SaveFileDialog sfd = new SaveFileDialog();
                sfd.Filter = "Excel Files (*.xlsx)|*.xlsx";
                sfd.FileName = "Report.xlsx";

                // If the dialog is cancelled, nothing is saved, and the workbook is still
                // discarded in finally.
                if (sfd.ShowDialog() == DialogResult.OK)
                {
                    workbook.SaveAs(sfd.FileName);
                    MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
                }
            }
            catch (Exception ex)
            {
                // Errors are shown to the user and not rethrown, so the caller cannot tell whether
                // the export failed.
                MessageBox.Show("Error: " + ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            finally
            {
                // Closing with false discards any unsaved changes. Quit ends the hidden Excel
                // instance on every path, whether the export succeeded, failed or was cancelled.
                workbook.Close(false);
                app.Quit();

                // References are released from the innermost object outward: worksheet, then
                // workbook, then application.
                ReleaseObject(worksheet);
                ReleaseObject(workbook);
                ReleaseObject(app);
            }
        }

        /// <summary>
        /// Calls Marshal.ReleaseComObject to drop this runtime wrapper's hold on the COM object.
        /// Setting obj to null only clears the local parameter, not the caller's variable.
        /// GC.Collect in finally runs on every call, so each export forces three collections.
        /// </summary>
        private void ReleaseObject(object obj)
        {
            try
            {
                Marshal.ReleaseComObject(obj);
                obj = null;
            }
            catch
            {
                obj = null;
            }
            finally
            {
                GC.Collect();
            }
        }

        /// <summary>
        /// The form's load setup. The template combo, number formats and default voucher and
        /// condition texts are set in both the try and catch branches, so the form stays usable
        /// even when the template folder cannot be read.
        /// </summary>
        private void ItemWiseTransactionReport_Load(object sender, EventArgs e)
        {
            this.pvtittle.Text = "Rebate Analysis";
            checked
            {
                // The connection string must be assigned before Fill. Every adapter here takes it
                // from the same text box on Form1.
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl);
                // The filter only limits what the binding source shows; the whole ledger table is
                // still loaded into the dataset.
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                this.Button3.Visible = true;
                this.CLTraItmRptTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                this.CLTraItmRptTableAdapter.Fill(DordaFenDBDataSet.CLTraItmRpt);
                BranchHeadTblTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                this.BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
                VoucherSettingTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                this.VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL);
                try
                {
                    //foreach template in folder
                    pvtemplatescmb.Items.Clear();

                    // The path is built from the process's current directory, not the executable's
                    // folder. If the folder is missing, GetFiles throws and control moves to the
                    // catch branch.
                    string foldername = Environment.CurrentDirectory + "\\Templates\\Reports\\Rebate";

                    string[] files = Directory.GetFiles(foldername);

                    foreach (var singlename in files)
                    {
                        // Only file names without extensions go into the combo, so two files that
                        // differ only by extension appear twice.
                        pvtemplatescmb.Items.Add(Path.GetFileNameWithoutExtension(singlename));
                    }

                    // One format string, read from the main window's text box, is applied to
                    // columns 27 to 46 and 49 to 52. Columns 47 and 48 keep their designer
                    // formats.
                    string dfdecimalzero = MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;

                    this.TransactionsTBLDataGridView.Columns[27].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[28].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[29].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[30].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[31].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[32].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[33].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[34].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[35].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[36].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[37].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[38].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[39].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[40].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[41].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[42].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[43].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[44].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[45].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[46].DefaultCellStyle.Format = dfdecimalzero;


                    this.TransactionsTBLDataGridView.Columns[49].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[50].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[51].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[52].DefaultCellStyle.Format = dfdecimalzero;


                    // These defaults can later be replaced by Timer1_Tick, which copies the values
                    // from the selector form.
                    VoucherCmb.Text = "Sales";
                    ConditionCmb.Text = "By Party";

                }
                catch (Exception ex)
                {
                    // Repeats the format and default steps from the try block, so a missing
                    // template folder only leaves the template list empty.
                    string dfdecimalzero = MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
                    this.TransactionsTBLDataGridView.Columns[27].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[28].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[29].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[30].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[31].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[32].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[33].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[34].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[35].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[36].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[37].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[38].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[39].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[40].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[41].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[42].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[43].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[44].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[45].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[46].DefaultCellStyle.Format = dfdecimalzero;


                    this.TransactionsTBLDataGridView.Columns[49].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[50].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[51].DefaultCellStyle.Format = dfdecimalzero;
                    this.TransactionsTBLDataGridView.Columns[52].DefaultCellStyle.Format = dfdecimalzero;
                    VoucherCmb.Text = "Sales";
                    ConditionCmb.Text = "By Party";
                    // Resets the Visual Basic runtime error state after the exception is handled.
                    ProjectData.ClearProjectError();
                }

            }
        }

        private void FillByDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            checked
            {
                try
                {
                    // The two tool strip text boxes are passed as typed, with no parsing here. Any
                    // failure from the adapter or database is shown as a message and the table
                    // keeps its previous rows.
                    this.TransactionsTBLTableAdapter.FillByDateRange(this.DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text);
                }
                catch (Exception ex)
                {
                    Exception ex1 = ex;
                    MessageBox.Show(ex1.Message);
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// Runs once after the form opens, because it turns Timer1 off on both the success and
        /// failure paths. It copies state from MdiMainFrm and TransactionReportSelector into this
        /// form's controls.
        /// </summary>
        private void Timer1_Tick(object sender, EventArgs e)
        {
            checked
            {
                ComboBox1.Text = MyProject.Forms.MdiMainFrm.branchlbl.Text;
                // The branch combo is editable only while the main window's branch label is
                // enabled. The all-branch check box is always cleared, and shown only in that same
                // case.
                if (MyProject.Forms.MdiMainFrm.branchlbl.Enabled)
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

                // This replaces the "Sales" default set in Load with the selector form's current
                // voucher type.
                VoucherCmb.Text = MyProject.Forms.TransactionReportSelector.Label1.Text;
                try
                {
                    string cPath = MyProject.Application.Info.DirectoryPath;

                    string filedo = cPath + "\\RebateRpt.dll";

                    // Only the first line of RebateRpt.dll in the application directory is read,
                    // as plain text, and used as the template name. A null or empty line leaves
                    // the combo's text unchanged.
                    StreamReader fo = MyProject.Computer.FileSystem.OpenTextFileReader(filedo);

                    string readlin2 = fo.ReadLine();

                    string FromOpenFile = readlin2;

                    if (!string.IsNullOrEmpty(FromOpenFile))
                    {
                        pvtemplatescmb.Text = FromOpenFile;
                    }

                    fo.Close();
                    ConditionCmb.Text = MyProject.Forms.TransactionReportSelector.itemselecttxt.Text;

                    // The window title is built from the voucher type, for example "Sales Report
                    // Item Wise".
                    Text = VoucherCmb.Text + " Report Item Wise";


                    // Timer2 is started only when no template name has been chosen, from the file
                    // or earlier.
                    if (pvtemplatescmb.Text == "")
                    {
                        Timer2.Enabled = true;
                    }

                    Timer1.Enabled = false;
                }
                catch (Exception ex)
                {
                    // Reached when the file cannot be opened or read. It performs the same
                    // condition, title and timer steps, and only the template name from the file
                    // is skipped.
                    ConditionCmb.Text = MyProject.Forms.TransactionReportSelector.itemselecttxt.Text;

                    Text = VoucherCmb.Text + " Report Item Wise";


                    if (pvtemplatescmb.Text == "")
                    {
                        Timer2.Enabled = true;
                    }

                    Timer1.Enabled = false;
                    ProjectData.ClearProjectError();
                }
            }
        }

    }
}
