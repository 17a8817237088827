namespace DordaFen
{
    public partial class RebateAnalysisReport : global::System.Windows.Forms.Form
    {
        private void BySectionSummarizedToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            if (global::Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble("0") != global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount)
            {
                int num = checked(global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (int num2 = 1; num2 < global::Microsoft.VisualBasic.Conversion.Val(num); num2 = checked(num2 + 1))
                {
                    global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            // Copy rows from TransactionsTBLDataGridView into the form using its BindingSource
            for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i = checked(i + 1))
            {
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();

                // copy 56 columns (indices 0..55)
                for (int col = 0; col < 56; col = checked(col + 1))
                {
                    global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[col].Value = global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[col].Value);
                }
            }

            // Remove duplicate rows where Cells[21].Value matches
            for (int ival = global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1; ival >= 0; ival = checked(ival + -1))
            {
                for (int ii = checked(ival - 1); ii >= 0; ii = checked(ii + -1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[ival].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[ii].Cells[21].Value, false))
                    {
                        global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(ival);
                        break;
                    }
                }
            }

            int num3 = checked(global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            for (int num4 = 1; num4 < global::Microsoft.VisualBasic.Conversion.Val(num3); num4 = checked(num4 + 1))
            {
                string text = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                int num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        text = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(text, TransactionsTBLDataGridView.Rows[j].Cells[27].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = text;

                string val = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val, TransactionsTBLDataGridView.Rows[j].Cells[42].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = val;

                string val2 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val2 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val2, TransactionsTBLDataGridView.Rows[j].Cells[43].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = val2;

                string val3 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val3 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val3, TransactionsTBLDataGridView.Rows[j].Cells[44].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = val3;

                string val4 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val4 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val4, TransactionsTBLDataGridView.Rows[j].Cells[45].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = val4;

                string val5 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val5 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val5, TransactionsTBLDataGridView.Rows[j].Cells[46].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = val5;
                string val6 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val6 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val6, TransactionsTBLDataGridView.Rows[j].Cells[53].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = val6;

                string val7 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(0);
                num5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int j = 0; j <= num5; j = checked(j + 1))
                {
                    if (global::Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[j].Cells[21].Value, global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        val7 = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.AddObject(val7, TransactionsTBLDataGridView.Rows[j].Cells[54].Value));
                }
                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = val7;

                global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }

            // Adjust columns visibility and sort
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[21].AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[21].Visible = true;
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], global::System.ComponentModel.ListSortDirection.Descending);

            // Update headers
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Section Wise";
            global::DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
