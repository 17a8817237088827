using System;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class Update2Frm : global::System.Windows.Forms.Form
    {
        private void ProductionBtn_Click(object sender, System.EventArgs e)
        {
            int x = checked(BranchHeadTblDataGridView.RowCount + 1);
            int i;
            BranchHeadTblBindingSource.MoveFirst();
            for (i = 1; i < Conversion.Val(x); i++)
            {
                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Production'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Production";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Production";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Physical Stock'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Physical Stock";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Physical Stock";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }


                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Proforma Invoice'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Proforma Invoice";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Proforma Invoice";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Project'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Project";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Project";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Location Transfer'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Location Transfer";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Location Transfer";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                VoucherSettingTBLBindingSource.Filter = "VoucherName ='JournalAdv'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "JournalAdv";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "JournalAdv";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Receipt (Customers)'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Receipt (Customers)";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Receipt (Customers)";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[3].Value = "Show Print Preview";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[4].Value = "Allow";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[5].Value = "Receipt (Customers)";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[6].Value = "To :";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[7].Value = "Voucher No. ";
                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }


                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Payment (Suppliers)'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Payment (Suppliers)";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Payment (Suppliers)";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[3].Value = "Show Print Preview";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[4].Value = "Allow";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[5].Value = "Payment (Suppliers)";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[6].Value = "To :";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[7].Value = "Voucher No. ";
                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                VoucherSettingTBLBindingSource.Filter = "VoucherName ='Journal'and VoucherBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(BranchNameTextBox.Text, VoucherBranchTextBox.Text, false) != 0)
                {
                    VoucherSettingTBLBindingSource.AddNew();
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[0].Value = "Journal";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value = "Journal";
                    VoucherSettingTBLDataGridView.CurrentRow.Cells[2].Value = BranchNameTextBox.Text;

                    Validate();
                    VoucherSettingTBLBindingSource.EndEdit();
                    VoucherSettingTBLTableAdapter.Update(DordaFenDBDataSet);
                }

                StockLocationHeadBindingSource.Filter = "StockLocBranch ='" + BranchNameTextBox.Text.Replace("'", "''") + "'";
                if (Operators.CompareString(StockLocBranchTextBox.Text, "", false) == 0)
                {
                    StockLocationHeadBindingSource.AddNew();
                    StockLocationHeadDataGridView.CurrentRow.Cells[1].Value = BranchNameTextBox.Text;
                    StockLocationHeadDataGridView.CurrentRow.Cells[2].Value = "<Default>";

                    Validate();
                    StockLocationHeadBindingSource.EndEdit();
                    StockLocationHeadTableAdapter.Update(DordaFenDBDataSet);
                }

                BranchHeadTblBindingSource.MoveNext();
            }

            BranchHeadTblBindingSource.MoveFirst();

            AdminBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);

        }


        private void AdminBtn_Click(object sender, System.EventArgs e)
        {


            UserAcc2BindingSource.Filter = "UserName ='admin'";
            if ((Operators.CompareString(UserNameTextBox.Text, "", false) == 0))
            {
                UserAcc2BindingSource.AddNew();
                UserNameTextBox.Text = "admin";
                PasswordTextBox.Text = "admin";
                UserRollTextBox.Text = "Admin";
                UsrBranchTextBox.Text = "Main Branch";

                Validate();
                UserAcc2BindingSource.EndEdit();
                UserAcc2TableAdapter.Update(DordaFenDBDataSet);
            }

            PermissionBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
    }
}
