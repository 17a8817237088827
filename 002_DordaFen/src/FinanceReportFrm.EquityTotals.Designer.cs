using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class FinanceReportFrm : System.Windows.Forms.Form
    {
        private void BSEquity()
        {
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "                   PROFIT AND LOSS ACCOUNT - CURRENT PERIOD";


            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = 0;
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = Conversion.Val(NetProfitTxt.Text);
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

            string TXT;
            TXT = Conversions.ToString(0);

            int I;



            var loopTo = BalanceSheetVerticalTBLDataGridView.RowCount - 1;
            for (I = 0; I <= loopTo; I++)
                TXT = Conversions.ToString(Operators.AddObject(TXT, BalanceSheetVerticalTBLDataGridView.Rows[I].Cells[6].Value));
            EquityDrTxt.Text = Conversions.ToString(Conversion.Val(TXT) - Conversion.Val(AssetDrTxt.Text));

            string TXT2;
            TXT2 = Conversions.ToString(0);

            int M;
            var loopTo1 = BalanceSheetVerticalTBLDataGridView.RowCount - 1;
            for (M = 0; M <= loopTo1; M++)
                TXT2 = Conversions.ToString(Operators.AddObject(TXT2, BalanceSheetVerticalTBLDataGridView.Rows[M].Cells[7].Value));
            EquityCrTxt.Text = Conversions.ToString(Conversion.Val(TXT2) - Conversion.Val(AssetCrTxt.Text));

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "TOTAL EQUITY / CAPITAL";
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Dr : " + Conversions.ToString(Conversion.Val(EquityDrTxt.Text));
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Cr : " + Conversions.ToString(Conversion.Val(EquityCrTxt.Text));
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total : " + Conversions.ToString(Conversion.Val(EquityDrTxt.Text) - Conversion.Val(EquityCrTxt.Text));
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";



            ScrollTreeViewNodes8();
        }
    }
}
