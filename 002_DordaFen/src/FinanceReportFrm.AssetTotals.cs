/*
 * Totals the debit and credit columns of the balance sheet grid and shows each sum in its text
 * box. It then appends six rows to the grid through its binding source: a spacer, a heading, the
 * debit total, the credit total, their difference and another spacer.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class FinanceReportFrm : System.Windows.Forms.Form
    {
        private void BSAssets()
        {
            {
                string Dr;

                // The running sum is kept as text. Operators.AddObject converts it for each
                // addition, and the result is stored as text again.
                Dr = Conversions.ToString(0);
                // The row count is read before any summary rows are appended, so the totals cover
                // only the existing rows.
                int L1 = checked(BalanceSheetVerticalTBLDataGridView.RowCount - 1);
                for (int i = 0; i <= L1; i = checked(i + 1))
                    Dr = Conversions.ToString(Operators.AddObject(Dr, BalanceSheetVerticalTBLDataGridView.Rows[i].Cells[6].Value));
                AssetDrTxt.Text = Dr;
                string Cr;

                Cr = Conversions.ToString(0);
                int L2 = checked(BalanceSheetVerticalTBLDataGridView.RowCount - 1);
                for (int i1 = 0; i1 <= L2; i1 = checked(i1 + 1))
                    Cr = Conversions.ToString(Operators.AddObject(Cr, BalanceSheetVerticalTBLDataGridView.Rows[i1].Cells[7].Value));
                AssetCrTxt.Text = Cr;

                // Set the Total Text in Data Gridview


                BalanceSheetVerticalTBLBindingSource.AddNew();
                // AddNew makes the new row current, so each label lands in column 2 of the row
                // just added.
                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

                BalanceSheetVerticalTBLBindingSource.AddNew();
                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "TOTAL ASSETS";

                BalanceSheetVerticalTBLBindingSource.AddNew();
                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Dr : " + Conversions.ToString(Conversion.Val(Dr));

                BalanceSheetVerticalTBLBindingSource.AddNew();
                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Cr : " + Conversions.ToString(Conversion.Val(Cr));

                BalanceSheetVerticalTBLBindingSource.AddNew();
                // Debit minus credit; for example, Dr 500 and Cr 200 give "Total : 300".
                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total : " + Conversions.ToString(Conversion.Val(Dr) - (Conversion.Val(Cr)));

                BalanceSheetVerticalTBLBindingSource.AddNew();
                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
                ScrollTreeViewNodes7();
            }
        }
    }
}
