using System;
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class FinanceReportFrm : System.Windows.Forms.Form
    {
        private void TreeView8_AfterSelect(object sender, System.Windows.Forms.TreeViewEventArgs e)
        {
            if (BSRadio.Checked)
            {
                if ((SummaryChk.Checked) == false)
                {
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";
                    // get the selected node.
                    System.Windows.Forms.TreeNode tNode;
                    tNode = e.Node;
                    // if the node is a child node, traverse up the tree hierarchy. 
                    System.Collections.Generic.List<string> allNode = new System.Collections.Generic.List<string>();
                    while (!(tNode == null))
                    {
                        allNode.Insert(0, tNode.Text);
                        tNode = tNode.Parent;
                    }

                    // Assigning the selected node levels to the text boxes for usage in filtering datagridview.
                    if (allNode.Count > 0)
                        TextBox1.Text = (string)allNode[0];
                    if (allNode.Count > 1)
                        TextBox2.Text = (string)allNode[1];
                    if (allNode.Count > 2)
                        TextBox3.Text = (string)allNode[2];
                    if (allNode.Count > 3)
                        TextBox4.Text = (string)allNode[3];

                    // Filtering the accordinggs to the selected treenode level.
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) == 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) != 0))
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }

                    // Calculate the total amount of tree nodes' children.
                    double Total = 0;
                    {
                        var withBlock = LedgerHeadTblDataGridView;
                        var loopTo = withBlock.Rows.Count - 1;
                        for (int i = 0; i <= loopTo; i++)
                        {
                            if (withBlock.Rows[i].Cells[2].Value != null && !Information.IsDBNull(withBlock.Rows[i].Cells[2].Value))
                                Total += Conversion.Val(withBlock.Rows[i].Cells[2].Value);
                        }
                    }

                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                    {
                        // Adding selected nodes value to the verticalbalancesheet datagridview
                        // Displaying regardless of the value when zero values are included
                        if (inclzerovaluechk.Checked == true)
                        {
                            // Formating the value with the configured decimal places
                            string strDecFormat;
                            string strT;
                            strDecFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            strT = string.Format(strDecFormat, Total).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                {
                                    var withBlock1 = BalanceSheetVerticalTBLBindingSource;
                                    withBlock1.AddNew();
                                    {
                                        var withBlock2 = BalanceSheetVerticalTBLDataGridView;
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) == 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = "     " + e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = "          " + e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) != 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = "               " + e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                        }
                                    }
                                }
                            }
                        }
                        // Only displaying if the calculated value is non zero
                        else if (Total != 0d)
                        {
                            string strDecFormat1;
                            string strT1;
                            strDecFormat1 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            strT1 = string.Format(strDecFormat1, Total).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                {
                                    var withBlock3 = BalanceSheetVerticalTBLBindingSource;
                                    withBlock3.AddNew();
                                    {
                                        var withBlock4 = BalanceSheetVerticalTBLDataGridView;
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) == 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "LIABILITIES";
                                            withBlock4.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "     " + e.Node.Text + "  [" + strT1 + "]";
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "          " + e.Node.Text + "  [" + strT1 + "]";
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) != 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "               " + e.Node.Text + "  [" + strT1 + "]";
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                        }
                                    }
                                }
                            }
                        }

                        // Checking in which node is selected in the treeview clicking event
                        // first condition is checking if the treeview selected node is 1st node (0 level node) ex: Liabilities
                        // add this 1st node's children to the verticalbalancesheet datagridview
                        if (Operators.CompareString(TextBox1.Text, "", false) != 0 & Operators.CompareString(TextBox2.Text, "", false) == 0 & Operators.CompareString(TextBox3.Text, "", false) == 0 & Operators.CompareString(TextBox4.Text, "", false) == 0)
                        {
                            foreach (System.Windows.Forms.DataGridViewRow dgvr in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dgvr.Cells[7].Value, "", false), Operators.CompareObjectEqual(dgvr.Cells[8].Value, "", false)), Operators.CompareObjectEqual(dgvr.Cells[9].Value, "", false)), Operators.CompareObjectEqual(dgvr.Cells[10].Value, "", false))))
                                {
                                    string colhead = Conversions.ToString(dgvr.Cells[2].Value);
                                    string colheadreplace = Conversions.ToString(dgvr.Cells[2].Value);
                                    string substringchk = Strings.Left(colhead, 1);
                                    if (Operators.CompareString(substringchk, "-", false) == 0)
                                    {
                                        string strValue = colheadreplace;
                                        string strFind = "-";
                                        string strReplace = "";
                                        string strResult = Strings.Replace(strValue, strFind, strReplace, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                        colheadreplace = strResult;
                                    }

                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }

                                    else if (Operators.ConditionalCompareObjectNotEqual(dgvr.Cells[2].Value, "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        // first condition is checking if the treeview selected node is 2nd node (1st level node) ex: Liabilities (node0) ->bank account(node1)
                        // add this 2nd node's children to the verticalbalancesheet datagridview
                        if (Operators.CompareString(TextBox1.Text, "", false) != 0 & Operators.CompareString(TextBox2.Text, "", false) != 0 & Operators.CompareString(TextBox3.Text, "", false) == 0 & Operators.CompareString(TextBox4.Text, "", false) == 0)
                        {
                            foreach (System.Windows.Forms.DataGridViewRow dgvr in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dgvr.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(dgvr.Cells[8].Value, "", false)), Operators.CompareObjectEqual(dgvr.Cells[9].Value, "", false)), Operators.CompareObjectEqual(dgvr.Cells[10].Value, "", false))))
                                {
                                    string colhead = Conversions.ToString(dgvr.Cells[2].Value);
                                    string colheadreplace = Conversions.ToString(dgvr.Cells[2].Value);
                                    string substringchk = Strings.Left(colhead, 1);
                                    if (Operators.CompareString(substringchk, "-", false) == 0)
                                    {
                                        string strValue = colheadreplace;
                                        string strFind = "-";
                                        string strReplace = "";
                                        string strResult = Strings.Replace(strValue, strFind, strReplace, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                        colheadreplace = strResult;
                                    }

                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }

                                    else if (Operators.ConditionalCompareObjectNotEqual(dgvr.Cells[2].Value, "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        // first condition is checking if the treeview selected node is 3rd node (2nd level node) ex: Liabilities (node0) ->bank account (node1) -> bank west (node2)
                        // add this 3rd node's children to the verticalbalancesheet datagridview
                        if (Operators.CompareString(TextBox1.Text, "", false) != 0 & Operators.CompareString(TextBox2.Text, "", false) != 0 & Operators.CompareString(TextBox3.Text, "", false) != 0 & Operators.CompareString(TextBox4.Text, "", false) == 0)
                        {
                            foreach (System.Windows.Forms.DataGridViewRow dgvr in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dgvr.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(dgvr.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(dgvr.Cells[9].Value, "", false)), Operators.CompareObjectEqual(dgvr.Cells[10].Value, "", false))))
                                {
                                    string colhead = Conversions.ToString(dgvr.Cells[2].Value);
                                    string colheadreplace = Conversions.ToString(dgvr.Cells[2].Value);
                                    string substringchk = Strings.Left(colhead, 1);
                                    if (Operators.CompareString(substringchk, "-", false) == 0)
                                    {
                                        string strValue = colheadreplace;
                                        string strFind = "-";
                                        string strReplace = "";
                                        string strResult = Strings.Replace(strValue, strFind, strReplace, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                        colheadreplace = strResult;
                                    }

                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }

                                    else if (Operators.ConditionalCompareObjectNotEqual(dgvr.Cells[2].Value, "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        // first condition is checking if the treeview selected node is 4th node (3rd level node) ex: Liabilities (node0) -> bank account (node1) ->bank west (node2) -> 0045 (node3)
                        // add this 4th node's children to the verticalbalancesheet datagridview
                        if (Operators.CompareString(TextBox1.Text, "", false) != 0 & Operators.CompareString(TextBox2.Text, "", false) != 0 & Operators.CompareString(TextBox3.Text, "", false) != 0 & Operators.CompareString(TextBox4.Text, "", false) != 0)
                        {
                            foreach (System.Windows.Forms.DataGridViewRow dgvr in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dgvr.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(dgvr.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(dgvr.Cells[9].Value, "", false)), Operators.CompareObjectNotEqual(dgvr.Cells[10].Value, "", false))))
                                {
                                    string colhead = Conversions.ToString(dgvr.Cells[2].Value);
                                    string colheadreplace = Conversions.ToString(dgvr.Cells[2].Value);
                                    string substringchk = Strings.Left(colhead, 1);
                                    if (Operators.CompareString(substringchk, "-", false) == 0)
                                    {
                                        string strValue = colheadreplace;
                                        string strFind = "-";
                                        string strReplace = "";
                                        string strResult = Strings.Replace(strValue, strFind, strReplace, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                        colheadreplace = strResult;
                                    }

                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
                                            }
                                        }
                                    }

                                    else if (Operators.ConditionalCompareObjectNotEqual(dgvr.Cells[2].Value, "0", false))
                                    {
                                        BalanceSheetVerticalTBLBindingSource.AddNew();
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dgvr.Cells[0].Value);
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[8].Value = dgvr.Cells[0].Value;
                                        BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                        {
                                            BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[3].Value = dgvr.Cells[1].Value;
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = colheadreplace;
                                            }
                                            else
                                            {
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                BalanceSheetVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "-" + colheadreplace;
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
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";
                    // get the selected node.
                    System.Windows.Forms.TreeNode tNode;
                    tNode = e.Node;
                    // if the node is a child node, traverse up the tree hierarchy. 
                    System.Collections.Generic.List<string> allNode = new System.Collections.Generic.List<string>();
                    while (!(tNode == null))
                    {
                        allNode.Insert(0, tNode.Text);
                        tNode = tNode.Parent;
                    }

                    // Assigning the selected node levels to the text boxes for usage in filtering datagridview.
                    if (allNode.Count > 0)
                        TextBox1.Text = (string)allNode[0];
                    if (allNode.Count > 1)
                        TextBox2.Text = (string)allNode[1];
                    if (allNode.Count > 2)
                        TextBox3.Text = (string)allNode[2];
                    if (allNode.Count > 3)
                        TextBox4.Text = (string)allNode[3];

                    // Filtering the accordinggs to the selected treenode level.
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) == 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }
                    if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) != 0))
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        BalanceSheetVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }

                    // Calculate the total amount of tree nodes' children.
                    double Total = 0;
                    {
                        var withBlock = LedgerHeadTblDataGridView;
                        var loopTo = withBlock.Rows.Count - 1;
                        for (int i = 0; i <= loopTo; i++)
                        {
                            if (withBlock.Rows[i].Cells[2].Value != null && !Information.IsDBNull(withBlock.Rows[i].Cells[2].Value))
                                Total += Conversion.Val(withBlock.Rows[i].Cells[2].Value);
                        }
                    }

                    if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                    {
                        // Adding selected nodes value to the verticalbalancesheet datagridview
                        // Displaying regardless of the value when zero values are included
                        if (inclzerovaluechk.Checked == true)
                        {
                            // Formating the value with the configured decimal places
                            string strDecFormat;
                            string strT;
                            strDecFormat = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            strT = string.Format(strDecFormat, Total).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                {
                                    var withBlock1 = BalanceSheetVerticalTBLBindingSource;
                                    withBlock1.AddNew();
                                    {
                                        var withBlock2 = BalanceSheetVerticalTBLDataGridView;
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) == 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = "     " + e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            // Splitting the group total into debit and credit columns
                                            string colhead = strT;
                                            string colheadreplace = strT;
                                            string substringchk = Strings.Left(colhead, 1);
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                string strValue = colheadreplace;
                                                string strFind = "-";
                                                string strReplace = "";
                                                string strResult = Strings.Replace(strValue, strFind, strReplace, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                                colheadreplace = strResult;
                                            }
                                            if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                            {
                                                withBlock2.CurrentRow.Cells[2].Value = "          " + e.Node.Text;
                                                if (Operators.CompareString(substringchk, "-", false) == 0)
                                                {
                                                    withBlock2.CurrentRow.Cells[6].Value = "0";
                                                    withBlock2.CurrentRow.Cells[7].Value = colheadreplace;
                                                }
                                                else
                                                {
                                                    withBlock2.CurrentRow.Cells[6].Value = colheadreplace;
                                                    withBlock2.CurrentRow.Cells[7].Value = "0";
                                                }
                                                withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                            }
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) != 0))
                                        {
                                            withBlock2.CurrentRow.Cells[2].Value = "               " + e.Node.Text + "  [" + strT + "]";
                                            withBlock2.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                        }
                                    }
                                }
                            }
                        }
                        // Only displaying if the calculated value is non zero
                        else if (Total != 0)
                        {
                            string strDecFormat1;
                            string strT1;
                            strDecFormat1 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            strT1 = string.Format(strDecFormat1, Total).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView8.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                {
                                    var withBlock3 = BalanceSheetVerticalTBLBindingSource;
                                    withBlock3.AddNew();
                                    {
                                        var withBlock4 = BalanceSheetVerticalTBLDataGridView;
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) == 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "LIABILITIES";
                                            withBlock4.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) == 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "     " + e.Node.Text + "  [" + strT1 + "]";
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) == 0))
                                        {
                                            // Splitting the group total into debit and credit columns
                                            string colhead = strT1;
                                            string colheadreplace = strT1;
                                            string substringchk = Strings.Left(colhead, 1);
                                            if (Operators.CompareString(substringchk, "-", false) == 0)
                                            {
                                                string strValue = colheadreplace;
                                                string strFind = "-";
                                                string strReplace = "";
                                                string strResult = Strings.Replace(strValue, strFind, strReplace, 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                                colheadreplace = strResult;
                                            }
                                            if (Operators.CompareString(TextBox1.Text, "LIABILITIES", false) == 0)
                                            {
                                                withBlock4.CurrentRow.Cells[2].Value = "          " + e.Node.Text;
                                                if (Operators.CompareString(substringchk, "-", false) == 0)
                                                {
                                                    withBlock4.CurrentRow.Cells[6].Value = "0";
                                                    withBlock4.CurrentRow.Cells[7].Value = colheadreplace;
                                                }
                                                else
                                                {
                                                    withBlock4.CurrentRow.Cells[6].Value = colheadreplace;
                                                    withBlock4.CurrentRow.Cells[7].Value = "0";
                                                }
                                                withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                            }
                                        }
                                        if ((Operators.CompareString(TextBox1.Text, "", false) != 0) & (Operators.CompareString(TextBox2.Text, "", false) != 0) & (Operators.CompareString(TextBox3.Text, "", false) != 0) & (Operators.CompareString(TextBox4.Text, "", false) != 0))
                                        {
                                            withBlock4.CurrentRow.Cells[2].Value = "               " + e.Node.Text + "  [" + strT1 + "]";
                                            withBlock4.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }
        }
    }
}
