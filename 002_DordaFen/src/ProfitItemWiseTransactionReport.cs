/*
 * Shows transactions in a grid and can swap that grid for an RDLC report picked from a template
 * folder beside the executable. Choosing a condition in ConditionCmb shows the selector control
 * that condition needs, first loading its lookup table from the database with the connection
 * string held in Form1's DTConText. "Consolidated Filters" instead loads all those lookup tables
 * together and shows Panel11 in place of the single selectors. Previewing writes the template name
 * to a text file and points ReportViewer1 at the matching .rdlc. The close button first swaps the
 * report back to the grid, and only closes the form when the grid is already showing; template
 * import, copy and delete act on the same folder and then close this form.
 */
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Data.SqlClient;
using System.IO;
using System.Windows.Forms;
namespace DordaFen
{
    public partial class ProfitItemWiseTransactionReport : Form
    {

        /// <summary>
        /// Runs only when pvtemplatescmb has text: it records the chosen template name in a file
        /// and then loads the matching .rdlc into ReportViewer1 in place of the grid.
        /// </summary>
        private void pvtemplatepreviewbtn_Click(object sender, EventArgs e)
        {
            // Operators.CompareString with textCompare false is an ordinal, case-sensitive
            // comparison that returns 0 on equality, so blank combo text stops here before any
            // file is touched.
            if (Operators.CompareString(pvtemplatescmb.Text, "", false) == 0)
                Interaction.MsgBox("Please select a template", MsgBoxStyle.OkOnly);
            else
            {
                // Both the name file and the report path are built from the running application's
                // folder, so they move with the install location.
                string dpath = My.MyProject.Application.Info.DirectoryPath;
                string dest = Conversions.ToString(dpath + "\\" + "SalesProfitItmRpt.dll");
                string destina = dest;
                // OpenTextFileWriter is opened with append set to true, so deleting the old file
                // first keeps it to one line, the current template name. Without the delete, each
                // preview would add another line.
                if (File.Exists(destina))
                    File.Delete(destina);
                // The file is named SalesProfitItmRpt.dll but is written here as plain text.
                var file = My.MyProject.Computer.FileSystem.OpenTextFileWriter(dest, true);

                string kk;
                kk = Conversions.ToString(pvtemplatescmb.Text);
                file.WriteLine(kk);

                // Close the file
                file.Close();


                // The grid is hidden and the viewer is docked to fill the same area;
                // CloseBtn_Click undoes exactly this swap.
                TransactionsTBLDataGridView.Visible = false;
                ReportViewer1.Visible = true;
                ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill;
                // The path is built from the combo text. For example, a template named "Summary"
                // gives <appdir>\Templates\Reports\SalesProfitItem\Summary.rdlc.
                this.ReportViewer1.LocalReport.ReportPath = dpath + "\\Templates\\Reports\\SalesProfitItem\\" + pvtemplatescmb.Text + ".rdlc";


                // RefreshReport must come after ReportPath is assigned, so that it renders the
                // newly chosen template.
                ReportViewer1.RefreshReport();
            }
        }

        /// <summary>
        /// Closing happens in two stages: while the report is showing, a press only returns to the
        /// grid view, and a second press closes the form.
        /// </summary>
        private void CloseBtn_Click(object sender, EventArgs e)
        {
            if (ReportViewer1.Visible)
            {
                // Restores the layout that preview replaced: the grid fills the area again, Panel9
                // and Panel12 come back, and Panel3 is hidden.
                TransactionsTBLDataGridView.Visible = true;
                ReportViewer1.Visible = false;
                TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
                Panel9.Visible = true;
                Panel12.Visible = true;
                Panel3.Visible = false;
            }
            else
            {
                // SqlConnection.ClearAllPools empties the process's ADO.NET connection pools after
                // the form closes, so connections pooled by this form's table adapters are not
                // kept idle.
                Close();
                SqlConnection.ClearAllPools();
            }
        }

        private void TableLayoutPanel1_Paint(object sender, PaintEventArgs e)
        {
        }


        private void pvtemplagridbtn_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Minimizes this form; it stays open and keeps its state.
        /// </summary>
        private void Button5_Click(object sender, EventArgs e)
        {
            WindowState = FormWindowState.Minimized;
        }

        /// <summary>
        /// Control.MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(x,
        /// y) expects, so the template menu opens at the cursor.
        /// </summary>
        private void pttempsettlink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// MdiParent is set before Show so that the import form opens inside the main MDI window.
        /// It is then given the heading for this report's template set, and this form closes.
        /// </summary>
        private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateImportFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.TemplateImportFrm.Show();
            My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "Sales Profit Item Wise Templates";
            Close();
        }

