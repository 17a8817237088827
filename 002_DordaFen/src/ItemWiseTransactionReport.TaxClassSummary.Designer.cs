namespace DordaFen
{
    public partial class ItemWiseTransactionReport
    {
        private void ByTaxClassSummarizedToolStripMenuItem_Click(object sender, System.EventArgs e)
        {
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            int j;
            int i;
            int c;
            int a;
            int z;
            if (!(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount == Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble("0")))
            {
                a = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                z = 1;
                for (; z < Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(a); z += 1)
                {
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }
            var loopTo = TransactionsTBLDataGridView.RowCount - 1;
            for (j = 0; j <= loopTo; j += 1)
            {
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[j].Cells[0].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[j].Cells[1].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[j].Cells[2].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[j].Cells[3].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[j].Cells[4].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[j].Cells[5].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[j].Cells[6].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[j].Cells[7].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[j].Cells[8].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[j].Cells[9].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[j].Cells[10].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[j].Cells[11].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[j].Cells[12].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[j].Cells[13].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[j].Cells[14].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[j].Cells[15].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[j].Cells[16].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[j].Cells[17].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[j].Cells[18].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[j].Cells[19].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[j].Cells[20].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[j].Cells[21].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[j].Cells[22].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[j].Cells[23].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[j].Cells[24].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[j].Cells[25].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[j].Cells[26].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[j].Cells[27].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[j].Cells[28].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[j].Cells[29].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[j].Cells[30].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[j].Cells[31].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[j].Cells[32].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[j].Cells[33].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[j].Cells[34].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[j].Cells[35].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[j].Cells[36].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[j].Cells[37].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[j].Cells[38].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[j].Cells[39].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[j].Cells[40].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[j].Cells[41].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[j].Cells[42].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[j].Cells[43].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[j].Cells[44].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[j].Cells[45].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[j].Cells[46].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[j].Cells[47].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[j].Cells[48].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[j].Cells[49].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[j].Cells[50].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[j].Cells[51].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[j].Cells[52].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[j].Cells[53].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[j].Cells[54].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[j].Cells[55].Value;
            }
            int w;
            w = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            for (int q = w; q >= 0; q -= 1)
            {
                int prev;
                prev = q - 1;
                for (int s = prev; s >= 0; s -= 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[q].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[s].Cells[25].Value, false))
                    {
                        DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(q);
                        break;
                    }
                }
            }
            i = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            c = 1;
            for (; c < Microsoft.VisualBasic.Conversion.Val(i); c += 1)
            {
                string x;
                x = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (int k = 0; k <= loopTo1; k += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        x = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(x, TransactionsTBLDataGridView.Rows[k].Cells[27].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = x;
                string v;
                v = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo2 = TransactionsTBLDataGridView.RowCount - 1;
                for (int n = 0; n <= loopTo2; n += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[n].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        v = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(v, TransactionsTBLDataGridView.Rows[n].Cells[42].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = v;
                string u;
                u = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo3 = TransactionsTBLDataGridView.RowCount - 1;
                for (int m = 0; m <= loopTo3; m += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[m].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        u = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(u, TransactionsTBLDataGridView.Rows[m].Cells[43].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = u;
                string t;
                t = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo4 = TransactionsTBLDataGridView.RowCount - 1;
                for (int l = 0; l <= loopTo4; l += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[l].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        t = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(t, TransactionsTBLDataGridView.Rows[l].Cells[44].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = t;
                string r;
                r = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo5 = TransactionsTBLDataGridView.RowCount - 1;
                for (int p = 0; p <= loopTo5; p += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[p].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        r = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(r, TransactionsTBLDataGridView.Rows[p].Cells[45].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = r;
                string o;
                o = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo6 = TransactionsTBLDataGridView.RowCount - 1;
                for (int h = 0; h <= loopTo6; h += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[h].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        o = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(o, TransactionsTBLDataGridView.Rows[h].Cells[46].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = o;
                string g;
                g = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo7 = TransactionsTBLDataGridView.RowCount - 1;
                for (int f = 0; f <= loopTo7; f += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[f].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        g = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(g, TransactionsTBLDataGridView.Rows[f].Cells[53].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = g;
                string d;
                d = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Conversions.ToDouble(0));
                var loopTo8 = TransactionsTBLDataGridView.RowCount - 1;
                for (int b = 0; b <= loopTo8; b += 1)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[b].Cells[25].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value, false))
                        d = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Microsoft.VisualBasic.CompilerServices.Operators.AddObject(d, TransactionsTBLDataGridView.Rows[b].Cells[54].Value));
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = d;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[25].AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[25].Visible = true;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], System.ComponentModel.ListSortDirection.Descending);
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Tax Class Wise";
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
