using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen;

public partial class FinanceReportFrm : Form
{
    // Event handler for the tree view node selection
    private void TreeView7_AfterSelect(object sender, TreeViewEventArgs e)
    {
        // Balance sheet is selected
        if (BSRadio.Checked)
        {
            if (!SummaryChk.Checked)
            {
                TextBox1.Text = "";
                TextBox2.Text = "";
                TextBox3.Text = "";
                TextBox4.Text = "";
                // Get the full path of the clicked node (including its ancestors)
                var node = e.Node;
                var nodePath = new List<string>();

                while (node != null)
                {
                    nodePath.Insert(0, node.Text);
                    node = node.Parent;
                }

                // Assign the node text to the respective textboxes based on its depth
                if (nodePath.Count > 0)
                    TextBox1.Text = nodePath[0]; // First node text goes to TextBox1
                if (nodePath.Count > 1)
                    TextBox2.Text = nodePath[1]; // Second node text goes to TextBox2
                if (nodePath.Count > 2)
                    TextBox3.Text = nodePath[2]; // Third node text goes to TextBox3
                if (nodePath.Count > 3)
                    TextBox4.Text = nodePath[3]; // Fourth node text goes to TextBox4

                if (TextBox1.Text != "" &
                    TextBox2.Text == "" &
                    TextBox3.Text == "" &
                    TextBox4.Text == "")
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" &
                    TextBox2.Text != "" &
                    TextBox3.Text == "" &
                    TextBox4.Text == "")
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'" +
                                                        "and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" &
                    TextBox2.Text != "" &
                    TextBox3.Text != "" &
                    TextBox4.Text == "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'" +
                                                        "and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'" +
                                                        "and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                }

                if (TextBox1.Text != "" &
                    TextBox2.Text != "" &
                    TextBox3.Text != "" &
                    TextBox4.Text != "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'" +
                                                        "and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'" +
                                                        "and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'" +
                                                        "and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                }

                var Tot = 0.0;
                foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                    if (row.Cells[2].Value != null)
                        if (!Information.IsDBNull(row.Cells[2].Value))
                            Tot += Conversion.Val(row.Cells[2].Value);

                if (TextBox1.Text == "EQUITY / CAPITAL")
                {
                    if (inclzerovaluechk.Checked)
                    {
                        var Z = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                        var Totl1 = string.Format(Z, Tot).Replace(",", "");

                        if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) &&
                            Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                        {
                            BalanceSheetVerticalTBLBindingSource.AddNew();
                            var newRow = BalanceSheetVerticalTBLDataGridView.CurrentRow;
                            if (TextBox1.Text != "" &
                                TextBox2.Text == "" &
                                TextBox3.Text == "" &
                                TextBox4.Text == "")
                            {
                                newRow.Cells[2].Value = e.Node.Text + "  [" + Totl1 + "]";
                                newRow.DefaultCellStyle.BackColor = Color.Teal;
                                newRow.DefaultCellStyle.ForeColor =
                                    Color.White;
                            }

                            if (TextBox1.Text != "" &
                                TextBox2.Text != "" &
                                TextBox3.Text == "" &
                                TextBox4.Text == "")
                            {
                                newRow.Cells[2].Value = "     " + e.Node.Text + "  [" + Totl1 +
                                                        "]";
                                newRow.DefaultCellStyle.ForeColor = Color.Red;
                            }

                            if (TextBox1.Text != "" &
                                TextBox2.Text != "" &
                                TextBox3.Text != "" &
                                TextBox4.Text == "")
                            {
                                newRow.Cells[2].Value = "          " + e.Node.Text + "  [" + Totl1 +
                                                        "]";
                                newRow.DefaultCellStyle.ForeColor = Color.Blue;
                            }

                            if (TextBox1.Text != "" &
                                TextBox2.Text != "" &
                                TextBox3.Text != "" &
                                TextBox4.Text != "")
                            {
                                newRow.Cells[2].Value = "               " + e.Node.Text + "  [" + Totl1 +
                                                        "]";
                                newRow.DefaultCellStyle.ForeColor =
                                    Color.Indigo;
                            }
                        }
                    }
                    else
                    {
                        if (Tot != 0)
                        {
                            var Z = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            var Totl1 = string.Format(Z, Tot).Replace(",", "");

                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) &&
                                Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                BalanceSheetVerticalTBLBindingSource.AddNew();
                                var newRow = BalanceSheetVerticalTBLDataGridView.CurrentRow;
                                if (TextBox1.Text != "" &
                                    TextBox2.Text == "" &
                                    TextBox3.Text == "" &
                                    TextBox4.Text == "")
                                {
                                    newRow.Cells[2].Value =
                                        "EQUITY / CAPITAL";
                                    newRow.DefaultCellStyle.BackColor = Color.Teal;
                                    newRow.DefaultCellStyle.ForeColor =
                                        Color.White;
                                }

                                if (TextBox1.Text != "" &
                                    TextBox2.Text != "" &
                                    TextBox3.Text == "" &
                                    TextBox4.Text == "")
                                {
                                    newRow.Cells[2].Value = "     " + e.Node.Text + "  [" + Totl1 +
                                                            "]";
                                    newRow.DefaultCellStyle.ForeColor = Color.Red;
                                }

                                if (TextBox1.Text != "" &
                                    TextBox2.Text != "" &
                                    TextBox3.Text != "" &
                                    TextBox4.Text == "")
                                {
                                    newRow.Cells[2].Value = "          " + e.Node.Text + "  [" + Totl1 +
                                                            "]";
                                    newRow.DefaultCellStyle.ForeColor = Color.Blue;
                                }

                                if (TextBox1.Text != "" &
                                    TextBox2.Text != "" &
                                    TextBox3.Text != "" &
                                    TextBox4.Text != "")
                                {
                                    newRow.Cells[2].Value = "               " + e.Node.Text + "  [" + Totl1 +
                                                            "]";
                                    newRow.DefaultCellStyle.ForeColor =
                                        Color.Indigo;
                                }
                            }
                        }
                    }

                    if (TextBox1.Text != "" &
                        TextBox2.Text == "" &
                        TextBox3.Text == "" &
                        TextBox4.Text == "")
                        foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            if (Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false) &
                                Operators.ConditionalCompareObjectEqual(row.Cells[8].Value, "", false) &
                                Operators.ConditionalCompareObjectEqual(row.Cells[9].Value, "", false) &
                                Operators.ConditionalCompareObjectEqual(row.Cells[10].Value, "", false))
                            {
                                var A2 = Conversions.ToString(row.Cells[2].Value);
                                var B2 = Conversions.ToString(row.Cells[2].Value);
                                var A21 = Strings.Left(A2, 1);
                                if (Strings.Left(A2, 1) == "-")
                                {
                                    var valueText = B2;
                                    var absoluteText = Strings.Replace(valueText, "-", "", 1,
                                        -1, CompareMethod.Binary);
                                    B2 = absoluteText;
                                }

                                if (inclzerovaluechk.Checked)
                                {
                                    BalanceSheetVerticalTBLBindingSource.AddNew();
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                        "                     " + row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                        row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                        TextBox1.Text;
                                    if (TextBox1.Text == "EQUITY / CAPITAL")
                                    {
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                            row.Cells[1].Value;
                                        if (Strings.Left(A2, 1) == "-")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                        }
                                        else
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                        }
                                    }
                                }
                                else
                                {
                                    if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value,
                                        "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                            "                     " + row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                            row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                            TextBox1.Text;
                                        if (TextBox1.Text == "EQUITY / CAPITAL")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                                row.Cells[1].Value;
                                            if (Strings.Left(A2, 1) == "-")
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                            }
                                        }
                                    }
                                }
                            }

                    if (TextBox1.Text != "" &
                        TextBox2.Text != "" &
                        TextBox3.Text == "" &
                        TextBox4.Text == "")
                        foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            if (Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false) &
                                Operators.ConditionalCompareObjectNotEqual(row.Cells[8].Value, "", false) &
                                Operators.ConditionalCompareObjectEqual(row.Cells[9].Value, "", false) &
                                Operators.ConditionalCompareObjectEqual(row.Cells[10].Value, "", false))
                            {
                                var A2 = Conversions.ToString(row.Cells[2].Value);
                                var B2 = Conversions.ToString(row.Cells[2].Value);
                                var A21 = Strings.Left(A2, 1);
                                if (Strings.Left(A2, 1) == "-")
                                {
                                    var valueText = B2;
                                    var absoluteText = Strings.Replace(valueText, "-", "", 1,
                                        -1, CompareMethod.Binary);
                                    B2 = absoluteText;
                                }

                                if (inclzerovaluechk.Checked)
                                {
                                    BalanceSheetVerticalTBLBindingSource.AddNew();
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                        "                     " + row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                        row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                        TextBox1.Text;
                                    if (TextBox1.Text == "EQUITY / CAPITAL")
                                    {
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                            row.Cells[1].Value;
                                        if (Strings.Left(A2, 1) == "-")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                        }
                                        else
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                        }
                                    }
                                }
                                else
                                {
                                    if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value,
                                        "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                            "                     " + row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                            row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                            TextBox1.Text;
                                        if (TextBox1.Text == "EQUITY / CAPITAL")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                                row.Cells[1].Value;
                                            if (Strings.Left(A2, 1) == "-")
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                            }
                                        }
                                    }
                                }
                            }

                    if (TextBox1.Text != "" &
                        TextBox2.Text != "" &
                        TextBox3.Text != "" &
                        TextBox4.Text == "")
                        foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            if (Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false) &
                                Operators.ConditionalCompareObjectNotEqual(row.Cells[8].Value, "", false) &
                                Operators.ConditionalCompareObjectNotEqual(row.Cells[9].Value, "", false) &
                                Operators.ConditionalCompareObjectEqual(row.Cells[10].Value, "", false))
                            {
                                var A2 = Conversions.ToString(row.Cells[2].Value);
                                var B2 = Conversions.ToString(row.Cells[2].Value);
                                var A21 = Strings.Left(A2, 1);
                                if (Strings.Left(A2, 1) == "-")
                                {
                                    var valueText = B2;
                                    var absoluteText = Strings.Replace(valueText, "-", "", 1,
                                        -1, CompareMethod.Binary);
                                    B2 = absoluteText;
                                }

                                if (inclzerovaluechk.Checked)
                                {
                                    BalanceSheetVerticalTBLBindingSource.AddNew();
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                        "                     " + row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                        row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                        TextBox1.Text;
                                    if (TextBox1.Text == "EQUITY / CAPITAL")
                                    {
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                            row.Cells[1].Value;
                                        if (Strings.Left(A2, 1) == "-")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                        }
                                        else
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                        }
                                    }
                                }
                                else
                                {
                                    if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value,
                                        "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                            "                     " + row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                            row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                            TextBox1.Text;
                                        if (TextBox1.Text == "EQUITY / CAPITAL")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                                row.Cells[1].Value;
                                            if (Strings.Left(A2, 1) == "-")
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                            }
                                        }
                                    }
                                }
                            }

                    if (TextBox1.Text != "" &
                        TextBox2.Text != "" &
                        TextBox3.Text != "" &
                        TextBox4.Text != "")
                        foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            if (Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false) &
                                Operators.ConditionalCompareObjectNotEqual(row.Cells[8].Value, "", false) &
                                Operators.ConditionalCompareObjectNotEqual(row.Cells[9].Value, "", false) &
                                Operators.ConditionalCompareObjectNotEqual(row.Cells[10].Value, "", false))
                            {
                                var A2 = Conversions.ToString(row.Cells[2].Value);
                                var B2 = Conversions.ToString(row.Cells[2].Value);
                                var A21 = Strings.Left(A2, 1);
                                if (Strings.Left(A2, 1) == "-")
                                {
                                    var valueText = B2;
                                    var absoluteText = Strings.Replace(valueText, "-", "", 1,
                                        -1, CompareMethod.Binary);
                                    B2 = absoluteText;
                                }

                                if (inclzerovaluechk.Checked)
                                {
                                    BalanceSheetVerticalTBLBindingSource.AddNew();
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                        "                     " + row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                        row.Cells[0].Value;
                                    BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                        TextBox1.Text;
                                    if (TextBox1.Text == "EQUITY / CAPITAL")
                                    {
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                            row.Cells[1].Value;
                                        if (Strings.Left(A2, 1) == "-")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                        }
                                        else
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                        }
                                    }
                                }
                                else
                                {
                                    if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value,
                                        "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value =
                                            "                     " + row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value =
                                            row.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value =
                                            TextBox1.Text;
                                        if (TextBox1.Text == "EQUITY / CAPITAL")
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value =
                                                row.Cells[1].Value;
                                            if (Strings.Left(A2, 1) == "-")
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = B2;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + B2;
                                            }
                                        }
                                    }
                                }
                            }
                }
            }

            // Summary is checked
            if (SummaryChk.Checked)
            {
                TextBox1.Text = "";
                TextBox2.Text = "";
                TextBox3.Text = "";
                TextBox4.Text = "";
                // Get the full path of the clicked node (including its ancestors)
                var node = e.Node;
                var nodePath = new List<string>();

                while (node != null)
                {
                    nodePath.Insert(0, node.Text);
                    node = node.Parent;
                }

                // Assign the node text to the respective textboxes based on its depth
                if (nodePath.Count > 0)
                    TextBox1.Text = nodePath[0]; // First node text goes to TextBox1
                if (nodePath.Count > 1)
                    TextBox2.Text = nodePath[1]; // Second node text goes to TextBox2
                if (nodePath.Count > 2)
                    TextBox3.Text = nodePath[2]; // Third node text goes to TextBox3
                if (nodePath.Count > 3)
                    TextBox4.Text = nodePath[3]; // Fourth node text goes to TextBox4

                if (TextBox1.Text != "" &
                    TextBox2.Text == "" &
                    TextBox3.Text == "" &
                    TextBox4.Text == "")
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" &
                    TextBox2.Text != "" &
                    TextBox3.Text == "" &
                    TextBox4.Text == "")
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'" +
                                                        "and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" &
                    TextBox2.Text != "" &
                    TextBox3.Text != "" &
                    TextBox4.Text == "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'" +
                                                        "and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'" +
                                                        "and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                }

                if (TextBox1.Text != "" &
                    TextBox2.Text != "" &
                    TextBox3.Text != "" &
                    TextBox4.Text != "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'" +
                                                        "and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'" +
                                                        "and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'" +
                                                        "and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                    BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                }

                var Tot = 0.0;
                foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                    if (row.Cells[2].Value != null)
                        if (!Information.IsDBNull(row.Cells[2].Value))
                            Tot += Conversion.Val(row.Cells[2].Value);

                if (TextBox1.Text == "EQUITY / CAPITAL")
                    if (inclzerovaluechk.Checked)
                    {
                        var Z = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                        var Totl1 = string.Format(Z, Tot).Replace(",", "");

                        if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) &&
                            Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                        {
                            BalanceSheetVerticalTBLBindingSource.AddNew();
                            var newRow = BalanceSheetVerticalTBLDataGridView.CurrentRow;
                            if (TextBox1.Text != "" &
                                TextBox2.Text == "" &
                                TextBox3.Text == "" &
                                TextBox4.Text == "")
                            {
                                newRow.Cells[2].Value = e.Node.Text + "  [" + Totl1 + "]";
                                newRow.DefaultCellStyle.BackColor = Color.Teal;
                                newRow.DefaultCellStyle.ForeColor =
                                    Color.White;
                            }

                            if (TextBox1.Text != "" &
                                TextBox2.Text != "" &
                                TextBox3.Text == "" &
                                TextBox4.Text == "")
                            {
                                newRow.Cells[2].Value = "     " + e.Node.Text + "  [" + Totl1 +
                                                        "]";
                                newRow.DefaultCellStyle.ForeColor = Color.Red;
                            }

                            if (TextBox1.Text != "" &
                                TextBox2.Text != "" &
                                TextBox3.Text != "" &
                                TextBox4.Text == "")
                            {
                                var A2 = Totl1;
                                var B2 = Totl1;
                                var A21 = Strings.Left(A2, 1);
                                if (A21 == "-")
                                {
                                    var valueText = B2;
                                    var absoluteText = Strings.Replace(valueText, "-", "", 1,
                                        -1, CompareMethod.Binary);
                                    B2 = absoluteText;
                                }

                                if (TextBox1.Text == "EQUITY / CAPITAL")
                                {
                                    newRow.Cells[2].Value = "          " + e.Node.Text;
                                    if (A21 == "-")
                                    {
                                        newRow.Cells[6].Value = "0";
                                        newRow.Cells[7].Value = B2;
                                    }
                                    else
                                    {
                                        newRow.Cells[6].Value = B2;
                                        newRow.Cells[7].Value = "0";
                                    }

                                    newRow.DefaultCellStyle.ForeColor = Color.Blue;
                                }
                            }

                            if (TextBox1.Text != "" &
                                TextBox2.Text != "" &
                                TextBox3.Text != "" &
                                TextBox4.Text != "")
                            {
                                newRow.Cells[2].Value = "               " + e.Node.Text + "  [" + Totl1 +
                                                        "]";
                                newRow.DefaultCellStyle.ForeColor =
                                    Color.Indigo;
                            }
                        }
                    }
                    else
                    {
                        if (Tot != 0)
                        {
                            var Z = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            var Totl1 = string.Format(Z, Tot).Replace(",", "");

                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) &&
                                Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView7.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                BalanceSheetVerticalTBLBindingSource.AddNew();
                                var newRow = BalanceSheetVerticalTBLDataGridView.CurrentRow;
                                if (TextBox1.Text != "" &
                                    TextBox2.Text == "" &
                                    TextBox3.Text == "" &
                                    TextBox4.Text == "")
                                {
                                    newRow.Cells[2].Value =
                                        "EQUITY / CAPITAL";
                                    newRow.DefaultCellStyle.BackColor = Color.Teal;
                                    newRow.DefaultCellStyle.ForeColor =
                                        Color.White;
                                }

                                if (TextBox1.Text != "" &
                                    TextBox2.Text != "" &
                                    TextBox3.Text == "" &
                                    TextBox4.Text == "")
                                {
                                    newRow.Cells[2].Value = "     " + e.Node.Text + "  [" + Totl1 +
                                                            "]";
                                    newRow.DefaultCellStyle.ForeColor = Color.Red;
                                }

                                if (TextBox1.Text != "" &
                                    TextBox2.Text != "" &
                                    TextBox3.Text != "" &
                                    TextBox4.Text == "")
                                {
                                    var A2 = Totl1;
                                    var B2 = Totl1;
                                    var A21 = Strings.Left(A2, 1);
                                    if (A21 == "-")
                                    {
                                        var valueText = B2;
                                        var absoluteText = Strings.Replace(valueText, "-", "", 1,
                                            -1, CompareMethod.Binary);
                                        B2 = absoluteText;
                                    }

                                    if (TextBox1.Text == "EQUITY / CAPITAL")
                                    {
                                        newRow.Cells[2].Value = "          " + e.Node.Text;
                                        if (A21 == "-")
                                        {
                                            newRow.Cells[6].Value = "0";
                                            newRow.Cells[7].Value = B2;
                                        }
                                        else
                                        {
                                            newRow.Cells[6].Value = B2;
                                            newRow.Cells[7].Value = "0";
                                        }

                                        newRow.DefaultCellStyle.ForeColor = Color.Blue;
                                    }
                                }

                                if (TextBox1.Text != "" &
                                    TextBox2.Text != "" &
                                    TextBox3.Text != "" &
                                    TextBox4.Text != "")
                                {
                                    newRow.Cells[2].Value = "               " + e.Node.Text + "  [" + Totl1 +
                                                            "]";
                                    newRow.DefaultCellStyle.ForeColor =
                                        Color.Indigo;
                                }
                            }
                        }
                    }
            }
        }
    }
}
