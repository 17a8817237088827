using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using DordaFen;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class RebateAnalysisReport : System.Windows.Forms.Form
    {
        private void ByTaxClassSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            int i, o;
            // Protected Against Multi ADD Require...
            if (Conversions.ToDouble("0") != MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount)
            {
                int I, v;
                I = MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (v = 1; v < Conversion.Val(I); v++)
                {
                    MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            for (var g = 0; g <= TransactionsTBLDataGridView.RowCount - 1; g++)
            {
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[g].Cells[0].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[g].Cells[1].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[g].Cells[2].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[g].Cells[3].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[g].Cells[4].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[g].Cells[5].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[g].Cells[6].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[g].Cells[7].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[g].Cells[8].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[g].Cells[9].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[g].Cells[10].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[g].Cells[11].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[g].Cells[12].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[g].Cells[13].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[g].Cells[14].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[g].Cells[15].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[g].Cells[16].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[g].Cells[17].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[g].Cells[18].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[g].Cells[19].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[g].Cells[20].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[g].Cells[21].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[g].Cells[22].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[g].Cells[23].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[g].Cells[24].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[g].Cells[25].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[g].Cells[26].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[g].Cells[27].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[g].Cells[28].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[g].Cells[29].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[g].Cells[30].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[g].Cells[31].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[g].Cells[32].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[g].Cells[33].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[g].Cells[34].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[g].Cells[35].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[g].Cells[36].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[g].Cells[37].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[g].Cells[38].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[g].Cells[39].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[g].Cells[40].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[g].Cells[41].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[g].Cells[42].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[g].Cells[43].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[g].Cells[44].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[g].Cells[45].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[g].Cells[46].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[g].Cells[47].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[g].Cells[48].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[g].Cells[49].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[g].Cells[50].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[g].Cells[51].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[g].Cells[52].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[g].Cells[53].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[g].Cells[54].Value;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[g].Cells[55].Value;
            }
            for (int i1 = MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1; i1 >= 0; i1 -= 1)
            {
                int j;
                object v;
                v = i1 - 1;
                for (j = (int)Conversions.ToInteger(v); j >= 0; j += -1)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[i1].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[j].Cells[25].Value, false)))
                    {
                        MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(i1);
                        break;
                    }
                }
            }
            i = MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            for (o = 1; o < Conversion.Val(i); o++)
            {
                var sum27 = Conversions.ToString(0);
                for (var l = 0; l <= TransactionsTBLDataGridView.RowCount - 1; l++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[l].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum27 = Conversions.ToString(Operators.AddObject(sum27, TransactionsTBLDataGridView.Rows[l].Cells[27].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = sum27;
                var sum42 = Conversions.ToString(0);
                for (var q = 0; q <= TransactionsTBLDataGridView.RowCount - 1; q++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum42 = Conversions.ToString(Operators.AddObject(sum42, TransactionsTBLDataGridView.Rows[q].Cells[42].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = sum42;
                var sum43 = Conversions.ToString(0);
                for (var r = 0; r <= TransactionsTBLDataGridView.RowCount - 1; r++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[r].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum43 = Conversions.ToString(Operators.AddObject(sum43, TransactionsTBLDataGridView.Rows[r].Cells[43].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = sum43;
                var sum44 = Conversions.ToString(0);
                for (var s = 0; s <= TransactionsTBLDataGridView.RowCount - 1; s++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[s].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum44 = Conversions.ToString(Operators.AddObject(sum44, TransactionsTBLDataGridView.Rows[s].Cells[44].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = sum44;
                var sum45 = Conversions.ToString(0);
                for (var t = 0; t <= TransactionsTBLDataGridView.RowCount - 1; t++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[t].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum45 = Conversions.ToString(Operators.AddObject(sum45, TransactionsTBLDataGridView.Rows[t].Cells[45].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = sum45;
                var sum46 = Conversions.ToString(0);
                for (var u = 0; u <= TransactionsTBLDataGridView.RowCount - 1; u++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[u].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum46 = Conversions.ToString(Operators.AddObject(sum46, TransactionsTBLDataGridView.Rows[u].Cells[46].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = sum46;
                var sum53 = Conversions.ToString(0);
                for (var v = 0; v <= TransactionsTBLDataGridView.RowCount - 1; v++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[v].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum53 = Conversions.ToString(Operators.AddObject(sum53, TransactionsTBLDataGridView.Rows[v].Cells[53].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = sum53;
                var sum54 = Conversions.ToString(0);
                for (var u1 = 0; u1 <= TransactionsTBLDataGridView.RowCount - 1; u1++)
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[u1].Cells[25].Value, MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false)))
                        sum54 = Conversions.ToString(Operators.AddObject(sum54, TransactionsTBLDataGridView.Rows[u1].Cells[54].Value));
                }

                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = sum54;
                MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }
            MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[25].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[25].Visible = true;
            MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], System.ComponentModel.ListSortDirection.Descending);
            MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Tax Class Wise";
            MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
