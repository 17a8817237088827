using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        private void ByItemSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            if (Conversions.ToDouble(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) != Conversions.ToDouble("0"))
            {
                int i = checked(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                var loopTo = (int)Math.Round(Conversion.Val(i));
                for (int j = 1; j < loopTo; j = checked(j + 1))
                {
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            int row;
            var loopTo1 = checked(TransactionsTBLDataGridView.RowCount - 1);
            for (row = 0; row <= loopTo1; row = checked(row + 1))
            {
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[0].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[1].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[2].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[3].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[4].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[5].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[6].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[7].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[8].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[9].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[10].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[11].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[12].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[13].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[14].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[15].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[16].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[17].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[18].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[19].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[20].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[21].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[22].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[23].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[24].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[25].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[26].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[27].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[28].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[29].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[30].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[31].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[32].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[33].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[34].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[35].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[36].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[37].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[38].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[39].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[40].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[41].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[42].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[43].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[44].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[45].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[46].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[47].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[48].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[49].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[50].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[51].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[52].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[53].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[54].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[row].Cells[55].Value);
            }

            int row1;
            var loopTo2 = checked(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1);
            for (row1 = loopTo2; row1 >= 0; row1 = checked(row1 + -1))
            {
                int row2;
                var loopTo3 = checked(row1 - 1);
                for (row2 = loopTo3; row2 >= 0; row2 = checked(row2 + -1))
                {
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[row1].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[row2].Cells[14].Value, false))
                    {
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(row1);
                        break;
                    }
                }
            }

            int i1 = checked(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1);
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            var loopTo4 = (int)Math.Round(Conversion.Val(i1));
            int index;
            for (index = 1; index < loopTo4; index = checked(index + 1))
            {
                string total = Conversions.ToString(0);
                int row3;
                var loopTo5 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row3 = 0; row3 <= loopTo5; row3 = checked(row3 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row3].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total = Conversions.ToString(Operators.AddObject(total, TransactionsTBLDataGridView.Rows[row3].Cells[27].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = total;
                string total1 = Conversions.ToString(0);
                int row4;
                var loopTo6 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row4 = 0; row4 <= loopTo6; row4 = checked(row4 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row4].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total1 = Conversions.ToString(Operators.AddObject(total1, TransactionsTBLDataGridView.Rows[row4].Cells[42].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = total1;
                string total2 = Conversions.ToString(0);
                int row5;
                var loopTo7 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row5 = 0; row5 <= loopTo7; row5 = checked(row5 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row5].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total2 = Conversions.ToString(Operators.AddObject(total2, TransactionsTBLDataGridView.Rows[row5].Cells[43].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = total2;
                string total3 = Conversions.ToString(0);
                int row6;
                var loopTo8 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row6 = 0; row6 <= loopTo8; row6 = checked(row6 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row6].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total3 = Conversions.ToString(Operators.AddObject(total3, TransactionsTBLDataGridView.Rows[row6].Cells[44].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = total3;
                string total4 = Conversions.ToString(0);
                int row7;
                var loopTo9 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row7 = 0; row7 <= loopTo9; row7 = checked(row7 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row7].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total4 = Conversions.ToString(Operators.AddObject(total4, TransactionsTBLDataGridView.Rows[row7].Cells[45].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = total4;
                string total5 = Conversions.ToString(0);
                int row8;
                var loopTo10 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row8 = 0; row8 <= loopTo10; row8 = checked(row8 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row8].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total5 = Conversions.ToString(Operators.AddObject(total5, TransactionsTBLDataGridView.Rows[row8].Cells[46].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = total5;
                string total6 = Conversions.ToString(0);
                int row9;
                var loopTo11 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row9 = 0; row9 <= loopTo11; row9 = checked(row9 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row9].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total6 = Conversions.ToString(Operators.AddObject(total6, TransactionsTBLDataGridView.Rows[row9].Cells[53].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = total6;
                string total7 = Conversions.ToString(0);
                int row10;
                var loopTo12 = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (row10 = 0; row10 <= loopTo12; row10 = checked(row10 + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row10].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, false))
                        total7 = Conversions.ToString(Operators.AddObject(total7, TransactionsTBLDataGridView.Rows[row10].Cells[54].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = total7;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }

            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[12].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[12].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[14].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[15].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Item Wise";
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }

        internal virtual DateTimePicker DateTimePicker2 { [MethodImpl(MethodImplOptions.Synchronized)] get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DateTimePicker DateTimePicker1 { [MethodImpl(MethodImplOptions.Synchronized)] get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ComboBox VoucherCmb { [MethodImpl(MethodImplOptions.Synchronized)] get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual BindingSource TransactionsTBLBindingSource { [MethodImpl(MethodImplOptions.Synchronized)] get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridView TransactionsTBLDataGridView { [MethodImpl(MethodImplOptions.Synchronized)] get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}
