using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ProfitItemWiseTransactionReport : System.Windows.Forms.Form
    {
        internal virtual DataGridViewTextBoxColumn MSection
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MSection;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MSection = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCountryOfOrigin
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MCountryOfOrigin;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MCountryOfOrigin = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn68
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn68;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn68 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn69
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn69;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn69 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn70
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn70;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn70 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn71
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn71;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn71 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn72
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn72;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn72 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn75
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn75;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn75 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn76
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn76;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn76 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn77
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn77;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn77 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn78
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn78;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn78 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn79
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn79;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn79 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn80
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn80;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn80 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MSgstPer
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MSgstPer;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MSgstPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MSgstAmtTotal
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MSgstAmtTotal;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MSgstAmtTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCgstPer
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MCgstPer;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MCgstPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCgstAmtTotal
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MCgstAmtTotal;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MCgstAmtTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MIGstPer
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MIGstPer;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MIGstPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MIgstAmtTotal
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MIgstAmtTotal;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MIgstAmtTotal = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCessPer
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MCessPer;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MCessPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MCessAmtTotal
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MCessAmtTotal;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MCessAmtTotal = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn89
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn89;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn89 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn90
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn90;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn90 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn91
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn91;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn91 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn92
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn92;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn92 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn93
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn93;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn93 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn100
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn100;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn100 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn107
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn107;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn107 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn94
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn94;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn94 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn98
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn98;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn98 = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn99
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _DataGridViewTextBoxColumn99;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _DataGridViewTextBoxColumn99 = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MProfitPer
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MProfitPer;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MProfitPer = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MNonTaxableValue
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MNonTaxableValue;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MNonTaxableValue = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MFreeQty
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MFreeQty;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MFreeQty = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MFreeAmt
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MFreeAmt;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MFreeAmt = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUnitCostInclVAT
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MUnitCostInclVAT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MUnitCostInclVAT = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTotalCostInclVAT
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MTotalCostInclVAT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MTotalCostInclVAT = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUnitSalesinclVAT
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MUnitSalesinclVAT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MUnitSalesinclVAT = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MTotalSalesinclVAT
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MTotalSalesinclVAT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MTotalSalesinclVAT = value;
            }
        }

        internal virtual DataGridViewTextBoxColumn MUnitProfitAsInclVAT
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MUnitProfitAsInclVAT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MUnitProfitAsInclVAT = value;
            }
        }
        internal virtual DataGridViewTextBoxColumn MTotalProfitAsInclVAT
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _MTotalProfitAsInclVAT;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _MTotalProfitAsInclVAT = value;
            }
        }

        internal virtual Button ToExcel
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _ToExcel;
            }

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(ToExcel_Click);
                Button tempToExcel = _ToExcel;
                if (tempToExcel != null)
                {
                    tempToExcel.Click -= handler;
                }

                _ToExcel = value;
                tempToExcel = _ToExcel;
                if (tempToExcel != null)
                {
                    tempToExcel.Click += handler;
                }
            }
        }





        public void ExportVisibleColumnsToExcel(DataGridView dgv)
        {
            // Create Excel application
            var excelApp = new Microsoft.Office.Interop.Excel.Application();

            var workbook = excelApp.Workbooks.Add(Type.Missing);
            var ws = (Microsoft.Office.Interop.Excel.Worksheet)workbook.Sheets[1];

            try
            {
                excelApp.Visible = false;

                // Store visible column indices
                List<int> visibleColumns = new List<int>();
                for (int i = 0; i <= dgv.Columns.Count - 1; i++)
                {
                    if (dgv.Columns[i].Visible)
                        visibleColumns.Add(i);
                }

                // Prepare data array
                int rowCount = dgv.Rows.Count;
                int colCount = visibleColumns.Count;
                var data = new object[rowCount + 1, colCount - 1 + 1];

                // Add header row
                for (int i = 0, loopTo = visibleColumns.Count - 1; i <= loopTo; i++)
                    data[0, i] = dgv.Columns[visibleColumns[i]].HeaderText;

                // Add data rows
                for (int row = 0, loopTo1 = rowCount - 1; row <= loopTo1; row++)
                {
                    for (int col = 0, loopTo2 = visibleColumns.Count - 1; col <= loopTo2; col++)
                        data[row + 1, col] = dgv.Rows[row].Cells[visibleColumns[col]].Value != null ? dgv.Rows[row].Cells[visibleColumns[col]].Value.ToString() : "";
                }

                // Write data to worksheet
                var startCell = (Microsoft.Office.Interop.Excel.Range)ws.Cells[1, 1];
                var endCell = (Microsoft.Office.Interop.Excel.Range)ws.Cells[rowCount + 1, colCount];
                var writeRange = ws.Range[startCell, endCell];
                writeRange.Value2 = data;

                // Autofit columns
                ws.Columns.AutoFit();

                // Save file
                var saveDialog = new SaveFileDialog();
                saveDialog.Filter = "Excel Files (*.xlsx)|*.xlsx";
                saveDialog.FileName = "Report.xlsx";
                if (saveDialog.ShowDialog() == DialogResult.OK)
                {
                    workbook.SaveAs(saveDialog.FileName);
                    MessageBox.Show("Export Successful!", "Export", MessageBoxButtons.OK, MessageBoxIcon.Information);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("Error: " + ex.Message, "Export Failed", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            finally
            {
                // Clean up
                workbook.Close(false);
                excelApp.Quit();
                ReleaseObject(ws);
                ReleaseObject(workbook);
                ReleaseObject(excelApp);
            }
        }

        private void ReleaseObject(object obj)
        {
            try
            {
                Marshal.ReleaseComObject(obj);
                obj = null;
            }
            catch (Exception)
            {
                obj = null;
            }
            finally
            {
                GC.Collect();
            }
        }

        private void FillByDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionsTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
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
                string dllFolder = My.MyProject.Application.Info.DirectoryPath;
                string dllPath = dllFolder + @"\SalesProfitItmRpt.dll";
                var dllReader = My.MyProject.Computer.FileSystem.OpenTextFileReader(dllPath);
                string dllLine = dllReader.ReadLine();
                string strLine = dllLine;
                if (Operators.CompareString(strLine, "", false) != 0)
                    pvtemplatescmb.Text = strLine;
                dllReader.Close();
                ConditionCmb.Text = My.MyProject.Forms.SalesProfitReportSelector.itemselecttxt.Text;
                VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'";
                Text = VoucherCmb.Text + " Profit Analysis";
                {
                    var withBlock = pvtemplatescmb;
                    if (Operators.CompareString(withBlock.Text, "", false) == 0)
                        Timer2.Enabled = true;
                }

                Timer1.Enabled = false;
            }
            catch (Exception)
            {
                ConditionCmb.Text = My.MyProject.Forms.SalesProfitReportSelector.itemselecttxt.Text;
                VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'";
                Text = VoucherCmb.Text + " Profit Analysis";
                {
                    var withBlock = pvtemplatescmb;
                    if (Operators.CompareString(withBlock.Text, "", false) == 0)
                        Timer2.Enabled = true;
                }

                Timer1.Enabled = false;
            }
        }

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
