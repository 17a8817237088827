using System;
using System.ComponentModel;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [DesignerGenerated]
    public partial class RebateAnalysisReport : Form
    {
        internal virtual DateTimePicker DateTimePicker2 { get; set; }

        internal virtual DateTimePicker DateTimePicker1 { get; set; }

        internal virtual BindingSource TransactionsTBLBindingSource { get; set; }

        internal virtual DataGridView TransactionsTBLDataGridView { get; set; }

        internal virtual ComboBox VoucherCmb { get; set; }

        private void ByManufacturerSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;

            if (My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != Conversions.ToDouble("0"))
            {
                int num = checked(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();

                int num2 = 1;
                while ((double)num2 < Conversion.Val(num))
                {
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                    num2 = checked(num2 + 1);
                }
            }

            int num4 = checked(TransactionsTBLDataGridView.RowCount - 1);

            for (int i = 0; i <= num4; i = checked(i + 1))
            {
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[i].Cells[0].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[i].Cells[1].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[i].Cells[2].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[i].Cells[3].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[i].Cells[4].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[i].Cells[5].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[i].Cells[6].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[i].Cells[7].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[i].Cells[8].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[i].Cells[9].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[i].Cells[10].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[i].Cells[11].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[i].Cells[12].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[i].Cells[13].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[i].Cells[14].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[i].Cells[15].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[i].Cells[16].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[i].Cells[17].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[i].Cells[18].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[i].Cells[19].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[i].Cells[20].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[i].Cells[21].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[i].Cells[22].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[i].Cells[23].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[i].Cells[24].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[i].Cells[25].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[i].Cells[26].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[i].Cells[27].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[i].Cells[28].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[i].Cells[29].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[i].Cells[30].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[i].Cells[31].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[i].Cells[32].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[i].Cells[33].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[i].Cells[34].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[i].Cells[35].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[i].Cells[36].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[i].Cells[37].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[i].Cells[38].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[i].Cells[39].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[i].Cells[40].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[i].Cells[41].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[i].Cells[42].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[i].Cells[43].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[i].Cells[44].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[i].Cells[45].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[i].Cells[46].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[i].Cells[47].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[i].Cells[48].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[i].Cells[49].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[i].Cells[50].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[i].Cells[51].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[i].Cells[52].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[i].Cells[53].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[i].Cells[54].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[i].Cells[55].Value;
            }

            int num5 = checked(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1);
            for (int j = num5; j >= 0; j = checked(j + -1))
            {
                int num6 = checked(j - 1);
                int k = num6;
                while (k >= 0)
                {
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[j].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[k].Cells[19].Value, false))
                    {
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(j);
                        break;
                    }

                    k = checked(k + -1);
                }
            }

            int num7 = checked(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();

            int num8 = 1;
            while ((double)num8 < Conversion.Val(num7))
            {
                string text = Conversions.ToString(0);
                int num10 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int l = 0; l <= num10; l = checked(l + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[l].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text = Conversions.ToString(Operators.AddObject(text, TransactionsTBLDataGridView.Rows[l].Cells[27].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = text;
                string text2 = Conversions.ToString(0);
                int num11 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int m = 0; m <= num11; m = checked(m + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[m].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text2 = Conversions.ToString(Operators.AddObject(text2, TransactionsTBLDataGridView.Rows[m].Cells[42].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = text2;
                string text3 = Conversions.ToString(0);
                int num12 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int n = 0; n <= num12; n = checked(n + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[n].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text3 = Conversions.ToString(Operators.AddObject(text3, TransactionsTBLDataGridView.Rows[n].Cells[43].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = text3;
                string text4 = Conversions.ToString(0);
                int num13 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int num14 = 0; num14 <= num13; num14 = checked(num14 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[num14].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text4 = Conversions.ToString(Operators.AddObject(text4, TransactionsTBLDataGridView.Rows[num14].Cells[44].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = text4;
                string text5 = Conversions.ToString(0);
                int num15 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int num16 = 0; num16 <= num15; num16 = checked(num16 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[num16].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text5 = Conversions.ToString(Operators.AddObject(text5, TransactionsTBLDataGridView.Rows[num16].Cells[45].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = text5;
                string text6 = Conversions.ToString(0);
                int num17 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int num18 = 0; num18 <= num17; num18 = checked(num18 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[num18].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text6 = Conversions.ToString(Operators.AddObject(text6, TransactionsTBLDataGridView.Rows[num18].Cells[46].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = text6;
                string text7 = Conversions.ToString(0);
                int num19 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int num20 = 0; num20 <= num19; num20 = checked(num20 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[num20].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text7 = Conversions.ToString(Operators.AddObject(text7, TransactionsTBLDataGridView.Rows[num20].Cells[53].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = text7;
                string text8 = Conversions.ToString(0);
                int num21 = checked(TransactionsTBLDataGridView.RowCount - 1);

                for (int num22 = 0; num22 <= num21; num22 = checked(num22 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[num22].Cells[19].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        text8 = Conversions.ToString(Operators.AddObject(text8, TransactionsTBLDataGridView.Rows[num22].Cells[54].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = text8;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                num8 = checked(num8 + 1);
            }

            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[19].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[19].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Manufacturer Wise";
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
