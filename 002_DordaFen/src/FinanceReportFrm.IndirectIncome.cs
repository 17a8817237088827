/*
 * Collapses deeper rows of the profit-and-loss grid and totals the indirect-income columns, then
 * passes control to the tree-5 step. The pruning walk compares each row's level in cell 4 with the
 * row above it. It drops a row when that level is lower than the previous row's, waits 500 ms and
 * starts ScrollTreeViewNodes5. inDirectIncome sums the grid's cells 6 and 7 and takes off the
 * direct income and expense figures. It writes the results to the indirect text boxes, appends a
 * summary block of rows and hands over to the same next step.
 */
using System;
using System.Threading.Tasks;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen.My;

namespace DordaFen
{
    public partial class FinanceReportFrm : Form
    {
        private async void ScrollTreeViewNodes4()
        {
            int lCnt = 0;
            String id;
            int aLevel, bLevel, newLevel;
            lCnt = 1;
            // The walk starts at index 1 so there is always a row above to compare with. It stops
            // before index RowCount - 1, so the final grid row is never compared.
            while (lCnt > 0 && lCnt <= PandLVerticalTBLDataGridView.RowCount - 1)
            {
                id = Conversions.ToString(PandLVerticalTBLDataGridView.Rows[lCnt - 1].Cells[0].Value);
                aLevel = Conversions.ToInteger(PandLVerticalTBLDataGridView.Rows[lCnt - 1].Cells[4].Value);
                // A row with an empty cell 0 is not compared; the walk only steps past it.
                if (PandLVerticalTBLDataGridView.Rows[lCnt].Cells[0].Value != null)
                {
                    bLevel = Conversions.ToInteger(PandLVerticalTBLDataGridView.Rows[lCnt].Cells[4].Value);
                    // For example, a previous level of 3 and a current level of 1 give 2, so the
                    // current row is removed.
                    newLevel = aLevel - bLevel;
                    if (newLevel > 0)
                    {
                        // lCnt is not advanced here, so the row that moves up into lCnt is
                        // compared with the same previous row.
                        PandLVerticalTBLDataGridView.Rows.RemoveAt(lCnt);
                    }
                    else
                    {
                        lCnt = lCnt + 1;
                    }
                }
                else
                {
                    lCnt = lCnt + 1;
                    // Steps once more when the skip lands on the last index, so the loop condition
                    // ends the walk.
                    if (lCnt == PandLVerticalTBLDataGridView.RowCount - 1)
                        lCnt = lCnt + 1;
                }
            }

            await Task.Delay(500);
            ScrollTreeViewNodes5();
        }

        private void inDirectIncome()
        {
            string TotalIni = Conversions.ToString(0), TotalIni2 = Conversions.ToString(0);
            int IndirectSumRow = PandLVerticalTBLDataGridView.RowCount - 1;
            // The total covers every row currently in the grid, including any rows appended before
            // this call.
            for (int J = 0, loopTo = IndirectSumRow; J <= loopTo; J++)
                TotalIni = Conversions.ToString(Operators.AddObject(TotalIni, PandLVerticalTBLDataGridView.Rows[J].Cells[6].Value));
            // For example, a grid total of 1000, direct income Dr 300 and direct expense Dr 200
            // give 500. Conversion.Val reads non-numeric text as 0.
            string DrTotal = Conversions.ToString(Conversions.ToDouble(TotalIni) - (Conversion.Val(DirectIncDrTXT.Text) + Conversion.Val(DirectExpDrTxt.Text)));
            IndirectIncDrTxt.Text = DrTotal;
            for (int J = 0, loopTo1 = IndirectSumRow; J <= loopTo1; J++)
                TotalIni2 = Conversions.ToString(Operators.AddObject(TotalIni2, PandLVerticalTBLDataGridView.Rows[J].Cells[7].Value));
            string CrTotal = Conversions.ToString(Conversions.ToDouble(TotalIni2) - (Conversion.Val(DirectIncCrTXT.Text) + Conversion.Val(DirectExpCrTxt.Text)));
            IndirectIncCrTxt.Text = CrTotal;
            // Each AddNew appends a row, and the following line labels it through CurrentRow, so
            // the pairs must stay in this order.
            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "Net Indirect Income";
            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Cr : " + Conversions.ToString(Conversion.Val(CrTotal));
            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Dr : " + Conversions.ToString(Conversion.Val(DrTotal));
            PandLVerticalTBLBindingSource.AddNew();
            // The net is Cr minus Dr; for example, Cr 800 and Dr 500 show 300.
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total : " + Conversions.ToString(Conversion.Val(CrTotal) - Conversion.Val(DrTotal));
            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
            IndirectIncTxt.Text = Conversions.ToString(Conversion.Val(CrTotal) - Conversion.Val(DrTotal));
            ScrollTreeViewNodes5();
        }
    }
}
