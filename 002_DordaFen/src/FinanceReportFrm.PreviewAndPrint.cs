/*
 * Computes and displays the finance report form's summary figures and drives its preview, print,
 * drill-down and export actions. It walks each tree view's nodes with short async pauses before
 * calculating totals, and appends liability and grand-total rows to the vertical balance sheet
 * grid. It loads RDLC templates into three report viewers and saves each chosen template name to a
 * file in the application directory. When a trial balance or profit and loss row is entered, it
 * shows that ledger's running balance, but only once BalanceTotal has enabled Panel2. It also
 * moves tabs or exports grids for whichever report radio buttons are checked.
 */
using System;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Threading.Tasks;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class FinanceReportFrm : Form
    {
        /// <summary>
        /// Selects and scrolls to every node that GetAllNodes collects from TreeView1's roots,
        /// pausing 50 ms per node, and calls TB_GenerateTotal only after the last node. Because the
        /// method is async void, the caller regains control at the first await, so code that runs
        /// after the call executes before TB_GenerateTotal. With 40 nodes the walk takes at least 2
        /// seconds.
        /// </summary>
        private async void ScrollTreeViewNodes8()
        {
            // An empty tree does nothing at all, so TB_GenerateTotal is not called in that case.
            if (TreeView1.Nodes.Count != 0)
            {
                // Retrieve all TreeNodes recursively from the TreeView's root nodes
                var allNodes = new List<TreeNode>();
                foreach (TreeNode node in TreeView1.Nodes)
                    GetAllNodes(node, allNodes);

                foreach (var node in allNodes)
                {
                    // Set the SelectedNode to scroll to it
                    TreeView1.SelectedNode = node;

                    // Ensure the node is visible, scrolling to it
                    node.EnsureVisible();

                    // Add a small delay to simulate scrolling without blocking the UI
                    await Task.Delay(50);
                }

                // Once all nodes are processed, generate total 
                TB_GenerateTotal();
            }
        }

        /// <summary>
        /// Same selection walk as ScrollTreeViewNodes8, applied to TreeView2 and ending with
        /// NetDirectIncome instead of the trial balance total.
        /// </summary>
        private async void NetDirectStateMachine()
        {
            // An empty TreeView2 returns before NetDirectIncome, so the net direct income figures
            // are left unchanged.
            if (TreeView2.Nodes.Count == 0)
                return;

            // Retrieve all TreeNodes recursively from the TreeView's root nodes
            var allNodes = new List<TreeNode>();
            foreach (TreeNode node in TreeView2.Nodes)
                GetAllNodes(node, allNodes);

            // Iterate over the nodes and scroll them into view
            foreach (var node in allNodes)
            {
                // Set the SelectedNode to scroll to it
                TreeView2.SelectedNode = node;

                // Ensure the node is visible, scrolling to it
                node.EnsureVisible();

                // Add a small delay to simulate scrolling without blocking the UI
                await Task.Delay(50);
            }

            // Once all nodes are processed, update net direct income
            NetDirectIncome();
        }

        /// <summary>
        /// Derives the liability totals as a remainder: it totals the grid's Dr column (cell 6) and
        /// Cr column (cell 7), then subtracts the asset and equity figures already in their text
        /// boxes. Those text boxes must be filled before this runs. Example: a Dr total of 1000,
        /// AssetDrTxt 700 and EquityDrTxt 100 give LiabilityDrTxt 200. It then appends a block of
        /// six label rows and hands off to BalanceTotal.
        /// </summary>
        private void BSLIABILITIES()
        {
            string TotalDrAmount;
            // The running total is kept as a string and combined with each cell value through
            // Visual Basic late-bound addition. Conversion.Val then reads the leading number from
            // the result.
            var vbLetDbl = Conversions.ToString(0);
            int row = 0;
            int loopTo = BalanceSheetVerticalTBLDataGridView.RowCount - 1;
            for (row = 0; row <= loopTo; row++)
                vbLetDbl = Conversions.ToString(Operators.AddObject(vbLetDbl, BalanceSheetVerticalTBLDataGridView.Rows[row].Cells[6].Value));
            TotalDrAmount = vbLetDbl;
            // Conversion.Val reads text boxes that are blank or non-numeric as 0, so a missing
            // asset or equity figure is simply not subtracted.
            LiabilityDrTxt.Text = Conversions.ToString(Conversion.Val(TotalDrAmount) - (Conversion.Val(AssetDrTxt.Text) + Conversion.Val(EquityDrTxt.Text)));

            string TotalCrAmount;
            var vbLetCr = Conversions.ToString(0);
            row = 0;
            int loopTo1 = BalanceSheetVerticalTBLDataGridView.RowCount - 1;
            for (row = 0; row <= loopTo1; row++)
                vbLetCr = Conversions.ToString(Operators.AddObject(vbLetCr, BalanceSheetVerticalTBLDataGridView.Rows[row].Cells[7].Value));
            TotalCrAmount = vbLetCr;
            LiabilityCrTxt.Text = Conversions.ToString(Conversion.Val(TotalCrAmount) - (Conversion.Val(AssetCrTxt.Text) + Conversion.Val(EquityCrTxt.Text)));

            // Each AddNew appends a row and moves the binding position onto it, so CurrentRow then
            // addresses the new row. Cell 2 holds the label text for every appended row.
            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "TOTAL LIABILITIES";

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Dr : " + Conversions.ToString(Conversion.Val(LiabilityDrTxt.Text));

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Cr : " + Conversions.ToString(Conversion.Val(LiabilityCrTxt.Text));

            BalanceSheetVerticalTBLBindingSource.AddNew();
            // The net line is Dr minus Cr. For example, LiabilityDrTxt 200 and LiabilityCrTxt 500
            // give "Total : -300".
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total : " + Conversions.ToString(Conversion.Val(LiabilityDrTxt.Text) - Conversion.Val(LiabilityCrTxt.Text));

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

            // Runs after the liability rows are appended, so its sums cover every row in the grid
            // at that point, including those just added.
            BalanceTotal();
        }

        /// <summary>
        /// Totals cells 6 and 7 over every current grid row and appends a TOTAL row that carries
        /// both sums, framed by blank spacer rows. It then enables Panel2 and Panel3; the two
        /// CellEnter handlers check Panel2 before loading any ledger.
        /// </summary>
        private void BalanceTotal()
        {
            string vbTotalDr;
            var vbLetDbl = Conversions.ToString(0);
            int row = 0;
            int loopTo = BalanceSheetVerticalTBLDataGridView.RowCount - 1;
            for (row = 0; row <= loopTo; row++)
                vbLetDbl = Conversions.ToString(Operators.AddObject(vbLetDbl, BalanceSheetVerticalTBLDataGridView.Rows[row].Cells[6].Value));

            vbTotalDr = vbLetDbl;

            string vbTotalCr;
            var vbLetDbl1 = Conversions.ToString(0);
            row = 0;
            int loopTo1 = BalanceSheetVerticalTBLDataGridView.RowCount - 1;
            for (row = 0; row <= loopTo1; row++)
                vbLetDbl1 = Conversions.ToString(Operators.AddObject(vbLetDbl1, BalanceSheetVerticalTBLDataGridView.Rows[row].Cells[7].Value));
            vbTotalCr = vbLetDbl1;

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "                         TOTAL";
            // The sums are stored in the Dr and Cr cells as the accumulated strings, not as
            // converted numbers.
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = vbTotalDr;
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = vbTotalCr;

            BalanceSheetVerticalTBLBindingSource.AddNew();
            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

            // Enabling Panel2 here is what unlocks the ledger drill-down in
            // AccTBtblDataGridView_CellEnter and PandLVerticalTBLDataGridView_CellEnter.
            Panel2.Enabled = true;
            Panel3.Enabled = true;
        }

        /// <summary>
        /// Loads the selected trial balance RDLC template into ReportViewer1 and records the
        /// choice. The template is resolved against the process's current directory, while the name
        /// file is written to the application's directory. Example: choosing "Standard" loads
        /// CurrentDirectory\Templates\Reports\TrialBalance\Standard.rdlc. Any exception is reported
        /// in a message box instead of propagating.
        /// </summary>
        private void pvtemplatepreviewbtn_Click(object sender, EventArgs e)
        {
            try
            {
                // Validation
                if (string.IsNullOrWhiteSpace(pvtemplatescmb.Text))
                {
                    // A blank or whitespace-only selection stops the method here, so neither the
                    // viewer nor the saved name changes.
                    MessageBox.Show("Please select a template.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    return;
                }

                // Show report viewer
                ReportViewer1.Visible = true;
                ReportViewer1.Dock = DockStyle.Fill;

                // Build path
                var templatePath = System.IO.Path.Combine(
                    Environment.CurrentDirectory,
                    "Templates", "Reports", "TrialBalance",
                    pvtemplatescmb.Text + ".rdlc"
                );

                // Load & refresh
                ReportViewer1.LocalReport.ReportPath = templatePath;
                // The report path must be set before RefreshReport so the refresh renders the
                // newly chosen template.
                ReportViewer1.RefreshReport();
                ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout);

                // Persist chosen template
                var baseDir = My.MyProject.Application.Info.DirectoryPath;
                // The saved name is written only after the viewer has been set up, so an exception
                // in an earlier step leaves the previously saved name in place.
                var outPath = System.IO.Path.Combine(baseDir, "TBTemplateName.dll");
                // Passing false overwrites the file, so it always holds just the latest template
                // name on a single line.
                using (System.IO.StreamWriter writer = new System.IO.StreamWriter(outPath, false))
                {
                    writer.WriteLine(pvtemplatescmb.Text);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("An error occurred while loading the template: " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

        private void pttempsettlink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Opens the template settings menu at the mouse cursor's screen coordinates.
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// Shows the ledger grid on every cell entry, but loads ledger data only when Panel2 is
        /// enabled and cell 8 of the current row holds a non-blank ledger name. It fills the ledger
        /// table for that name within the StartDate to EndDate range and optionally filters it by
        /// branch. It seeds an opening balance only when cell 9 is ASSETS, LIABILITIES or EQUITY /
        /// CAPITAL, then recomputes running balances.
        /// </summary>
        private void AccTBtblDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            LedgerMainTBLDataGridView.Visible = true;

            if (Panel2.Enabled == true)
                if ((AccTBtblDataGridView.CurrentRow != null) && AccTBtblDataGridView.CurrentRow.Cells[8].Value != null &&
                    Operators.CompareString(AccTBtblDataGridView.CurrentRow.Cells[8].Value.ToString().Trim(), "", false) != 0)
                {
                    string LedgerName;
                    LedgerName = AccTBtblDataGridView.CurrentRow.Cells[8].Value.ToString().Trim();
                    // The adapter's connection string is copied from Form1's DTConText text box
                    // before every fill.
                    LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;

                    LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(this.DordaFenDBDataSet.LedgerMainTBL, LedgerName, Conversions.ToString(StartDate.Value), Conversions.ToString(EndDate.Value));
                    if (!AllCheck.Checked)
                        LedgerMainTBLBindingSource.Filter = "LedBranch = '" + BranchCombo.Text.Replace("'", "''") + "'";
                    // The balance is reset before the category check, so rows of any other
                    // category start their running balance at zero.
                    OpeningBalLBL.Text = Conversions.ToString(0);

                    if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(AccTBtblDataGridView.CurrentRow.Cells[9].Value, "ASSETS", false), Operators.CompareObjectEqual(AccTBtblDataGridView.CurrentRow.Cells[9].Value, "LIABILITIES", false)), Operators.CompareObjectEqual(AccTBtblDataGridView.CurrentRow.Cells[9].Value, "EQUITY / CAPITAL", false))))
                    {
                        TB_LoadLedgerOpeningBalance();
                    }

                    // Sorting by the first column must come before the loop, because each running
                    // balance depends on the row above it.
                    LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns[0], System.ComponentModel.ListSortDirection.Ascending);

                    double grbalanceTo;
                    grbalanceTo = Conversion.Val(OpeningBalLBL.Text);
                    // Each row's cell 7 is the previous balance plus Dr (cell 5) minus Cr (cell
                    // 6). Example: an opening balance of 100, then a row with Dr 50 gives 150,
                    // then a row with Cr 30 gives 120.
                    foreach (DataGridViewRow drow in LedgerMainTBLDataGridView.Rows)
                    {
                        drow.Cells[7].Value = Conversion.Val(grbalanceTo) + Conversion.Val(drow.Cells[5].Value) - Conversion.Val(drow.Cells[6].Value);
                        grbalanceTo = (double)Conversion.Val(drow.Cells[7].Value);
                    }
                }
        }

        /// <summary>
        /// Same flow as the trial balance preview, using ReportViewer2, the ProfitAndLossStatement
        /// template folder and the PandLVertTemplateName.dll name file.
        /// </summary>
        private void PandLPreviewBtn_Click(object sender, EventArgs e)
        {
            try
            {
                // Validation
                if (string.IsNullOrWhiteSpace(PanLTemplateCombo.Text))
                {
                    MessageBox.Show("Please select a template.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    return;
                }

                // Show report viewer
                ReportViewer2.Visible = true;
                ReportViewer2.Dock = DockStyle.Fill;

                var templatePath = System.IO.Path.Combine(
                    Environment.CurrentDirectory,
                    "Templates", "Reports", "ProfitAndLossStatement",
                    PanLTemplateCombo.Text + ".rdlc"
                );

                ReportViewer2.LocalReport.ReportPath = templatePath;
                ReportViewer2.RefreshReport();
                ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout);

                var baseDir = My.MyProject.Application.Info.DirectoryPath;
                var outPath = System.IO.Path.Combine(baseDir, "PandLVertTemplateName.dll");
                using (System.IO.StreamWriter writer = new System.IO.StreamWriter(outPath, false))
                {
                    writer.WriteLine(PanLTemplateCombo.Text);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("An error occurred while loading the template: " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

        private void AccTBtblDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void PandLVerticalTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        /// <summary>
        /// Ledger drill-down for the profit and loss grid, following the same rules and running
        /// balance calculation as AccTBtblDataGridView_CellEnter.
        /// </summary>
        private void PandLVerticalTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            LedgerMainTBLDataGridView.Visible = true;

            if (Panel2.Enabled == true)
                if ((PandLVerticalTBLDataGridView.CurrentRow != null) && PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value != null &&
                    Operators.CompareString(PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value.ToString().Trim(), "", false) != 0)
                {
                    string LedgerName;
                    LedgerName = PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value.ToString().Trim();
                    LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;

                    LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(this.DordaFenDBDataSet.LedgerMainTBL, LedgerName, Conversions.ToString(StartDate.Value), Conversions.ToString(EndDate.Value));
                    if (!AllCheck.Checked)
                        LedgerMainTBLBindingSource.Filter = "LedBranch = '" + BranchCombo.Text.Replace("'", "''") + "'";
                    OpeningBalLBL.Text = Conversions.ToString(0);

                    if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value, "ASSETS", false), Operators.CompareObjectEqual(PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value, "LIABILITIES", false)), Operators.CompareObjectEqual(PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value, "EQUITY / CAPITAL", false))))
                    {
                        TB_LoadLedgerOpeningBalance();
                    }

                    LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns[0], System.ComponentModel.ListSortDirection.Ascending);

                    double grbalanceTo;
                    grbalanceTo = Conversion.Val(OpeningBalLBL.Text);
                    // Running balance per row is the previous balance plus cell 5 minus cell 6,
                    // carried forward in sorted order.
                    foreach (DataGridViewRow drow in LedgerMainTBLDataGridView.Rows)
                    {
                        drow.Cells[7].Value = Conversion.Val(grbalanceTo) + Conversion.Val(drow.Cells[5].Value) - Conversion.Val(drow.Cells[6].Value);
                        grbalanceTo = (double)Conversion.Val(drow.Cells[7].Value);
                    }
                }
        }

        private void LinkLabel2_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Shows the profit and loss template menu at the mouse cursor's position.
            ContextMenuStrip2.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// Entering the tab hides the ledger grid and runs the trial balance preview, so a blank
        /// template selection brings up the validation warning each time the tab is entered.
        /// </summary>
        private void TabPage6_Enter(object sender, EventArgs e)
        {
            LedgerMainTBLDataGridView.Visible = false;
            pvtemplatepreviewbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Entering the tab hides the ledger grid and runs the profit and loss preview, with the
        /// same validation rule.
        /// </summary>
        private void TabPage7_Enter(object sender, EventArgs e)
        {
            LedgerMainTBLDataGridView.Visible = false;
            PandLPreviewBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Each radio button is checked independently here, so every report whose radio button is
        /// checked has its tab control switched to the second tab.
        /// </summary>
        private void PrintBtn_Click(object sender, EventArgs e)
        {
            if (TbRadio.Checked == true)
                TabControl2.SelectedIndex = 1;
            if (PLRadio.Checked == true)
                TabControl3.SelectedIndex = 1;
            if (BSRadio.Checked == true)
                TabControl4.SelectedIndex = 1;
        }

        /// <summary>
        /// Mirror of PrintBtn_Click, returning each checked report's tab control to its first tab.
        /// </summary>
        private void GridBtn_Click(object sender, EventArgs e)
        {
            if (TbRadio.Checked == true)
                TabControl2.SelectedIndex = 0;
            if (PLRadio.Checked == true)
                TabControl3.SelectedIndex = 0;
            if (BSRadio.Checked == true)
                TabControl4.SelectedIndex = 0;
        }

        /// <summary>
        /// Switches each checked report back to its first tab before passing that report's grid to
        /// ExportVisibleColumnsToExcel.
        /// </summary>
        private void ToExcel_Click(object sender, EventArgs e)
        {
            if (TbRadio.Checked)
            {
                TabControl2.SelectedIndex = 0; // Switch tab control to show the first tab
                ExportVisibleColumnsToExcel(AccTBtblDataGridView); // Export data from the specific DataGridView
            }

            if (PLRadio.Checked)
            {
                TabControl3.SelectedIndex = 0; // Switch tab control to show the first tab
                ExportVisibleColumnsToExcel(PandLVerticalTBLDataGridView); // Export data from the specific DataGridView
            }

            if (BSRadio.Checked)
            {
                TabControl4.SelectedIndex = 0; // Switch tab control to show the first tab
                ExportVisibleColumnsToExcel(BalanceSheetVerticalTBLDataGridView); // Export data from the specific DataGridView
            }
        }

        /// <summary>
        /// Balance sheet preview that follows the same validate, load, refresh and save steps,
        /// using ReportViewer3, the "Balance Sheet" folder and the BSVertTemplateName.dll name
        /// file.
        /// </summary>
        private void BSPreviewBtn_Click(object sender, EventArgs e)
        {
            try
            {
                // Validation
                if (string.IsNullOrWhiteSpace(BSTemplateCombo.Text))
                {
                    MessageBox.Show("Please select a template.", "Validation", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    return;
                }

                // Show report viewer
                ReportViewer3.Visible = true;
                ReportViewer3.Dock = DockStyle.Fill;

                // Build path
                var templatePath = System.IO.Path.Combine(
                    Environment.CurrentDirectory,
                    "Templates", "Reports", "Balance Sheet",
                    BSTemplateCombo.Text + ".rdlc"
                );

                // Load & refresh
                ReportViewer3.LocalReport.ReportPath = templatePath;
                ReportViewer3.RefreshReport();
                ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout);

                // Persist chosen template
                var baseDir = My.MyProject.Application.Info.DirectoryPath;
                // The name is saved only after the viewer has been set up, so an earlier exception
                // leaves the previous name in place.
                var outPath = System.IO.Path.Combine(baseDir, "BSVertTemplateName.dll");
                using (System.IO.StreamWriter writer = new System.IO.StreamWriter(outPath, false))
                {
                    writer.WriteLine(BSTemplateCombo.Text);
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("An error occurred while loading the template: " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

        private void LinkLabel3_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Shows the balance sheet template menu at the mouse cursor's position.
            ContextMenuStrip3.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        private void TabPage9_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Entering the tab hides the ledger grid and runs the balance sheet preview, which warns
        /// on a blank template selection.
        /// </summary>
        private void TabPage9_Enter(object sender, EventArgs e)
        {
            LedgerMainTBLDataGridView.Visible = false;
            BSPreviewBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// SummaryChk and inclzerovaluechk are visible only while MoreChk is checked. Hiding them
        /// does not change their own checked state.
        /// </summary>
        private void MoreChk_CheckedChanged(object sender, EventArgs e)
        {
            if (MoreChk.Checked)
            {
                SummaryChk.Visible = true;
                inclzerovaluechk.Visible = true;
            }
            else
            {
                SummaryChk.Visible = false;
                inclzerovaluechk.Visible = false;
            }
        }
    }
}
