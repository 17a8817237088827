/*
 * Runs the item-wise transaction report screen: it previews a chosen RDLC template, switches
 * between the transaction grid and the report viewer, manages templates through a context menu,
 * filters transactions by voucher name and date range, and changes which filter control is shown
 * for the selected report condition. Previewing writes the chosen template name to a text file in
 * the application folder, then points ReportViewer1 at the matching .rdlc file under
 * Templates\Reports\MainItem. Condition changes reload lookup tables in DordaFenDBDataSet. Before
 * each fill they copy the connection string from the text of Form1's DTConText, so those fills
 * reach whatever database that text names. Handlers share state through the dataset tables, the
 * ledger binding-source filters and the visibility of the grid, viewer and panels.
 */
namespace DordaFen
{
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic;
    using System;
    using System.ComponentModel;
    using System.Data.SqlClient;
    using System.IO;
    using System.Windows.Forms;
    using QRCoder;

    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Empty handler: clicking cell content in the transactions grid does nothing.
        /// </summary>
        private void TransactionsTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void pvtemplatepreviewbtn_Click(object sender, EventArgs e)
        {
            // The comparison is binary (case-sensitive) against the empty string, so only a blank
            // template selection is rejected. Any other text goes on to the preview, including
            // text that matches no template file.
            if (Operators.CompareString(this.pvtemplatescmb.Text, "", false) == 0) Interaction.MsgBox("Please select a template", MsgBoxStyle.OkOnly, null);
            else
            {
                // The .dll extension is only a file name. The file is written as plain text
                // holding the selected template name, in the application's own folder.
                string path = My.MyProject.Application.Info.DirectoryPath + "\\TransactionItmRpt.dll";
                // Deleting first means the append-mode writer below starts a fresh file, so the
                // file ends up holding just this one template name and not a growing list.
                if (File.Exists(path)) File.Delete(path);
                // The second argument opens the writer in append mode. Because the file was just
                // removed, append creates a new file here.
                StreamWriter writer = My.MyProject.Computer.FileSystem.OpenTextFileWriter(path, true);
                writer.WriteLine(this.pvtemplatescmb.Text);
                // Closing flushes the line to disk and releases the file. Without it, the name
                // could still be buffered or the file left locked while the report renders.
                writer.Close();
                // The grid and the report viewer share the same area, so the grid is hidden and
                // the viewer is docked to fill the space it leaves.
                this.TransactionsTBLDataGridView.Visible = false;
                this.ReportViewer1.Visible = true;
                this.ReportViewer1.Dock = DockStyle.Fill;
                // The report path is built from the template name. For example, the template
                // "Standard" resolves to <app folder>\Templates\Reports\MainItem\Standard.rdlc.
                // The delete handler below builds the same path.
                this.ReportViewer1.LocalReport.ReportPath = My.MyProject.Application.Info.DirectoryPath + "\\Templates\\Reports\\MainItem\\" + this.pvtemplatescmb.Text + ".rdlc";
                // RefreshReport makes the viewer load and render the report from the newly set
                // path.
                this.ReportViewer1.RefreshReport();
            }
        }

        /// <summary>
        /// The close button has two roles. While the report viewer is showing, it returns to the
        /// grid view. Otherwise it closes the form.
        /// </summary>
        private void CloseBtn_Click(object sender, EventArgs e)
        {
            // A visible viewer means a preview is open, so this branch undoes the preview's layout
            // instead of closing the form.
            if (this.ReportViewer1.Visible)
            {
                this.TransactionsTBLDataGridView.Visible = true;
                this.ReportViewer1.Visible = false;
                this.TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                // Restores the grid-mode panel layout: Panel3 is hidden, and Panel9 and Panel12
                // are shown again.
                this.Panel3.Visible = false;
                this.Panel9.Visible = true;
                this.Panel12.Visible = true;
            }
            else
            {
                // The form is closed before the connection pools are cleared. Close only disposes
                // a form that was shown modelessly; a modal caller would get control back once the
                // dialog loop ends.
                this.Close();
                // ClearAllPools empties every SqlClient connection pool in the process, not only
                // the ones this form used. Other open forms will open fresh connections next time.
                SqlConnection.ClearAllPools();
            }
        }

