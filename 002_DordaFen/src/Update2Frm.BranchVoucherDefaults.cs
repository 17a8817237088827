/*
 * Seeds default rows into several bound tables, creating each one only when a filtered lookup
 * finds nothing. Button2_Click_1 walks the branch rows and makes sure each branch has four voucher
 * settings and a default stock location. PartyAreaBtn_Click, UpdateDataEntry_Click and
 * DefaultSMSSettingCreation_Click form a chain: each adds its own defaults and then calls the
 * next, ending in TaxCategBtn_Click. Every insert uses the same sequence: AddNew, fill the fields,
 * Validate, EndEdit, then the table adapter's Update writes DordaFenDBDataSet back to the
 * database.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen;

public partial class Update2Frm : Form
{
    /// <summary>
    /// For each branch row, adds voucher settings named Production, Physical Stock, Proforma
    /// Invoice and Project when missing, plus a &lt;Default&gt; stock location.
    /// BranchHeadTblBindingSource is rewound before and after the walk.
    /// </summary>
    private void Button2_Click_1(object sender, EventArgs e)
    {
        // One more than the grid's row count, so the loop runs once per row: with 3 rows Xa is 4
        // and i takes 1, 2, 3. With no rows there are no passes.
        int Xa = checked(BranchHeadTblDataGridView.RowCount + 1);
        BranchHeadTblBindingSource.MoveFirst();
        // Conversion.Val turns Xa into a double and ToInteger turns it back, so loopTo equals Xa.
        for (int i = 1, loopTo = Conversions.ToInteger(Conversion.Val(Xa)); i < loopTo; i++)
        {
            // Doubling single quotes keeps a branch name such as O'Neil a single literal in the
            // filter expressions below. The branch is read from the text box, which is expected to
            // follow the current branch row as MoveNext advances it.
            string branchFilterValue = BranchNameTextBox.Text.Replace("'", "''");

            // Voucher ------------------------------------------------------------------------------------------
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Production'and VoucherBranch ='" + branchFilterValue + "'";
            // After filtering, VoucherBranchTextBox shows the matching row's branch. When no row
            // matches, it differs from the branch name and a new row is added. The comparison is
            // case-sensitive, so a branch stored with different casing counts as missing.
            if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
            {
                VoucherSettingTBLBindingSource.AddNew();
                // Cells 0 and 1 both receive the voucher name and cell 2 the branch. The three
                // voucher blocks that follow use the same layout.
                VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Production";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Production";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;
                // Validate commits pending control edits and EndEdit completes the new row, so
                // Update has the finished row to save. Each insert is saved before the next filter
                // is applied.
                this.Validate();
                VoucherSettingTBLBindingSource.EndEdit();
                VoucherSettingTBLTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // ---------------------------------------------------------------------------------
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Physical Stock'and VoucherBranch ='" + branchFilterValue + "'";
            if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
            {
                VoucherSettingTBLBindingSource.AddNew();
                VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Physical Stock";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Physical Stock";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;
                this.Validate();
                VoucherSettingTBLBindingSource.EndEdit();
                VoucherSettingTBLTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // ---------------------------------------------------------------------------------
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Proforma Invoice'and VoucherBranch ='" + branchFilterValue + "'";
            if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
            {
                VoucherSettingTBLBindingSource.AddNew();
                VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Proforma Invoice";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Proforma Invoice";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;
                this.Validate();
                VoucherSettingTBLBindingSource.EndEdit();
                VoucherSettingTBLTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // ---------------------------------------------------------------------------------
            VoucherSettingTBLBindingSource.Filter = "VoucherName ='Project'and VoucherBranch ='" + branchFilterValue + "'";
            if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
            {
                VoucherSettingTBLBindingSource.AddNew();
                VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Project";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Project";
                VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;
                this.Validate();
                VoucherSettingTBLBindingSource.EndEdit();
                VoucherSettingTBLTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // ---------------------------------------------------------------------------------
            StockLocationHeadBindingSource.Filter = "StockLocBranch ='" + branchFilterValue + "'";
            // An empty StockLocBranchTextBox means the filter found no stock location for this
            // branch, so one named <Default> is created. Here the values are set through the bound
            // text boxes rather than through grid cells.
            if (Operators.CompareString(StockLocBranchTextBox.Text, "", false) == 0)
            {
                StockLocationHeadBindingSource.AddNew();
                StockLocBranchTextBox.Text = BranchNameTextBox.Text;
                StockLocationNameTextBox.Text = "<Default>";
                this.Validate();
                StockLocationHeadBindingSource.EndEdit();
                StockLocationHeadTableAdapter.Update(this.DordaFenDBDataSet);
            }

            // __________________________________________________________________________________
            BranchHeadTblBindingSource.MoveNext();
        }

        // Rewinds to the first branch. The last filters set inside the loop stay applied to the
        // voucher and stock location binding sources.
        BranchHeadTblBindingSource.MoveFirst();
    }

    /// <summary>
    /// Adds a &lt;Default&gt; party area with delivery driver "Employee" when the filter finds
    /// none, then passes on to UpdateDataEntry_Click.
    /// </summary>
    private void PartyAreaBtn_Click(object sender, EventArgs e)
    {
        AreaPartyTBLBindingSource.Filter = "PartyAreaName = '<Default>'";
        if (Operators.CompareString(PartyAreaNameTextBox.Text, "", false) == 0)
        {
            AreaPartyTBLBindingSource.AddNew();
            PartyAreaNameTextBox.Text = "<Default>";
            PartyAreaDelDriverTextBox.Text = "Employee";
            this.Validate();
            AreaPartyTBLBindingSource.EndEdit();
            AreaPartyTBLTableAdapter.Update(this.DordaFenDBDataSet);
        }

        // GetObjectValue hands a reference-type sender on unchanged, so the next handler receives
        // the same control.
        UpdateDataEntry_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    /// <summary>
    /// Each block re-filters on a different UpdName and treats an empty UpdNameTextBox as absence,
    /// creating that entry with status "No". The chain then continues with
    /// DefaultSMSSettingCreation_Click.
    /// </summary>
    private void UpdateDataEntry_Click(object sender, EventArgs e)
    {
        DataEntryUpdBindingSource.Filter = "UpdName = 'Update Total Cost Value'";
        if (Operators.CompareString(UpdNameTextBox.Text, "", false) == 0)
        {
            DataEntryUpdBindingSource.AddNew();
            UpdNameTextBox.Text = "Update Total Cost Value";
            StatusTextBox.Text = "No";
            this.Validate();
            DataEntryUpdBindingSource.EndEdit();
            DataEntryUpdTableAdapter.Update(this.DordaFenDBDataSet);
        }

        DataEntryUpdBindingSource.Filter = "UpdName = 'Update AccountSpecification'";
        if (Operators.CompareString(UpdNameTextBox.Text, "", false) == 0)
        {
            DataEntryUpdBindingSource.AddNew();
            UpdNameTextBox.Text = "Update AccountSpecification";
            StatusTextBox.Text = "No";
            this.Validate();
            DataEntryUpdBindingSource.EndEdit();
            DataEntryUpdTableAdapter.Update(this.DordaFenDBDataSet);
        }
        DataEntryUpdBindingSource.Filter = "UpdName = 'TransactionUpdV2'";
        if (Operators.CompareString(UpdNameTextBox.Text, "", false) == 0)
        {
            DataEntryUpdBindingSource.AddNew();
            UpdNameTextBox.Text = "TransactionUpdV2";
            StatusTextBox.Text = "No";
            this.Validate();
            DataEntryUpdBindingSource.EndEdit();
            DataEntryUpdTableAdapter.Update(this.DordaFenDBDataSet);
        }

        DefaultSMSSettingCreation_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    /// <summary>
    /// Unlike the other steps, this one tests the grid's row count instead of a filter. Any
    /// existing row, whatever its content, prevents the insert.
    /// </summary>
    private void DefaultSMSSettingCreation_Click(object sender, EventArgs e)
    {
        // RowCount is compared with the string "0" converted to a double, which amounts to a test
        // for zero rows.
        if (SMSSettingsTBLDataGridView.RowCount == Conversions.ToDouble("0"))
        {
            SMSSettingsTBLBindingSource.AddNew();
            // Cells 1 through 10 are set to "Default", and cell 0 is not assigned here.
            SMSSettingsTBLDataGridView.CurrentRow.Cells[1].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[2].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[3].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[4].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[5].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[6].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[7].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[8].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[9].Value = "Default";
            SMSSettingsTBLDataGridView.CurrentRow.Cells[10].Value = "Default";
            this.Validate();
            SMSSettingsTBLBindingSource.EndEdit();
            SMSSettingsTBLTableAdapter.Update(this.DordaFenDBDataSet);
        }

        // Control passes on to TaxCategBtn_Click, the next step in the chain.
        TaxCategBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }
}