        /// <summary>
        /// The copy form receives the heading and the currently selected template name in
        /// PrecentName. ShowDialog blocks until that form is dismissed, so Close runs only
        /// afterwards.
        /// </summary>
        private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Sales Profit Item Wise Templates";
            My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = pvtemplatescmb.Text;
            My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            Close();
        }

        /// <summary>
        /// Deletes the .rdlc for the selected template, using the same folder and naming as the
        /// preview. For example, template "Summary" gives
        /// &lt;appdir&gt;\Templates\Reports\SalesProfitItem\Summary.rdlc.
        /// </summary>
        private void DeleteTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            try
            {
                string dpath = My.MyProject.Application.Info.DirectoryPath;
                string renamestring = Conversions.ToString(dpath + "\\" + "Templates\\Reports\\SalesProfitItem\\" + pvtemplatescmb.Text + ".rdlc");

                string delete = renamestring;
                // If File.Delete throws, control jumps to the catch, so neither the success
                // message nor Close runs.
                File.Delete(delete);
                Interaction.MsgBox("Successfully Deleted.", MsgBoxStyle.OkOnly);
                Close();
            }
            catch (Exception ex)
            {
            }
        }

        /// <summary>
        /// Fills DordaFenDBDataSet.TransactionsTBL through the adapter's
        /// FillByMVoucherNameDateRange query. It passes the voucher name and the two date texts
        /// from the tool strip exactly as typed, and any exception is reported only through its
        /// message.
        /// </summary>
        private void FillByMVoucherNameDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(this.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MDateToolStripTextBox1.Text, MDate2ToolStripTextBox1.Text);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        /// <summary>
        /// Each condition is tested in its own if block. Because the comparison is exact and
        /// case-sensitive, ConditionCmb.Text can match at most one block, and text that matches
        /// none leaves every visibility unchanged. ContTitHead acts as the caption over whichever
        /// selector is shown, and Button3 stays visible for every single-value condition.
        /// </summary>
        private void ConditionCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            // By Pricelist shows both PriceListCmb and SectionCmb, with the caption set to
            // Pricelist.
            if (Operators.CompareString(ConditionCmb.Text, "By Pricelist", false) == 0)
            {
                ContTitHead.Text = "Pricelist";
                PriceListCmb.Visible = true;
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                Button3.Visible = true;
                SectionCmb.Visible = true;
                Panel11.Visible = false;
            }

            // By Section shows SectionCmb alone and hides PriceListCmb.
            if (Operators.CompareString(ConditionCmb.Text, "By Section", false) == 0)
            {
                ContTitHead.Text = "Section";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                Button3.Visible = true;
                SectionCmb.Visible = true;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Default Report hides the caption and every selector combo; of these controls only
            // Button3 remains visible.
            if (Operators.CompareString(ConditionCmb.Text, "Default Report", false) == 0)
            {
                ContTitHead.Visible = false;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }


            // No table is loaded for mode of payment; MOPCmb is simply made visible.
            if (Operators.CompareString(ConditionCmb.Text, "By Mode Of Payment", false) == 0)
            {
                ContTitHead.Text = "MOP";
                ContTitHead.Visible = true;
                MOPCmb.Visible = true;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // The connection string is copied from Form1's DTConText before Fill, so the adapter
            // queries the database that text points to. LedgerHeadTbl is reloaded each time this
            // condition is picked.
            if (Operators.CompareString(ConditionCmb.Text, "By Party", false) == 0)
            {
                LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // The non-short-circuit | still evaluates every comparison, and the result is the
                // same as ||. For example, VoucherCmb "Delivery Note" matches the sales-side test
                // below, giving the filter LedLedgerType = 'Customer' and the caption Customer. A
                // voucher type in neither list leaves the filter and caption as they were.
                if (Operators.CompareString(VoucherCmb.Text, "Purchase", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Receipt Note", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Purchase Return", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Purchase Order", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Local Purchase", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    ContTitHead.Text = "Supplier";
                }

                if (Operators.CompareString(VoucherCmb.Text, "Sales", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Job Card", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Sales Return", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Delivery Note", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Sales Order", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Quotation", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Cash Memo", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Service Register", false) == 0 | Operators.CompareString(VoucherCmb.Text, "POS", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    ContTitHead.Text = "Customer";
                }
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                // PartyCombo shows the ledger rows that pass the binding-source filter set just
                // above.
                PartyCombo.Visible = true;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // This block shares LedgerHeadTblBindingSource with By Party, so its fixed Employee
            // filter replaces any supplier or customer filter set there.
            if (Operators.CompareString(ConditionCmb.Text, "By Employee", false) == 0)
            {
                LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'";
                ContTitHead.Text = "Employee";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = true;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Loads UserAcc2 so that UserCmb has rows to show.
            if (Operators.CompareString(ConditionCmb.Text, "By User", false) == 0)
            {
                UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                ContTitHead.Text = "User";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = true;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // No table is loaded for voucher status; StatusCmb is simply shown with the caption
            // Status.
            if (Operators.CompareString(ConditionCmb.Text, "By Voucher Status", false) == 0)
            {
                ContTitHead.Text = "Status";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = true;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Loads ItemHeadTbl. This is the only condition that also shows the itemselection1
            // button next to ItemCombo.
            if (Operators.CompareString(ConditionCmb.Text, "By Item", false) == 0)
            {
                ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
                ContTitHead.Text = "Item Code";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = true;
                itemselection1.Visible = true;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Loads CategoryHead for CategoryCmb; the connection string is set before Fill, as in
            // the other branches.
            if (Operators.CompareString(ConditionCmb.Text, "By Category", false) == 0)
            {
                CategoryHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                CategoryHeadTableAdapter.Fill(this.DordaFenDBDataSet.CategoryHead);
                ContTitHead.Text = "Category";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = true;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Loads ManufacturerTbl for ManufactCmb.
            if (Operators.CompareString(ConditionCmb.Text, "By Manufacturer", false) == 0)
            {
                ManufacturerTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                ManufacturerTblTableAdapter.Fill(this.DordaFenDBDataSet.ManufacturerTbl);
                ContTitHead.Text = "Manufacturer";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = true;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Loads TaxHeadTbl for TaxClassCmb.
            if (Operators.CompareString(ConditionCmb.Text, "By Tax Class", false) == 0)
            {
                TaxHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                TaxHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.TaxHeadTbl);
                ContTitHead.Text = "Tax Class";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = true;
                Modeofitemcmb.Visible = false;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // No table is loaded for mode of item; Modeofitemcmb is simply shown.
            if (Operators.CompareString(ConditionCmb.Text, "By Mode Of Item", false) == 0)
            {
                ContTitHead.Text = "Mode Of Item";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = true;
                ContTitHead.Visible = true;
                Button3.Visible = true;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                Panel11.Visible = false;
            }

            // Consolidated mode loads every lookup table that the single conditions load, hides
            // all single selectors and Button3, and shows Panel11 with its own set of combos.
            if (Operators.CompareString(ConditionCmb.Text, "Consolidated Filters", false) == 0)
            {
                LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // Applies the same voucher-type split as By Party to LedgerHeadTblBindingSource,
                // choosing suppliers for purchase-side vouchers and customers for sales-side ones.
                if (Operators.CompareString(VoucherCmb.Text, "Purchase", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Receipt Note", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Purchase Return", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Purchase Order", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Local Purchase", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    ContTitHead.Text = "Supplier";
                }

                if (Operators.CompareString(VoucherCmb.Text, "Sales", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Job Card", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Sales Return", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Delivery Note", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Sales Order", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Quotation", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Cash Memo", false) == 0 | Operators.CompareString(VoucherCmb.Text, "Service Register", false) == 0 | Operators.CompareString(VoucherCmb.Text, "POS", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    ContTitHead.Text = "Customer";
                }

                LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // LedgerHeadTblBindingSource1 is a second view over the same LedgerHeadTbl with
                // its own filter. This lets one table feed an employee list and a supplier or
                // customer list at the same time.
                LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'";
                // Each remaining adapter gets Form1's connection string before its Fill, so all
                // lookup tables come from the same database.
                UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
                CategoryHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                CategoryHeadTableAdapter.Fill(this.DordaFenDBDataSet.CategoryHead);
                ManufacturerTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                ManufacturerTblTableAdapter.Fill(this.DordaFenDBDataSet.ManufacturerTbl);
                TaxHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                TaxHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.TaxHeadTbl);
                ContTitHead.Text = "";
                ContTitHead.Visible = true;
                MOPCmb.Visible = false;
                PartyCombo.Visible = false;
                EmployeeCmb.Visible = false;
                UserCmb.Visible = false;
                StatusCmb.Visible = false;
                ItemCombo.Visible = false;
                itemselection1.Visible = false;
                CategoryCmb.Visible = false;
                ManufactCmb.Visible = false;
                TaxClassCmb.Visible = false;
                Modeofitemcmb.Visible = false;
                SectionCmb.Visible = false;
                PriceListCmb.Visible = false;
                ContTitHead.Visible = false;
                // Button3 and the single selectors give way to Panel11, which holds the combined
                // filter combos.
                Button3.Visible = false;
                Panel11.Visible = true;
                // Clears the text of each consolidated combo, so entries from an earlier visit to
                // this condition are not shown when the panel reappears.
                PartyCmb.Text = "";
                ComboBox5.Text = "";
                ComboBox3.Text = "";
                StatusCombo.Text = "";
                ComboBox2.Text = "";
                CategoryCombo.Text = "";
                TaxClassCombo.Text = "";
                EmployeeConsoleCmb.Text = "";
                Secton2cmb.Text = "";
                priselistcmb2.Text = "";
            }
        }

        private void TableLayoutPanel1_Paint_1(object sender, PaintEventArgs e)
        {
        }
    }
}
