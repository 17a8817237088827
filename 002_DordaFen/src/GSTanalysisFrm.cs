/*
 * Five click handlers each build a summary of one tax for one voucher type. Each one sets a row
 * filter on the tax summary binding source from the two date pickers, the branch combo and a
 * voucher name. It then shows one pair of tax columns among grid columns 16 to 24 and hides the
 * rest, and walks the grid rows to total gross, discount, taxable and one tax column. The other
 * tax boxes are set to zero, every box is formatted with a pattern read from the main MDI form,
 * and the title banner is set while the logo panel is hidden. The handlers share nothing but the
 * form's controls.
 */
using System;
using System.Globalization;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

public partial class GSTanalysisFrm : Form
{
    /// <summary>
    /// Builds the S-GST view for sales returns: filters the rows, shows columns 16 and 17, totals
    /// cells 12, 13, 14 and 17 into the summary boxes and zeroes the other tax boxes.
    /// </summary>
    private void sgstsrtnbtn2_Click(object sender, EventArgs e)
    {
        // When CheckBox6 is ticked the voucher name comes from SalesRtnCombo, so any entry in that
        // list can be summarised; otherwise the fixed name Sales Return must match exactly.
        if (CheckBox6.Checked)
        {
            // Each date condition uses the picker value as an invariant date literal, so TSDate
            // is compared as a real date whatever the regional format of the machine.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= #" + DateTimePicker1.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# and TSDate <= #" + DateTimePicker2.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + SalesRtnCombo.Text + "'";
        }
        else
        {
            // The conditions are joined with and, so a row is kept only if its date lies in the
            // inclusive range, its branch equals the combo text and its voucher name matches.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= #" + DateTimePicker1.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# and TSDate <= #" + DateTimePicker2.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='Sales Return'";
        }
        // Columns 16 and 17 are shown and 18 to 24 hidden; every handler sets all nine of these
        // columns, so no pair left visible by an earlier button stays on screen.
        TaxSummaryTBLDataGridView.Columns[16].Visible = true;
        TaxSummaryTBLDataGridView.Columns[17].Visible = true;
        TaxSummaryTBLDataGridView.Columns[18].Visible = false;
        TaxSummaryTBLDataGridView.Columns[19].Visible = false;
        TaxSummaryTBLDataGridView.Columns[20].Visible = false;
        TaxSummaryTBLDataGridView.Columns[21].Visible = false;
        TaxSummaryTBLDataGridView.Columns[22].Visible = false;
        TaxSummaryTBLDataGridView.Columns[23].Visible = false;
        TaxSummaryTBLDataGridView.Columns[24].Visible = false;
        // The running total is held as a string and extended with Visual Basic late-bound
        // addition; with numeric cells the string is read as a number, added, and turned back into
        // text, e.g. "0" plus 100.5 gives "100.5", then plus 20 gives "120.5".
        string SUBTLGr = Conversions.ToString(0);
        // With no rows RowCount is 0, so num is -1, the loop body never runs and the total stays
        // "0".
        int num = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int i = 0; i <= num; i = checked(i + 1))
        {
            SUBTLGr = Conversions.ToString(Operators.AddObject(SUBTLGr, TaxSummaryTBLDataGridView.Rows[i].Cells[12].Value));
        }
        grosstotal.Text = SUBTLGr;
        // The discount, taxable and S-GST totals repeat the same pass over every row, each on its
        // own cell: 13, 14 and 17.
        string Disctotal = Conversions.ToString(0);
        int num2 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int j = 0; j <= num2; j = checked(j + 1))
        {
            Disctotal = Conversions.ToString(Operators.AddObject(Disctotal, TaxSummaryTBLDataGridView.Rows[j].Cells[13].Value));
        }
        disccounttotal.Text = Disctotal;
        string Taxtotal = Conversions.ToString(0);
        int num3 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int k = 0; k <= num3; k = checked(k + 1))
        {
            Taxtotal = Conversions.ToString(Operators.AddObject(Taxtotal, TaxSummaryTBLDataGridView.Rows[k].Cells[14].Value));
        }
        taxabletotal.Text = Taxtotal;
        string SGstTotal = Conversions.ToString(0);
        int num4 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int l = 0; l <= num4; l = checked(l + 1))
        {
            SGstTotal = Conversions.ToString(Operators.AddObject(SGstTotal, TaxSummaryTBLDataGridView.Rows[l].Cells[17].Value));
        }
        // Only the S-GST box gets a total from the grid; column 17 is the second of the two
        // columns this handler makes visible.
        sgst2.Text = SGstTotal;
        // The other tax boxes are set to "0" so that the formatting pass below shows them as zero
        // in the same pattern as the real totals.
        totalgst2.Text = Conversions.ToString(0);
        cgst2.Text = Conversions.ToString(0);
        igst2.Text = Conversions.ToString(0);
        cess2.Text = Conversions.ToString(0);
        // The pattern is built from the decimal setting on the main MDI form; if that box held N2,
        // the pattern would be {0:N2} and 1234.5 would format as 1,234.50 under a culture that
        // groups digits with commas.
        string AMTFORMATCOM = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
        // Each box is parsed back to a double from the text the loops wrote, so rounding to the
        // chosen pattern happens only here, when the value is displayed.
        grosstotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(grosstotal.Text));
        // Commas are stripped after formatting, so 1,234.50 becomes 1234.50 and the box holds
        // digits without group separators.
        grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);
        disccounttotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(disccounttotal.Text));
        disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);
        taxabletotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(taxabletotal.Text));
        taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);
        totalgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(totalgst2.Text));
        totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);
        sgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(sgst2.Text));
        sgst2.Text = sgst2.Text.Replace(",", string.Empty);
        cgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cgst2.Text));
        cgst2.Text = cgst2.Text.Replace(",", string.Empty);
        igst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(igst2.Text));
        igst2.Text = igst2.Text.Replace(",", string.Empty);
        cess2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cess2.Text));
        cess2.Text = cess2.Text.Replace(",", string.Empty);
        // The banner names the tax, the voucher, the date range as the pickers display it and the
        // branch; the voucher label is fixed text and does not follow the combo.
        tittlenote.Text = "S - GST Summary    |    Voucher : Sales Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
        // The logo panel is hidden once the grid and totals for this summary are in place.
        logopnl.Visible = false;
    }

    /// <summary>
    /// Builds the S-GST view for purchases with the same steps as the sales return handler above;
    /// under CheckBox6 the voucher comes from PurchaseCombo, otherwise the fixed name Purchase is
    /// used.
    /// </summary>
    private void sgstpurbtn_Click(object sender, EventArgs e)
    {
        if (CheckBox6.Checked)
        {
            // Here the dates go into the expression as the pickers' displayed Text between single
            // quotes, so the values compared with TSDate follow the pickers' display format.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + PurchaseCombo.Text + "'";
        }
        else
        {
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='Purchase'";
        }
        // Same column layout as the other S-GST handlers: 16 and 17 shown, 18 to 24 hidden.
        TaxSummaryTBLDataGridView.Columns[16].Visible = true;
        TaxSummaryTBLDataGridView.Columns[17].Visible = true;
        TaxSummaryTBLDataGridView.Columns[18].Visible = false;
        TaxSummaryTBLDataGridView.Columns[19].Visible = false;
        TaxSummaryTBLDataGridView.Columns[20].Visible = false;
        TaxSummaryTBLDataGridView.Columns[21].Visible = false;
        TaxSummaryTBLDataGridView.Columns[22].Visible = false;
        TaxSummaryTBLDataGridView.Columns[23].Visible = false;
        TaxSummaryTBLDataGridView.Columns[24].Visible = false;
        string SUBTLGr = Conversions.ToString(0);
        int num = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int i = 0; i <= num; i = checked(i + 1))
        {
            SUBTLGr = Conversions.ToString(Operators.AddObject(SUBTLGr, TaxSummaryTBLDataGridView.Rows[i].Cells[12].Value));
        }
        grosstotal.Text = SUBTLGr;
        string Disctotal = Conversions.ToString(0);
        int num2 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int j = 0; j <= num2; j = checked(j + 1))
        {
            Disctotal = Conversions.ToString(Operators.AddObject(Disctotal, TaxSummaryTBLDataGridView.Rows[j].Cells[13].Value));
        }
        disccounttotal.Text = Disctotal;
        string Taxtotal = Conversions.ToString(0);
        int num3 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int k = 0; k <= num3; k = checked(k + 1))
        {
            Taxtotal = Conversions.ToString(Operators.AddObject(Taxtotal, TaxSummaryTBLDataGridView.Rows[k].Cells[14].Value));
        }
        taxabletotal.Text = Taxtotal;
        string SGstTotal = Conversions.ToString(0);
        int num4 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int l = 0; l <= num4; l = checked(l + 1))
        {
            // Cell 17 again feeds the S-GST box; gross, discount and taxable come from cells 12,
            // 13 and 14, as in every handler.
            SGstTotal = Conversions.ToString(Operators.AddObject(SGstTotal, TaxSummaryTBLDataGridView.Rows[l].Cells[17].Value));
        }
        sgst2.Text = SGstTotal;
        totalgst2.Text = Conversions.ToString(0);
        cgst2.Text = Conversions.ToString(0);
        igst2.Text = Conversions.ToString(0);
        cess2.Text = Conversions.ToString(0);
        // The pattern is read again on each click, so a change to the decimal setting on the main
        // form takes effect the next time a summary is built.
        string AMTFORMATCOM = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
        grosstotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(grosstotal.Text));
        grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);
        disccounttotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(disccounttotal.Text));
        disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);
        taxabletotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(taxabletotal.Text));
        taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);
        totalgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(totalgst2.Text));
        totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);
        sgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(sgst2.Text));
        sgst2.Text = sgst2.Text.Replace(",", string.Empty);
        cgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cgst2.Text));
        cgst2.Text = cgst2.Text.Replace(",", string.Empty);
        igst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(igst2.Text));
        igst2.Text = igst2.Text.Replace(",", string.Empty);
        cess2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cess2.Text));
        cess2.Text = cess2.Text.Replace(",", string.Empty);
        // Title for the purchase S-GST view; it reuses the picker Text values that went into the
        // filter.
        tittlenote.Text = "S - GST Summary    |    Voucher : Purchase    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
        logopnl.Visible = false;
    }

    /// <summary>
    /// Builds the S-GST view for purchase returns: PurchaseRtnCmb supplies the voucher name when
    /// CheckBox6 is ticked, otherwise Purchase Return is matched.
    /// </summary>
    private void sgstprtnbtn_Click(object sender, EventArgs e)
    {
        if (CheckBox6.Checked)
        {
            // The combo text is inserted between quotes as it stands, so the voucher name must
            // match TSVoucherName exactly for any row to remain.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + PurchaseRtnCmb.Text + "'";
        }
        else
        {
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='Purchase Return'";
        }
        TaxSummaryTBLDataGridView.Columns[16].Visible = true;
        TaxSummaryTBLDataGridView.Columns[17].Visible = true;
        TaxSummaryTBLDataGridView.Columns[18].Visible = false;
        TaxSummaryTBLDataGridView.Columns[19].Visible = false;
        TaxSummaryTBLDataGridView.Columns[20].Visible = false;
        TaxSummaryTBLDataGridView.Columns[21].Visible = false;
        TaxSummaryTBLDataGridView.Columns[22].Visible = false;
        TaxSummaryTBLDataGridView.Columns[23].Visible = false;
        TaxSummaryTBLDataGridView.Columns[24].Visible = false;
        string SUBTLGr = Conversions.ToString(0);
        int num = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int i = 0; i <= num; i = checked(i + 1))
        {
            SUBTLGr = Conversions.ToString(Operators.AddObject(SUBTLGr, TaxSummaryTBLDataGridView.Rows[i].Cells[12].Value));
        }
        grosstotal.Text = SUBTLGr;
        string Disctotal = Conversions.ToString(0);
        int num2 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int j = 0; j <= num2; j = checked(j + 1))
        {
            Disctotal = Conversions.ToString(Operators.AddObject(Disctotal, TaxSummaryTBLDataGridView.Rows[j].Cells[13].Value));
        }
        disccounttotal.Text = Disctotal;
        string Taxtotal = Conversions.ToString(0);
        int num3 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int k = 0; k <= num3; k = checked(k + 1))
        {
            Taxtotal = Conversions.ToString(Operators.AddObject(Taxtotal, TaxSummaryTBLDataGridView.Rows[k].Cells[14].Value));
        }
        taxabletotal.Text = Taxtotal;
        string SGstTotal = Conversions.ToString(0);
        int num4 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int l = 0; l <= num4; l = checked(l + 1))
        {
            // The S-GST sum over cell 17; if the filter leaves no rows, the box ends up showing
            // zero in the chosen pattern.
            SGstTotal = Conversions.ToString(Operators.AddObject(SGstTotal, TaxSummaryTBLDataGridView.Rows[l].Cells[17].Value));
        }
        sgst2.Text = SGstTotal;
        totalgst2.Text = Conversions.ToString(0);
        cgst2.Text = Conversions.ToString(0);
        igst2.Text = Conversions.ToString(0);
        cess2.Text = Conversions.ToString(0);
        // The same format pattern is applied to all eight boxes, so totals and zeroed boxes show
        // the same number of decimals.
        string AMTFORMATCOM = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
        grosstotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(grosstotal.Text));
        grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);
        disccounttotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(disccounttotal.Text));
        disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);
        taxabletotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(taxabletotal.Text));
        taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);
        totalgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(totalgst2.Text));
        totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);
        sgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(sgst2.Text));
        sgst2.Text = sgst2.Text.Replace(",", string.Empty);
        cgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cgst2.Text));
        cgst2.Text = cgst2.Text.Replace(",", string.Empty);
        igst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(igst2.Text));
        igst2.Text = igst2.Text.Replace(",", string.Empty);
        cess2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cess2.Text));
        cess2.Text = cess2.Text.Replace(",", string.Empty);
        // Title for the purchase return S-GST view, built from the same picker and branch text as
        // the filter.
        tittlenote.Text = "S - GST Summary    |    Voucher : Purchase Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
        logopnl.Visible = false;
    }

    /// <summary>
    /// Builds the C-GST view for sales, with SalesCmbo or the fixed name Sales as the voucher; it
    /// differs from the S-GST handlers only in the column pair it shows, the cell it totals and the
    /// box that gets it.
    /// </summary>
    private void cgstsalesbtn_Click(object sender, EventArgs e)
    {
        if (CheckBox6.Checked)
        {
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + SalesCmbo.Text + "'";
        }
        else
        {
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='Sales'";
        }
        // The visible pair moves to columns 18 and 19, while 16 and 17 are hidden, the reverse of
        // the S-GST handlers.
        TaxSummaryTBLDataGridView.Columns[16].Visible = false;
        TaxSummaryTBLDataGridView.Columns[17].Visible = false;
        TaxSummaryTBLDataGridView.Columns[18].Visible = true;
        TaxSummaryTBLDataGridView.Columns[19].Visible = true;
        TaxSummaryTBLDataGridView.Columns[20].Visible = false;
        TaxSummaryTBLDataGridView.Columns[21].Visible = false;
        TaxSummaryTBLDataGridView.Columns[22].Visible = false;
        TaxSummaryTBLDataGridView.Columns[23].Visible = false;
        TaxSummaryTBLDataGridView.Columns[24].Visible = false;
        string SUBTLGr = Conversions.ToString(0);
        int num = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int i = 0; i <= num; i = checked(i + 1))
        {
            SUBTLGr = Conversions.ToString(Operators.AddObject(SUBTLGr, TaxSummaryTBLDataGridView.Rows[i].Cells[12].Value));
        }
        grosstotal.Text = SUBTLGr;
        string Disctotal = Conversions.ToString(0);
        int num2 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int j = 0; j <= num2; j = checked(j + 1))
        {
            Disctotal = Conversions.ToString(Operators.AddObject(Disctotal, TaxSummaryTBLDataGridView.Rows[j].Cells[13].Value));
        }
        disccounttotal.Text = Disctotal;
        string Taxtotal = Conversions.ToString(0);
        int num3 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int k = 0; k <= num3; k = checked(k + 1))
        {
            Taxtotal = Conversions.ToString(Operators.AddObject(Taxtotal, TaxSummaryTBLDataGridView.Rows[k].Cells[14].Value));
        }
        taxabletotal.Text = Taxtotal;
        string CGstTotal = Conversions.ToString(0);
        int num4 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int l = 0; l <= num4; l = checked(l + 1))
        {
            // The C-GST total reads cell 19, the second of the two columns made visible above.
            CGstTotal = Conversions.ToString(Operators.AddObject(CGstTotal, TaxSummaryTBLDataGridView.Rows[l].Cells[19].Value));
        }
        cgst2.Text = CGstTotal;
        totalgst2.Text = Conversions.ToString(0);
        // Here sgst2 is zeroed instead of cgst2, so only the C-GST box carries a total from the
        // grid.
        sgst2.Text = Conversions.ToString(0);
        igst2.Text = Conversions.ToString(0);
        cess2.Text = Conversions.ToString(0);
        string AMTFORMATCOM = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
        grosstotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(grosstotal.Text));
        grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);
        disccounttotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(disccounttotal.Text));
        disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);
        taxabletotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(taxabletotal.Text));
        taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);
        totalgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(totalgst2.Text));
        totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);
        sgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(sgst2.Text));
        sgst2.Text = sgst2.Text.Replace(",", string.Empty);
        cgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cgst2.Text));
        cgst2.Text = cgst2.Text.Replace(",", string.Empty);
        igst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(igst2.Text));
        igst2.Text = igst2.Text.Replace(",", string.Empty);
        cess2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cess2.Text));
        cess2.Text = cess2.Text.Replace(",", string.Empty);
        // The banner starts with C - GST, matching the column pair this handler shows.
        tittlenote.Text = "C - GST Summary    |    Voucher : Sales    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
        logopnl.Visible = false;
    }

    /// <summary>
    /// Builds the C-GST view for sales returns: it filters like the S-GST sales return handler but
    /// with the pickers' Text as dates, and totals cell 19 into cgst2.
    /// </summary>
    private void cgstsrtnbtn_Click(object sender, EventArgs e)
    {
        if (CheckBox6.Checked)
        {
            // SalesRtnCombo is the same combo the S-GST sales return handler reads, so both views
            // select the same voucher when CheckBox6 is ticked.
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='" + SalesRtnCombo.Text + "'";
        }
        else
        {
            TaxSummaryTBLBindingSource.Filter = "TSDate >= '" + DateTimePicker1.Text + "'and TSDate <='" + DateTimePicker2.Text + "'and TSBranch ='" + BranchCmb.Text + "'and TSVoucherName ='Sales Return'";
        }
        TaxSummaryTBLDataGridView.Columns[16].Visible = false;
        TaxSummaryTBLDataGridView.Columns[17].Visible = false;
        TaxSummaryTBLDataGridView.Columns[18].Visible = true;
        TaxSummaryTBLDataGridView.Columns[19].Visible = true;
        TaxSummaryTBLDataGridView.Columns[20].Visible = false;
        TaxSummaryTBLDataGridView.Columns[21].Visible = false;
        TaxSummaryTBLDataGridView.Columns[22].Visible = false;
        TaxSummaryTBLDataGridView.Columns[23].Visible = false;
        TaxSummaryTBLDataGridView.Columns[24].Visible = false;
        string SUBTLGr = Conversions.ToString(0);
        int num = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int i = 0; i <= num; i = checked(i + 1))
        {
            SUBTLGr = Conversions.ToString(Operators.AddObject(SUBTLGr, TaxSummaryTBLDataGridView.Rows[i].Cells[12].Value));
        }
        grosstotal.Text = SUBTLGr;
        string Disctotal = Conversions.ToString(0);
        int num2 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int j = 0; j <= num2; j = checked(j + 1))
        {
            Disctotal = Conversions.ToString(Operators.AddObject(Disctotal, TaxSummaryTBLDataGridView.Rows[j].Cells[13].Value));
        }
        disccounttotal.Text = Disctotal;
        string Taxtotal = Conversions.ToString(0);
        int num3 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int k = 0; k <= num3; k = checked(k + 1))
        {
            Taxtotal = Conversions.ToString(Operators.AddObject(Taxtotal, TaxSummaryTBLDataGridView.Rows[k].Cells[14].Value));
        }
        taxabletotal.Text = Taxtotal;
        string CGstTotal = Conversions.ToString(0);
        int num4 = checked(TaxSummaryTBLDataGridView.RowCount - 1);
        for (int l = 0; l <= num4; l = checked(l + 1))
        {
            // Each pass rebuilds its total from "0", so clicking again recomputes the result
            // instead of adding to the previous one.
            CGstTotal = Conversions.ToString(Operators.AddObject(CGstTotal, TaxSummaryTBLDataGridView.Rows[l].Cells[19].Value));
        }
        cgst2.Text = CGstTotal;
        totalgst2.Text = Conversions.ToString(0);
        sgst2.Text = Conversions.ToString(0);
        igst2.Text = Conversions.ToString(0);
        cess2.Text = Conversions.ToString(0);
        string AMTFORMATCOM = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
        grosstotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(grosstotal.Text));
        grosstotal.Text = grosstotal.Text.Replace(",", string.Empty);
        disccounttotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(disccounttotal.Text));
        disccounttotal.Text = disccounttotal.Text.Replace(",", string.Empty);
        taxabletotal.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(taxabletotal.Text));
        taxabletotal.Text = taxabletotal.Text.Replace(",", string.Empty);
        totalgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(totalgst2.Text));
        totalgst2.Text = totalgst2.Text.Replace(",", string.Empty);
        sgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(sgst2.Text));
        sgst2.Text = sgst2.Text.Replace(",", string.Empty);
        cgst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cgst2.Text));
        cgst2.Text = cgst2.Text.Replace(",", string.Empty);
        igst2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(igst2.Text));
        igst2.Text = igst2.Text.Replace(",", string.Empty);
        cess2.Text = string.Format(AMTFORMATCOM, Conversions.ToDouble(cess2.Text));
        cess2.Text = cess2.Text.Replace(",", string.Empty);
        // Title for the sales return C-GST view; the voucher label is fixed text while dates and
        // branch come from the controls.
        tittlenote.Text = "C - GST Summary    |    Voucher : Sales Return    |    Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text + "    |    Branch : " + BranchCmb.Text;
        logopnl.Visible = false;
    }
}
