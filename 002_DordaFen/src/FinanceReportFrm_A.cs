/*
 * Responds to a tree node being selected by appending report rows to AccTBtblDataGridView, built
 * from the ledger rows that match the node's position in the tree. The node's path from the root
 * fills TextBox1 to TextBox4. Those texts set a row filter on LedgerHeadTblBindingSource, and the
 * filtered LedgerHeadTblDataGridView is then summed and read. A heading row with the node name and
 * its total may be added first. In the detailed mode one row per matching ledger follows it, with
 * each balance placed in cell 6 or cell 7 by its sign. The four text boxes are the shared state:
 * the depth tests that follow all read which of them are filled.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using QRCoder;
namespace DordaFen
{
    public partial class FinanceReportFrm : Form
    {

        /// <summary>
        /// Does nothing unless TbRadio is checked. This handler only appends rows to the target
        /// grid, so selecting several nodes in turn stacks their blocks one after another in
        /// selection order. SummaryChk chooses between two branches: the detailed one lists ledgers
        /// under each heading, and the summary one adds headings only.
        /// </summary>
        private void TreeView1_AfterSelect(object sender, TreeViewEventArgs e)
        {
            // These are scratch row references. Row and Row3 walk the ledger grid, and Row1 and
            // Row2 hold the newly added target row; the summary branch reuses Row for that newly
            // added row as well.
            DataGridViewRow Row;
            DataGridViewRow Row1;
            DataGridViewRow Row2;
            DataGridViewRow Row3;
            //Determine which radio button is checked  

            if (TbRadio.Checked == true)
            {
                // Detailed mode. After the heading, each ledger that sits exactly at the selected
                // level gets its own row in the target grid.
                if (SummaryChk.Checked == false)
                {
                    // Clearing first matters because the depth tests below decide the level from
                    // which boxes are empty. Without it, selecting a level-1 node after a level-3
                    // node would leave the old levels in TextBox2 and TextBox3, and the new node
                    // would be handled as level 3.
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";
                    // Obtain the selected node and display its name
                    TreeNode node;
                    node = e.Node;
                    // Collects the node texts from the selected node up to the root.
                    List<string> stuff = new List<string>();
                    while (node != null)
                    {
                        // Inserting each parent at index 0 puts the list in root-first order. For
                        // a node "Cash" under "Current" under "ASSETS", the list becomes ASSETS,
                        // Current, Cash, which fills TextBox1 to TextBox3 and leaves TextBox4
                        // empty.
                        stuff.Insert(0, node.Text);
                        node = node.Parent;
                    }

                    // Only the first four levels are copied. A node deeper than four still fills
                    // all four boxes, so every test below handles it like its fourth-level
                    // ancestor, while e.Node.Text still supplies the deeper node's own name for
                    // the heading.
                    if (stuff.Count > 0)
                        TextBox1.Text = stuff[0];
                    if (stuff.Count > 1)
                        TextBox2.Text = stuff[1];
                    if (stuff.Count > 2)
                        TextBox3.Text = stuff[2];
                    if (stuff.Count > 3)
                        TextBox4.Text = stuff[3];

                    // The four filter conditions need distinct patterns of filled boxes, so at
                    // most one of them sets the filter. Single quotes are doubled to keep a value
                    // inside the filter's string literal: a title Owner's Fund becomes 'Owner''s
                    // Fund'. If TextBox1 is empty, none of the conditions match and the previous
                    // filter stays in force.
                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";

                    // Each level adds one more column to the filter, so the whole path must match
                    // and not just the node's own name. Two groups with the same name under
                    // different titles therefore stay apart.
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                        // Only levels 3 and 4 reset the target grid's default colours to black on
                        // white. Levels 1 and 2 keep whatever default style was set before.
                        AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White;
                        AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                        AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White;
                        AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }

                    // This is the total of cell 2 over the rows the ledger grid shows right after
                    // the filter change. It feeds the bracketed figure in the heading and the zero
                    // test in the else branch.
                    double summ = 0;

                    foreach (DataGridViewRow Row_loopVariable in LedgerHeadTblDataGridView.Rows)
                    {
                        Row = Row_loopVariable;
                        // Empty and database-null cells are skipped, so they add nothing to the
                        // total.
                        if (Row.Cells[2].Value != null && !Microsoft.VisualBasic.Information.IsDBNull(Row.Cells[2].Value))
                        {
                            // Val reads only the leading numeric part of the value: "-150.50"
                            // gives -150.5, "12abc" gives 12, and text that starts with no digit
                            // gives 0. Val also stops at a comma, so "1,200" would count as 1.
                            summ = summ + Microsoft.VisualBasic.Conversion.Val(Row.Cells[2].Value);
                        }
                    }
                    // With inclzerovaluechk checked, the heading row is added even when the total
                    // is zero. When it is unchecked, the else branch adds the heading only for a
                    // non-zero total.
                    if (inclzerovaluechk.Checked == true)
                    {

                        // The number format comes from ComDesimalPlsTextBox on the main form and
                        // is placed inside a composite format item; every comma is then removed.
                        // With the text "#,##0.00" and a total of 1234.5, the format gives
                        // "1,234.50" and the removal gives "1234.50".
                        string sum1 = string.Format("{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", summ).Replace(",", "");
                        // TypeCode is read by name from the selected node's Tag at run time. The
                        // heading is added only when that value lies between 1 and 4 inclusive.
                        // For any other value no heading is written, but the ledger loops further
                        // down still list their rows, because they do not test TypeCode.
                        if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 4, false))
                        {
                            // CurrentRow is read straight after AddNew so that it refers to the
                            // item just added. All the text and styling below land on that new
                            // row.
                            AccTBtblBindingSource.AddNew();
                            Row1 = AccTBtblDataGridView.CurrentRow;
                            // Level 1 heading: the node name with the total in brackets,
                            // unindented, in white on teal. For a node ASSETS with total 1234.50
                            // the cell reads "ASSETS  [1234.50]".
                            if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                Row1.Cells[2].Value = e.Node.Text + "  [" + sum1 + "]";
                                Row1.DefaultCellStyle.BackColor = Color.Teal;
                                Row1.DefaultCellStyle.ForeColor = Color.White;
                            }

                            // Each deeper level indents the heading by five more spaces (5, 10,
                            // 15) and uses its own text colour, so a heading's level can be read
                            // from the report. Here level 2 is red.
                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                Row1.Cells[2].Value = "     " + e.Node.Text + "  [" + sum1 + "]";
                                Row1.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                            }
                            // Level 3 heading is blue with ten spaces of indent. It still shows
                            // the bracketed total here, unlike the summary branch.
                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                            {
                                Row1.Cells[2].Value = "          " + e.Node.Text + "  [" + sum1 + "]";
                                Row1.DefaultCellStyle.ForeColor = Color.Blue;
                            }
                            // Level 4 heading, and any deeper node, shows the total in indigo with
                            // fifteen spaces of indent.
                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                            {
                                Row1.Cells[2].Value = ("               " + e.Node.Text + "  [" + sum1 + "]");
                                Row1.DefaultCellStyle.ForeColor = Color.Indigo;
                            }
                        }
                    }

                    else
                    {
                        // With zero-value rows excluded, a zero total suppresses the heading
                        // entirely. The ledger loops below run either way and apply their own zero
                        // test per ledger.
                        if (summ != 0)
                        {
                            string sum1 = string.Format("{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", summ).Replace(",", "");
                            // This is the same TypeCode gate as the included-zero path, and the
                            // heading cells below repeat that path with Row2. A change to heading
                            // layout has to be made here, above, and in the summary branch alike.
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 4, false))
                            {
                                AccTBtblBindingSource.AddNew();
                                Row2 = AccTBtblDataGridView.CurrentRow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    Row2.Cells[2].Value = e.Node.Text + "  [" + sum1 + "]";
                                    Row2.DefaultCellStyle.BackColor = Color.Teal;
                                    Row2.DefaultCellStyle.ForeColor = Color.White;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    Row2.Cells[2].Value = "     " + e.Node.Text + "  [" + sum1 + "]";
                                    Row2.DefaultCellStyle.ForeColor = Color.Red;
                                }
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    Row2.Cells[2].Value = "          " + e.Node.Text + "  [" + sum1 + "]";
                                    Row2.DefaultCellStyle.ForeColor = Color.Blue;
                                }
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    Row2.Cells[2].Value = ("               " + e.Node.Text + "  [" + sum1 + "]");
                                    Row2.DefaultCellStyle.ForeColor = Color.Indigo;
                                }
                            }
                        }

                    }

                    // Level 1 ledger listing. It walks the filtered ledger grid again and adds a
                    // row for each ledger that belongs to the title itself rather than to a group
                    // beneath it.
                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "" )

                    {
                        foreach (DataGridViewRow Row3_loopVariable in LedgerHeadTblDataGridView.Rows)
                        {
                            Row3 = Row3_loopVariable;
                            // A ledger qualifies at this level when cell 7 holds text and cells 8
                            // to 10 equal the empty string. The loops for levels 2, 3 and 4 each
                            // move this boundary one cell to the right, so the four loops select
                            // non-overlapping patterns.
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(Row3.Cells[7].Value, "", false), Operators.CompareObjectEqual(Row3.Cells[8].Value, "", false)), Operators.CompareObjectEqual(Row3.Cells[9].Value, "", false)), Operators.CompareObjectEqual(Row3.Cells[10].Value, "", false))))
                            {
                                string Var, Var1;
                                // balvar keeps the raw balance text for the sign test, while
                                // baluvar becomes its unsigned form. Both start from the same cell
                                // 2 value.
                                string balvar = Conversions.ToString(Row3.Cells[2].Value);
                                string baluvar= Conversions.ToString(Row3.Cells[2].Value);
                                // Only a leading minus marks a balance as negative. "-75.00" is
                                // negative, while "(75.00)" or "75.00-" counts as positive and is
                                // placed in cell 6 unchanged.
                                Var = Strings.Left(balvar, 1);
                                if (Operators.CompareString(Var, "-", false) == 0)
                                {
                                    Var1 = baluvar;
                                    // A count of -1 removes every minus sign, so "-75.00" becomes
                                    // "75.00". The amount cells therefore hold magnitudes only,
                                    // and which of the two cells is used carries the sign.
                                    baluvar = Strings.Replace(Var1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                }
                                // With zero values included, every qualifying ledger gets a row.
                                // Otherwise the else branch skips ledgers whose balance compares
                                // equal to "0".
                                if (inclzerovaluechk.Checked == true)
                                {

                                    // Each ledger row is appended after the heading added above.
                                    // The rows therefore come out beneath it in the ledger grid's
                                    // current row order.
                                    AccTBtblBindingSource.AddNew();
                                    // The ledger name from cell 0 gets a fixed indent, wider than
                                    // any heading's, so it sits visually under the headings.
                                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                    // Cell 8 keeps the bare ledger name without the indent. Cell 9
                                    // records the root title from TextBox1, whatever level was
                                    // selected.
                                    AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                    AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    // Title names are matched exactly and case-sensitively,
                                    // because the comparison is binary. For ASSETS or EXPENSES,
                                    // cell 3 copies the source cell 1. A positive balance then
                                    // goes to cell 6 and a negative one to cell 7: -75.00 gives
                                    // cell 6 "0" and cell 7 "75.00".
                                    if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                    // The second group of titles places amounts exactly as the
                                    // first group does. A title outside both groups leaves cells
                                    // 3, 6 and 7 of the new row unset, so the row shows only the
                                    // name.
                                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }

                                }
                                else
                                {
                                    // The balance is compared with "0" as an object, late-bound. A
                                    // numeric zero or the text "0" is skipped, but text such as
                                    // "0.00" is a different string and still produces a row.
                                    if (Operators.ConditionalCompareObjectNotEqual(Row3.Cells[2].Value, "0", false))
                                    {


                                        // This path builds the same cells as the included-zero
                                        // path above. The only difference between the two is
                                        // whether zero balances get listed.
                                        AccTBtblBindingSource.AddNew();
                                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }

                                    }
                                }
                            }
                        }
                    }

                    // Level 2 ledger listing. It uses the same row building as level 1, for
                    // ledgers that sit directly under the selected main group.
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                    {
                        foreach (DataGridViewRow Row3_loopVariable in LedgerHeadTblDataGridView.Rows)
                        {
                            Row3 = Row3_loopVariable;
                            // Here cells 7 and 8 must hold text and cells 9 and 10 must be empty.
                            // A ledger with a group in cell 9 is left for the level 3 loop.
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(Row3.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(Row3.Cells[8].Value, "", false)), Operators.CompareObjectEqual(Row3.Cells[9].Value, "", false)), Operators.CompareObjectEqual(Row3.Cells[10].Value, "", false))))
                            {
                                string Var, Var1;
                                string balvar = Conversions.ToString(Row3.Cells[2].Value);
                                string baluvar = Conversions.ToString(Row3.Cells[2].Value);
                                Var = Strings.Left(balvar, 1);
                                if (Operators.CompareString(Var, "-", false) == 0)
                                {
                                    Var1 = baluvar;
                                    // Only minus signs are removed and any other characters stay,
                                    // so "-1,200.00" becomes "1,200.00".
                                    baluvar = Strings.Replace(Var1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                }
                                if (inclzerovaluechk.Checked == true)
                                {

                                    AccTBtblBindingSource.AddNew();
                                    // Ledger rows use the same indent at every level. At level 1
                                    // they sit far to the right of their heading, and at level 4
                                    // only slightly deeper.
                                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                    AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                    // Cell 9 still receives the root title at this level, not the
                                    // main group shown in TextBox2.
                                    AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }

                                }
                                else
                                {
                                    // An empty-string balance is not equal to "0", so such a
                                    // ledger is listed. Its first character is not a minus, so
                                    // cell 6 gets the empty text and cell 7 gets "0".
                                    if (Operators.ConditionalCompareObjectNotEqual(Row3.Cells[2].Value, "0", false))
                                    {


                                        // This is the excluded-zero path for level 2 and fills the
                                        // same cells as the included path above.
                                        AccTBtblBindingSource.AddNew();
                                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }

                                    }
                                }
                            }
                        }
                    }
                    
                    // Level 3 ledger listing, for ledgers filed under the selected group.
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                    {
                        foreach (DataGridViewRow Row3_loopVariable in LedgerHeadTblDataGridView.Rows)
                        {
                            Row3 = Row3_loopVariable;
                            // Cells 7 to 9 must hold text and cell 10 must be empty. Because the
                            // level 3 filter already restricts title, main group and group, this
                            // test only separates ledgers that also carry a subgroup.
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(Row3.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(Row3.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(Row3.Cells[9].Value, "", false)), Operators.CompareObjectEqual(Row3.Cells[10].Value, "", false))))
                            {
                                string Var, Var1;
                                string balvar = Conversions.ToString(Row3.Cells[2].Value);
                                string baluvar = Conversions.ToString(Row3.Cells[2].Value);
                                Var = Strings.Left(balvar, 1);
                                if (Operators.CompareString(Var, "-", false) == 0)
                                {
                                    Var1 = baluvar;
                                    // Strings.Replace returns text starting at its start position.
                                    // The start of 1 keeps the whole balance, and a larger start
                                    // would drop its leading characters.
                                    baluvar = Strings.Replace(Var1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                }
                                if (inclzerovaluechk.Checked == true)
                                {

                                    AccTBtblBindingSource.AddNew();
                                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                    AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                    AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }

                                }
                                else
                                {
                                    // The same "0" test as the other levels applies, so zero
                                    // balances at level 3 are dropped only when they compare equal
                                    // to "0".
                                    if (Operators.ConditionalCompareObjectNotEqual(Row3.Cells[2].Value, "0", false))
                                    {

                                        // A new row is added only after the zero test passes, so a
                                        // skipped ledger leaves no blank row behind.
                                        AccTBtblBindingSource.AddNew();
                                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }

                                    }
                                }
                            }
                        }
                    }
                    // Level 4 ledger listing, for ledgers with all of cells 7 to 10 filled. A node
                    // deeper than four levels also ends up here, because the text boxes stop at
                    // the fourth level.
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                    {
                        foreach (DataGridViewRow Row3_loopVariable in LedgerHeadTblDataGridView.Rows)
                        {
                            Row3 = Row3_loopVariable;
                            // All four cells must be non-empty, matching the level 4 filter that
                            // restricts title, main group, group and subgroup together.
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(Row3.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(Row3.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(Row3.Cells[9].Value, "", false)), Operators.CompareObjectNotEqual(Row3.Cells[10].Value, "", false))))
                            {
                                string Var, Var1;
                                string balvar = Conversions.ToString(Row3.Cells[2].Value);
                                string baluvar = Conversions.ToString(Row3.Cells[2].Value);
                                Var = Strings.Left(balvar, 1);
                                if (Operators.CompareString(Var, "-", false) == 0)
                                {
                                    Var1 = baluvar;
                                    // After this step baluvar never carries a sign. Later code
                                    // relies on that, because it writes baluvar into whichever of
                                    // cells 6 and 7 matches the sign held in Var.
                                    baluvar = Strings.Replace(Var1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                }
                                if (inclzerovaluechk.Checked == true)
                                {

                                    AccTBtblBindingSource.AddNew();
                                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                    AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                    // Cell 9 gets the root title here too, not the subgroup held
                                    // in TextBox4.
                                    AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                            AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }

                                }
                                else
                                {
                                    // Ledgers whose balance compares equal to "0" are skipped when
                                    // zero values are excluded.
                                    if (Operators.ConditionalCompareObjectNotEqual(Row3.Cells[2].Value, "0", false))
                                    {

                                        // This is the last ledger loop. After it the handler
                                        // returns, leaving the heading and its ledgers appended at
                                        // the end of the target grid.
                                        AccTBtblBindingSource.AddNew();
                                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[0].Value);
                                        AccTBtblDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                        {
                                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(Row3.Cells[1].Value);
                                            if (Operators.CompareString(Var, "-", false) == 0)
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = baluvar;
                                            }
                                            else
                                            {
                                                AccTBtblDataGridView.CurrentRow.Cells[6].Value = baluvar;
                                                AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }

                                    }
                                }
                            }
                        }
                    }
                }
                else
                {
                    // Summary mode. The path, filter and total are computed the same way as in the
                    // detailed branch, but only one heading row is added and no ledger rows
                    // follow.
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";
                    // Obtain the selected node and display its name
                    TreeNode node;
                    node = e.Node;
                    // Builds the same root-first path list as the detailed branch, so TextBox1 to
                    // TextBox4 again hold the levels from the root downward.
                    List<string> stuff = new List<string>();
                    while (node != null)
                    {
                        stuff.Insert(0, node.Text);
                        node = node.Parent;
                    }

                    if (stuff.Count > 0)
                        TextBox1.Text = stuff[0];
                    if (stuff.Count > 1)
                        TextBox2.Text = stuff[1];
                    if (stuff.Count > 2)
                        TextBox3.Text = stuff[2];
                    if (stuff.Count > 3)
                        TextBox4.Text = stuff[3];

                    // The filter set here defines the rows the summary total covers. A summary row
                    // can only reflect ledgers that pass all the levels of the node's path.
                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                        AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White;
                        AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                        AccTBtblDataGridView.DefaultCellStyle.BackColor = Color.White;
                        AccTBtblDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }

                    // In this branch the total is the only figure the report receives for the
                    // node, since no ledger rows are listed.
                    double summ = 0;

                    foreach (DataGridViewRow Row_loopVariable in LedgerHeadTblDataGridView.Rows)
                    {
                        Row = Row_loopVariable;
                        if (Row.Cells[2].Value != null && !Microsoft.VisualBasic.Information.IsDBNull(Row.Cells[2].Value))
                        {
                            summ = summ + Microsoft.VisualBasic.Conversion.Val(Row.Cells[2].Value);
                        }
                    }
                    // Zero totals still produce a summary row while inclzerovaluechk is checked.
                    if (inclzerovaluechk.Checked == true)
                    {

                        // The same format text and comma removal as the detailed branch are used,
                        // so a summary figure and a detailed heading for the same node show
                        // identical text.
                        string sum1 = string.Format("{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", summ).Replace(",", "");
                        // The TypeCode gate applies here too. A node whose Tag reports a value
                        // outside 1 to 4 adds no row, and since no ledgers follow in this branch,
                        // the selection leaves the report unchanged.
                        if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 4, false))
                        {
                            AccTBtblBindingSource.AddNew();
                            // Row now holds the newly added summary row. This branch never walks
                            // the ledger grid again after the total, so reusing the variable does
                            // not clash with the loop above.
                            Row = AccTBtblDataGridView.CurrentRow;
                            if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                // Level 1 summary heading matches the detailed one: bracketed
                                // total, white on teal.
                                Row.Cells[2].Value = e.Node.Text + "  [" + sum1 + "]";
                                Row.DefaultCellStyle.BackColor = Color.Teal;
                                Row.DefaultCellStyle.ForeColor = Color.White;
                            }

                            // Level 2 keeps the bracketed total in red with five spaces of indent.
                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                Row.Cells[2].Value = "     " + e.Node.Text + "  [" + sum1 + "]";
                                Row.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                            }
                            // Level 3 differs from the detailed branch. Instead of a bracketed
                            // total, the node name goes to cell 2 and the total's magnitude is
                            // split into cells 6 and 7 by its sign, the way ledger rows are laid
                            // out, so level 3 groups read as amount lines.
                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                            {
                                string Var, Var1;
                                // The sign is taken from the formatted text sum1 rather than from
                                // summ. With a total of -250 and the format "0.00", sum1 is
                                // "-250.00", so cell 6 gets "0" and cell 7 gets "250.00".
                                string balvar = sum1;
                                string baluvar = sum1;
                                Var = Strings.Left(balvar, 1);
                                if (Operators.CompareString(Var, "-", false) == 0)
                                {
                                    Var1 = baluvar;
                                    baluvar = Strings.Replace(Var1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                }
                                // If the title is outside both groups, this level 3 row keeps no
                                // text at all. The row still exists, because AddNew has already
                                // run.
                                if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                {

                                    // Ten spaces of indent without the total, since the amount now
                                    // sits in cells 6 and 7.
                                    Row.Cells[2].Value = "          " + e.Node.Text;
                                    if (Operators.CompareString(Var, "-", false) == 0)
                                    {
                                        Row.Cells[6].Value = "0";
                                        Row.Cells[7].Value = baluvar;
                                    }
                                    else
                                    {
                                        Row.Cells[6].Value = baluvar;
                                        Row.Cells[7].Value = "0";
                                    }
                                    // The row-level blue colour marks level 3 summary lines
                                    // whichever side the amount is on.
                                    Row.DefaultCellStyle.ForeColor = Color.Blue;
                                }
                                // The second group of titles fills cells 2, 6 and 7 and the colour
                                // exactly as the first group does.
                                if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                {
                                    Row.Cells[2].Value = "          " + e.Node.Text;
                                    if (Operators.CompareString(Var, "-", false) == 0)
                                    {
                                        Row.Cells[6].Value = "0";
                                        Row.Cells[7].Value = baluvar;
                                    }
                                    else
                                    {
                                        Row.Cells[6].Value = baluvar;
                                        Row.Cells[7].Value = "0";
                                    }
                                    Row.DefaultCellStyle.ForeColor = Color.Blue;
                                }
                            }
                            // Level 4 and deeper keep the bracketed total in indigo, as in
                            // detailed mode, so only level 3 uses the amount columns.
                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                            {
                                Row.Cells[2].Value = ("               " + e.Node.Text + "  [" + sum1 + "]");
                                Row.DefaultCellStyle.ForeColor = Color.Indigo;
                            }
                        }
                    }

                    else
                    {
                        // When zero values are excluded, a zero total adds no summary row. Since
                        // this branch lists no ledgers, such a node adds nothing at all.
                        if (summ != 0)
                        {
                            // The formatting and TypeCode gate repeat the included-zero path
                            // above.
                            string sum1 = string.Format("{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", summ).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView1.SelectedNode.Tag, null, "TypeCode", new object[] { }, null, null, null), 4, false))
                            {
                                AccTBtblBindingSource.AddNew();
                                Row = AccTBtblDataGridView.CurrentRow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    Row.Cells[2].Value = e.Node.Text + "  [" + sum1 + "]";
                                    Row.DefaultCellStyle.BackColor = Color.Teal;
                                    Row.DefaultCellStyle.ForeColor = Color.White;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    Row.Cells[2].Value = "     " + e.Node.Text + "  [" + sum1 + "]";
                                    Row.DefaultCellStyle.ForeColor = Color.Red;
                                }
                                // Level 3 split, repeated for the excluded-zero path. summ is
                                // non-zero here, yet a small total can still format to zeros:
                                // 0.004 with "0.00" gives "0.00", which goes to cell 6 with "0" in
                                // cell 7.
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    string Var, Var1;
                                    string balvar = sum1;
                                    string baluvar = sum1;
                                    Var = Strings.Left(balvar, 1);
                                    // The sign comes from the first character of the formatted
                                    // text, so a format that writes no minus sign would send
                                    // negative totals to cell 6.
                                    if (Operators.CompareString(Var, "-", false) == 0)
                                    {
                                        Var1 = baluvar;
                                        baluvar = Strings.Replace(Var1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                    }
                                    if (Operators.CompareString(TextBox1.Text, "ASSETS", false) == 0 | Operators.CompareString(TextBox1.Text, "EXPENSES", false) == 0)
                                    {

                                        // The name goes to cell 2 without the total, the same as
                                        // in the included-zero level 3 row.
                                        Row.Cells[2].Value = "          " + e.Node.Text;
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            Row.Cells[6].Value = "0";
                                        Row.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            Row.Cells[6].Value = baluvar;
                                            Row.Cells[7].Value = "0";
                                        }
                                        Row.DefaultCellStyle.ForeColor = Color.Blue;
                                    }
                                    // The second group of titles repeats the first group's
                                    // placement for the excluded-zero summary row.
                                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0 | Operators.CompareString(TextBox1.Text, "EQUITY / CAPITAL", false) == 0 | Operators.CompareString(TextBox1.Text, "INCOME / REVENUE", false) == 0 | Operators.CompareString(TextBox1.Text, "OTHER ACCOUNTS", false) == 0)
                                    {
                                        Row.Cells[2].Value = "          " + e.Node.Text;
                                        if (Operators.CompareString(Var, "-", false) == 0)
                                        {
                                            Row.Cells[6].Value = "0";
                                            Row.Cells[7].Value = baluvar;
                                        }
                                        else
                                        {
                                            Row.Cells[6].Value = baluvar;
                                            Row.Cells[7].Value = "0";
                                        }
                                        Row.DefaultCellStyle.ForeColor = Color.Blue;
                                    }
                                }
                                // Level 4 summary heading. Once it is written, the handler's work
                                // for this node is done.
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    Row.Cells[2].Value = ("               " + e.Node.Text + "  [" + sum1 + "]");
                                    Row.DefaultCellStyle.ForeColor = Color.Indigo;
                                }
                            }
                        }

                    }


                }
            }
        }
    }
}
