using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ImportingFrm : System.Windows.Forms.Form
    {
        private static string EscapeFilterValue(string value)
        {
            return value == null ? "" : value.Replace("'", "''");
        }

        private void searchbtn_Click(object sender, System.EventArgs e)
        {
            // Checking ComboBox is Empty Or Not
            if (Operators.CompareString(ComboBox1.Text, "", false) == 0)
            {
                Interaction.MsgBox("Please Select A Voucher.");
            }
            else
            {
                // View Delivery Note
                if (Operators.CompareString(ComboBox1.Text, "Delivery Note", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Delivery Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                    }
                }

                // View Quotation
                if (Operators.CompareString(ComboBox1.Text, "Quotation", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Quotation'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Quotation'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Quotation'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Quotation'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }

                // View Proforma Invoice
                if (Operators.CompareString(ComboBox1.Text, "Proforma Invoice", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }


                // View Sales Order
                if (Operators.CompareString(ComboBox1.Text, "Sales Order", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Sales Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }


                // View Receipt Note
                if (Operators.CompareString(ComboBox1.Text, "Receipt Note", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Receipt Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }


                // View Purchase Order
                if (Operators.CompareString(ComboBox1.Text, "Purchase Order", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Purchase Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }


                // View Sales
                if (Operators.CompareString(ComboBox1.Text, "Sales", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Sales'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Sales'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }


                // View Job Card
                if (Operators.CompareString(ComboBox1.Text, "Job Card", false) == 0)
                {
                    // Checking Form is Open Or Not
                    if (MyProject.Forms.MainTransaction2.Visible == true)
                    {
                        // Checking Non Imported
                        if (RadioButton1.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Non Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Job Card'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }

                        // Checking Imported
                        if (RadioButton2.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Imported'and MSVoucherType ='Job Card'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking All
                        if (RadioButton3.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text);
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSVoucherType ='Job Card'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                        // Checking Partially Imported
                        if (RadioButton4.Checked == true)
                        {
                            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MyProject.Forms.MainTransaction2.PartyMain.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, "Partially Imported");
                            TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + EscapeFilterValue(MyProject.Forms.MainTransaction2.PartyMain.Text) + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Job Card'and MSBranch ='" + EscapeFilterValue(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                            TransactionSingleTBLDataGridView.Visible = true;
                        }
                    }
                }
            }
        }
    }
}
