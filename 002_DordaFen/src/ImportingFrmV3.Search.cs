/*
 * Loads and checks transaction lines for the import form. A search button loads
 * TransactionSingleTBL rows for the chosen voucher type, a toolbar button runs one of the same
 * adapter queries from typed values, and a check button totals quantities for the selected line.
 * The search takes its inputs from other open forms: the connection string from Form1.DTConText,
 * the party from MainTransaction2.PartyMain and the branch from MdiMainFrm.branchlbl. Each search
 * branch first points the table adapter at that connection string, then fills
 * DordaFenDBDataSet.TransactionSingleTBL, then sets a matching filter on
 * TransactionSingleTBLBindingSource, and finally shows the grid. The quantity check does not use
 * the dataset; it queries TransactionsTBL directly with a parameterised SqlCommand on its own
 * connection.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
public partial class ImportingFrmV3 : System.Windows.Forms.Form
{

    /// <summary>
    /// Picks the query from two controls: ComboBox1 gives the voucher type and the checked radio
    /// button gives the status mode. RadioButton1 shows rows whose status differs from 'Imported',
    /// RadioButton2 shows rows equal to 'Imported', and RadioButton3 ignores status. Each mode
    /// calls the adapter fill and then a client-side filter that repeats the same conditions, so
    /// the grid shows only rows that pass both.
    /// </summary>
    private void searchbtn_Click(object sender, EventArgs e)
    {
        // With textCompare false, CompareString does a binary, case-sensitive comparison. Only a
        // truly empty combo text reaches this message. Text such as a single space passes this
        // check but matches no voucher block below, so nothing happens and no message is shown.
        if (Operators.CompareString(this.ComboBox1.Text, "", false) == 0)
        {
            Interaction.MsgBox("Please Select A Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
        }
        else
        {
            // Each voucher check is a separate if, but every comparison is an exact whole-string
            // match, so at most one block runs per click. Text that matches none of the eight
            // literals falls through silently, leaving the grid and filter as they were.
            if (Operators.CompareString(this.ComboBox1.Text, "Delivery Note", false) == 0)
            {
                // The party comes from MainTransaction2, so the search only runs while that form
                // is visible. If it is hidden, the click does nothing and shows no message.
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    // Mode 1 targets rows not yet imported; the filter below keeps only rows whose
                    // MSProcessStatus is not 'Imported'.
                    if (this.RadioButton1.Checked)
                    {
                        // The connection string is copied from Form1's text box right before every
                        // fill. An edit made there takes effect on the next search without
                        // reopening this form.
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        // Arguments go in this order: dataset table, voucher type literal, party
                        // text, branch label text, status literal. The fill replaces what the grid
                        // can show, and the filter on the next line narrows it.
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        // Builds a DataView filter expression from the same values. For example,
                        // party P1 and branch B1 give MSParyt = 'P1'and MSProcessStatus
                        // <>'Imported'and MSVoucherType ='Delivery Note'and MSBranch ='B1'. The
                        // closing quote of each literal ends the value, so the missing space
                        // before 'and' still parses.
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        // The grid is shown only after both the fill and the filter are in place,
                        // so it never appears with rows from an earlier search under a new filter.
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    // These are independent ifs, not else-ifs. If more than one radio button were
                    // checked, the later block's fill and filter would replace the earlier one's.
                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        // Mode 2 uses the adapter method without the NoteEqual suffix, still
                        // passing 'Imported' as the status value.
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        // Differs from mode 1 only in = versus <> on MSProcessStatus.
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    // Mode 3 drops the status condition entirely. It uses the four-argument fill,
                    // and its filter has no MSProcessStatus term.
                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        // Without a status term, this filter keeps imported and not-imported rows
                        // alike for this party, branch and voucher type.
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Delivery Note'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // Same three-mode pattern as the Delivery Note block, with 'Quotation' as the voucher
            // type. That literal appears in both the fill call and the filter of each mode, and
            // the two must stay identical or the filter will hide every row the fill returned.
            if (Operators.CompareString(this.ComboBox1.Text, "Quotation", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        // 'Quotation' rows for the current party and branch, with status argument
                        // 'Imported'.
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Quotation'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Quotation'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Quotation", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Quotation'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // Same pattern for 'Proforma Invoice'. The space inside the literal is part of the
            // exact match against the combo text and against the MSVoucherType column in the
            // filter.
            if (Operators.CompareString(this.ComboBox1.Text, "Proforma Invoice", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Proforma Invoice'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // Same pattern for 'Sales Order'. This block and the 'Sales' block below cannot both
            // match, because CompareString compares whole strings, not prefixes.
            if (Operators.CompareString(this.ComboBox1.Text, "Sales Order", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Sales Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // Same pattern for 'Receipt Note'. The party still comes from
            // MainTransaction2.PartyMain and the branch from MdiMainFrm.branchlbl.
            if (Operators.CompareString(this.ComboBox1.Text, "Receipt Note", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Receipt Note'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // Same pattern for 'Purchase Order'. To add a voucher type, copy one whole block and
            // change the literal in all six places it appears.
            if (Operators.CompareString(this.ComboBox1.Text, "Purchase Order", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Purchase Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // 'Sales' matches only the exact text Sales. For example, combo text 'Sales Order'
            // fails this comparison and 'sales' in lower case also fails, because the comparison
            // is case-sensitive.
            if (Operators.CompareString(this.ComboBox1.Text, "Sales", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Sales", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Sales'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Sales", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Sales'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }

            // Last voucher type handled. Combo text matching none of these blocks leaves the grid
            // and filter as they were.
            if (Operators.CompareString(this.ComboBox1.Text, "Job Card", false) == 0)
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    if (this.RadioButton1.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus <>'Imported'and MSVoucherType ='Job Card'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton2.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Imported");
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSProcessStatus ='Imported'and MSVoucherType ='Job Card'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }

                    if (this.RadioButton3.Checked)
                    {
                        this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                        // Like the other mode 3 calls, this fill has no status argument.
                        TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Job Card", My.MyProject.Forms.MainTransaction2.PartyMain.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                        TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + My.MyProject.Forms.MainTransaction2.PartyMain.Text + "'and MSVoucherType ='Job Card'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
                        TransactionSingleTBLDataGridView.Visible = true;
                    }
                }
            }
        }
    }

    /// <summary>
    /// Runs the not-imported adapter query directly from four toolbar text boxes, in the order
    /// voucher type, party, branch, status. Empty boxes are passed as empty strings.
    /// </summary>
    private void FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqualToolStripButton_Click(object sender, EventArgs e)
    {
        // This handler does not copy Form1.DTConText into the adapter first. The fill runs on
        // whatever connection string the adapter already holds, for example one set by an earlier
        // search.
        try
        {
            // No BindingSource filter is set here. Any filter left by a previous search still
            // applies to the rows this fill loads.
            this.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(this.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox2.Text, MSParytToolStripTextBox2.Text, MSBranchToolStripTextBox2.Text, MSProcessStatusToolStripTextBox1.Text);
        }
        catch (Exception ex)
        {
            // Connection or query failures are shown as a plain message box instead of propagating
            // out of the click handler.
            System.Windows.Forms.MessageBox.Show(ex.Message);
        }
    }


    /// <summary>
    /// Shows the total quantity already recorded in TransactionsTBL for the selected grid line
    /// under the current voucher name. The line is identified by the value in column index 131 of
    /// the current row, and the voucher name by MainTransaction2.TittleHead.
    /// </summary>
    private void chk_Click(object sender, EventArgs e)
    {
        try
        {
            // ------------------------------------------------------------
            // 1) Validate Current Row
            // ------------------------------------------------------------
            if (TransactionsTBLDataGridView1.CurrentRow == null)
                return;

            // Starts at zero, so the popup reports 0 when the query result is DBNull.
            decimal totalQty = 0m;

            // 2) Get MUniqueLineIDTarget from cell index 131
            string sourceUID = "";
            // A DBNull cell leaves sourceUID empty, and the query then sums rows whose
            // MUniqueLineIDTarget equals the empty string. The grid must have at least 132
            // columns; otherwise the index throws and the catch shows the exception message.
            if (!Information.IsDBNull(TransactionsTBLDataGridView1.CurrentRow.Cells[131].Value))
                sourceUID = TransactionsTBLDataGridView1.CurrentRow.Cells[131].Value.ToString();

            // ------------------------------------------------------------
            // 3) SQL: SUM(MQty) by MVoucherName + MUniqueLineIDTarget
            // ------------------------------------------------------------
            using (System.Data.SqlClient.SqlConnection conn =
                   new System.Data.SqlClient.SqlConnection(DordaFen.My.MyProject.Forms.Form1.DTConText.Text))
            {
                // The connection opens here and is closed when the using block disposes it,
                // whether the query succeeds or throws.
                conn.Open();

                // TRY_CONVERT yields NULL for MQty values that do not convert to DECIMAL(18,3),
                // and SUM skips NULLs. ISNULL turns the NULL of an empty match into 0. For
                // example, MQty values '2.5', '1' and 'x' sum to 3.500.
                string sql = "SELECT ISNULL(SUM(TRY_CONVERT(DECIMAL(18,3), MQty)),0) " +
                             "FROM TransactionsTBL " +
                             "WHERE MVoucherName=@MVoucherName " +
                             "AND MUniqueLineIDTarget=@MUniqueLineIDTarget";

                // Both values are bound as parameters rather than spliced into the SQL text.
                using (System.Data.SqlClient.SqlCommand cmd =
                       new System.Data.SqlClient.SqlCommand(sql, conn))
                {
                    // The voucher name is trimmed before binding, so leading or trailing spaces in
                    // the title text do not stop a match.
                    cmd.Parameters.Add("@MVoucherName", System.Data.SqlDbType.VarChar).Value =
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text.Trim();

                    // The line identifier read from cell 131 is bound as VarChar, so it is
                    // compared as text even when the cell held a number.
                    cmd.Parameters.Add("@MUniqueLineIDTarget", System.Data.SqlDbType.VarChar).Value = sourceUID;

                    // ExecuteScalar returns the first column of the first row, which here is the
                    // single aggregate value.
                    object result = cmd.ExecuteScalar();

                    // The ISNULL in the query makes the aggregate 0 when nothing matches, so this
                    // branch normally runs. Convert.ToDecimal then turns the returned numeric into
                    // the total.
                    if (result != DBNull.Value)
                        totalQty = Convert.ToDecimal(result);
                }
            }

            // ------------------------------------------------------------
            // 4) Popup
            // ------------------------------------------------------------
            Interaction.MsgBox(
                "Total Qty : " + Strings.Format(totalQty, "0.###"),
                Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
        }
        catch (Exception ex)
        {
            // Any failure in opening the connection, reading the cell or running the query lands
            // here and is shown with the Critical style. In that case the total popup is not
            // shown.
            Interaction.MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical, null);
        }
    }

}
}
