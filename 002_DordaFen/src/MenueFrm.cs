/*
 * Click handlers for a menu form that open the application's other forms as children of the main
 * MDI window, through the shared default instances in MyProject.Forms. The five voucher buttons
 * share one gate. While CompolsoryTenderTxt reads "Allow", ShiftTXT is empty and ZReportPOS is
 * hidden, they show ZReportPOS modally instead of a voucher. Otherwise they refuse while
 * MainTransaction2 is already visible, or they open it with the voucher kind written into its
 * TittleHead label. Report buttons pass the report kind to TransactionReportSelector through its
 * Label1 text. The statement-of-accounts button first looks up the user's permission row in the
 * database.
 */
using System;
using System.Data;
using System.Net.NetworkInformation;
using System.Windows.Forms;

using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;
using System.Data.SqlClient;
using DordaFen.My;
using System.Data.Common;

namespace DordaFen
{
    public partial class MenueFrm : System.Windows.Forms.Form
    {

        /// <summary>
        /// Opens MainTransaction2 as a Receipt Note. Since MainTransaction2 is a single shared
        /// instance, only one voucher of any kind can be open at a time.
        /// </summary>
        private void ReciptNoteBtn_Click(object sender, EventArgs e)
        {
            // The non-short-circuit & evaluates all three tests. CompareString with false is a
            // case-sensitive binary compare, so "allow" would not match. In the VB runtime an
            // empty string and null compare equal, so a null ShiftTXT text also counts as no
            // shift.
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(MyProject.Forms.MdiMainFrm.ShiftTXT.Text, "", false) == 0 & !MyProject.Forms.ZReportPOS.Visible)
                MyProject.Forms.ZReportPOS.ShowDialog();
            else if (MyProject.Forms.MainTransaction2.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            else if (Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0)
            {
                Cursor = Cursors.WaitCursor;
                // Parenting to MdiMainFrm keeps the voucher inside the main window.
                MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                // The window is sized from the main window at every click. For example, a 1366×768
                // main window gives 1291×643. checked turns an int overflow into an
                // OverflowException instead of a wrapped size.
                MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                // Set before Show because StartPosition only takes effect when the form is shown.
                MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                MyProject.Forms.MainTransaction2.Show();
                // The title is written after Show. On the first Show, MainTransaction2's Load
                // event has already run by now and saw the previous TittleHead text, so moving
                // this line before Show changes what loading sees.
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Receipt Note";
                Cursor = Cursors.Default;
            }
            else
            {
                // This branch sets no MdiParent itself and keeps whatever parent MainTransaction2
                // already has.
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Receipt Note";
                // The sales submenu is hidden only in the maximized layout. The sized MDI branch
                // leaves it as it was.
                SalesSubMenue.Visible = false;
                Cursor = Cursors.Default;
            }
        }
        /// <summary>
        /// Same gate and layouts as the Receipt Note handler, but the voucher is titled
        /// "Quotation".
        /// </summary>
        private void QuotationBtn_Click(object sender, EventArgs e)
        {
            // Conversions.ToBoolean on an already boolean value returns it unchanged, so this test
            // matches the Receipt Note condition.
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(MyProject.Forms.MdiMainFrm.ShiftTXT.Text, "", false) == 0 & Conversions.ToBoolean(!MyProject.Forms.ZReportPOS.Visible))
            {
                MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (Conversions.ToBoolean(MyProject.Forms.MainTransaction2.Visible))
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            }
            else if (Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0)
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Quotation";
                Cursor = Cursors.Default;
            }
            else
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Quotation";
                SalesSubMenue.Visible = false;
                Cursor = Cursors.Default;
            }
        }
        /// <summary>
        /// Same flow as the Receipt Note handler, but the voucher is titled "Sales Order".
        /// </summary>
        private void SalesOrderBtn_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(MyProject.Forms.MdiMainFrm.ShiftTXT.Text, "", false) == 0 & Conversions.ToBoolean(!MyProject.Forms.ZReportPOS.Visible))
            {
                MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (Conversions.ToBoolean(MyProject.Forms.MainTransaction2.Visible))
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            }
            else if (Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0)
            {
                // As in the other voucher handlers, the wait cursor is restored only if every step
                // in between completes. An exception from Show would leave it set.
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Order";
                Cursor = Cursors.Default;
            }
            else
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Order";
                SalesSubMenue.Visible = false;
                Cursor = Cursors.Default;
            }
        }
        /// <summary>
        /// Same flow as the Receipt Note handler, but the voucher is titled "Purchase Order". The
        /// shared MainTransaction2 is told apart only by its title text.
        /// </summary>
        private void PurchaseOrderBtn_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(MyProject.Forms.MdiMainFrm.ShiftTXT.Text, "", false) == 0 & Conversions.ToBoolean(!MyProject.Forms.ZReportPOS.Visible))
            {
                MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (Conversions.ToBoolean(MyProject.Forms.MainTransaction2.Visible))
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            }
            else if (Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0)
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Order";
                Cursor = Cursors.Default;
            }
            else
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Order";
                SalesSubMenue.Visible = false;
                Cursor = Cursors.Default;
            }
        }
        /// <summary>
        /// Same flow as the Receipt Note handler, but the voucher is titled "Stock Transfer".
        /// </summary>
        private void StockTransferBtn_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text, "Allow", false) == 0 & Operators.CompareString(MyProject.Forms.MdiMainFrm.ShiftTXT.Text, "", false) == 0 & Conversions.ToBoolean(!MyProject.Forms.ZReportPOS.Visible))
            {
                MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else if (Conversions.ToBoolean(MyProject.Forms.MainTransaction2.Visible))
            {
                Interaction.MsgBox("Please Close The Opened Voucher.", MsgBoxStyle.OkOnly, null);
            }
            else if (Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0)
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Transfer";
                Cursor = Cursors.Default;
            }
            else
            {
                Cursor = Cursors.WaitCursor;
                MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Transfer";
                // Like the other voucher handlers, it hides SalesSubMenue in the maximized branch
                // even though this is not a sales voucher.
                SalesSubMenue.Visible = false;
                Cursor = Cursors.Default;
            }
        }



        /// <summary>
        /// The list and master-data buttons from here on each parent one shared form to MdiMainFrm
        /// and show it. Clicking again reuses the same instance rather than opening a second
        /// window.
        /// </summary>
        private void ItemHedBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.ProductListFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.ProductListFrm.Show();
        }
        private void CategoryHedBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.CategoryList.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.CategoryList.Show();
        }
        private void UnitBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.UnitOfMeasurementFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.UnitOfMeasurementFrm.Show();
        }
        private void Manufacturerbtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.ManufacturerList.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.ManufacturerList.Show();
        }
        private void UnitConvBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.UnitConversionList.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.UnitConversionList.Show();
        }
        private void RackBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.RackList.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.RackList.Show();
        }
        private void TaxClassBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TaxClassListFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TaxClassListFrm.Show();
        }
        private void BranchBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.BranchesFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.BranchesFrm.Show();
        }


        /// <summary>
        /// Opens the shared PartyHead form in customer mode.
        /// </summary>
        private void CustomerHddBtn_Click(object sender, EventArgs e)
        {
            // The mode travels only as the text of VCTemp on the main form. It is written before
            // Show, so it is already in place when PartyHead's loading runs. Both party buttons
            // use the same PartyHead instance, so the last click decides the text.
            MyProject.Forms.MdiMainFrm.VCTemp.Text = "Customers";
            MyProject.Forms.PartyHead.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.PartyHead.Show();
        }
        /// <summary>
        /// Same as the customer button, but writes "Suppliers" into VCTemp.
        /// </summary>
        private void SupplierHddBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.MdiMainFrm.VCTemp.Text = "Suppliers";
            MyProject.Forms.PartyHead.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.PartyHead.Show();
        }
        /// <summary>
        /// Swaps the menu's content rather than opening a form. It hides the six other panels and
        /// fills the menu with LedgerPanel. Another panel is brought back only by code that makes
        /// it visible again.
        /// </summary>
        private void LedgersBtn_Click(object sender, EventArgs e)
        {
            TransactionPNL.Visible = false;
            ReportPnl.Visible = false;
            AnalysisPnl.Visible = false;
            LogoPnl.Visible = false;
            SettingPnl.Visible = false;
            HeadPnl.Visible = false;
            LedgerPanel.Visible = true;
            // Fill docking makes the ledger panel take the whole client area left by the hidden
            // panels.
            LedgerPanel.Dock = DockStyle.Fill;
        }
        private void AccgrpBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.AccountGroupFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.AccountGroupFrm.Show();
        }
        private void BatchBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.BatchList.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.BatchList.Show();
        }


        /// <summary>
        /// Opens the statement-of-accounts selector only after checking the current user's PView
        /// permission in UsrPrmiss for the 'Statement Of Accounts' voucher.
        /// </summary>
        private void AccountHeadRptBtn_Click(object sender, EventArgs e)
        {
            // The connection string is read from the DTConText text box on Form1, so that form's
            // default instance must hold a valid string before this runs.
            con21.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            // con21 is a field shared with other code, so it may still be open. Closing it first
            // avoids the InvalidOperationException that Open throws on an open connection.
            if (con21.State == ConnectionState.Open)
                con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Statement Of Accounts'";
            // The user name comes from UserLBL on the main form and is passed as a parameter, not
            // joined into the SQL text.
            cmd21.Parameters.AddWithValue("@PerUserName", MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            // Vref stays null when the query returns no row. CompareString(null, "Block") is not
            // equal, so a user with no permission row is let through.
            string Vref = null;
            SqlDataReader dr = cmd21.ExecuteReader();
            // Only the first row is read. If several rows match the user and voucher, the first
            // one returned decides.
            if ((dr.Read()))
            {
                Vref = dr[0].ToString();
            }

            con21.Close();
            // Only the exact, case-sensitive text "Block" denies access. Any other value, such as
            // "block", "Allow" or an empty cell, opens the selector.
            if (Operators.CompareString(Vref, "Block", false) == 0)
            {
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly, null);
            }
            else
            {
                MyProject.Forms.StatementOfAccSelectorFRm.MdiParent = MyProject.Forms.MdiMainFrm;
                MyProject.Forms.StatementOfAccSelectorFRm.Show();
                // The branch combo is filled after Show with the main form's current branch label.
                // On the first Show, the selector's Load event has already run with the combo's
                // earlier text.
                MyProject.Forms.StatementOfAccSelectorFRm.BranchCombo.Text = MyProject.Forms.MdiMainFrm.branchlbl.Text;
            }

        }

        /// <summary>
        /// Brings the stock report back. This handler sets no MdiParent on StockRptFrm.
        /// </summary>
        private void StockRptBtn_Click(object sender, EventArgs e)
        {
            // A minimized report is restored to maximized and is not shown again. In any other
            // state Show is called, which leaves an already visible window visible.
            if (MyProject.Forms.StockRptFrm.WindowState == FormWindowState.Minimized)
                MyProject.Forms.StockRptFrm.WindowState = FormWindowState.Maximized;
            else
            {
                MyProject.Forms.StockRptFrm.Show();
            }
        }
        /// <summary>
        /// Every report button below reuses the one TransactionReportSelector instance. The report
        /// kind is passed only as Label1's text, written before Show.
        /// </summary>
        private void SalesRptbtn_Click(object sender, EventArgs e)
        {
            // If the selector is already open, clicking another report button overwrites Label1 in
            // the same open window rather than opening a new one.
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Sales";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Sales Return report in the shared selector.
        /// </summary>
        private void SalesRtnRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Sales Return";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Purchase report.
        /// </summary>
        private void PurchRptBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Purchase";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Purchase Return report.
        /// </summary>
        private void PurchaRetReport_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Purchase Return";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Quotation report.
        /// </summary>
        private void QotRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Quotation";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Delivery Note report.
        /// </summary>
        private void DeliveryRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Delivery Note";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Receipt Note report.
        /// </summary>
        private void ReciptNoteRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Receipt Note";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }
        /// <summary>
        /// Selects the Job Card report.
        /// </summary>
        private void JobcardRptBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Job Card";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Sales Order report.
        /// </summary>
        private void SalesOrderRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Sales Order";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Purchase Order report.
        /// </summary>
        private void PurchaseOrderRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Purchase Order";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Opening Stock report.
        /// </summary>
        private void OpeningRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Opening Stock";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Selects the Stock Adjustment IN report. The label text keeps its upper-case IN, and the
        /// case-sensitive comparisons used elsewhere in this form would treat other casing as
        /// different.
        /// </summary>
        private void StkInRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Stock Adjustment IN";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }
        /// <summary>
        /// Selects the Stock Adjustment OUT report.
        /// </summary>
        private void StockOutRpt_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Stock Adjustment OUT";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Opens the sales profit report selector as an MDI child.
        /// </summary>
        private void ProfitAnBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.SalesProfitReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.SalesProfitReportSelector.Show();
        }

        /// <summary>
        /// Opens the net profit analysis form as an MDI child.
        /// </summary>
        private void NetProfitBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.NetProfitAnalysisFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.NetProfitAnalysisFrm.Show();
        }

        /// <summary>
        /// Opens the price updater as an MDI child.
        /// </summary>
        private void PriceUpdatorBtn_Click(object sender, EventArgs e)
        {
            MyProject.Forms.PriceUpdaterFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.PriceUpdaterFrm.Show();
        }

        private void Button12_Click(object sender, EventArgs e)
        {
        }
        /// <summary>
        /// Opens the shared Journalfrm3 as a bank payment. The voucher kind goes in two pieces of
        /// text: TittleHead for the visible title and TransaMade for the transaction kind.
        /// </summary>
        private void Button16_Click(object sender, EventArgs e)
        {
            Cursor = Cursors.WaitCursor;
            MyProject.Forms.Journalfrm3.MdiParent = MyProject.Forms.MdiMainFrm;
            // Both texts are set after Show. On the first Show, Journalfrm3's Load event runs
            // before either has its new value.
            MyProject.Forms.Journalfrm3.Show();
            MyProject.Forms.Journalfrm3.TittleHead.Text = "Payment";
            // Panel1 on this menu is hidden once a journal voucher opens. These three journal
            // handlers are the only code here that hides it.
            Panel1.Visible = false;
            MyProject.Forms.Journalfrm3.TransaMade.Text = "PaymentBank";
            Cursor = Cursors.Default;
        }
        /// <summary>
        /// Same flow as the payment handler, but marks the journal as a bank receipt ("Receipt" /
        /// "ReceiptBank").
        /// </summary>
        private void Button15_Click(object sender, EventArgs e)
        {
            Cursor = Cursors.WaitCursor;
            MyProject.Forms.Journalfrm3.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.Journalfrm3.Show();
            MyProject.Forms.Journalfrm3.TittleHead.Text = "Receipt";
            Panel1.Visible = false;
            MyProject.Forms.Journalfrm3.TransaMade.Text = "ReceiptBank";
            Cursor = Cursors.Default;
        }
        /// <summary>
        /// Same flow as the payment handler, but marks the journal as a bank contra ("Contra" /
        /// "ContraBank").
        /// </summary>
        private void Button14_Click(object sender, EventArgs e)
        {
            Cursor = Cursors.WaitCursor;
            MyProject.Forms.Journalfrm3.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.Journalfrm3.Show();
            MyProject.Forms.Journalfrm3.TittleHead.Text = "Contra";
            Panel1.Visible = false;
            MyProject.Forms.Journalfrm3.TransaMade.Text = "ContraBank";
            Cursor = Cursors.Default;
        }


        /// <summary>
        /// Selects the Stock Transfer report in the shared TransactionReportSelector.
        /// </summary>
        private void StkTransferReport_Click(object sender, EventArgs e)
        {
            MyProject.Forms.TransactionReportSelector.Label1.Text = "Stock Transfer";
            MyProject.Forms.TransactionReportSelector.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.TransactionReportSelector.Show();
        }

        /// <summary>
        /// Opens the shared Reminders form as an MDI child.
        /// </summary>
        private void Button17_Click(object sender, EventArgs e)
        {
            MyProject.Forms.Reminders.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.Reminders.Show();
        }

        /// <summary>
        /// Opens the SMS settings form as an MDI child.
        /// </summary>
        private void SMSSettings_Click(object sender, EventArgs e)
        {
            MyProject.Forms.SMSSettingFrm.MdiParent = MyProject.Forms.MdiMainFrm;
            MyProject.Forms.SMSSettingFrm.Show();
        }
    }
}
