/*
 * Adds a grouped item to the open transaction grid on MainTransaction2. It adds one head row for
 * the item code typed on this form, then one row for each entry in ItemGroupTblDataGridView. Every
 * row is built the same way: the transaction form's search box is pointed at an item code, a row
 * is added through TransactionsTBLBindingSource, header values are copied from the transaction
 * form's controls, and item values are read from the current row of its ItemHeadTblDataGridView.
 * Tax, price and discount cells are then chosen by the company tax type, tax mode, voucher type
 * and price list, and CalculateValues is called. RadioButton2 prices the head row and adds the
 * components at price zero, while RadioButton1 does the reverse. Component quantities are the
 * group quantity times each component's own quantity, and the form closes after the search box is
 * restored.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen.My;

namespace DordaFen
{
    public partial class GroupItemFrm : Form
    {
        /// <summary>
        /// Handles the group-add button. All reads and writes go through the default form instances
        /// in MyProject.Forms. MainTransaction2 must already be loaded with current rows in its
        /// VoucherSettingTBLDataGridView and ItemHeadTblDataGridView, and MdiMainFrm must hold the
        /// branch and tax-type labels. The two radio branches do not exclude each other in code:
        /// the RadioButton2 block runs to its Close call, and control then reaches the RadioButton1
        /// test, which returns unless that button is checked. If neither button is checked, no row
        /// is added and the form stays open, but the current transaction row, if there was one, has
        /// already been removed.
        /// </summary>
        private void AddGroup_Click(object sender, EventArgs e)
        {
            // Conversion.Val reads the leading number of the text and ignores the rest. An empty
            // box or "abc" gives 0 and is rejected here; "3 pcs" gives 3 and "-2" gives -2, and
            // both pass. The same Val result becomes the head row's quantity and the multiplier
            // for every component quantity further down.
            if (Conversion.Val(this.GroupQtyText.Text) == 0.0)
            {
                // OkOnly message box. Nothing on either form changes, and this form stays open so
                // the quantity can be entered again.
                Interaction.MsgBox("Please Enter Qty", MsgBoxStyle.OkOnly, null);
            }
            else
            {
                if (Conversions.ToDouble(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount) != 0.0)
                    MyProject.Forms.MainTransaction2.TransactionsTBLBindingSource.RemoveCurrent();
                // RadioButton2 mode. The head item is priced from the chosen price list and
                // carries the discount amount. Each component row below gets a price of zero, so
                // only the head row contributes a price to the voucher.
                if (this.RadioButton2.Checked)
                {
                    // The search mode is switched to code search before the code goes into
                    // SearchText2. The item columns copied further down are read from
                    // ItemHeadTblDataGridView.CurrentRow, and nothing else in this handler selects
                    // that row. The copied values therefore come from whichever row is current
                    // there after these two assignments.
                    MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search";
                    MyProject.Forms.MainTransaction2.SearchText2.Text = this.ItemCode.Text;
                    // AddNew creates the head row. Every write that follows targets
                    // TransactionsTBLDataGridView.CurrentRow rather than a saved row reference.
                    // The block therefore depends on the new row staying current in the grid from
                    // here until CalculateValues is called.
                    MyProject.Forms.MainTransaction2.TransactionsTBLBindingSource.AddNew();
                    // Cells 118 and 119 receive "Yes" on every row this handler adds, head and
                    // component rows alike, in either radio mode.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[118].Value = (object)"Yes";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[119].Value = (object)"Yes";
                    // Cells 1 to 13 carry the voucher header. They are copied from the transaction
                    // form's header controls, plus the branch label on MdiMainFrm, into every row
                    // the handler adds, so all lines of one group share the same header values.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = (object)MyProject.Forms.MainTransaction2.TittleHead.Text;
                    // Cell 2 takes the voucher type text from the current
                    // VoucherSettingTBLDataGridView row. The voucher-type lists in the tax and
                    // discount steps below compare against this same cell, so the stored type
                    // matches the one those rules used.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = (object)MyProject.Forms.MainTransaction2.VcNoTxt.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = (object)MyProject.Forms.MainTransaction2.PartyMain.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = (object)MyProject.Forms.MainTransaction2.TaxNoTXT.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = (object)MyProject.Forms.MainTransaction2.ReferMain.Text;
                    // The voucher date stored in cell 7 is the same DatePicMain value that the
                    // next-due step below adds days to.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = (object)MyProject.Forms.MainTransaction2.DatePicMain.Value;
                    // The "hh" format is the 12-hour clock with no AM/PM marker. A picker showing
                    // 14:05 is stored as "02:05", the same text as five past two in the morning.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = (object)MyProject.Forms.MainTransaction2.TimePicMain.Value.ToString("hh:mm");
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = (object)MyProject.Forms.MainTransaction2.PricelistCombo.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = (object)MyProject.Forms.MainTransaction2.EmployeeTxt.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = (object)MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = (object)MyProject.Forms.MainTransaction2.UserLbL.Text;
                    // Only the branch is taken from MdiMainFrm; the other header cells come from
                    // MainTransaction2.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = (object)MyProject.Forms.MdiMainFrm.branchlbl.Text;
                    // Renumbering pass over every row of the transaction grid, now including the
                    // new one: cell 14 gets the row's position plus one. With three earlier rows
                    // and the new head row, RowCount is 4, num2 is 3, and the rows get 1, 2, 3 and
                    // 4. The bound is read once before the loop, which is enough because the loop
                    // adds no rows.
                    int num2 = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                    int index2 = 0;
                    while (index2 <= num2)
                    {
                        // The number is boxed as an int, so the row at index 0 holds the integer
                        // 1, not the text "1".
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[index2].Cells[14].Value = (object)(index2 + 1);
                        checked { ++index2; }
                    }
                    // The rows were just numbered in their displayed order, so sorting on cell 14
                    // keeps that order and makes column 14 the grid's sort column. The writes that
                    // follow again go to CurrentRow, so they rely on the new row still being
                    // current after the sort.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Sort((DataGridViewColumn)MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14], ListSortDirection.Ascending);
                    // Item columns come from the current ItemHeadTblDataGridView row: item cells 1
                    // to 6 go to 15 to 20, cells 8 to 10 to 21 to 23, cell 31 to 68, cell 15 to
                    // 26, and cells 32 to 34 to 102 to 104. Item cell 7 is copied later, into 59.
                    // The head row takes item cell 1 as it is, while component rows get it with a
                    // four-space prefix.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[1].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[2].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[3].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[4].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[5].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[6].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[8].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[9].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[10].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[68].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[31].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[15].Value;
                    // Cells 102 to 104 are filled before the next-due test because that test reads
                    // cell 103 and cell 104 back from the transaction row, not from the item grid.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[102].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[32].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[33].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[34].Value;
                    // Next-due step. It runs only when cell 103, just copied from the item, equals
                    // "Enabled" in a case-sensitive binary comparison. "enabled", a blank cell or
                    // any other value skips it and leaves cell 105 and NextDueCmb untouched.
                    if (Operators.ConditionalCompareObjectEqual(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value, (object)"Enabled", false))
                    {
                        // The day count is Val of cell 104 rounded with Math.Round, which rounds
                        // halves to the even neighbour: "30" gives 30, "7.6" gives 8 and "2.5"
                        // gives 2. Convert.ToInt32 then turns the rounded double into an int for
                        // the date arithmetic.
                        int int32 = Convert.ToInt32(Math.Round(Conversion.Val(RuntimeHelpers.GetObjectValue(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value))));
                        // The due date is the voucher date from DatePicMain plus that many days; a
                        // cell value of 30 gives the date thirty days after the voucher date. It
                        // is written to NextDueCmb first and then read back from it into cell 105.
                        // The control therefore ends up showing the due date of the last added row
                        // that had the setting enabled.
                        MyProject.Forms.MainTransaction2.NextDueCmb.Value = MyProject.Forms.MainTransaction2.DatePicMain.Value.AddDays((double)int32);
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[105].Value = (object)MyProject.Forms.MainTransaction2.NextDueCmb.Value;
                    }
                    // Cell 106 takes item cell 35. Cell 111 is set to "0" here and again with
                    // cells 112 to 114 further down, so it holds "0" when CalculateValues runs.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[106].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[35].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                    // VAT rules apply only when the company tax-type label on MdiMainFrm reads
                    // exactly "VAT"; the GST block below tests the same label for "GST". The label
                    // cannot equal both, so at most one block runs. With any other label text
                    // neither block runs, and cells 27, 37, 39, 41 and 43 keep whatever the new
                    // row holds.
                    if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "VAT", false) == 0)
                    {
                        // "Without Tax" in TaxModeCmb overrides the voucher type. All five tax
                        // cells get "0", whatever rates the item carries.
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                        else
                        {
                            // These voucher types copy the item's cell 17 into cell 27: Purchase,
                            // Receipt Note, Stock Adjustment IN, Opening Stock, Production, Sales
                            // Return, Purchase Order and Physical Stock. Each CompareObjectEqual
                            // yields a boxed Boolean, and OrObject combines them without
                            // short-circuiting, so all eight comparisons run; ToBoolean unboxes
                            // the final result. Matching is exact and case-sensitive, so
                            // "purchase" in lower case matches nothing.
                            if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment IN", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Opening Stock", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Production", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Physical Stock", false))))
                            {
                                // Under VAT only cell 27 carries a rate; cells 37, 39, 41 and 43
                                // are set to the text "0".
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[17].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                            // This list copies the item's cell 18 instead: Sales, Job Card, Stock
                            // Adjustment OUT, Delivery Note, Purchase Return, Quotation, Proforma
                            // Invoice, Stock Transfer, Sales Order and Location Transfer. The two
                            // lists share no name, so at most one of the two blocks runs. Sales
                            // Return is in the first list and Purchase Return in this one. A
                            // voucher type in neither list leaves all five tax cells as the new
                            // row holds them.
                            if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment OUT", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Transfer", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Location Transfer", false))))
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[18].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                        }
                    }
                    // GST rules, tested with a separate if on the same label. They run only when
                    // the label reads exactly "GST".
                    if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "GST", false) == 0)
                    {
                        // As under VAT, "Without Tax" zeroes cells 27, 37, 39, 41 and 43, whatever
                        // the voucher type or GST settings.
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                        else
                        {
                            // Under GST with tax, cell 27 is always "0". The rates go into cells
                            // 37 to 43 according to two settings on the transaction form, GSTTType
                            // and GSTBusType, each compared as exact text.
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                            // Same-state with "B to B": item cells 19 and 20 go to 37 and 39, and
                            // 41 and 43 get "0". The & operator here is the non-short-circuit And
                            // on two bools, so both comparisons are evaluated; the outcome is the
                            // same as with &&.
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                            // Same-state with "B to C" fills 37 and 39 as B to B does, and also
                            // copies item cell 22 into 43.
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to C", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[22].Value;
                            }
                            // Other-state with "B to B" puts item cell 21 into 41 and "0" into the
                            // other three. Only these three combinations are handled. Other-state
                            // with "B to C", or any other text in either control, matches none of
                            // them, so cells 37 to 43 keep whatever the new row holds and only
                            // cell 27 is set.
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTERSTATE - OTHER STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[21].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                        }
                    }
                    // The head quantity is the group quantity itself, stored as the double from
                    // Val: "5" puts 5.0 into cell 28.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = (object)Conversion.Val(this.GroupQtyText.Text);
                    // The price list chosen in PricelistCombo picks the item column for the head
                    // price in cell 31: Cost Price reads item cell 11, Retail Price 12, WholeSale
                    // Price 13 and Maximum Retail Price 14. The tests are separate ifs on distinct
                    // texts, so at most one of them assigns. A price list named any other way
                    // leaves cell 31 as the new row holds it.
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "Cost Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[11].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "Retail Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "WholeSale Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "Maximum Retail Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                    // PriceList01 to PriceList05 map in order to item cells 36 to 40; for example,
                    // PriceList03 reads item cell 38.
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList01", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[36].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList02", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[37].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList03", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[38].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList04", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[39].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList05", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[40].Value;
                    // Sets the discount percent in cell 32 for sales-side vouchers: Sales Return,
                    // Sales, Job Card, Delivery Note, Quotation, Proforma Invoice and Sales Order.
                    // This grouping differs from the VAT lists above, where Sales Return sits with
                    // the purchase-side types.
                    if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false))))
                    {
                        // A zero, blank or non-numeric DiscPers means no voucher-wide discount, so
                        // the item's own cell 27 rate is used. For example, a blank DiscPers and
                        // an item cell 27 of 5 store 5.
                        if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[27].Value;
                        else
                        {
                            // A non-zero DiscPers overrides the item rates on every sales-side row
                            // this handler adds: "10" stores 10.0 in cell 32 on each of them.
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                        }
                    }
                    else if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false))))
                    {
                        // Purchase-side vouchers (Purchase, Receipt Note, Purchase Order and
                        // Purchase Return) never use the item's own rate. A zero DiscPers gives 0;
                        // otherwise the DiscPers value is stored.
                        if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                        else
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                        }
                    }
                    else
                    {
                        // Any other voucher type, for example Stock Transfer or Opening Stock,
                        // gets a discount of 0, whatever DiscPers holds.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                    }
                    // Discount amount is price times percent divided by 100, computed with
                    // late-bound Operators on the cell values. A head price of 250 in cell 31 and
                    // 10 in cell 32 store 25. This step must come after both the price-list and
                    // discount steps, because it reads cells 31 and 32 back from the row.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = Operators.DivideObject(Operators.MultiplyObject(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value, MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value), (object)100);
                    // In this mode the head row's cell 50 is 0; only the component rows below fill
                    // it, from item cell 44 or 11.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = (object)0;
                    // Item cells 12, 13 and 14 are copied into 51 to 53 here and again into 97, 99
                    // and 101 below. These are the same cells the price-list step reads for
                    // Retail, WholeSale and Maximum Retail Price.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                    // Cell 58 takes item cell 29, cell 59 item cell 7, and cell 64 item cell 24.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[58].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[29].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[59].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[7].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[64].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[24].Value;
                    // Cell 76 takes the stock location text currently shown in StkLocCombo on the
                    // transaction form.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[76].Value = (object)MyProject.Forms.MainTransaction2.StkLocCombo.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[97].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[99].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[101].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                    // Cells 111 to 114 receive the text "0". Other zeroed cells, such as 121,
                    // receive the integer 0 instead.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[112].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[113].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[114].Value = (object)"0";
                    // Cell 120 takes item cell 43, cell 121 the integer 0, and cell 122 item cell
                    // 42.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[120].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[43].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[121].Value = (object)0;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[122].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[42].Value;
                    // Final step for the head row. The grid gets focus, the quantity cell 28
                    // becomes current, and CalculateValues on the transaction form runs with the
                    // finished row in place. It is called once per added row, so the head row is
                    // processed before any component row exists.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Focus();
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28];
                    MyProject.Forms.MainTransaction2.CalculateValues();
                    // Component loop over ItemGroupTblDataGridView on this form. Cell 2 of each
                    // entry is the code to look up, and cell 3 its quantity per group. num3 is
                    // RowCount - 1, so an empty grid gives -1, the loop is skipped, and only the
                    // head row is added. Components are added in the grid's row order.
                    int num3 = this.ItemGroupTblDataGridView.RowCount - 1;
                    int index4 = 0;
                    while (index4 <= num3)
                    {
                        // The search mode is set again on each pass, just before the code, so each
                        // lookup goes by code regardless of the mode left by the previous pass.
                        MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search";
                        // The component's code from cell 2 becomes the search text. The item
                        // columns below are again read from ItemHeadTblDataGridView.CurrentRow,
                        // with no other step in between that selects that row.
                        MyProject.Forms.MainTransaction2.SearchText2.Text = Conversions.ToString(this.ItemGroupTblDataGridView.Rows[index4].Cells[2].Value);
                        // A fresh row for each component. Like the head row, it is filled entirely
                        // through TransactionsTBLDataGridView.CurrentRow.
                        MyProject.Forms.MainTransaction2.TransactionsTBLBindingSource.AddNew();
                        // Component rows carry the same two "Yes" flags and the same header cells
                        // 1 to 13 as the head row, so they belong to the same voucher.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[118].Value = (object)"Yes";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[119].Value = (object)"Yes";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = (object)MyProject.Forms.MainTransaction2.TittleHead.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = (object)MyProject.Forms.MainTransaction2.VcNoTxt.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = (object)MyProject.Forms.MainTransaction2.PartyMain.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = (object)MyProject.Forms.MainTransaction2.TaxNoTXT.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = (object)MyProject.Forms.MainTransaction2.ReferMain.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = (object)MyProject.Forms.MainTransaction2.DatePicMain.Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = (object)MyProject.Forms.MainTransaction2.TimePicMain.Value.ToString("hh:mm");
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = (object)MyProject.Forms.MainTransaction2.PricelistCombo.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = (object)MyProject.Forms.MainTransaction2.EmployeeTxt.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = (object)MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = (object)MyProject.Forms.MainTransaction2.UserLbL.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = (object)MyProject.Forms.MdiMainFrm.branchlbl.Text;
                        // Renumbering runs again for each component over the whole grid. With two
                        // older rows, the head row, one earlier component and the new one, there
                        // are five rows; they are numbered 1 to 5 in cell 14 and then sorted on
                        // it.
                        int num4 = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                        int index6 = 0;
                        while (index6 <= num4)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[index6].Cells[14].Value = (object)(index6 + 1);
                            checked { ++index6; }
                        }
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Sort((DataGridViewColumn)MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14], ListSortDirection.Ascending);
                        // Component names get four spaces in front of item cell 1 through
                        // AddObject string concatenation. An item whose cell 1 is "X" shows as "
                        // X" under the head name, which has no prefix.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = Operators.AddObject((object)"    ", MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[2].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[3].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[4].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[5].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[6].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[8].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[9].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[10].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[68].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[31].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[15].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[102].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[32].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[33].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[34].Value;
                        // Same next-due rule as the head row, tested against this component's own
                        // item settings in cells 103 and 104. Each enabled component moves
                        // NextDueCmb again.
                        if (Operators.ConditionalCompareObjectEqual(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value, (object)"Enabled", false))
                        {
                            int int32 = Convert.ToInt32(Math.Round(Conversion.Val(RuntimeHelpers.GetObjectValue(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value))));
                            MyProject.Forms.MainTransaction2.NextDueCmb.Value = MyProject.Forms.MainTransaction2.DatePicMain.Value.AddDays((double)int32);
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[105].Value = (object)MyProject.Forms.MainTransaction2.NextDueCmb.Value;
                        }
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[106].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[35].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                        // VAT rules run again for each component, with the same voucher type and
                        // tax mode as the head row. A component's tax cells therefore differ from
                        // the head's only through the item's own rates.
                        if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "VAT", false) == 0)
                        {
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                            else
                            {
                                if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment IN", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Opening Stock", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Production", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Physical Stock", false))))
                                {
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[17].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                                }
                                if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment OUT", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Transfer", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Location Transfer", false))))
                                {
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[18].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                                }
                            }
                        }
                        // GST rules run again for each component. The GSTTType and GSTBusType
                        // combination is the same as for the head row, so each component takes the
                        // same cells from its own item.
                        if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "GST", false) == 0)
                        {
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                            else
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                                if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                                {
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                                }
                                if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to C", false) == 0)
                                {
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[22].Value;
                                }
                                if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTERSTATE - OTHER STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                                {
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[21].Value;
                                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                                }
                            }
                        }
                        // Component quantity is Val of the component's cell 3 times Val of the
                        // group quantity. A component listed with 2, in a group of 3, gets 6; a
                        // blank or non-numeric cell 3 gives 0.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = (object)(Conversion.Val(RuntimeHelpers.GetObjectValue(this.ItemGroupTblDataGridView.Rows[index4].Cells[3].Value)) * Conversion.Val(this.GroupQtyText.Text));
                        // In this mode components get price 0 and the price-list step is not used,
                        // so cell 33 below is 0 for any discount: 0 × 10 / 100 = 0.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = (object)0;
                        // The discount percent is still stored on the component by the same
                        // voucher-type rules, even though a zero price yields no discount amount.
                        if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false))))
                        {
                            if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[27].Value;
                            else
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                            }
                        }
                        else if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false))))
                        {
                            if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                            else
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                            }
                        }
                        else
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                        }
                        // With cell 31 at 0 this always stores 0 in cell 33 for the component.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = Operators.DivideObject(Operators.MultiplyObject(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value, MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value), (object)100);
                        // For components, cell 50 comes from item cell 44 when that cell holds a
                        // usable non-zero value, and otherwise from item cell 11. GetObjectValue
                        // only unwraps boxed value types; the value is then tested in order below.
                        object objectValue1 = RuntimeHelpers.GetObjectValue(MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[44].Value);
                        // The tests run in order: not Nothing, not DBNull, not blank after Trim,
                        // and not equal to 0 as a decimal. Each test runs only if the earlier ones
                        // passed, so Convert.ToDecimal sees only non-blank values; text it cannot
                        // parse would raise an exception there. For example, 12.5 is copied, while
                        // 0, DBNull or "  " fall back to item cell 11.
                        if ((objectValue1 != null && !Information.IsDBNull(RuntimeHelpers.GetObjectValue(objectValue1)) ? (Operators.CompareString(objectValue1.ToString().Trim(), "", false) != 0 ? (Decimal.Compare(Convert.ToDecimal(RuntimeHelpers.GetObjectValue(objectValue1)), 0M) != 0 ? 1 : 0) : 0) : 0) != 0)
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(objectValue1);
                        else
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[11].Value;
                        // Price columns 51 to 53 take the item's cells 12 to 14, as on the head
                        // row, even though this component's own price in cell 31 is 0.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[58].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[29].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[59].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[7].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[64].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[24].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[76].Value = (object)MyProject.Forms.MainTransaction2.StkLocCombo.Text;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[97].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[99].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[101].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[112].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[113].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[114].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[120].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[43].Value;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[121].Value = (object)0;
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[122].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[42].Value;
                        // CalculateValues runs for each component after its row is complete, with
                        // the quantity cell current, as for the head row.
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Focus();
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28];
                        MyProject.Forms.MainTransaction2.CalculateValues();
                        checked { ++index4; }
                    }
                    // After the last component, the search text is cleared and the search mode is
                    // taken from this form's SearchSelection, so the transaction form's search box
                    // no longer holds the last component code.
                    MyProject.Forms.MainTransaction2.SearchText2.Text = "";
                    MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = this.SearchSelection.Text;
                    // Close does not end the handler. Control continues to the RadioButton1 test
                    // below, which returns unless that button is also checked.
                    this.Close();
                }
                // RadioButton1 mode. If the button is unchecked the handler ends here, whether or
                // not the RadioButton2 block ran.
                if (!this.RadioButton1.Checked)
                    return;
                // This block is the reverse of the RadioButton2 block: the head row is added with
                // price 0, and each component row is priced from the price list. The header,
                // numbering, item-column, next-due and tax steps match the RadioButton2 block.
                MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search";
                MyProject.Forms.MainTransaction2.SearchText2.Text = this.ItemCode.Text;
                // As before, every write below targets whichever row is current in
                // TransactionsTBLDataGridView after AddNew.
                MyProject.Forms.MainTransaction2.TransactionsTBLBindingSource.AddNew();
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[118].Value = (object)"Yes";
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[119].Value = (object)"Yes";
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = (object)MyProject.Forms.MainTransaction2.TittleHead.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = (object)MyProject.Forms.MainTransaction2.VcNoTxt.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = (object)MyProject.Forms.MainTransaction2.PartyMain.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = (object)MyProject.Forms.MainTransaction2.TaxNoTXT.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = (object)MyProject.Forms.MainTransaction2.ReferMain.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = (object)MyProject.Forms.MainTransaction2.DatePicMain.Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = (object)MyProject.Forms.MainTransaction2.TimePicMain.Value.ToString("hh:mm");
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = (object)MyProject.Forms.MainTransaction2.PricelistCombo.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = (object)MyProject.Forms.MainTransaction2.EmployeeTxt.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = (object)MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = (object)MyProject.Forms.MainTransaction2.UserLbL.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = (object)MyProject.Forms.MdiMainFrm.branchlbl.Text;
                // Renumbers all rows in display order, now including this head row, so cell 14
                // runs from 1 to RowCount before the sort.
                int num5 = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                int index8 = 0;
                while (index8 <= num5)
                {
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[index8].Cells[14].Value = (object)(index8 + 1);
                    checked { ++index8; }
                }
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Sort((DataGridViewColumn)MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14], ListSortDirection.Ascending);
                // The head row's name is copied without the four-space prefix that component rows
                // get.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[1].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[2].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[3].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[4].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[5].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[6].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[8].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[9].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[10].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[68].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[31].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[15].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[102].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[32].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[33].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[34].Value;
                // Next-due rule for the head row: it runs only when cell 103 equals "Enabled"
                // exactly, and it adds the rounded cell 104 day count to the voucher date.
                if (Operators.ConditionalCompareObjectEqual(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value, (object)"Enabled", false))
                {
                    int int32 = Convert.ToInt32(Math.Round(Conversion.Val(RuntimeHelpers.GetObjectValue(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value))));
                    MyProject.Forms.MainTransaction2.NextDueCmb.Value = MyProject.Forms.MainTransaction2.DatePicMain.Value.AddDays((double)int32);
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[105].Value = (object)MyProject.Forms.MainTransaction2.NextDueCmb.Value;
                }
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[106].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[35].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                // VAT rates for the head row come from item cell 17 or 18 by voucher type, unless
                // TaxModeCmb reads "Without Tax".
                if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "VAT", false) == 0)
                {
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                    }
                    else
                    {
                        if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment IN", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Opening Stock", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Production", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Physical Stock", false))))
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[17].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                        if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment OUT", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Transfer", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Location Transfer", false))))
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[18].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                    }
                }
                // GST rates for the head row follow the three handled GSTTType and GSTBusType
                // combinations; cell 27 is "0" whenever tax applies.
                if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "GST", false) == 0)
                {
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                    }
                    else
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to C", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[22].Value;
                        }
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTERSTATE - OTHER STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[21].Value;
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                    }
                }
                // The head quantity is the group quantity, as in the RadioButton2 mode.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = (object)Conversion.Val(this.GroupQtyText.Text);
                // In this mode the head price is fixed at 0 instead of going through the
                // price-list step, so cell 33 comes out as 0, whatever discount cell 32 receives.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = (object)0;
                // The discount percent is still set by the sales-side and purchase-side rules,
                // even though the head row's price is 0.
                if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false))))
                {
                    if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[27].Value;
                    else
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                    }
                }
                else if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false))))
                {
                    if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                    else
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                    }
                }
                else
                {
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                }
                // With cell 31 at 0, this stores 0 in cell 33 for the head row.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = Operators.DivideObject(Operators.MultiplyObject(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value, MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value), (object)100);
                // The head row's cell 50 is 0 here as well; only component rows take item cell 44
                // or 11.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = (object)0;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[58].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[29].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[59].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[7].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[64].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[24].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[76].Value = (object)MyProject.Forms.MainTransaction2.StkLocCombo.Text;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[97].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[99].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[101].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[112].Value = (object)"0";
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[113].Value = (object)"0";
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[114].Value = (object)"0";
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[120].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[43].Value;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[121].Value = (object)0;
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[122].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[42].Value;
                // CalculateValues runs for the zero-priced head row before any component row is
                // added.
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Focus();
                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28];
                MyProject.Forms.MainTransaction2.CalculateValues();
                // Component loop for this mode, with the same bound. An empty component grid
                // leaves only the zero-priced head row, so the group adds no price.
                int num6 = this.ItemGroupTblDataGridView.RowCount - 1;
                int index10 = 0;
                while (index10 <= num6)
                {
                    MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search";
                    // Each component is looked up by the code in its cell 2, with the search mode
                    // set to code search just before.
                    MyProject.Forms.MainTransaction2.SearchText2.Text = Conversions.ToString(this.ItemGroupTblDataGridView.Rows[index10].Cells[2].Value);
                    MyProject.Forms.MainTransaction2.TransactionsTBLBindingSource.AddNew();
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[118].Value = (object)"Yes";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[119].Value = (object)"Yes";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = (object)MyProject.Forms.MainTransaction2.TittleHead.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = (object)MyProject.Forms.MainTransaction2.VcNoTxt.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = (object)MyProject.Forms.MainTransaction2.PartyMain.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = (object)MyProject.Forms.MainTransaction2.TaxNoTXT.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = (object)MyProject.Forms.MainTransaction2.ReferMain.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = (object)MyProject.Forms.MainTransaction2.DatePicMain.Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = (object)MyProject.Forms.MainTransaction2.TimePicMain.Value.ToString("hh:mm");
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = (object)MyProject.Forms.MainTransaction2.PricelistCombo.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = (object)MyProject.Forms.MainTransaction2.EmployeeTxt.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = (object)MyProject.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = (object)MyProject.Forms.MainTransaction2.UserLbL.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = (object)MyProject.Forms.MdiMainFrm.branchlbl.Text;
                    int num7 = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1;
                    int index12 = 0;
                    while (index12 <= num7)
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows[index12].Cells[14].Value = (object)(index12 + 1);
                        checked { ++index12; }
                    }
                    // The sort on cell 14 after renumbering keeps the rows in their current order.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Sort((DataGridViewColumn)MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[14], ListSortDirection.Ascending);
                    // The four-space prefix on item cell 1 again marks the row as a component of
                    // the head row above.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = Operators.AddObject((object)"    ", MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[1].Value);
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[2].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[3].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[4].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[5].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[6].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[8].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[9].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[10].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[68].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[31].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[15].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[102].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[32].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[33].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[34].Value;
                    // Next-due rule for this component, using its own item's cells 103 and 104.
                    if (Operators.ConditionalCompareObjectEqual(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[103].Value, (object)"Enabled", false))
                    {
                        int int32 = Convert.ToInt32(Math.Round(Conversion.Val(RuntimeHelpers.GetObjectValue(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[104].Value))));
                        MyProject.Forms.MainTransaction2.NextDueCmb.Value = MyProject.Forms.MainTransaction2.DatePicMain.Value.AddDays((double)int32);
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[105].Value = (object)MyProject.Forms.MainTransaction2.NextDueCmb.Value;
                    }
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[106].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[35].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                    // VAT rules for the component, driven by the same voucher type and tax mode as
                    // the head row.
                    if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "VAT", false) == 0)
                    {
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                        else
                        {
                            if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment IN", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Opening Stock", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Production", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Physical Stock", false))))
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[17].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                            if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Adjustment OUT", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Stock Transfer", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Location Transfer", false))))
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[18].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                        }
                    }
                    // GST rules for the component, with the same three handled combinations as the
                    // head row.
                    if (Operators.CompareString(MyProject.Forms.MdiMainFrm.ComTaxTypeLabel1.Text, "GST", false) == 0)
                    {
                        if (Operators.CompareString(MyProject.Forms.MainTransaction2.TaxModeCmb.Text, "Without Tax", false) == 0)
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                        }
                        else
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = (object)"0";
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTRASTATE - SAME STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to C", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[19].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[20].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[22].Value;
                            }
                            if (Operators.CompareString(MyProject.Forms.MainTransaction2.GSTTType.Text, "INTERSTATE - OTHER STATE", false) == 0 & Operators.CompareString(MyProject.Forms.MainTransaction2.GSTBusType.Text, "B to B", false) == 0)
                            {
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = (object)"0";
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[21].Value;
                                MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = (object)"0";
                            }
                        }
                    }
                    // Component quantity is its own cell 3 quantity times the group quantity; for
                    // example, 4 per group times a group quantity of 2 gives 8.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = (object)(Conversion.Val(RuntimeHelpers.GetObjectValue(this.ItemGroupTblDataGridView.Rows[index10].Cells[3].Value)) * Conversion.Val(this.GroupQtyText.Text));
                    // In this mode the components carry the price, using the same price-list
                    // mapping as the RadioButton2 head row. "WholeSale Price" reads item cell 13
                    // and "PriceList05" item cell 40. A price-list name with no match leaves cell
                    // 31 as the new row holds it.
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "Cost Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[11].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "Retail Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "WholeSale Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "Maximum Retail Price", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList01", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[36].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList02", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[37].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList03", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[38].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList04", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[39].Value;
                    if (Operators.CompareString(MyProject.Forms.MainTransaction2.PricelistCombo.Text, "PriceList05", false) == 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[40].Value;
                    // Discount percent for a priced component. With a price of 80 on a sales-side
                    // voucher whose DiscPers is 5, cell 32 gets 5.
                    if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Return", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Job Card", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Delivery Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Quotation", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Proforma Invoice", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Sales Order", false))))
                    {
                        if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[27].Value;
                        else
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                        }
                    }
                    else if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase", false), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Receipt Note", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Order", false)), Operators.CompareObjectEqual(MyProject.Forms.MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, (object)"Purchase Return", false))))
                    {
                        if (Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text) == 0.0)
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                        else
                        {
                            MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)Conversion.Val(MyProject.Forms.MainTransaction2.DiscPers.Text);
                        }
                    }
                    else
                    {
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = (object)0;
                    }
                    // With cells 31 and 32 filled, this gives a real amount: 80 × 5 / 100 = 4.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = Operators.DivideObject(Operators.MultiplyObject(MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value, MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value), (object)100);
                    // Cell 50 follows the same rule as in the other mode: item cell 44 when it
                    // holds a non-blank, non-zero value, otherwise item cell 11.
                    object objectValue2 = RuntimeHelpers.GetObjectValue(MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[44].Value);
                    if ((objectValue2 != null && !Information.IsDBNull(RuntimeHelpers.GetObjectValue(objectValue2)) ? (Operators.CompareString(objectValue2.ToString().Trim(), "", false) != 0 ? (Decimal.Compare(Convert.ToDecimal(RuntimeHelpers.GetObjectValue(objectValue2)), 0M) != 0 ? 1 : 0) : 0) : 0) != 0)
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(objectValue2);
                    else
                        MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[11].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[58].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[29].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[59].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[7].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[64].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[24].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[76].Value = (object)MyProject.Forms.MainTransaction2.StkLocCombo.Text;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[97].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[12].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[99].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[13].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[101].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[14].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[111].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[112].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[113].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[114].Value = (object)"0";
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[120].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[43].Value;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[121].Value = (object)0;
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[122].Value = MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells[42].Value;
                    // Focus moves to the grid and quantity cell 28 becomes current before
                    // CalculateValues runs for this component.
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Focus();
                    MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells[28];
                    MyProject.Forms.MainTransaction2.CalculateValues();
                    checked { ++index10; }
                }
                // The search box is cleared and its mode restored from SearchSelection once all
                // components are added, as in the other mode.
                MyProject.Forms.MainTransaction2.SearchText2.Text = "";
                MyProject.Forms.MainTransaction2.ItemSearchModeComboBox.Text = this.SearchSelection.Text;
                // Closing the form ends the handler here, because no code follows.
                this.Close();
            }
        }
    }
}
