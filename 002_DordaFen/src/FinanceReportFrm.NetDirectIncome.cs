/*
 * Sums the debit and credit columns of the profit-and-loss grid, shows both totals in text boxes,
 * then appends summary rows for net direct income and a heading row that opens the direct expenses
 * section. Rows are appended through the binding source, and each label is written into whatever
 * grid row is current after AddNew. The method finishes by calling ScrollTreeViewNodes3.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Drawing;
using System.Windows.Forms;
namespace DordaFen
{
  public partial class FinanceReportFrm : Form
  {
        private void NetDirectIncome()
        {
            // Debit total from column 6, kept as a string and added through late-bound VB
            // addition; a numeric string plus a number adds numerically, so "0" plus a cell
            // holding 150 gives "150".
            string str1 = Conversions.ToString(0);
            int num1 = checked (this.PandLVerticalTBLDataGridView.RowCount - 1);
            for (int index = 0; index <= num1; ++index)
                str1 = Conversions.ToString(Operators.AddObject((object) str1, this.PandLVerticalTBLDataGridView.Rows[index].Cells[6].Value));
            this.DirectIncDrTXT.Text = str1;
            // Credit total, built the same way from column 7.
            string str2 = Conversions.ToString(0);
            int num2 = checked (this.PandLVerticalTBLDataGridView.RowCount - 1);
            for (int index = 0; index <= num2; ++index)
                str2 = Conversions.ToString(Operators.AddObject((object) str2, this.PandLVerticalTBLDataGridView.Rows[index].Cells[7].Value));
            this.DirectIncCrTXT.Text = str2;
            // Only column 2 of each appended row gets text; the blank rows act as spacers.
            this.PandLVerticalTBLBindingSource.AddNew();
            this.PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object) "   ";
            this.PandLVerticalTBLBindingSource.AddNew();
            this.PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object) "Net Direct Income";
            this.PandLVerticalTBLBindingSource.AddNew();
            // Val turns the string totals back into numbers for display.
            this.PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object) ("     Total Cr : " + Conversions.ToString(Conversion.Val(str2)));
            this.PandLVerticalTBLBindingSource.AddNew();
            this.PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object) ("     Total Dr : " + Conversions.ToString(Conversion.Val(str1)));
            this.PandLVerticalTBLBindingSource.AddNew();
            // Net is credit minus debit, so Cr 500 and Dr 200 give 300.
            this.PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object) ("     Total : " + Conversions.ToString(Conversion.Val(str2) - Conversion.Val(str1)));
            this.PandLVerticalTBLBindingSource.AddNew();
            this.PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = (object) "   ";
            this.PandLVerticalTBLBindingSource.AddNew();
            // Heading for the next section, coloured teal with white text so it stands apart from
            // data rows.
            DataGridViewRow currentRow = this.PandLVerticalTBLDataGridView.CurrentRow;
            currentRow.Cells[2].Value = (object) "DIRECT EXPENSES (COST OF SALES)";
            currentRow.DefaultCellStyle.BackColor = Color.Teal;
            currentRow.DefaultCellStyle.ForeColor = Color.White;
            this.ScrollTreeViewNodes3();
        }
  }
}
