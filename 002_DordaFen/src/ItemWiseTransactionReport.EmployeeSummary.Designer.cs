using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        private void ByEmployeeSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            int j = 0;
            int i;
            int r;
            if (DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != Conversions.ToDouble("0"))
            {
                int totalRows = checked(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                i = 1;
                while (i < Conversions.ToDouble(Conversion.Val(RuntimeHelpers.GetObjectValue(totalRows))))
                {
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                    i = checked(i + 1);
                }
            }
            j = 0;
            int loopEnd1 = checked(TransactionsTBLDataGridView.RowCount - 1);
            for (int m = j; m <= loopEnd1; m = checked(m + 1))
            {
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[0].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[1].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[2].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[3].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[4].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[5].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[6].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[7].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[8].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[9].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[10].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[11].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[12].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[13].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[14].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[15].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[16].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[17].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[18].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[19].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[20].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[21].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[22].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[23].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[24].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[25].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[26].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[27].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[28].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[29].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[30].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[31].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[32].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[33].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[34].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[35].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[36].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[37].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[38].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[39].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[40].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[41].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[42].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[43].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[44].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[45].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[46].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[47].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[48].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[49].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[50].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[51].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[52].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[53].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[54].Value);
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[m].Cells[55].Value);
            }
            int loopIndex15 = checked(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1);
            for (int m = loopIndex15; m >= 0; m = checked(m + -1))
            {
                for (int u = checked(m - 1); u >= 0; u = checked(u + -1))
                {
                    if (Operators.ConditionalCompareObjectEqual(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[m].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[u].Cells[9].Value, false))
                    {
                        DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(m);
                        break;
                    }
                }
            }
            int recCount = checked(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            r = 1;
            while (r < Conversions.ToDouble(Conversion.Val(RuntimeHelpers.GetObjectValue(recCount))))
            {
                string strDeb = Conversions.ToString(0);
                int loopEnd16 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int n = 0; n <= loopEnd16; n = checked(n + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[n].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strDeb = Conversions.ToString(Operators.AddObject(strDeb, TransactionsTBLDataGridView.Rows[n].Cells[27].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = strDeb;
                string strCash = Conversions.ToString(0);
                int loopEnd17 = checked(TransactionsTBLDataGridView.RowCount - 1);
                int q2;
                for (q2 = 0; q2 <= loopEnd17; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strCash = Conversions.ToString(Operators.AddObject(strCash, TransactionsTBLDataGridView.Rows[q2].Cells[42].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = strCash;
                string strCheqSell = Conversions.ToString(0);
                int loopEnd18 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (q2 = 0; q2 <= loopEnd18; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strCheqSell = Conversions.ToString(Operators.AddObject(strCheqSell, TransactionsTBLDataGridView.Rows[q2].Cells[43].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = strCheqSell;
                string strCheckBuy = Conversions.ToString(0);
                int loopEnd19 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (q2 = 0; q2 <= loopEnd19; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strCheckBuy = Conversions.ToString(Operators.AddObject(strCheckBuy, TransactionsTBLDataGridView.Rows[q2].Cells[44].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = strCheckBuy;
                string strBttom = Conversions.ToString(0);
                int loopEnd20 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (q2 = 0; q2 <= loopEnd20; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strBttom = Conversions.ToString(Operators.AddObject(strBttom, TransactionsTBLDataGridView.Rows[q2].Cells[45].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = strBttom;
                string strBttom1 = Conversions.ToString(0);
                int loopEnd21 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (q2 = 0; q2 <= loopEnd21; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strBttom1 = Conversions.ToString(Operators.AddObject(strBttom1, TransactionsTBLDataGridView.Rows[q2].Cells[46].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = strBttom1;
                string strBal = Conversions.ToString(0);
                int loopEnd22 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (q2 = 0; q2 <= loopEnd22; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        strBal = Conversions.ToString(Operators.AddObject(strBal, TransactionsTBLDataGridView.Rows[q2].Cells[53].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = strBal;
                string str19 = Conversions.ToString(0);
                int loopEnd23 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (q2 = 0; q2 <= loopEnd23; q2 = checked(q2 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[q2].Cells[9].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value, false))
                    {
                        str19 = Conversions.ToString(Operators.AddObject(str19, TransactionsTBLDataGridView.Rows[q2].Cells[54].Value));
                    }
                }
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = str19;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                r = checked(r + 1);
            }
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[9].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[9].Visible = true;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Employee Wise";
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text + "";
        }
    }
}
