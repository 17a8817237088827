/*
 * Drills from two summary grids of tax categories into filtered detail views. The selected
 * category label chooses a row filter on a binding source, built from the chosen date range,
 * voucher type and branch. Purchase-return categories from DataGridView1 filter
 * TransactionsTBLBindingSource and open tab 2. Payment categories from DataGridView2 filter
 * LedgerVoucherTBLBindingSource and open tab 1. Each drill-down then either shows the plain
 * filtered grid or, when a report template is chosen, hides the grid and runs the matching preview
 * handler, so the filter must be set before that handler runs.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class TaxFrm : Form
    {
        /// <summary>
        /// Handles the purchase-return drill-down for the row selected in DataGridView1. The label
        /// in cell 0 of the current row is tested against seven category names in separate if
        /// blocks. The names differ, so at most one block runs, and a label matching none leaves
        /// the filter, tab and headers unchanged. There is no try block here, so CurrentRow must be
        /// set when the menu item is clicked.
        /// </summary>
        private void ToolStripMenuItem20_Click(object sender, EventArgs e)
        {
            // The comparison is binary (the false argument), so the label must match case and
            // spelling exactly. The same literal reappears in the filter below, so renaming a
            // category means changing both.
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Standard Rated Domestic Purchases", false))
            {
                // Keeps rows dated between the two pickers' display text (both ends inclusive), of
                // the voucher type in PurchaseRtnCmb and the branch in BranchCmb, in this
                // category, and with a non-zero rate. Convert.ToString(Conversion.Val(0)) turns
                // the double 0 into the text "0", so the last clause reads MTaxPer <>'0'. Rows of
                // this category with a zero rate are picked up by the zero-rated and exempt blocks
                // instead.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + FilterText(PurchaseRtnCmb.Text) + "'and MBranch ='" + FilterText(BranchCmb.Text) + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxPer <>'" + Convert.ToString(Conversion.Val(0)) + "'";
                // Tab index 2 holds the transaction grid and ReportViewer1 used by this
                // drill-down.
                TabControl1.SelectedIndex = 2;
                // An empty template combo means no report template is chosen, so the filtered grid
                // itself fills the tab and the report viewer is hidden.
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    // With a string label, AddObject concatenates, so "Zero Rated Purchases"
                    // becomes "Zero Rated Purchases (Return/Adjustment)". The three header labels
                    // are set the same way in both branches.
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    // Docking to fill lets the viewer take the whole tab while the grid is hidden.
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    // Runs the print preview for the chosen template after the filter and headers
                    // are set, so the report reads the already-filtered rows. Sender and e are
                    // passed on unchanged.
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Imports Subject To VAT Either Paid At Customs Or Deferred", false))
            {
                // This category and the three after it match on dates, voucher type, branch and
                // category text alone, with no rate or class clause.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + FilterText(PurchaseRtnCmb.Text) + "'and MBranch ='" + FilterText(BranchCmb.Text) + "'and MTAXCatShortNo ='Imports Subject To VAT Either Paid At Customs Or Deferred'";
                TabControl1.SelectedIndex = 2;
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Imports Subject To VAT Accounted For Through Reverse Charge Mechanism", false))
            {
                // The reverse-charge import category is told apart from the customs import
                // category only by its category text.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + FilterText(PurchaseRtnCmb.Text) + "'and MBranch ='" + FilterText(BranchCmb.Text) + "'and MTAXCatShortNo ='Imports Subject To VAT Accounted For Through Reverse Charge Mechanism'";
                TabControl1.SelectedIndex = 2;
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Purchases Subject To Domestic Reverse Charge Mechanism", false))
            {
                // Domestic reverse-charge purchases likewise have their own category value and
                // need no rate test.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + FilterText(PurchaseRtnCmb.Text) + "'and MBranch ='" + FilterText(BranchCmb.Text) + "'and MTAXCatShortNo ='Purchases Subject To Domestic Reverse Charge Mechanism'";
                TabControl1.SelectedIndex = 2;
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Zero Rated Purchases", false))
            {
                // Zero-rated rows are not a category of their own here. They are Standard Rated
                // Domestic Purchases rows whose class is neither the text in ProfitMarginCmb nor
                // EXEMPT, and whose rate is "0". For example, a row in that category with
                // MTaxClass 'EXEMPT' and rate 0 is left out here and shown by the exempt block
                // instead.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + FilterText(PurchaseRtnCmb.Text) + "'and MBranch ='" + FilterText(BranchCmb.Text) + "'and MTAXCatShortNo ='Standard Rated Domestic Purchases'and MTaxClass <>'" + FilterText(ProfitMarginCmb.Text) + "'and MTaxClass <>'EXEMPT'and MTaxPer ='" + Convert.ToString(Conversion.Val(0)) + "'";
                TabControl1.SelectedIndex = 2;
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
            // Exempt rows may carry either the standard-rated category or their own label, so the
            // filter below accepts both.
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Exempt Purchases", false))
            {
                // Accepts rows tagged with either category, provided the class is EXEMPT and the
                // rate is zero. Here the rate is compared with the number 0 rather than the text
                // '0'. The profit-margin clause sits beside the EXEMPT clause, so a
                // ProfitMarginCmb text of exactly EXEMPT makes the two clauses exclude every row.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "' AND MDate <= '" + DateTimePicker2.Text + "' AND MVoucherName = '" + FilterText(PurchaseRtnCmb.Text) + "' AND MBranch = '" + FilterText(BranchCmb.Text) + "' AND (MTAXCatShortNo = 'Standard Rated Domestic Purchases' OR MTAXCatShortNo = 'Exempt Purchases') AND MTaxClass <> '" + FilterText(ProfitMarginCmb.Text) + "' AND MTaxClass = 'EXEMPT' AND MTaxPer = 0";
                TabControl1.SelectedIndex = 2;
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
            if (Operators.ConditionalCompareObjectEqual(DataGridView1.CurrentRow.Cells[0].Value, "Purchases From Non Registered Supplier", false))
            {
                // Purchases from non-registered suppliers are matched by their own category value
                // only.
                TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + FilterText(PurchaseRtnCmb.Text) + "'and MBranch ='" + FilterText(BranchCmb.Text) + "'and MTAXCatShortNo ='Purchases From Non Registered Supplier'";
                TabControl1.SelectedIndex = 2;
                if (MSTmpCombo.Text == "")
                {
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                }
                else
                {
                    ReportViewer1.Dock = DockStyle.Fill;
                    ReportViewer1.Visible = true;
                    TransactionsTBLDataGridView.Visible = false;
                    TittleLable.Text = Convert.ToString(Operators.AddObject(DataGridView1.CurrentRow.Cells[0].Value, " (Return/Adjustment)"));
                    DateBTWLBL.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    GeneratedATLBL.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                    ShoprintBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
            }
        }

        /// <summary>
        /// Handles the payment drill-down from DataGridView2. Only clicks in the column named
        /// ViewPY act. The category is read from cell 0 of the grid's current row, not from
        /// e.RowIndex, so it relies on the click having made that row current. Five category labels
        /// are tested in separate blocks, each building a filter on LedgerVoucherTBLBindingSource
        /// from the pickers, PaymentCmb and BranchCmb, then opening tab 1.
        /// </summary>
        private void DataGridView2_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
            // Everything below, including the template preview handler, runs inside this try, so
            // any exception ends the click without a message.
            try
            {
                // Content clicks in any other column fall through and do nothing.
                if (DataGridView2.Columns[e.ColumnIndex].Name == "ViewPY")
                {
                    if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Standard Rated Domestic", false))
                    {
                        // Follows the same date, voucher and branch pattern as the return filters,
                        // but on the ledger voucher columns and with the payment voucher type. The
                        // payment categories carry no rate or class clause.
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + FilterText(PaymentCmb.Text) + "'and LedSinBranch ='" + FilterText(BranchCmb.Text) + "'and LedTAXCatShortNo ='Standard Rated Domestic'";
                        TabControl1.SelectedIndex = 1;
                        // pvtemplatescmb plays the role MSTmpCombo plays for returns. Empty shows
                        // the plain ledger grid in tab 1; otherwise ReportViewer2 replaces it.
                        if (pvtemplatescmb.Text == "")
                        {
                            LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill;
                            LedgerVoucherTBLDataGridView.Visible = true;
                            ReportViewer2.Visible = false;
                            // The header becomes, for example, "Standard Rated Domestic Payments".
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                        }
                        else
                        {
                            ReportViewer2.Dock = DockStyle.Fill;
                            ReportViewer2.Visible = true;
                            LedgerVoucherTBLDataGridView.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                            // Runs the template preview once the filter and headers are in place,
                            // passing the cell click's sender and arguments through.
                            pvtemplatepreviewbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        }
                    }
                    if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Standard Rated Import", false))
                    {
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + FilterText(PaymentCmb.Text) + "'and LedSinBranch ='" + FilterText(BranchCmb.Text) + "'and LedTAXCatShortNo ='Standard Rated Import'";
                        TabControl1.SelectedIndex = 1;
                        if (pvtemplatescmb.Text == "")
                        {
                            LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill;
                            LedgerVoucherTBLDataGridView.Visible = true;
                            ReportViewer2.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                        }
                        else
                        {
                            ReportViewer2.Dock = DockStyle.Fill;
                            ReportViewer2.Visible = true;
                            LedgerVoucherTBLDataGridView.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                            pvtemplatepreviewbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        }
                    }
                    // The label and the filter both use the literal "Zero Rated Demestic", so it
                    // must match the grid text and the stored LedTAXCatShortNo character for
                    // character.
                    if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Zero Rated Demestic", false))
                    {
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + FilterText(PaymentCmb.Text) + "'and LedSinBranch ='" + FilterText(BranchCmb.Text) + "'and LedTAXCatShortNo ='Zero Rated Demestic'";
                        TabControl1.SelectedIndex = 1;
                        if (pvtemplatescmb.Text == "")
                        {
                            LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill;
                            LedgerVoucherTBLDataGridView.Visible = true;
                            ReportViewer2.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                        }
                        else
                        {
                            ReportViewer2.Dock = DockStyle.Fill;
                            ReportViewer2.Visible = true;
                            LedgerVoucherTBLDataGridView.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                            pvtemplatepreviewbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        }
                    }
                    if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Zero Rated Import", false))
                    {
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + FilterText(PaymentCmb.Text) + "'and LedSinBranch ='" + FilterText(BranchCmb.Text) + "'and LedTAXCatShortNo ='Zero Rated Import'";
                        TabControl1.SelectedIndex = 1;
                        if (pvtemplatescmb.Text == "")
                        {
                            LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill;
                            LedgerVoucherTBLDataGridView.Visible = true;
                            ReportViewer2.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                        }
                        else
                        {
                            ReportViewer2.Dock = DockStyle.Fill;
                            ReportViewer2.Visible = true;
                            LedgerVoucherTBLDataGridView.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                            pvtemplatepreviewbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        }
                    }

                    // Exempted payments are matched on category alone, like the other payment
                    // blocks.
                    if (Operators.ConditionalCompareObjectEqual(DataGridView2.CurrentRow.Cells[0].Value, "Exempted", false))
                    {
                        LedgerVoucherTBLBindingSource.Filter = "LedSinVoucherDate >= '" + DateTimePicker1.Text + "'and LedSinVoucherDate <='" + DateTimePicker2.Text + "'and LedSinVoucherName ='" + FilterText(PaymentCmb.Text) + "'and LedSinBranch ='" + FilterText(BranchCmb.Text) + "'and LedTAXCatShortNo ='Exempted'";
                        TabControl1.SelectedIndex = 1;
                        if (pvtemplatescmb.Text == "")
                        {
                            LedgerVoucherTBLDataGridView.Dock = DockStyle.Fill;
                            LedgerVoucherTBLDataGridView.Visible = true;
                            ReportViewer2.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                        }
                        else
                        {
                            ReportViewer2.Dock = DockStyle.Fill;
                            ReportViewer2.Visible = true;
                            LedgerVoucherTBLDataGridView.Visible = false;
                            pvtittle.Text = Convert.ToString(Operators.AddObject(DataGridView2.CurrentRow.Cells[0].Value, " Payments"));
                            pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                            pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                            pvtemplatepreviewbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // The VB error state is set and at once cleared, so the exception is dropped. The
                // form stays as the failed step left it, for example with the filter already
                // changed but the report not shown.
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        private void CloseBtn_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// Minimises rather than closes, so the filters and views set above stay in place.
        /// </summary>
        private void Button5_Click(object sender, EventArgs e)
        {
            WindowState = FormWindowState.Minimized;
        }

        private void pttempsettlink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Control.MousePosition is in screen coordinates, which is what
            // ContextMenuStrip.Show(int, int) takes. The template menu therefore opens at the
            // cursor wherever the link sits on the form.
            ContextMenuStrip2.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// Escapes text for use inside a single-quoted literal in a binding-source filter by
        /// doubling each apostrophe, so the quote no longer ends the literal early. For example,
        /// Shop's becomes Shop''s. Every filter above passes combo-box text through here before
        /// concatenating it.
        /// </summary>
        private static string FilterText(string value)
        {
            // Null stays null; concatenated into a filter string it adds nothing, leaving an empty
            // literal ''.
            return value == null ? null : value.Replace("'", "''");
        }
    }
}
