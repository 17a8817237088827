/*
 * Seeds default rows into several tables of DordaFenDBDataSet and fills blank ledger display
 * names. It runs as one chain of handlers, each calling the next: account groups, tax heads,
 * ledger heads, serial settings, item head settings and serial ledger settings, then
 * VoucherNamesBtn_Click. Each named default follows the same pattern: set the binding source
 * Filter to that name, test a bound text box for empty text, and only then AddNew a row, fill its
 * grid cells by column index, Validate, EndEdit and Update through the table adapter. The three
 * settings tables at the end are seeded only when their grid shows no rows at all. Each row is
 * saved by its own Update, so rows written before a failing step stay saved, and the later steps
 * never run.
 */
using DordaFen;
using Microsoft.VisualBasic;
using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class Update2Frm : Form
    {
        #region AccountGroupHead
        /// <summary>
        /// Starts the chain. For each of the three groups, cells 1 to 3 receive the group name, a
        /// class (Assets or Liabilities) and the side, Dr or Cr.
        /// </summary>
        void AccGroupBtn_Click(object sender, EventArgs e)
        {
            // Loan Receivables
            AccountGroupHeadBindingSource.Filter = "GroupName = 'Loan Receivables'";
            // A row is added only when GroupNameTextBox is empty after the filter is applied. When
            // the box shows any text, that group is left as it is and nothing is written.
            if (GroupNameTextBox.Text == "")
            {
                // BindingSource.AddNew makes the new item the current one, and the cell writes
                // below go to the grid's CurrentRow. Column 0 is never written here.
                AccountGroupHeadBindingSource.AddNew();
                AccountGroupHeadDataGridView.CurrentRow.Cells[1].Value = "Loan Receivables";
                AccountGroupHeadDataGridView.CurrentRow.Cells[2].Value = "Assets";
                AccountGroupHeadDataGridView.CurrentRow.Cells[3].Value = "Dr";

                // Validate commits the focused control. EndEdit then turns the pending new row
                // into a real DataTable row, and only after that can the table adapter's Update
                // see it. Calling Update before EndEdit would leave the new row out of the save.
                Validate();
                AccountGroupHeadBindingSource.EndEdit();
                // Update writes to the database at once. Nothing here catches exceptions, so a
                // failure stops this method and every step chained after it.
                AccountGroupHeadTableAdapter.Update(DordaFenDBDataSet);
            }

            // Loan Payables
            AccountGroupHeadBindingSource.Filter = "GroupName = 'Loan Payables'";
            if (GroupNameTextBox.Text == "")
            {
                AccountGroupHeadBindingSource.AddNew();
                AccountGroupHeadDataGridView.CurrentRow.Cells[1].Value = "Loan Payables";
                AccountGroupHeadDataGridView.CurrentRow.Cells[2].Value = "Liabilities";
                AccountGroupHeadDataGridView.CurrentRow.Cells[3].Value = "Cr";

                Validate();
                AccountGroupHeadBindingSource.EndEdit();
                AccountGroupHeadTableAdapter.Update(DordaFenDBDataSet);
            }

            // Long Term Liabilities
            AccountGroupHeadBindingSource.Filter = "GroupName = 'Long Term Liabilities'";
            if (GroupNameTextBox.Text == "")
            {
                AccountGroupHeadBindingSource.AddNew();
                AccountGroupHeadDataGridView.CurrentRow.Cells[1].Value = "Long Term Liabilities";
                AccountGroupHeadDataGridView.CurrentRow.Cells[2].Value = "Liabilities";
                AccountGroupHeadDataGridView.CurrentRow.Cells[3].Value = "Cr";

                Validate();
                AccountGroupHeadBindingSource.EndEdit();
                AccountGroupHeadTableAdapter.Update(DordaFenDBDataSet);
            }
            // The last filter, Long Term Liabilities, stays on AccountGroupHeadBindingSource when
            // control moves on to the tax heads.
            TaxClassBtn_Click(sender, e);
        }
        #endregion AccountGroupHead
        #region TaxHead
        /// <summary>
        /// Seeds five tax heads keyed by TaxSpecifcID, using TaxSpecifcIDTextBox as the emptiness
        /// test. Values are written as strings. Cells 2 and 3 hold 10 or 15 for the VAT rows and 0
        /// otherwise, and cells 4 to 7 are always 0.
        /// </summary>
        void TaxClassBtn_Click(object sender, EventArgs e)
        {
            // PROFIT MARGIN 21
            TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'PROFIT MARGIN 21'";

            if (TaxSpecifcIDTextBox.Text == "")
            {
                TaxHeadTblBindingSource.AddNew();
                TaxHeadTblDataGridView.CurrentRow.Cells[1].Value = "PROFIT MARGIN 21";
                TaxHeadTblDataGridView.CurrentRow.Cells[2].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[3].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[4].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[5].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[6].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[7].Value = "0";

                Validate();
                TaxHeadTblBindingSource.EndEdit();
                TaxHeadTblTableAdapter.Update(DordaFenDBDataSet);
            }

            //  PROFIT MARGIN 10%
            TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'PROFIT MARGIN 10%'";

            // Inside a quoted literal compared with =, the % is an ordinary character. This filter
            // therefore matches only the exact text PROFIT MARGIN 10%; % would act as a wildcard
            // only with LIKE.
            if (TaxSpecifcIDTextBox.Text == "")
            {
                TaxHeadTblBindingSource.AddNew();
                TaxHeadTblDataGridView.CurrentRow.Cells[1].Value = "PROFIT MARGIN 10%";
                TaxHeadTblDataGridView.CurrentRow.Cells[2].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[3].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[4].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[5].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[6].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[7].Value = "0";

                Validate();
                TaxHeadTblBindingSource.EndEdit();
                TaxHeadTblTableAdapter.Update(DordaFenDBDataSet);
            }


            //  EXEMPT
            TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'EXEMPT'";

            if (TaxSpecifcIDTextBox.Text == "")
            {
                TaxHeadTblBindingSource.AddNew();
                TaxHeadTblDataGridView.CurrentRow.Cells[1].Value = "EXEMPT";
                TaxHeadTblDataGridView.CurrentRow.Cells[2].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[3].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[4].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[5].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[6].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[7].Value = "0";

                Validate();
                TaxHeadTblBindingSource.EndEdit();
                TaxHeadTblTableAdapter.Update(DordaFenDBDataSet);
            }

            // VAT 10%
            TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'VAT 10%'";

            // This is the first head whose cells 2 and 3 are not zero; both get 10, as the VAT 15%
            // row below gets 15.
            if (TaxSpecifcIDTextBox.Text == "")
            {
                TaxHeadTblBindingSource.AddNew();
                TaxHeadTblDataGridView.CurrentRow.Cells[1].Value = "VAT 10%";
                TaxHeadTblDataGridView.CurrentRow.Cells[2].Value = "10";
                TaxHeadTblDataGridView.CurrentRow.Cells[3].Value = "10";
                TaxHeadTblDataGridView.CurrentRow.Cells[4].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[5].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[6].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[7].Value = "0";

                Validate();
                TaxHeadTblBindingSource.EndEdit();
                TaxHeadTblTableAdapter.Update(DordaFenDBDataSet);
            }


            // VAT 15%
            TaxHeadTblBindingSource.Filter = "TaxSpecifcID = 'VAT 15%'";

            if (TaxSpecifcIDTextBox.Text == "")
            {
                TaxHeadTblBindingSource.AddNew();
                TaxHeadTblDataGridView.CurrentRow.Cells[1].Value = "VAT 15%";
                TaxHeadTblDataGridView.CurrentRow.Cells[2].Value = "15";
                TaxHeadTblDataGridView.CurrentRow.Cells[3].Value = "15";
                TaxHeadTblDataGridView.CurrentRow.Cells[4].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[5].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[6].Value = "0";
                TaxHeadTblDataGridView.CurrentRow.Cells[7].Value = "0";

                Validate();
                TaxHeadTblBindingSource.EndEdit();
                TaxHeadTblTableAdapter.Update(DordaFenDBDataSet);
            }
            // The tax heads are done; the chain continues with the ledger heads.
            LedDisplayName_Click(sender, e);
        }
        #endregion TaxHead
        #region LedgerHead
        /// <summary>
        /// Works in two phases. It first walks every visible ledger row and fills empty display
        /// names from cell 1, saving that in one Update. It then seeds five named ledgers under
        /// per-name filters.
        /// </summary>
        void LedDisplayName_Click(object sender, EventArgs e)
        {
            int rIndex;
            // RowCount plus one, with a loop that starts at 1 and uses a strict less-than test,
            // gives exactly RowCount passes. For example, with 4 grid rows, rIndex is 5 and i runs
            // from 1 to 4.
            rIndex = LedgerHeadTblDataGridView.RowCount + 1;
            // The walk starts at the first position, so each pass handles the row at the current
            // binding position and then steps forward.
            LedgerHeadTblBindingSource.MoveFirst();
            for (int i = 1; i < Conversion.Val(rIndex); i++)
            {
                // The test reads LedDisplayNameTextBox, but the copy goes through grid cells. When
                // the box is empty, cell 1 of the current row is copied into cell 2.
                if (LedDisplayNameTextBox.Text == "")
                    LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
                // On the last row, MoveNext does not move past the last item, so the final pass
                // cannot run off the end.
                LedgerHeadTblBindingSource.MoveNext();
            }
            // The filled display names are committed and saved before any of the filters below
            // narrow the rows the binding source exposes.
            Validate();
            LedgerHeadTblBindingSource.EndEdit();
            LedgerHeadTblTableAdapter.Update(DordaFenDBDataSet);
            LedgerHeadTblBindingSource.MoveFirst();

            // Discount Allowed
            LedgerHeadTblBindingSource.Filter = "LedName ='Discount Allowed'";
            if (LedNameTextBox.Text == "")
            {
                LedgerHeadTblBindingSource.AddNew();
                LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value = "Discount Allowed";
                LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = "Discount Allowed";
                LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value = "Discount Allowed";
                LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value = "Expenses";
                LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value = "Indirect Expenses";
                LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value = "Normal";
                LedgerHeadTblDataGridView.CurrentRow.Cells[7].Value = "NONE";
                LedgerHeadTblDataGridView.CurrentRow.Cells[8].Value = "Dr";

                Validate();
                LedgerHeadTblBindingSource.EndEdit();
                LedgerHeadTblTableAdapter.Update(DordaFenDBDataSet);
                // After each save, the binding source returns to its first position before the
                // next filter is applied.
                LedgerHeadTblBindingSource.MoveFirst();
            }

            // Write Off
            LedgerHeadTblBindingSource.Filter = "LedName ='Write Off'";
            if (LedNameTextBox.Text == "")
            {
                LedgerHeadTblBindingSource.AddNew();
                LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value = "Write Off";
                LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = "Write Off";
                LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value = "Write Off";
                LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value = "Expenses";
                LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value = "Indirect Expenses";
                LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value = "Normal";
                LedgerHeadTblDataGridView.CurrentRow.Cells[7].Value = "NONE";
                LedgerHeadTblDataGridView.CurrentRow.Cells[8].Value = "Dr";

                Validate();
                LedgerHeadTblBindingSource.EndEdit();
                LedgerHeadTblTableAdapter.Update(DordaFenDBDataSet);
                LedgerHeadTblBindingSource.MoveFirst();
            }

            // Discount Received
            LedgerHeadTblBindingSource.Filter = "LedName ='Discount Received'";
            if (LedNameTextBox.Text == "")
            {
                LedgerHeadTblBindingSource.AddNew();
                LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value = "Discount Received";
                LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = "Discount Received";
                LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value = "Discount Received";
                LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value = "Income";
                LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value = "Indirect Income";
                LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value = "Normal";
                LedgerHeadTblDataGridView.CurrentRow.Cells[7].Value = "NONE";
                // Discount Received is the only ledger in this list set to Cr; the other four are
                // Dr.
                LedgerHeadTblDataGridView.CurrentRow.Cells[8].Value = "Cr";

                Validate();
                LedgerHeadTblBindingSource.EndEdit();
                LedgerHeadTblTableAdapter.Update(DordaFenDBDataSet);
                LedgerHeadTblBindingSource.MoveFirst();
            }

            // Inventory
            LedgerHeadTblBindingSource.Filter = "LedName ='Inventory'";
            if (LedNameTextBox.Text == "")
            {
                LedgerHeadTblBindingSource.AddNew();
                LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value = "Inventory";
                LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = "Inventory";
                LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value = "Inventory";
                LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value = "Current Assets";
                LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value = "Assets";
                LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value = "Normal";
                LedgerHeadTblDataGridView.CurrentRow.Cells[7].Value = "NONE";
                LedgerHeadTblDataGridView.CurrentRow.Cells[8].Value = "Dr";

                Validate();
                LedgerHeadTblBindingSource.EndEdit();
                LedgerHeadTblTableAdapter.Update(DordaFenDBDataSet);
                LedgerHeadTblBindingSource.MoveFirst();
            }

            // Customs Duty
            LedgerHeadTblBindingSource.Filter = "LedName ='Customs Duty'";
            if (LedNameTextBox.Text == "")
            {
                LedgerHeadTblBindingSource.AddNew();
                LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value = "Customs Duty";
                LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = "Customs Duty";
                LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value = "Customs Duty";
                LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value = "Direct Expenses";
                LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value = "Direct Expenses";
                LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value = "Normal";
                LedgerHeadTblDataGridView.CurrentRow.Cells[7].Value = "NONE";
                LedgerHeadTblDataGridView.CurrentRow.Cells[8].Value = "Dr";

                Validate();
                LedgerHeadTblBindingSource.EndEdit();
                LedgerHeadTblTableAdapter.Update(DordaFenDBDataSet);
                LedgerHeadTblBindingSource.MoveFirst();
            }

            // The ledger heads are done; the chain continues with the serial settings table.
            SerialsBTN_Click(sender, e);
        }
        #endregion LedgerHead
        #region SerialsTBL
        /// <summary>
        /// Conversion.Val("0") yields 0.0, so this test is simply RowCount equal to zero. Any
        /// existing row, whatever it holds, skips the step, and the new row leaves cells 2 and 3
        /// unwritten.
        /// </summary>
        void SerialsBTN_Click(object sender, EventArgs e)
        {
            if (SerialsTBLDataGridView.RowCount == Conversion.Val("0"))
            {
                SerialsTBLBindingSource.AddNew();
                SerialsTBLDataGridView.CurrentRow.Cells[1].Value = "Disable";
                SerialsTBLDataGridView.CurrentRow.Cells[4].Value = "Reject Special Characters";
                SerialsTBLDataGridView.CurrentRow.Cells[5].Value = "Disable";

                Validate();
                SerialsTBLBindingSource.EndEdit();
                SerialsTBLTableAdapter.Update(DordaFenDBDataSet);
            }

            PricePercent_Click(sender, e);
        }
        #endregion SerialsTBL
        #region ItemHeadSettings
        /// <summary>
        /// Uses the same empty-grid rule. Unlike the string values written to the other tables,
        /// cells 1 to 5 here receive the integer 0.
        /// </summary>
        void PricePercent_Click(object sender, EventArgs e)
        {
            if (ItemHeadSettingsDataGridView.RowCount == Conversion.Val("0"))
            {
                ItemHeadSettingsBindingSource.AddNew();
                ItemHeadSettingsDataGridView.CurrentRow.Cells[1].Value = 0;
                ItemHeadSettingsDataGridView.CurrentRow.Cells[2].Value = 0;
                ItemHeadSettingsDataGridView.CurrentRow.Cells[3].Value = 0;
                ItemHeadSettingsDataGridView.CurrentRow.Cells[4].Value = 0;
                ItemHeadSettingsDataGridView.CurrentRow.Cells[5].Value = 0;

                Validate();
                ItemHeadSettingsBindingSource.EndEdit();
                ItemHeadSettingsTableAdapter.Update(DordaFenDBDataSet);
            }
            SerialLedBtn_Click(sender, e);
        }
        #endregion ItemHeadSettings
        #region SerialsLedTBL
        /// <summary>
        /// Uses the same empty-grid rule and writes only cell 1. It then hands on to
        /// VoucherNamesBtn_Click, so the chain continues after this table whether or not a row was
        /// added.
        /// </summary>
        void SerialLedBtn_Click(object sender, EventArgs e)
        {
            if (SerialsLedTBLDataGridView.RowCount == Conversion.Val("0"))
            {
                SerialsLedTBLBindingSource.AddNew();
                SerialsLedTBLDataGridView.CurrentRow.Cells[1].Value = "Disable";

                Validate();
                SerialsLedTBLBindingSource.EndEdit();
                SerialsLedTBLTableAdapter.Update(DordaFenDBDataSet);
            }
            VoucherNamesBtn_Click(sender, e);
        }
        #endregion SerialsLedTBL
    }
}
