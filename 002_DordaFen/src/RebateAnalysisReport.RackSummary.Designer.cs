using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class RebateAnalysisReport : Form
    {
        private void ByRackSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {   {
                var withBlock = My.MyProject.Forms.SummariseItemWiseTransactions;
                withBlock.Show();
                withBlock.TopMost = true;
                int i;
                int j;
                int h12;
                int o;
                if (!(withBlock.TransactionsTBLDataGridView.RowCount == Conversions.ToDouble("0")))
                {
                    h12 = withBlock.TransactionsTBLDataGridView.RowCount + 1;
                    withBlock.TransactionsTBLBindingSource.MoveFirst();
                    j = 1;
                    while (j < Conversion.Val(h12))
                    {
                        withBlock.TransactionsTBLBindingSource.RemoveCurrent();
                        withBlock.TransactionsTBLBindingSource.MoveNext();
                        j += 1;
                    }
                }

                int n;
                n = 0;
                int h9 = TransactionsTBLDataGridView.RowCount - 1;
                for (n = 0; n <= h9; n++)
                {
                    withBlock.TransactionsTBLBindingSource.AddNew();
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[n].Cells[0].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[n].Cells[1].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[n].Cells[2].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[n].Cells[3].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[n].Cells[4].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[n].Cells[5].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[n].Cells[6].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[n].Cells[7].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[n].Cells[8].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[n].Cells[9].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[n].Cells[10].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[n].Cells[11].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[n].Cells[12].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[n].Cells[13].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[n].Cells[14].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[n].Cells[15].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[n].Cells[16].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[n].Cells[17].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[n].Cells[18].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[n].Cells[19].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[n].Cells[20].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[n].Cells[21].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[n].Cells[22].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[n].Cells[23].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[n].Cells[24].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[n].Cells[25].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[n].Cells[26].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[n].Cells[27].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[n].Cells[28].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[n].Cells[29].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[n].Cells[30].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[n].Cells[31].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[n].Cells[32].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[n].Cells[33].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[n].Cells[34].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[n].Cells[35].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[n].Cells[36].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[n].Cells[37].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[n].Cells[38].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[n].Cells[39].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[n].Cells[40].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[n].Cells[41].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[n].Cells[42].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[n].Cells[43].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[n].Cells[44].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[n].Cells[45].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[n].Cells[46].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[n].Cells[47].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[n].Cells[48].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[n].Cells[49].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[n].Cells[50].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[n].Cells[51].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[n].Cells[52].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[n].Cells[53].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[n].Cells[54].Value;
                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[n].Cells[55].Value;
                }
                int l;
                l = withBlock.TransactionsTBLDataGridView.Rows.Count - 1;
                for (; l >= 0; l += -1)
                {
                    int h32 = l - 1;
                    for (int m = h32; m >= 0; m += -1)
                    {
                        if (Operators.ConditionalCompareObjectEqual(withBlock.TransactionsTBLDataGridView.Rows[l].Cells[20].Value, withBlock.TransactionsTBLDataGridView.Rows[m].Cells[20].Value, false))
                        {
                            withBlock.TransactionsTBLDataGridView.Rows.RemoveAt(l);
                            break;
                        }
                    }
                }

                i = withBlock.TransactionsTBLDataGridView.RowCount + 1;
                withBlock.TransactionsTBLBindingSource.MoveFirst();
                o = 1;
                while (o < Conversion.Val(i))
                {
                    string hk;
                    hk = Conversions.ToString(0);
                    int h42 = TransactionsTBLDataGridView.RowCount - 1;
                    int p;
                    for (p = 0; p <= h42; p++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[p].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hk = Conversions.ToString(Operators.AddObject(hk, TransactionsTBLDataGridView.Rows[p].Cells[27].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = hk;
                    string hl;
                    hl = Conversions.ToString(0);
                    int h52 = TransactionsTBLDataGridView.RowCount - 1;
                    int q;
                    for (q = 0; q <= h52; q++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hl = Conversions.ToString(Operators.AddObject(hl, TransactionsTBLDataGridView.Rows[q].Cells[42].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = hl;
                    string hm;
                    hm = Conversions.ToString(0);
                    int h62 = TransactionsTBLDataGridView.RowCount - 1;
                    int r;
                    for (r = 0; r <= h62; r++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[r].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hm = Conversions.ToString(Operators.AddObject(hm, TransactionsTBLDataGridView.Rows[r].Cells[43].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = hm;
                    string hn;
                    hn = Conversions.ToString(0);
                    int h72 = TransactionsTBLDataGridView.RowCount - 1;
                    int s;
                    for (s = 0; s <= h72; s++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[s].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hn = Conversions.ToString(Operators.AddObject(hn, TransactionsTBLDataGridView.Rows[s].Cells[44].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = hn;
                    string ho;
                    ho = Conversions.ToString(0);
                    int h82 = TransactionsTBLDataGridView.RowCount - 1;
                    int t;
                    for (t = 0; t <= h82; t++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[t].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            ho = Conversions.ToString(Operators.AddObject(ho, TransactionsTBLDataGridView.Rows[t].Cells[45].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = ho;
                    string hp;
                    hp = Conversions.ToString(0);
                    int h92 = TransactionsTBLDataGridView.RowCount - 1;
                    int u;
                    for (u = 0; u <= h92; u++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[u].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hp = Conversions.ToString(Operators.AddObject(hp, TransactionsTBLDataGridView.Rows[u].Cells[46].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = hp;
                    string hq;
                    hq = Conversions.ToString(0);
                    int h102 = TransactionsTBLDataGridView.RowCount - 1;
                    int v;
                    for (v = 0; v <= h102; v++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[v].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hq = Conversions.ToString(Operators.AddObject(hq, TransactionsTBLDataGridView.Rows[v].Cells[53].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = hq;
                    string hr;
                    hr = Conversions.ToString(0);
                    int h112 = TransactionsTBLDataGridView.RowCount - 1;
                    int w;
                    for (w = 0; w <= h112; w++)
                    {
                        if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[20].Value, withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                            hr = Conversions.ToString(Operators.AddObject(hr, TransactionsTBLDataGridView.Rows[w].Cells[54].Value));
                    }

                    withBlock.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = hr;
                    withBlock.TransactionsTBLBindingSource.MoveNext();
                    o += 1;
                }

                withBlock.TransactionsTBLDataGridView.Columns[20].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
                withBlock.TransactionsTBLDataGridView.Columns[20].Visible = true;
                withBlock.TransactionsTBLDataGridView.Columns[27].Visible = true;
                withBlock.TransactionsTBLDataGridView.Sort(withBlock.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
                withBlock.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Rack Wise";
                withBlock.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
            }
        }
    }
}
