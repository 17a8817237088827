/*
 * Derives the indirect-expense figures for a profit and loss grid and then appends a net profit
 * section to it. inDirectExpenses totals the debit and credit columns and removes the amounts
 * already placed in the direct and indirect income text boxes. It writes the net indirect expense
 * to IndirectExpTxt and then calls NetProfit. NetProfit reads that value together with
 * GrossProfitTxt and IndirectIncTxt, appends the summary rows and then opens the report actions.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;


namespace DordaFen
{
    public partial class FinanceReportFrm : Form
    {
        /// <summary>
        /// The Dr and Cr figures come from the grid totals minus the other three categories, so the
        /// category text boxes must already hold their values; Val reads a blank box as 0.
        /// </summary>
        private void inDirectExpenses()
        {
            string indirExpDr;
            string nonnull = Conversions.ToString(0);
            // Column 6 holds the Dr amounts, and the loop adds every row's value, starting from
            // "0", through late-bound addition.
            int num = checked(PandLVerticalTBLDataGridView.RowCount - 1);
            for (int i = 0;
                i <= num;
                i = checked(i + 1))
                nonnull = Conversions.ToString(Operators.AddObject((object)nonnull, PandLVerticalTBLDataGridView.Rows[i].Cells[6].Value));
            // Worked example: a Dr total of 1000 with direct income 200, direct expense 300 and
            // indirect income 100 gives indirect expense Dr 400.
            indirExpDr = Conversions.ToString(Conversions.ToDouble(nonnull) - (Conversion.Val(DirectIncDrTXT.Text) + Conversion.Val(DirectExpDrTxt.Text) + Conversion.Val(IndirectIncDrTxt.Text)));
            IndirectExpDrTxt.Text = indirExpDr;
            string indirExpCr = Conversions.ToString(0);
            int num2 = checked(PandLVerticalTBLDataGridView.RowCount - 1);
            for (int j = 0;
                j <= num2;
                j = checked(j + 1))
                indirExpCr = Conversions.ToString(Operators.AddObject((object)indirExpCr, PandLVerticalTBLDataGridView.Rows[j].Cells[7].Value));
            // The same derivation for the Cr side uses column 7 and the Cr boxes.
            indirExpCr = Conversions.ToString(Conversions.ToDouble(indirExpCr) - (Conversion.Val(DirectIncCrTXT.Text) + Conversion.Val(DirectExpCrTxt.Text) + Conversion.Val(IndirectIncCrTxt.Text)));
            IndirectExpCrTxt.Text = indirExpCr;
            // AddNew makes the new row current, so each following CurrentRow assignment labels the
            // row just appended.
            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"   ";

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"Net Indirect Expenses";

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)("     Total Dr : " + Conversions.ToString(Conversion.Val(indirExpDr)));

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)("     Total Cr : " + Conversions.ToString(Conversion.Val(indirExpCr)));

            PandLVerticalTBLBindingSource.AddNew();
            // Net indirect expense is Dr minus Cr; for example, 400 Dr and 150 Cr gives 250.
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)("     Total : " + Conversions.ToString(Conversion.Val(indirExpDr) - Conversion.Val(indirExpCr)));

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"   ";

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"   ";

            // NetProfit reads this box, so it has to be set before the call below.
            IndirectExpTxt.Text = Conversions.ToString(Conversion.Val(indirExpDr) - Conversion.Val(indirExpCr));
            NetProfit();
        }

        /// <summary>
        /// Appends a highlighted heading and four rows whose amounts go in column 6: gross profit,
        /// indirect income, indirect expenses and their net.
        /// </summary>
        private void NetProfit()
        {
            // These null arguments are passed to the preview handler at the end.
            object sender = default;
            EventArgs e = default;
            PandLVerticalTBLBindingSource.AddNew();
            DataGridViewRow row = PandLVerticalTBLDataGridView.CurrentRow;
            row.Cells[2].Value = (object)"NET PROFIT";
            row.DefaultCellStyle.BackColor = Color.Teal;
            row.DefaultCellStyle.ForeColor = Color.White;

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"          Gross Profit";
            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = (object)GrossProfitTxt.Text;

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"          Add: Indirect Income";
            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = (object)IndirectIncTxt.Text;

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"          Less: Indirect Expenses";
            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = (object)IndirectExpTxt.Text;

            PandLVerticalTBLBindingSource.AddNew();
            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object)"          Net Profit";
            // Net profit is gross profit plus indirect income minus indirect expenses; for
            // example, 5000 + 300 - 250 = 4550.
            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = (object)(Conversion.Val(GrossProfitTxt.Text) + Conversion.Val(IndirectIncTxt.Text) - Conversion.Val(IndirectExpTxt.Text));

            // The total is read back from the row just written, so NetProfitTxt matches the grid.
            NetProfitTxt.Text = Conversions.ToString(Conversion.Val(RuntimeHelpers.GetObjectValue(PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value)));

            BSRadio.Enabled = true;
            Panel2.Enabled = true;
            Panel3.Enabled = true;
            // Enables further report options and triggers the preview as if its button were
            // clicked.
            PandLPreviewBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
    }
}
