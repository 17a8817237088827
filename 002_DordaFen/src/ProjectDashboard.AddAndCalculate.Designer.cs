using System;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ProjectDashboard : Form
    {
        private void AddInventorybtn_Click(object sender, EventArgs e)
        {
            // Open Job Card form
            con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open) con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Inventory'";
            cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            var rdr = cmd21.ExecuteReader();
            if (rdr.Read()) newpermission.Text = rdr[0].ToString();
            con21.Close();

            if (newpermission.Text == "Block")
                Interaction.MsgBox("User Permission Denied");
            else
            {
                if (ProjVcNoTextBox.Text == "")
                    Interaction.MsgBox("Please Select A Project");
                else
                {
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.Width = global::DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.Height = global::DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                }
            }
        }

        private void DeleteBtn_Click(object sender, EventArgs e)
        {
            // Delete current row after permission check
            con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open) con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Delete Project'";
            cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            var rdr = cmd21.ExecuteReader();
            if (rdr.Read()) newpermission.Text = rdr[0].ToString();
            con21.Close();

            if (newpermission.Text == "Block")
                Interaction.MsgBox("User Permission Denied");
            else
            {
                if (ProjVcNoTextBox.Text == "")
                    Interaction.MsgBox("Please Select A Project");
                else
                {
                    // confirm
                    var dr = Interaction.MsgBox("Do You Want To Delete This Project ?", MsgBoxStyle.YesNoCancel, "Message");
                    switch (dr)
                    {
                        case MsgBoxResult.Yes:
                            // check values
                            if (Conversion.Val(inventoryvalue.Text) == 0 & Conversion.Val(paymentvalue.Text) == 0 & Conversion.Val(invvalue.Text) == 0 & Conversion.Val(receiptvalue.Text) == 0)
                            {
                                ProjectHeadBindingSource.RemoveCurrent();
                                this.Validate();
                                ProjectHeadBindingSource.EndEdit();
                                TableAdapterManager.UpdateAll(DordaFenDBDataSet);
                                Interaction.MsgBox("Successfully Deleted");
                                // Reload the form
                                this.Controls.Clear();
                                InitializeComponent();
                                ProjectDashboard_Load(e, e);
                            }
                            else
                            {
                                Interaction.MsgBox("Can't Delete. This Project Connected With Transactions.");
                            }
                            break;
                        case MsgBoxResult.Cancel:
                            break;
                        case MsgBoxResult.No:
                            break;
                    }
                }
            }
        }

        private void ProjectHeadDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void ProjectHeadDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            if (ProjectHeadDataGridView.RowCount != Conversions.ToDouble("0"))
                calcbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void addinvbtn_Click(object sender, EventArgs e)
        {
            // Open Sales form (Add Sales)
            con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open) con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Invoices'";
            cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            var rdr = cmd21.ExecuteReader();
            if (rdr.Read()) newpermission.Text = rdr[0].ToString();
            con21.Close();

            if (newpermission.Text == "Block")
                Interaction.MsgBox("User Permission Denied");
            else
            {
                if (ProjVcNoTextBox.Text == "")
                    Interaction.MsgBox("Please Select A Project");
                else
                {
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.Width = global::DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.Height = global::DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                    global::DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales";
                }
            }
        }

        private void PaymentAdd_Click(object sender, EventArgs e)
        {
            // Open Payment voucher
            con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open) con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Payment'";
            cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            var rdr = cmd21.ExecuteReader();
            if (rdr.Read()) newpermission.Text = rdr[0].ToString();
            con21.Close();

            if (newpermission.Text == "Block")
                Interaction.MsgBox("User Permission Denied");
            else
            {
                if (ProjVcNoTextBox.Text == "")
                    Interaction.MsgBox("Please Select A Project");
                else
                {
                    if (global::DordaFen.My.MyProject.Forms.RecPayFrm.Visible == true)
                        Interaction.MsgBox("Please Close The Opened Voucher.");
                    else
                    {
                        this.Cursor = Cursors.WaitCursor;
                        global::DordaFen.My.MyProject.Forms.RecPayFrm.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                        global::DordaFen.My.MyProject.Forms.RecPayFrm.Show();
                        global::DordaFen.My.MyProject.Forms.RecPayFrm.TittleHead.Text = "Payment";
                        this.Cursor = Cursors.Default;
                    }
                }
            }
        }

        private void addreceipt_Click(object sender, EventArgs e)
        {
            // Open Receipt voucher
            con21.ConnectionString = global::DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open) con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Receipts'";
            cmd21.Parameters.AddWithValue("@PerUserName", global::DordaFen.My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            var rdr = cmd21.ExecuteReader();
            if (rdr.Read()) newpermission.Text = rdr[0].ToString();
            con21.Close();

            if (newpermission.Text == "Block")
                Interaction.MsgBox("User Permission Denied");
            else
            {
                if (ProjVcNoTextBox.Text == "")
                    Interaction.MsgBox("Please Select A Project");
                else
                {
                    if (global::DordaFen.My.MyProject.Forms.RecPayFrm.Visible == true)
                        Interaction.MsgBox("Please Close The Opened Voucher.");
                    else
                    {
                        this.Cursor = Cursors.WaitCursor;
                        global::DordaFen.My.MyProject.Forms.RecPayFrm.MdiParent = global::DordaFen.My.MyProject.Forms.MdiMainFrm;
                        global::DordaFen.My.MyProject.Forms.RecPayFrm.Show();
                        global::DordaFen.My.MyProject.Forms.RecPayFrm.TittleHead.Text = "Receipt";
                        this.Cursor = Cursors.Default;
                    }
                }
            }
        }

        private void calcbtn_Click(object sender, EventArgs e)
        {
            string br = global::DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text.Replace("'", "''");
            string projRef = ProjVcNoTextBox.Text.Replace("'", "''");

            // Job Card total (inventoryvalue)
            LoadSingleValue($"SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Job Card' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", inventoryvalue);

            // Sales totals
            LoadSingleValue($"SELECT SUM(MGrandTotal) FROM TransactionsTBL WHERE MVoucherType = 'Sales' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", ExclVATLBL);
            LoadSingleValue($"SELECT SUM(MDiscountTotal) FROM TransactionsTBL WHERE MVoucherType = 'Sales' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", DiscTot);

            // Purchase totals
            LoadSingleValue($"SELECT SUM(MGrandTotal) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", PexclVAT);
            LoadSingleValue($"SELECT SUM(MDiscountTotal) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", PDiscount);

            // Invoiced amounts
            LoadSingleValue($"SELECT SUM(MNetTotal) FROM TransactionsTBL WHERE MVoucherType = 'Sales' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", invvalue);
            LoadSingleValue($"SELECT SUM(MNetTotal) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' AND MBranch = '{br}' AND MProjectRef = '{projRef}'", purchasevalue);

            // Payments and receipts
            LoadSingleValue($"SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinVoucherType = 'Payment' AND LedSinBranch = '{br}' AND LedSingProjectRef = '{projRef}'", paymentvalue);
            LoadSingleValue($"SELECT SUM(LedSinAmount) FROM LedgerVoucherTBL WHERE LedSinVoucherType = 'Receipt' AND LedSinBranch = '{br}' AND LedSingProjectRef = '{projRef}'", receiptvalue);

            // Cash / Bank inv
            LoadSingleValue($"SELECT SUM(MSMOPCashAmt) FROM TransactionSingleTBL WHERE MSVoucherType = 'Sales' AND MSBranch = '{br}' AND MSProjectRef = '{projRef}'", CashInvAmt);
            LoadSingleValue($"SELECT SUM(MSMOPBankAmt) FROM TransactionSingleTBL WHERE MSVoucherType = 'Sales' AND MSBranch = '{br}' AND MSProjectRef = '{projRef}'", BankInvAmt);

            // Quotation count
            LoadSingleValue($"SELECT COUNT(MSID) FROM TransactionSingleTBL WHERE MSVoucherType = 'Quotation' AND MSBranch = '{br}' AND MSProjectRef = '{projRef}'", qotcount);

            // Compute derived amounts
            InvoicedAmtLbl.Text = invvalue.Text;
            ReceiptAmt.Text = receiptvalue.Text;
            CollectedTotal.Text = Conversions.ToString(Conversion.Val(CashInvAmt.Text) + Conversion.Val(BankInvAmt.Text) + Conversion.Val(ReceiptAmt.Text));
            BalanceAmt.Text = Conversions.ToString(Conversion.Val(InvoicedAmtLbl.Text) - Conversion.Val(CollectedTotal.Text));
            InventoryLBL.Text = inventoryvalue.Text;
            PurchaseExcVAT.Text = Conversions.ToString(Conversion.Val(PexclVAT.Text) - Conversion.Val(PDiscount.Text));
            PaymentLBL.Text = paymentvalue.Text;
            ProjectCost.Text = Conversions.ToString(Conversion.Val(InventoryLBL.Text) + Conversion.Val(PurchaseExcVAT.Text) + Conversion.Val(PaymentLBL.Text));
            BillAmtExclVAT.Text = Conversions.ToString(Conversion.Val(ExclVATLBL.Text) - Conversion.Val(DiscTot.Text));
            ProjectProfitLBL.Text = Conversions.ToString(Conversion.Val(BillAmtExclVAT.Text) - Conversion.Val(ProjectCost.Text));

            // formatting
            string fmt = "{0:" + global::DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
            if (inventoryvalue.Text == "") inventoryvalue.Text = "0";
            inventoryvalue.Text = string.Format(fmt, Conversions.ToDouble(inventoryvalue.Text)); inventoryvalue.Text = inventoryvalue.Text.Replace(",", string.Empty);
            if (purchasevalue.Text == "") purchasevalue.Text = "0";
            purchasevalue.Text = string.Format(fmt, Conversions.ToDouble(purchasevalue.Text)); purchasevalue.Text = purchasevalue.Text.Replace(",", string.Empty);
            if (paymentvalue.Text == "") paymentvalue.Text = "0";
            paymentvalue.Text = string.Format(fmt, Conversions.ToDouble(paymentvalue.Text)); paymentvalue.Text = paymentvalue.Text.Replace(",", string.Empty);
            if (invvalue.Text == "") invvalue.Text = "0";
            invvalue.Text = string.Format(fmt, Conversions.ToDouble(invvalue.Text)); invvalue.Text = invvalue.Text.Replace(",", string.Empty);
            if (receiptvalue.Text == "") receiptvalue.Text = "0";
            receiptvalue.Text = string.Format(fmt, Conversions.ToDouble(receiptvalue.Text)); receiptvalue.Text = receiptvalue.Text.Replace(",", string.Empty);
            if (InventoryLBL.Text == "") InventoryLBL.Text = "0";
            InventoryLBL.Text = string.Format(fmt, Conversions.ToDouble(InventoryLBL.Text)); InventoryLBL.Text = InventoryLBL.Text.Replace(",", string.Empty);
            if (PurchaseExcVAT.Text == "") PurchaseExcVAT.Text = "0";
            PurchaseExcVAT.Text = string.Format(fmt, Conversions.ToDouble(PurchaseExcVAT.Text)); PurchaseExcVAT.Text = PurchaseExcVAT.Text.Replace(",", string.Empty);
            if (PaymentLBL.Text == "") PaymentLBL.Text = "0";
            PaymentLBL.Text = string.Format(fmt, Conversions.ToDouble(PaymentLBL.Text)); PaymentLBL.Text = PaymentLBL.Text.Replace(",", string.Empty);
            if (ProjectCost.Text == "") ProjectCost.Text = "0";
            ProjectCost.Text = string.Format(fmt, Conversions.ToDouble(ProjectCost.Text)); ProjectCost.Text = ProjectCost.Text.Replace(",", string.Empty);
            if (BillAmtExclVAT.Text == "") BillAmtExclVAT.Text = "0";
            BillAmtExclVAT.Text = string.Format(fmt, Conversions.ToDouble(BillAmtExclVAT.Text)); BillAmtExclVAT.Text = BillAmtExclVAT.Text.Replace(",", string.Empty);
            if (ProjectProfitLBL.Text == "") ProjectProfitLBL.Text = "0";
            ProjectProfitLBL.Text = string.Format(fmt, Conversions.ToDouble(ProjectProfitLBL.Text)); ProjectProfitLBL.Text = ProjectProfitLBL.Text.Replace(",", string.Empty);
            if (CashInvAmt.Text == "") CashInvAmt.Text = "0";
            CashInvAmt.Text = string.Format(fmt, Conversions.ToDouble(CashInvAmt.Text)); CashInvAmt.Text = CashInvAmt.Text.Replace(",", string.Empty);
            if (BankInvAmt.Text == "") BankInvAmt.Text = "0";
            BankInvAmt.Text = string.Format(fmt, Conversions.ToDouble(BankInvAmt.Text)); BankInvAmt.Text = BankInvAmt.Text.Replace(",", string.Empty);
            if (ReceiptAmt.Text == "") ReceiptAmt.Text = "0";
            ReceiptAmt.Text = string.Format(fmt, Conversions.ToDouble(ReceiptAmt.Text)); ReceiptAmt.Text = ReceiptAmt.Text.Replace(",", string.Empty);
            if (CollectedTotal.Text == "") CollectedTotal.Text = "0";
            CollectedTotal.Text = string.Format(fmt, Conversions.ToDouble(CollectedTotal.Text)); CollectedTotal.Text = CollectedTotal.Text.Replace(",", string.Empty);
            if (InvoicedAmtLbl.Text == "") InvoicedAmtLbl.Text = "0";
            InvoicedAmtLbl.Text = string.Format(fmt, Conversions.ToDouble(InvoicedAmtLbl.Text)); InvoicedAmtLbl.Text = InvoicedAmtLbl.Text.Replace(",", string.Empty);
            if (BalanceAmt.Text == "") BalanceAmt.Text = "0";
            BalanceAmt.Text = string.Format(fmt, Conversions.ToDouble(BalanceAmt.Text)); BalanceAmt.Text = BalanceAmt.Text.Replace(",", string.Empty);
            if (ProjectEstimatedAmountLabel1.Text == "") ProjectEstimatedAmountLabel1.Text = "0";
            ProjectEstimatedAmountLabel1.Text = string.Format(fmt, Conversions.ToDouble(ProjectEstimatedAmountLabel1.Text)); ProjectEstimatedAmountLabel1.Text = ProjectEstimatedAmountLabel1.Text.Replace(",", string.Empty);
        }

        private void SearchText2_TextChanged(object sender, EventArgs e)
        {
        }
    }
}