        /// <summary>
        /// Empty handler: painting the table layout panel needs no custom drawing.
        /// </summary>
        private void TableLayoutPanel1_Paint(object sender, PaintEventArgs e)
        {
        }

        /// <summary>
        /// Minimizes this form; it stays open.
        /// </summary>
        private void Button5_Click(object sender, EventArgs e)
        {
            this.WindowState = FormWindowState.Minimized;
        }

        /// <summary>
        /// Shows ContextMenuStrip1 at the cursor's screen position. That menu leads to the import,
        /// copy and delete template handlers below.
        /// </summary>
        private void pttempsettlink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Control.MousePosition is in screen coordinates, and the Show(int, int) overload
            // places the menu at those coordinates.
            this.ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// Opens the template import form as an MDI child of MdiMainFrm, then closes this report
        /// form.
        /// </summary>
        private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateImportFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.TemplateImportFrm.Show();
            // linkhead is set to "TransactionReportItem" after Show. The import form therefore
            // receives this value once it is already visible, not during its own load.
            My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "TransactionReportItem";
            // Closing straight after opening the import form means this report form must be
            // reopened to see any newly imported template.
            this.Close();
        }

        /// <summary>
        /// Opens the copy-template dialog with its title and the currently selected template name
        /// preset.
        /// </summary>
        private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Copy Transactions Item Wise Report Templates";
            // PrecentName receives the selected template name; if no template is selected, it
            // receives an empty string.
            My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = this.pvtemplatescmb.Text;
            // ShowDialog blocks until the copy dialog closes. Both labels must therefore be set
            // before this call, and this form closes only after the dialog is dismissed.
            My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            this.Close();
        }

        /// <summary>
        /// Deletes the selected template's .rdlc file, reports success and closes the form. Any
        /// failure is swallowed.
        /// </summary>
        private void DeleteTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // ProjectData Set/ClearProjectError keep the Visual Basic Err object in step with the
            // try/catch. Here they only reset that state and show nothing.
            ProjectData.ClearProjectError();
            try
            {
                // Uses the same MainItem folder and .rdlc path as the preview. An empty selection
                // gives a path that ends in "\.rdlc".
                string path = My.MyProject.Application.Info.DirectoryPath + "\\Templates\\Reports\\MainItem\\" + this.pvtemplatescmb.Text + ".rdlc";
                // File.Delete does not throw when the file is absent in an existing folder. So the
                // success message below is also shown when there was nothing to delete.
                File.Delete(path);
                Interaction.MsgBox("Successfully Deleted.", MsgBoxStyle.OkOnly, null);
                this.Close();
            }
            catch (Exception exception)
            {
                // Errors such as a missing folder, access denial or a locked file end here. No
                // message is shown and the form stays open.
                ProjectData.SetProjectError(exception);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Reloads the TransactionsTBL table through a parameterized adapter query. The voucher
        /// name and both date bounds come straight from the toolstrip text boxes.
        /// </summary>
        private void FillByMVoucherNameDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // The date bounds are passed as raw text, so the adapter or the database converts
                // them. Text that cannot be read as a date throws, and the catch below reports it.
                this.TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(this.DordaFenDBDataSet.TransactionsTBL, this.MVoucherNameToolStripTextBox.Text, this.MDateToolStripTextBox1.Text, this.MDate2ToolStripTextBox1.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception exception1 = exception;
                // The exception message is shown to the user, and the form stays on its current
                // data.
                MessageBox.Show(exception1.Message);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Each condition is tested with its own if, not else-if. The condition texts are distinct,
        /// so at most one block runs; an unlisted text changes nothing. Each block sets the
        /// visibility of every filter combo, leaving only the one that fits the condition shown.
        /// Button3 stays visible in every single-filter case and is hidden only for "Consolidated
        /// Filters".
        /// </summary>
        private void ConditionCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Pricelist has no table fill in this handler. PriceListCmb keeps whatever items it
            // already holds.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Pricelist", false) == 0)
            {
                this.ContTitHead.Text = "Pricelist";
                this.PriceListCmb.Visible = true;
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // As with Pricelist, Section loads no table here. The block only sets the heading and
            // shows SectionCmb.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Section", false) == 0)
            {
                this.ContTitHead.Text = "Section";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = true;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // The default report uses no extra filter, so the heading label and every filter combo
            // are hidden and only Button3 remains.
            if (Operators.CompareString(this.ConditionCmb.Text, "Default Report", false) == 0)
            {
                this.ContTitHead.Visible = false;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Mode of payment shows MOPCmb with the heading "MOP"; no lookup table is loaded for
            // it here.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Mode Of Payment", false) == 0)
            {
                this.ContTitHead.Text = "MOP";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = true;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Party", false) == 0)
            {
                // The connection string is copied from Form1's DTConText text before every fill.
                // The adapter thus reads from the database currently named there, even if it
                // changed after this form opened.
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                // Fill loads every ledger head. The supplier or customer restriction is applied
                // afterwards on the binding source, not in the query.
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // Purchase-side vouchers (Purchase, Receipt Note, Purchase Return, Purchase Order,
                // Local Purchase) list supplier ledgers. The non-short-circuit | means every
                // comparison is evaluated, which only costs time here.
                if (((Operators.CompareString(this.VoucherCmb.Text, "Purchase", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Receipt Note", false) == 0)) | (((Operators.CompareString(this.VoucherCmb.Text, "Purchase Return", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Purchase Order", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Local Purchase", false) == 0)))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    this.ContTitHead.Text = "Supplier";
                }
                // Sales-side vouchers (Sales, Job Card, Sales Return, Delivery Note, Sales Order,
                // Quotation, Cash Memo, Service Register, POS) list customer ledgers. For any
                // other voucher text, neither block runs. The binding source then keeps its
                // previous filter, and the heading keeps its previous text.
                if (((((((Operators.CompareString(this.VoucherCmb.Text, "Sales", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Job Card", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Sales Return", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Delivery Note", false) == 0)) | (((Operators.CompareString(this.VoucherCmb.Text, "Sales Order", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Quotation", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Cash Memo", false) == 0))) | ((Operators.CompareString(this.VoucherCmb.Text, "Service Register", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "POS", false) == 0))))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    this.ContTitHead.Text = "Customer";
                }
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = true;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Employees come from the same ledger table as parties. The filter is written to the
            // same LedgerHeadTblBindingSource, replacing any supplier or customer filter set by
            // "By Party".
            if (Operators.CompareString(this.ConditionCmb.Text, "By Employee", false) == 0)
            {
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // Binding-source filter syntax follows DataView.RowFilter. LedLedgerType must
                // match 'Employee' exactly in the column's comparison rules.
                this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'";
                this.ContTitHead.Text = "Employee";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = true;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Users come from a separate table, UserAcc2, reloaded through its own adapter with
            // the shared connection string.
            if (Operators.CompareString(this.ConditionCmb.Text, "By User", false) == 0)
            {
                this.UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                this.ContTitHead.Text = "User";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = true;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Voucher status loads no table here; StatusCmb shows whatever items it already holds.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Voucher Status", false) == 0)
            {
                this.ContTitHead.Text = "Status";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = true;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Selecting by item is the only case that shows two controls: ItemCombo and
            // itemselection1.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Item", false) == 0)
            {
                // Reloads the full item list on each selection of this condition, so items added
                // since the last load appear.
                this.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
                this.ContTitHead.Text = "Item Code";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = true;
                this.itemselection1.Visible = true;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Category, manufacturer and tax class each follow the same pattern: set the
            // connection string, fill that table, then show only the matching combo.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Category", false) == 0)
            {
                this.CategoryHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.CategoryHeadTableAdapter.Fill(this.DordaFenDBDataSet.CategoryHead);
                this.ContTitHead.Text = "Category";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = true;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Manufacturer", false) == 0)
            {
                this.ManufacturerTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.ManufacturerTblTableAdapter.Fill(this.DordaFenDBDataSet.ManufacturerTbl);
                this.ContTitHead.Text = "Manufacturer";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = true;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            if (Operators.CompareString(this.ConditionCmb.Text, "By Tax Class", false) == 0)
            {
                this.TaxHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.TaxHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.TaxHeadTbl);
                this.ContTitHead.Text = "Tax Class";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = true;
                this.Modeofitemcmb.Visible = false;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Mode of item loads no table here and only shows Modeofitemcmb.
            if (Operators.CompareString(this.ConditionCmb.Text, "By Mode Of Item", false) == 0)
            {
                this.ContTitHead.Text = "Mode Of Item";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = true;
                this.ContTitHead.Visible = true;
                this.Button3.Visible = true;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.Panel11.Visible = false;
            }
            // Consolidated mode loads every lookup table at once. It hides all single-filter
            // combos and Button3, and shows Panel11, which holds a separate set of filter
            // controls.
            if (Operators.CompareString(this.ConditionCmb.Text, "Consolidated Filters", false) == 0)
            {
                // The party filter logic matches "By Party" and writes to
                // LedgerHeadTblBindingSource. For voucher text outside both lists, that filter and
                // the heading keep their previous values.
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                if (((Operators.CompareString(this.VoucherCmb.Text, "Purchase", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Receipt Note", false) == 0)) | (((Operators.CompareString(this.VoucherCmb.Text, "Purchase Return", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Purchase Order", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Local Purchase", false) == 0)))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Supplier'";
                    this.ContTitHead.Text = "Supplier";
                }
                if (((((((Operators.CompareString(this.VoucherCmb.Text, "Sales", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Job Card", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Sales Return", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Delivery Note", false) == 0)) | (((Operators.CompareString(this.VoucherCmb.Text, "Sales Order", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "Quotation", false) == 0)) | (Operators.CompareString(this.VoucherCmb.Text, "Cash Memo", false) == 0))) | ((Operators.CompareString(this.VoucherCmb.Text, "Service Register", false) == 0) | (Operators.CompareString(this.VoucherCmb.Text, "POS", false) == 0))))
                {
                    this.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'";
                    this.ContTitHead.Text = "Customer";
                }
                // The ledger table is reloaded with the same connection string. Its filtered views
                // are then re-evaluated against the fresh rows.
                this.LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
                // Employees use LedgerHeadTblBindingSource1, a second binding source over the same
                // table. This lets the party list and the employee list be filtered differently
                // while both are on screen.
                this.LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Employee'";
                this.UserAcc2TableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.UserAcc2TableAdapter.Fill(this.DordaFenDBDataSet.UserAcc2);
                this.ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
                this.CategoryHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.CategoryHeadTableAdapter.Fill(this.DordaFenDBDataSet.CategoryHead);
                this.ManufacturerTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.ManufacturerTblTableAdapter.Fill(this.DordaFenDBDataSet.ManufacturerTbl);
                this.TaxHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                this.TaxHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.TaxHeadTbl);
                // The heading text is cleared and the label is hidden again further down. A label
                // set by an earlier condition, such as "Supplier", therefore does not carry over
                // into consolidated mode.
                this.ContTitHead.Text = "";
                this.ContTitHead.Visible = true;
                this.MOPCmb.Visible = false;
                this.PartyCombo.Visible = false;
                this.EmployeeCmb.Visible = false;
                this.UserCmb.Visible = false;
                this.StatusCmb.Visible = false;
                this.ItemCombo.Visible = false;
                this.itemselection1.Visible = false;
                this.CategoryCmb.Visible = false;
                this.ManufactCmb.Visible = false;
                this.TaxClassCmb.Visible = false;
                this.Modeofitemcmb.Visible = false;
                this.SectionCmb.Visible = false;
                this.PriceListCmb.Visible = false;
                this.ContTitHead.Visible = false;
                // Button3 is hidden only in this mode. The other branches make it visible again
                // when the condition changes away from consolidated.
                this.Button3.Visible = false;
                this.Panel11.Visible = true;
                // Every consolidated filter box is cleared, so re-entering this mode starts with
                // no leftover selections from an earlier use.
                this.PartyCmb.Text = "";
                this.ComboBox5.Text = "";
                this.ComboBox3.Text = "";
                this.StatusCombo.Text = "";
                this.ComboBox2.Text = "";
                this.CategoryCombo.Text = "";
                this.TaxClassCombo.Text = "";
                this.EmployeeConsoleCmb.Text = "";
                this.priselistcmb2.Text = "";
                this.Secton2cmb.Text = "";
            }
        }

        /// <summary>
        /// Second empty paint handler; it does no drawing.
        /// </summary>
        private void TableLayoutPanel1_Paint_1(object sender, PaintEventArgs e)
        {
        }
    }
}
